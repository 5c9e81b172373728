Partial Class JeopardyFinal
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents cmdReturn As System.Windows.Forms.Button
	Friend WithEvents cmdViewQuest As System.Windows.Forms.Button
	Friend WithEvents oleAns As System.Windows.Forms.PictureBox
	Friend WithEvents oleQuest As System.Windows.Forms.PictureBox
	Friend WithEvents lblAnswer As System.Windows.Forms.Label
	Friend WithEvents lblQuestion As System.Windows.Forms.Label
	Friend WithEvents pnlFinalOptions As System.Windows.Forms.Panel
	Friend WithEvents lblWage04 As System.Windows.Forms.Label
	Friend WithEvents curWager04 As System.Windows.Forms.TextBox
	Friend WithEvents lblWage03 As System.Windows.Forms.Label
	Friend WithEvents curWager03 As System.Windows.Forms.TextBox
	Friend WithEvents lblWage02 As System.Windows.Forms.Label
	Friend WithEvents curWager02 As System.Windows.Forms.TextBox
	Friend WithEvents lblWage01 As System.Windows.Forms.Label
	Friend WithEvents curWager01 As System.Windows.Forms.TextBox
	Friend WithEvents cmdWrong04 As System.Windows.Forms.Button
	Friend WithEvents cmdCorrect04 As System.Windows.Forms.Button
	Friend WithEvents cmdWrong03 As System.Windows.Forms.Button
	Friend WithEvents cmdCorrect03 As System.Windows.Forms.Button
	Friend WithEvents cmdWrong02 As System.Windows.Forms.Button
	Friend WithEvents cmdCorrect02 As System.Windows.Forms.Button
	Friend WithEvents cmdWrong01 As System.Windows.Forms.Button
	Friend WithEvents cmdCorrect01 As System.Windows.Forms.Button
	Friend WithEvents cmdTeam04 As System.Windows.Forms.Button
	Friend WithEvents cmdTeam03 As System.Windows.Forms.Button
	Friend WithEvents cmdTeam02 As System.Windows.Forms.Button
	Friend WithEvents cmdTeam01 As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyFinal))
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.cmdViewQuest = New System.Windows.Forms.Button
		Me.oleAns = New System.Windows.Forms.PictureBox
		Me.oleQuest = New System.Windows.Forms.PictureBox
		Me.lblAnswer = New System.Windows.Forms.Label
		Me.lblQuestion = New System.Windows.Forms.Label
		Me.pnlFinalOptions = New System.Windows.Forms.Panel
		Me.lblWage04 = New System.Windows.Forms.Label
		Me.curWager04 = New System.Windows.Forms.TextBox
		Me.lblWage03 = New System.Windows.Forms.Label
		Me.curWager03 = New System.Windows.Forms.TextBox
		Me.lblWage02 = New System.Windows.Forms.Label
		Me.curWager02 = New System.Windows.Forms.TextBox
		Me.lblWage01 = New System.Windows.Forms.Label
		Me.curWager01 = New System.Windows.Forms.TextBox
		Me.cmdWrong04 = New System.Windows.Forms.Button
		Me.cmdCorrect04 = New System.Windows.Forms.Button
		Me.cmdWrong03 = New System.Windows.Forms.Button
		Me.cmdCorrect03 = New System.Windows.Forms.Button
		Me.cmdWrong02 = New System.Windows.Forms.Button
		Me.cmdCorrect02 = New System.Windows.Forms.Button
		Me.cmdWrong01 = New System.Windows.Forms.Button
		Me.cmdCorrect01 = New System.Windows.Forms.Button
		Me.cmdTeam04 = New System.Windows.Forms.Button
		Me.cmdTeam03 = New System.Windows.Forms.Button
		Me.cmdTeam02 = New System.Windows.Forms.Button
		Me.cmdTeam01 = New System.Windows.Forms.Button
		Me.pnlFinalOptions.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.ControlLight
		Me.cmdReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdReturn.Location = New System.Drawing.Point(237, 480)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.Size = New System.Drawing.Size(141, 23)
		Me.cmdReturn.TabIndex = 29
		Me.cmdReturn.Text = "Return"
		Me.cmdViewQuest.BackColor = System.Drawing.SystemColors.ControlLight
		Me.cmdViewQuest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdViewQuest.Location = New System.Drawing.Point(9, 480)
		Me.cmdViewQuest.Name = "cmdViewQuest"
		Me.cmdViewQuest.Size = New System.Drawing.Size(136, 23)
		Me.cmdViewQuest.TabIndex = 38
		Me.cmdViewQuest.Text = "View Question"
		Me.oleAns.Location = New System.Drawing.Point(410, 192)
		Me.oleAns.Name = "oleAns"
		Me.oleAns.Size = New System.Drawing.Size(184, 178)
		Me.oleAns.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.oleAns.TabIndex = 42
		Me.oleAns.TabStop = False
		Me.oleAns.Visible = False
		Me.oleQuest.Location = New System.Drawing.Point(413, 6)
		Me.oleQuest.Name = "oleQuest"
		Me.oleQuest.Size = New System.Drawing.Size(184, 178)
		Me.oleQuest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.oleQuest.TabIndex = 41
		Me.oleQuest.TabStop = False
		Me.oleQuest.Visible = False
		Me.lblAnswer.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAnswer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblAnswer.Location = New System.Drawing.Point(13, 197)
		Me.lblAnswer.Name = "lblAnswer"
		Me.lblAnswer.Size = New System.Drawing.Size(387, 169)
		Me.lblAnswer.TabIndex = 40
		Me.lblAnswer.Text = "Answer"
		Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblAnswer.Visible = False
		Me.lblQuestion.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblQuestion.ForeColor = System.Drawing.Color.White
		Me.lblQuestion.Location = New System.Drawing.Point(13, 15)
		Me.lblQuestion.Name = "lblQuestion"
		Me.lblQuestion.Size = New System.Drawing.Size(387, 169)
		Me.lblQuestion.TabIndex = 39
		Me.lblQuestion.Text = "Question"
		Me.lblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.pnlFinalOptions.Controls.Add(Me.lblWage04)
		Me.pnlFinalOptions.Controls.Add(Me.curWager04)
		Me.pnlFinalOptions.Controls.Add(Me.lblWage03)
		Me.pnlFinalOptions.Controls.Add(Me.curWager03)
		Me.pnlFinalOptions.Controls.Add(Me.lblWage02)
		Me.pnlFinalOptions.Controls.Add(Me.curWager02)
		Me.pnlFinalOptions.Controls.Add(Me.lblWage01)
		Me.pnlFinalOptions.Controls.Add(Me.curWager01)
		Me.pnlFinalOptions.Controls.Add(Me.cmdWrong04)
		Me.pnlFinalOptions.Controls.Add(Me.cmdCorrect04)
		Me.pnlFinalOptions.Controls.Add(Me.cmdWrong03)
		Me.pnlFinalOptions.Controls.Add(Me.cmdCorrect03)
		Me.pnlFinalOptions.Controls.Add(Me.cmdWrong02)
		Me.pnlFinalOptions.Controls.Add(Me.cmdCorrect02)
		Me.pnlFinalOptions.Controls.Add(Me.cmdWrong01)
		Me.pnlFinalOptions.Controls.Add(Me.cmdCorrect01)
		Me.pnlFinalOptions.Controls.Add(Me.cmdTeam04)
		Me.pnlFinalOptions.Controls.Add(Me.cmdTeam03)
		Me.pnlFinalOptions.Controls.Add(Me.cmdTeam02)
		Me.pnlFinalOptions.Controls.Add(Me.cmdTeam01)
		Me.pnlFinalOptions.Location = New System.Drawing.Point(8, 368)
		Me.pnlFinalOptions.Name = "pnlFinalOptions"
		Me.pnlFinalOptions.Size = New System.Drawing.Size(592, 104)
		Me.pnlFinalOptions.TabIndex = 43
		Me.lblWage04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWage04.ForeColor = System.Drawing.Color.Lime
		Me.lblWage04.Location = New System.Drawing.Point(450, 10)
		Me.lblWage04.Name = "lblWage04"
		Me.lblWage04.Size = New System.Drawing.Size(56, 16)
		Me.lblWage04.TabIndex = 57
		Me.lblWage04.Text = "Wager:"
		Me.lblWage04.Visible = False
		Me.curWager04.Location = New System.Drawing.Point(510, 8)
		Me.curWager04.Name = "curWager04"
		Me.curWager04.Size = New System.Drawing.Size(80, 20)
		Me.curWager04.TabIndex = 56
		Me.curWager04.Text = "0"
		Me.curWager04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.curWager04.Visible = False
		Me.lblWage03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWage03.ForeColor = System.Drawing.Color.Lime
		Me.lblWage03.Location = New System.Drawing.Point(300, 10)
		Me.lblWage03.Name = "lblWage03"
		Me.lblWage03.Size = New System.Drawing.Size(56, 16)
		Me.lblWage03.TabIndex = 55
		Me.lblWage03.Text = "Wager:"
		Me.lblWage03.Visible = False
		Me.curWager03.Location = New System.Drawing.Point(358, 8)
		Me.curWager03.Name = "curWager03"
		Me.curWager03.Size = New System.Drawing.Size(80, 20)
		Me.curWager03.TabIndex = 54
		Me.curWager03.Text = "0"
		Me.curWager03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.curWager03.Visible = False
		Me.lblWage02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWage02.ForeColor = System.Drawing.Color.Lime
		Me.lblWage02.Location = New System.Drawing.Point(150, 10)
		Me.lblWage02.Name = "lblWage02"
		Me.lblWage02.Size = New System.Drawing.Size(56, 16)
		Me.lblWage02.TabIndex = 53
		Me.lblWage02.Text = "Wager:"
		Me.curWager02.Location = New System.Drawing.Point(208, 8)
		Me.curWager02.Name = "curWager02"
		Me.curWager02.Size = New System.Drawing.Size(80, 20)
		Me.curWager02.TabIndex = 52
		Me.curWager02.Text = "0"
		Me.curWager02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lblWage01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWage01.ForeColor = System.Drawing.Color.Lime
		Me.lblWage01.Location = New System.Drawing.Point(0, 10)
		Me.lblWage01.Name = "lblWage01"
		Me.lblWage01.Size = New System.Drawing.Size(56, 16)
		Me.lblWage01.TabIndex = 51
		Me.lblWage01.Text = "Wager:"
		Me.curWager01.Location = New System.Drawing.Point(59, 8)
		Me.curWager01.Name = "curWager01"
		Me.curWager01.Size = New System.Drawing.Size(80, 20)
		Me.curWager01.TabIndex = 50
		Me.curWager01.Text = "0"
		Me.curWager01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cmdWrong04.BackColor = System.Drawing.Color.Red
		Me.cmdWrong04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWrong04.Location = New System.Drawing.Point(525, 74)
		Me.cmdWrong04.Name = "cmdWrong04"
		Me.cmdWrong04.Size = New System.Drawing.Size(65, 23)
		Me.cmdWrong04.TabIndex = 49
		Me.cmdWrong04.Text = "Wrong"
		Me.cmdWrong04.Visible = False
		Me.cmdCorrect04.BackColor = System.Drawing.Color.Lime
		Me.cmdCorrect04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCorrect04.Location = New System.Drawing.Point(450, 74)
		Me.cmdCorrect04.Name = "cmdCorrect04"
		Me.cmdCorrect04.Size = New System.Drawing.Size(65, 23)
		Me.cmdCorrect04.TabIndex = 48
		Me.cmdCorrect04.Text = "Correct"
		Me.cmdCorrect04.Visible = False
		Me.cmdWrong03.BackColor = System.Drawing.Color.Red
		Me.cmdWrong03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWrong03.Location = New System.Drawing.Point(376, 74)
		Me.cmdWrong03.Name = "cmdWrong03"
		Me.cmdWrong03.Size = New System.Drawing.Size(65, 23)
		Me.cmdWrong03.TabIndex = 47
		Me.cmdWrong03.Text = "Wrong"
		Me.cmdWrong03.Visible = False
		Me.cmdCorrect03.BackColor = System.Drawing.Color.Lime
		Me.cmdCorrect03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCorrect03.Location = New System.Drawing.Point(300, 74)
		Me.cmdCorrect03.Name = "cmdCorrect03"
		Me.cmdCorrect03.Size = New System.Drawing.Size(65, 23)
		Me.cmdCorrect03.TabIndex = 46
		Me.cmdCorrect03.Text = "Correct"
		Me.cmdCorrect03.Visible = False
		Me.cmdWrong02.BackColor = System.Drawing.Color.Red
		Me.cmdWrong02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWrong02.Location = New System.Drawing.Point(226, 74)
		Me.cmdWrong02.Name = "cmdWrong02"
		Me.cmdWrong02.Size = New System.Drawing.Size(65, 23)
		Me.cmdWrong02.TabIndex = 45
		Me.cmdWrong02.Text = "Wrong"
		Me.cmdWrong02.Visible = False
		Me.cmdCorrect02.BackColor = System.Drawing.Color.Lime
		Me.cmdCorrect02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCorrect02.Location = New System.Drawing.Point(150, 74)
		Me.cmdCorrect02.Name = "cmdCorrect02"
		Me.cmdCorrect02.Size = New System.Drawing.Size(65, 23)
		Me.cmdCorrect02.TabIndex = 44
		Me.cmdCorrect02.Text = "Correct"
		Me.cmdCorrect02.Visible = False
		Me.cmdWrong01.BackColor = System.Drawing.Color.Red
		Me.cmdWrong01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWrong01.Location = New System.Drawing.Point(75, 74)
		Me.cmdWrong01.Name = "cmdWrong01"
		Me.cmdWrong01.Size = New System.Drawing.Size(65, 23)
		Me.cmdWrong01.TabIndex = 43
		Me.cmdWrong01.Text = "Wrong"
		Me.cmdWrong01.Visible = False
		Me.cmdCorrect01.BackColor = System.Drawing.Color.Lime
		Me.cmdCorrect01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCorrect01.Location = New System.Drawing.Point(0, 74)
		Me.cmdCorrect01.Name = "cmdCorrect01"
		Me.cmdCorrect01.Size = New System.Drawing.Size(65, 23)
		Me.cmdCorrect01.TabIndex = 42
		Me.cmdCorrect01.Text = "Correct"
		Me.cmdCorrect01.Visible = False
		Me.cmdTeam04.BackColor = System.Drawing.SystemColors.ControlLight
		Me.cmdTeam04.Location = New System.Drawing.Point(450, 34)
		Me.cmdTeam04.Name = "cmdTeam04"
		Me.cmdTeam04.Size = New System.Drawing.Size(140, 35)
		Me.cmdTeam04.TabIndex = 41
		Me.cmdTeam04.Text = "Team 04"
		Me.cmdTeam04.Visible = False
		Me.cmdTeam03.BackColor = System.Drawing.SystemColors.ControlLight
		Me.cmdTeam03.Location = New System.Drawing.Point(300, 34)
		Me.cmdTeam03.Name = "cmdTeam03"
		Me.cmdTeam03.Size = New System.Drawing.Size(140, 35)
		Me.cmdTeam03.TabIndex = 40
		Me.cmdTeam03.Text = "Team 03"
		Me.cmdTeam03.Visible = False
		Me.cmdTeam02.BackColor = System.Drawing.SystemColors.ControlLight
		Me.cmdTeam02.Location = New System.Drawing.Point(150, 34)
		Me.cmdTeam02.Name = "cmdTeam02"
		Me.cmdTeam02.Size = New System.Drawing.Size(140, 35)
		Me.cmdTeam02.TabIndex = 39
		Me.cmdTeam02.Text = "Team 02"
		Me.cmdTeam01.BackColor = System.Drawing.SystemColors.ControlLight
		Me.cmdTeam01.Location = New System.Drawing.Point(0, 34)
		Me.cmdTeam01.Name = "cmdTeam01"
		Me.cmdTeam01.Size = New System.Drawing.Size(140, 35)
		Me.cmdTeam01.TabIndex = 38
		Me.cmdTeam01.Text = "Team 01"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(616, 510)
		Me.Controls.Add(Me.pnlFinalOptions)
		Me.Controls.Add(Me.oleAns)
		Me.Controls.Add(Me.oleQuest)
		Me.Controls.Add(Me.lblAnswer)
		Me.Controls.Add(Me.lblQuestion)
		Me.Controls.Add(Me.cmdViewQuest)
		Me.Controls.Add(Me.cmdReturn)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "JeopardyFinal"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Final Jeopardy!"
		Me.pnlFinalOptions.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
