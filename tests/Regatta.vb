' Writes one fixture competition per instance to the database through the table adapters, so the
' view tests have known rows to read. The names and identifiers it writes carry a fresh tag, which
' lets tests that run together select only their own rows. The constructor inserts in dependency
' order (competition and club, sponsor and trophy, members and memberships, contacts, events,
' crews, seats, races). After each group it reads back the generated IDs that later inserts and
' the tests need. Tests fill a view, narrow it with the Mine filter and compare the result against
' the public ID fields.
Imports EvlaZo.TEMSDataSetTableAdapters

' A competition of its own, written through the table adapters, for the tests of the views:
' event 1 has one crew (no opposition), event 2 two crews and a withdrawn one, event 3 none.
' Ann rows in crews 1 and 2 (doubling); Dee took bow 2 in crew 3, entered at bow 1 (a sub).
' Crew 2 was submitted by a second administrator. A crew's SubmittingClub is its club's name.
Friend Class Regatta
    ''' <summary>
    ''' Eight hex characters from NewTag, fixed for the life of the instance.
    ''' </summary>
    Public ReadOnly Tag As String = NewTag()
    ''' <summary>
    ''' The first five characters, the length NewClubIndex also keeps for a club index.
    ''' </summary>
    Public ReadOnly Club As String = Tag.Substring(0, 5)
    Public ReadOnly ClubName As String = Tag & " Rowing Club"
    ''' <summary>
    ''' The sponsors view test compares this day with the competition date it reads.
    ''' </summary>
    Public ReadOnly Day As New Date(2027, 6, 5)
    Public CompetitionID As UInteger
    ''' <summary>
    ''' Filled by the constructor from rows read back, since the adapters' Insert returns only a row
    ''' count.
    ''' </summary>
    Public Event1, Event2, Event3, SponsorID, TrophyID As UInteger
    Public SAContactID, SAContactID2 As Integer
    Public Crew1, Crew2, Crew3, Crew4 As Integer

    Public Sub New()
        Dim competitions As New tblCompetitionsTableAdapter()
        competitions.Insert(Tag, Day, 2027, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' The tag doubles as the competition name, so selecting on it finds exactly the row just
        ' written.
        CompetitionID = CUInt(competitions.GetData().Select($"competition = '{Tag}'")(0)("ID"))
        ' A New expression cannot begin a statement in Visual Basic, hence Call.
        Call New tblClubListTableAdapter().Insert(Club, ClubName)

        Dim sponsors As New tblSponsorsTableAdapter(), trophies As New tblTrophiesTableAdapter()
        sponsors.Insert(Tag, "0800", Nothing, Nothing, Nothing, 2027)
        SponsorID = CUInt(sponsors.GetData().Select($"SponsorName = '{Tag}'")(0)("SponsorID"))
        trophies.Insert(Tag, "cup", Nothing)
        TrophyID = CUInt(trophies.GetData().Select($"TrophyName = '{Tag}'")(0)("TrophyID"))
        ' Links the sponsor to the competition, the row the sponsors view reads; this adapter
        ' takes Integer, so the UInteger IDs are converted.
        Call New tblCompetitionSponsorsTableAdapter().Insert(CInt(CompetitionID), CInt(SponsorID))

        Dim members As New tblMembersTableAdapter(), memberships As New tblMembershipTableAdapter()
        ' Every member gets the tag as last name, which is how the loop below finds all four; the
        ' third tuple item is the membership number, and it also fills the last two columns, once
        ' plus one and once as it is.
        For Each m In {("Ann", New Date(1990, 1, 1), 10UI), ("Bea", New Date(2010, 9, 1), 20UI), ("Cat", New Date(1960, 1, 1), 30UI), ("Dee", New Date(2009, 1, 1), 40UI)}
            members.Insert(m.Item3, m.Item1, Tag, m.Item2, m.Item3 + 1UI, m.Item3)
        Next
        For Each row As DataRow In members.GetData().Select($"MemberLastName = '{Tag}'")
            ' The full membership number is the tag plus the first name, the same strings the
            ' seats below store as membership numbers.
            memberships.Insert(CUInt(row("ID")), Tag & row("MemberFirstName").ToString(), 2028, 3)
        Next

        Dim contacts As New tblSAContactTableAdapter()
        ' Two contacts let crews differ in which contact submitted them; only the first carries
        ' the club index.
        contacts.Insert(CompetitionID, Tag, "0700", Nothing, Nothing, Nothing, Club)
        contacts.Insert(CompetitionID, Tag & "2", "0702", Nothing, Nothing, Nothing, Nothing)
        SAContactID = CInt(contacts.GetData().Select($"SAName = '{Tag}'")(0)("SAContactID"))
        ' The filter needs the exact name, so the first select, on the tag alone, never matches
        ' this second contact.
        SAContactID2 = CInt(contacts.GetData().Select($"SAName = '{Tag}2'")(0)("SAContactID"))

        Dim events As New tblEventListTableAdapter()
        For n = 1 To 3
            ' For n = 2 the event gets identifier tag & 2, event number and order 2, a final at
            ' 17:00, and the only trophy and sponsor given to any event, which the winners view
            ' test reads back.
            events.Insert(n, $"{Tag} event {n}", Tag & n, CUInt(n), CompetitionID, CUInt(n), "Senior", "Open", 1, 0, "Elite", Nothing, Nothing, Nothing, Nothing, n, 0, Nothing, 0, Date.MinValue.AddHours(15 + n), If(n = 2, TrophyID, Nothing), If(n = 2, SponsorID, Nothing))
        Next
        ' Sorting by EventNo, which was set to n, makes rows 0 to 2 events 1 to 3.
        Dim eventRows = events.GetData().Select($"CompetitionID = {CompetitionID}", "EventNo")
        Event1 = CUInt(eventRows(0)("EventID")) : Event2 = CUInt(eventRows(1)("EventID")) : Event3 = CUInt(eventRows(2)("EventID"))

        Dim crews As New tblCrewListTableAdapter()
        For n = 1 To 4
            ' Crew 1 is entered in event 1 and crews 2 to 4 in event 2; the 1 passed only for crew
            ' 4 marks the withdrawn crew, and only crew 2 names the second contact as its
            ' submitter.
            crews.Insert(n, CUInt(100 + n), $"{Tag} crew {n}", CompetitionID, Tag & If(n = 1, 1, 2), Nothing, ClubName, Day, 1, Nothing, If(n = 4, 1UL, 0UL), 0, 1, 0, 0, 0, Nothing, 0, Nothing, 10.0, If(n = 2, SAContactID2, SAContactID), SAContactID, n)
        Next
        ' Sorting by CrewNo keeps the order of n, so Crew1 to Crew4 follow the loop.
        Dim crewRows = crews.GetData().Select($"CompetitionID = {CompetitionID}", "CrewNo")
        Crew1 = CInt(crewRows(0)("CrewListID")) : Crew2 = CInt(crewRows(1)("CrewListID"))
        Crew3 = CInt(crewRows(2)("CrewListID")) : Crew4 = CInt(crewRows(3)("CrewListID"))

        Dim seats As New tblSeatsTableAdapter()
        seats.Insert(Crew1, "1", "1", Tag & "Ann", 101)
        seats.Insert(Crew2, "1", "1", Tag & "Ann", 102)
        seats.Insert(Crew2, "2", "2", Tag & "Bea", 102)
        seats.Insert(Crew3, "1", "1", Tag & "Cat", 103)
        ' The only seat whose two seat strings differ, giving the substitution that the views must
        ' report.
        seats.Insert(Crew3, "1", "2", Tag & "Dee", 103)
        seats.Insert(Crew4, "1", "1", Tag & "Cat", 104)

        Dim races As New tblRaceListTableAdapter()
        ' Race 1 is a heat of event 2 between crews 2 and 3, won by crew 2; the finals below are
        ' race 2 for event 1 and race 3 for event 2.
        races.Insert(1, "Heat", CompetitionID, Date.MinValue.AddHours(10), Nothing, Event2, 2, 3, 2, 3, 1, Tag, $"{Tag} crew 2", Club, $"{Tag} crew 3", Club, $"{Tag} crew 2", Club)
        races.Insert(2, "Final", CompetitionID, Date.MinValue.AddHours(10.5), Nothing, Event1, 1, Nothing, 1, Nothing, Nothing, Tag, $"{Tag} crew 1", Club, Nothing, Nothing, $"{Tag} crew 1", Club)
        races.Insert(3, "Final", CompetitionID, Date.MinValue.AddHours(11), Nothing, Event2, 2, Nothing, 2, Nothing, 2, Tag, $"{Tag} crew 2", Club, Nothing, Nothing, $"{Tag} crew 2", Club)
    End Sub

    ' The filter that selects this competition's rows of a view.
    Public ReadOnly Property Mine As String
        Get
            ' The numeric ID is interpolated without quotes, so the filter works in
            ' DataTable.Select on any view with a CompetitionID column.
            Return $"CompetitionID = {CompetitionID}"
        End Get
    End Property
End Class
