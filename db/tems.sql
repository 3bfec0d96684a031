-- The TEMS database that the connection string EvlaZoConnectionString names:
-- the tables the adapters write and the views they read.
-- A text column takes the length that the typed DataTables give it where they give one.

CREATE TABLE IF NOT EXISTS tblCompetitions (
  ID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  competition VARCHAR(45) NULL,
  competitiondate DATE NULL,
  CompetitionYear SMALLINT NULL,
  ScheduleCreated BIT(1) NULL,
  StartTime TIME NULL,
  TimeBetween TIME NULL,
  WebID INT NULL,
  CompImage MEDIUMBLOB NULL,
  BROEEvents VARCHAR(255) NULL,
  BROECrews VARCHAR(255) NULL,
  BROECompetitors VARCHAR(255) NULL,
  BROEContact VARCHAR(255) NULL
);

CREATE TABLE IF NOT EXISTS tblClubList (
  ClubListID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ClubIndex VARCHAR(5) NULL,
  ClubName VARCHAR(45) NULL
);

CREATE TABLE IF NOT EXISTS tblCompetitionClubs (
  CompClubID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CompetitionIDCC INT UNSIGNED NULL,
  ClubIndex VARCHAR(5) NULL
);

CREATE TABLE IF NOT EXISTS tblEventList (
  EventID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  EventNo INT NULL,
  EventName VARCHAR(45) NULL,
  EventIdentifierEL VARCHAR(15) NULL,
  FinalOrder INT UNSIGNED NULL,
  CompetitionID INT UNSIGNED NULL,
  NumberRowers INT UNSIGNED NULL,
  EventType VARCHAR(10) NULL,
  Gender VARCHAR(8) NULL,
  Sculling BIT(1) NULL,
  CoxedEvent BIT(1) NULL,
  ARACrewStatus VARCHAR(20) NULL,
  MinAge INT NULL,
  MaxAge INT NULL,
  SubCat VARCHAR(10) NULL,
  DrawString VARCHAR(1024) NULL,
  PageIndex DOUBLE NULL,
  Lightweight BIT(1) NULL,
  BoatName VARCHAR(8) NULL,
  DrawType INT NULL,
  FinalTime TIME NOT NULL DEFAULT '00:00:00',
  TrophyIDEL INT UNSIGNED NULL,
  SponsorIDEL INT UNSIGNED NULL,
  SponsorID INT UNSIGNED NULL,
  TrophyID INT UNSIGNED NULL,
  BROEEventID INT NULL,
  CustomEventID VARCHAR(45) NULL,
  EventInfo VARCHAR(255) NULL,
  EventNotes VARCHAR(255) NULL
);

CREATE TABLE IF NOT EXISTS tblCrewList (
  CrewListID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  crewrnd INT NULL,
  ARACrewIDCL INT UNSIGNED NULL,
  ARACrewName VARCHAR(45) NULL,
  CompetitionID INT UNSIGNED NULL,
  EventIdentifier VARCHAR(15) NULL,
  OriginalEventIdentifier VARCHAR(15) NULL,
  SubmittingClub VARCHAR(45) NULL,
  DateSubmitted DATE NULL,
  Paid BIT(1) NULL,
  PaidDate DATE NULL,
  Withdrawn BIT(1) NULL,
  Scratched BIT(1) NULL,
  OARAAccepted BIT(1) NULL,
  Refunded BIT(1) NULL,
  Rejected BIT(1) NULL,
  Composite BIT(1) NULL,
  CrewNotes VARCHAR(255) NULL,
  Registered BIT(1) NULL,
  CrewStr VARCHAR(45) NULL,
  CrewCost DOUBLE NULL,
  SAID INT NULL,
  EMID INT NULL,
  CrewNo INT NULL,
  PaymentType VARCHAR(45) NULL,
  BoatID INT NULL,
  DivisionAssigned INT NULL
);

CREATE TABLE IF NOT EXISTS tblSeats (
  CrewID INT NULL,
  OrigBowNo VARCHAR(5) NULL,
  BowNo VARCHAR(5) NULL,
  MembershipNoS VARCHAR(45) NOT NULL,
  ARACrewIDS INT UNSIGNED NOT NULL
);

CREATE TABLE IF NOT EXISTS tblMembers (
  ID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  MembershipNo INT UNSIGNED NULL,
  MemberFirstName VARCHAR(45) NULL,
  MemberLastName VARCHAR(45) NULL,
  MemberDOB DATE NULL,
  ScullingPointsNo INT UNSIGNED NULL,
  RowingPointsNo INT UNSIGNED NULL
);

CREATE TABLE IF NOT EXISTS tblMembership (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  MembershipID INT UNSIGNED NULL,
  MembershipNoFull VARCHAR(45) NULL,
  ExpiryYear INT NULL,
  ExpiryMonth INT NULL
);

