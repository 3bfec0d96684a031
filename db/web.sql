-- The web database that the connection string EvlaZoWeb names (dataset SybeVio).
CREATE TABLE IF NOT EXISTS xtblCompetitions (
  xCompetitionID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Competition VARCHAR(255) NOT NULL,
  CompetitionDate DATE NOT NULL,
  CompetitionYear INT NOT NULL,
  CompPage VARCHAR(255) NULL,
  CompDraw VARCHAR(255) NULL
);

CREATE TABLE IF NOT EXISTS xtblEventList (
  xEventListID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  EventNo INT NULL,
  EventName VARCHAR(255) NULL,
  EventIdentifier VARCHAR(45) NULL,
  SponsorID INT NULL,
  DrawString TEXT NULL,
  CompetitionID INT NULL
);

CREATE TABLE IF NOT EXISTS xtblSettings (
  idxtblSettings INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  BETAVersion VARCHAR(45) NULL,
  ALPHAVersion VARCHAR(45) NULL,
  RCVersion VARCHAR(45) NULL
);
