' Runs the last two tiles of category six and decides the winners at the end of a game. Each tile
' handler rewinds the shared recordset rst and scans for the row of the current round (strPhase),
' category 6 and its tile position. It copies that row into the form's shared question fields and
' into clsTeam, opens the question form, then blanks and disables the tile and raises
' intQuestCount. Game_Over reads the scores from clsTeam, stores the top score in
' clsTeam.TeamWinners for every team that reached it, and highlights those teams' labels.
' Jeopardy_Closing lets the form close without asking once clsTeam.GameOver is set, and asks first
' otherwise.
Partial Public Class Jeopardy
#Region " Buttons Category Six "

    Private Sub cmdCat6Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat6Val4.Click
        ' Any runtime error jumps to Err_Handler, which leaves without disabling the tile or
        ' counting the question, so the tile can still be picked again.
        On Error GoTo Err_Handler

        Dim bolFound As Boolean = False

        'Check to see if the player is 'locked' from activating the game, which is only when two options are selected.
        bolLock = clsTeam.JeopOptLocked
        If bolLock = True Then Exit Sub

        Dim intCat As Integer
        Dim strID As String

        'Start the recordset at the top.
        With rst
            ' MoveFirst is needed because an earlier search left the cursor at the row it found or
            ' at EOF; without it, rows before that point would be skipped.
            .MoveFirst()

            'Now find the value selected by the user, if double or single version i.e. $200, $2000.
            Do Until .EOF = True
                strID = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then
                    ' The category number is the last character of txtCatID, converted implicitly
                    ' to Integer, so an ID ending in "6" gives 6. A non-digit last character
                    ' raises an error, and the handler leaves through Err_Handler.
                    intCat = strID.Substring(strID.Length - 1)
                    If intCat = 6 Then
                        ' bytSubSort is the tile's place within its category, so the first row
                        ' matching round, category 6 and place 4 is the one used.
                        If .Fields("bytSubSort").Value = 4 Then

                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = CStr(.Fields("memQuestion").Value)
                            strAnswer = CStr(.Fields("memAnswer").Value)

                            ' Null media columns become Nothing, since CStr cannot convert DBNull
                            ' and would raise an error.
                            If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = CStr(.Fields("txtQuestOle").Value)
                            End If

                            If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = CStr(.Fields("txtAnsOle").Value)
                            End If

                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            bolFound = True

                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop

        End With

        ' With no matching row, the tile stays enabled and the question count is unchanged.
        If bolFound = False Then Exit Sub

        'Now retreive the question and answer and display it on the screen.
        clsTeam.Catagory = strCatagory
        clsTeam.Question = strQuestion
        clsTeam.Answer = strAnswer
        clsTeam.QuestOle = oleQuestion
        clsTeam.AnsOle = oleAnswer
        clsTeam.QuestValue = curQuestValue
        clsTeam.DoubleJeopardy = bolDouble

        ' A double question opens modeless with Show, so the tile is disabled at once; otherwise
        ' ShowDialog blocks until the question form closes, and only then is the tile disabled.
        If bolDouble = True Then
            Dim jpx As New JeopardyDouble
            jpx.Show()
        Else
            Dim jpx As New JeopardyQuest
            jpx.ShowDialog()
        End If

        bolToggle = True

        With Me.cmdCat6Val4
            .Text = Nothing
            .Enabled = False
        End With

        ' The count is raised only after a question was shown and its tile disabled.
        intQuestCount = intQuestCount + 1

Exit_Handler:
        Exit Sub

