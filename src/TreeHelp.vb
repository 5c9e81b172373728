' Shows help pages: picking a tree node whose text matches one of eleven fixed captions builds a
' path from Doc_Path() and a numbered .rtf file name, then loads that file into the rich text box.
' A node with any other text leaves the box as it was, and any error in the lookup or load is
' swallowed, so the handler just exits.
Option Strict Off
Option Explicit On
Public Class TreeHelp

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub TreeHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Puts the pointer back to the default arrow once the form has loaded.
        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    Private Sub ctlTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ctlTreeView.AfterSelect
        'PURPOSE:  This routine loads a Help file into the richtext box based upon the selection
        '          of the tree view node.
        'ASSUMES:  Input Argument
        'RETURNS:  Nothing

        Dim strPath As String
        Dim fsHelp As IO.FileStream
        Dim blnFound As Boolean

        On Error GoTo PROC_ERR
        ' The flag gates the load, so a node text with no matching case never tries to open
        ' strPath, which would still be unset.
        blnFound = False
        ' Cases compare the node's exact text, so each caption here, including the spelling
        ' "Catagories", must match the tree node text or that page will never load.
        Select Case e.Node.Text
            Case "Jeopardy Tutorial"
                strPath = Doc_Path() & "Jeop01.rtf"
                blnFound = True
            Case "Add Questions"
                strPath = Doc_Path() & "Jeop02.rtf"
                blnFound = True
            Case "Add Pictures"
                strPath = Doc_Path() & "Jeop03.rtf"
                blnFound = True
            Case "Catagories"
                strPath = Doc_Path() & "Jeop04.rtf"
                blnFound = True
            Case "Session"
                strPath = Doc_Path() & "Jeop05.rtf"
                blnFound = True
            Case "Groups"
                strPath = Doc_Path() & "Jeop06.rtf"
                blnFound = True
            Case "Worksheet"
                strPath = Doc_Path() & "Jeop07.rtf"
                blnFound = True
            Case "JeopardyTut"
                strPath = Doc_Path() & "Jeop08.rtf"
                blnFound = True
            Case "DoubleJeop"
                strPath = Doc_Path() & "Jeop09.rtf"
                blnFound = True
            Case "FinalJeop"
                strPath = Doc_Path() & "Jeop10.rtf"
                blnFound = True
            Case "Score"
                strPath = Doc_Path() & "Jeop11.rtf"
                blnFound = True
        End Select
        If blnFound Then
            ' The file is opened for reading only, and a missing file raises an error that lands
            ' in PROC_ERR.
            fsHelp = New IO.FileStream(strPath, IO.FileMode.Open, IO.FileAccess.Read)
            With ctlRichText
                .Name = "Jeopardy Tutorial Help"
                .LoadFile(fsHelp, RichTextBoxStreamType.RichText)
            End With
            Me.Refresh()
        End If

PROC_EXIT:
        Exit Sub
PROC_ERR:
        ' Any error, such as a missing help file, resumes at PROC_EXIT, so the selection is
        ' ignored without a message and the earlier text stays shown.
        Resume PROC_EXIT
    End Sub

End Class
