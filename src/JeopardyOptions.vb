' Collects the subject and the team names before a game starts. On load, the form opens an ADODB
' connection and fills the subject combo from tblSubjectName and the four team combos from
' tblTeamWinnings. Radio buttons choose two, three or four teams and hide the unused slots. The
' returning-team menu items switch each slot between a free-text box and a combo of saved names.
' Continue writes the subject and names into clsTeam, opens a Jeopardy form, keeps it in
' frmJeopardy and closes this form. Cancel opens the main menu instead.
Option Strict Off
Option Explicit On
Imports ADODB
Public Class JeopardyOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opened in Load and kept for the life of the form, because rst is opened on it.
    ''' </summary>
    Private cnn As ADODB.Connection
    ''' <summary>
    ''' Subject rows (id, name, two-part flag), sorted by name and left open so
    ''' cboSubject_SelectedIndexChanged can map a chosen name back to its lngAutoID.
    ''' </summary>
    Private rst As ADODB.Recordset
    ''' <summary>
    ''' Holds the result of the last Run_Jeopardy or Cancel_Jeopardy call and is cleared by the
    ''' subject handler when no subject matches.
    ''' </summary>
    Private bolContinue As Boolean
    ''' <summary>
    ''' Stays True unless a game form or the main menu has been opened, so closing this form any other
    ''' way brings the main menu back.
    ''' </summary>
    Private bolExitMain As Boolean
    ''' <summary>
    ''' False until the first CheckedChanged event, which fills radioButtons once.
    ''' </summary>
    Private bolLoaded As Boolean
    ''' <summary>
    ''' True when tblTeamWinnings has at least one row. Only then may the radio handler enable the
    ''' returning-team menu items.
    ''' </summary>
    Private bolRTN As Boolean
    ''' <summary>
    ''' Always 2, 3 or 4; starts at 2 in Load. Decides which slots Run_Jeopardy reads, which slots
    ''' mnuRtnReset resets and how far focus cycling goes.
    ''' </summary>
    Private bytTeamCount As Byte
    ''' <summary>
    ''' Index of the next team text box that grpTeamSel_GotFocus will focus. It is reset to 0 on
    ''' load and on each team-count change.
    ''' </summary>
    Private bytFocus As Byte
    ''' <summary>
    ''' Name and id of the current subject. On load these come from the first subject
    ''' alphabetically.
    ''' </summary>
    Private strSubject As String
    Private lngSubject As Long
    ''' <summary>
    ''' Shared, so the game form opened by Run_Jeopardy can still be reached through frmJeopardy
    ''' after this form has closed.
    ''' </summary>
    Private Shared m_Jeopardy As Jeopardy

    Public Shared Property frmJeopardy() As Jeopardy
        Get
            Return m_Jeopardy
        End Get
        Set(ByVal Value As Jeopardy)
            m_Jeopardy = Value
        End Set
    End Property

    Private Sub JeopardyOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrorHandler
        bolContinue = False
        bolExitMain = True
        bytTeamCount = 2
        bytFocus = 0
        Dim rst2 As ADODB.Recordset
        Dim strCn As String
        Dim strTeamItem As String
        strCn = modUtilities.DataConnection
        cnn = New ADODB.Connection
        cnn.Open(strCn)
        ' The recordsets below use client-side cursors, so rows are read into memory and can be
        ' scanned again with MoveFirst.
        cnn.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rst = New ADODB.Recordset
        rst.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        ' Sorting by name makes the first row the default subject shown in the combo.
        rst.Open("SELECT lngAutoID, txtSubjectName, chkTwoPart " & _
        "FROM tblSubjectName " & _
        "ORDER BY txtSubjectName", cnn, _
        ADODB.CursorTypeEnum.adOpenDynamic, _
        ADODB.LockTypeEnum.adLockOptimistic)
        With rst
            ' With no subjects, strSubject stays Nothing and clsTeam gets an empty title, so
            ' Run_Jeopardy refuses to start until a subject exists.
            If .EOF And .BOF Then
            Else : .MoveFirst()
                strSubject = CStr(.Fields("txtSubjectName").Value)
                lngSubject = CLng(.Fields("lngAutoID").Value)
                Do While Not .EOF
                    cboSubject.Items.Add(.Fields("txtSubjectName").Value)
                    .MoveNext()
                Loop
                cboSubject.Text = strSubject
            End If
        End With
        ' The default subject is written to clsTeam now, so Continue works even if the user never
        ' touches the combo.
        clsTeam.SubjectTitle = strSubject
        clsTeam.SubjectIdent = lngSubject
        rst2 = New ADODB.Recordset
        rst2.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rst2.Open("SELECT lngAutoIdent, txtTeam, curTotal, dtmDate, bolWon " & _
                "FROM tblTeamWinnings " & _
                "ORDER BY txtTeam ", cnn, _
                ADODB.CursorTypeEnum.adOpenDynamic, _
                ADODB.LockTypeEnum.adLockOptimistic)
        With rst2
            ' With no saved teams, all four returning-team items are disabled. bolRTN stays False,
            ' so changing the team count never re-enables them.
            If .EOF And .BOF Then
                mnuRtn01.Enabled = False
                mnuRtn02.Enabled = False
                mnuRtn03.Enabled = False
                mnuRtn04.Enabled = False
                bolRTN = False

            Else
                bolRTN = True
                .MoveFirst()
                strTeamItem = CStr(.Fields("txtTeam").Value)
                ' Every row adds a name to all four combos, so a team with several winnings rows
                ' appears several times. Each combo starts on the first name alphabetically.
                Do While Not .EOF
                    cboTeam01.Items.Add(.Fields("txtTeam").Value)
                    cboTeam02.Items.Add(.Fields("txtTeam").Value)
                    cboTeam03.Items.Add(.Fields("txtTeam").Value)
                    cboTeam04.Items.Add(.Fields("txtTeam").Value)
                    .MoveNext()
                Loop
                cboTeam01.Text = strTeamItem
                cboTeam02.Text = strTeamItem
                cboTeam03.Text = strTeamItem
                cboTeam04.Text = strTeamItem
            End If
        End With
        ' Team names now live in the combos, so rst2 is closed, while rst stays open for subject
        ' lookups.
        rst2.Close()
        Me.txtTeam01.Focus()
