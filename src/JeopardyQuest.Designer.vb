<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JeopardyQuest
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents oleQuest As System.Windows.Forms.PictureBox
    Friend WithEvents cmdTeam01 As System.Windows.Forms.Button
    Friend WithEvents cmdTeam02 As System.Windows.Forms.Button
    Friend WithEvents cmdTeam03 As System.Windows.Forms.Button
    Friend WithEvents cmdTeam04 As System.Windows.Forms.Button
    Friend WithEvents cmdCorrect01 As System.Windows.Forms.Button
    Friend WithEvents cmdWrong01 As System.Windows.Forms.Button
    Friend WithEvents cmdWrong02 As System.Windows.Forms.Button
    Friend WithEvents cmdCorrect02 As System.Windows.Forms.Button
    Friend WithEvents cmdWrong03 As System.Windows.Forms.Button
    Friend WithEvents cmdCorrect03 As System.Windows.Forms.Button
    Friend WithEvents cmdWrong04 As System.Windows.Forms.Button
    Friend WithEvents cmdCorrect04 As System.Windows.Forms.Button
    Friend WithEvents cmdReturn As System.Windows.Forms.Button
    Friend WithEvents oleAns As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyQuest))
        Me.lblQuestion = New System.Windows.Forms.Label
        Me.lblAnswer = New System.Windows.Forms.Label
        Me.oleQuest = New System.Windows.Forms.PictureBox
        Me.oleAns = New System.Windows.Forms.PictureBox
        Me.cmdTeam01 = New System.Windows.Forms.Button
        Me.cmdTeam02 = New System.Windows.Forms.Button
        Me.cmdTeam03 = New System.Windows.Forms.Button
        Me.cmdTeam04 = New System.Windows.Forms.Button
        Me.cmdCorrect01 = New System.Windows.Forms.Button
        Me.cmdWrong01 = New System.Windows.Forms.Button
        Me.cmdWrong02 = New System.Windows.Forms.Button
        Me.cmdCorrect02 = New System.Windows.Forms.Button
        Me.cmdWrong03 = New System.Windows.Forms.Button
        Me.cmdCorrect03 = New System.Windows.Forms.Button
        Me.cmdWrong04 = New System.Windows.Forms.Button
        Me.cmdCorrect04 = New System.Windows.Forms.Button
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblQuestion
        '
        Me.lblQuestion.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.ForeColor = System.Drawing.Color.White
        Me.lblQuestion.Location = New System.Drawing.Point(23, 22)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(369, 180)
        Me.lblQuestion.TabIndex = 0
        Me.lblQuestion.Text = "Question"
        Me.lblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnswer
        '
        Me.lblAnswer.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lblAnswer.Location = New System.Drawing.Point(23, 214)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(369, 180)
        Me.lblAnswer.TabIndex = 1
        Me.lblAnswer.Text = "Answer"
        Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnswer.Visible = False
        '
        'oleQuest
        '
        Me.oleQuest.Location = New System.Drawing.Point(407, 16)
        Me.oleQuest.Name = "oleQuest"
        Me.oleQuest.Size = New System.Drawing.Size(192, 192)
        Me.oleQuest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQuest.TabIndex = 2
        Me.oleQuest.TabStop = False
        Me.oleQuest.Visible = False
        '
        'oleAns
        '
        Me.oleAns.Location = New System.Drawing.Point(402, 209)
        Me.oleAns.Name = "oleAns"
        Me.oleAns.Size = New System.Drawing.Size(192, 192)
        Me.oleAns.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleAns.TabIndex = 3
        Me.oleAns.TabStop = False
        Me.oleAns.Visible = False
        '
        'cmdTeam01
        '
        Me.cmdTeam01.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdTeam01.Location = New System.Drawing.Point(13, 416)
        Me.cmdTeam01.Name = "cmdTeam01"
        Me.cmdTeam01.Size = New System.Drawing.Size(140, 23)
        Me.cmdTeam01.TabIndex = 4
        Me.cmdTeam01.Text = "Team 01"
        '
        'cmdTeam02
        '
        Me.cmdTeam02.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdTeam02.Location = New System.Drawing.Point(161, 416)
        Me.cmdTeam02.Name = "cmdTeam02"
        Me.cmdTeam02.Size = New System.Drawing.Size(140, 23)
        Me.cmdTeam02.TabIndex = 5
        Me.cmdTeam02.Text = "Team 02"
        '
        'cmdTeam03
        '
        Me.cmdTeam03.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdTeam03.Location = New System.Drawing.Point(311, 416)
        Me.cmdTeam03.Name = "cmdTeam03"
        Me.cmdTeam03.Size = New System.Drawing.Size(140, 23)
        Me.cmdTeam03.TabIndex = 6
        Me.cmdTeam03.Text = "Team 03"
        Me.cmdTeam03.Visible = False
        '
        'cmdTeam04
        '
        Me.cmdTeam04.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdTeam04.Location = New System.Drawing.Point(460, 416)
        Me.cmdTeam04.Name = "cmdTeam04"
        Me.cmdTeam04.Size = New System.Drawing.Size(140, 23)
        Me.cmdTeam04.TabIndex = 7
        Me.cmdTeam04.Text = "Team 04"
        Me.cmdTeam04.Visible = False
        '
        'cmdCorrect01
        '
        Me.cmdCorrect01.BackColor = System.Drawing.Color.Lime
        Me.cmdCorrect01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorrect01.Location = New System.Drawing.Point(13, 448)
        Me.cmdCorrect01.Name = "cmdCorrect01"
        Me.cmdCorrect01.Size = New System.Drawing.Size(65, 23)
        Me.cmdCorrect01.TabIndex = 8
        Me.cmdCorrect01.Text = "Correct"
        Me.cmdCorrect01.Visible = False
        '
        'cmdWrong01
        '
        Me.cmdWrong01.BackColor = System.Drawing.Color.Red
        Me.cmdWrong01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWrong01.Location = New System.Drawing.Point(88, 448)
        Me.cmdWrong01.Name = "cmdWrong01"
        Me.cmdWrong01.Size = New System.Drawing.Size(65, 23)
        Me.cmdWrong01.TabIndex = 9
        Me.cmdWrong01.Text = "Wrong"
        Me.cmdWrong01.Visible = False
        '
        'cmdWrong02
        '
        Me.cmdWrong02.BackColor = System.Drawing.Color.Red
        Me.cmdWrong02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWrong02.Location = New System.Drawing.Point(236, 448)
        Me.cmdWrong02.Name = "cmdWrong02"
        Me.cmdWrong02.Size = New System.Drawing.Size(65, 23)
        Me.cmdWrong02.TabIndex = 11
        Me.cmdWrong02.Text = "Wrong"
        Me.cmdWrong02.Visible = False
        '
        'cmdCorrect02
        '
        Me.cmdCorrect02.BackColor = System.Drawing.Color.Lime
        Me.cmdCorrect02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorrect02.Location = New System.Drawing.Point(161, 448)
        Me.cmdCorrect02.Name = "cmdCorrect02"
        Me.cmdCorrect02.Size = New System.Drawing.Size(65, 23)
        Me.cmdCorrect02.TabIndex = 10
        Me.cmdCorrect02.Text = "Correct"
        Me.cmdCorrect02.Visible = False
        '
        'cmdWrong03
        '
        Me.cmdWrong03.BackColor = System.Drawing.Color.Red
        Me.cmdWrong03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWrong03.Location = New System.Drawing.Point(386, 448)
        Me.cmdWrong03.Name = "cmdWrong03"
        Me.cmdWrong03.Size = New System.Drawing.Size(65, 23)
        Me.cmdWrong03.TabIndex = 13
        Me.cmdWrong03.Text = "Wrong"
        Me.cmdWrong03.Visible = False
        '
        'cmdCorrect03
        '
        Me.cmdCorrect03.BackColor = System.Drawing.Color.Lime
        Me.cmdCorrect03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorrect03.Location = New System.Drawing.Point(311, 448)
        Me.cmdCorrect03.Name = "cmdCorrect03"
        Me.cmdCorrect03.Size = New System.Drawing.Size(65, 23)
        Me.cmdCorrect03.TabIndex = 12
        Me.cmdCorrect03.Text = "Correct"
        Me.cmdCorrect03.Visible = False
        '
        'cmdWrong04
        '
        Me.cmdWrong04.BackColor = System.Drawing.Color.Red
        Me.cmdWrong04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWrong04.Location = New System.Drawing.Point(535, 448)
        Me.cmdWrong04.Name = "cmdWrong04"
        Me.cmdWrong04.Size = New System.Drawing.Size(65, 23)
        Me.cmdWrong04.TabIndex = 15
        Me.cmdWrong04.Text = "Wrong"
        Me.cmdWrong04.Visible = False
        '
        'cmdCorrect04
        '
        Me.cmdCorrect04.BackColor = System.Drawing.Color.Lime
        Me.cmdCorrect04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorrect04.Location = New System.Drawing.Point(460, 448)
        Me.cmdCorrect04.Name = "cmdCorrect04"
        Me.cmdCorrect04.Size = New System.Drawing.Size(65, 23)
        Me.cmdCorrect04.TabIndex = 14
        Me.cmdCorrect04.Text = "Correct"
        Me.cmdCorrect04.Visible = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn.Location = New System.Drawing.Point(235, 480)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(141, 23)
        Me.cmdReturn.TabIndex = 16
        Me.cmdReturn.Text = "Return"
        '
        'JeopardyQuest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.ClientSize = New System.Drawing.Size(616, 510)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.cmdWrong04)
        Me.Controls.Add(Me.cmdCorrect04)
        Me.Controls.Add(Me.cmdWrong03)
        Me.Controls.Add(Me.cmdCorrect03)
        Me.Controls.Add(Me.cmdWrong02)
        Me.Controls.Add(Me.cmdCorrect02)
        Me.Controls.Add(Me.cmdWrong01)
        Me.Controls.Add(Me.cmdCorrect01)
        Me.Controls.Add(Me.cmdTeam04)
        Me.Controls.Add(Me.cmdTeam03)
        Me.Controls.Add(Me.cmdTeam02)
        Me.Controls.Add(Me.cmdTeam01)
        Me.Controls.Add(Me.oleAns)
        Me.Controls.Add(Me.oleQuest)
        Me.Controls.Add(Me.lblAnswer)
        Me.Controls.Add(Me.lblQuestion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JeopardyQuest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JeopardyQuest"
        Me.ResumeLayout(False)

    End Sub
End Class
