''' <summary>
''' Shows either tblMatch or tblTeamWinnings in one DataGrid and writes edits back through an
''' OleDbCommandBuilder on Save or on close.
''' </summary>
Public Class HistDataGrid

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private ds As New DataSet
    Private da As OleDb.OleDbDataAdapter
    Private cmdBuilder As OleDb.OleDbCommandBuilder
    Private conn As OleDb.OleDbConnection

    ''' <summary>
    ''' Names the table for Fill, for the grid binding, for the table style and for da.Update, so it
    ''' always refers to the view loaded last.
    ''' </summary>
    Private member As String

    ''' <summary>
    ''' True shows matches and False shows team winnings; the same flag picks the column set.
    ''' </summary>
    Private bolReset As Boolean
    Private strSQL As String

    Private Sub HistDataGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Err_Handler

        Dim bolStatus As Boolean

        Dim strConnect As String = DataConnection()

        conn = New OleDb.OleDbConnection(strConnect)

        bolReset = True
        ' Load_Grid must run first because Set_Columns maps its table style to the member it sets.
        bolStatus = Load_Grid(bolReset)
        bolStatus = Set_Columns(bolReset)

Exit_Handler:
        Exit Sub

Err_Handler:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Returns False on success and True on any error.
    ''' </summary>
    Private Function Load_Grid(ByVal bolDefault As Boolean) As Boolean
        On Error GoTo Err_Handler

        ' This drops every row, including unsaved edits, so the view switch saves them first.
        ds.Clear()

        If bolDefault = True Then
            strSQL = "SELECT lngAutoIdent, dtmDate, txtTeam01, " & _
                "curTeam01, txtTeam02, curTeam02, txtTeam03, " & _
                "curTeam03, txtTeam04, curTeam04, bytTeamCount, " & _
                "txtCatagory" & _
                " FROM tblMatch ORDER BY dtmDate "

            da = New OleDb.OleDbDataAdapter
            da.SelectCommand = New OleDb.OleDbCommand(strSQL, conn)
            member = "tblMatch"

            ' The command builder can generate UPDATE and DELETE only when a primary key or unique
            ' column is among the selected ones. FillSchema reads such keys from the source, which
            ' is why lngAutoIdent is selected although no grid column shows it.
            da.FillSchema(ds, SchemaType.Source, member)
            da.Fill(ds, member)
            ds.DataSetName = "ds_Match"

            ' Each load builds a new adapter and builder, so a save only writes to the table
            ' loaded last.
            cmdBuilder = New OleDb.OleDbCommandBuilder(da)
            With Me.objMatch
                .DataSource = ds.DefaultViewManager
                .SetDataBinding(ds, member)
                .CaptionText = "Team Matches"
            End With


        Else
            strSQL = "SELECT lngAutoIdent, dtmDate, txtTeam, " & _
                "curTotal, bolWon" & _
                " FROM tblTeamWinnings ORDER BY txtTeam "

            da = New OleDb.OleDbDataAdapter
            da.SelectCommand = New OleDb.OleDbCommand(strSQL, conn)
            member = "tblTeamWinnings"

            da.FillSchema(ds, SchemaType.Source, member)
            da.Fill(ds, member)
            ds.DataSetName = "ds_Winnings"

            cmdBuilder = New OleDb.OleDbCommandBuilder(da)
            With Me.objMatch
                .DataSource = ds.DefaultViewManager
                .SetDataBinding(ds, member)
                .CaptionText = "Team Players"
            End With

        End If

        Return False

Exit_Handler:
        Exit Function

Err_Handler:
        Return True
        Resume Exit_Handler
    End Function

    Private Sub mnuViewSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewSwitch.Click
        On Error GoTo Err_Handler

        If bolReset = True Then
            bolReset = False
            ' The menu text names the view the next click will show.
            mnuViewSwitch.Text = "View Match"
        Else
            bolReset = True
            mnuViewSwitch.Text = "View Player"
        End If

        Dim bolStatus As Boolean
        ' Edits of the view being left are saved as on closing, before Load_Grid drops them.
        Save_Changes()
        bolStatus = Load_Grid(bolReset)
        bolStatus = Set_Columns(bolReset)

Exit_Handler:
        Exit Sub

Err_Handler:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Returns the number of rows Update wrote, or 0 when nothing changed or an error was shown.
    ''' Rows sent before a failing row stay written.
    ''' </summary>
    Private Function Save_Changes() As Long
        On Error GoTo Err_Handler

        'Finalize the updates in the database.
        ' The row the grid is editing is ended first, so that its edit is among the changes.
        objMatch.BindingContext(ds, member).EndCurrentEdit()
        Dim lngAmount As Long = da.Update(ds, member)

        Return lngAmount