Finish:
        rst2 = Nothing
        Exit Sub

' Any failure in opening or reading ends the load early; the combos keep whatever rows were
' already added.
ErrorHandler:
        bolContinue = False
        Resume Finish
    End Sub

    ''' <summary>
    ''' Index 0, 1 and 2 stand for two, three and four teams; the Select Case in the radio handler
    ''' depends on this order.
    ''' </summary>
    Private Sub Initialize_RadioButtons()
        radioButtons(0) = optTwo
        radioButtons(1) = optThree
        radioButtons(2) = optFour
    End Sub


    ''' <summary>
    ''' Filled lazily on the first CheckedChanged event, not in the declaration.
    ''' </summary>
    Dim radioButtons(2) As RadioButton
    ''' <summary>
    ''' One handler serves all three buttons, and it runs for both the button losing its check and
    ''' the button gaining it. It scans for the checked button, so both runs give the same layout.
    ''' Slots 3 and 4 are always shown as text boxes, while slots 1 and 2 keep their current
    ''' text-box or combo state. Example: going from four teams to two hides slots 3 and 4, sets the
    ''' count to 2 and, if saved teams exist, disables mnuRtn03 and mnuRtn04.
    ''' </summary>
    Private Sub optTwo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTwo.CheckedChanged, optThree.CheckedChanged, optFour.CheckedChanged

        On Error GoTo ErrorHandler
        Dim index As Integer = 0
        ' The next time the group gets focus, focus starts again at the first team box.
        bytFocus = 0
        If bolLoaded = False Then
            Initialize_RadioButtons()
            bolLoaded = True
        End If
        For index = 0 To 2
            If radioButtons(index).Checked Then
                Select Case index
                    Case 0
                        lblTeam03.Visible = False
                        txtTeam03.Visible = False
                        cboTeam03.Visible = False
                        lblTeam04.Visible = False
                        txtTeam04.Visible = False
                        cboTeam04.Visible = False
                        bytTeamCount = 2
                        If bolRTN Then
                            mnuRtn01.Enabled = True
                            mnuRtn02.Enabled = True
                            mnuRtn03.Enabled = False
                            mnuRtn04.Enabled = False
                        End If
                    Case 1
                        lblTeam03.Visible = True
                        txtTeam03.Visible = True
                        cboTeam03.Visible = False
                        lblTeam04.Visible = False
                        txtTeam04.Visible = False
                        cboTeam04.Visible = False
                        bytTeamCount = 3
                        If bolRTN Then
                            mnuRtn01.Enabled = True
                            mnuRtn02.Enabled = True
                            mnuRtn03.Enabled = True
                            mnuRtn04.Enabled = False
                        End If
                    Case 2
                        lblTeam03.Visible = True
                        txtTeam03.Visible = True
                        cboTeam03.Visible = False
                        lblTeam04.Visible = True
                        txtTeam04.Visible = True
                        cboTeam04.Visible = False
                        bytTeamCount = 4
                        If bolRTN Then
                            mnuRtn01.Enabled = True
                            mnuRtn02.Enabled = True
                            mnuRtn03.Enabled = True
                            mnuRtn04.Enabled = True
                        End If
                End Select
            End If
        Next
        Me.Refresh()
