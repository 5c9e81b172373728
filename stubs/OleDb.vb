' Stand-in for System.Data.OleDb, which Mono does not implement: a small working replacement over
' the same SQLite Data.dat, with only the members the program calls. Compiled from source, its
' types win over System.Data's; each hands on to Mono.Data.Sqlite's own class.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Db As SqliteConnection

        ' Left closed, as OleDb's is: the adapter opens it for each Fill or Update and closes it again.
        Public Sub New(ByVal connectionString As String)
            Db = Global.JeopardyTut.JetSql.Connect(connectionString)
            Db.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As New SqliteCommand
        Private m_Connection As OleDbConnection
        Private m_CommandText As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property Connection As OleDbConnection
            Get
                Return m_Connection
            End Get
            Set(ByVal value As OleDbConnection)
                m_Connection = value
                Command.Connection = value.Db
            End Set
        End Property

        Public Property CommandText As String
            Get
                Return m_CommandText
            End Get
            Set(ByVal value As String)
                m_CommandText = value
                Command.CommandText = Global.JeopardyTut.JetSql.Translate(value)
            End Set
        End Property
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As New SqliteDataAdapter
        Private m_SelectCommand As OleDbCommand

        Public Property SelectCommand As OleDbCommand
            Get
                Return m_SelectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                m_SelectCommand = value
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
