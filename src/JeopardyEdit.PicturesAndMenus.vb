Imports System.IO
Imports ADODB

Partial Public Class JeopardyEdit
#Region " Picture Methods "

    Private Function Load_Picture(ByVal strOlePic As String, _
                            ByVal bolQuest As Boolean, _
                            ByVal bolAdd As Boolean) As Boolean

        On Error GoTo ErrHnd

        'PURPOSE: either to copy to the specified location or to load onto the form
        '         along with the necessary properites to save path name and file name

        'VARIABLES: bytPicType (byte) - points to the location to be saved in db
        '           bytCatPoint (byte) - location of the proper category
        '           intRtnVal (int) - button that the user presses when choosing to
        '                                 find a picture
        '           strOldPicPath (string) - path and name the picture is copied to
        '           strOleExt - file extension to be stripped
        '           j (tab page) - sub TabPage
        '           i (control) - the parent control of each text box and button
        '           intPntRef (integer) - Tells where in strOlePic category is stored, C+2
        '           bolCopyDone (boolean) - Test true of copy of file is true
        '           strCatPic (string) - name of the PictureBox to fill

        'NOTES: PictureBox can only accept gif, jpg, bmp


        Dim intRtnVal As Integer
        Dim bytPicType As Byte
        Dim bytCatPoint As Byte
        Dim intPntRef As Integer
        Dim strOldPicPath As String
        Dim bolCopyDone As Boolean
        Dim j As TabPage
        Dim i As Control
        Dim strOleExt As String
        Dim strCatPic As String


        bolCopyDone = False

        If bolAdd Then
            strOldPicPath = Pic_Path()

            'purpose: set up dialog
            With openFD
                .InitialDirectory = "C:\"
                .Title = "Find Picture to Insert"
                .Filter = "jpegs|*.jpg|gifs|*.gif|bitmaps|*.bmp"
            End With

            'purpose: display dialog
            intRtnVal = openFD.ShowDialog()

            ' If user hits cancel
            If intRtnVal <> DialogResult.Cancel Then
                'purpose: copy file from original location
                Dim strOldPicLoc As String
                strOldPicLoc = openFD.FileName
                ' The extension is the last three characters of the chosen file, which fits the
                ' three-letter filter entries. "C:\pics\dog.jpg" gives "jpg", and the copy is
                ' named strOlePic & ".jpg" under the Pic_Path folder.
                strOleExt = strOldPicLoc.Substring(strOldPicLoc.Length - 3)
                strOldPicPath = strOldPicPath & strOlePic & "." & strOleExt
                ' The dialog can change the current directory, so it is set back to strFilePath
                ' after the copy.
                bolCopyDone = Copy_File(strOldPicLoc, strOldPicPath)
            Else
                ' Cancel returns False before any record or picture box is touched.
                Return False
            End If
            'purpose: returns to original folder
            Directory.SetCurrentDirectory(strFilePath)
        End If

        ' sets path as variable name to
        ' find out where to put this picture
        intPntRef = strOlePic.IndexOf("C") + 3
        ' strOlePic is read relative to its first "C". One past it is the category digit, matched
        ' against the last character of txtCatId. Three past it is the sort digit, matched against
        ' bytSubSort. A non-digit there makes CByte raise an error, and the function returns
        ' False.
        bytPicType = CByte(strOlePic.Substring(intPntRef, 1))

        Dim strTxtCat As String

        'purpose: plck a record
        With rstData
            ' With no rows the function returns False here, even when a file was already copied.
            If .EOF And .BOF Then Exit Function
            .MoveFirst()

            'purpose: find the proper category
            While Not .EOF
                strTxtCat = .Fields("txtCatId").Value
                bytCatPoint = CByte(strTxtCat.Substring(strTxtCat.Length - 1))

                ' Only rows of the current subject are tested. Exit While stops at the first row
                ' whose category and sort digits both match, so at most one row is updated.
                If .Fields("lngFamKey").Value = lngSubjectID Then
                    intPntRef = strOlePic.IndexOf("C") + 1

                    'purpose: begin search for the proper sub or question
                    If bytCatPoint.ToString = strOlePic.Substring(intPntRef, 1) Then
                        intPntRef = strOlePic.IndexOf("C") + 3
                        'purpose: get the proper record
                        If strOlePic.Substring(intPntRef, 1) = .Fields("bytSubSort").Value Then

                            If bolQuest Then
                                'purpose: save according to choice
                                If bolAdd Then
                                    ' Only the file name and extension are stored, not the folder.
                                    .Fields("txtQuestOle").Value = strOlePic & "." & strOleExt
                                    .Update()
                                Else
                                    ' Removing a picture clears the column but does not delete the
                                    ' picture file.
                                    .Fields("txtQuestOle").Value = Nothing
                                    .Update()
                                End If
                            Else
                                If bolAdd Then
                                    .Fields("txtAnsOle").Value = strOlePic & "." & strOleExt
                                    .Update()
                                Else
                                    .Fields("txtAnsOle").Value = Nothing
                                    .Update()
                                End If
                            End If
                            Exit While
                        End If
                    End If
                End If
                .MoveNext()
            End While

        End With

        ' Set up to find PictureBox form.
        ' Contructed as oleX[#]Cat[X]
        If bolQuest Then
            ' The digits one and three past "C" are the ones read above. For sort 3 in category 1
            ' this builds oleQ03Cat01 or oleA03Cat01.
            strCatPic = "oleQ0" & strOlePic.Substring(strOlePic.IndexOf("C") + 3, 1) & "Cat0" & strOlePic.Substring(strOlePic.IndexOf("C") + 1, 1)
        Else
            strCatPic = "oleA0" & strOlePic.Substring(strOlePic.IndexOf("C") + 3, 1) & "Cat0" & strOlePic.Substring(strOlePic.IndexOf("C") + 1, 1)
        End If

        'purpose: get tabs
        With tabJeopardy
            For Each j In .TabPages
                'purpose: get each conrtol
                For Each i In j.Controls
                    If TypeOf i Is PictureBox Then
                        If i.Name = strCatPic Then
                            If bolAdd Then
                                ' Image.FromFile keeps the file open while the image is in use, so
                                ' the copied file stays locked until the image is released.
                                DirectCast(i, PictureBox).Image = Image.FromFile(strOldPicPath)
                            Else
                                ' Disposing the image releases its file, so that a picture can be
                                ' copied to the same name again.
                                If DirectCast(i, PictureBox).Image IsNot Nothing Then DirectCast(i, PictureBox).Image.Dispose()
                                DirectCast(i, PictureBox).Image = Nothing
                            End If
                            Exit For
                        End If
                    End If
                Next
            Next
        End With

        ' Reset clears the chosen file name and dialog settings, so the next add starts from the
        ' values set above.
        If bolAdd Then openFD.Reset()

        'purpose: set up function for return
        Load_Picture = True

