Option Strict Off
Option Explicit On
Partial Class JeopardyOptions
	Inherits System.Windows.Forms.Form
	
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
	Friend WithEvents grpTeamSel As System.Windows.Forms.GroupBox
	Friend WithEvents optTwo As System.Windows.Forms.RadioButton
	Friend WithEvents optThree As System.Windows.Forms.RadioButton
	Friend WithEvents optFour As System.Windows.Forms.RadioButton
	Friend WithEvents txtTeam01 As System.Windows.Forms.TextBox
	Friend WithEvents txtTeam02 As System.Windows.Forms.TextBox
	Friend WithEvents txtTeam03 As System.Windows.Forms.TextBox
	Friend WithEvents txtTeam04 As System.Windows.Forms.TextBox
	Friend WithEvents lblTeam01 As System.Windows.Forms.Label
	Friend WithEvents lblTeam02 As System.Windows.Forms.Label
	Friend WithEvents lblTeam03 As System.Windows.Forms.Label
	Friend WithEvents lblTeam04 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents lblSelection As System.Windows.Forms.Label
	Friend WithEvents cboSubject As System.Windows.Forms.ComboBox
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents cmdContinue As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
	Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
	Friend WithEvents mnuLine02 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
	Friend WithEvents mnuContinue As System.Windows.Forms.MenuItem
	Friend WithEvents mnuLine01 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuRtnChamp As System.Windows.Forms.MenuItem
	Friend WithEvents mnuRtn01 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuRtn02 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuRtn03 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuRtn04 As System.Windows.Forms.MenuItem
	Friend WithEvents cboTeam01 As System.Windows.Forms.ComboBox
	Friend WithEvents cboTeam02 As System.Windows.Forms.ComboBox
	Friend WithEvents cboTeam03 As System.Windows.Forms.ComboBox
	Friend WithEvents cboTeam04 As System.Windows.Forms.ComboBox
	Friend WithEvents mnuRTNline As System.Windows.Forms.MenuItem
	Friend WithEvents mnuRtnReset As System.Windows.Forms.MenuItem
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyOptions))
        Me.grpTeamSel = New System.Windows.Forms.GroupBox
        Me.cboTeam04 = New System.Windows.Forms.ComboBox
        Me.cboTeam03 = New System.Windows.Forms.ComboBox
        Me.cboTeam02 = New System.Windows.Forms.ComboBox
        Me.cboTeam01 = New System.Windows.Forms.ComboBox
        Me.lblTeam04 = New System.Windows.Forms.Label
        Me.lblTeam03 = New System.Windows.Forms.Label
        Me.lblTeam02 = New System.Windows.Forms.Label
        Me.lblTeam01 = New System.Windows.Forms.Label
        Me.txtTeam04 = New System.Windows.Forms.TextBox
        Me.txtTeam03 = New System.Windows.Forms.TextBox
        Me.txtTeam02 = New System.Windows.Forms.TextBox
        Me.txtTeam01 = New System.Windows.Forms.TextBox
        Me.optFour = New System.Windows.Forms.RadioButton
        Me.optThree = New System.Windows.Forms.RadioButton
        Me.optTwo = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblSelection = New System.Windows.Forms.Label
        Me.cboSubject = New System.Windows.Forms.ComboBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuContinue = New System.Windows.Forms.MenuItem
        Me.mnuLine01 = New System.Windows.Forms.MenuItem
        Me.mnuCancel = New System.Windows.Forms.MenuItem
        Me.mnuLine02 = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuRtnChamp = New System.Windows.Forms.MenuItem
        Me.mnuRtn01 = New System.Windows.Forms.MenuItem
        Me.mnuRtn02 = New System.Windows.Forms.MenuItem
        Me.mnuRtn03 = New System.Windows.Forms.MenuItem
        Me.mnuRtn04 = New System.Windows.Forms.MenuItem
        Me.mnuRTNline = New System.Windows.Forms.MenuItem
        Me.mnuRtnReset = New System.Windows.Forms.MenuItem
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.grpTeamSel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTeamSel
        '
        Me.grpTeamSel.Controls.Add(Me.cboTeam04)
        Me.grpTeamSel.Controls.Add(Me.cboTeam03)
        Me.grpTeamSel.Controls.Add(Me.cboTeam02)
        Me.grpTeamSel.Controls.Add(Me.cboTeam01)
        Me.grpTeamSel.Controls.Add(Me.lblTeam04)
        Me.grpTeamSel.Controls.Add(Me.lblTeam03)
        Me.grpTeamSel.Controls.Add(Me.lblTeam02)
        Me.grpTeamSel.Controls.Add(Me.lblTeam01)
        Me.grpTeamSel.Controls.Add(Me.txtTeam04)
        Me.grpTeamSel.Controls.Add(Me.txtTeam03)
        Me.grpTeamSel.Controls.Add(Me.txtTeam02)
        Me.grpTeamSel.Controls.Add(Me.txtTeam01)
        Me.grpTeamSel.Controls.Add(Me.optFour)
        Me.grpTeamSel.Controls.Add(Me.optThree)
        Me.grpTeamSel.Controls.Add(Me.optTwo)
        Me.grpTeamSel.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTeamSel.Location = New System.Drawing.Point(56, 21)
        Me.grpTeamSel.Name = "grpTeamSel"
        Me.grpTeamSel.Size = New System.Drawing.Size(480, 200)
        Me.grpTeamSel.TabIndex = 0
        Me.grpTeamSel.TabStop = False
        Me.grpTeamSel.Text = "Select the Teams"
        '
        'cboTeam04
        '
        Me.cboTeam04.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTeam04.Location = New System.Drawing.Point(296, 152)
        Me.cboTeam04.Name = "cboTeam04"
        Me.cboTeam04.Size = New System.Drawing.Size(168, 25)
        Me.cboTeam04.TabIndex = 14
        Me.cboTeam04.Visible = False
        '
        'cboTeam03
        '
        Me.cboTeam03.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTeam03.Location = New System.Drawing.Point(296, 112)
        Me.cboTeam03.Name = "cboTeam03"
        Me.cboTeam03.Size = New System.Drawing.Size(168, 25)
        Me.cboTeam03.TabIndex = 13
        Me.cboTeam03.Visible = False
        '
        'cboTeam02
        '
        Me.cboTeam02.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTeam02.Location = New System.Drawing.Point(296, 72)
        Me.cboTeam02.Name = "cboTeam02"
        Me.cboTeam02.Size = New System.Drawing.Size(168, 25)
        Me.cboTeam02.TabIndex = 12
        Me.cboTeam02.Visible = False
        '
        'cboTeam01
        '
        Me.cboTeam01.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTeam01.Location = New System.Drawing.Point(296, 32)
        Me.cboTeam01.Name = "cboTeam01"
        Me.cboTeam01.Size = New System.Drawing.Size(168, 25)
        Me.cboTeam01.TabIndex = 11
        Me.cboTeam01.Visible = False
        '
        'lblTeam04
        '
        Me.lblTeam04.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam04.Location = New System.Drawing.Point(219, 154)
        Me.lblTeam04.Name = "lblTeam04"
        Me.lblTeam04.Size = New System.Drawing.Size(64, 16)
        Me.lblTeam04.TabIndex = 10
        Me.lblTeam04.Text = "Team 04"
        Me.lblTeam04.Visible = False
        '
        'lblTeam03
        '
        Me.lblTeam03.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam03.Location = New System.Drawing.Point(219, 115)
        Me.lblTeam03.Name = "lblTeam03"
        Me.lblTeam03.Size = New System.Drawing.Size(64, 16)
        Me.lblTeam03.TabIndex = 9
        Me.lblTeam03.Text = "Team 03"
        Me.lblTeam03.Visible = False
        '
        'lblTeam02
        '
        Me.lblTeam02.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam02.Location = New System.Drawing.Point(219, 75)
        Me.lblTeam02.Name = "lblTeam02"
        Me.lblTeam02.Size = New System.Drawing.Size(64, 16)
        Me.lblTeam02.TabIndex = 8
        Me.lblTeam02.Text = "Team 02"
        '
        'lblTeam01
        '
        Me.lblTeam01.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam01.Location = New System.Drawing.Point(219, 34)
        Me.lblTeam01.Name = "lblTeam01"
        Me.lblTeam01.Size = New System.Drawing.Size(64, 16)
        Me.lblTeam01.TabIndex = 7
        Me.lblTeam01.Text = "Team 01"
        '
        'txtTeam04
        '
        Me.txtTeam04.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeam04.Location = New System.Drawing.Point(296, 152)
        Me.txtTeam04.Name = "txtTeam04"
        Me.txtTeam04.Size = New System.Drawing.Size(168, 26)
        Me.txtTeam04.TabIndex = 6
        Me.txtTeam04.Text = "Team 04"
        Me.txtTeam04.Visible = False
        '
        'txtTeam03
        '
        Me.txtTeam03.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeam03.Location = New System.Drawing.Point(296, 112)
        Me.txtTeam03.Name = "txtTeam03"
        Me.txtTeam03.Size = New System.Drawing.Size(168, 26)
        Me.txtTeam03.TabIndex = 5
        Me.txtTeam03.Text = "Team 03"
        Me.txtTeam03.Visible = False
        '
        'txtTeam02
        '
        Me.txtTeam02.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeam02.Location = New System.Drawing.Point(296, 72)
        Me.txtTeam02.Name = "txtTeam02"
        Me.txtTeam02.Size = New System.Drawing.Size(168, 26)
        Me.txtTeam02.TabIndex = 4
        Me.txtTeam02.Text = "Team 02"
        '
        'txtTeam01
        '
        Me.txtTeam01.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeam01.Location = New System.Drawing.Point(296, 32)
        Me.txtTeam01.Name = "txtTeam01"
        Me.txtTeam01.Size = New System.Drawing.Size(168, 26)
        Me.txtTeam01.TabIndex = 3
        Me.txtTeam01.Text = "Team 01"
        '
        'optFour
        '
        Me.optFour.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFour.Location = New System.Drawing.Point(61, 101)
        Me.optFour.Name = "optFour"
        Me.optFour.TabIndex = 2
        Me.optFour.Text = "Four Teams"
        '
        'optThree
        '
        Me.optThree.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optThree.Location = New System.Drawing.Point(61, 67)
        Me.optThree.Name = "optThree"
        Me.optThree.TabIndex = 1
        Me.optThree.Text = "Three Teams"
        '
        'optTwo
        '
        Me.optTwo.Checked = True
        Me.optTwo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTwo.Location = New System.Drawing.Point(61, 37)
        Me.optTwo.Name = "optTwo"
        Me.optTwo.TabIndex = 0
        Me.optTwo.TabStop = True
        Me.optTwo.Text = "Two Teams"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblSelection)
        Me.Panel1.Controls.Add(Me.cboSubject)
        Me.Panel1.Location = New System.Drawing.Point(56, 238)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 64)
        Me.Panel1.TabIndex = 1
        '
        'lblSelection
        '
        Me.lblSelection.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelection.Location = New System.Drawing.Point(24, 24)
        Me.lblSelection.Name = "lblSelection"
        Me.lblSelection.Size = New System.Drawing.Size(160, 16)
        Me.lblSelection.TabIndex = 1
        Me.lblSelection.Text = "Select Topic Material:"
        '
        'cboSubject
        '
        Me.cboSubject.Location = New System.Drawing.Point(191, 24)
        Me.cboSubject.Name = "cboSubject"
        Me.cboSubject.Size = New System.Drawing.Size(257, 21)
        Me.cboSubject.TabIndex = 0
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuRtnChamp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuContinue, Me.mnuLine01, Me.mnuCancel, Me.mnuLine02, Me.mnuClose})
        Me.mnuFile.Text = "&File"
        '
        'mnuContinue
        '
        Me.mnuContinue.Index = 0
        Me.mnuContinue.Text = "Continue"
        '
        'mnuLine01
        '
        Me.mnuLine01.Index = 1
        Me.mnuLine01.Text = "-"
        '
        'mnuCancel
        '
        Me.mnuCancel.Index = 2
        Me.mnuCancel.Text = "Cancel"
        '
        'mnuLine02
        '
        Me.mnuLine02.Index = 3
        Me.mnuLine02.Text = "-"
        '
        'mnuClose
        '
        Me.mnuClose.Index = 4
        Me.mnuClose.Text = "Close"
        '
        'mnuRtnChamp
        '
        Me.mnuRtnChamp.Index = 1
        Me.mnuRtnChamp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRtn01, Me.mnuRtn02, Me.mnuRtn03, Me.mnuRtn04, Me.mnuRTNline, Me.mnuRtnReset})
        Me.mnuRtnChamp.Text = "Returning Champion"
        '
        'mnuRtn01
        '
        Me.mnuRtn01.Index = 0
        Me.mnuRtn01.Text = "Team 01"
        '
        'mnuRtn02
        '
        Me.mnuRtn02.Index = 1
        Me.mnuRtn02.Text = "Team 02"
        '
        'mnuRtn03
        '
        Me.mnuRtn03.Index = 2
        Me.mnuRtn03.Text = "Team 03"
        '
        'mnuRtn04
        '
        Me.mnuRtn04.Index = 3
        Me.mnuRtn04.Text = "Team 04"
        '
        'mnuRTNline
        '
        Me.mnuRTNline.Index = 4
        Me.mnuRTNline.Text = "-"
        '
        'mnuRtnReset
        '
        Me.mnuRtnReset.Index = 5
        Me.mnuRtnReset.Text = "Reset"
        '
        'cmdContinue
        '
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.Location = New System.Drawing.Point(152, 320)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(112, 24)
        Me.cmdContinue.TabIndex = 2
        Me.cmdContinue.Text = "Continue"
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(328, 320)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 24)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        '
        'JeopardyOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 377)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.grpTeamSel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "JeopardyOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jeopardy Tutorial Setup"
        Me.grpTeamSel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