Finish:
        Exit Sub

ErrorHandler:
        Resume Finish
    End Sub

    ''' <summary>
    ''' Scans the subject rows from the start and takes the first row whose name equals the combo
    ''' text, so a duplicate name always resolves to the first such row. Example: choosing the third
    ''' subject alphabetically sets clsTeam.SubjectIdent to that row's lngAutoID. Empty text goes
    ''' through the error path to clear bolContinue. When no name matches, clsTeam keeps the subject
    ''' chosen before.
    ''' </summary>
    Private Sub cboSubject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSubject.SelectedIndexChanged
        On Error GoTo ErrorHandler
        Dim bolFound As Boolean = False
        If cboSubject.Text = vbNullString Then
            bolContinue = False
            GoTo ErrorHandler
        Else
            With rst
                .MoveFirst()
                Do While Not .EOF
                    If .Fields("txtSubjectName").Value = cboSubject.Text Then
                        clsTeam.SubjectTitle = CStr(.Fields("txtSubjectName").Value)
                        clsTeam.SubjectIdent = CLng(.Fields("lngAutoID").Value)
                        strSubject = CStr(.Fields("txtSubjectName").Value)
                        lngSubject = CLng(.Fields("lngAutoID").Value)
                        bolContinue = True
                        bolFound = True
                        Exit Do
                    End If

                    .MoveNext()
                Loop
            End With
            If bolFound = False Then
                bolContinue = False
            End If
        End If



Finish:
        Exit Sub
ErrorHandler:
        bolContinue = False
        Resume Finish
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        bolContinue = Cancel_Jeopardy()
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        bolContinue = Run_Jeopardy()
        If bolContinue = False Then
            'nothing 
        End If
    End Sub

    ''' <summary>
    ''' Checks clsTeam.SubjectTitle, not the combo text, so the check passes as long as some earlier
    ''' subject was stored.
    ''' </summary>
    Private Function Run_Jeopardy() As Boolean
        On Error GoTo ErrorHandler
        If clsTeam.SubjectTitle <> vbNullString Then
            bolContinue = True
        Else
            bolContinue = False
            MessageBox.Show("You must have a valid selection in the Subject Material Combo Box", _
                            "Error", MessageBoxButtons.OK)
            cboSubject.Focus()
            GoTo ErrorHandler
        End If
        clsTeam.TeamCount = bytTeamCount
        ' Slots past the team count hold no name, so an earlier, larger game's names are not saved.
        clsTeam.TeamMember(3) = Nothing
        clsTeam.TeamMember(4) = Nothing
        'get team names
        Select Case bytTeamCount
            Case 2
                If txtTeam01.Visible Then
                    clsTeam.TeamMember(1) = txtTeam01.Text
                Else : clsTeam.TeamMember(1) = cboTeam01.Text
                End If
                If txtTeam02.Visible Then
                    clsTeam.TeamMember(2) = txtTeam02.Text
                Else : clsTeam.TeamMember(2) = cboTeam02.Text
                End If
            Case 3
                If txtTeam01.Visible Then
                    clsTeam.TeamMember(1) = txtTeam01.Text
                Else : clsTeam.TeamMember(1) = cboTeam01.Text
                End If
                If txtTeam02.Visible Then
                    clsTeam.TeamMember(2) = txtTeam02.Text
                Else : clsTeam.TeamMember(2) = cboTeam02.Text
                End If
                If txtTeam03.Visible Then
                    clsTeam.TeamMember(3) = txtTeam03.Text
                Else : clsTeam.TeamMember(3) = cboTeam03.Text
                End If
            Case 4
                If txtTeam01.Visible Then
                    clsTeam.TeamMember(1) = txtTeam01.Text
                Else : clsTeam.TeamMember(1) = cboTeam01.Text
                End If
                If txtTeam02.Visible Then
                    clsTeam.TeamMember(2) = txtTeam02.Text
                Else : clsTeam.TeamMember(2) = cboTeam02.Text
                End If
                If txtTeam03.Visible Then
                    clsTeam.TeamMember(3) = txtTeam03.Text
                Else : clsTeam.TeamMember(3) = cboTeam03.Text
                End If
                If txtTeam04.Visible Then
                    clsTeam.TeamMember(4) = txtTeam04.Text
                Else : clsTeam.TeamMember(4) = cboTeam04.Text
                End If
            Case Else
                bolContinue = False
        End Select
        ' The game form is shown before this form closes. Clearing bolExitMain stops the Closed
        ' handler from also opening the main menu.
        If bolContinue Then
            Dim frm As Jeopardy = New Jeopardy
            Cursor.Current = Cursors.WaitCursor
            frm.Show()
            frmJeopardy = frm
            bolExitMain = False
            Me.Close()
        End If

        ' Reached whether or not the game started. The missing-subject path leaves through
        ' ErrorHandler and returns False instead.
        Return True
Finish:
        If bolContinue = True Then
            rst = Nothing
            cnn = Nothing
        End If
        Exit Function
ErrorHandler:

        Return False
        Resume Finish
    End Function

    ''' <summary>
    ''' Opens the main menu, then clears bolExitMain before closing, so the Closed handler does not
    ''' open a second menu.
    ''' </summary>
    Private Function Cancel_Jeopardy() As Boolean

        On Error GoTo ErrorHandler
        Dim frm As JeopardyMain = New JeopardyMain
        frm.Show()
        bolExitMain = False
        Me.Close()

        Return True
Finish:
        Exit Function

ErrorHandler:
        Return False
        Resume Finish
    End Function

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        bolContinue = Cancel_Jeopardy()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        bolContinue = Cancel_Jeopardy()
    End Sub

    Private Sub mnuContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContinue.Click
        bolContinue = Run_Jeopardy()
    End Sub

    ''' <summary>
    ''' bolExitMain is still True when the form is closed in any way that does not go through
    ''' Run_Jeopardy or Cancel_Jeopardy, for example from the title bar. Both data references are
    ''' dropped after the check.
    ''' </summary>
    Private Sub JeopardyOptions_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If bolExitMain = True Then
            Dim frm As JeopardyMain = New JeopardyMain
            frm.Show()
        End If
        rst = Nothing
        cnn = Nothing
    End Sub
    ''' <summary>
    ''' Works with the LostFocus handlers below to step through the visible team boxes in order.
    ''' Example: with three teams, bytFocus 0 focuses txtTeam01 and becomes 1; leaving that box
    ''' focuses the group again, which moves on to txtTeam02, then txtTeam03. When bytFocus reaches
    ''' 3, no branch matches, so focus stays on the group while the counter keeps rising.
    ''' </summary>
    Private Sub grpTeamSel_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpTeamSel.GotFocus
        Select Case bytTeamCount
            Case 2
                If bytFocus = 0 Then
                    Me.txtTeam01.Focus()
                ElseIf bytFocus = 1 Then
                    Me.txtTeam02.Focus()
                End If
            Case 3
                If bytFocus = 0 Then
                    Me.txtTeam01.Focus()
                ElseIf bytFocus = 1 Then
                    Me.txtTeam02.Focus()
                ElseIf bytFocus = 2 Then
                    Me.txtTeam03.Focus()
                End If
            Case 4
                If bytFocus = 0 Then
                    Me.txtTeam01.Focus()
                ElseIf bytFocus = 1 Then
                    Me.txtTeam02.Focus()
                ElseIf bytFocus = 2 Then
                    Me.txtTeam03.Focus()
                ElseIf bytFocus = 3 Then
                    Me.txtTeam04.Focus()
                End If
        End Select
        bytFocus += 1
    End Sub

    ''' <summary>
    ''' Sends focus back to the group so grpTeamSel_GotFocus can move it to the next team box.
    ''' </summary>
    Private Sub txtTeam01_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeam01.LostFocus
        Me.grpTeamSel.Focus()
    End Sub

    Private Sub txtTeam02_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeam02.LostFocus
        Me.grpTeamSel.Focus()
    End Sub
    Private Sub txtTeam03_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeam03.LostFocus
        Me.grpTeamSel.Focus()
    End Sub

    Private Sub txtTeam04_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeam04.LostFocus
        Me.grpTeamSel.Focus()
    End Sub

    ''' <summary>
    ''' Turns every active slot back to its new-name text box. Slots beyond the current count are
    ''' left as they are, because they are hidden.
    ''' </summary>
    Private Sub mnuRtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRtnReset.Click
        Select Case bytTeamCount
            Case 2
                cboTeam01.Visible = False
                cboTeam02.Visible = False
                txtTeam01.Visible = True
                txtTeam02.Visible = True
            Case 3
                cboTeam01.Visible = False
                cboTeam02.Visible = False
                cboTeam03.Visible = False
                txtTeam01.Visible = True
                txtTeam02.Visible = True
                txtTeam03.Visible = True
            Case 4
                cboTeam01.Visible = False
                cboTeam02.Visible = False
                cboTeam03.Visible = False
                cboTeam04.Visible = False
                txtTeam01.Visible = True
                txtTeam02.Visible = True
                txtTeam03.Visible = True
                txtTeam04.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Switches slot 1 between the new-name text box and the saved-name combo. Run_Jeopardy reads
    ''' whichever of the two is visible.
    ''' </summary>
    Private Sub mnuRtn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRtn01.Click
        If txtTeam01.Visible = True Then
            txtTeam01.Visible = False
            cboTeam01.Visible = True
        Else
            txtTeam01.Visible = True
            cboTeam01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same switch for slot 2.
    ''' </summary>
    Private Sub mnuRtn02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRtn02.Click
        If txtTeam02.Visible = True Then
            txtTeam02.Visible = False
            cboTeam02.Visible = True
        Else
            txtTeam02.Visible = True
            cboTeam02.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same switch for slot 3. This item is enabled only when three or more teams are chosen and
    ''' saved teams exist.
    ''' </summary>
    Private Sub mnuRtn03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRtn03.Click
        If txtTeam03.Visible = True Then
            txtTeam03.Visible = False
            cboTeam03.Visible = True
        Else
            txtTeam03.Visible = True
            cboTeam03.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Same switch for slot 4. This item is enabled only for a four-team game with saved teams.
    ''' </summary>
    Private Sub mnuRtn04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRtn04.Click
        If txtTeam04.Visible = True Then
            txtTeam04.Visible = False
            cboTeam04.Visible = True
        Else
            txtTeam04.Visible = True
            cboTeam04.Visible = False
        End If
    End Sub

End Class
