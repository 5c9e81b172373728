Option Strict On
Option Explicit On 

Public Class JeopardyQuest

    ''' <summary>
    ''' curValue is the question's value, replaced by the Double Jeopardy value at Load. Every score
    ''' change uses it.
    ''' </summary>
    Private curValue As Decimal
    Private bolDisplayAnsPic As Boolean
    Private bolDisplayAns As Boolean
    Private bolDouble As Boolean
    ''' <summary>
    ''' Holds the bare file name until a reveal, and the full path after it.
    ''' </summary>
    Private strAnswerPic As String
    Private bytTeam As Byte
    ''' <summary>
    ''' Reset to 0 at Load, so the count covers one question only.
    ''' </summary>
    Private bytWrong As Byte

    Private Sub JeopardyQuest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error GoTo ErrorHandler

        'remove X from from
        DisableX(Me)

        'init the variables
        'first grab the default jeopardy type from the clsTeam class
        bolDouble = clsTeam.DoubleJeopardy
        'set this to false in case they ever make it to the answer
        bolDisplayAns = False
        'reset the number of wrong answers with each new question
        bytWrong = 0

        'rest the available users for the new question
        Dim bolReturn As Boolean
        ' Must run before any buzz so all four slots start as True. The 0 is ignored on a reset.
        bolReturn = Disable_Users(0, True)

        ' load the correct info into the form based on the public vars in clsTeam
        Me.Text = clsTeam.Catagory
        lblQuestion.Text = clsTeam.Question
        lblAnswer.Text = clsTeam.Answer
        curValue = clsTeam.QuestValue
        Dim strQuestOle As String = clsTeam.QuestOle  'holds the name of the qust pic
        strAnswerPic = clsTeam.AnsOle
        Dim intNumberOfTeams As Integer = clsTeam.TeamCount

        'check to see if we are doing Double Jeopardy (based on the clsTeam booleans)
        If bolDouble Then
            ' In Double Jeopardy the team is the one that last scored on this form, because each
            ' Correct handler stores its number in ActiveTeamSelect. Only values 1 to 4 match a
            ' Case below.
            bytTeam = clsTeam.ActiveTeamSelect
            'now reset the cur$ value to the double values
            curValue = clsTeam.DblJeopValue

            'disable the return cmd
            cmdReturn.Visible = False

            'by default it will need to let only the correct TEAM show on the form
            Select Case bytTeam
                ' Return stays hidden until a Correct or Wrong click shows it, so the host must
                ' judge before leaving. The buzzer is shown but disabled, and its Correct and
                ' Wrong buttons are already visible, so no buzz is needed.
                Case 1
                    ' The text is the member name, two spaces, then $ and the value, so a value of
                    ' 800 gives "Team 01  $800".
                    cmdTeam01.Visible = True
                    'label it with the team, member and new score
                    cmdTeam01.Text = String.Concat(clsTeam.TeamMember(1), "  $", curValue.ToString)
                    ' At x 235 the 140-wide button spans 235 to 375, near the middle of the
                    ' 616-wide form, with Correct at 233 and Wrong at 313 beneath it.
                    cmdTeam01.Location = New Point(235, 416)
                    cmdTeam01.Enabled = False
                    cmdCorrect01.Visible = True
                    cmdCorrect01.Location = New Point(233, 448)
                    cmdWrong01.Visible = True
                    cmdWrong01.Location = New Point(313, 448)
                    ' The designer already hides teams 3 and 4, so each case only hides the
                    ' lower-numbered buzzers the designer leaves visible.
                    cmdTeam02.Visible = False
                Case 2
                    cmdTeam02.Visible = True
                    'label it with the team, member and new score
                    cmdTeam02.Text = String.Concat(clsTeam.TeamMember(2), "  $", curValue.ToString)
                    cmdTeam02.Location = New Point(235, 416)
                    cmdTeam02.Enabled = False
                    cmdCorrect02.Visible = True
                    cmdCorrect02.Location = New Point(233, 448)
                    cmdWrong02.Visible = True
                    cmdWrong02.Location = New Point(313, 448)
                    cmdTeam01.Visible = False
                Case 3
                    cmdTeam03.Visible = True
                    'label it with the team, member and new score
                    cmdTeam03.Text = String.Concat(clsTeam.TeamMember(3), "  $", curValue.ToString)
                    cmdTeam03.Location = New Point(235, 416)
                    cmdTeam03.Enabled = False
                    cmdCorrect03.Visible = True
                    cmdCorrect03.Location = New Point(233, 448)
                    cmdWrong03.Visible = True
                    cmdWrong03.Location = New Point(313, 448)
                    cmdTeam01.Visible = False
                    cmdTeam02.Visible = False
                Case 4
                    cmdTeam04.Visible = True
                    'label it with the team, member and new score
                    cmdTeam04.Text = String.Concat(clsTeam.TeamMember(4), "  $", curValue.ToString)
                    cmdTeam04.Location = New Point(235, 416)
                    cmdTeam04.Enabled = False
                    cmdCorrect04.Visible = True
                    cmdCorrect04.Location = New Point(233, 448)
                    cmdWrong04.Visible = True
                    cmdWrong04.Location = New Point(313, 448)
                    cmdTeam01.Visible = False
                    cmdTeam02.Visible = False
                    cmdTeam03.Visible = False
            End Select

        Else
            'it must be regular jeop, so with the team count we will reset the
            ' button arrangement. there is a default setup that works for every team
            ' number but one, 3 teams. So for 3 teams we need to check and alter the
            ' x,y coord. in each button to make it work
            Select Case intNumberOfTeams
                ' Two teams take the designer positions of slots 2 and 3 (x 161 and 311), so the
                ' pair sits mid-form. Wrong sits 75 to the right of its Correct.
                Case 2
                    'all setup works fine
                    cmdTeam01.Text = clsTeam.TeamMember(1)
                    cmdTeam01.Location = New Point(161, 416)
                    cmdCorrect01.Location = New Point(161, 448)
                    cmdWrong01.Location = New Point(236, 448)
                    cmdTeam02.Text = clsTeam.TeamMember(2)
                    cmdTeam02.Location = New Point(311, 416)
                    cmdCorrect02.Location = New Point(311, 448)
                    cmdWrong02.Location = New Point(386, 448)

                ' Three teams are spaced 150 apart (85, 235, 385), with Wrong 78 to 80 to the
                ' right of its Correct.
                Case 3
                    'label members but reset command buttons
                    cmdTeam03.Visible = True
                    'display the mems names
                    cmdTeam01.Text = clsTeam.TeamMember(1)
                    cmdTeam01.Location = New Point(85, 416)
                    cmdCorrect01.Location = New Point(85, 448)
                    cmdWrong01.Location = New Point(163, 448)
                    cmdTeam02.Text = clsTeam.TeamMember(2)
                    cmdTeam02.Location = New Point(235, 416)
                    cmdCorrect02.Location = New Point(233, 448)
                    cmdWrong02.Location = New Point(313, 448)
                    cmdTeam03.Text = clsTeam.TeamMember(3)
                    cmdTeam03.Location = New Point(385, 416)
                    cmdCorrect03.Location = New Point(385, 448)
                    cmdWrong03.Location = New Point(463, 448)
                ' Four teams keep the designer positions, so only the third and fourth buzzers
                ' need showing.
                Case 4
                    'label members but reset command buttons
                    cmdTeam03.Visible = True
                    cmdTeam04.Visible = True
                    'display the mems names
                    cmdTeam01.Text = clsTeam.TeamMember(1)
                    cmdTeam02.Text = clsTeam.TeamMember(2)
                    cmdTeam03.Text = clsTeam.TeamMember(3)
                    cmdTeam04.Text = clsTeam.TeamMember(4)
            End Select
        End If

        ' Reached only if the team layout above raised no error, because an error jumps to
        ' ErrorHandler and leaves the options unlocked. The Closed handler clears the lock again.
        clsTeam.JeopOptLocked = True
        'see if question or answer ole empty
        If strQuestOle = Nothing Then
            'set the lblquestion to contain the full frame if no pic
            lblQuestion.Size = New Size(569, 180)
        Else
            ' In VB an empty string compares equal to Nothing, so both a missing and a blank file
            ' name count as no picture. String.Concat adds no separator, so Pic_Path() or the name
            ' must carry it.
            oleQuest.Visible = True
            'add the picture path to the ole file name
            strQuestOle = String.Concat(Pic_Path(), strQuestOle)
            'start to add a pic
            oleQuest.Image = Image.FromFile(strQuestOle)
        End If
        'set the boolian quest first to false (no pic assumed then proven wrong)
        If strAnswerPic = Nothing Then
            'set a bool for the lbl answer to use the full size
            lblAnswer.Size = New Size(569, 180)
            ' Without a picture the label was widened to 569, running from x 23 to 592 over the
            ' picture area. With the flag False, no reveal touches oleAns.
            bolDisplayAnsPic = False
        Else
            'ole file available, set the show ans at the right most section
            bolDisplayAnsPic = IO.File.Exists(String.Concat(Pic_Path(), strAnswerPic))
        End If

