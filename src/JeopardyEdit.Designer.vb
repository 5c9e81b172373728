Partial Class JeopardyEdit
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents tabJeopardy As System.Windows.Forms.TabControl
    Friend WithEvents tabCat01 As System.Windows.Forms.TabPage
    Friend WithEvents tabCat03 As System.Windows.Forms.TabPage
    Friend WithEvents tabCat04 As System.Windows.Forms.TabPage
    Friend WithEvents tabCat05 As System.Windows.Forms.TabPage
    Friend WithEvents tabCat06 As System.Windows.Forms.TabPage
    Friend WithEvents tabFinalJeop As System.Windows.Forms.TabPage
    Friend WithEvents txtTitleCat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCat01 As System.Windows.Forms.Label
    Friend WithEvents txtTitleCat02 As System.Windows.Forms.TextBox
    Friend WithEvents txtTitleCat03 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCat03 As System.Windows.Forms.Label
    Friend WithEvents txtTitleCat04 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCat04 As System.Windows.Forms.Label
    Friend WithEvents txtTitleCat05 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCat05 As System.Windows.Forms.Label
    Friend WithEvents txtTitleCat06 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCat06 As System.Windows.Forms.Label
    Friend WithEvents txtTitleCat07 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCat07 As System.Windows.Forms.Label
    Friend WithEvents tabCat02 As System.Windows.Forms.TabPage
    Friend WithEvents lblTitleCat02 As System.Windows.Forms.Label
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileLine02 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileLine03 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUndo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditLine01 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCut As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPaste As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInstructions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIndex As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileLine01 As System.Windows.Forms.MenuItem
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkC1Dbl1 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA01Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA01Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ01Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA01Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ01Cat01 As System.Windows.Forms.Label
    Friend WithEvents dec01Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents chkC1Dbl2 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA02Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ02Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA02Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ02Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA02Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ02Cat01 As System.Windows.Forms.Label
    Friend WithEvents dec02Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents chkC1Dbl3 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA03Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ03Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA03Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ03Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA03Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ03Cat01 As System.Windows.Forms.Label
    Friend WithEvents dec03Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents chkC1Dbl4 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA04Cat01 As System.Windows.Forms.PictureBox
End Class