ExitHere:
        Exit Function

ErrHnd:
        ' Any error ends here with False. This covers a failed copy, a non-digit in strOlePic, or
        ' an image that cannot be loaded.
        Return False
        Resume ExitHere

    End Function

#End Region

#Region " Menu Stuff "

    Private Sub mnuNew_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuNew.Click
        On Error GoTo ErrHnd

        'PURPOSE: to create a new record and let the user select a Subject
        'VARIABLES: none

        New_Record()

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub

    Private Sub mnuDeleteRec_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuDeleteRec.Click
        ' An error ends this handler silently. Rows deleted before the error stay deleted.
        On Error GoTo ErrHnd

        'PURPOSE: delete the entire category,questions, and
        '         answer ( if it has them)

        'VARIABLES: lngCatId (long) - stores record id value to be tested


        If MessageBox.Show("You are about to delete " & strSubjGroup & _
                            " and all the associated questions, " & _
                            "do you wish to continue?", _
                            "Delete " & strSubjGroup, MessageBoxButtons.YesNo) _
                            = DialogResult.Yes Then

            Dim lngCatId As Long

            'purpose: delete the particular record
            With rstSubject
                ' An empty subject recordset means nothing is stored yet, so the form is cleared
                ' and treated as a new record instead of deleting.
                If .BOF And .EOF Then
                    Reset_Fields()
                    bolNewRec = True
                Else
                    .Delete()
                End If
            End With

            'purpose: delete category from tblCategories
            If rstData.EOF And rstData.BOF Then Exit Sub
            rstData.MoveFirst()

            'purpose: get Part of record
            If rstData.Fields("txtTwoPartId").Value = "a" Then
                ' rstData holds one part at a time. The part of its first row decides which part
                ' is queried next, and the opposite part is chosen.
                strPartSelect = "b"
            Else
                strPartSelect = "a"
            End If

            ' After Delete the removed row stays current until the cursor moves, so MoveNext is
            ' needed to reach the next row.
            While Not rstData.EOF
                rstData.Delete()
                rstData.MoveNext()
            End While

            rstData.Close()

            'purpose: populate each note
            rstData = New Recordset
            rstData.CursorLocation = CursorLocationEnum.adUseClient

            ' The Left length equals the number of digits in lngSubjectID plus three, so txtCatID
            ' must begin with the subject id and "Cat". For id 42 this compares Left([txtCatID],5)
            ' with '42Cat', which "420Cat01" does not match. Ids of 10000 or more match no case and
            ' open nothing.
            Select Case lngSubjectID
                Case Is < 10
                    rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & _
                                 "txtCatID, txtCatagory, curQuestValue, memQuestion, " & _
                                 "txtQuestOle, memAnswer, txtAnsOle, chkDouble " & _
                                 "FROM tblCatagories WHERE  txtTwoPartId = '" & _
                                 strPartSelect & "' AND Left([txtCatID],4) = '" & _
                                 lngSubjectID.ToString & "Cat' " & _
                                "ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, _
                                LockTypeEnum.adLockOptimistic)

                Case Is < 100
                    rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & _
                                 "txtCatID, txtCatagory, curQuestValue, memQuestion, " & _
                                 "txtQuestOle, memAnswer, txtAnsOle, chkDouble " & _
                                 "FROM tblCatagories WHERE  txtTwoPartId = '" & _
                                 strPartSelect & "' AND Left([txtCatID],5) = '" & _
                                 lngSubjectID.ToString & "Cat' " & _
                                "ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, _
                                LockTypeEnum.adLockOptimistic)

                Case Is < 1000
                    rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & _
                                 "txtCatID, txtCatagory, curQuestValue, memQuestion, " & _
                                 "txtQuestOle, memAnswer, txtAnsOle, chkDouble " & _
                                 "FROM tblCatagories WHERE  txtTwoPartId = '" & _
                                 strPartSelect & "' AND Left([txtCatID],6) = '" & _
                                 lngSubjectID.ToString & "Cat' " & _
                                "ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, _
                                LockTypeEnum.adLockOptimistic)

                Case Is < 10000
                    rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & _
                                 "txtCatID, txtCatagory, curQuestValue, memQuestion, " & _
                                 "txtQuestOle, memAnswer, txtAnsOle, chkDouble " & _
                                 "FROM tblCatagories WHERE  txtTwoPartId = '" & _
                                 strPartSelect & "' AND Left([txtCatID],7) = '" & _
                                 lngSubjectID.ToString & "Cat' " & _
                                "ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, _
                                LockTypeEnum.adLockOptimistic)

            End Select


            'purpose: delete correct record
            With rstData
                If .BOF And .EOF Then
                    bolNewRec = True
                    lngCatId = 0
                Else
                    .MoveFirst()
                    Do Until .EOF

                        .Delete()
                        .MoveNext()

                    Loop
                End If

            End With
            rstData.Close()
            cboSubjGroup.Items.Remove(strSubjGroup)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuSave.Click
        'PURPOSE: save all info on a per record basis
        'VARIABLES: bolSaved (boolean) - function return value

        bolSaved = Save_Jeopardy(False, True)

    End Sub

    Private Sub mnuUndo_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuUndo.Click
        'PURPOSE: To make the text box undoable
        'NOTES: Only works with text boxs.  Not listboxes or anythng else
        'VARIABLES: tp (tab page) - gets each tab page
        '           i (control) - looks at each conrtol 
        '           bolFind (bolean) - has focus been found

        Dim bolFind As Boolean = False

        With tabJeopardy
            ' Only TextBoxes placed directly on a tab page are searched. Boxes inside other
            ' containers are not found.
            For Each tp As TabPage In .TabPages
                For Each i As Control In tp.Controls
                    If TypeOf (i) Is TextBox Then
                        With DirectCast(i, TextBox)
                            If .ContainsFocus Then
                                .Undo()
                                ' A TextBox keeps a single undo step. Clearing it after Undo stops
                                ' a second Undo from reapplying the change.
                                .ClearUndo()
                                bolFind = True
                                Exit For
                            End If
                        End With
                    End If
                Next
                If bolFind Then Exit For
            Next
        End With

    End Sub

    Private Sub mnuCopy_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuCopy.Click
        'PURPOSE: to copy the selected text to the clipboard
        ' VARIABLES: tp (tab page)
        '            i (control) - class of the object having focus

        With tabJeopardy
            For Each tp As TabPage In .TabPages
                For Each i As Control In tp.Controls
                    If TypeOf (i) Is TextBox Then
                        ' The box is the one that has the focus, as for Paste and Undo.
                        If DirectCast(i, TextBox).ContainsFocus AndAlso DirectCast(i, TextBox).SelectedText <> "" Then
                            Clipboard.SetDataObject(DirectCast(i, TextBox).SelectedText)
                            Exit Sub
                        End If
                    End If
                Next
            Next
        End With

    End Sub

    Private Sub mnuCut_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuCut.Click
        'PURPOSE: to cut a section of text to the clipboard
        'VARIABLES: tp (tabpage)
        '           i (Control) - object having focus

        With tabJeopardy
            For Each tp As TabPage In .TabPages
                For Each i As Control In tp.Controls
                    If TypeOf (i) Is TextBox Then
                        With DirectCast(i, TextBox)
                            If .ContainsFocus AndAlso .SelectedText <> "" Then
                                Clipboard.SetDataObject(.SelectedText)
                                ' Assigning Nothing to SelectedText removes the selection once it
                                ' is on the clipboard.
                                .SelectedText = Nothing
                                Exit Sub
                            End If
                        End With
                    End If
                Next
            Next
        End With

    End Sub

    Private Sub mnuPaste_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuPaste.Click
        'PURPOSE: to place information in the clipboard in the textbox
        ' VARIABLES: tp(tabpage)
        '            i(control) - control withing the tabpage
        '            bolPasteDone - If text is pasted then true

        Dim obj As IDataObject = Clipboard.GetDataObject()
        Dim bolPasteDone
        bolPasteDone = False

        ' Clipboard content that is not text leaves every box unchanged.
        If obj.GetDataPresent(DataFormats.Text) = True Then
            With tabJeopardy
                For Each tp As TabPage In .TabPages
                    For Each i As Control In tp.Controls
                        If TypeOf (i) Is TextBox Then
                            With DirectCast(i, TextBox)
                                If .ContainsFocus Then
                                    ' The pasted text replaces the selection, if any.
                                    .Paste()
                                    bolPasteDone = True
                                    Exit For
                                End If
                            End With
                        End If
                    Next
                    If bolPasteDone = True Then Exit For
                Next
            End With
        End If

    End Sub

    Private Function Picture_Button() As Button
        'PURPOSE: the picture button of the box the picture menu was opened on
        'NOTES: oleQ01Cat01 -> cmdPicQ1C1
        Dim strName As String = mnuPicture.SourceControl.Name

        Return tabJeopardy.Controls.Find("cmdPic" & strName.Substring(3, 1) & CInt(strName.Substring(4, 2)) & _
                                         "C" & CInt(strName.Substring(9)), True)(0)

    End Function

    Private Sub mnuInsertPic_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuInsertPic.Click
        'PURPOSE: attach a picture to an empty box, as its picture button does

        If DirectCast(mnuPicture.SourceControl, PictureBox).Image Is Nothing Then Picture_Button().PerformClick()

    End Sub

    Private Sub mnuPicCopy_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuPicCopy.Click
        'PURPOSE: to copy the box's picture to the clipboard

        With DirectCast(mnuPicture.SourceControl, PictureBox)
            If .Image IsNot Nothing Then Clipboard.SetImage(.Image)
        End With

    End Sub

    Private Sub mnuPicDelete_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuPicDelete.Click
        'PURPOSE: remove the box's picture, as its picture button does

        If DirectCast(mnuPicture.SourceControl, PictureBox).Image IsNot Nothing Then Picture_Button().PerformClick()

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuAbout.Click
        Dim frm As New AboutJeopardy()

        frm.Show()

    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuClose.Click
        Me.Close()

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles mnuExit.Click
        bolRecChange = False
        bolSaved = Save_Jeopardy(False, True)
        ' The save runs before the application exits, and its result does not stop the exit.
        Application.Exit()

    End Sub

