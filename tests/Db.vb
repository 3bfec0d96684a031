' Helpers shared by the tests that run against the MariaDB that db/setup.sh sets up.
Friend Module Db

    ' A value no other test writes, so that each test works on rows of its own.
    Function NewTag() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ' A club index no other test writes: ClubIndex holds five characters.
    Function NewClubIndex() As String
        Return NewTag().Substring(0, 5)
    End Function

    ' The rows of a table that a filter selects, in the given order, as typed rows.
    Function Mine(Of TRow As DataRow)(table As DataTable, filter As String, Optional sort As String = "") As TRow()
        Return table.Select(filter, sort).Cast(Of TRow)().ToArray()
    End Function
End Module