CREATE TABLE IF NOT EXISTS tblSAContact (
  SAContactID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CompetitionID INT UNSIGNED NULL,
  SAName VARCHAR(45) NULL,
  SAMobile VARCHAR(45) NULL,
  SAEmail VARCHAR(45) NULL,
  SAHome VARCHAR(45) NULL,
  SAWork VARCHAR(45) NULL,
  ClubIndexSAC VARCHAR(5) NULL
);

CREATE TABLE IF NOT EXISTS tblBreaks (
  idtblBreaks INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  BreakStart TIME NULL,
  BreakLength TIME NULL,
  CompetitionID INT UNSIGNED NULL
);

CREATE TABLE IF NOT EXISTS tblRaceList (
  RaceListID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  RaceNo INT NULL,
  RaceType VARCHAR(15) NULL,
  CompetitionID INT UNSIGNED NULL,
  RaceTime TIME NULL,
  ReTime VARCHAR(10) NULL,
  EventId INT UNSIGNED NULL,
  CrewNo1 INT UNSIGNED NULL,
  CrewNo2 INT UNSIGNED NULL,
  CrewNoWin INT UNSIGNED NULL,
  ProgressToRace INT UNSIGNED NULL,
  WonBy INT UNSIGNED NULL,
  Notes VARCHAR(255) NULL,
  CrewName1 VARCHAR(45) NULL,
  CrewClub1 VARCHAR(45) NULL,
  CrewName2 VARCHAR(45) NULL,
  CrewClub2 VARCHAR(45) NULL,
  CrewNameWin VARCHAR(45) NULL,
  CrewClubWin VARCHAR(45) NULL
);

CREATE TABLE IF NOT EXISTS tblSponsors (
  SponsorID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SponsorName VARCHAR(50) NULL,
  SponsorPhoneNo VARCHAR(45) NULL,
  SponsorLink VARCHAR(45) NULL,
  SponsorImage MEDIUMBLOB NULL,
  SponsorNote VARCHAR(255) NULL,
  CompetitionYear SMALLINT NULL
);

CREATE TABLE IF NOT EXISTS tblCompetitionSponsors (
  CompetitionID INT NOT NULL,
  SponsorIDCS INT NOT NULL,
  PRIMARY KEY (CompetitionID, SponsorIDCS)
);

CREATE TABLE IF NOT EXISTS tblTrophies (
  TrophyID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  TrophyName VARCHAR(45) NULL,
  TrophyNote VARCHAR(255) NULL,
  TrophyImage MEDIUMBLOB NULL
);

CREATE TABLE IF NOT EXISTS tblUsers (
  idtblUsers INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  UserName VARCHAR(45) NULL,
  Password VARCHAR(45) NULL,
  FirstName VARCHAR(45) NULL,
  LastName VARCHAR(45) NULL,
  email VARCHAR(45) NULL,
  role VARCHAR(45) NULL,
  AliasName VARCHAR(45) NULL
);

CREATE TABLE IF NOT EXISTS xtblCompetitions (
  xCompetitionID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Competition VARCHAR(255) NOT NULL,
  CompetitionDate DATE NOT NULL,
  CompetitionYear INT NOT NULL,
  CompPage VARCHAR(255) NULL,
  CompDraw VARCHAR(255) NULL,
  AdminEmail VARCHAR(255) NULL
);