Err_Handler:
        Resume Exit_Handler
    End Sub

    ''' <summary>
    ''' Same search and error handling as cmdCat6Val4_Click, but for the tile at place 5 of category
    ''' six.
    ''' </summary>
    Private Sub cmdCat6Val5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat6Val5.Click
        On Error GoTo Err_Handler

        Dim bolFound As Boolean = False

        'Check to see if the player is 'locked' from activating the game, which is only when two options are selected.
        bolLock = clsTeam.JeopOptLocked
        If bolLock = True Then Exit Sub

        Dim intCat As Integer
        Dim strID As String

        'Start the recordset at the top.
        With rst
            .MoveFirst()

            'Now find the value selected by the user, if double or single version i.e. $200, $2000.
            Do Until .EOF = True
                strID = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then
                    intCat = strID.Substring(strID.Length - 1)
                    If intCat = 6 Then
                        If .Fields("bytSubSort").Value = 5 Then

                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = CStr(.Fields("memQuestion").Value)
                            strAnswer = CStr(.Fields("memAnswer").Value)

                            If IsDBNull(.Fields("txtQuestOle").Value) = True Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = CStr(.Fields("txtQuestOle").Value)
                            End If

                            If IsDBNull(.Fields("txtAnsOle").Value) = True Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = CStr(.Fields("txtAnsOle").Value)
                            End If

                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            bolFound = True

                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop

        End With

        If bolFound = False Then Exit Sub

        'Now retreive the question and answer and display it on the screen.
        clsTeam.Catagory = strCatagory
        clsTeam.Question = strQuestion
        clsTeam.Answer = strAnswer
        clsTeam.QuestOle = oleQuestion
        clsTeam.AnsOle = oleAnswer
        clsTeam.QuestValue = curQuestValue
        clsTeam.DoubleJeopardy = bolDouble

        If bolDouble = True Then
            Dim jpx As New JeopardyDouble
            jpx.Show()
        Else
            Dim jpx As New JeopardyQuest
            jpx.ShowDialog()
        End If

        bolToggle = True

        With Me.cmdCat6Val5
            .Text = Nothing
            .Enabled = False
        End With

        intQuestCount = intQuestCount + 1

Exit_Handler:
        Exit Sub

Err_Handler:
        Resume Exit_Handler
    End Sub