#End Region

    Private Sub cboSubjGroup_SelectedIndexChanged_1(ByVal sender As Object, _
                            ByVal e As System.EventArgs) _
                            Handles cboSubjGroup.SelectedIndexChanged
        On Error GoTo ErrHnd

        'PURPOSE: to save all other form information, if an existing record exists and be prepared for changes
        'VARIABLES: bolSaved (boolean) - test if save was successful

        If bolDisable Then
            ' A set bolDisable swallows exactly one selection change and is then cleared, so the
            ' selection can be changed without a save and reload.
            bolDisable = False
        Else

            'Purpose: Set bolSaved
            bolSaved = False

            'Purpose: save information if info has been entered since last save
            bolSaved = Save_Jeopardy(False, True)


            'purpose: get all data about record

            rstSubject = New Recordset
            rstSubject.CursorLocation = CursorLocationEnum.adUseClient
            ' The pending save above runs before this query, while lngSubjectID and rstData still
            ' belong to the previous subject. Single quotes are doubled for the SQL literal, so
            ' Kid's Quiz becomes 'Kid''s Quiz'.
            rstSubject.Open("SELECT lngAutoID, txtSubjectName, chkTwoPart " & _
                             "FROM tblSubjectName " & _
                             "WHERE txtSubjectName = '" & Replace(cboSubjGroup.Text, "'", "''") & _
                             "' ORDER BY txtSubjectName", _
                              cnn, CursorTypeEnum.adOpenDynamic, _
                              LockTypeEnum.adLockOptimistic)


            bolRecChange = True
            ' If no row has this name, reading the field raises an error and the handler ends,
            ' leaving the previous subject's id and name in place. With duplicate names the first
            ' row is used.
            lngSubjectID = rstSubject.Fields("lngAutoID").Value
            strSubjGroup = rstSubject.Fields("txtSubjectName").Value
            mnuDeleteRec.Enabled = True
            mnuDeleteRec.Text = "Delete: " & strSubjGroup

            clsTeam.SubjectTitle = strSubjGroup
            clsTeam.SubjectIdent = lngSubjectID

            'purpose: return focus to part A
            strPartSelect = "a"

            'purpose: reset_fields and  check for part B
            Reset_Fields()
            Check_TwoPart(rstSubject.Fields("chkTwoPart").Value)
            chkTwoPart.Checked = rstSubject.Fields("chkTwoPart").Value

            ' Load_JeopardyEdit opens a new rstData; after a delete the old one is already closed.
            'purpose: populate each note
            Dim bolDone As Boolean = Load_JeopardyEdit()

            bolSaved = False
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub

End Class