Exit_Handler:
        Exit Function

Err_Handler:
        lngAmount = 0

        MessageBox.Show("Err # " & CStr(Err.Number) & _
                "  Err Desc:  " & Err.Description, _
                "Error")

        Resume Exit_Handler
    End Function

    ''' <summary>
    ''' Once a table style with column styles applies, only those columns appear, which hides
    ''' lngAutoIdent. The style applies only when its MappingName equals member.
    ''' </summary>
    Private Function Set_Columns(ByVal bolDefault As Boolean) As Boolean
        On Error GoTo Err_Handler

        Dim intCol As Integer

        Dim colGrid As New DataGridTableStyle
        ' Index 0 is unused, so slots 1 to 11 line up with the eleven match columns.
        Dim colDG(11) As DataGridTextBoxColumn

        Dim colBool As DataGridBoolColumn

        Dim intLast As Integer

        If bolDefault = True Then
            intLast = 11
        Else
            intLast = 4
        End If

        For intCol = 1 To intLast
            colDG(intCol) = New DataGridTextBoxColumn
        Next
        colGrid.GridColumnStyles.Clear()
        ' The old style must go first, since adding a second style with the same MappingName
        ' raises.
        Me.objMatch.TableStyles.Clear()

        If bolDefault = True Then

            colGrid.MappingName = member

            colDG(1).MappingName = "dtmDate"
            colDG(1).HeaderText = "Date"

            colDG(2).MappingName = "txtTeam01"
            colDG(2).HeaderText = "Team 01"

            colDG(3).MappingName = "curTeam01"
            colDG(3).HeaderText = "01 Won"
            'Set column to display dollar format ($).
            colDG(3).Format = "c"

            colDG(4).MappingName = "txtTeam02"
            colDG(4).HeaderText = "Team 02"

            colDG(5).MappingName = "curTeam02"
            colDG(5).HeaderText = "02 Won"
            'Set column to display dollar format ($).
            colDG(5).Format = "c"

            colDG(6).MappingName = "txtTeam03"
            colDG(6).HeaderText = "Team 03"

            colDG(7).MappingName = "curTeam03"
            colDG(7).HeaderText = "03 Won"
            'Set column to display dollar format ($).
            colDG(7).Format = "c"

            colDG(8).MappingName = "txtTeam04"
            colDG(8).HeaderText = "Team 04"

            colDG(9).MappingName = "curTeam04"
            colDG(9).HeaderText = "04 Won"
            'Set column to display dollar format ($).
            colDG(9).Format = "c"

            colDG(10).MappingName = "bytTeamCount"
            colDG(10).HeaderText = "Players"

            colDG(11).MappingName = "txtCatagory"
            colDG(11).HeaderText = "Topic Title"

            For intCol = 1 To 11
                colGrid.GridColumnStyles.Add(colDG(intCol))
            Next

        Else

            colGrid.MappingName = member

            colBool = New DataGridBoolColumn

            colDG(1).MappingName = "dtmDate"
            colDG(1).HeaderText = "Date"

            colDG(2).MappingName = "txtTeam"
            colDG(2).HeaderText = "Player"

            colDG(3).MappingName = "curTotal"
            colDG(3).HeaderText = "Winnings"
            'Set column to display dollar format ($).
            colDG(3).Format = "c"

            For intCol = 1 To 3
                colGrid.GridColumnStyles.Add(colDG(intCol))
            Next

            ' bolWon shows as a check box rather than text.
            colGrid.GridColumnStyles.Add(colBool)
            colBool.MappingName = "bolWon"
            colBool.HeaderText = "Won"
        End If


        objMatch.TableStyles.Add(colGrid)

        Return False

Exit_Handler:
        Exit Function

Err_Handler:
        Return True

        Resume Exit_Handler
    End Function

    Private Sub HistDataGrid_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        'Lastly, check to see if any changes have not been saved.
        objMatch.BindingContext(ds, member).EndCurrentEdit()
        If ds.HasChanges = True Then
            Dim lngAmount As Long = Save_Changes()

            'NOTE:  A value of 0 indicates that there was an error during the save or that 
            '       no changes were made.  A positive value indicates the number of records 
            '       that were updated.  This information can come in useful should you 
            '       require such as estimating the number of records entered per day or hour, etc.
            If lngAmount = 0 Then
            End If
        End If

        ' The main form opens whether or not the save succeeded.
        Dim frmX As New JeopardyMain
        frmX.Show()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        Dim bolConfirm As Boolean

        bolConfirm = Save_Changes() <> 0
    End Sub

End Class
