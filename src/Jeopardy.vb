' Defines a game-board form that holds category panels, category labels and value buttons, along
' with form-level state for the current question, the teams, counters and flags, plus an ADODB
' connection and recordset. The constructor builds the designer controls first and only then walks
' them. It attaches one shared Tile_Played handler to each button found inside a top-level
' container. State lives in fields rather than locals, so it persists between separate click
' events.
Imports System.Data.OleDb
Imports AxShockwaveFlashObjects
Imports ADODB
Imports JeopardyTut.frmSelection
Partial Public Class Jeopardy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are held at form level, so an open connection and its recordset outlive any single
    ''' method call.
    ''' </summary>
    Dim cnn As Connection
    Dim rst As Recordset

    ' Declare Variables
    Dim strSubjectID As String
    Dim strPhase As String
    Dim lngSubjectID As Long
    Dim bolComplete As Boolean
    Dim strCatagory As String
    Dim strQuestion As String
    Dim strAnswer As String
    Dim oleQuestion As String
    Dim oleAnswer As String
    Dim curQuestValue As Decimal
    Dim strTeam01 As String
    Dim strTeam02 As String
    Dim strTeam03 As String
    Dim strTeam04 As String
    Dim intTeamCount As Integer
    Dim intQuestCount As Integer
    Dim bolDouble As Boolean
    Dim bolLock As Boolean
    Dim bolToggle As Boolean


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        'Each tile's own handler runs first, so Tile_Played sees the tile counted.
        For Each pnl As Control In Me.Controls
            ' Only two levels are scanned: the form's direct children, then their direct children.
            ' A button placed straight on the form, or nested deeper, gets no Tile_Played handler.
            ' This has to run after InitializeComponent, because the controls do not exist before
            ' it.
            For Each tile As Control In pnl.Controls
                If TypeOf tile Is Button Then AddHandler tile.Click, AddressOf Tile_Played
            Next
        Next
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. During finalization, the managed
        ' component list is left alone.
        If disposing Then
            ' components stays Nothing when the designer created no component that needs disposal,
            ' so the guard prevents a null dereference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base-class cleanup runs in both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents pnlCat01 As System.Windows.Forms.Panel
    Friend WithEvents pnlCat02 As System.Windows.Forms.Panel
    Friend WithEvents pnlCat03 As System.Windows.Forms.Panel
    Friend WithEvents pnlCat04 As System.Windows.Forms.Panel
    Friend WithEvents pnlCat05 As System.Windows.Forms.Panel
    Friend WithEvents pnlCat06 As System.Windows.Forms.Panel
    Friend WithEvents lblCat01 As System.Windows.Forms.Label
    Friend WithEvents lblCat02 As System.Windows.Forms.Label
    Friend WithEvents lblCat03 As System.Windows.Forms.Label
    Friend WithEvents lblCat04 As System.Windows.Forms.Label
    Friend WithEvents lblCat05 As System.Windows.Forms.Label
    Friend WithEvents lblCat06 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are Button-typed, so the constructor's loop hooks each of them to Tile_Played when it
    ''' sits inside one of the panels.
    ''' </summary>
    Friend WithEvents cmdCat1Val1 As System.Windows.Forms.Button
    Friend WithEvents cmdCat1Val2 As System.Windows.Forms.Button
    Friend WithEvents cmdCat1Val3 As System.Windows.Forms.Button
    Friend WithEvents cmdCat1Val4 As System.Windows.Forms.Button
    Friend WithEvents cmdCat1Val5 As System.Windows.Forms.Button
    Friend WithEvents cmdCat2Val5 As System.Windows.Forms.Button
    Friend WithEvents cmdCat2Val4 As System.Windows.Forms.Button
    Friend WithEvents cmdCat2Val3 As System.Windows.Forms.Button
    Friend WithEvents cmdCat2Val2 As System.Windows.Forms.Button
    Friend WithEvents cmdCat2Val1 As System.Windows.Forms.Button
    Friend WithEvents cmdCat3Val5 As System.Windows.Forms.Button
    Friend WithEvents cmdCat3Val4 As System.Windows.Forms.Button
    Friend WithEvents cmdCat3Val3 As System.Windows.Forms.Button
    Friend WithEvents cmdCat3Val2 As System.Windows.Forms.Button
    Friend WithEvents cmdCat3Val1 As System.Windows.Forms.Button
    Friend WithEvents cmdCat4Val5 As System.Windows.Forms.Button
    Friend WithEvents cmdCat4Val4 As System.Windows.Forms.Button
    Friend WithEvents cmdCat4Val3 As System.Windows.Forms.Button
    Friend WithEvents cmdCat4Val2 As System.Windows.Forms.Button
    Friend WithEvents cmdCat4Val1 As System.Windows.Forms.Button
    Friend WithEvents cmdCat5Val5 As System.Windows.Forms.Button
    Friend WithEvents cmdCat5Val4 As System.Windows.Forms.Button
    Friend WithEvents cmdCat5Val3 As System.Windows.Forms.Button
    Friend WithEvents cmdCat5Val2 As System.Windows.Forms.Button
    Friend WithEvents cmdCat5Val1 As System.Windows.Forms.Button
    Friend WithEvents cmdCat6Val5 As System.Windows.Forms.Button

#End Region


End Class