CREATE TABLE IF NOT EXISTS tblImport (
  ImportID INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CompetitionID INT UNSIGNED NULL,
  CompetitionYear SMALLINT NULL,
  Imported VARBINARY(45) NULL,
  NumberRowers INT UNSIGNED NULL,
  Sculling BIT(1) NULL,
  CoxedEvent BIT(1) NULL,
  Gender VARCHAR(8) NULL,
  EventType VARCHAR(10) NULL,
  MaxAge INT NULL,
  SubCat VARCHAR(10) NULL,
  MinAge INT NULL,
  ARACrewStatus VARCHAR(20) NULL,
  Lightweight BIT(1) NULL,
  BespokeClassification VARCHAR(45) NULL,
  BoatName VARCHAR(8) NULL,
  AllowQualify BIT(1) NULL,
  EventIdentifier VARCHAR(15) NULL,
  SubmittingClub VARCHAR(45) NULL,
  SubmittingClubIndex VARCHAR(8) NULL,
  ARACrewID INT UNSIGNED NULL,
  ARACrewName VARCHAR(45) NULL,
  CrewPriority INT NULL,
  BowNo VARCHAR(5) NULL,
  Surname VARCHAR(45) NULL,
  FirstNames VARCHAR(45) NULL,
  DofB DATE NULL,
  Weight INT UNSIGNED NULL,
  RowingPoints VARCHAR(4) NULL,
  ScullingPoints VARCHAR(4) NULL,
  Cox BIT(1) NULL,
  MembershipNo VARCHAR(20) NULL,
  MembersClub VARCHAR(45) NULL,
  MembersClubIndex VARCHAR(8) NULL,
  DateSubmitted DATE NULL,
  Paid BIT(1) NULL,
  PaidDate DATE NULL,
  Withdrawn BIT(1) NULL,
  Scratched BIT(1) NULL,
  OARAAccepted BIT(1) NULL,
  Refunded BIT(1) NULL,
  Rejected BIT(1) NULL,
  EmergencyContact VARCHAR(45) NULL,
  EmergencyContactMobile VARCHAR(45) NULL,
  EmergencyContactEmail VARCHAR(45) NULL,
  SubmittingOARAAdministrator VARCHAR(45) NULL,
  SubmittingOARAAdministratorHomePhone VARCHAR(45) NULL,
  SubmittingOARAAdministratorWorkPhone VARCHAR(45) NULL,
  SubmittingOARAAdministratorMobilePhone VARCHAR(45) NULL,
  SubmittingOARAAdministratorEmail VARCHAR(45) NULL,
  Coach VARCHAR(45) NULL,
  BoatingPermissionClub VARCHAR(45) NULL,
  BoatingPermissionClubIndex VARCHAR(8) NULL,
  Composite BIT(1) NULL,
  CrewNotes VARCHAR(255) NULL,
  RowingPointsNo INT UNSIGNED NULL,
  ScullingPointsNo INT UNSIGNED NULL,
  BROEEventID INT NULL,
  CustomEventID VARCHAR(45) NULL,
  EventInfo VARCHAR(255) NULL,
  EventNotes VARCHAR(255) NULL,
  CompositeCode VARCHAR(45) NULL,
  EntriesSecName VARCHAR(45) NULL,
  EntriesSecEmail VARCHAR(45) NULL,
  ClubNotes VARCHAR(255) NULL,
  CompetitionNotes VARCHAR(255) NULL,
  BoatID INT NULL,
  BoatCode VARCHAR(45) NULL,
  DivisionAssigned INT NULL,
  EmergencyContactHome VARCHAR(45) NULL,
  EmergencyContactWork VARCHAR(45) NULL,
  PaymentType VARCHAR(45) NULL,
  CrewBoatName VARCHAR(45) NULL
);

-- Seats of the crews in the crew list.
CREATE OR REPLACE VIEW qryExistingCrews AS
SELECT S.ARACrewIDS, S.MembershipNoS AS MembershipNo, S.BowNo, S.CrewID
FROM tblSeats S
JOIN tblCrewList CL ON CL.CrewListID = S.CrewID;

-- Import rows with the membership number split into its letters and digits and the
-- expiry of the membership it names.
CREATE OR REPLACE VIEW qryImport AS
SELECT I.ImportID, I.CompetitionID, I.CompetitionYear, I.Imported, I.NumberRowers, I.Sculling, I.CoxedEvent,
  I.Gender, I.EventType, I.MaxAge, I.SubCat, I.MinAge, I.ARACrewStatus, I.Lightweight, I.BespokeClassification,
  I.BoatName, I.AllowQualify, I.EventIdentifier, I.SubmittingClub, I.SubmittingClubIndex, I.ARACrewID,
  I.ARACrewName, I.CrewPriority, I.BowNo, I.Surname, I.FirstNames, I.DofB, I.Weight, I.RowingPoints,
  I.ScullingPoints, I.Cox, I.MembershipNo, I.MembersClub, I.MembersClubIndex, I.DateSubmitted, I.Paid,
  I.PaidDate, I.Withdrawn, I.Scratched, I.OARAAccepted, I.Refunded, I.Rejected, I.EmergencyContact,
  I.EmergencyContactMobile, I.EmergencyContactEmail, I.SubmittingOARAAdministrator,
  I.SubmittingOARAAdministratorHomePhone, I.SubmittingOARAAdministratorWorkPhone,
  I.SubmittingOARAAdministratorMobilePhone, I.SubmittingOARAAdministratorEmail, I.Coach,
  I.BoatingPermissionClub, I.BoatingPermissionClubIndex, I.Composite, I.CrewNotes, I.RowingPointsNo,
  I.ScullingPointsNo,
  REGEXP_SUBSTR(I.MembershipNo, '^[^0-9]*') AS MembershipNoPre,
  REGEXP_SUBSTR(I.MembershipNo, '[0-9]+$') AS MembershipNoSuf,
  CAST(MS.ExpiryYear AS CHAR) AS MembershipExprYear,
  CAST(MS.ExpiryMonth AS CHAR) AS MembershipExprMon
FROM tblImport I
LEFT JOIN tblMembership MS ON MS.MembershipNoFull = I.MembershipNo;

-- Seats taken by a substitute: the bow number differs from the original one.
CREATE OR REPLACE VIEW qrySeatsSubs AS
SELECT S.CrewID, S.OrigBowNo, S.BowNo, S.MembershipNoS, S.ARACrewIDS
FROM tblSeats S
WHERE S.OrigBowNo <> S.BowNo;

