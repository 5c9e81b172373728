' Runs the Final Jeopardy round in a form: at load it copies the category, question, answer,
' picture names, team count and scores from clsTeam, lays out one column of controls per team and
' shows the category. Teams type wagers into the text boxes, and each wager is checked against
' that team's score when focus leaves the box. View Question then locks the wagers and shows the
' question and its picture. The host marks each team Correct or Wrong, which reveals the answer on
' the first mark, passes the wager to clsTeam.TeamScore and updates both this form and the main
' board. intComplete counts finished teams, and when it equals intCount Game_Over picks the
' winners and enables Return, which saves and closes.
Option Strict Off
Option Explicit On
Public Class JeopardyFinal
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Question data copied from clsTeam at Load. The two picture names are later prefixed with
	''' Pic_Path() in place, so each must be prefixed only once.
	''' </summary>
	Dim strCatagory As String
	Dim strQuestion As String
	Dim strAnswer As String
	Dim strQuestPic As String
	Dim strAnsPic As String
	''' <summary>
	''' Each team's score as read at Load. A score of zero or less means that team cannot wager and
	''' is counted complete straight away.
	''' </summary>
	Dim curTeam01 As Decimal
	Dim curTeam02 As Decimal
	Dim curTeam03 As Decimal
	Dim curTeam04 As Decimal
	''' <summary>
	''' Wagers parsed from the wager text boxes when they lose focus. They stay 0 until a box has
	''' been left at least once.
	''' </summary>
	Dim curWage01 As Decimal
	Dim curWage02 As Decimal
	Dim curWage03 As Decimal
	Dim curWage04 As Decimal
	''' <summary>
	''' intCount is the number of teams, and 2, 3 or 4 are laid out. intComplete counts the teams
	''' that are finished, and the game ends when the two are equal.
	''' </summary>
	Dim intCount As Integer
	Dim intComplete As Integer
	Dim bolDisplayAnsPic As Boolean
	''' <summary>
	''' Set by Display_Answer so the answer and its picture are shown only on the first mark.
	''' </summary>
	Dim bolDisplayed As Boolean
	
	Private Sub JeopardyFinal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Any error jumps to LoadExit and leaves the rest of the setup undone.
		On Error GoTo LoadErr
		
		DisableX(Me)
		Me.BringToFront()
		bolDisplayed = False
		intComplete = 0
		strCatagory = clsTeam.Catagory
		
		strQuestion = clsTeam.Question
		strAnswer = clsTeam.Answer
		strQuestPic = clsTeam.QuestOle
		strAnsPic = clsTeam.AnsOle
		intCount = clsTeam.TeamCount
		
		' Before the question is viewed, the question label holds the instructions in a small font
		' and the answer label holds the category. View Question swaps these.
		lblQuestion.Size = New System.Drawing.Size(587, 169)
		lblQuestion.Font = New System.Drawing.Font("Arial Narrow", 12)
		lblQuestion.Text = "Please enter your wages for the Final Jeopardy, when complete select View Question"
		lblAnswer.Visible = True
		lblAnswer.Size = New System.Drawing.Size(587, 169)
		lblAnswer.Text = "Final Jeopardy Catagory:  " & vbNewLine & vbNewLine & strCatagory
		' Each case sets up one column per team: the wage label at y 10, the wager box 58 px to
		' its right at y 8, the team button at y 34, and Correct and Wrong side by side at y 74.
		' Two teams sit at x 150 and 300, and three at 75, 225 and 375, 150 px apart. Four teams
		' keep their designer positions and only make the third and fourth columns visible.
		Select Case intCount
			Case 2
				cmdTeam01.Location = New System.Drawing.Point(150, 34)
				lblWage01.Location = New System.Drawing.Point(150, 10)
				curWager01.Location = New System.Drawing.Point(208, 8)
				cmdCorrect01.Location = New System.Drawing.Point(150, 74)
				cmdWrong01.Location = New System.Drawing.Point(226, 74)
				curTeam01 = clsTeam.TeamScore(1, True)
				' A team with no money cannot wager, so its box and mark buttons are hidden and it
				' is counted complete now. With two teams where one has $0, intComplete starts at
				' 1 and a single mark ends the game.
				If curTeam01 <= 0 Then
					curWager01.Visible = False
					intComplete = intComplete + 1
					cmdCorrect01.Visible = False
					cmdWrong01.Visible = False
				End If
				cmdTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & " $" & curTeam01.ToString
				
				cmdTeam02.Location = New System.Drawing.Point(300, 34)
				lblWage02.Location = New System.Drawing.Point(300, 10)
				curWager02.Location = New System.Drawing.Point(358, 8)
				cmdCorrect02.Location = New System.Drawing.Point(300, 74)
				cmdWrong02.Location = New System.Drawing.Point(376, 74)
				curTeam02 = clsTeam.TeamScore(2, True)
				If curTeam02 <= 0 Then
					curWager02.Visible = False
					intComplete = intComplete + 1
					cmdCorrect02.Visible = False
					cmdWrong02.Visible = False
				End If
				cmdTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & " $" & curTeam02.ToString
			Case 3
				cmdTeam03.Visible = True
				lblWage03.Visible = True
				curWager03.Visible = True
				
				lblWage01.Location = New System.Drawing.Point(75, 10)
				cmdTeam01.Location = New System.Drawing.Point(75, 34)
				cmdCorrect01.Location = New System.Drawing.Point(75, 74)
				curWager01.Location = New System.Drawing.Point(134, 8)
				cmdWrong01.Location = New System.Drawing.Point(150, 74)
				curTeam01 = clsTeam.TeamScore(1, True)
				If curTeam01 <= 0 Then
					curWager01.Visible = False
					intComplete = intComplete + 1
					cmdCorrect01.Visible = False
					cmdWrong01.Visible = False
				End If
				cmdTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & " $" & curTeam01.ToString
				
				lblWage02.Location = New System.Drawing.Point(225, 10)
				cmdTeam02.Location = New System.Drawing.Point(225, 34)
				cmdCorrect02.Location = New System.Drawing.Point(225, 74)
				curWager02.Location = New System.Drawing.Point(283, 8)
				cmdWrong02.Location = New System.Drawing.Point(301, 74)
				curTeam02 = clsTeam.TeamScore(2, True)
				If curTeam02 <= 0 Then
					curWager02.Visible = False
					intComplete = intComplete + 1
					cmdCorrect02.Visible = False
					cmdWrong02.Visible = False
				End If
				cmdTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & " $" & curTeam02.ToString
				
				lblWage03.Location = New System.Drawing.Point(375, 10)
				cmdTeam03.Location = New System.Drawing.Point(375, 34)
				cmdCorrect03.Location = New System.Drawing.Point(375, 74)
				curWager03.Location = New System.Drawing.Point(433, 8)
				cmdWrong03.Location = New System.Drawing.Point(451, 74)
				curTeam03 = clsTeam.TeamScore(3, True)
				If curTeam03 <= 0 Then
					curWager03.Visible = False
					intComplete = intComplete + 1
					cmdCorrect03.Visible = False
					cmdWrong03.Visible = False
				End If
				cmdTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & " $" & curTeam03.ToString
			Case 4
				cmdTeam03.Visible = True
				lblWage03.Visible = True
				curWager03.Visible = True
				cmdTeam04.Visible = True
				lblWage04.Visible = True
				curWager04.Visible = True
				curTeam01 = clsTeam.TeamScore(1, True)
				If curTeam01 <= 0 Then
					curWager01.Visible = False
					intComplete = intComplete + 1
					cmdCorrect01.Visible = False
					cmdWrong01.Visible = False
				End If
				cmdTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & " $" & curTeam01.ToString
				
				curTeam02 = clsTeam.TeamScore(2, True)
				If curTeam02 <= 0 Then
					curWager02.Visible = False
					intComplete = intComplete + 1
					cmdCorrect02.Visible = False
					cmdWrong02.Visible = False
				End If
				cmdTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & " $" & curTeam02.ToString
				
				curTeam03 = clsTeam.TeamScore(3, True)
				If curTeam03 <= 0 Then
					curWager03.Visible = False
					intComplete = intComplete + 1
					cmdCorrect03.Visible = False
					cmdWrong03.Visible = False
				End If
				cmdTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & " $" & curTeam03.ToString
				
				curTeam04 = clsTeam.TeamScore(4, True)
				If curTeam04 <= 0 Then
					curWager04.Visible = False
					intComplete = intComplete + 1
					cmdCorrect04.Visible = False
					cmdWrong04.Visible = False
				End If
				cmdTeam04.Text = clsTeam.TeamMember(4) & vbNewLine & " $" & curTeam04.ToString
		End Select
		
		' The team buttons only display names and scores. Return stays disabled until Game_Over
		' enables it.
		cmdTeam01.Enabled = False
		cmdTeam02.Enabled = False
		cmdTeam03.Enabled = False
		cmdTeam04.Enabled = False
		cmdReturn.Enabled = False
		
		Me.Refresh()
		
LoadExit: 
		Exit Sub
LoadErr: 
		Resume LoadExit
	End Sub
	Private Sub cmdViewQuest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdViewQuest.Click
		On Error GoTo ViewErr
		
		' Locking the wager boxes fixes the wagers once the question is on screen.
		curWager01.Enabled = False
		curWager02.Enabled = False
		curWager03.Enabled = False
		curWager04.Enabled = False
		lblQuestion.Size = New System.Drawing.Size(587, 169)
		lblQuestion.Font = New System.Drawing.Font("Arial Narrow", 18)
		lblQuestion.Text = strQuestion
		lblAnswer.Visible = False
		Me.Text = strCatagory
		' When there is a question picture, the label narrows from 587 to 387 wide to leave room
		' for the picture box, and the file is loaded from Pic_Path() joined to the stored name.
		' This button is hidden below, so the prefix is added only once.
		If strQuestPic = vbNullString Then
		Else
			lblQuestion.Size = New System.Drawing.Size(387, 169)
			oleQuest.Visible = True
			strQuestPic = Pic_Path() & strQuestPic
			oleQuest.Image = System.Drawing.Image.FromFile(strQuestPic)
		End If
		
		' Only teams that had money to wager are marked; the others were counted complete at Load,
		' and slots past the team count hold 0.
		cmdCorrect01.Visible = curTeam01 > 0
		cmdWrong01.Visible = curTeam01 > 0
		cmdCorrect02.Visible = curTeam02 > 0
		cmdWrong02.Visible = curTeam02 > 0
		cmdCorrect03.Visible = curTeam03 > 0
		cmdWrong03.Visible = curTeam03 > 0
		cmdCorrect04.Visible = curTeam04 > 0
		cmdWrong04.Visible = curTeam04 > 0
		curWager01.Focus()
		cmdViewQuest.Visible = False
		' With no team left to mark, the game is over as soon as the question is seen.
		If intComplete = intCount Then Game_Over()
ViewExit: 
		Exit Sub
ViewErr: 
		Resume ViewExit
	End Sub
	''' <summary>
	''' Checks a wager when focus leaves its box, then moves focus on through boxes 1 to 4 and
	''' finally to View Question. If the text does not convert, On Error Resume Next skips the
	''' assignment and curWage01 keeps its old value. A wager over the score, such as 700 against
	''' $500, shows a message, puts 500 back in the box and returns focus here, so the box is
	''' checked again on the next exit.
	''' </summary>
	Private Sub curWager01_LostFocus1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles curWager01.LostFocus
		On Error Resume Next
		
		curWage01 = System.Convert.ToDecimal(curWager01.Text)
		If curWage01 > curTeam01 Then
			MessageBox.Show("Your wager cannot exceed your current winnings", "Wage Error", MessageBoxButtons.OK)
			curWager01.Text = curTeam01.ToString
			curWager01.Focus()
		Else
			curWager02.Focus()
		End If
		
	End Sub
	''' <summary>
	''' Same check as the first box, for team 2, then focus moves to box 3.
	''' </summary>
	Private Sub curWager02_LostFocus1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles curWager02.LostFocus
		On Error Resume Next
		
		curWage02 = System.Convert.ToDecimal(curWager02.Text)
		If curWage02 > curTeam02 Then
			MessageBox.Show("Your wager cannot exceed your current winnings", "Wage Error", MessageBoxButtons.OK)
			curWager02.Text = curTeam02.ToString
			curWager02.Focus()
		Else
			curWager03.Focus()
		End If
	End Sub
	''' <summary>
	''' Same check for team 3, then focus moves to box 4.
	''' </summary>
	Private Sub curWager03_LostFocus1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles curWager03.LostFocus
		On Error Resume Next
		
		curWage03 = System.Convert.ToDecimal(curWager03.Text)
		If curWage03 > curTeam03 Then
			MessageBox.Show("Your wager cannot exceed your current winnings", "Wage Error", MessageBoxButtons.OK)
			curWager03.Text = curTeam03.ToString
			curWager03.Focus()
		Else
			curWager04.Focus()
		End If
	End Sub
	''' <summary>
	''' Same check for team 4. A valid wager sends focus to View Question.
	''' </summary>
	Private Sub curWager04_LostFocus1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles curWager04.LostFocus
		On Error Resume Next
		
		curWage04 = System.Convert.ToDecimal(curWager04.Text)
		If curWage04 > curTeam04 Then
			MessageBox.Show("Your wager cannot exceed your current winnings", "Wage Error", MessageBoxButtons.OK)
			curWager04.Text = curTeam04.ToString
			curWager04.Focus()
		Else
			cmdViewQuest.Focus()
		End If
	End Sub
	''' <summary>
	''' Marks team 1 correct. Wrong is hidden here and Correct is disabled afterwards, so a team can
	''' be marked only once and intComplete rises once per team. The answer is revealed first, then
	''' the wager is passed to clsTeam.TeamScore with True; the Wrong handlers make the same call
	''' with False.
	''' </summary>
	Private Sub cmdCorrect01_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCorrect01.Click
		On Error Resume Next
		cmdWrong01.Visible = False
		Display_Answer()
		clsTeam.TeamScore(1, True) = curWage01
		cmdTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & "$" & CStr(clsTeam.TeamScore(1))
		intComplete = intComplete + 1
		' Game_Over runs before the main board label is updated below, so the last marked team's
		' board label is written after the winners are highlighted.
		If intComplete = intCount Then Game_Over()
		cmdCorrect01.Enabled = False
		' Mirrors the new score on the main board form, reached through JeopardyOptions.
		JeopardyOptions.frmJeopardy.lblTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & "$" & CStr(clsTeam.TeamScore(1, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Same steps as for team 1, applied to team 2.
	''' </summary>
	Private Sub cmdCorrect02_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCorrect02.Click
		On Error Resume Next
		cmdWrong02.Visible = False
		Display_Answer()
		clsTeam.TeamScore(2, True) = curWage02
		cmdTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & " $" & CStr(clsTeam.TeamScore(2))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdCorrect02.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & "$" & CStr(clsTeam.TeamScore(2, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	
	''' <summary>
	''' Same steps as for team 1, applied to team 3.
	''' </summary>
	Private Sub cmdCorrect03_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCorrect03.Click
		On Error Resume Next
		cmdWrong03.Visible = False
		Display_Answer()
		clsTeam.TeamScore(3, True) = curWage03
		cmdTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & " $" & CStr(clsTeam.TeamScore(3))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdCorrect03.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & "$" & CStr(clsTeam.TeamScore(3, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Same steps as for team 1, applied to team 4.
	''' </summary>
	Private Sub cmdCorrect04_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCorrect04.Click
		On Error Resume Next
		cmdWrong04.Visible = False
		Display_Answer()
		clsTeam.TeamScore(4, True) = curWage04
		cmdTeam04.Text = clsTeam.TeamMember(4) & vbNewLine & " $" & CStr(clsTeam.TeamScore(4))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdCorrect04.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam04.Text = clsTeam.TeamMember(4) & vbNewLine & "$" & CStr(clsTeam.TeamScore(4, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Marks team 1 wrong. The steps match the Correct handler, except that Correct is hidden,
	''' False is passed to TeamScore, and Wrong is disabled afterwards.
	''' </summary>
	Private Sub cmdWrong01_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWrong01.Click
		On Error Resume Next
		cmdCorrect01.Visible = False
		Display_Answer()
		clsTeam.TeamScore(1, False) = curWage01
		cmdTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & " $" & CStr(clsTeam.TeamScore(1))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdWrong01.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & "$" & CStr(clsTeam.TeamScore(1, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Wrong mark for team 2, with the same steps as for team 1.
	''' </summary>
	Private Sub cmdWrong02_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWrong02.Click
		On Error Resume Next
		cmdCorrect02.Visible = False
		Display_Answer()
		clsTeam.TeamScore(2, False) = curWage02
		cmdTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & " $" & CStr(clsTeam.TeamScore(2))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdWrong02.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & "$" & CStr(clsTeam.TeamScore(2, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Wrong mark for team 3, with the same steps as for team 1.
	''' </summary>
	Private Sub cmdWrong03_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWrong03.Click
		On Error Resume Next
		cmdCorrect03.Visible = False
		Display_Answer()
		clsTeam.TeamScore(3, False) = curWage03
		cmdTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & " $" & CStr(clsTeam.TeamScore(3))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdWrong03.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & "$" & CStr(clsTeam.TeamScore(3, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Wrong mark for team 4, with the same steps as for team 1.
	''' </summary>
	Private Sub cmdWrong04_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWrong04.Click
		On Error Resume Next
		cmdCorrect04.Visible = False
		Display_Answer()
		clsTeam.TeamScore(4, False) = curWage04
		cmdTeam04.Text = clsTeam.TeamMember(4) & vbNewLine & " $" & CStr(clsTeam.TeamScore(4))
		intComplete = intComplete + 1
		If intComplete = intCount Then Game_Over()
		cmdWrong04.Enabled = False
		JeopardyOptions.frmJeopardy.lblTeam04.Text = clsTeam.TeamMember(4) & vbNewLine & "$" & CStr(clsTeam.TeamScore(4, True))
		JeopardyOptions.frmJeopardy.Refresh()
	End Sub
	''' <summary>
	''' Every mark handler calls this, but only the first call does anything. The flag matters
	''' because strAnsPic is prefixed with Pic_Path() in place, and a second pass would prefix it
	''' again. With an answer picture, the label narrows to 387 wide as it does for the question.
	''' </summary>
	Private Sub Display_Answer()
		On Error Resume Next
		
		If bolDisplayed = False Then
			lblAnswer.Visible = True
			lblAnswer.Text = strAnswer
			If strAnsPic = vbNullString Then
			Else
				lblAnswer.Size = New System.Drawing.Size(387, 169)
				oleAns.Visible = True
				strAnsPic = Pic_Path() & strAnsPic
				oleAns.Image = System.Drawing.Image.FromFile(strAnsPic)
				oleAns.Refresh()
			End If
			bolDisplayed = True
		End If
	End Sub
	''' <summary>
	''' Runs once every team has been marked, or at View Question when no team can be marked. It
	''' finds the highest score, marks every team that matches it as a winner, shows Won or Lost
	''' under each team and highlights the winners on the main board.
	''' </summary>
	Private Sub Game_Over()
		' A Byte defaults to 0, so if no team matches the high score, no main-board label gets
		' focus at the end.
		Dim intWinner As Byte
		On Error GoTo EndGame
		
		Dim i As Integer
		Dim bolWinners As Boolean
		Dim curHighScore As Decimal
		' The arrays run from 0 to 4 and are indexed by team number; index 0 is only cleared.
		Dim curScores(4) As Decimal
		Dim curWinners(4) As Decimal
		cmdReturn.Enabled = True
		'Allows the player to leave the game
		bolWinners = False
		For i = 0 To 4
			clsTeam.TeamWinners(CByte(i)) = 0
			curWinners(i) = 0
		Next 
		' The high score starts at 0, so only positive scores can raise it. For example, with
		' three teams scoring 1200, 800 and 1200, the first loop finds 1200, the second marks
		' teams 1 and 3, and intWinner ends as 3, the last match.
		curHighScore = 0
		curScores(1) = clsTeam.TeamScore(1)
		curScores(2) = clsTeam.TeamScore(2)
		Select Case intCount
			'Select Case statement to compare the team scores
			Case 2
				For i = 1 To 2
					If curScores(i) > curHighScore Then
						curHighScore = curScores(i)
					End If
				Next 
				' If every score is 0 or less, any team at exactly 0 matches the high score of 0
				' but is stored as 0, so the display loop below reports it as lost.
				For i = 1 To 2
					If curScores(i) = curHighScore Then
						intWinner = CByte(i)
						curWinners(i) = curHighScore
						clsTeam.TeamWinners(CByte(i)) = curHighScore
					End If
				Next 
			Case 3
				curScores(3) = clsTeam.TeamScore(3)
				For i = 1 To 3
					If curScores(i) > curHighScore Then
						curHighScore = curScores(i)
					End If
				Next 
				For i = 1 To 3
					If curScores(i) = curHighScore Then
						intWinner = CByte(i)
						curWinners(i) = curHighScore
						clsTeam.TeamWinners(CByte(i)) = curHighScore
					End If
				Next 
			Case 4
				curScores(3) = clsTeam.TeamScore(3)
				curScores(4) = clsTeam.TeamScore(4)
				For i = 1 To 4
					If curScores(i) > curHighScore Then
						curHighScore = curScores(i)
					End If
				Next 
				For i = 1 To 4
					If curScores(i) = curHighScore Then
						intWinner = CByte(i)
						curWinners(i) = curHighScore
						clsTeam.TeamWinners(CByte(i)) = curHighScore
					End If
				Next 
		End Select
		'Tallys the high score and declares the winner
		curWager01.Visible = False
		curWager02.Visible = False
		curWager03.Visible = False
		curWager04.Visible = False
		lblWage01.Size = New System.Drawing.Size(139, 16)
		lblWage02.Size = New System.Drawing.Size(139, 16)
		lblWage03.Size = New System.Drawing.Size(139, 16)
		lblWage04.Size = New System.Drawing.Size(139, 16)
		' The loop covers all four slots whatever intCount is. A slot counts as a winner only when
		' its stored high score is above 0, so unused slots and teams that matched a high score of
		' 0 get Lost text. Lost labels keep their current visibility.
		For i = 1 To 4
			If curWinners(i) > 0 Then
				Select Case i
					Case 1
						lblWage01.Visible = True
						lblWage01.Text = "Winner!   Wage:" & curWager01.Text
						JeopardyOptions.frmJeopardy.lblTeam01.BackColor = System.Drawing.Color.Yellow
					Case 2
						lblWage02.Visible = True
						lblWage02.Text = "Winner!   Wage:" & curWager02.Text
						JeopardyOptions.frmJeopardy.lblTeam02.BackColor = System.Drawing.Color.Yellow
					Case 3
						lblWage03.Visible = True
						lblWage03.Text = "Winner!   Wage:" & curWager03.Text
						JeopardyOptions.frmJeopardy.lblTeam03.BackColor = System.Drawing.Color.Yellow
					Case 4
						lblWage04.Visible = True
						lblWage04.Text = "Winner!   Wage:" & curWager04.Text
						JeopardyOptions.frmJeopardy.lblTeam04.BackColor = System.Drawing.Color.Yellow
				End Select
			Else
				Select Case i
					Case 1
						lblWage01.Text = "Lost!   Wage: " & curWager01.Text
					Case 2
						lblWage02.Text = "Lost!   Wage: " & curWager02.Text
					Case 3
						lblWage03.Text = "Lost!   Wage: " & curWager03.Text
					Case 4
						lblWage04.Text = "Lost!   Wage: " & curWager04.Text
				End Select
			End If
		Next 
		
		cmdTeam01.Text = clsTeam.TeamMember(1) & vbNewLine & " $" & CStr(clsTeam.TeamScore(1, False))
		cmdTeam02.Text = clsTeam.TeamMember(2) & vbNewLine & " $" & CStr(clsTeam.TeamScore(2, False))
		' Any count other than 3, including 2, takes the Else branch and rewrites both the third
		' and fourth team buttons.
		If intCount = 3 Then
			cmdTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & " $" & CStr(clsTeam.TeamScore(3, False))
		Else
			cmdTeam03.Text = clsTeam.TeamMember(3) & vbNewLine & " $" & CStr(clsTeam.TeamScore(3, False))
			cmdTeam04.Text = clsTeam.TeamMember(4) & vbNewLine & " $" & CStr(clsTeam.TeamScore(4, False))
		End If
		Me.Refresh()
		' Focus goes to the main-board label of the highest-numbered winner.
		Select Case intWinner
			Case 1
				JeopardyOptions.frmJeopardy.lblTeam01.Focus()
			Case 2
				JeopardyOptions.frmJeopardy.lblTeam02.Focus()
			Case 3
				JeopardyOptions.frmJeopardy.lblTeam03.Focus()
			Case 4
				JeopardyOptions.frmJeopardy.lblTeam04.Focus()
		End Select
GameExit: 
		Exit Sub
' Any error in Game_Over ends it quietly and leaves the later display steps undone.
EndGame: 
		Resume GameExit
	End Sub
	''' <summary>
	''' This button is enabled only once Game_Over has run. It sets clsTeam.GameOver before calling
	''' Save_Data, then closes this form and returns focus to the main board.
	''' </summary>
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		On Error Resume Next
		clsTeam.GameOver = True
		Save_Data()
		Me.Close()
		JeopardyOptions.frmJeopardy.lblTeam01.Focus()
	End Sub
End Class
