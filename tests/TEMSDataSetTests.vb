' Tests TEMSDataSet in memory only, without a database. Rows are built through a small helper, and
' the typed accessors generated for the relations then navigate from a competition to its child
' rows and back to parents. Two shorter tests show the primary key refusing a duplicate and how
' the typed rows handle a null column.
Imports EvlaZo

' TEMSDataSet holds related rows, reached through the typed rows and the
' relations that InitClass builds.
Public Class TEMSDataSetTests

    ''' <summary>
    ''' Creates a row from the table's own schema, lets the caller set its columns, then adds it;
    ''' constraints are checked on Rows.Add, so a duplicate key throws there and nothing is
    ''' returned.
    ''' </summary>
    Private Shared Function Add(Of TRow As DataRow)(table As DataTable, fill As Action(Of TRow)) As TRow
        ' A typed table's NewRow returns its typed row class, which is what makes this conversion
        ' succeed.
        Dim row = CType(table.NewRow(), TRow)
        fill(row)
        table.Rows.Add(row)
        Return row
    End Function

    <Fact>
    Public Sub RelatedRows_AreReachedThroughTypedRowsAndRelations()
        Dim ds As New TEMSDataSet()
        Dim comp = Add(Of TEMSDataSet.tblCompetitionsRow)(ds.tblCompetitions, Sub(r)
                                                                                 ' Every child below that sets a competition column
                                                                                 ' uses 7, the value that links it to this row.
                                                                                 r.ID = 7
                                                                                 r.competition = "Spring Regatta"
                                                                             End Sub)
        Add(Of TEMSDataSet.tblCompetitionClubsRow)(ds.tblCompetitionClubs, Sub(r)
                                                                               r.CompClubID = 1
                                                                               ' The clubs table names its competition column
                                                                               ' CompetitionIDCC.
                                                                               r.CompetitionIDCC = 7
                                                                               r.ClubIndex = "LRC"
                                                                           End Sub)
        Dim ev = Add(Of TEMSDataSet.tblEventListRow)(ds.tblEventList, Sub(r)
                                                                          r.EventID = 3
                                                                          r.CompetitionID = 7
                                                                          ' The same identifier and competition as the crew
                                                                          ' below, which is what lets the event reach that
                                                                          ' crew.
                                                                          r.EventIdentifierEL = "W1x"
                                                                          r.FinalTime = TimeSpan.Zero
                                                                      End Sub)
        Dim crew = Add(Of TEMSDataSet.tblCrewListRow)(ds.tblCrewList, Sub(r)
                                                                          r.CrewListID = 11
                                                                          r.CompetitionID = 7
                                                                          r.EventIdentifier = "W1x"
                                                                      End Sub)
        Add(Of TEMSDataSet.tblSeatsRow)(ds.tblSeats, Sub(r)
                                                         ' CrewID 11 equals the crew's CrewListID, tying the
                                                         ' seat to the crew.
                                                         r.CrewID = 11
                                                         r.BowNo = "1"
                                                         r.MembershipNoS = "M1"
                                                         r.ARACrewIDS = 5
                                                     End Sub)
        ' The contact is tied by assigning its parent row rather than a key, and is then found
        ' among the competition's children.
        Dim sa = Add(Of TEMSDataSet.tblSAContactRow)(ds.tblSAContact, Sub(r) r.tblCompetitionsRow = comp)
        Add(Of TEMSDataSet.tblBreaksRow)(ds.tblBreaks, Sub(r)
                                                           r.CompetitionID = 7
                                                           r.BreakStart = New TimeSpan(12, 0, 0)
                                                       End Sub)
        Add(Of TEMSDataSet.tblRaceListRow)(ds.tblRaceList, Sub(r)
                                                               r.RaceListID1 = 1
                                                               r.CompetitionID = 7
                                                           End Sub)

        Assert.Equal("LRC", Assert.Single(comp.GettblCompetitionClubsRows()).ClubIndex)
        ' Assert.Same checks the very row objects held in the tables, not equal copies.
        Assert.Same(crew, Assert.Single(comp.GettblCrewListRows()))
        Assert.Same(ev, Assert.Single(comp.GettblEventListRows()))
        Assert.Same(sa, Assert.Single(comp.GettblSAContactRows()))
        Assert.Equal(New TimeSpan(12, 0, 0), Assert.Single(comp.GettblBreaksRows()).BreakStart)
        Assert.Single(comp.GettblRaceListRows())
        Assert.Equal("M1", Assert.Single(crew.GettblSeatsRows()).MembershipNoS)
        Assert.Same(crew, Assert.Single(ev.GettblCrewListRows()))
        ' Parent accessors go the other way, from event to competition and from seat back to crew.
        Assert.Same(comp, ev.tblCompetitionsRow)
        Assert.Same(crew, crew.GettblSeatsRows()(0).tblCrewListRow)
    End Sub

    <Fact>
    Public Sub SecondRowWithSamePrimaryKey_IsRefused()
        Dim ds As New TEMSDataSet()
        ' ID is the key of this table, so a second row with ID 1 makes Rows.Add throw
        ' ConstraintException.
        Add(Of TEMSDataSet.tblCompetitionsRow)(ds.tblCompetitions, Sub(r) r.ID = 1)
        Assert.Throws(Of ConstraintException)(Sub() Add(Of TEMSDataSet.tblCompetitionsRow)(ds.tblCompetitions, Sub(r) r.ID = 1))
    End Sub

    <Fact>
    Public Sub NullColumn_ThrowsStrongTypingException_WhileIsNullSaysSo()
        Dim ds As New TEMSDataSet()
        ' Only ID is set, so competition holds DBNull.
        Dim comp = Add(Of TEMSDataSet.tblCompetitionsRow)(ds.tblCompetitions, Sub(r) r.ID = 1)
        Assert.True(comp.IscompetitionNull())
        ' The typed getter throws on a null column rather than returning Nothing.
        Assert.Throws(Of StrongTypingException)(Function() comp.competition)
        comp.competition = "Head Race"
        Assert.False(comp.IscompetitionNull())
        ' SetcompetitionNull stores DBNull, which the untyped IsNull reports as well.
        comp.SetcompetitionNull()
        Assert.True(comp.IsNull("competition"))
    End Sub
End Class
