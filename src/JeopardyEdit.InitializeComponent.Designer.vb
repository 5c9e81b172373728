Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Web.Services
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Runtime.Serialization.Formatters.Binary
Imports ADODB
Partial Public Class JeopardyEdit
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyEdit))
        Me.tabJeopardy = New System.Windows.Forms.TabControl
        Me.tabCat01 = New System.Windows.Forms.TabPage
        Me.cmdPicA5C1 = New System.Windows.Forms.Button
        Me.cmdPicQ5C1 = New System.Windows.Forms.Button
        Me.cmdPicA4C1 = New System.Windows.Forms.Button
        Me.cmdPicQ4C1 = New System.Windows.Forms.Button
        Me.cmdPicA3C1 = New System.Windows.Forms.Button
        Me.cmdPicQ3C1 = New System.Windows.Forms.Button
        Me.cmdPicA2C1 = New System.Windows.Forms.Button
        Me.cmdPicQ2C1 = New System.Windows.Forms.Button
        Me.cmdPicA1C1 = New System.Windows.Forms.Button
        Me.cmdPicQ1C1 = New System.Windows.Forms.Button
        Me.chkC1Dbl5 = New System.Windows.Forms.CheckBox
        Me.oleA05Cat01 = New System.Windows.Forms.PictureBox
        Me.mnuPicture = New System.Windows.Forms.ContextMenu
        Me.mnuInsertPic = New System.Windows.Forms.MenuItem
        Me.mnuPicLine01 = New System.Windows.Forms.MenuItem
        Me.mnuPicCopy = New System.Windows.Forms.MenuItem
        Me.mnuPicDelete = New System.Windows.Forms.MenuItem
        Me.oleQ05Cat01 = New System.Windows.Forms.PictureBox
        Me.txtA05Cat01 = New System.Windows.Forms.TextBox
        Me.txtQ05Cat01 = New System.Windows.Forms.TextBox
        Me.lblA05Cat01 = New System.Windows.Forms.Label
        Me.lblQ05Cat01 = New System.Windows.Forms.Label
        Me.dec05Cat01 = New System.Windows.Forms.TextBox
        Me.chkC1Dbl4 = New System.Windows.Forms.CheckBox
        Me.oleA04Cat01 = New System.Windows.Forms.PictureBox
        Me.oleQ04Cat01 = New System.Windows.Forms.PictureBox
        Me.txtA04Cat01 = New System.Windows.Forms.TextBox
        Me.txtQ04Cat01 = New System.Windows.Forms.TextBox
        Me.lblA04Cat01 = New System.Windows.Forms.Label
        Me.lblQ04Cat01 = New System.Windows.Forms.Label
        Me.dec04Cat01 = New System.Windows.Forms.TextBox
        Me.chkC1Dbl3 = New System.Windows.Forms.CheckBox
        Me.oleA03Cat01 = New System.Windows.Forms.PictureBox
        Me.oleQ03Cat01 = New System.Windows.Forms.PictureBox
        Me.txtA03Cat01 = New System.Windows.Forms.TextBox
        Me.txtQ03Cat01 = New System.Windows.Forms.TextBox
        Me.lblA03Cat01 = New System.Windows.Forms.Label
        Me.lblQ03Cat01 = New System.Windows.Forms.Label
        Me.dec03Cat01 = New System.Windows.Forms.TextBox
        Me.chkC1Dbl2 = New System.Windows.Forms.CheckBox
        Me.oleA02Cat01 = New System.Windows.Forms.PictureBox
        Me.oleQ02Cat01 = New System.Windows.Forms.PictureBox
        Me.txtA02Cat01 = New System.Windows.Forms.TextBox
        Me.txtQ02Cat01 = New System.Windows.Forms.TextBox
        Me.lblA02Cat01 = New System.Windows.Forms.Label
        Me.lblQ02Cat01 = New System.Windows.Forms.Label
        Me.dec02Cat01 = New System.Windows.Forms.TextBox
        Me.chkC1Dbl1 = New System.Windows.Forms.CheckBox
        Me.oleA01Cat01 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat01 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat01 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat01 = New System.Windows.Forms.TextBox
        Me.lblA01Cat01 = New System.Windows.Forms.Label
        Me.lblQ01Cat01 = New System.Windows.Forms.Label
        Me.dec01Cat01 = New System.Windows.Forms.TextBox
        Me.txtTitleCat01 = New System.Windows.Forms.TextBox
        Me.lblTitleCat01 = New System.Windows.Forms.Label
        Me.tabCat02 = New System.Windows.Forms.TabPage
        Me.cmdPicA5C2 = New System.Windows.Forms.Button
        Me.cmdPicQ5C2 = New System.Windows.Forms.Button
        Me.cmdPicA4C2 = New System.Windows.Forms.Button
        Me.cmdPicQ4C2 = New System.Windows.Forms.Button
        Me.cmdPicA3C2 = New System.Windows.Forms.Button
        Me.cmdPicQ3C2 = New System.Windows.Forms.Button
        Me.cmdPicA2C2 = New System.Windows.Forms.Button
        Me.cmdPicQ2C2 = New System.Windows.Forms.Button
        Me.cmdPicA1C2 = New System.Windows.Forms.Button
        Me.cmdPicQ1C2 = New System.Windows.Forms.Button
        Me.chkC2Dbl5 = New System.Windows.Forms.CheckBox
        Me.oleA05Cat02 = New System.Windows.Forms.PictureBox
        Me.oleQ05Cat02 = New System.Windows.Forms.PictureBox
        Me.txtA05Cat02 = New System.Windows.Forms.TextBox
        Me.txtQ05Cat02 = New System.Windows.Forms.TextBox
        Me.lblA05Cat02 = New System.Windows.Forms.Label
        Me.lblQ05Cat02 = New System.Windows.Forms.Label
        Me.dec05Cat02 = New System.Windows.Forms.TextBox
        Me.chkC2Dbl4 = New System.Windows.Forms.CheckBox
        Me.oleA04Cat02 = New System.Windows.Forms.PictureBox
        Me.oleQ04Cat02 = New System.Windows.Forms.PictureBox
        Me.txtA04Cat02 = New System.Windows.Forms.TextBox
        Me.txtQ04Cat02 = New System.Windows.Forms.TextBox
        Me.lblA04Cat02 = New System.Windows.Forms.Label
        Me.lblQ04Cat02 = New System.Windows.Forms.Label
        Me.dec04Cat02 = New System.Windows.Forms.TextBox
        Me.chkC2Dbl3 = New System.Windows.Forms.CheckBox
        Me.oleA03Cat02 = New System.Windows.Forms.PictureBox
        Me.oleQ03Cat02 = New System.Windows.Forms.PictureBox
        Me.txtA03Cat02 = New System.Windows.Forms.TextBox
        Me.txtQ03Cat02 = New System.Windows.Forms.TextBox
        Me.lblA03Cat02 = New System.Windows.Forms.Label
        Me.lblQ03Cat02 = New System.Windows.Forms.Label
        Me.dec03Cat02 = New System.Windows.Forms.TextBox
        Me.chkC2Dbl2 = New System.Windows.Forms.CheckBox
        Me.oleA02Cat02 = New System.Windows.Forms.PictureBox
        Me.oleQ02Cat02 = New System.Windows.Forms.PictureBox
        Me.txtA02Cat02 = New System.Windows.Forms.TextBox
        Me.txtQ02Cat02 = New System.Windows.Forms.TextBox
        Me.lblA02Cat02 = New System.Windows.Forms.Label
        Me.lblQ02Cat02 = New System.Windows.Forms.Label
        Me.dec02Cat02 = New System.Windows.Forms.TextBox
        Me.chkC2Dbl1 = New System.Windows.Forms.CheckBox
        Me.oleA01Cat02 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat02 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat02 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat02 = New System.Windows.Forms.TextBox
        Me.lblA01Cat02 = New System.Windows.Forms.Label
        Me.lblQ01Cat02 = New System.Windows.Forms.Label
        Me.dec01Cat02 = New System.Windows.Forms.TextBox
        Me.txtTitleCat02 = New System.Windows.Forms.TextBox
        Me.lblTitleCat02 = New System.Windows.Forms.Label
        Me.tabCat03 = New System.Windows.Forms.TabPage
        Me.cmdPicA5C3 = New System.Windows.Forms.Button
        Me.cmdPicQ5C3 = New System.Windows.Forms.Button
        Me.cmdPicA4C3 = New System.Windows.Forms.Button
        Me.cmdPicQ4C3 = New System.Windows.Forms.Button
        Me.cmdPicA3C3 = New System.Windows.Forms.Button
        Me.cmdPicQ3C3 = New System.Windows.Forms.Button
        Me.cmdPicA2C3 = New System.Windows.Forms.Button
        Me.cmdPicQ2C3 = New System.Windows.Forms.Button
        Me.cmdPicA1C3 = New System.Windows.Forms.Button
        Me.cmdPicQ1C3 = New System.Windows.Forms.Button
        Me.chkC3Dbl5 = New System.Windows.Forms.CheckBox
        Me.oleA05Cat03 = New System.Windows.Forms.PictureBox
        Me.oleQ05Cat03 = New System.Windows.Forms.PictureBox
        Me.txtA05Cat03 = New System.Windows.Forms.TextBox
        Me.txtQ05Cat03 = New System.Windows.Forms.TextBox
        Me.lblA05Cat03 = New System.Windows.Forms.Label
        Me.lblQ05Cat03 = New System.Windows.Forms.Label
        Me.dec05Cat03 = New System.Windows.Forms.TextBox
        Me.chkC3Dbl4 = New System.Windows.Forms.CheckBox
        Me.oleA04Cat03 = New System.Windows.Forms.PictureBox
        Me.oleQ04Cat03 = New System.Windows.Forms.PictureBox
        Me.txtA04Cat03 = New System.Windows.Forms.TextBox
        Me.txtQ04Cat03 = New System.Windows.Forms.TextBox
        Me.lblA04Cat03 = New System.Windows.Forms.Label
        Me.lblQ04Cat03 = New System.Windows.Forms.Label
        Me.dec04Cat03 = New System.Windows.Forms.TextBox
        Me.chkC3Dbl3 = New System.Windows.Forms.CheckBox
        Me.oleA03Cat03 = New System.Windows.Forms.PictureBox
        Me.oleQ03Cat03 = New System.Windows.Forms.PictureBox
        Me.txtA03Cat03 = New System.Windows.Forms.TextBox
        Me.txtQ03Cat03 = New System.Windows.Forms.TextBox
        Me.lblA03Cat03 = New System.Windows.Forms.Label
        Me.lblQ03Cat03 = New System.Windows.Forms.Label
        Me.dec03Cat03 = New System.Windows.Forms.TextBox
        Me.chkC3Dbl2 = New System.Windows.Forms.CheckBox
        Me.oleA02Cat03 = New System.Windows.Forms.PictureBox
        Me.oleQ02Cat03 = New System.Windows.Forms.PictureBox
        Me.txtA02Cat03 = New System.Windows.Forms.TextBox
        Me.txtQ02Cat03 = New System.Windows.Forms.TextBox
        Me.lblA02Cat03 = New System.Windows.Forms.Label
        Me.lblQ02Cat03 = New System.Windows.Forms.Label
        Me.dec02Cat03 = New System.Windows.Forms.TextBox
        Me.chkC3Dbl1 = New System.Windows.Forms.CheckBox
        Me.oleA01Cat03 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat03 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat03 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat03 = New System.Windows.Forms.TextBox
        Me.lblA01Cat03 = New System.Windows.Forms.Label
        Me.lblQ01Cat03 = New System.Windows.Forms.Label
        Me.dec01Cat03 = New System.Windows.Forms.TextBox
        Me.txtTitleCat03 = New System.Windows.Forms.TextBox
        Me.lblTitleCat03 = New System.Windows.Forms.Label
        Me.tabCat04 = New System.Windows.Forms.TabPage
        Me.cmdPicA5C4 = New System.Windows.Forms.Button
        Me.cmdPicQ5C4 = New System.Windows.Forms.Button
        Me.cmdPicA4C4 = New System.Windows.Forms.Button
        Me.cmdPicQ4C4 = New System.Windows.Forms.Button
        Me.cmdPicA3C4 = New System.Windows.Forms.Button
        Me.cmdPicQ3C4 = New System.Windows.Forms.Button
        Me.cmdPicA2C4 = New System.Windows.Forms.Button
        Me.cmdPicQ2C4 = New System.Windows.Forms.Button
        Me.cmdPicA1C4 = New System.Windows.Forms.Button
        Me.cmdPicQ1C4 = New System.Windows.Forms.Button
        Me.chkC4Dbl5 = New System.Windows.Forms.CheckBox
        Me.oleA05Cat04 = New System.Windows.Forms.PictureBox
        Me.oleQ05Cat04 = New System.Windows.Forms.PictureBox
        Me.txtA05Cat04 = New System.Windows.Forms.TextBox
        Me.txtQ05Cat04 = New System.Windows.Forms.TextBox
        Me.lblA05Cat04 = New System.Windows.Forms.Label
        Me.lblQ05Cat04 = New System.Windows.Forms.Label
        Me.dec05Cat04 = New System.Windows.Forms.TextBox
        Me.chkC4Dbl4 = New System.Windows.Forms.CheckBox
        Me.oleA04Cat04 = New System.Windows.Forms.PictureBox
        Me.oleQ04Cat04 = New System.Windows.Forms.PictureBox
        Me.txtA04Cat04 = New System.Windows.Forms.TextBox
        Me.txtQ04Cat04 = New System.Windows.Forms.TextBox
        Me.lblA04Cat04 = New System.Windows.Forms.Label
        Me.lblQ04Cat04 = New System.Windows.Forms.Label
        Me.dec04Cat04 = New System.Windows.Forms.TextBox
        Me.chkC4Dbl3 = New System.Windows.Forms.CheckBox
        Me.oleA03Cat04 = New System.Windows.Forms.PictureBox
        Me.oleQ03Cat04 = New System.Windows.Forms.PictureBox
        Me.txtA03Cat04 = New System.Windows.Forms.TextBox
        Me.txtQ03Cat04 = New System.Windows.Forms.TextBox
        Me.lblA03Cat04 = New System.Windows.Forms.Label
        Me.lblQ03Cat04 = New System.Windows.Forms.Label
        Me.dec03Cat04 = New System.Windows.Forms.TextBox
        Me.chkC4Dbl2 = New System.Windows.Forms.CheckBox
        Me.oleA02Cat04 = New System.Windows.Forms.PictureBox
        Me.oleQ02Cat04 = New System.Windows.Forms.PictureBox
        Me.txtA02Cat04 = New System.Windows.Forms.TextBox
        Me.txtQ02Cat04 = New System.Windows.Forms.TextBox
        Me.lblA02Cat04 = New System.Windows.Forms.Label
        Me.lblQ02Cat04 = New System.Windows.Forms.Label
        Me.dec02Cat04 = New System.Windows.Forms.TextBox
        Me.chkC4Dbl1 = New System.Windows.Forms.CheckBox
        Me.oleA01Cat04 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat04 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat04 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat04 = New System.Windows.Forms.TextBox
        Me.lblA01Cat04 = New System.Windows.Forms.Label
        Me.lblQ01Cat04 = New System.Windows.Forms.Label
        Me.dec01Cat04 = New System.Windows.Forms.TextBox
        Me.txtTitleCat04 = New System.Windows.Forms.TextBox
        Me.lblTitleCat04 = New System.Windows.Forms.Label
        Me.tabCat05 = New System.Windows.Forms.TabPage
        Me.cmdPicA5C5 = New System.Windows.Forms.Button
        Me.cmdPicQ5C5 = New System.Windows.Forms.Button
        Me.cmdPicA4C5 = New System.Windows.Forms.Button
        Me.cmdPicQ4C5 = New System.Windows.Forms.Button
        Me.cmdPicA3C5 = New System.Windows.Forms.Button
        Me.cmdPicQ3C5 = New System.Windows.Forms.Button
        Me.cmdPicA2C5 = New System.Windows.Forms.Button
        Me.cmdPicQ2C5 = New System.Windows.Forms.Button
        Me.cmdPicA1C5 = New System.Windows.Forms.Button
        Me.cmdPicQ1C5 = New System.Windows.Forms.Button
        Me.chkC5Dbl5 = New System.Windows.Forms.CheckBox
        Me.oleA05Cat05 = New System.Windows.Forms.PictureBox
        Me.oleQ05Cat05 = New System.Windows.Forms.PictureBox
        Me.txtA05Cat05 = New System.Windows.Forms.TextBox
        Me.txtQ05Cat05 = New System.Windows.Forms.TextBox
        Me.lblA05Cat05 = New System.Windows.Forms.Label
        Me.lblQ05Cat05 = New System.Windows.Forms.Label
        Me.dec05Cat05 = New System.Windows.Forms.TextBox
        Me.chkC5Dbl4 = New System.Windows.Forms.CheckBox
        Me.oleA04Cat05 = New System.Windows.Forms.PictureBox
        Me.oleQ04Cat05 = New System.Windows.Forms.PictureBox
        Me.txtA04Cat05 = New System.Windows.Forms.TextBox
        Me.txtQ04Cat05 = New System.Windows.Forms.TextBox
        Me.lblA04Cat05 = New System.Windows.Forms.Label
        Me.lblQ04Cat05 = New System.Windows.Forms.Label
        Me.dec04Cat05 = New System.Windows.Forms.TextBox
        Me.chkC5Dbl3 = New System.Windows.Forms.CheckBox
        Me.oleA03Cat05 = New System.Windows.Forms.PictureBox
        Me.oleQ03Cat05 = New System.Windows.Forms.PictureBox
        Me.txtA03Cat05 = New System.Windows.Forms.TextBox
        Me.txtQ03Cat05 = New System.Windows.Forms.TextBox
        Me.lblA03Cat05 = New System.Windows.Forms.Label
        Me.lblQ03Cat05 = New System.Windows.Forms.Label
        Me.dec03Cat05 = New System.Windows.Forms.TextBox
        Me.chkC5Dbl2 = New System.Windows.Forms.CheckBox
        Me.oleA02Cat05 = New System.Windows.Forms.PictureBox
        Me.oleQ02Cat05 = New System.Windows.Forms.PictureBox
        Me.txtA02Cat05 = New System.Windows.Forms.TextBox
        Me.txtQ02Cat05 = New System.Windows.Forms.TextBox
        Me.lblA02Cat05 = New System.Windows.Forms.Label
        Me.lblQ02Cat05 = New System.Windows.Forms.Label
        Me.dec02Cat05 = New System.Windows.Forms.TextBox
        Me.chkC5Dbl1 = New System.Windows.Forms.CheckBox
        Me.oleA01Cat05 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat05 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat05 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat05 = New System.Windows.Forms.TextBox
        Me.lblA01Cat05 = New System.Windows.Forms.Label
        Me.lblQ01Cat05 = New System.Windows.Forms.Label
        Me.dec01Cat05 = New System.Windows.Forms.TextBox
        Me.txtTitleCat05 = New System.Windows.Forms.TextBox
        Me.lblTitleCat05 = New System.Windows.Forms.Label
        Me.tabCat06 = New System.Windows.Forms.TabPage
        Me.cmdPicA5C6 = New System.Windows.Forms.Button
        Me.cmdPicQ5C6 = New System.Windows.Forms.Button
        Me.cmdPicA4C6 = New System.Windows.Forms.Button
        Me.cmdPicQ4C6 = New System.Windows.Forms.Button
        Me.cmdPicA3C6 = New System.Windows.Forms.Button
        Me.cmdPicQ3C6 = New System.Windows.Forms.Button
        Me.cmdPicA2C6 = New System.Windows.Forms.Button
        Me.cmdPicQ2C6 = New System.Windows.Forms.Button
        Me.cmdPicA1C6 = New System.Windows.Forms.Button
        Me.cmdPicQ1C6 = New System.Windows.Forms.Button
        Me.chkC6Dbl5 = New System.Windows.Forms.CheckBox
        Me.oleA05Cat06 = New System.Windows.Forms.PictureBox
        Me.oleQ05Cat06 = New System.Windows.Forms.PictureBox
        Me.txtA05Cat06 = New System.Windows.Forms.TextBox
        Me.txtQ05Cat06 = New System.Windows.Forms.TextBox
        Me.lblA05Cat06 = New System.Windows.Forms.Label
        Me.lblQ05Cat06 = New System.Windows.Forms.Label
        Me.dec05Cat06 = New System.Windows.Forms.TextBox
        Me.chkC6Dbl4 = New System.Windows.Forms.CheckBox
        Me.oleA04Cat06 = New System.Windows.Forms.PictureBox
        Me.oleQ04Cat06 = New System.Windows.Forms.PictureBox
        Me.txtA04Cat06 = New System.Windows.Forms.TextBox
        Me.txtQ04Cat06 = New System.Windows.Forms.TextBox
        Me.lblA04Cat06 = New System.Windows.Forms.Label
        Me.lblQ04Cat06 = New System.Windows.Forms.Label
        Me.dec04Cat06 = New System.Windows.Forms.TextBox
        Me.chkC6Dbl3 = New System.Windows.Forms.CheckBox
        Me.oleA03Cat06 = New System.Windows.Forms.PictureBox
        Me.oleQ03Cat06 = New System.Windows.Forms.PictureBox
        Me.txtA03Cat06 = New System.Windows.Forms.TextBox
        Me.txtQ03Cat06 = New System.Windows.Forms.TextBox
        Me.lblA03Cat06 = New System.Windows.Forms.Label
        Me.lblQ03Cat06 = New System.Windows.Forms.Label
        Me.dec03Cat06 = New System.Windows.Forms.TextBox
        Me.chkC6Dbl2 = New System.Windows.Forms.CheckBox
        Me.oleA02Cat06 = New System.Windows.Forms.PictureBox
        Me.oleQ02Cat06 = New System.Windows.Forms.PictureBox
        Me.txtA02Cat06 = New System.Windows.Forms.TextBox
        Me.txtQ02Cat06 = New System.Windows.Forms.TextBox
        Me.lblA02Cat06 = New System.Windows.Forms.Label
        Me.lblQ02Cat06 = New System.Windows.Forms.Label
        Me.dec02Cat06 = New System.Windows.Forms.TextBox
        Me.chkC6Dbl1 = New System.Windows.Forms.CheckBox
        Me.oleA01Cat06 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat06 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat06 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat06 = New System.Windows.Forms.TextBox
        Me.lblA01Cat06 = New System.Windows.Forms.Label
        Me.lblQ01Cat06 = New System.Windows.Forms.Label
        Me.dec01Cat06 = New System.Windows.Forms.TextBox
        Me.txtTitleCat06 = New System.Windows.Forms.TextBox
        Me.lblTitleCat06 = New System.Windows.Forms.Label
        Me.tabFinalJeop = New System.Windows.Forms.TabPage
        Me.cmdPicA1C7 = New System.Windows.Forms.Button
        Me.cmdPicQ1C7 = New System.Windows.Forms.Button
        Me.oleA01Cat07 = New System.Windows.Forms.PictureBox
        Me.oleQ01Cat07 = New System.Windows.Forms.PictureBox
        Me.txtA01Cat07 = New System.Windows.Forms.TextBox
        Me.txtQ01Cat07 = New System.Windows.Forms.TextBox
        Me.lblA01Cat07 = New System.Windows.Forms.Label
        Me.lblQ01Cat07 = New System.Windows.Forms.Label
        Me.txtTitleCat07 = New System.Windows.Forms.TextBox
        Me.lblTitleCat07 = New System.Windows.Forms.Label
        Me.mnuMainEdit = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuFileLine01 = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuFileLine02 = New System.Windows.Forms.MenuItem
        Me.mnuPrint = New System.Windows.Forms.MenuItem
        Me.mnuFileLine03 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuUndo = New System.Windows.Forms.MenuItem
        Me.mnuEditLine01 = New System.Windows.Forms.MenuItem
        Me.mnuCut = New System.Windows.Forms.MenuItem
        Me.mnuCopy = New System.Windows.Forms.MenuItem
        Me.mnuPaste = New System.Windows.Forms.MenuItem
        Me.mnuEditLine2 = New System.Windows.Forms.MenuItem
        Me.mnuDeleteRec = New System.Windows.Forms.MenuItem
        Me.mnuView = New System.Windows.Forms.MenuItem
        Me.mnuIndex = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuInstructions = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.lblTwoPart = New System.Windows.Forms.Label
        Me.openFD = New System.Windows.Forms.OpenFileDialog
        Me.lblSubjGroup = New System.Windows.Forms.Label
        Me.cboSubjGroup = New System.Windows.Forms.ComboBox
        Me.txtSubjGroup = New System.Windows.Forms.TextBox
        Me.chkTwoPart = New System.Windows.Forms.CheckBox
        Me.lblPartIdent = New System.Windows.Forms.Label
        Me.cmdViewPart = New System.Windows.Forms.Button
        Me.tabJeopardy.SuspendLayout()
        Me.tabCat01.SuspendLayout()
        Me.tabCat02.SuspendLayout()
        Me.tabCat03.SuspendLayout()
        Me.tabCat04.SuspendLayout()
        Me.tabCat05.SuspendLayout()
        Me.tabCat06.SuspendLayout()
        Me.tabFinalJeop.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabJeopardy
        '
        Me.tabJeopardy.Controls.Add(Me.tabCat01)
        Me.tabJeopardy.Controls.Add(Me.tabCat02)
        Me.tabJeopardy.Controls.Add(Me.tabCat03)
        Me.tabJeopardy.Controls.Add(Me.tabCat04)
        Me.tabJeopardy.Controls.Add(Me.tabCat05)
        Me.tabJeopardy.Controls.Add(Me.tabCat06)
        Me.tabJeopardy.Controls.Add(Me.tabFinalJeop)
        Me.tabJeopardy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabJeopardy.Location = New System.Drawing.Point(24, 52)
        Me.tabJeopardy.Name = "tabJeopardy"
        Me.tabJeopardy.SelectedIndex = 0
        Me.tabJeopardy.Size = New System.Drawing.Size(816, 612)
        Me.tabJeopardy.TabIndex = 0
        '
        'tabCat01
        '
        Me.tabCat01.Controls.Add(Me.cmdPicA5C1)
        Me.tabCat01.Controls.Add(Me.cmdPicQ5C1)
        Me.tabCat01.Controls.Add(Me.cmdPicA4C1)
        Me.tabCat01.Controls.Add(Me.cmdPicQ4C1)
        Me.tabCat01.Controls.Add(Me.cmdPicA3C1)
        Me.tabCat01.Controls.Add(Me.cmdPicQ3C1)
        Me.tabCat01.Controls.Add(Me.cmdPicA2C1)
        Me.tabCat01.Controls.Add(Me.cmdPicQ2C1)
        Me.tabCat01.Controls.Add(Me.cmdPicA1C1)
        Me.tabCat01.Controls.Add(Me.cmdPicQ1C1)
        Me.tabCat01.Controls.Add(Me.chkC1Dbl5)
        Me.tabCat01.Controls.Add(Me.oleA05Cat01)
        Me.tabCat01.Controls.Add(Me.oleQ05Cat01)
        Me.tabCat01.Controls.Add(Me.txtA05Cat01)
        Me.tabCat01.Controls.Add(Me.txtQ05Cat01)
        Me.tabCat01.Controls.Add(Me.lblA05Cat01)
        Me.tabCat01.Controls.Add(Me.lblQ05Cat01)
        Me.tabCat01.Controls.Add(Me.dec05Cat01)
        Me.tabCat01.Controls.Add(Me.chkC1Dbl4)
        Me.tabCat01.Controls.Add(Me.oleA04Cat01)
        Me.tabCat01.Controls.Add(Me.oleQ04Cat01)
        Me.tabCat01.Controls.Add(Me.txtA04Cat01)
        Me.tabCat01.Controls.Add(Me.txtQ04Cat01)
        Me.tabCat01.Controls.Add(Me.lblA04Cat01)
        Me.tabCat01.Controls.Add(Me.lblQ04Cat01)
        Me.tabCat01.Controls.Add(Me.dec04Cat01)
        Me.tabCat01.Controls.Add(Me.chkC1Dbl3)
        Me.tabCat01.Controls.Add(Me.oleA03Cat01)
        Me.tabCat01.Controls.Add(Me.oleQ03Cat01)
        Me.tabCat01.Controls.Add(Me.txtA03Cat01)
        Me.tabCat01.Controls.Add(Me.txtQ03Cat01)
        Me.tabCat01.Controls.Add(Me.lblA03Cat01)
        Me.tabCat01.Controls.Add(Me.lblQ03Cat01)
        Me.tabCat01.Controls.Add(Me.dec03Cat01)
        Me.tabCat01.Controls.Add(Me.chkC1Dbl2)
        Me.tabCat01.Controls.Add(Me.oleA02Cat01)
        Me.tabCat01.Controls.Add(Me.oleQ02Cat01)
        Me.tabCat01.Controls.Add(Me.txtA02Cat01)
        Me.tabCat01.Controls.Add(Me.txtQ02Cat01)
        Me.tabCat01.Controls.Add(Me.lblA02Cat01)
        Me.tabCat01.Controls.Add(Me.lblQ02Cat01)
        Me.tabCat01.Controls.Add(Me.dec02Cat01)
        Me.tabCat01.Controls.Add(Me.chkC1Dbl1)
        Me.tabCat01.Controls.Add(Me.oleA01Cat01)
        Me.tabCat01.Controls.Add(Me.oleQ01Cat01)
        Me.tabCat01.Controls.Add(Me.txtA01Cat01)
        Me.tabCat01.Controls.Add(Me.txtQ01Cat01)
        Me.tabCat01.Controls.Add(Me.lblA01Cat01)
        Me.tabCat01.Controls.Add(Me.lblQ01Cat01)
        Me.tabCat01.Controls.Add(Me.dec01Cat01)
        Me.tabCat01.Controls.Add(Me.txtTitleCat01)
        Me.tabCat01.Controls.Add(Me.lblTitleCat01)
        Me.tabCat01.Location = New System.Drawing.Point(4, 25)
        Me.tabCat01.Name = "tabCat01"
        Me.tabCat01.Size = New System.Drawing.Size(808, 583)
        Me.tabCat01.TabIndex = 0
        Me.tabCat01.Text = "Catagory 01"
        '
        'cmdPicA5C1
        '
        Me.cmdPicA5C1.Image = CType(resources.GetObject("cmdPicA5C1.Image"), System.Drawing.Image)
        Me.cmdPicA5C1.Location = New System.Drawing.Point(724, 512)
        Me.cmdPicA5C1.Name = "cmdPicA5C1"
        Me.cmdPicA5C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA5C1.TabIndex = 57
        '
        'cmdPicQ5C1
        '
        Me.cmdPicQ5C1.Image = CType(resources.GetObject("cmdPicQ5C1.Image"), System.Drawing.Image)
        Me.cmdPicQ5C1.Location = New System.Drawing.Point(724, 464)
        Me.cmdPicQ5C1.Name = "cmdPicQ5C1"
        Me.cmdPicQ5C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ5C1.TabIndex = 56
        '
        'cmdPicA4C1
        '
        Me.cmdPicA4C1.Image = CType(resources.GetObject("cmdPicA4C1.Image"), System.Drawing.Image)
        Me.cmdPicA4C1.Location = New System.Drawing.Point(724, 408)
        Me.cmdPicA4C1.Name = "cmdPicA4C1"
        Me.cmdPicA4C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA4C1.TabIndex = 55
        '
        'cmdPicQ4C1
        '
        Me.cmdPicQ4C1.Image = CType(resources.GetObject("cmdPicQ4C1.Image"), System.Drawing.Image)
        Me.cmdPicQ4C1.Location = New System.Drawing.Point(724, 360)
        Me.cmdPicQ4C1.Name = "cmdPicQ4C1"
        Me.cmdPicQ4C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ4C1.TabIndex = 54
        '
        'cmdPicA3C1
        '
        Me.cmdPicA3C1.Image = CType(resources.GetObject("cmdPicA3C1.Image"), System.Drawing.Image)
        Me.cmdPicA3C1.Location = New System.Drawing.Point(724, 304)
        Me.cmdPicA3C1.Name = "cmdPicA3C1"
        Me.cmdPicA3C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA3C1.TabIndex = 53
        '
        'cmdPicQ3C1
        '
        Me.cmdPicQ3C1.Image = CType(resources.GetObject("cmdPicQ3C1.Image"), System.Drawing.Image)
        Me.cmdPicQ3C1.Location = New System.Drawing.Point(724, 256)
        Me.cmdPicQ3C1.Name = "cmdPicQ3C1"
        Me.cmdPicQ3C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ3C1.TabIndex = 52
        '
        'cmdPicA2C1
        '
        Me.cmdPicA2C1.Image = CType(resources.GetObject("cmdPicA2C1.Image"), System.Drawing.Image)
        Me.cmdPicA2C1.Location = New System.Drawing.Point(724, 200)
        Me.cmdPicA2C1.Name = "cmdPicA2C1"
        Me.cmdPicA2C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA2C1.TabIndex = 51
        '
        'cmdPicQ2C1
        '
        Me.cmdPicQ2C1.Image = CType(resources.GetObject("cmdPicQ2C1.Image"), System.Drawing.Image)
        Me.cmdPicQ2C1.Location = New System.Drawing.Point(724, 152)
        Me.cmdPicQ2C1.Name = "cmdPicQ2C1"
        Me.cmdPicQ2C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ2C1.TabIndex = 50
        '
        'cmdPicA1C1
        '
        Me.cmdPicA1C1.Image = CType(resources.GetObject("cmdPicA1C1.Image"), System.Drawing.Image)
        Me.cmdPicA1C1.Location = New System.Drawing.Point(724, 96)
        Me.cmdPicA1C1.Name = "cmdPicA1C1"
        Me.cmdPicA1C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C1.TabIndex = 49
        '
        'cmdPicQ1C1
        '
        Me.cmdPicQ1C1.Image = CType(resources.GetObject("cmdPicQ1C1.Image"), System.Drawing.Image)
        Me.cmdPicQ1C1.Location = New System.Drawing.Point(724, 48)
        Me.cmdPicQ1C1.Name = "cmdPicQ1C1"
        Me.cmdPicQ1C1.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C1.TabIndex = 48
        '
        'chkC1Dbl5
        '
        Me.chkC1Dbl5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC1Dbl5.Location = New System.Drawing.Point(144, 536)
        Me.chkC1Dbl5.Name = "chkC1Dbl5"
        Me.chkC1Dbl5.Size = New System.Drawing.Size(48, 17)
        Me.chkC1Dbl5.TabIndex = 47
        Me.chkC1Dbl5.TabStop = False
        Me.chkC1Dbl5.Text = "Dbl"
        '
        'oleA05Cat01
        '
        Me.oleA05Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA05Cat01.ContextMenu = Me.mnuPicture
        Me.oleA05Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleA05Cat01.Location = New System.Drawing.Point(752, 512)
        Me.oleA05Cat01.Name = "oleA05Cat01"
        Me.oleA05Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleA05Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA05Cat01.TabIndex = 46
        Me.oleA05Cat01.TabStop = False
        '
        'mnuPicture
        '
        Me.mnuPicture.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInsertPic, Me.mnuPicLine01, Me.mnuPicCopy, Me.mnuPicDelete})
        '
        'mnuInsertPic
        '
        Me.mnuInsertPic.Index = 0
        Me.mnuInsertPic.Text = "Insert Picture"
        '
        'mnuPicLine01
        '
        Me.mnuPicLine01.Index = 1
        Me.mnuPicLine01.Text = "-"
        '
        'mnuPicCopy
        '
        Me.mnuPicCopy.Index = 2
        Me.mnuPicCopy.Text = "Copy"
        '
        'mnuPicDelete
        '
        Me.mnuPicDelete.Index = 3
        Me.mnuPicDelete.Text = "Delete"
        '
        'oleQ05Cat01
        '
        Me.oleQ05Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ05Cat01.ContextMenu = Me.mnuPicture
        Me.oleQ05Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleQ05Cat01.Location = New System.Drawing.Point(752, 464)
        Me.oleQ05Cat01.Name = "oleQ05Cat01"
        Me.oleQ05Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleQ05Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ05Cat01.TabIndex = 45
        Me.oleQ05Cat01.TabStop = False
        '
        'txtA05Cat01
        '
        Me.txtA05Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA05Cat01.Location = New System.Drawing.Point(200, 512)
        Me.txtA05Cat01.Multiline = True
        Me.txtA05Cat01.Name = "txtA05Cat01"
        Me.txtA05Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA05Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtA05Cat01.TabIndex = 10
        Me.txtA05Cat01.Text = ""
        '
        'txtQ05Cat01
        '
        Me.txtQ05Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ05Cat01.Location = New System.Drawing.Point(200, 464)
        Me.txtQ05Cat01.Multiline = True
        Me.txtQ05Cat01.Name = "txtQ05Cat01"
        Me.txtQ05Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ05Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtQ05Cat01.TabIndex = 9
        Me.txtQ05Cat01.Text = ""
        '
        'lblA05Cat01
        '
        Me.lblA05Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA05Cat01.Location = New System.Drawing.Point(160, 512)
        Me.lblA05Cat01.Name = "lblA05Cat01"
        Me.lblA05Cat01.Size = New System.Drawing.Size(41, 16)
        Me.lblA05Cat01.TabIndex = 42
        Me.lblA05Cat01.Text = "Ans:"
        '
        'lblQ05Cat01
        '
        Me.lblQ05Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ05Cat01.Location = New System.Drawing.Point(144, 464)
        Me.lblQ05Cat01.Name = "lblQ05Cat01"
        Me.lblQ05Cat01.Size = New System.Drawing.Size(52, 14)
        Me.lblQ05Cat01.TabIndex = 41
        Me.lblQ05Cat01.Text = "Quest.:"
        '
        'dec05Cat01
        '
        Me.dec05Cat01.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec05Cat01.Location = New System.Drawing.Point(16, 464)
        Me.dec05Cat01.Name = "dec05Cat01"
        Me.dec05Cat01.Size = New System.Drawing.Size(120, 81)
        Me.dec05Cat01.TabIndex = 15
        Me.dec05Cat01.TabStop = False
        Me.dec05Cat01.Text = "500"
        Me.dec05Cat01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC1Dbl4
        '
        Me.chkC1Dbl4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC1Dbl4.Location = New System.Drawing.Point(144, 432)
        Me.chkC1Dbl4.Name = "chkC1Dbl4"
        Me.chkC1Dbl4.Size = New System.Drawing.Size(48, 17)
        Me.chkC1Dbl4.TabIndex = 39
        Me.chkC1Dbl4.TabStop = False
        Me.chkC1Dbl4.Text = "Dbl"
        '
        'oleA04Cat01
        '
        Me.oleA04Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA04Cat01.ContextMenu = Me.mnuPicture
        Me.oleA04Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleA04Cat01.Location = New System.Drawing.Point(752, 408)
        Me.oleA04Cat01.Name = "oleA04Cat01"
        Me.oleA04Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleA04Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA04Cat01.TabIndex = 38
        Me.oleA04Cat01.TabStop = False
        '
        'oleQ04Cat01
        '
        Me.oleQ04Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ04Cat01.ContextMenu = Me.mnuPicture
        Me.oleQ04Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleQ04Cat01.Location = New System.Drawing.Point(752, 360)
        Me.oleQ04Cat01.Name = "oleQ04Cat01"
        Me.oleQ04Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleQ04Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ04Cat01.TabIndex = 37
        Me.oleQ04Cat01.TabStop = False
        '
        'txtA04Cat01
        '
        Me.txtA04Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA04Cat01.Location = New System.Drawing.Point(200, 408)
        Me.txtA04Cat01.Multiline = True
        Me.txtA04Cat01.Name = "txtA04Cat01"
        Me.txtA04Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA04Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtA04Cat01.TabIndex = 8
        Me.txtA04Cat01.Text = ""
        '
        'txtQ04Cat01
        '
        Me.txtQ04Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ04Cat01.Location = New System.Drawing.Point(200, 360)
        Me.txtQ04Cat01.Multiline = True
        Me.txtQ04Cat01.Name = "txtQ04Cat01"
        Me.txtQ04Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ04Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtQ04Cat01.TabIndex = 7
        Me.txtQ04Cat01.Text = ""
        '
        'lblA04Cat01
        '
        Me.lblA04Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA04Cat01.Location = New System.Drawing.Point(160, 408)
        Me.lblA04Cat01.Name = "lblA04Cat01"
        Me.lblA04Cat01.Size = New System.Drawing.Size(41, 16)
        Me.lblA04Cat01.TabIndex = 34
        Me.lblA04Cat01.Text = "Ans:"
        '
        'lblQ04Cat01
        '
        Me.lblQ04Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ04Cat01.Location = New System.Drawing.Point(144, 368)
        Me.lblQ04Cat01.Name = "lblQ04Cat01"
        Me.lblQ04Cat01.Size = New System.Drawing.Size(52, 14)
        Me.lblQ04Cat01.TabIndex = 33
        Me.lblQ04Cat01.Text = "Quest.:"
        '
        'dec04Cat01
        '
        Me.dec04Cat01.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec04Cat01.Location = New System.Drawing.Point(16, 360)
        Me.dec04Cat01.Name = "dec04Cat01"
        Me.dec04Cat01.Size = New System.Drawing.Size(120, 81)
        Me.dec04Cat01.TabIndex = 14
        Me.dec04Cat01.TabStop = False
        Me.dec04Cat01.Text = "400"
        Me.dec04Cat01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC1Dbl3
        '
        Me.chkC1Dbl3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC1Dbl3.Location = New System.Drawing.Point(144, 328)
        Me.chkC1Dbl3.Name = "chkC1Dbl3"
        Me.chkC1Dbl3.Size = New System.Drawing.Size(48, 17)
        Me.chkC1Dbl3.TabIndex = 31
        Me.chkC1Dbl3.TabStop = False
        Me.chkC1Dbl3.Text = "Dbl"
        '
        'oleA03Cat01
        '
        Me.oleA03Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA03Cat01.ContextMenu = Me.mnuPicture
        Me.oleA03Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleA03Cat01.Location = New System.Drawing.Point(752, 304)
        Me.oleA03Cat01.Name = "oleA03Cat01"
        Me.oleA03Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleA03Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA03Cat01.TabIndex = 30
        Me.oleA03Cat01.TabStop = False
        '
        'oleQ03Cat01
        '
        Me.oleQ03Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ03Cat01.ContextMenu = Me.mnuPicture
        Me.oleQ03Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleQ03Cat01.Location = New System.Drawing.Point(752, 256)
        Me.oleQ03Cat01.Name = "oleQ03Cat01"
        Me.oleQ03Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleQ03Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ03Cat01.TabIndex = 29
        Me.oleQ03Cat01.TabStop = False
        '
        'txtA03Cat01
        '
        Me.txtA03Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA03Cat01.Location = New System.Drawing.Point(200, 304)
        Me.txtA03Cat01.Multiline = True
        Me.txtA03Cat01.Name = "txtA03Cat01"
        Me.txtA03Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA03Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtA03Cat01.TabIndex = 6
        Me.txtA03Cat01.Text = ""
        '
        'txtQ03Cat01
        '
        Me.txtQ03Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ03Cat01.Location = New System.Drawing.Point(200, 256)
        Me.txtQ03Cat01.Multiline = True
        Me.txtQ03Cat01.Name = "txtQ03Cat01"
        Me.txtQ03Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ03Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtQ03Cat01.TabIndex = 5
        Me.txtQ03Cat01.Text = ""
        '
        'lblA03Cat01
        '
        Me.lblA03Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA03Cat01.Location = New System.Drawing.Point(160, 304)
        Me.lblA03Cat01.Name = "lblA03Cat01"
        Me.lblA03Cat01.Size = New System.Drawing.Size(41, 16)
        Me.lblA03Cat01.TabIndex = 26
        Me.lblA03Cat01.Text = "Ans:"
        '
        'lblQ03Cat01
        '
        Me.lblQ03Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ03Cat01.Location = New System.Drawing.Point(144, 264)
        Me.lblQ03Cat01.Name = "lblQ03Cat01"
        Me.lblQ03Cat01.Size = New System.Drawing.Size(52, 14)
        Me.lblQ03Cat01.TabIndex = 25
        Me.lblQ03Cat01.Text = "Quest.:"
        '
        'dec03Cat01
        '
        Me.dec03Cat01.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec03Cat01.Location = New System.Drawing.Point(16, 256)
        Me.dec03Cat01.Name = "dec03Cat01"
        Me.dec03Cat01.Size = New System.Drawing.Size(120, 81)
        Me.dec03Cat01.TabIndex = 13
        Me.dec03Cat01.TabStop = False
        Me.dec03Cat01.Text = "300"
        Me.dec03Cat01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC1Dbl2
        '
        Me.chkC1Dbl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC1Dbl2.Location = New System.Drawing.Point(144, 224)
        Me.chkC1Dbl2.Name = "chkC1Dbl2"
        Me.chkC1Dbl2.Size = New System.Drawing.Size(48, 17)
        Me.chkC1Dbl2.TabIndex = 23
        Me.chkC1Dbl2.TabStop = False
        Me.chkC1Dbl2.Text = "Dbl"
        '
        'oleA02Cat01
        '
        Me.oleA02Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA02Cat01.ContextMenu = Me.mnuPicture
        Me.oleA02Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleA02Cat01.Location = New System.Drawing.Point(752, 200)
        Me.oleA02Cat01.Name = "oleA02Cat01"
        Me.oleA02Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleA02Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA02Cat01.TabIndex = 22
        Me.oleA02Cat01.TabStop = False
        '
        'oleQ02Cat01
        '
        Me.oleQ02Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ02Cat01.ContextMenu = Me.mnuPicture
        Me.oleQ02Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeTabsCat01To02()
        Me.InitializeTabsCat03To04()
        Me.InitializeTabsCat04To05()
        Me.InitializeTabsCat05To07()
        Me.InitializeMenusAndForm()
    End Sub
#End Region
End Class
