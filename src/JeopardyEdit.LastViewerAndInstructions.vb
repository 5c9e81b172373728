Option Strict Off
Option Explicit On

Partial Public Class JeopardyEdit
    ''' <summary>
    ''' Opens the viewer only when the control holds an image and a picture name is found for its
    ''' key. Both the title and the path are placed on clsTeam before Show, because that is where
    ''' the viewer form takes them from.
    ''' </summary>
    Private Sub oleA05Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA05Cat06.DoubleClick
        'Attach picture to a Jeopardy Answer.  Use the Catagory Number and Answer Number for
        'the Jeopardy Answer, as a part of the storage mechanism and reference process used by
        'the system.
        Dim Viewer As New ViewPicture
        Dim strPictureCode As String
        Dim strPicturePath As String

        'The fact that the Double Click Event was firwed indicates that the attachment control 
        'was clicked. See if a Picture is attached
        If oleA05Cat06.Image Is Nothing Then Exit Sub   'No Picture present, Exit the Subroutine
        ' A picture is attached
        ' The key is the subject ID followed by a fixed category, answer and part suffix. For
        ' subject 12 in part a, the key is "12C6A5a".
        If strPartSelect = "a" Then
            'Use Part A as a literal, faster to process
            strPictureCode = lngSubjectID.ToString & "C6A5a"
        Else
            'Use Part B as a literal, faster to process
            strPictureCode = lngSubjectID.ToString & "C6A5b"
        End If

        'Use the Database Sub-Routine to resolve the Key to the Picture Path
        'and Picture Name
        strPicturePath = Get_PictureName(strPictureCode)

        'Check if the Routine above returned a nullstring, if it did, return to End Sub
        If strPicturePath = Nothing Then Exit Sub

        clsTeam.PicTitle = "Catagory 06 Answer 05"

        'Update the GLOBAL VARIABLES that the PICTURE DIALOGUE Form uses to update its display.
        clsTeam.PicPath = strPicturePath

        Viewer = New ViewPicture
        Viewer.Show()

    End Sub

    Private Sub mnuInstructions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInstructions.Click

        Dim myForm As New TreeHelp()
        Cursor.Current = Cursors.WaitCursor
        myForm.Show()

    End Sub


End Class
