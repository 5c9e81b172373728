Imports ADODB
Imports AxShockwaveFlashObjects

Partial Public Class Jeopardy
    '
    Private Sub Jeopardy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resets game state and scores, lays out the team buttons for the team count, then loads
        ' round 'a'. Any error jumps to the handler, which leaves the sub without a message.
        On Error GoTo ErrorHandler
        'Initialize variables...
        clsTeam.GameOver = False
        bolLock = False
        bolComplete = False
        bolToggle = False
        clsTeam.ActiveTeamSelect = 1
        intQuestCount = 0 'load the counter to track the number of questions shown
        Dim i As Byte
        ' Scores for all four slots are cleared even when fewer teams play.
        For i = 1 To 4
            clsTeam.TeamScore(i, False) = clsTeam.TeamScore(i)
        Next i
        '
        'Acquire the Catagory ID from the main form and load related row...
        strSubjectID = clsTeam.SubjectTitle
        lngSubjectID = clsTeam.SubjectIdent
        '
        'Get team names into variables for later use.
        intTeamCount = clsTeam.TeamCount
        '
        'Will have to resize or re-locate the Team Name buttons...
        Select Case intTeamCount
            ' Two or three teams hide the unused buttons and spread the rest along the bottom.
            ' Four keep their designer positions. Any other count leaves the names unset and all
            ' four buttons as they are.
            Case 2
                strTeam01 = clsTeam.TeamMember(1)
                strTeam02 = clsTeam.TeamMember(2)
                lblTeam03.Visible = False
                lblTeam04.Visible = False
                lblTeam01.Location = New Point(269, 649)
                lblTeam02.Location = New Point(512, 649)
                lblTeam01.Text = strTeam01 & vbNewLine & "$0"
                lblTeam02.Text = strTeam02 & vbNewLine & "$0"
            Case 3
                strTeam01 = clsTeam.TeamMember(1)
                strTeam02 = clsTeam.TeamMember(2)
                strTeam03 = clsTeam.TeamMember(3)
                lblTeam04.Visible = False
                lblTeam01.Location = New Point(64, 649)
                lblTeam02.Location = New Point(392, 649)
                lblTeam03.Location = New Point(720, 649)
                lblTeam01.Text = strTeam01 & vbNewLine & "$0"
                lblTeam02.Text = strTeam02 & vbNewLine & "$0"
                lblTeam03.Text = strTeam03 & vbNewLine & "$0"
            Case 4
                strTeam01 = clsTeam.TeamMember(1)
                strTeam02 = clsTeam.TeamMember(2)
                strTeam03 = clsTeam.TeamMember(3)
                strTeam04 = clsTeam.TeamMember(4)
                lblTeam01.Text = strTeam01 & vbNewLine & "$0"
                lblTeam02.Text = strTeam02 & vbNewLine & "$0"
                lblTeam03.Text = strTeam03 & vbNewLine & "$0"
                lblTeam04.Text = strTeam04 & vbNewLine & "$0"
        End Select
        '
        Dim connString As String
        connString = DataConnection()
        '
        cnn = New Connection
        cnn.Open(connString)
        cnn.CursorLocation = CursorLocationEnum.adUseClient
        '
        rst = New Recordset
        ' Client-side cursors let Load_Data read RecordCount and let Re_Load move backwards with
        ' MovePrevious. With a client cursor ADO gives a static cursor whatever type Open asks
        ' for.
        rst.CursorLocation = CursorLocationEnum.adUseClient
        'Load the form caption using lngSubjectID...
        rst.Open("SELECT lngAutoID, txtSubjectName, chkTwoPart" & _
            " FROM tblSubjectName WHERE lngAutoID = " & CStr(lngSubjectID) & _
            " ORDER BY txtSubjectName", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        With rst
            ' No matching subject row leaves the board unloaded, with no message and strPhase
            ' unset.
            If .EOF And .BOF Then
                Exit Sub
            Else
                .MoveFirst()
                Me.Text = CStr(.Fields("txtSubjectName").Value)
            End If
        End With
        rst.Close()
        '
        'Open the catagories for the first part of the game...
        Select Case lngSubjectID
            ' The leading txtCatID characters compared are the subject ID's digits and "Cat", so
            ' subject 4 takes "4Cat01" but not "42Cat01". IDs of 10000 or more match no case and
            ' open no recordset.
            Case Is < 10
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'a' AND Left([txtCatID],4) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            Case Is < 100
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'a' AND Left([txtCatID],5) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            Case Is < 1000
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'a' AND Left([txtCatID],6) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            Case Is < 10000
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'a' AND Left([txtCatID],7) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        End Select
        'Default to the first part of the game...
        strPhase = "a"
        ' strPhase is set before the board loads; Jeopardy_Activated reads it to choose between
        ' round two and the final.
        ' True means round one had fewer than 30 rows, so the buttons keep their designer text.
        If Load_Data() Then Exit Sub
        '
Leave:
        Exit Sub
        '
ErrorHandler:
        Resume Leave
    End Sub
    Private Function Load_Data() As Boolean
        On Error GoTo ErrorHandler
        Dim intRows As Integer
        Dim strPosition As String
        '
        With rst
            'Make sure there are records..
            If .BOF And .EOF Then Return True
            'Make sure there is data for complete game...
            .MoveLast()
            ' The count is read after MoveLast so the whole set has been fetched. MoveFirst then
            ' rewinds for the loop.
            intRows = .RecordCount
            ' A full board needs 30 rows, six categories times five values. A short round returns
            ' True so the caller can treat it as having no board.
            If intRows < 30 Then Return True
            .MoveFirst()
            'Start looping...
            Do Until .EOF
                strPosition = CStr(.Fields("txtCatID").Value)
                ' The last character of txtCatID picks the column, 1 to 6. Rows ending in anything
                ' else, such as the final-question row ending in 7, fill nothing.
                Select Case strPosition.Substring(strPosition.Length - 1)
                    'Load the catagories into the column header labels and their questions...
                    Case "1"
                        ' The header is rewritten for every row of the column, so the last row
                        ' read for that column sets the text.
                        lblCat01.Text = CStr(.Fields("txtCatagory").Value)
                        'utilize the does-not-increment value to show the question value in decending order...
                        Select Case .Fields("bytSubSort").Value
                            ' bytSubSort picks which of the column's five buttons gets the value,
                            ' and other values are ignored. A button with no matching row keeps
                            ' the text it had, which in the second round is the first round's
                            ' value.
                            Case 1
                                cmdCat1Val1.Text = CStr(.Fields("curQuestValue").Value)
                            Case 2
                                cmdCat1Val2.Text = CStr(.Fields("curQuestValue").Value)
                            Case 3
                                cmdCat1Val3.Text = CStr(.Fields("curQuestValue").Value)
                            Case 4
                                cmdCat1Val4.Text = CStr(.Fields("curQuestValue").Value)
                            Case 5
                                cmdCat1Val5.Text = CStr(.Fields("curQuestValue").Value)
                        End Select
                    Case "2"
                        lblCat02.Text = CStr(.Fields("txtCatagory").Value)
                        'utilize the does-not-increment value to show the question value in decending order...
                        Select Case .Fields("bytSubSort").Value
                            Case 1
                                cmdCat2Val1.Text = CStr(.Fields("curQuestValue").Value)
                            Case 2
                                cmdCat2Val2.Text = CStr(.Fields("curQuestValue").Value)
                            Case 3
                                cmdCat2Val3.Text = CStr(.Fields("curQuestValue").Value)
                            Case 4
                                cmdCat2Val4.Text = CStr(.Fields("curQuestValue").Value)
                            Case 5
                                cmdCat2Val5.Text = CStr(.Fields("curQuestValue").Value)
                        End Select
                    Case "3"
                        lblCat03.Text = CStr(.Fields("txtCatagory").Value)
                        'utilize the does-not-increment value to show the question value in decending order...
                        Select Case .Fields("bytSubSort").Value
                            Case 1
                                cmdCat3Val1.Text = CStr(.Fields("curQuestValue").Value)
                            Case 2
                                cmdCat3Val2.Text = CStr(.Fields("curQuestValue").Value)
                            Case 3
                                cmdCat3Val3.Text = CStr(.Fields("curQuestValue").Value)
                            Case 4
                                cmdCat3Val4.Text = CStr(.Fields("curQuestValue").Value)
                            Case 5
                                cmdCat3Val5.Text = CStr(.Fields("curQuestValue").Value)
                        End Select
                    Case "4"
                        lblCat04.Text = CStr(.Fields("txtCatagory").Value)
                        'utilize the does-not-increment value to show the question value in decending order...
                        Select Case .Fields("bytSubSort").Value
                            Case 1
                                cmdCat4Val1.Text = CStr(.Fields("curQuestValue").Value)
                            Case 2
                                cmdCat4Val2.Text = CStr(.Fields("curQuestValue").Value)
                            Case 3
                                cmdCat4Val3.Text = CStr(.Fields("curQuestValue").Value)
                            Case 4
                                cmdCat4Val4.Text = CStr(.Fields("curQuestValue").Value)
                            Case 5
                                cmdCat4Val5.Text = CStr(.Fields("curQuestValue").Value)
                        End Select
                    Case "5"
                        lblCat05.Text = CStr(.Fields("txtCatagory").Value)
                        'utilize the does-not-increment value to show the question value in decending order...
                        Select Case .Fields("bytSubSort").Value
                            Case 1
                                cmdCat5Val1.Text = CStr(.Fields("curQuestValue").Value)
                            Case 2
                                cmdCat5Val2.Text = CStr(.Fields("curQuestValue").Value)
                            Case 3
                                cmdCat5Val3.Text = CStr(.Fields("curQuestValue").Value)
                            Case 4
                                cmdCat5Val4.Text = CStr(.Fields("curQuestValue").Value)
                            Case 5
                                cmdCat5Val5.Text = CStr(.Fields("curQuestValue").Value)
                        End Select
                    Case "6"
                        lblCat06.Text = CStr(.Fields("txtCatagory").Value)
                        'utilize the does-not-increment value to show the question value in decending order...
                        Select Case .Fields("bytSubSort").Value
                            Case 1
                                cmdCat6Val1.Text = CStr(.Fields("curQuestValue").Value)
                            Case 2
                                cmdCat6Val2.Text = CStr(.Fields("curQuestValue").Value)
                            Case 3
                                cmdCat6Val3.Text = CStr(.Fields("curQuestValue").Value)
                            Case 4
                                cmdCat6Val4.Text = CStr(.Fields("curQuestValue").Value)
                            Case 5
                                cmdCat6Val5.Text = CStr(.Fields("curQuestValue").Value)
                        End Select
                    Case Else
                        'No action needs to be taken.
                End Select
                .MoveNext()
            Loop
            'end of reading through the recordset for the first part of the game...
        End With
        Load_Data = False
Leave:
        Exit Function
        '
ErrorHandler:
        ' An error leaves the board half filled, which counts as no board.
        Load_Data = True
        Resume Leave
    End Function
    '
    Private Sub Tile_Played(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A question has closed and its tile is counted, so the last tile moves the game on by
        ' itself. A daily double is still open: its question does this when it closes.
        If Not bolDouble Then Jeopardy_Activated(sender, e)
    End Sub
    '
    Friend Sub Jeopardy_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Work happens only when bolToggle is True. Clearing it keeps a later activation from
        ' reloading the same board again.
        If bolToggle Then
            ' The lock setting is read again from clsTeam each time the toggle is handled.
            bolLock = clsTeam.JeopOptLocked
            bolToggle = False
            ' 30 is every button on a six-by-five board. Until then, activation changes nothing
            ' else.
            If intQuestCount = 30 Then
                ' In the first round the board moves on to round two unless the game was ended.
                ' Any other phase goes to the final question.
                If strPhase = "a" Then
                    If Not clsTeam.GameOver Then
                        Re_Load(False)
                    Else
                        Game_Over()
                        Exit Sub
                    End If
                Else
                    Re_Load(True)
                End If
            Else
                Exit Sub
            End If
        End If
    End Sub
    '
    Private Sub Re_Load(ByVal bolFinalJeop As Boolean)
        ' Saves the final question found in the current round, then loads round 'b' onto the same
        ' buttons. With bolFinalJeop set and a final question found, it shows the final instead of
        ' loading.
        On Error GoTo ErrorHandler
        'To re-load the spreadsheet with the new data...
        Dim bolLast As Boolean = False
        Dim bolFinal_Jeop As Boolean
        Dim strCatID As String
        ' rst must still be the open recordset of the round just played. If it is closed,
        ' MoveLast raises and the handler skips the whole reload.
        With rst   'should already be open...
            .MoveLast()
            ' Walk backwards from the last row, because the row whose txtCatID ends in 7 holds the
            ' final question. The first match from the end wins and stops the scan.
            Do Until .BOF  'test the [catID] for the digit 7 to find the end of the catagory
                strCatID = CStr(.Fields("txtCatID").Value)
                ' Only the last character of txtCatID is tested, so one string carries both the
                ' subject and the position. For subject 42, "427" marks its final question and
                ' "423" a column-three question. A last character that isn't a digit makes CDbl
                ' raise, and the handler leaves the sub without a message.
                If CDbl(strCatID.Substring(strCatID.Length - 1)) = 7 Then
                    strCatagory = CStr(.Fields("txtCatagory").Value)
                    strQuestion = CStr(.Fields("memQuestion").Value)
                    strAnswer = CStr(.Fields("memAnswer").Value)
                    If Not IsDBNull(.Fields("txtQuestOle").Value) Then
                        oleQuestion = CStr(.Fields("txtQuestOle").Value)
                    Else
                        ' A missing OLE field is stored as vbNullString rather than DBNull.
                        oleQuestion = vbNullString
                    End If
                    If Not IsDBNull(.Fields("txtAnsOle").Value) Then
                        oleAnswer = CStr(.Fields("txtAnsOle").Value)
                    Else
                        oleAnswer = vbNullString
                    End If
                    bolLast = True
                    Exit Do
                Else
                    .MovePrevious()
                End If
            Loop
        End With
        ' The round's recordset is closed here whatever follows, and a new one is made for round
        ' two.
        rst.Close()
        '
        If bolLast Then 'happens when the last question... the Final Jeopardy...
            ' The board stays up behind the final and shows the winners after it.
            If bolFinalJeop Then
                bolFinal_Jeop = Final_Jeopardy()
                Exit Sub
            End If
        End If
        'begin loading the next phase of the game...
        rst = New Recordset
        rst.CursorLocation = CursorLocationEnum.adUseClient
        Select Case lngSubjectID
            Case Is < 10
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'b' AND Left([txtCatID],4) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            Case Is < 100
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'b' AND Left([txtCatID],5) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            Case Is < 1000
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'b' AND Left([txtCatID],6) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            Case Is < 10000
                rst.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory" & _
                    ", curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble" & _
                    " FROM tblCatagories" & _
                    " WHERE  txtTwoPartId = 'b' AND Left([txtCatID],7) = '" & lngSubjectID.ToString & _
                    "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        End Select
        With rst
            ' Round two has no rows: go to the final if one was found in this round, else end the
            ' game.
            If .EOF And .BOF Then
                If bolLast Then
                    bolFinal_Jeop = Final_Jeopardy()
                    Exit Sub
                Else
                    Game_Over()
                    Exit Sub
                End If
            Else
                'Will have to re-use the event procedure already created that loads the spreadsheet from the data...
                ' True means round two has fewer than 30 rows or failed to load, so the saved final
                ' question is used in its place.
                If Load_Data() Then
                    bolFinal_Jeop = Final_Jeopardy()
                    Exit Sub
                End If
                'Round two is played on the same tiles, counted again from none.
                strPhase = "b"
                intQuestCount = 0
                For Each pnl As Control In Me.Controls
                    For Each ctl As Control In pnl.Controls
                        ctl.Enabled = True
                    Next
                Next
            End If
        End With
Leave:
        Exit Sub
        '
ErrorHandler:
        Resume Leave
    End Sub
    '
    Private Function Final_Jeopardy() As Boolean
        ' Copies the saved final question into clsTeam and shows the final-question dialog
        ' modally. Returns True only when showing it raised an error.
        On Error GoTo ErrorHandler
        'Place the last question as the Final Jeopardy...
        clsTeam.Catagory = strCatagory
        clsTeam.Question = strQuestion
        clsTeam.Answer = strAnswer
        clsTeam.QuestOle = oleQuestion
        clsTeam.AnsOle = oleAnswer
        Dim frm As New JeopardyFinal
        ' ShowDialog blocks until the final dialog closes.
        frm.ShowDialog()
        frm.Focus()
        Final_Jeopardy = False
Leave:
        Exit Function
        '
ErrorHandler:
        Final_Jeopardy = True
        Resume Leave
    End Function
    '
End Class
