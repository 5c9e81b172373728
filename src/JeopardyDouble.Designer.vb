Partial Public Class JeopardyDouble
	Inherits System.Windows.Forms.Form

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
    Friend WithEvents oleDouble As System.Windows.Forms.PictureBox
    Friend WithEvents optTeam01 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam02 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam03 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam04 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDollarAmount As System.Windows.Forms.Panel
    Friend WithEvents lblDollarAmount As System.Windows.Forms.Label
    Friend WithEvents curDollarAmount As System.Windows.Forms.TextBox
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents grpTeamSelect As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyDouble))
        Me.oleDouble = New System.Windows.Forms.PictureBox
        Me.grpTeamSelect = New System.Windows.Forms.GroupBox
        Me.optTeam04 = New System.Windows.Forms.RadioButton
        Me.optTeam03 = New System.Windows.Forms.RadioButton
        Me.optTeam02 = New System.Windows.Forms.RadioButton
        Me.optTeam01 = New System.Windows.Forms.RadioButton
        Me.pnlDollarAmount = New System.Windows.Forms.Panel
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.curDollarAmount = New System.Windows.Forms.TextBox
        Me.lblDollarAmount = New System.Windows.Forms.Label
        Me.grpTeamSelect.SuspendLayout()
        Me.pnlDollarAmount.SuspendLayout()
        Me.SuspendLayout()
        '
        'oleDouble
        '
        Me.oleDouble.Image = CType(resources.GetObject("oleDouble.Image"), System.Drawing.Image)
        Me.oleDouble.Location = New System.Drawing.Point(104, 8)
        Me.oleDouble.Name = "oleDouble"
        Me.oleDouble.Size = New System.Drawing.Size(344, 104)
        Me.oleDouble.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleDouble.TabIndex = 0
        Me.oleDouble.TabStop = False
        '
        'grpTeamSelect
        '
        Me.grpTeamSelect.Controls.Add(Me.optTeam04)
        Me.grpTeamSelect.Controls.Add(Me.optTeam03)
        Me.grpTeamSelect.Controls.Add(Me.optTeam02)
        Me.grpTeamSelect.Controls.Add(Me.optTeam01)
        Me.grpTeamSelect.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTeamSelect.ForeColor = System.Drawing.Color.Lime
        Me.grpTeamSelect.Location = New System.Drawing.Point(40, 128)
        Me.grpTeamSelect.Name = "grpTeamSelect"
        Me.grpTeamSelect.Size = New System.Drawing.Size(160, 152)
        Me.grpTeamSelect.TabIndex = 1
        Me.grpTeamSelect.TabStop = False
        Me.grpTeamSelect.Text = "Team Recipient"
        '
        'optTeam04
        '
        Me.optTeam04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTeam04.ForeColor = System.Drawing.Color.Yellow
        Me.optTeam04.Location = New System.Drawing.Point(24, 104)
        Me.optTeam04.Name = "optTeam04"
        Me.optTeam04.Size = New System.Drawing.Size(120, 24)
        Me.optTeam04.TabIndex = 3
        Me.optTeam04.Text = "Team 04"
        Me.optTeam04.Visible = False
        '
        'optTeam03
        '
        Me.optTeam03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTeam03.ForeColor = System.Drawing.Color.Yellow
        Me.optTeam03.Location = New System.Drawing.Point(24, 80)
        Me.optTeam03.Name = "optTeam03"
        Me.optTeam03.Size = New System.Drawing.Size(120, 24)
        Me.optTeam03.TabIndex = 2
        Me.optTeam03.Text = "Team 03"
        Me.optTeam03.Visible = False
        '
        'optTeam02
        '
        Me.optTeam02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTeam02.ForeColor = System.Drawing.Color.Yellow
        Me.optTeam02.Location = New System.Drawing.Point(24, 55)
        Me.optTeam02.Name = "optTeam02"
        Me.optTeam02.Size = New System.Drawing.Size(120, 24)
        Me.optTeam02.TabIndex = 1
        Me.optTeam02.Text = "Team 02"
        '
        'optTeam01
        '
        Me.optTeam01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTeam01.ForeColor = System.Drawing.Color.Yellow
        Me.optTeam01.Location = New System.Drawing.Point(24, 28)
        Me.optTeam01.Name = "optTeam01"
        Me.optTeam01.Size = New System.Drawing.Size(120, 24)
        Me.optTeam01.TabIndex = 0
        Me.optTeam01.Text = "Team 01"
        '
        'pnlDollarAmount
        '
        Me.pnlDollarAmount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDollarAmount.Controls.Add(Me.cmdContinue)
        Me.pnlDollarAmount.Controls.Add(Me.curDollarAmount)
        Me.pnlDollarAmount.Controls.Add(Me.lblDollarAmount)
        Me.pnlDollarAmount.Location = New System.Drawing.Point(216, 135)
        Me.pnlDollarAmount.Name = "pnlDollarAmount"
        Me.pnlDollarAmount.Size = New System.Drawing.Size(272, 145)
        Me.pnlDollarAmount.TabIndex = 2
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.Location = New System.Drawing.Point(84, 100)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(96, 23)
        Me.cmdContinue.TabIndex = 2
        Me.cmdContinue.Text = "Continue"
        '
        'curDollarAmount
        '
        Me.curDollarAmount.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDollarAmount.Location = New System.Drawing.Point(92, 50)
        Me.curDollarAmount.Name = "curDollarAmount"
        Me.curDollarAmount.Size = New System.Drawing.Size(78, 26)
        Me.curDollarAmount.TabIndex = 1
        Me.curDollarAmount.Text = "0"
        Me.curDollarAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDollarAmount
        '
        Me.lblDollarAmount.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDollarAmount.ForeColor = System.Drawing.Color.Lime
        Me.lblDollarAmount.Location = New System.Drawing.Point(8, 8)
        Me.lblDollarAmount.Name = "lblDollarAmount"
        Me.lblDollarAmount.Size = New System.Drawing.Size(248, 40)
        Me.lblDollarAmount.TabIndex = 0
        Me.lblDollarAmount.Text = "Enter the Dollar amount"
        '
        'JeopardyDouble
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(552, 318)
        Me.Controls.Add(Me.pnlDollarAmount)
        Me.Controls.Add(Me.grpTeamSelect)
        Me.Controls.Add(Me.oleDouble)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JeopardyDouble"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Double!"
        Me.grpTeamSelect.ResumeLayout(False)
        Me.pnlDollarAmount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
