' Handles clicks on seven board tiles, from category 3 value slot 5 through category 5 value slot
' 1, and each handler follows the same path with only its two lookup keys changed. Unless
' clsTeam.JeopOptLocked is set, a handler rewinds the shared recordset rst and looks for the first
' row whose txtTwoPartId equals strPhase, whose txtCatID ends in the tile's category digit and
' whose bytSubSort equals the tile's slot. It copies that row into class-level fields and then
' into clsTeam before opening a question form, so clsTeam holds the chosen clue by the time the
' form is created. A tile that found its clue is then blanked, disabled and counted in
' intQuestCount, and any runtime error ends the handler without a message.
Partial Public Class Jeopardy
#Region " Button Events "
    ''' <summary>
    ''' Looks up category digit 3 with bytSubSort 5; the rest of the logic is the same as in the
    ''' sibling handlers below.
    ''' </summary>
    Private Sub cmdCat3Val5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat3Val5.Click
        ' Any runtime error from here on, such as a failed field conversion, jumps to
        ' Handle_Error, which resumes at Exit_Handler and leaves quietly; fields assigned before
        ' the error keep their new values.
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        ' The lock is read again on every click rather than cached, so a change to
        ' clsTeam.JeopOptLocked applies on the next click; while it is True the click does
        ' nothing.
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                ' Rewinding makes every scan start at the top of rst, wherever an earlier handler
                ' left the cursor.
                .MoveFirst()
                While .EOF = False
                    ' Assigning a null txtCatID to a String raises an error, which ends the click
                    ' through the handler.
                    strCatID = .Fields("txtCatID").Value
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        ' Only the last character of the ID is compared, and comparing it with a
                        ' number converts it numerically: "C3" gives "3", which equals 3, and so
                        ' would "C13". An empty ID makes Substring(-1) throw, and a non-digit last
                        ' character fails the conversion; either way the handler ends.
                        If strCatID.Substring(strCatID.Length - 1) = 3 Then
                            If .Fields("bytSubSort").Value = 5 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                ' DBNull is mapped to Nothing, so a clue without a question
                                ' attachment passes Nothing rather than a DBNull object; the
                                ' answer attachment below follows the same rule.
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                ' The value and the double flag are converted on assignment, so a
                                ' null in either raises an error and abandons the click before
                                ' bolFound is set.
                                curQuestValue = .Fields("curQuestValue").Value
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                ' The first matching row wins, and any later duplicate with the
                                ' same phase, category digit and sub-sort is never read.
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            If bolFound = True Then
                ' When no row matched, this block is skipped: clsTeam keeps the previous clue and
                ' the tile stays enabled and unchanged.
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                ' A double tile opens JeopardyDouble with Show, which does not wait, so the lines
                ' after this block run while that form is still open. Other tiles use ShowDialog,
                ' which blocks here until JeopardyQuest closes.
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                bolToggle = True
                cmdCat3Val5.Text = vbNullString
                ' Blanking and disabling the button stops this tile from being picked again, so
                ' intQuestCount rises at most once per tile.
                cmdCat3Val5.Enabled = False
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        ' Resume clears the error state before leaving through Exit_Handler, so the caller sees a
        ' normal return.
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Looks up category digit 4 with bytSubSort 1; for example, a row with txtCatID "B4",
    ''' bytSubSort 1 and the current phase is selected.
    ''' </summary>
    Private Sub cmdCat4Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat4Val1.Click
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                .MoveFirst()
                While .EOF = False
                    strCatID = .Fields("txtCatID").Value
                    ' strPhase must equal txtTwoPartId, so a row from another phase is skipped
                    ' even when its category digit and sub-sort match and it comes first in rst.
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 4 Then
                            If .Fields("bytSubSort").Value = 1 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                curQuestValue = .Fields("curQuestValue").Value
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                ' Leaving the loop keeps the cursor on the matched row; the next
                                ' click rewinds it with MoveFirst.
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            If bolFound = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                ' bolDouble decides both which form opens and, through Show or ShowDialog, whether
                ' the tile is disabled before or after the player has seen the clue.
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                bolToggle = True
                cmdCat4Val1.Text = vbNullString
                cmdCat4Val1.Enabled = False
                ' The count changes only after the form call returns, so for an ordinary tile it
                ' is updated once JeopardyQuest has closed.
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Looks up category digit 4 with bytSubSort 2.
    ''' </summary>
    Private Sub cmdCat4Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat4Val2.Click
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                .MoveFirst()
                While .EOF = False
                    strCatID = .Fields("txtCatID").Value
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        ' IDs "A4" and "B14" both pass this test because only the last character
                        ' is checked, so row order in rst decides which one is used.
                        If strCatID.Substring(strCatID.Length - 1) = 4 Then
                            If .Fields("bytSubSort").Value = 2 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                curQuestValue = .Fields("curQuestValue").Value
                                ' chkDouble is read as a Boolean, and it selects the form below.
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            If bolFound = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                ' bolToggle is only ever set to True in these handlers, and only after a clue was
                ' found.
                bolToggle = True
                cmdCat4Val2.Text = vbNullString
                cmdCat4Val2.Enabled = False
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Looks up category digit 4 with bytSubSort 3.
    ''' </summary>
    Private Sub cmdCat4Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat4Val3.Click
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                .MoveFirst()
                While .EOF = False
                    strCatID = .Fields("txtCatID").Value
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 4 Then
                            ' A row in category 4 with bytSubSort 2 or 4 fails this test, and the
                            ' scan moves on to the next row.
                            If .Fields("bytSubSort").Value = 3 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                ' curQuestValue is copied to clsTeam.QuestValue unchanged; nothing
                                ' here scales it by the slot number.
                                curQuestValue = .Fields("curQuestValue").Value
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            If bolFound = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                ' With a double tile, this handler can finish while JeopardyDouble is still on
                ' screen.
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                bolToggle = True
                cmdCat4Val3.Text = vbNullString
                cmdCat4Val3.Enabled = False
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Looks up category digit 4 with bytSubSort 4.
    ''' </summary>
    Private Sub cmdCat4Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat4Val4.Click
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                .MoveFirst()
                While .EOF = False
                    strCatID = .Fields("txtCatID").Value
                    ' A row whose txtTwoPartId is null never equals strPhase and is skipped.
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 4 Then
                            If .Fields("bytSubSort").Value = 4 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                curQuestValue = .Fields("curQuestValue").Value
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            If bolFound = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                ' The tile is disabled after the form call, so a quick second click during a
                ' modeless double form can still reach this handler until this line runs.
                bolToggle = True
                cmdCat4Val4.Text = vbNullString
                cmdCat4Val4.Enabled = False
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Looks up category digit 4 with bytSubSort 5, the last slot of category 4.
    ''' </summary>
    Private Sub cmdCat4Val5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat4Val5.Click
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                .MoveFirst()
                While .EOF = False
                    strCatID = .Fields("txtCatID").Value
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 4 Then
                            If .Fields("bytSubSort").Value = 5 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                ' Every field read before this point has already been assigned, so
                                ' an error on this row leaves strCatagory, strQuestion and the
                                ' attachment fields holding the new clue while clsTeam keeps the
                                ' old one.
                                curQuestValue = .Fields("curQuestValue").Value
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            If bolFound = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                bolToggle = True
                cmdCat4Val5.Text = vbNullString
                ' Disabling happens only on success, so a lookup that found no row leaves the tile
                ' clickable for another try.
                cmdCat4Val5.Enabled = False
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Looks up category digit 5 with bytSubSort 1, the first slot of category 5.
    ''' </summary>
    Private Sub cmdCat5Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat5Val1.Click
        On Error GoTo Handle_Error
        Dim bolFound As Boolean = False
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then
            Dim strCatID As String
            With rst
                .MoveFirst()
                While .EOF = False
                    strCatID = .Fields("txtCatID").Value
                    If .Fields("txtTwoPartId").Value = strPhase Then
                        ' Trace: with txtCatID "X5", Substring(1) gives "5", which converts to 5
                        ' and passes; with "X15", Substring(2) also gives "5" and passes too.
                        If strCatID.Substring(strCatID.Length - 1) = 5 Then
                            If .Fields("bytSubSort").Value = 1 Then
                                strCatagory = .Fields("txtCatagory").Value
                                strQuestion = .Fields("memQuestion").Value
                                strAnswer = .Fields("memAnswer").Value
                                If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields("txtQuestOle").Value
                                End If
                                If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields("txtAnsOle").Value
                                End If
                                curQuestValue = .Fields("curQuestValue").Value
                                bolDouble = .Fields("chkDouble").Value
                                bolFound = True
                                Exit While
                            End If
                        End If
                    End If
                    .MoveNext()
                End While
            End With
            ' If rst is exhausted without a match, bolFound stays False and the click has no
            ' visible effect.
            If bolFound = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim JeopDou As New JeopardyDouble
                    JeopDou.Show()
                Else
                    Dim JeopQ As New JeopardyQuest
                    JeopQ.ShowDialog()
                End If
                bolToggle = True
                cmdCat5Val1.Text = vbNullString
                cmdCat5Val1.Enabled = False
                ' intQuestCount is shared by all tile handlers, so it counts revealed tiles across
                ' every category.
                intQuestCount += 1
            End If
        End If
Exit_Handler:
        Exit Sub
Handle_Error:
        ' Errors from either question form also arrive here, so a form that fails to open leaves
        ' this tile enabled and uncounted.
        Resume Exit_Handler
    End Sub
#End Region

End Class