#End Region

    ''' <summary>
    ''' Finds the highest score among the first intTeamCount teams (slots 1 to 4; slot 0 is only
    ''' cleared). It keeps that score in clsTeam.TeamWinners for each team that reached it and zero
    ''' for the rest, and does nothing if clsTeam.GameOver is already set.
    ''' </summary>
    Private Sub Game_Over()

        Dim bytWinner As Byte

        If clsTeam.GameOver = True Then Exit Sub

        Dim bolTie As Boolean = False
        Dim intCount As Integer
        Dim curWinners(4) As Decimal
        Dim curWinnings(4) As Decimal

        ' Every winner slot is reset first, so results from an earlier call cannot survive, and
        ' scores are copied into a local array for the comparisons below.
        For intCount = 0 To 4
            clsTeam.TeamWinners(intCount) = 0
            curWinners(intCount) = 0
            curWinnings(intCount) = clsTeam.TeamScore(intCount)
        Next

        Dim curWinner As Decimal = 0

        ' A team count outside 2 to 4 matches no case, so all winner slots stay 0 and no label is
        ' highlighted.
        Select Case Me.intTeamCount
            Case 2
                'Check players one and two.
                For intCount = 1 To 2
                    ' curWinner starts at 0 and the test is strictly greater, so a score of 0 or
                    ' less never wins; if every team is at or below 0, nobody wins.
                    If curWinnings(intCount) > curWinner Then
                        curWinner = curWinnings(intCount)
                        bytWinner = intCount
                        clsTeam.TeamWinners(intCount) = curWinner
                    End If
                Next
                'If tied then assign the same total.
                For intCount = 1 To 2
                    ' The first pass may have written slots for earlier leaders that were later
                    ' overtaken. This pass zeros those slots and fills in teams that tied the top
                    ' score without being the first to reach it.
                    If curWinnings(intCount) = curWinner Then
                        If bytWinner <> intCount Then
                            clsTeam.TeamWinners(intCount) = curWinner
                        End If
                    Else
                        clsTeam.TeamWinners(intCount) = 0
                    End If
                Next

            Case 3
                'Check players one through three.
                For intCount = 1 To 3
                    If curWinnings(intCount) > curWinner Then
                        curWinner = curWinnings(intCount)
                        bytWinner = intCount
                        clsTeam.TeamWinners(intCount) = curWinner
                    End If
                Next
                'If tied then assign the same total.
                For intCount = 1 To 3
                    ' Example with scores 300, 500, 500: the first pass sets slot 1 to 300, then
                    ' slot 2 to 500 with bytWinner 2. This pass zeros slot 1, leaves slot 2, and
                    ' gives slot 3 the tied 500.
                    If curWinnings(intCount) = curWinner Then
                        If bytWinner <> intCount Then
                            clsTeam.TeamWinners(intCount) = curWinner
                        End If
                    Else
                        clsTeam.TeamWinners(intCount) = 0
                    End If
                Next

            Case 4
                'Check players one through four.
                For intCount = 1 To 4
                    If curWinnings(intCount) > curWinner Then
                        curWinner = curWinnings(intCount)
                        bytWinner = intCount
                        clsTeam.TeamWinners(intCount) = curWinner
                    End If
                Next
                'If tied then assign the same total.
                For intCount = 1 To 4
                    If curWinnings(intCount) = curWinner Then
                        If bytWinner <> intCount Then
                            clsTeam.TeamWinners(intCount) = curWinner
                        End If
                    Else
                        clsTeam.TeamWinners(intCount) = 0
                    End If
                Next
        End Select

        'Now clean up potential any players winners and split winnings.
        With Me
            ' All four labels return to the plain look first, so a highlight from an earlier call
            ' does not remain.
            .lblTeam01.BackColor = Color.Transparent
            .lblTeam02.BackColor = Color.Transparent
            .lblTeam03.BackColor = Color.Transparent
            .lblTeam04.BackColor = Color.Transparent
            .lblTeam01.ForeColor = Color.Yellow
            .lblTeam02.ForeColor = Color.Yellow
            .lblTeam03.ForeColor = Color.Yellow
            .lblTeam04.ForeColor = Color.Yellow
        End With

        'Lastly, set any winners and their winnings.
        For intCount = 1 To 4

            curWinners(intCount) = clsTeam.TeamWinners(intCount)

            ' A slot of 0 means the team did not reach a positive top score, so its label keeps
            ' the plain look.
            If curWinners(intCount) <= 0 Then Continue For

            Select Case intCount
                Case 1
                    Me.lblTeam01.BackColor = Color.Yellow
                    Me.lblTeam01.ForeColor = Color.Black
                Case 2
                    Me.lblTeam02.BackColor = Color.Yellow
                    Me.lblTeam02.ForeColor = Color.Black
                Case 3
                    Me.lblTeam03.BackColor = Color.Yellow
                    Me.lblTeam03.ForeColor = Color.Black
                Case 4
                    Me.lblTeam04.BackColor = Color.Yellow
                    Me.lblTeam04.ForeColor = Color.Black
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Closing fires before the form is gone, so answering No cancels the close and keeps the game.
    ''' </summary>
    Private Sub Jeopardy_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'If the game is over then don't bother to ask if the player really wishes to leave.
        '  Otherwise warn them.
        If clsTeam.GameOver = True Then
            Dim frmX As New JeopardyOptions
            frmX.Show()

        Else
            If MessageBox.Show("This game will not be saved are you sure that you wish to exit?", "Exit Tutorial", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Dim frmX As New JeopardyOptions
                frmX.Show()
            Else
                ' Cancelling keeps the form open, and Exit Sub keeps rst and cnn alive for the
                ' game that goes on.
                e.Cancel = True
                Exit Sub
            End If
        End If

        'Clear all variables and close all objects.
        rst = Nothing
        ' Reached only when closing goes ahead, either because the game was over or because the
        ' player confirmed leaving.
        cnn = Nothing
    End Sub

End Class