-- Crews counted by event: those neither withdrawn, scratched, refunded nor rejected.
-- OARAAccepted: every crew counted is accepted.
CREATE OR REPLACE VIEW qryCrewCount AS
SELECT MAX(CL.ARACrewIDCL) AS ARACrewIDCL, CL.CompetitionID, CL.EventIdentifier, MAX(CL.Withdrawn) AS Withdrawn,
  MAX(CL.Scratched) AS Scratched, MIN(CL.OARAAccepted) AS OARAAccepted, MAX(CL.Refunded) AS Refunded,
  MAX(CL.Rejected) AS Rejected, COUNT(CL.CrewListID) AS CrewCount
FROM tblCrewList CL
WHERE NOT IFNULL(CL.Withdrawn, 0) AND NOT IFNULL(CL.Scratched, 0) AND NOT IFNULL(CL.Refunded, 0)
  AND NOT IFNULL(CL.Rejected, 0)
GROUP BY CL.CompetitionID, CL.EventIdentifier;

-- Events with the number of crews entered in them (withdrawn and scratched crews left out).
CREATE OR REPLACE VIEW qryEntriesCrewCount AS
SELECT EL.EventID, EL.EventNo, EL.EventName, EL.EventIdentifierEL, EL.FinalOrder, EL.CompetitionID,
  EL.NumberRowers, EL.EventType, EL.Gender, EL.Sculling, EL.CoxedEvent, EL.ARACrewStatus, EL.MinAge, EL.MaxAge,
  EL.SubCat, EL.SponsorIDEL AS SponsorID, EL.DrawString, EL.TrophyIDEL AS TrophyID, EL.PageIndex,
  EL.Lightweight, EL.BoatName, COUNT(CL.CrewListID) AS CrewCount, EL.DrawType, EL.FinalTime,
  MAX(CL.DivisionAssigned) AS Division
FROM tblEventList EL
LEFT JOIN tblCrewList CL ON CL.EventIdentifier = EL.EventIdentifierEL AND CL.CompetitionID = EL.CompetitionID
  AND NOT IFNULL(CL.Withdrawn, 0) AND NOT IFNULL(CL.Scratched, 0)
GROUP BY EL.EventID;

-- Events with their sponsor, trophy and number of crews.
CREATE OR REPLACE VIEW qryEST AS
SELECT EL.EventID, EL.EventNo, EL.EventName, EL.EventIdentifierEL, EL.FinalOrder, EL.CompetitionID,
  EL.NumberRowers, EL.EventType, EL.Gender, EL.Sculling, EL.CoxedEvent, EL.ARACrewStatus, EL.MinAge, EL.MaxAge,
  EL.SubCat, EL.SponsorIDEL, EL.DrawString, EL.TrophyIDEL, EL.PageIndex, EL.Lightweight, EL.BoatName,
  EL.DrawType, EL.FinalTime, S.SponsorID, S.SponsorName, S.SponsorPhoneNo, S.SponsorLink, S.SponsorImage,
  S.SponsorNote, S.CompetitionYear, T.TrophyID, T.TrophyName, T.TrophyNote, T.TrophyImage,
  (SELECT COUNT(*) FROM tblCrewList CL
   WHERE CL.EventIdentifier = EL.EventIdentifierEL AND CL.CompetitionID = EL.CompetitionID
     AND NOT IFNULL(CL.Withdrawn, 0) AND NOT IFNULL(CL.Scratched, 0)) AS CrewCount
FROM tblEventList EL
LEFT JOIN tblSponsors S ON S.SponsorID = EL.SponsorIDEL
LEFT JOIN tblTrophies T ON T.TrophyID = EL.TrophyIDEL;

-- Races with the identifier of their event.
CREATE OR REPLACE VIEW qryRaceEvents AS
SELECT RL.RaceListID, RL.RaceNo, RL.RaceType, RL.CompetitionID, RL.RaceTime, RL.ReTime, RL.EventId, RL.CrewNo1,
  RL.CrewName1, RL.CrewClub1, RL.CrewNo2, RL.CrewName2, RL.CrewClub2, RL.CrewNoWin, RL.CrewNameWin,
  RL.CrewClubWin, RL.ProgressToRace, RL.WonBy, RL.Notes, EL.EventIdentifierEL AS EventIDEL
FROM tblRaceList RL
LEFT JOIN tblEventList EL ON EL.EventID = RL.EventId;

-- Races in time order, with their event and the names of the crews' clubs.
CREATE OR REPLACE VIEW qryRaceSchedule AS
SELECT RL.RaceListID, RL.RaceNo, RL.RaceType, RL.CompetitionID, RL.RaceTime, RL.ReTime, RL.EventId, RL.CrewNo1,
  RL.CrewName1, RL.CrewClub1, RL.CrewNo2, RL.CrewName2, RL.CrewClub2, RL.CrewNoWin, RL.CrewNameWin,
  RL.CrewClubWin, RL.ProgressToRace, RL.WonBy, RL.Notes, EL.EventIdentifierEL AS EventIDEL,
  C1.ClubName AS NameToClub1, C2.ClubName AS NameToClub2, CW.ClubName AS NameToClubWin
