Option Strict Off
Option Explicit On 
Imports System
Imports System.IO.Path
Imports System.IO.File

Partial Public Class JeopardyEdit
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls, and WithEvents lets
    ''' methods attach to their events through Handles clauses; assigning a new control to one of
    ''' these fields moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents lblSubjGroup As System.Windows.Forms.Label
    Friend WithEvents cboSubjGroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtSubjGroup As System.Windows.Forms.TextBox
    Friend WithEvents lblTwoPart As System.Windows.Forms.Label
    Friend WithEvents chkTwoPart As System.Windows.Forms.CheckBox
    Friend WithEvents lblPartIdent As System.Windows.Forms.Label
    Friend WithEvents cmdViewPart As System.Windows.Forms.Button
    ''' <summary>
    ''' MenuItem2 and the menu fields after it use the older System.Windows.Forms.MenuItem class, so
    ''' they belong to a MainMenu or ContextMenu rather than a MenuStrip, and they raise Click
    ''' events rather than ToolStripItem events.
    ''' </summary>
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditLine2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDeleteRec As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Question controls repeat in sets named by a two-digit slot number and a category suffix,
    ''' with Q and A pairs of PictureBox, TextBox and Label plus one dec TextBox; slot 05 of Cat01,
    ''' for example, is oleA05Cat01, oleQ05Cat01, txtA05Cat01, txtQ05Cat01, lblA05Cat01, lblQ05Cat01
    ''' and dec05Cat01.
    ''' </summary>
    Friend WithEvents oleQ04Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA04Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ04Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA04Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ04Cat01 As System.Windows.Forms.Label
    ''' <summary>
    ''' The dec fields are TextBoxes, so anything read from them is a string; because Option Strict
    ''' is Off, an implicit numeric conversion compiles but throws at run time when the text is not
    ''' a number.
    ''' </summary>
    Friend WithEvents dec04Cat01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each checkbox is declared just before the slot it matches, with the category number after C
    ''' and the slot number after Dbl, so chkC1Dbl5 goes with the 05Cat01 set and chkC2Dbl1 with the
    ''' 01Cat02 set.
    ''' </summary>
    Friend WithEvents chkC1Dbl5 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA05Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ05Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA05Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ05Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA05Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ05Cat01 As System.Windows.Forms.Label
    Friend WithEvents dec05Cat01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Cat02 is declared with slots 01 through 05, and numbering restarts at 01 when Cat03 begins,
    ''' so a renamed or added control must keep both numbers in step with its checkbox.
    ''' </summary>
    Friend WithEvents chkC2Dbl1 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA01Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ01Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA01Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ01Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents lblA01Cat02 As System.Windows.Forms.Label
    Friend WithEvents lblQ01Cat02 As System.Windows.Forms.Label
    Friend WithEvents dec01Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents chkC2Dbl2 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA02Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ02Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA02Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ02Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents lblA02Cat02 As System.Windows.Forms.Label
    Friend WithEvents lblQ02Cat02 As System.Windows.Forms.Label
    Friend WithEvents dec02Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents chkC2Dbl3 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA03Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ03Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA03Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ03Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents lblA03Cat02 As System.Windows.Forms.Label
    Friend WithEvents lblQ03Cat02 As System.Windows.Forms.Label
    Friend WithEvents dec03Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents chkC2Dbl4 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA04Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ04Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA04Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ04Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents lblA04Cat02 As System.Windows.Forms.Label
    Friend WithEvents lblQ04Cat02 As System.Windows.Forms.Label
    Friend WithEvents dec04Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents chkC2Dbl5 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA05Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ05Cat02 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA05Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ05Cat02 As System.Windows.Forms.TextBox
    Friend WithEvents lblA05Cat02 As System.Windows.Forms.Label
    Friend WithEvents lblQ05Cat02 As System.Windows.Forms.Label
    Friend WithEvents dec05Cat02 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' chkC3Dbl1 opens the Cat03 sets in the same order used for Cat02: checkbox, two PictureBoxes,
    ''' two TextBoxes, two Labels, then the dec TextBox.
    ''' </summary>
    Friend WithEvents chkC3Dbl1 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA01Cat03 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ01Cat03 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA01Cat03 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ01Cat03 As System.Windows.Forms.TextBox
    Friend WithEvents lblA01Cat03 As System.Windows.Forms.Label
    Friend WithEvents lblQ01Cat03 As System.Windows.Forms.Label
    Friend WithEvents dec01Cat03 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' By the same pattern, chkC3Dbl2 belongs to slot 02 of Cat03.
    ''' </summary>
    Friend WithEvents chkC3Dbl2 As System.Windows.Forms.CheckBox

#End Region

    ' Full Subject Group name or names
    Private strSubjGroup As String
    ' The Ole database connection
    Private cnn As ADODB.Connection
    ''' <summary>
    ''' A second recordset kept at form level next to rstSubject, so it stays open between event
    ''' handlers; with Option Strict Off, its field values can be assigned to controls and variables
    ''' through implicit late-bound conversions.
    ''' </summary>
    Private rstData As ADODB.Recordset
    ' Subject Name Recordset
    Private rstSubject As ADODB.Recordset
    ' The directory path
    Private strFilePath As String
    ' Partname used in combining columns, rows and titles- two part Subject Group
    Private strPartSelect As String
    ' Question ID
    Private strQ7 As String
    ' Answer ID
    Private strA7 As String
    ' Current Subject Group ID
    Private lngSubjectID As Long
    ' Switches to be set depending on being a two part program
    Private bolTwoPart As Boolean
    ' Switch set when new Database record is being entered
    '  instead of just updating a current one
    Private bolNewRec As Boolean
    ' Records a save action of a Subject record to the DB
    Private bolSaved As Boolean
    ''' <summary>
    ''' Like the other Boolean fields here, it starts as False when the form instance is created and
    ''' holds any later value until it is set again.
    ''' </summary>
    Private bolToggle As Boolean
    ' Disable Alteration of Form when TRUE
    Private bolDisable As Boolean
    ' Disable Checkbox for Two or One part when TRUE
    Private bolChkDisable As Boolean
    ' Subject record changed
    Private bolRecChange As Boolean
End Class
