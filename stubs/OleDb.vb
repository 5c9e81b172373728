' Stand-in for System.Data.OleDb, which Mono does not implement: a small working replacement over
' the same SQLite Data.dat, with only the members the program calls. Compiled from source, its
' types win over System.Data's; each hands on to Mono.Data.Sqlite's own class.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Db As SqliteConnection

        ' Left closed, as OleDb's is: Fill and Update open it and close it again.
        Public Sub New(ByVal connectionString As String)
            Db = Global.JeopardyTut.JetSql.Connect(connectionString)
            Db.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As New SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public WriteOnly Property Connection As OleDbConnection
            Set(ByVal value As OleDbConnection)
                Command.Connection = value.Db
            End Set
        End Property

        Public WriteOnly Property CommandText As String
            Set(ByVal value As String)
                Command.CommandText = Global.JeopardyTut.JetSql.Translate(value)
            End Set
        End Property
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As New SqliteDataAdapter

        Public WriteOnly Property SelectCommand As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Adapter.SelectCommand = value.Command
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function FillSchema(ByVal dataSet As DataSet, ByVal schemaType As SchemaType, ByVal srcTable As String) As DataTable()
            Return Adapter.FillSchema(dataSet, schemaType, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Update(dataSet, srcTable)
        End Function
    End Class

    ' Makes the adapter's insert, update and delete commands from its select command when it saves.
    Public Class OleDbCommandBuilder
        Private ReadOnly m_Builder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            m_Builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class

End Namespace
