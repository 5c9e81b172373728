' Stand-in for the ADODB COM library, which does not exist on this machine: a small working
' replacement that hands on to SQLite (Mono.Data.Sqlite) with only the members the program calls.
' A recordset is a client-side snapshot of one table's rows; AddNew/Update/Delete write each
' change to the table at once, by the row's own rowid.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.ADODB

    Public Enum CursorLocationEnum
        adUseClient = 3
    End Enum

    Public Enum CursorTypeEnum
        adOpenDynamic = 2
    End Enum

    Public Enum LockTypeEnum
        adLockOptimistic = 3
    End Enum

    Public Class Connection
        Friend Db As SqliteConnection
        Public Property CursorLocation As CursorLocationEnum

        Public Sub Open(ByVal ConnectionString As String)
            Db = Global.JeopardyTut.JetSql.Connect(ConnectionString)
        End Sub

        ''' <summary>
        ''' Unlike ADO, where Execute is a function that returns a Recordset and takes an Options
        ''' argument, this stub is a Sub that only runs the statement and reports the affected row
        ''' count.
        ''' </summary>
        Public Sub Execute(ByVal CommandText As String, ByRef RecordsAffected As Integer)
            Using cmd As New SqliteCommand(Global.JeopardyTut.JetSql.Translate(CommandText), Db)
                RecordsAffected = cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            Db.Close()
            Db = Nothing
        End Sub
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

    Public Class Recordset
        Private Const NoCurrentRow As String = "Either BOF or EOF is True, or the current record has been deleted."
        Private m_Conn As Connection
        Private m_Table As String
        Private m_Names As List(Of String)
        ' Each row holds its rowid first, then the values of the selected columns.
        Private m_Rows As List(Of Object())
        Private m_Pos As Integer
        Private m_Adding As Boolean
        Private m_Changed As New HashSet(Of Integer)

        Public Property CursorLocation As CursorLocationEnum

        ''' <summary>
        ''' The CursorType and LockType arguments are ignored, and so is CursorLocation. The rows
        ''' are copied once into a snapshot. A real ADO dynamic cursor would also show rows that
        ''' others add, change or delete after Open.
        ''' </summary>
        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
            m_Table = Regex.Match(Source, "\bFROM\s*\(?\s*\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim sql As String = Regex.Replace(Global.JeopardyTut.JetSql.Translate(Source), "^\s*SELECT\s", "SELECT rowid, ", RegexOptions.IgnoreCase)
            m_Names = New List(Of String)
            m_Rows = New List(Of Object())
            Using cmd As New SqliteCommand(sql, ActiveConnection.Db), reader As SqliteDataReader = cmd.ExecuteReader()
                For i As Integer = 1 To reader.FieldCount - 1
                    m_Names.Add(reader.GetName(i))
                Next
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    m_Rows.Add(values)
                End While
            End Using
            m_Conn = ActiveConnection
            m_Pos = 0
            m_Adding = False
            m_Changed.Clear()
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return m_Pos >= m_Rows.Count
            End Get
        End Property

        Public ReadOnly Property BOF As Boolean
            Get
                Return m_Pos < 0 OrElse m_Rows.Count = 0
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                Return m_Rows.Count
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Public Sub MoveFirst()
            MoveTo(0)
        End Sub

        Public Sub MoveLast()
            MoveTo(m_Rows.Count - 1)
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException(NoCurrentRow)
            MoveTo(m_Pos + 1, True)
        End Sub

        Public Sub MovePrevious()
            If m_Pos < 0 Then Throw New InvalidOperationException(NoCurrentRow)
            MoveTo(m_Pos - 1, True)
        End Sub

        Private Sub MoveTo(ByVal pos As Integer, Optional ByVal mayLeave As Boolean = False)
            ' MoveNext after the last row was deleted reaches EOF.
            If m_Rows.Count = 0 AndAlso Not mayLeave Then Throw New InvalidOperationException(NoCurrentRow)
            If m_Changed.Count > 0 Then Update()
            m_Pos = If(mayLeave, pos, Math.Max(0, pos))
        End Sub

        Public Sub AddNew()
            If m_Changed.Count > 0 Then Update()
            Dim values(m_Names.Count) As Object
            For i As Integer = 0 To m_Names.Count
                values(i) = DBNull.Value
            Next
            m_Rows.Add(values)
            m_Pos = m_Rows.Count - 1
            m_Adding = True
        End Sub

        Public Sub Update()
            Dim row As Object() = CurrentRow()
            Using cmd As New SqliteCommand(m_Conn.Db)
                Dim columns As New List(Of String)
                Dim sets As New List(Of String)
                For Each i As Integer In m_Changed
                    columns.Add(m_Names(i - 1))
                    sets.Add(m_Names(i - 1) & " = @p" & i)
                    cmd.Parameters.AddWithValue("@p" & i, row(i))
                Next
                If m_Adding Then
                    cmd.CommandText = "INSERT INTO " & m_Table & If(columns.Count = 0, " DEFAULT VALUES", " (" & String.Join(", ", columns) & ") VALUES (@p" & String.Join(", @p", m_Changed) & ")") & "; SELECT last_insert_rowid()"
                    row(0) = cmd.ExecuteScalar()
                    m_Adding = False
                    Reload()
                ElseIf columns.Count > 0 Then
                    cmd.CommandText = "UPDATE " & m_Table & " SET " & String.Join(", ", sets) & " WHERE rowid = " & CLng(row(0))
                    cmd.ExecuteNonQuery()
                End If
            End Using
            m_Changed.Clear()
        End Sub

        ' Reads the new row back so that its autonumber and the column defaults can be read.
        Private Sub Reload()
            Using cmd As New SqliteCommand("SELECT rowid, " & String.Join(", ", m_Names) & " FROM " & m_Table & " WHERE rowid = " & CLng(m_Rows(m_Pos)(0)), m_Conn.Db), reader As SqliteDataReader = cmd.ExecuteReader()
                reader.Read()
                reader.GetValues(m_Rows(m_Pos))
            End Using
        End Sub

        Public Sub Delete()
            Dim row As Object() = CurrentRow()
            If Not m_Adding Then
                Using cmd As New SqliteCommand("DELETE FROM " & m_Table & " WHERE rowid = " & CLng(row(0)), m_Conn.Db)
                    cmd.ExecuteNonQuery()
                End Using
            End If
            ' Unlike ADO, which keeps the cursor on the deleted record until the next move, this
            ' stub steps back one row. Reading Fields right after Delete therefore gives the
            ' preceding row, or an error if the first row was deleted.
            m_Rows.RemoveAt(m_Pos)
            m_Changed.Clear()
            m_Adding = False
            ' The next MoveNext reaches the row that followed the deleted one.
            m_Pos -= 1
        End Sub

        Public Sub Close()
            If m_Rows Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            m_Rows = Nothing
            m_Conn = Nothing
        End Sub

        Private Function CurrentRow() As Object()
            If m_Pos < 0 OrElse m_Pos >= m_Rows.Count Then Throw New InvalidOperationException(NoCurrentRow)
            Return m_Rows(m_Pos)
        End Function

        Friend Function ColumnOf(ByVal name As String) As Integer
            For i As Integer = 0 To m_Names.Count - 1
                If String.Equals(m_Names(i), name, StringComparison.OrdinalIgnoreCase) Then Return i + 1
            Next
            Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name: " & name)
        End Function

        Friend Property Item(ByVal column As Integer) As Object
            Get
                Return CurrentRow()(column)
            End Get
            Set(ByVal value As Object)
                CurrentRow()(column) = If(value Is Nothing, DBNull.Value, value)
                m_Changed.Add(column)
            End Set
        End Property
    End Class

    Public Class RecordsetClass
        Inherits Recordset
    End Class

    Public Class Fields
        Private ReadOnly m_Recordset As Recordset

        Friend Sub New(ByVal recordset As Recordset)
            m_Recordset = recordset
        End Sub

        ''' <summary>
        ''' Only lookup by column name is supported here, whereas ADO's Fields.Item also accepts a
        ''' numeric ordinal.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Name As String) As Field
            Get
                Return New Field(m_Recordset, m_Recordset.ColumnOf(Name))
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly m_Recordset As Recordset
        Private ReadOnly m_Column As Integer

        Friend Sub New(ByVal recordset As Recordset, ByVal column As Integer)
            m_Recordset = recordset
            m_Column = column
        End Sub

        Public Property Value As Object
            Get
                Return m_Recordset.Item(m_Column)
            End Get
            Set(ByVal value As Object)
                m_Recordset.Item(m_Column) = value
            End Set
        End Property
    End Class

End Namespace
