''' <summary>
''' The About box of the editor's Help menu: the program's name and version.
''' </summary>
Public Class AboutJeopardy
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Filled once in InitializeComponent with the program name and the application's version.
    ''' </summary>
    Friend WithEvents lblAbout As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAbout = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblAbout
        '
        Me.lblAbout.Location = New System.Drawing.Point(16, 16)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(248, 48)
        Me.lblAbout.TabIndex = 0
        Me.lblAbout.Text = "JeopardyTut " & My.Application.Info.Version.ToString()
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(100, 76)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(76, 24)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        '
        'AboutJeopardy
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 116)
        Me.Controls.Add(Me.lblAbout)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "AboutJeopardy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About JeopardyTut"
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Enter also triggers this, since cmdOK is the form's AcceptButton.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
