' Stand-in helper shared by the ADODB and OleDb replacements: opens the Jet data file named in a
' connection string as an SQLite file through Mono.Data.Sqlite, and turns the two pieces of Jet
' SQL that SQLite does not take (DELETE t.* FROM t, Left([col],n)) into SQLite's own.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Module JetSql

    Friend Function Connect(ByVal connectionString As String) As SqliteConnection
        Dim builder As New System.Data.Common.DbConnectionStringBuilder()
        builder.ConnectionString = connectionString
        Dim db As New SqliteConnection("Data Source=" & CStr(builder("Data Source")) & ";FailIfMissing=True")
        db.Open()
        Return db
    End Function

    Friend Function Translate(ByVal sql As String) As String
        sql = Regex.Replace(sql, "DELETE\s+\[?\w+\]?\.\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bLeft\(\s*(\[?\w+\]?)\s*,", "substr($1,1,", RegexOptions.IgnoreCase)
    End Function

End Module
