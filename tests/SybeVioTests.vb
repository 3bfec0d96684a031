' Tests the three adapters of the SybeVio dataset against the database, each test tagging its rows
' with NewTag so that concurrent tests see only their own. The first three tests insert two rows,
' read them back, change one and delete the other, then check that a single changed row remains
' and remove it. The last test reads a row, changes it in the database behind that copy through
' the parameter form of Update, and shows that the stale copy can neither overwrite nor delete it.
Imports EvlaZo.SybeVioTableAdapters

' The dataset SybeVio and its three adapters, against the web database.
Public Class SybeVioTests

    <Fact>
    Public Sub xtblCompetitions_InsertFillUpdateDelete()
        Dim tag = NewTag()
        Dim adapter As New xtblCompetitionsTableAdapter()
        Dim day As New Date(2027, 5, 1)
        ' Insert returns the number of rows it affected, 1 per call.
        Assert.Equal(1, adapter.Insert(tag & "A", day, 2027, "a.html", Nothing))
        Assert.Equal(1, adapter.Insert(tag & "B", day, 2027, Nothing, Nothing))

        Dim ds As New SybeVio()
        adapter.Fill(ds.xtblCompetitions)
        ' Single throws on zero or several matches, so the tag keeps other tests' rows out of the
        ' check.
        Dim a = ds.xtblCompetitions.Single(Function(r) CStr(r("Competition")) = tag & "A")
        Dim b = ds.xtblCompetitions.Single(Function(r) CStr(r("Competition")) = tag & "B")
        Assert.Equal(Of Object)("a.html", a("CompPage"))
        ' The Nothing passed to Insert is stored as a database null and reads back as DBNull.
        Assert.True(b.IsNull("CompPage"))

        a("CompDraw") = "1-2-3"
        ' Only row a was modified, so Update sends one command and returns 1.
        Assert.Equal(1, adapter.Update(ds))
        ' Delete takes the key and then every original value, and matches only if all of them
        ' still equal what is stored.
        Assert.Equal(1, adapter.Delete(CInt(b("xCompetitionID")), tag & "B", day, 2027, Nothing, Nothing))

        ' GetData returns a new table; the tag prefix keeps this test's rows only.
        Dim stored = adapter.GetData().Where(Function(r) CStr(r("Competition")).StartsWith(tag)).ToList()
        Assert.Equal(Of Object)("1-2-3", Assert.Single(stored)("CompDraw"))
        ' Marking the row deleted and passing it to Update removes it from the database, leaving
        ' nothing behind.
        stored(0).Delete()
        adapter.Update(stored.ToArray())
    End Sub

    <Fact>
    Public Sub xtblEventList_InsertFillUpdateDelete()
        Dim tag = NewTag()
        Dim adapter As New xtblEventListTableAdapter()
        adapter.Insert(1, "Single Sculls", tag & "1", Nothing, Nothing, 7)
        adapter.Insert(2, "Double Sculls", tag & "2", 3, "A-B", 7)

        Dim table = adapter.GetData()
        ' The shared Equals compares boxed values, so a DBNull identifier simply fails to match
        ' instead of throwing in a cast.
        Dim one = table.Single(Function(r) Equals(r("EventIdentifier"), tag & "1"))
        Dim two = table.Single(Function(r) Equals(r("EventIdentifier"), tag & "2"))
        Assert.Equal(Of Object)("Single Sculls", one("EventName"))
        Assert.Equal(Of Object)(3, two("SponsorID"))

        one("DrawString") = "C-D"
        two.Delete()
        ' One Update sends both the modification of one and the deletion of two, so it reports 2.
        Assert.Equal(2, adapter.Update(table))

        Dim stored = adapter.GetData().Where(Function(r) CStr(r("EventIdentifier")).StartsWith(tag)).ToList()
        Assert.Equal(Of Object)("C-D", Assert.Single(stored)("DrawString"))
        ' The originals here include the DrawString value just stored.
        Assert.Equal(1, adapter.Delete(CInt(stored(0)("xEventListID")), 1, "Single Sculls", tag & "1", Nothing, "C-D", 7))
    End Sub

    <Fact>
    Public Sub xtblSettings_InsertFillUpdateDelete()
        Dim tag = NewTag()
        Dim adapter As New xtblSettingsTableAdapter()
        adapter.Insert(tag, "1.0", Nothing)
        adapter.Insert(tag, "2.0", "rc1")

        Dim ds As New SybeVio()
        adapter.Fill(ds.xtblSettings)
        ' Ordering by ALPHAVersion puts 1.0 first, the row inserted with a null RCVersion.
        Dim rows = ds.xtblSettings.Where(Function(r) Equals(r("BETAVersion"), tag)).OrderBy(Function(r) r("ALPHAVersion")).ToList()
        Assert.Equal(2, rows.Count)
        Assert.True(rows(0).IsNull("RCVersion"))

        rows(0)("RCVersion") = "rc2"
        ' Passing a single row makes Update send only that row's change.
        Assert.Equal(1, adapter.Update(rows(0)))
        Assert.Equal(1, adapter.Delete(CUInt(rows(1)("idxtblSettings")), tag, "2.0", "rc1"))

        Dim stored = adapter.GetData().Where(Function(r) Equals(r("BETAVersion"), tag)).ToList()
        Assert.Equal(Of Object)("rc2", Assert.Single(stored)("RCVersion"))
        Assert.Equal(1, adapter.Delete(CUInt(stored(0)("idxtblSettings")), tag, "1.0", "rc2"))
    End Sub

    ' The optimistic WHERE of Update and Delete: a row changed by another caller since
    ' it was read is neither overwritten nor deleted.
    <Fact>
    Public Sub StaleRow_UpdateAndDeleteReportConcurrencyViolation()
        Dim tag = NewTag()
        Dim adapter As New xtblSettingsTableAdapter()
        adapter.Insert(tag, "1.0", Nothing)
        ' This copy keeps 1.0 as the row's original ALPHAVersion.
        Dim stale = adapter.GetData()
        Dim row = stale.Single(Function(r) Equals(r("BETAVersion"), tag))
        Dim id = CUInt(row("idxtblSettings"))
        ' The parameter form takes the new values, then the key and the original values; it moves
        ' the stored row from 1.0 to 1.1 behind the copy.
        Assert.Equal(1, adapter.Update(tag, "1.1", Nothing, id, tag, "1.0", Nothing))

        row("RCVersion") = "lost"
        ' The copy's original 1.0 no longer matches, so no row is affected and Update throws
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))
        ' Called directly, Delete with the old values matches nothing and returns 0 instead of
        ' throwing.
        Assert.Equal(0, adapter.Delete(id, tag, "1.0", Nothing))
        ' RejectChanges undoes the local edit so the row is deleted rather than modified; its
        ' deletion still carries 1.0 as original and fails the same way.
        row.RejectChanges()
        row.Delete()
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))

        Dim stored = adapter.GetData().Single(Function(r) Equals(r("BETAVersion"), tag))
        ' Only the change made through the parameter form reached the database.
        Assert.Equal(Of Object)("1.1", stored("ALPHAVersion"))
        Assert.True(stored.IsNull("RCVersion"))
        Assert.Equal(1, adapter.Delete(id, tag, "1.1", Nothing))
    End Sub
End Class
