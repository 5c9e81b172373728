' Handles clicks on a game board's tile buttons: values 1 to 5 of category 1 and values 1 and 2 of
' category 2. Each click finds its clue in the shared recordset rst and hands it to clsTeam. Every
' handler takes the same path: read the lock from clsTeam, rewind rst, and scan for the first row
' whose phase, category digit and sub-sort match the tile. It copies that row into class-level
' fields, pushes them into clsTeam, and opens either a double or a normal question form. After a
' form is opened, the tile is blanked and disabled and intQuestCount rises by one; Option Strict
' Off is what lets the Fields!name late binding and the string-to-number comparisons below
' compile.
Option Strict Off
Option Explicit On
Imports ADODB
Partial Public Class Jeopardy
    ''' <summary>
    ''' This tile is category 1, value 1. It matches a row in the current strPhase whose txtCatID
    ''' ends in 1 and whose bytSubSort is 1.
    ''' </summary>
    Private Sub cmdCat1Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat1Val1.Click
        ' Any run-time error, from a bad field value to a failing form, jumps to PROC_ERR and ends
        ' the click silently. The tile then stays enabled and intQuestCount is unchanged, unless
        ' the error came after those lines ran.
        On Error GoTo PROC_ERR
        ' Starts False and turns True only when a matching row is found, so a scan that reaches
        ' EOF with no match leaves the board untouched.
        Dim bolLoadNxt As Boolean
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest
        Dim strCatID As String
        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        ' When clsTeam reports the option locked, the whole click is ignored and nothing, the tile
        ' included, changes.
        If bolLock = False Then
            'this is where a recordset will be searched
            With rst
                ' Rewinding is needed because Exit Do below leaves rst sitting on the last matched
                ' row, and every tile handler scans this same shared recordset.
                .MoveFirst()
                Do Until .EOF
                    ' Reading a DBNull txtCatID into a String raises an error, which ends the
                    ' click through PROC_ERR.
                    strCatID = .Fields!txtCatID.Value
                    If .Fields!txtTwoPartId.Value = strPhase Then
                        ' Only the final character is compared, and with Option Strict Off it is
                        ' converted to a number for the test: "A1" gives "1" = 1, which is true.
                        ' An ID ending in a letter raises a conversion error and aborts the click,
                        ' and an empty ID fails in Substring because the start index would be -1.
                        If strCatID.Substring(strCatID.Length - 1) = 1 Then
                            ' bytSubSort picks the value slot within the category, 1 for this
                            ' tile. The first row meeting all three conditions wins, and any later
                            ' duplicates are never read.
                            If .Fields!bytSubSort.Value = 1 Then
                                ' These three fields are not checked for DBNull, so a null
                                ' category, question or answer aborts the click, possibly after
                                ' earlier fields were already overwritten.
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                ' The two OLE fields are allowed to be null: a null is stored as
                                ' Nothing instead of raising an error as the text fields would.
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                ' Both values are converted implicitly, and a null or
                                ' unconvertible value in either raises an error and ends the
                                ' click.
                                curQuestValue = .Fields!curQuestValue.Value
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                ' Leaving the loop here skips MoveNext, so rst stays positioned on
                                ' the matched row.
                                Exit Do
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                ' All values reach clsTeam before either form is created, so they are already set
                ' when the form is constructed and shown.
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                ' A double tile opens JeopardyDouble with Show, which returns at once, so the
                ' lines below run while that form is still open. A normal tile uses ShowDialog and
                ' waits until the question form is closed.
                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                bolToggle = True
                'turns the control off
                cmdCat1Val1.Text = Nothing
                ' Disabling the button is what keeps a tile from being played twice; the cleared
                ' caption marks it as used.
                cmdCat1Val1.Enabled = False
                ' Rises only on the path where a row was found and a form was opened.
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        ' Resume clears the error and continues at PROC_EXIT, so no message is shown and the sub
        ' simply returns.
        Resume PROC_EXIT
    End Sub

    ''' <summary>
    ''' Same steps as the value 1 tile, but the row needs bytSubSort 2. A row in the current phase
    ''' with a txtCatID ending in 1 and bytSubSort 2 is picked, while one with bytSubSort 1 is
    ''' passed over.
    ''' </summary>
    Private Sub cmdCat1Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat1Val2.Click
        On Error GoTo PROC_ERR
        Dim bolLoadNxt As Boolean
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest
        Dim strCatID As String

        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then

            'this is where a recordset will be searched
            With rst
                .MoveFirst()
                Do Until .EOF
                    strCatID = .Fields!txtCatID.Value
                    ' The phase test comes first, so rows whose txtTwoPartId differs from strPhase
                    ' are skipped even when their category and value would match.
                    If .Fields!txtTwoPartId.Value = strPhase Then
                        ' Because only one character is read, an ID ending in "11" also counts as
                        ' category 1 here.
                        If strCatID.Substring(strCatID.Length - 1) = 1 Then
                            If .Fields!bytSubSort.Value = 2 Then
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                curQuestValue = .Fields!curQuestValue.Value
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                Exit Do
                            End If
                        End If
                    End If
                    ' Reached only for rows that do not match; on a match, Exit Do leaves the loop
                    ' before the cursor moves.
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                ' bolToggle is set after the form call, which for a normal tile means after the
                ' dialog has closed.
                bolToggle = True
                'turns the control off
                cmdCat1Val2.Text = Nothing
                cmdCat1Val2.Enabled = False
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        Resume PROC_EXIT
    End Sub

    ''' <summary>
    ''' Looks for bytSubSort 3 under category digit 1 and is otherwise the same as the handlers
    ''' above. A change to the matching or form logic has to be repeated in each of them.
    ''' </summary>
    Private Sub cmdCat1Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat1Val3.Click
        On Error GoTo PROC_ERR
        Dim bolLoadNxt As Boolean
        Dim strCatID As String
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest

        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then

            'this is where a recordset will be searched
            With rst
                ' MoveFirst runs on every click, so each click pays for a full scan, and the match
                ' is always the earliest qualifying row in rst's order.
                .MoveFirst()
                Do Until .EOF
                    strCatID = .Fields!txtCatID.Value

                    If .Fields!txtTwoPartId.Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 1 Then
                            ' This tile requires bytSubSort 3; values 1, 2, 4 and 5 belong to the
                            ' neighbouring buttons.
                            If .Fields!bytSubSort.Value = 3 Then
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                curQuestValue = .Fields!curQuestValue.Value
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                Exit Do
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                ' bolDouble came from chkDouble of the matched row, so the choice of form follows
                ' the data, not the button.
                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                bolToggle = True
                'turns the control off
                cmdCat1Val3.Text = Nothing
                ' Once disabled, this handler can no longer be reached by a click, so the scan
                ' above runs at most once per successful play.
                cmdCat1Val3.Enabled = False
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        Resume PROC_EXIT
    End Sub

    ''' <summary>
    ''' Tile for category digit 1 and bytSubSort 4.
    ''' </summary>
    Private Sub cmdCat1Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat1Val4.Click
        On Error GoTo PROC_ERR
        Dim bolLoadNxt As Boolean
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest
        Dim strCatID As String
        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then

            'this is where a recordset will be searched
            With rst
                .MoveFirst()
                Do Until .EOF
                    strCatID = .Fields!txtCatID.Value

                    If .Fields!txtTwoPartId.Value = strPhase Then
                        ' For example, txtCatID "B1" gives Substring(1) = "1", which converts to 1
                        ' and passes, while "B2" fails and the row is skipped.
                        If strCatID.Substring(strCatID.Length - 1) = 1 Then
                            If .Fields!bytSubSort.Value = 4 Then
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                curQuestValue = .Fields!curQuestValue.Value
                                ' Under Option Strict Off, a chkDouble value that converts to
                                ' True, such as any nonzero number, makes this a double tile.
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                Exit Do
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble

                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                bolToggle = True
                'turns the control off
                cmdCat1Val4.Text = Nothing
                cmdCat1Val4.Enabled = False
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        Resume PROC_EXIT
    End Sub

    ''' <summary>
    ''' Last value tile of category 1, matched on bytSubSort 5.
    ''' </summary>
    Private Sub cmdCat1Val5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat1Val5.Click
        On Error GoTo PROC_ERR
        Dim bolLoadNxt As Boolean
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest
        Dim strCatID As String
        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then

            'this is where a recordset will be searched
            With rst
                .MoveFirst()
                Do Until .EOF
                    strCatID = .Fields!txtCatID.Value
                    If .Fields!txtTwoPartId.Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 1 Then
                            If .Fields!bytSubSort.Value = 5 Then
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                ' If the value field holds something that can't be converted, the
                                ' error path leaves rst on this row and the tile still enabled.
                                curQuestValue = .Fields!curQuestValue.Value
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                Exit Do
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble

                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                bolToggle = True
                'turns the control off
                cmdCat1Val5.Text = Nothing
                ' After all five category 1 tiles are played, every one of their buttons is
                ' disabled and intQuestCount has risen by five from these handlers.
                cmdCat1Val5.Enabled = False
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        Resume PROC_EXIT
    End Sub

    'second catagory 
    Private Sub cmdCat2Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat2Val1.Click
        ' First tile of category 2. The same scan now needs a txtCatID ending in 2 with bytSubSort
        ' 1, and errors are still swallowed by PROC_ERR.
        On Error GoTo PROC_ERR
        Dim bolLoadNxt As Boolean
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest
        Dim strCatID As String
        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then

            'this is where a recordset will be searched
            With rst
                .MoveFirst()
                Do Until .EOF
                    strCatID = .Fields!txtCatID.Value
                    If .Fields!txtTwoPartId.Value = strPhase Then
                        ' The trailing character must now convert to 2, so both "B2" and "B12"
                        ' pass, while "B1" is skipped.
                        If strCatID.Substring(strCatID.Length - 1) = 2 Then
                            If .Fields!bytSubSort.Value = 1 Then
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                curQuestValue = .Fields!curQuestValue.Value
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                Exit Do
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                bolToggle = True
                'turns the control off
                cmdCat2Val1.Text = Nothing
                ' Disabling happens only after a row was found. If category 2 has no row for this
                ' value in the current phase, the button stays enabled and clicking it does
                ' nothing.
                cmdCat2Val1.Enabled = False
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        Resume PROC_EXIT
    End Sub

    ''' <summary>
    ''' Tile for category 2, value 2: txtCatID ending in 2 and bytSubSort 2.
    ''' </summary>
    Private Sub cmdCat2Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat2Val2.Click
        On Error GoTo PROC_ERR
        Dim bolLoadNxt As Boolean
        Dim frmDubJep As JeopardyDouble
        Dim frmQuest As JeopardyQuest
        Dim strCatID As String
        'Gets Value of Jeopardy Option
        bolLock = clsTeam.JeopOptLocked
        If bolLock = False Then

            'this is where a recordset will be searched
            With rst
                .MoveFirst()
                Do Until .EOF
                    strCatID = .Fields!txtCatID.Value
                    If .Fields!txtTwoPartId.Value = strPhase Then
                        If strCatID.Substring(strCatID.Length - 1) = 2 Then
                            ' A row for category 2 with bytSubSort 1 fails this test and belongs
                            ' to the button above.
                            If .Fields!bytSubSort.Value = 2 Then
                                strCatagory = .Fields!txtCatagory.Value
                                strQuestion = .Fields!memQuestion.Value
                                strAnswer = .Fields!memAnswer.Value
                                If IsDBNull(.Fields!txtQuestOle.Value) = True Then
                                    oleQuestion = Nothing
                                Else
                                    oleQuestion = .Fields!txtQuestOle.Value
                                End If
                                If IsDBNull(.Fields!txtAnsOle.Value) = True Then
                                    oleAnswer = Nothing
                                Else
                                    oleAnswer = .Fields!txtAnsOle.Value
                                End If
                                curQuestValue = .Fields!curQuestValue.Value
                                bolDouble = .Fields!chkDouble.Value
                                bolLoadNxt = True
                                Exit Do
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End With

            'if a record has been found then it loads the appropriate form
            If bolLoadNxt = True Then
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    frmDubJep = New JeopardyDouble()
                    frmDubJep.Show()
                Else
                    frmQuest = New JeopardyQuest()
                    frmQuest.ShowDialog()
                End If
                bolToggle = True
                'turns the control off
                cmdCat2Val2.Text = Nothing
                cmdCat2Val2.Enabled = False
                ' intQuestCount is not declared locally, so every handler in this file adds one to
                ' the same counter.
                intQuestCount += 1
            End If
        End If
PROC_EXIT:
        Exit Sub
PROC_ERR:
        ' Same silent exit as the other handlers: the error is cleared and the tile remains
        ' playable.
        Resume PROC_EXIT
    End Sub

End Class
