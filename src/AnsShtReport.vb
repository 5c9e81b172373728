''' <summary>
''' Shows the answer-sheet report for the current subject, using the subject title and id kept in
''' clsTeam's shared state. On load it calls Load_Report, reads every row of tblTEMP into an
''' AnsSheetData dataset, and binds that dataset to an AnswerSht report in the objAnsSheet viewer.
''' On close, a set ReportEntry flag opens JeopardyPrint.
''' </summary>
Public Class AnsShtReport

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub AnsShtReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error jumps to ErrorHandler, which resumes at ExitHandler, so a failure leaves the
        ' viewer empty with no message shown.
        On Error GoTo ErrorHandler
        Dim rpt As New AnswerSht
        Dim rds As New AnsSheetData
        Dim adp As New System.Data.OleDb.OleDbDataAdapter
        Dim cmd As New System.Data.OleDb.OleDbCommand
        Dim bolLoadRptOK As Boolean
        Dim strSubjectTitle As String = clsTeam.SubjectTitle
        Dim lngSubjectIdent As Long = clsTeam.SubjectIdent
        Dim stdcnstr As String

        ' Runs before the SELECT, so whatever it does to the data source happens before tblTEMP is
        ' read.
        bolLoadRptOK = modUtilities.Load_Report(strSubjectTitle, lngSubjectIdent)

        stdcnstr = modUtilities.DataConnection()
        Dim stdcn As New System.Data.OleDb.OleDbConnection(stdcnstr)
        cmd.Connection = stdcn
        cmd.CommandText = "SELECT * FROM tblTEMP"
        adp.SelectCommand = cmd
        ' Fill opens the closed connection and closes it again, so no explicit Open is needed;
        ' rows land in the dataset table named tblTEMP, which the report reads.
        adp.Fill(rds, "tblTEMP")

        rpt.SetDataSource(rds)
        Me.objAnsSheet.ReportSource = rpt

ExitHandler:
        Exit Sub

ErrorHandler:
        Resume ExitHandler

    End Sub

    Private Sub objAnsSheet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAnsSheet.Load
        ' Any error resumes at RetryHandler, so the cursor is reset and the handler exits whether
        ' or not the assignment fails.
        On Error GoTo ErrorHandler

RetryHandler:
        'Change the cursor to the standard windows cursor.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

ErrorHandler:
        Resume RetryHandler
    End Sub

    Private Sub AnsShtReport_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim bolReportEntry As Boolean = clsTeam.ReportEntry

        ' Only a set ReportEntry leads to JeopardyPrint; the wait cursor stays until that form
        ' resets it.
        If bolReportEntry = True Then
            Dim frmJeopardyPrint As New JeopardyPrint
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            frmJeopardyPrint.Show()
        End If

    End Sub
End Class