FROM tblRaceList RL
LEFT JOIN tblEventList EL ON EL.EventID = RL.EventId
LEFT JOIN tblClubList C1 ON C1.ClubIndex = RL.CrewClub1
LEFT JOIN tblClubList C2 ON C2.ClubIndex = RL.CrewClub2
LEFT JOIN tblClubList CW ON CW.ClubIndex = RL.CrewClubWin
ORDER BY RL.RaceTime, RL.RaceNo;

-- Crews with their submitting administrator (SAID) and emergency contact (EMID).
CREATE OR REPLACE VIEW qryCrewDetails AS
SELECT CL.crewrnd, CL.CrewListID, CL.ARACrewIDCL, CL.ARACrewName, CL.CompetitionID, CL.EventIdentifier,
  CL.OriginalEventIdentifier, CL.SubmittingClub, CL.DateSubmitted, CL.Paid, CL.PaidDate, CL.Withdrawn,
  CL.Scratched, CL.OARAAccepted, CL.Refunded, CL.Rejected, CL.Composite, CL.CrewNotes, CL.Registered,
  CL.CrewStr, CL.CrewCost, CL.SAID, CL.EMID, CL.CrewNo,
  SA.SAName, SA.SAMobile, SA.SAEmail, SA.SAHome, SA.SAWork, SA.ClubIndexSAC,
  EM.SAName AS EMName, EM.SAMobile AS EMMobile, EM.SAEmail AS EMEmail, EM.SAHome AS EMHome,
  EM.SAWork AS EMWork, EM.ClubIndexSAC AS ClubIndexEMC
FROM tblCrewList CL
LEFT JOIN tblSAContact SA ON SA.SAContactID = CL.SAID
LEFT JOIN tblSAContact EM ON EM.SAContactID = CL.EMID;

-- The competitor in each seat, through the membership number.
CREATE OR REPLACE VIEW qryCompetitorDetails AS
SELECT S.CrewID, S.OrigBowNo, S.BowNo, S.MembershipNoS, S.ARACrewIDS, MS.ExpiryYear, MS.ExpiryMonth,
  M.MembershipNo, M.MemberFirstName, M.MemberLastName, M.MemberDOB, M.ScullingPointsNo, M.RowingPointsNo
FROM tblSeats S
LEFT JOIN tblMembership MS ON MS.MembershipNoFull = S.MembershipNoS
LEFT JOIN tblMembers M ON M.ID = MS.MembershipID;

-- Seats with their competitor, the competitor's ages in the competition's year and club:
-- the crew's SubmittingClub is a club's name, its index and name are those of tblClubList.
-- MastersAge: the age reached in the competition's year; JuniorAge: the age on its day.
CREATE OR REPLACE VIEW qrySeatsCompetitors AS
SELECT S.ARACrewIDS, S.CrewID, S.OrigBowNo AS OrigBowno, S.BowNo, C.CompetitionYear AS competitionyear,
  M.ID AS MembersID, M.MembershipNo, M.MemberFirstName, M.MemberLastName, M.MemberDOB, M.ScullingPointsNo,
  M.RowingPointsNo, MS.ID, MS.MembershipID, MS.MembershipNoFull, MS.ExpiryYear, MS.ExpiryMonth,
  C.CompetitionYear - YEAR(M.MemberDOB) AS MastersAge,
  TIMESTAMPDIFF(YEAR, M.MemberDOB, C.competitiondate) AS JuniorAge,
  CB.ClubIndex AS MembersClubIndex, CB.ClubName AS MembersClubName
FROM tblSeats S
JOIN tblCrewList CL ON CL.CrewListID = S.CrewID
JOIN tblMembership MS ON MS.MembershipNoFull = S.MembershipNoS
JOIN tblMembers M ON M.ID = MS.MembershipID
LEFT JOIN tblCompetitions C ON C.ID = CL.CompetitionID
LEFT JOIN tblClubList CB ON CB.ClubName = CL.SubmittingClub;

