' Enters a competition with two events and one crew through three generated table adapters, then
' loads all three tables into one TEMSDataSet and prints competitions, their events and each
' event's crews by following the dataset's relations. The inserts come first because the events
' and the crew need the competition's ID. Insert returns only a row count, so that ID is found by
' reading the table back and selecting the row by its name.
Imports EvlaZo
Imports EvlaZo.TEMSDataSetTableAdapters

' The caller's part: enter a competition with two events and a crew through the
' adapters, then read every competition back with its events and crews.
Module Program
    Sub Main()
        Dim competitions As New tblCompetitionsTableAdapter()
        Dim events As New tblEventListTableAdapter()
        Dim crews As New tblCrewListTableAdapter()

        ' The time-of-day suffix gives runs at different seconds different names, and the lookup
        ' by name below relies on the name picking out one row.
        Dim name = "Example Regatta " & Date.Now.ToString("HHmmss")
        Dim day = Date.Today.AddDays(30)
        ' Time columns are passed as Dates on Date.MinValue and only the time of day is kept:
        ' MinValue plus 9 hours reads back as a 9:00 TimeSpan, as the adapter tests check.
        competitions.Insert(name, day, CShort(day.Year), 0, Date.MinValue.AddHours(9), Date.MinValue.AddMinutes(5), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' The whole table is read and filtered in memory; indexing (0) throws if no row has the
        ' name.
        Dim id = CUInt(competitions.GetData().Select($"competition = '{name}'")(0)("ID"))
        events.Insert(1, "Women's Single Sculls", "W1x", 1, id, 1, "Senior", "Women", 1, 0, "Elite", Nothing, Nothing, Nothing, Nothing, 1, 0, "1x", 0, Date.MinValue.AddHours(15), Nothing, Nothing)
        events.Insert(2, "Men's Double Sculls", "M2x", 2, id, 2, "Senior", "Open", 1, 0, "Elite", Nothing, Nothing, Nothing, Nothing, 2, 0, "2x", 0, Date.MinValue.AddHours(16), Nothing, Nothing)
        ' The crew carries the first event's identifier W1x and the competition's ID, which is how
        ' the event-to-crew relation reaches it in the loop below.
        crews.Insert(1, 1, "Riverside A", id, "W1x", "W1x", "Riverside RC", Date.Today, 1, Date.Today, 0, 0, 1, 0, 0, 0, Nothing, 0, Nothing, 12.5, Nothing, Nothing, 1)

        Dim ds As New TEMSDataSet()
        ' The relations link rows only among what these three Fill calls load, so all three tables
        ' are filled before any navigation.
        competitions.Fill(ds.tblCompetitions)
        events.Fill(ds.tblEventList)
        crews.Fill(ds.tblCrewList)
        For Each competition As TEMSDataSet.tblCompetitionsRow In ds.tblCompetitions.Rows
            ' Reading the typed property of a null column throws, so the null check must come
            ' first.
            Console.WriteLine($"{If(competition.IscompetitionNull(), "(unnamed)", competition.competition)} ({competition.ID})")
            For Each ev In competition.GettblEventListRows()
                Console.WriteLine($"  {ev.EventIdentifierEL} {ev.EventName}")
                ' Crews whose CompetitionID is null are skipped before the comparison, which would
                ' otherwise throw on the null column; the rest are kept only if they belong to
                ' this competition.
                For Each crew In ev.GettblCrewListRows().Where(Function(c) Not c.IsCompetitionIDNull() AndAlso c.CompetitionID = competition.ID)
                    Console.WriteLine($"    {crew.ARACrewName} ({crew.SubmittingClub})")
                Next
            Next
        Next
    End Sub
End Module
