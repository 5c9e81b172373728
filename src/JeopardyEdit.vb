Option Strict Off
Option Explicit On 
Imports System
Imports System.IO.Path
Imports System.IO.File

Partial Public Class JeopardyEdit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSubjGroup As System.Windows.Forms.Label
    Friend WithEvents cboSubjGroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtSubjGroup As System.Windows.Forms.TextBox
    Friend WithEvents lblTwoPart As System.Windows.Forms.Label
    Friend WithEvents chkTwoPart As System.Windows.Forms.CheckBox
    Friend WithEvents lblPartIdent As System.Windows.Forms.Label
    Friend WithEvents cmdViewPart As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditLine2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDeleteRec As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents oleQ04Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA04Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ04Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA04Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ04Cat01 As System.Windows.Forms.Label
    Friend WithEvents dec04Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents chkC1Dbl5 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA05Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ05Cat01 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA05Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ05Cat01 As System.Windows.Forms.TextBox
    Friend WithEvents lblA05Cat01 As System.Windows.Forms.Label
    Friend WithEvents lblQ05Cat01 As System.Windows.Forms.Label
    Friend WithEvents dec05Cat01 As System.Windows.Forms.TextBox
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
    Friend WithEvents chkC3Dbl1 As System.Windows.Forms.CheckBox
    Friend WithEvents oleA01Cat03 As System.Windows.Forms.PictureBox
    Friend WithEvents oleQ01Cat03 As System.Windows.Forms.PictureBox
    Friend WithEvents txtA01Cat03 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ01Cat03 As System.Windows.Forms.TextBox
    Friend WithEvents lblA01Cat03 As System.Windows.Forms.Label
    Friend WithEvents lblQ01Cat03 As System.Windows.Forms.Label
    Friend WithEvents dec01Cat03 As System.Windows.Forms.TextBox
    Friend WithEvents chkC3Dbl2 As System.Windows.Forms.CheckBox

#End Region

    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. The VB = operator treats Nothing as
    ''' equal to "", but calling a member such as Length on the field throws until it is assigned.
    ''' </summary>
    Private strSubjGroup As String
    ''' <summary>
    ''' The connection and both recordsets are ADODB COM objects that are Nothing until assigned.
    ''' Any code that reads fields or moves a recordset must run after they are set.
    ''' </summary>
    Private cnn As ADODB.Connection
    Private rstData As ADODB.Recordset
    Private rstSubject As ADODB.Recordset
    ''' <summary>
    ''' Like strSubjGroup, these strings start as Nothing.
    ''' </summary>
    Private strFilePath As String
    Private strPartSelect As String
    Private strQ7 As String
    Private strA7 As String
    ''' <summary>
    ''' Long here is the 64-bit .NET Int64. A value read from an ADODB field arrives as Object and
    ''' has to be converted before it is stored here. The field is 0 until assigned.
    ''' </summary>
    Private lngSubjectID As Long
    ''' <summary>
    ''' Every flag below starts as False, so code that reads one before anything sets it sees False.
    ''' </summary>
    Private bolTwoPart As Boolean
    Private bolNewRec As Boolean
    Private bolSaved As Boolean
    Private bolToggle As Boolean
    Private bolDisable As Boolean
    Private bolChkDisable As Boolean
    Private bolRecChange As Boolean
End Class
