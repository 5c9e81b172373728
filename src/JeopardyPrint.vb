' Lists the subjects from tblSubjectName in a combo box, copies the chosen subject's ID and name
' into clsTeam, and opens AnsShtReport when Continue is pressed. Load opens a client-side
' connection and recordset that stay open for the form's lifetime, and each change to the
' selection rescans that recordset by name. bolContinue decides whether Continue acts, and
' bolExitMain decides whether closing the form reopens JeopardyMain.
Option Strict Off
Option Explicit On
Imports ADODB
Public Class JeopardyPrint
    Inherits System.Windows.Forms.Form

    Private cnn As ADODB.Connection
    Private rst As ADODB.Recordset
    Dim bolContinue As Boolean
    Dim bolExitMain As Boolean

    Private Sub JeopardyPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strSubjectTitle As String
        Dim lngSubjectIdent As Long
        On Error GoTo Main_Load_err

        ' Set to true so that any close other than through Continue, including Cancel, brings the
        ' main form back.
        bolExitMain = True

        Dim strCNN As String = DataConnection()
        cnn = New ADODB.ConnectionClass
        cnn.Open(strCNN)
        cnn.CursorLocation = CursorLocationEnum.adUseClient

        rst = New ADODB.RecordsetClass
        rst.CursorLocation = CursorLocationEnum.adUseClient
        rst.Open("SELECT lngAutoID, txtSubjectName, chkTwoPart FROM tblSubjectName ORDER BY txtSubjectName", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        With rst
            If .EOF And .BOF Then
                ' No subject to print, so Continue stays off.
                cmdContinue.Enabled = False
            Else
                .MoveFirst()

                ' The first row in name order becomes the default choice, and its values are
                ' copied to clsTeam after the loop.
                strSubjectTitle = .Fields("txtSubjectName").Value
                lngSubjectIdent = .Fields("lngAutoID").Value

                While .EOF = False
                    cboSubject.Items.Add(.Fields("txtSubjectName").Value)
                    .MoveNext()
                End While

                cboSubject.Text = strSubjectTitle
            End If
        End With
        clsTeam.SubjectIdent = lngSubjectIdent
        clsTeam.SubjectTitle = strSubjectTitle
        bolContinue = True
        clsTeam.ReportEntry = True

End_Main_Load:
        Exit Sub
' Any failure while opening or reading the data leaves bolContinue false, so Continue does
' nothing.
Main_Load_err:
        bolContinue = False
        Resume End_Main_Load
    End Sub

    Private Sub JeopardyPrint_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If bolExitMain Then
            clsTeam.ReportEntry = False
            Dim frmMain As New JeopardyMain
            frmMain.Show()
        End If
    End Sub

    ''' <summary>
    ''' Because this also handles TextChanged, typed text is matched against subject names as well
    ''' as list picks.
    ''' </summary>
    Private Sub cboSubject_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubject.SelectedIndexChanged, cboSubject.TextChanged
        Dim bolFound As Boolean
        On Error GoTo Choice_err
        bolFound = False
        If cboSubject.Text = vbNullString Then
            bolContinue = False
            GoTo End_Choice
        End If

        With rst

            ' The scan starts from the first row each time, so when two subjects share a name the
            ' first one wins.
            .MoveFirst()
            While .EOF = False
                If .Fields("txtSubjectName").Value = cboSubject.Text Then
                    clsTeam.SubjectTitle = .Fields("txtSubjectName").Value
                    clsTeam.SubjectIdent = .Fields("lngAutoID").Value
                    bolContinue = True
                    bolFound = True
                    Exit While
                End If
                .MoveNext()
            End While
        End With

        ' When nothing matches, Continue is blocked, but clsTeam keeps the last subject that did
        ' match.
        If bolFound = False Then bolContinue = False

End_Choice:
        Exit Sub
Choice_err:
        bolContinue = False
        Resume End_Choice
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdContinue.Click

        On Error GoTo Continue_Print_err

        If bolContinue = True Then
            Cursor.Current = Cursors.WaitCursor
            Dim frmReport As New AnsShtReport
            frmReport.Show()
            ' This is cleared before Close so that the Closed handler does not reopen the main
            ' form.
            bolExitMain = False
            Me.Close()
        End If
End_Continue_Print:
        ' Released only once the report has taken over; otherwise a later choice still needs them.
        If bolExitMain Then Exit Sub
        rst = Nothing
        cnn = Nothing
        Exit Sub
Continue_Print_err:
        Resume End_Continue_Print

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim bolReturn As Boolean

        ' Get out of Jeopardy
        bolReturn = Cancel_Jeopardy()
    End Sub

    Private Function Cancel_Jeopardy() As Boolean
        ' Get out of jeopardy
        On Error GoTo popmenu_err
        ' bolExitMain is still true here, so the Closed handler reopens the main form.
        Me.Close()
        Cancel_Jeopardy = True
        Exit Function
popmenu_err:
        Exit Function
    End Function
End Class