ExitHere:
        Exit Sub
' Any runtime error ends Load at the failing step without a message, and the form still opens with
' whatever was set so far. A failed picture load leaves bolDisplayAnsPic at its default of False.
ErrorHandler:
        Resume ExitHere
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReturn.Click

        On Error GoTo ErrorHandler

        ' bolDisplayAns makes Return a two-step button: the first press reveals the answer and
        ' shuts the buzzers, and the next press closes the form. A Correct answer or a fourth
        ' Wrong answer sets the flag first, so after that one press closes.
        If bolDisplayAns = False Then
            DisplayAns()

            'cant have more scoring after the answer has shown
            cmdTeam01.Enabled = False
            cmdTeam02.Enabled = False
            cmdTeam03.Enabled = False
            cmdTeam04.Enabled = False
        Else
            'set the access code to allow this window to close now
            Me.Close()

            'if we do have an answer, set the main form focus to otherwise dissabled cmd
            '    (also by setting focus it removes the blueish tone the text box
            '     had and forcefully displays white text
            JeopardyOptions.frmJeopardy.lblTeam01.Focus()
        End If

ExitHere:
        Exit Sub
ErrorHandler:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Runs however the form is closed, so the options lock set in Load is released.
    ''' </summary>
    Private Sub JeopardyQuest_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        'Return access to the forms options 
        clsTeam.JeopOptLocked = False
        'A daily double's tile was counted when it opened, so the board may move on now
        If bolDouble Then JeopardyOptions.frmJeopardy.BeginInvoke(New EventHandler(AddressOf JeopardyOptions.frmJeopardy.Jeopardy_Activated), Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Buzzing in locks every buzzer and Return until this team is judged. Correct or Wrong turns
    ''' Return back on, and only Wrong can re-enable other buzzers.
    ''' </summary>
    Private Sub cmdTeam01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeam01.Click
        cmdTeam01.Enabled = False
        cmdTeam02.Enabled = False
        cmdTeam03.Enabled = False
        cmdTeam04.Enabled = False

        cmdCorrect01.Visible = True
        cmdWrong01.Visible = True

        'The disabling can only hapen after some one answers, till then the form will
        'continue with the comand buttons on.
        cmdReturn.Enabled = False

    End Sub

    ''' <summary>
    ''' Same locking rule as team 1.
    ''' </summary>
    Private Sub cmdTeam02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeam02.Click
        cmdTeam01.Enabled = False
        cmdTeam02.Enabled = False
        cmdTeam03.Enabled = False
        cmdTeam04.Enabled = False

        cmdCorrect02.Visible = True
        cmdWrong02.Visible = True

        'The disabling can only hapen after some one answers, till then the form will
        'continue with the comand buttons on.
        cmdReturn.Enabled = False
    End Sub

    ''' <summary>
    ''' Same locking rule as team 1.
    ''' </summary>
    Private Sub cmdTeam03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeam03.Click
        cmdTeam01.Enabled = False
        cmdTeam02.Enabled = False
        cmdTeam03.Enabled = False
        cmdTeam04.Enabled = False

        cmdCorrect03.Visible = True
        cmdWrong03.Visible = True

        'The disabling can only hapen after some one answers, till then the form will
        'continue with the comand buttons on.
        cmdReturn.Enabled = False
    End Sub

    ''' <summary>
    ''' Same locking rule as team 1.
    ''' </summary>
    Private Sub cmdTeam04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeam04.Click
        cmdTeam01.Enabled = False
        cmdTeam02.Enabled = False
        cmdTeam03.Enabled = False
        cmdTeam04.Enabled = False

        cmdCorrect04.Visible = True
        cmdWrong04.Visible = True

        'The disabling can only hapen after some one answers, till then the form will
        'continue with the comand buttons on.
        cmdReturn.Enabled = False
    End Sub

    ''' <summary>
    ''' Correct reveals the answer and sets bolDisplayAns, so the next Return press closes the form.
    ''' The buzzers stay disabled from the buzz, so no team can score after a correct answer.
    ''' </summary>
    Private Sub cmdCorrect01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCorrect01.Click
        'hide the opposite cmd for this team command button
        cmdWrong01.Visible = False

        'display the text answer
        lblAnswer.Visible = True
        'if there is a ole pic, display it at the right most of the answer frame
        If bolDisplayAnsPic Then
            oleAns.Visible = True
            'add the picture path to the ole file name
            strAnswerPic = String.Concat(Pic_Path(), strAnswerPic)
            'start to add a pic
            oleAns.Image = Image.FromFile(strAnswerPic)
            oleAns.Refresh()
        End If

        bolDisplayAns = True

        'add the $value that was gained form this answer to the appropriate team
        'score. quest val is a public var relocated in JeopardyOptions form for
        'use of all the other jeopardy forms to use.
        clsTeam.TeamScore(1, True) = curValue

        'disable this button now so they cant double click gain
        cmdCorrect01.Enabled = False

        'store the new value so we can match the new score label with the team
        clsTeam.ActiveTeamSelect = 1

        ' Return may have been hidden in Double Jeopardy, so it is both shown and enabled here.
        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        'display the new score in the correct team label on the main jeop form
        JeopardyOptions.frmJeopardy.lblTeam01.Text = String.Concat(clsTeam.TeamMember(1), vbNewLine, "$", CStr(clsTeam.TeamScore(1, True)))
        'Refresh the form so it updates
        JeopardyOptions.frmJeopardy.Refresh()
    End Sub

    Private Sub cmdWrong01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrong01.Click
        ' Byte arithmetic would throw past 255, but since each Wrong button works once, the count
        ' stays at most 4.
        bytWrong += CType(1, Byte)

        '  'user can no longer input anything based on a wrong answer
        Dim bolDisableReturn As Boolean = Disable_Users(1, False)

        'identical to correct routine expect this only changes/adds to the team score array
        '     after it veryfies that it is a wrong answer (don't click two buttons you fool)
        cmdCorrect01.Visible = False
        'subtract the score for this team... then make sure to display it on main form
        clsTeam.TeamScore(1, False) = curValue
        ' TeamScore is written with False on a wrong answer and with True on a correct one, and
        ' the labels always read it back with True.
        cmdWrong01.Enabled = False

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        ' The label shows the name, a line break, then $ and the total, so a total of 400 gives
        ' the name over "$400".
        JeopardyOptions.frmJeopardy.lblTeam01.Text = String.Concat(clsTeam.TeamMember(1), vbNewLine, "$", CStr(clsTeam.TeamScore(1, True)))
        JeopardyOptions.frmJeopardy.Refresh()

        'check to see if we have an answer (if all buttons answered)
        If bytWrong = 4 Then
            DisplayAns()
        End If
    End Sub

    Private Sub cmdCorrect02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCorrect02.Click
        'hide the opposite cmd for this team command button
        cmdWrong02.Visible = False

        'display the text answer
        lblAnswer.Visible = True
        'if there is a ole pic, display it at the right most of the answer frame
        If bolDisplayAnsPic Then
            oleAns.Visible = True
            'add the picture path to the ole file name
            strAnswerPic = String.Concat(Pic_Path(), strAnswerPic)
            'start to add a pic
            oleAns.Image = Image.FromFile(strAnswerPic)
            oleAns.Refresh()
        End If

        bolDisplayAns = True

        'add the $value that was gained form this answer to the appropriate team
        'score. quest val is a public var relocated in JeopardyOptions form for
        'use of all the other jeopardy forms to use.
        clsTeam.TeamScore(2, True) = curValue

        'disable this button now so they cant double click gain
        cmdCorrect02.Enabled = False

        'store the new value so we can match the new score label with the team
        clsTeam.ActiveTeamSelect = 2

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        'display the new score in the correct team label on the main jeop form
        JeopardyOptions.frmJeopardy.lblTeam02.Text = String.Concat(clsTeam.TeamMember(2), vbNewLine, "$", CStr(clsTeam.TeamScore(2, True)))
        'Refresh the form so it updates
        JeopardyOptions.frmJeopardy.Refresh()
    End Sub

    Private Sub cmdWrong02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrong02.Click
        bytWrong += CType(1, Byte)

        '  'user can no longer input anything based on a wrong answer
        Dim bolDisableReturn As Boolean = Disable_Users(2, False)

        'identical to correct routine expect this only changes/adds to the team score array
        '     after it veryfies that it is a wrong answer (don't click two buttons you fool)
        cmdCorrect02.Visible = False
        'subtract the score for this team... then make sure to display it on main form
        clsTeam.TeamScore(2, False) = curValue
        cmdWrong02.Enabled = False

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        JeopardyOptions.frmJeopardy.lblTeam02.Text = String.Concat(clsTeam.TeamMember(2), vbNewLine, "$", CStr(clsTeam.TeamScore(2, True)))
        JeopardyOptions.frmJeopardy.Refresh()

        'check to see if we have an answer (if all buttons answered)
        If bytWrong = 4 Then
            DisplayAns()
        End If
    End Sub

    Private Sub cmdCorrect03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCorrect03.Click
        'hide the opposite cmd for this team command button
        cmdWrong03.Visible = False

        'display the text answer
        lblAnswer.Visible = True
        'if there is a ole pic, display it at the right most of the answer frame
        If bolDisplayAnsPic Then
            oleAns.Visible = True
            'add the picture path to the ole file name
            strAnswerPic = String.Concat(Pic_Path(), strAnswerPic)
            'start to add a pic
            oleAns.Image = Image.FromFile(strAnswerPic)
            oleAns.Refresh()
        End If

        bolDisplayAns = True

        'add the $value that was gained form this answer to the appropriate team
        'score. quest val is a public var relocated in JeopardyOptions form for
        'use of all the other jeopardy forms to use.
        clsTeam.TeamScore(3, True) = curValue

        'disable this button now so they cant double click gain
        cmdCorrect03.Enabled = False

        'store the new value so we can match the new score label with the team
        clsTeam.ActiveTeamSelect = 3

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        'display the new score in the correct team label on the main jeop form
        JeopardyOptions.frmJeopardy.lblTeam03.Text = String.Concat(clsTeam.TeamMember(3), vbNewLine, "$", CStr(clsTeam.TeamScore(3, True)))
        'Refresh the form so it updates
        JeopardyOptions.frmJeopardy.Refresh()
    End Sub

    Private Sub cmdWrong03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrong03.Click
        bytWrong += CType(1, Byte)

        '  'user can no longer input anything based on a wrong answer
        Dim bolDisableReturn As Boolean = Disable_Users(3, False)

        'identical to correct routine expect this only changes/adds to the team score array
        '     after it veryfies that it is a wrong answer (don't click two buttons you fool)
        cmdCorrect03.Visible = False
        'subtract the score for this team... then make sure to display it on main form
        clsTeam.TeamScore(3, False) = curValue
        cmdWrong03.Enabled = False

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        JeopardyOptions.frmJeopardy.lblTeam03.Text = String.Concat(clsTeam.TeamMember(3), vbNewLine, "$", CStr(clsTeam.TeamScore(3, True)))
        JeopardyOptions.frmJeopardy.Refresh()

        'check to see if we have an answer (if all buttons answered)
        If bytWrong = 4 Then
            DisplayAns()
        End If
    End Sub

    Private Sub cmdCorrect04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCorrect04.Click
        'hide the opposite cmd for this team command button
        cmdWrong04.Visible = False

        'display the text answer
        lblAnswer.Visible = True
        'if there is a ole pic, display it at the right most of the answer frame
        If bolDisplayAnsPic Then
            oleAns.Visible = True
            'add the picture path to the ole file name
            strAnswerPic = String.Concat(Pic_Path(), strAnswerPic)
            'start to add a pic
            oleAns.Image = Image.FromFile(strAnswerPic)
            oleAns.Refresh()
        End If

        bolDisplayAns = True

        'add the $value that was gained form this answer to the appropriate team
        'score. quest val is a public var relocated in JeopardyOptions form for
        'use of all the other jeopardy forms to use.
        clsTeam.TeamScore(4, True) = curValue

        'disable this button now so they cant double click gain
        cmdCorrect04.Enabled = False

        'store the new value so we can match the new score label with the team
        clsTeam.ActiveTeamSelect = 4

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        'display the new score in the correct team label on the main jeop form
        JeopardyOptions.frmJeopardy.lblTeam04.Text = String.Concat(clsTeam.TeamMember(4), vbNewLine, "$", CStr(clsTeam.TeamScore(4, True)))
        'Refresh the form so it updates
        JeopardyOptions.frmJeopardy.Refresh()
    End Sub

    Private Sub cmdWrong04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrong04.Click
        bytWrong += CType(1, Byte)

        '  'user can no longer input anything based on a wrong answer
        Dim bolDisableReturn As Boolean = Disable_Users(4, False)

        'identical to correct routine expect this only changes/adds to the team score array
        '     after it veryfies that it is a wrong answer (don't click two buttons you fool)
        cmdCorrect04.Visible = False
        'subtract the score for this team... then make sure to display it on main form
        clsTeam.TeamScore(4, False) = curValue
        cmdWrong04.Enabled = False

        cmdReturn.Visible = True
        cmdReturn.Enabled = True

        JeopardyOptions.frmJeopardy.lblTeam04.Text = String.Concat(clsTeam.TeamMember(4), vbNewLine, "$", CStr(clsTeam.TeamScore(4, True)))
        JeopardyOptions.frmJeopardy.Refresh()

        'check to see if we have an answer (if all buttons answered)
        If bytWrong = 4 Then
            DisplayAns()
        End If
    End Sub


    ''' <summary>
    ''' This reveal is shared by Return and the fourth wrong answer. Setting bolDisplayAns makes the
    ''' next Return press close the form.
    ''' </summary>
    Private Sub DisplayAns()
        'This method holds the code that displays the Answer to a question when
        'called from its spin off sub Cmd Return_click() below

        'display the text answer
        lblAnswer.Visible = True
        'if there is a ole pic, display it at the right most of the answer frame
        If bolDisplayAnsPic Then
            oleAns.Visible = True
            'add the picture path to the ole file name
            strAnswerPic = String.Concat(Pic_Path(), strAnswerPic)
            'start to add a pic
            oleAns.Image = Image.FromFile(strAnswerPic)
            oleAns.Refresh()
        End If

        'set the BOL flag to enter the IF loop above to leave
        bolDisplayAns = True

    End Sub

    ''' <summary>
    ''' Tracks which teams may still buzz on this question. A True slot means the team is still
    ''' allowed. Static keeps the flags between calls for the life of this form object, and only
    ''' slots 1 to 4 are used. With bolReset True, bytInput is ignored and all four teams become
    ''' available again. Otherwise the team in bytInput is locked out and every buzzer's Enabled is
    ''' rewritten from the flags.
    ''' </summary>
    Private Function Disable_Users(ByVal bytInput As Byte, _
                                   ByVal bolReset As Boolean) As Boolean

        'init the variables
        Static bolUsersDsbl(5) As Boolean

        'set each loaded user by default then the outcome of each value given will dictate
        'the availablility of that team to be selected again.

        ' when a team answers if they are wrong set that users dsbl state to true so
        'their buttons will remain false, same applies in halforeven point questions

        If bolReset Then
            'set input up after some one gets a question correct, you disable the members
            'responses but reset the rest.  Then after the answer has been shown the last
            'value passed in with a True will trigger the reset of all the members. Making
            'the variable false so each round all four teams start with them availabile and
            'only disable in the same question for the members that respond wrong.
            For intCounter As Integer = 1 To 4
                bolUsersDsbl(intCounter) = True
            Next
        Else
            ' Once a slot is False, only a reset sets it back, so a team that answered wrong
            ' cannot buzz again on this question.
            bolUsersDsbl(bytInput) = False

            ' Only Enabled changes here, never Visible, so in Double Jeopardy the buzzers hidden
            ' at Load stay hidden even when their flag is True.
            If bolUsersDsbl(1) = False Then
                cmdTeam01.Enabled = False
            Else
                cmdTeam01.Enabled = True
            End If

            If bolUsersDsbl(2) = False Then
                cmdTeam02.Enabled = False
            Else
                cmdTeam02.Enabled = True
            End If

            If bolUsersDsbl(3) = False Then
                cmdTeam03.Enabled = False
            Else
                cmdTeam03.Enabled = True
            End If

            If bolUsersDsbl(4) = False Then
                cmdTeam04.Enabled = False
            Else
                cmdTeam04.Enabled = True
            End If
        End If

    End Function
End Class