-- Each competitor of each crew with the crew's details, contacts, competition and the
-- sums, averages, minimums and maximums over the crew's competitors; the club as in
-- qrySeatsCompetitors.
-- AllJuniors: every competitor under 19; AllMasters: every competitor 27 or over in the
-- year; SeniorAge: neither.
CREATE OR REPLACE VIEW qryCrewSummary AS
SELECT CL.crewrnd, CL.CrewListID, CL.ARACrewIDCL, CL.ARACrewName, CL.CompetitionID, CL.EventIdentifier,
  CL.OriginalEventIdentifier, CL.SubmittingClub, CL.DateSubmitted, CL.Paid, CL.PaidDate, CL.Withdrawn,
  CL.Scratched, CL.OARAAccepted, CL.Refunded, CL.Rejected, CL.Composite, CL.CrewNotes, CL.Registered,
  CL.CrewStr, CL.CrewCost, CL.SAID, CL.EMID, CL.CrewNo,
  SUMS.SumOfRowingPointsNo, SUMS.SumOfScullingPointsNo, SUMS.AvgOfMastersAge, SUMS.MaxOfJuniorAge,
  SUMS.MinOfJuniorAge, SUMS.MinOfMastersAge, SUMS.MaxOfJuniorAge < 19 AS AllJuniors,
  SUMS.MinOfMastersAge >= 27 AS AllMasters, SUMS.MaxOfJuniorAge >= 19 AND SUMS.MinOfMastersAge < 27 AS SeniorAge,
  SA.SAName, SA.SAMobile, SA.SAEmail, SA.SAHome, SA.SAWork, SA.ClubIndexSAC,
  EM.SAName AS EMName, EM.SAMobile AS EMMobile, EM.SAEmail AS EMEmail, EM.SAHome AS EMHome,
  EM.SAWork AS EMWork, EM.ClubIndexSAC AS ClubIndexEMC,
  C.competition, C.competitiondate AS CompetitionDate,
  S.ARACrewIDS, S.CrewID, S.OrigBowNo AS OrigBowno, S.BowNo, C.CompetitionYear AS competitionyear,
  M.ID AS MembersID, M.MembershipNo, M.MemberFirstName, M.MemberLastName, M.MemberDOB, M.ScullingPointsNo,
  M.RowingPointsNo, MS.ID, MS.MembershipID, MS.MembershipNoFull, MS.ExpiryYear, MS.ExpiryMonth,
  C.CompetitionYear - YEAR(M.MemberDOB) AS MastersAge,
  TIMESTAMPDIFF(YEAR, M.MemberDOB, C.competitiondate) AS JuniorAge,
  CB.ClubIndex AS MembersClubIndex, CB.ClubName AS MembersClubName
FROM tblCrewList CL
JOIN tblSeats S ON S.CrewID = CL.CrewListID
JOIN tblMembership MS ON MS.MembershipNoFull = S.MembershipNoS
JOIN tblMembers M ON M.ID = MS.MembershipID
LEFT JOIN tblCompetitions C ON C.ID = CL.CompetitionID
LEFT JOIN tblClubList CB ON CB.ClubName = CL.SubmittingClub
LEFT JOIN tblSAContact SA ON SA.SAContactID = CL.SAID
LEFT JOIN tblSAContact EM ON EM.SAContactID = CL.EMID
LEFT JOIN (
  SELECT S2.CrewID, SUM(M2.RowingPointsNo) AS SumOfRowingPointsNo, SUM(M2.ScullingPointsNo) AS SumOfScullingPointsNo,
    AVG(C2.CompetitionYear - YEAR(M2.MemberDOB)) AS AvgOfMastersAge,
    MAX(TIMESTAMPDIFF(YEAR, M2.MemberDOB, C2.competitiondate)) AS MaxOfJuniorAge,
    MIN(TIMESTAMPDIFF(YEAR, M2.MemberDOB, C2.competitiondate)) AS MinOfJuniorAge,
    MIN(C2.CompetitionYear - YEAR(M2.MemberDOB)) AS MinOfMastersAge
  FROM tblSeats S2
  JOIN tblCrewList CL2 ON CL2.CrewListID = S2.CrewID
  JOIN tblMembership MS2 ON MS2.MembershipNoFull = S2.MembershipNoS
  JOIN tblMembers M2 ON M2.ID = MS2.MembershipID
  LEFT JOIN tblCompetitions C2 ON C2.ID = CL2.CompetitionID
  GROUP BY S2.CrewID
) SUMS ON SUMS.CrewID = CL.CrewListID;

-- Crews that have no opposition: the only crew, neither withdrawn nor scratched, in its
-- event; with the crew's sums over its competitors, the administrator who submitted it
-- (crews without one are left out) and its competition.
-- EntrySec: the administrator's club index is that of the club in tblClubList named by
-- the crew's SubmittingClub.
CREATE OR REPLACE VIEW qryNoOppo AS
SELECT CL.crewrnd, CL.CrewListID AS CrewListIDCC, CL.ARACrewIDCL AS ARACrewIDCLCC, CL.ARACrewName,
  CL.CompetitionID, CL.EventIdentifier AS EventIdentifierCC, CL.OriginalEventIdentifier, CL.SubmittingClub,
  CL.DateSubmitted, CL.Paid, CL.PaidDate, CL.Withdrawn, CL.Scratched, CL.OARAAccepted, CL.Refunded,
  CL.Rejected, IFNULL(CL.Composite, 0) AS Composite, CL.CrewNotes, CL.Registered, CL.CrewStr, CL.CrewCost,
  CL.SAID, CL.EMID, CL.CrewNo, CL.PaymentType, CL.BoatID, CL.DivisionAssigned, CC.CrewCount,
  CL.CrewListID, CL.ARACrewIDCL, CL.EventIdentifier,
  SUMS.SumOfRowingPointsNo, SUMS.SumOfScullingPointsNo, SUMS.AvgOfMastersAge, SUMS.MaxOfJuniorAge,
  SUMS.MinOfJuniorAge, SUMS.MinOfMastersAge,
  IFNULL(SUMS.MaxOfJuniorAge < 19, 0) AS AllJuniors, IFNULL(SUMS.MinOfMastersAge >= 27, 0) AS AllMasters,
  IFNULL(SUMS.MaxOfJuniorAge >= 19 AND SUMS.MinOfMastersAge < 27, 0) AS SeniorAge,
  SUMS.MastersAge, SUMS.MaxOfJuniorAge AS JuniorAge,
  SA.SAContactID, SA.CompetitionID AS CompetitionIDSA, SA.SAName, SA.SAMobile, SA.SAEmail, SA.SAHome,
  SA.SAWork, SA.ClubIndexSAC, SA.ClubIndexSAC = CB.ClubIndex AS EntrySec,
  C.competition, C.competitiondate AS CompetitionDate
