''' <summary>
''' The main menu the program starts on. Each button opens one of the program's parts and closes
''' the menu, since each part opens a new menu when it closes.
''' </summary>
Public Class JeopardyMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach each Click handler once
    ''' InitializeComponent assigns the button.
    ''' </summary>
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdHistory As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdHistory = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdPlay
        '
        Me.cmdPlay.Location = New System.Drawing.Point(40, 24)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(200, 32)
        Me.cmdPlay.TabIndex = 0
        Me.cmdPlay.Text = "Play a Game"
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(40, 68)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(200, 32)
        Me.cmdEdit.TabIndex = 1
        Me.cmdEdit.Text = "Edit Questions"
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(40, 112)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(200, 32)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "Print Answer Sheet"
        '
        'cmdHistory
        '
        Me.cmdHistory.Location = New System.Drawing.Point(40, 156)
        Me.cmdHistory.Name = "cmdHistory"
        Me.cmdHistory.Size = New System.Drawing.Size(200, 32)
        Me.cmdHistory.TabIndex = 3
        Me.cmdHistory.Text = "History"
        '
        'JeopardyMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 212)
        Me.Controls.Add(Me.cmdPlay)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHistory)
        Me.Name = "JeopardyMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JeopardyTut"
        Me.ResumeLayout(False)

    End Sub

    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        Open_Form(New JeopardyOptions)
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Open_Form(New JeopardyEdit)
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Open_Form(New JeopardyPrint)
    End Sub

    Private Sub cmdHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistory.Click
        Open_Form(New HistDataGrid)
    End Sub

    ''' <summary>
    ''' Shows the given form before closing this menu, so the chosen part is already open when the
    ''' menu goes. Each click passes a newly built form, never a reused one.
    ''' </summary>
    Private Sub Open_Form(ByVal frm As System.Windows.Forms.Form)
        frm.Show()
        Me.Close()
    End Sub
End Class
