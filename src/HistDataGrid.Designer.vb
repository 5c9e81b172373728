Partial Class HistDataGrid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents mnuFileLine01 As System.Windows.Forms.MenuItem
    Friend WithEvents objMatch As System.Windows.Forms.DataGrid
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewSwitch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(HistDataGrid))
        Me.objMatch = New System.Windows.Forms.DataGrid()
        Me.mnuMain = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuSave = New System.Windows.Forms.MenuItem()
        Me.mnuFileLine01 = New System.Windows.Forms.MenuItem()
        Me.mnuClose = New System.Windows.Forms.MenuItem()
        Me.mnuEdit = New System.Windows.Forms.MenuItem()
        Me.mnuView = New System.Windows.Forms.MenuItem()
        Me.mnuViewSwitch = New System.Windows.Forms.MenuItem()
        CType(Me.objMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objMatch
        '
        Me.objMatch.DataMember = ""
        Me.objMatch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objMatch.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.objMatch.Location = New System.Drawing.Point(0, 0)
        Me.objMatch.Name = "objMatch"
        Me.objMatch.Size = New System.Drawing.Size(872, 740)
        Me.objMatch.TabIndex = 0
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSave, Me.mnuFileLine01, Me.mnuClose})
        Me.mnuFile.Text = "&File"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 0
        Me.mnuSave.Text = "&Save"
        '
        'mnuFileLine01
        '
        Me.mnuFileLine01.Index = 1
        Me.mnuFileLine01.Text = "-"
        '
        'mnuClose
        '
        Me.mnuClose.Index = 2
        Me.mnuClose.Text = "Close"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 1
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuView
        '
        Me.mnuView.Index = 2
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewSwitch})
        Me.mnuView.Text = "&View"
        '
        'mnuViewSwitch
        '
        Me.mnuViewSwitch.Index = 0
        Me.mnuViewSwitch.Text = "View Player"
        '
        'HistDataGrid
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(872, 740)
        Me.Controls.Add(Me.objMatch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mnuMain
        Me.Name = "HistDataGrid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HistDataGrid"
        CType(Me.objMatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