FROM tblCrewList CL
JOIN (
  SELECT CompetitionID, EventIdentifier, COUNT(*) AS CrewCount
  FROM tblCrewList
  WHERE NOT IFNULL(Withdrawn, 0) AND NOT IFNULL(Scratched, 0)
  GROUP BY CompetitionID, EventIdentifier
  HAVING COUNT(*) = 1
) CC ON CC.CompetitionID = CL.CompetitionID AND CC.EventIdentifier = CL.EventIdentifier
LEFT JOIN (
  SELECT S2.CrewID, SUM(M2.RowingPointsNo) AS SumOfRowingPointsNo, SUM(M2.ScullingPointsNo) AS SumOfScullingPointsNo,
    AVG(C2.CompetitionYear - YEAR(M2.MemberDOB)) AS AvgOfMastersAge,
    MAX(TIMESTAMPDIFF(YEAR, M2.MemberDOB, C2.competitiondate)) AS MaxOfJuniorAge,
    MIN(TIMESTAMPDIFF(YEAR, M2.MemberDOB, C2.competitiondate)) AS MinOfJuniorAge,
    MIN(C2.CompetitionYear - YEAR(M2.MemberDOB)) AS MinOfMastersAge,
    MAX(C2.CompetitionYear - YEAR(M2.MemberDOB)) AS MastersAge
  FROM tblSeats S2
  JOIN tblCrewList CL2 ON CL2.CrewListID = S2.CrewID
  JOIN tblMembership MS2 ON MS2.MembershipNoFull = S2.MembershipNoS
  JOIN tblMembers M2 ON M2.ID = MS2.MembershipID
  LEFT JOIN tblCompetitions C2 ON C2.ID = CL2.CompetitionID
  GROUP BY S2.CrewID
) SUMS ON SUMS.CrewID = CL.CrewListID
JOIN tblSAContact SA ON SA.SAContactID = CL.SAID
LEFT JOIN tblClubList CB ON CB.ClubName = CL.SubmittingClub
LEFT JOIN tblCompetitions C ON C.ID = CL.CompetitionID
WHERE NOT IFNULL(CL.Withdrawn, 0) AND NOT IFNULL(CL.Scratched, 0);

-- Competitors entered in more than one crew of a competition (withdrawn and scratched
-- crews left out), one row for each of their crews, with the first and last race of that
-- crew and the time between them; MembersClubName: the club in tblClubList named by the
-- crew's SubmittingClub.
CREATE OR REPLACE VIEW qryDoubling1 AS
SELECT M.MemberLastName, M.MemberFirstName, CB.ClubName AS MembersClubName, D.TotalEvents,
  CL.CrewListID, CL.CompetitionID, CL.CrewNo, R.MinTime, R.MaxTime, R.FirstRaceNo, R.LastRaceNo,
  C.competition AS Competition, C.competitiondate AS CompetitionDate,
  TIME_TO_SEC(TIMEDIFF(R.MaxTime, R.MinTime)) DIV 60 AS TimeInt, TIMEDIFF(R.MaxTime, R.MinTime) AS TimeDiff
FROM tblSeats S
JOIN tblCrewList CL ON CL.CrewListID = S.CrewID
JOIN (
  SELECT S2.MembershipNoS, CL2.CompetitionID, COUNT(DISTINCT CL2.CrewListID) AS TotalEvents
  FROM tblSeats S2
  JOIN tblCrewList CL2 ON CL2.CrewListID = S2.CrewID
  WHERE NOT IFNULL(CL2.Withdrawn, 0) AND NOT IFNULL(CL2.Scratched, 0)
  GROUP BY S2.MembershipNoS, CL2.CompetitionID
  HAVING COUNT(DISTINCT CL2.CrewListID) > 1
) D ON D.MembershipNoS = S.MembershipNoS AND D.CompetitionID = CL.CompetitionID
LEFT JOIN tblMembership MS ON MS.MembershipNoFull = S.MembershipNoS
LEFT JOIN tblMembers M ON M.ID = MS.MembershipID
LEFT JOIN tblClubList CB ON CB.ClubName = CL.SubmittingClub
LEFT JOIN tblCompetitions C ON C.ID = CL.CompetitionID
LEFT JOIN (
  SELECT CL3.CrewListID, MIN(RL.RaceTime) AS MinTime, MAX(RL.RaceTime) AS MaxTime,
    MIN(RL.RaceNo) AS FirstRaceNo, MAX(RL.RaceNo) AS LastRaceNo
  FROM tblCrewList CL3
  JOIN tblRaceList RL ON RL.CompetitionID = CL3.CompetitionID AND CL3.CrewNo IN (RL.CrewNo1, RL.CrewNo2)
  GROUP BY CL3.CrewListID
) R ON R.CrewListID = CL.CrewListID
WHERE NOT IFNULL(CL.Withdrawn, 0) AND NOT IFNULL(CL.Scratched, 0);

-- Each crew with its event.
CREATE OR REPLACE VIEW qryCrewEvent AS
SELECT EL.EventID, EL.EventNo, EL.EventName, EL.EventIdentifierEL, EL.FinalOrder, EL.CompetitionID AS CompetitionIDEL,
  EL.NumberRowers, EL.EventType, EL.Gender, EL.Sculling, EL.CoxedEvent, EL.ARACrewStatus, EL.MinAge, EL.MaxAge,
  EL.SubCat, EL.SponsorIDEL, EL.DrawString, EL.TrophyIDEL, EL.PageIndex, EL.Lightweight, EL.BoatName,
  EL.DrawType, EL.FinalTime, EL.BROEEventID, EL.CustomEventID, EL.EventInfo, EL.EventNotes,
  CL.crewrnd, CL.CrewListID, CL.ARACrewIDCL, CL.ARACrewName, CL.CompetitionID, CL.EventIdentifier,
  CL.OriginalEventIdentifier, CL.SubmittingClub, CL.DateSubmitted, CL.Paid, CL.PaidDate, CL.Withdrawn,
  CL.Scratched, CL.OARAAccepted, CL.Refunded, CL.Rejected, CL.Composite, CL.CrewNotes, CL.Registered,
  CL.CrewStr, CL.CrewCost, CL.SAID, CL.EMID, CL.CrewNo, CL.PaymentType, CL.BoatID, CL.DivisionAssigned
FROM tblEventList EL
JOIN tblCrewList CL ON CL.EventIdentifier = EL.EventIdentifierEL AND CL.CompetitionID = EL.CompetitionID;

-- Each event with its sponsor, trophy, number of crews and its deciding race: the race
-- with a winner that progresses to no further race.
CREATE OR REPLACE VIEW qryWinnersbyEvent AS
SELECT EL.EventID, EL.EventNo, EL.EventName, EL.EventIdentifierEL, EL.FinalOrder, EL.CompetitionID,
  EL.NumberRowers, EL.EventType, EL.Gender, EL.Sculling, EL.CoxedEvent, EL.ARACrewStatus, EL.MinAge, EL.MaxAge,
  EL.SubCat, EL.SponsorIDEL, EL.DrawString, EL.TrophyIDEL, EL.PageIndex, EL.Lightweight, EL.BoatName,
  EL.DrawType, EL.FinalTime, S.SponsorID, S.SponsorName, S.SponsorPhoneNo, S.SponsorLink, S.SponsorImage,
  S.SponsorNote, S.CompetitionYear, T.TrophyID, T.TrophyName, T.TrophyNote, T.TrophyImage,
  (SELECT COUNT(*) FROM tblCrewList CL
   WHERE CL.EventIdentifier = EL.EventIdentifierEL AND CL.CompetitionID = EL.CompetitionID
     AND NOT IFNULL(CL.Withdrawn, 0) AND NOT IFNULL(CL.Scratched, 0)) AS CrewCount,
  RL.RaceListID, RL.RaceNo, RL.RaceType, RL.RaceTime, RL.ReTime, RL.CrewNo1, RL.CrewNo2, RL.CrewNoWin,
  RL.ProgressToRace, RL.Notes, RL.CrewName1, RL.CrewClub1, RL.CrewName2, RL.CrewClub2, RL.CrewNameWin,
  RL.CrewClubWin, RL.WonBy
FROM tblEventList EL
JOIN tblRaceList RL ON RL.EventId = EL.EventID AND RL.CrewNoWin IS NOT NULL AND IFNULL(RL.ProgressToRace, 0) = 0
LEFT JOIN tblSponsors S ON S.SponsorID = EL.SponsorIDEL
LEFT JOIN tblTrophies T ON T.TrophyID = EL.TrophyIDEL;

-- The sponsors of each competition.
CREATE OR REPLACE VIEW qryCompetitionSponsors AS
SELECT CS.CompetitionID, CS.SponsorIDCS, S.SponsorName, S.SponsorPhoneNo, S.SponsorLink, S.SponsorImage,
  S.SponsorNote, S.CompetitionYear, C.competitiondate AS CompetitionDate, S.SponsorID,
  C.competition AS CompetitionName, C.CompImage
FROM tblCompetitionSponsors CS
JOIN tblSponsors S ON S.SponsorID = CS.SponsorIDCS
JOIN tblCompetitions C ON C.ID = CS.CompetitionID;
