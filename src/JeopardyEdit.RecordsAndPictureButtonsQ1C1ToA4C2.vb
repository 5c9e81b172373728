' Form logic for editing a quiz subject's categories: starting a new subject, resetting the
' editing fields, switching between part one and part two of a two-part subject, accepting a new
' subject title, closing back to the main form, printing, and toggling a picture on each question
' and answer slot. The field strPartSelect ("a" or "b") is shared state: it picks the default
' point values in Reset_Fields and the last letter of every picture name. lngSubjectID filters the
' category query and begins each picture name. Changes of part, new records and closing all call
' Save_Jeopardy before the fields are cleared or reloaded. Most handlers route any runtime error
' to ErrHnd, which resumes at ExitHere and leaves the sub without a message.
Option Strict Off
Option Explicit On

Partial Public Class JeopardyEdit
    ''' <summary>
    ''' Starts a new subject: saves the current one, clears the form, shows the title text box in
    ''' place of the combo, and reopens rstData on the category rows of the subject that was
    ''' current.
    ''' </summary>
    Private Sub New_Record()
        On Error GoTo ErrHnd

        ' The save result is discarded and bolSaved is then forced False, so the blank record
        ' counts as unsaved.
        bolSaved = Save_Jeopardy(False, True)
        bolSaved = False
        ' With bolToggle True, the first empty loss of focus in txtSubjGroup_LostFocus shows no
        ' "must enter a Subject Title" prompt.
        bolToggle = True
        bolNewRec = True
        ' Delete stays off until a title is accepted; txtSubjGroup_LostFocus turns it back on.
        mnuDeleteRec.Enabled = False
        Reset_Fields()
        ' The combo is hidden and the text box shown, so the user types a new title instead of
        ' picking an existing one.
        cboSubjGroup.Visible = False
        txtSubjGroup.Visible = True
        txtSubjGroup.Focus()

        ' Any error from here on jumps to ErrHnd and ends the sub, leaving the subject ID and group
        ' not cleared. After a delete the old rstData is already closed.
        rstData = New ADODB.Recordset
        rstData.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        ' The number of digits in lngSubjectID sets how many leading characters of txtCatID must
        ' match. For example, 42 fails "< 10" and meets "< 100", so the filter becomes
        ' Left([txtCatID],2) = '42'. A value of 10000 or more matches no case and rstData is left
        ' unopened.
        Select Case lngSubjectID
            Case Is < 10
                rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & "txtCatID, txtCatagory, curQuestValue, " & "memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = 'c' " & "AND Left([txtCatID],1) = '" & lngSubjectID.ToString & "' " & "ORDER BY lngAutoID ", cnn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
            Case Is < 100
                rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & "txtCatID, txtCatagory, curQuestValue, " & "memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = 'c' " & "AND Left([txtCatID],2) = '" & lngSubjectID.ToString & "' " & "ORDER BY lngAutoID ", cnn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
            Case Is < 1000
                rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & "txtCatID, txtCatagory, curQuestValue, " & "memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = 'c' " & "AND Left([txtCatID],3) = '" & lngSubjectID.ToString & "' " & "ORDER BY lngAutoID ", cnn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
            Case Is < 10000
                rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, " & "txtCatID, txtCatagory, curQuestValue, " & "memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = 'c' " & "AND Left([txtCatID],4) = '" & lngSubjectID.ToString & "' " & "ORDER BY lngAutoID ", cnn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        End Select
        ' Cleared only after the query is built, because each query text is made from it.
        lngSubjectID = 0
        strSubjGroup = vbNullString

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub
    ''' <summary>
    ''' Walks every control on every tab page and returns it to a blank state; the text-box defaults
    ''' depend on strPartSelect, so set the part before calling this.
    ''' </summary>
    Private Sub Reset_Fields()
        On Error GoTo ErrHnd
        Dim tstrVal As String
        For Each Tab As TabPage In tabJeopardy.TabPages
            For Each ctl As Control In Tab.Controls
                If TypeOf ctl Is TextBox Then
                    tstrVal = ctl.Name
                    If strPartSelect = "a" Then
                        ' Text boxes whose names start with dec01 to dec05 get point values: 100
                        ' to 500 in part "a", and in any other part 1000 to 5000 (the Else
                        ' branch). Any other text box is emptied. A name shorter than five
                        ' characters makes Substring throw, which jumps to ErrHnd and leaves the
                        ' remaining controls unreset.
                        Select Case ctl.Name.Substring(0, 5)
                            Case "dec01"
                                ctl.Text = "100"
                            Case "dec02"
                                ctl.Text = "200"
                            Case "dec03"
                                ctl.Text = "300"
                            Case "dec04"
                                ctl.Text = "400"
                            Case "dec05"
                                ctl.Text = "500"
                            Case Else
                                ctl.Text = vbNullString
                        End Select
                    Else
                        Select Case ctl.Name.Substring(0, 5)
                            Case "dec01"
                                ctl.Text = "1000"
                            Case "dec02"
                                ctl.Text = "2000"
                            Case "dec03"
                                ctl.Text = "3000"
                            Case "dec04"
                                ctl.Text = "4000"
                            Case "dec05"
                                ctl.Text = "5000"
                            Case Else
                                ctl.Text = vbNullString
                        End Select
                    End If
                ElseIf TypeOf ctl Is CheckBox Then
                    ' Check boxes are all unchecked, whatever their role.
                    CType(ctl, CheckBox).Checked = False
                ElseIf TypeOf ctl Is PictureBox Then
                    ' The old picture is disposed, which releases its file.
                    If CType(ctl, PictureBox).Image IsNot Nothing Then CType(ctl, PictureBox).Image.Dispose()
                    ' After the dispose the reference is cleared, so the box shows nothing and
                    ' keeps no disposed image.
                    CType(ctl, PictureBox).Image = Nothing
                ElseIf TypeOf ctl Is Button Then
                    tstrVal = ctl.Name
                    If Not tstrVal = vbNullString Then
                        ' Only buttons whose names begin with "cmdPic" are touched; they get the
                        ' "Right" icon, the same icon the picture handlers show when a slot has no
                        ' picture.
                        If tstrVal.Substring(0, 6) = "cmdPic" Then
                            tstrVal = Icon_Path("Right")
                            CType(ctl, Button).Image = System.Drawing.Bitmap.FromFile(tstrVal)
                        End If
                    End If
                End If
            Next
        Next

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub
    ''' <summary>
    ''' bolChkDisable works as a one-shot flag: when set, this change is not written to rstSubject
    ''' and the flag is cleared, so the next change is written. In both cases Check_TwoPart updates
    ''' the part controls.
    ''' </summary>
    Private Sub chkTwoPart_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTwoPart.CheckedChanged
        On Error GoTo ErrHnd

        If Not bolChkDisable Then
            bolTwoPart = chkTwoPart.Checked
            With rstSubject
                .Fields("chkTwoPart").Value = chkTwoPart.Checked
                ' Update writes the new two-part setting to the subject row at once, not at the
                ' next save.
                .Update()
            End With
        Else
            bolChkDisable = False
        End If
        Check_TwoPart(chkTwoPart.Checked)

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub
    ''' <summary>
    ''' Turning two-part on always lands on part one and sets strPartSelect to "a"; turning it off
    ''' only hides the part label and button and leaves strPartSelect as it was.
    ''' </summary>
    Private Sub Check_TwoPart(ByVal bolSet As Boolean)
        If bolSet Then
            lblPartIdent.Visible = True
            lblPartIdent.Text = "Part One"
            cmdViewPart.Visible = True
            cmdViewPart.Text = "View Part Two"
            strPartSelect = "a"
        Else
            lblPartIdent.Visible = False
            cmdViewPart.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Saves, flips between part one and part two, then clears and reloads the fields for the other
    ''' part. The category 7 title and first question and answer texts are kept across the switch,
    ''' and the two category 7 slot-one pictures are refreshed from strQ7 and strA7.
    ''' </summary>
    Private Sub cmdViewPart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdViewPart.Click
        On Error GoTo ErrHnd
        Dim bolLoad As Boolean
        Dim strIcon As String
        Dim strTitle, strQ01, strA01 As String

        ' These three texts are read before the save and reload, which would otherwise replace
        ' them with the other part's values.
        strTitle = txtTitleCat07.Text
        strQ01 = txtQ01Cat07.Text
        strA01 = txtA01Cat07.Text

        ' Cleared before the save, as JeopardyEdit_Closed also does.
        bolRecChange = False
        bolSaved = Save_Jeopardy(False, True)

        ' The label text, not strPartSelect, decides the direction: any label other than "Part
        ' One" switches to part one.
        If lblPartIdent.Text = "Part One" Then
            lblPartIdent.Text = "Part Two"
            strPartSelect = "b"
            cmdViewPart.Text = "View Part One"
        Else
            lblPartIdent.Text = "Part One"
            strPartSelect = "a"
            cmdViewPart.Text = "View Part Two"
        End If

        ' Runs after strPartSelect changes, so the dec fields get the defaults of the part now
        ' shown (for example 1000 rather than 100 when moving to "b").
        Reset_Fields()
        bolLoad = Load_JeopardyEdit()
        ' In Visual Basic a string compared with Nothing matches the empty string too, so an empty
        ' saved text does not overwrite what Load_JeopardyEdit put in the box.
        If Not strTitle = Nothing Then
            txtTitleCat07.Text = strTitle
        End If
        If Not strQ01 = Nothing Then
            txtQ01Cat07.Text = strQ01
        End If
        If Not strA01 = Nothing Then
            txtA01Cat07.Text = strA01
        End If
        
        ' A name in strQ7 whose file exists under Pic_Path shows the picture and gives the "Left"
        ' icon; a name with no file gives the "Right" icon but leaves the picture box as it is.
        If Not strQ7 = Nothing Then
            If System.IO.File.Exists(Pic_Path() & strQ7) Then
                oleQ01Cat07.Image = System.Drawing.Bitmap.FromFile(Pic_Path() & strQ7)
                strIcon = Icon_Path("Left")
            Else
                strIcon = Icon_Path("Right")
            End If
            cmdPicQ1C7.Image = System.Drawing.Bitmap.FromFile(strIcon)
        Else
            ' With no name the picture is cleared and the "Right" icon shown.
            oleQ01Cat07.Image = Nothing
            strIcon = Icon_Path("Right")
            cmdPicQ1C7.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

        ' Same rule as the question picture above, for the category 7 answer picture and its
        ' button.
        If Not strA7 = Nothing Then
            If System.IO.File.Exists(Pic_Path() & strA7) Then
                oleA01Cat07.Image = System.Drawing.Bitmap.FromFile(Pic_Path() & strA7)
                strIcon = Icon_Path("Left")
            Else
                strIcon = Icon_Path("Right")
            End If
            cmdPicA1C7.Image = System.Drawing.Bitmap.FromFile(strIcon)
        Else
            oleA01Cat07.Image = Nothing
            strIcon = Icon_Path("Right")
            cmdPicA1C7.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub

    ''' <summary>
    ''' A non-empty title is saved as a new subject with Save_Jeopardy(True, False). On success the
    ''' combo comes back showing strSubjGroup, and the values of strSubjGroup and lngSubjectID after
    ''' the save are copied into clsTeam. An empty title can prompt the user, depending on
    ''' bolToggle.
    ''' </summary>
    Private Sub txtSubjGroup_LostFocus(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtSubjGroup.LostFocus

        If Not txtSubjGroup.Text = vbNullString Then
            ' Re-enables the delete menu that New_Record turned off.
            mnuDeleteRec.Enabled = True
            bolSaved = False
            ' bolSaved is set False first, so a failed save leaves it False and skips the block
            ' below.
            bolSaved = Save_Jeopardy(True, False)
            If bolSaved Then
                ' The new subject's rows are added to an empty recordset.
                rstData = New ADODB.Recordset
                rstData.CursorLocation = ADODB.CursorLocationEnum.adUseClient
                rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory, curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble FROM tblCatagories WHERE txtTwoPartId = 'c'", cnn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
                cboSubjGroup.Visible = True
                cboSubjGroup.Text = strSubjGroup
                ' The title is added to the combo list so it can be picked later without reloading
                ' the list.
                cboSubjGroup.Items.Add(strSubjGroup)
                clsTeam.SubjectIdent = lngSubjectID
                clsTeam.SubjectTitle = strSubjGroup
                txtSubjGroup.Visible = False
            End If
        Else
            ' After the user answers Yes, bolToggle becomes True, so later empty losses of focus
            ' in this code prompt no more.
            If Not bolToggle Then
                ' The focus and the close wait until the click that moved the focus is handled.
                If MessageBox.Show("You must enter a valid Subject Title prior to entering the data fields, do you wish to continue?", "Error", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    BeginInvoke(New MethodInvoker(AddressOf txtSubjGroup.Focus))
                    bolToggle = True
                Else
                    ' Declining closes this form; JeopardyEdit_Closed then saves and opens the
                    ' main form.
                    BeginInvoke(New MethodInvoker(AddressOf Close))
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves once more on close, opens a new main form, then drops this form's references to the
    ''' recordsets and the connection.
    ''' </summary>
    Private Sub JeopardyEdit_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed

        bolRecChange = False
        bolSaved = Save_Jeopardy(False, True)
        Dim frm As JeopardyMain = New JeopardyMain
        frm.Show()
        rstData = Nothing
        rstSubject = Nothing
        cnn = Nothing

    End Sub

    ''' <summary>
    ''' The wait cursor is set before the report form is built, so it shows while the form is
    ''' created and shown.
    ''' </summary>
    Private Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click

        Cursor.Current = Cursors.WaitCursor
        Dim frm As AnsShtReport = New AnsShtReport
        frm.Show()

    End Sub

    ''' <summary>
    ''' Toggles the picture on question 1 of category 1. The name passed to Load_Picture is the
    ''' subject ID, "C" and the category, "Q" and the slot, then the part letter: subject 42 in part
    ''' "b" gives "42C1Q1b". The second argument is True for every question button here and False
    ''' for every answer button. The icon is swapped only when Load_Picture returns True, so a
    ''' failed load leaves the old icon.
    ''' </summary>
    Private Sub cmdPicQ1C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ1C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        ' No picture shown means this click attaches one (bolAdd True), and the icon becomes
        ' "Left"; an existing picture means it is removed (bolAdd False), and the icon becomes
        ' "Right".
        If oleQ01Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1Q1a"
        Else
            strPicOne = lngSubjectID.ToString & "C1Q1b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            ' The old image is dropped before the new icon is read, so the button never shows a
            ' stale icon if FromFile throws and the sub exits through ErrHnd.
            cmdPicQ1C1.Image = Nothing
            cmdPicQ1C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 1 of category 1, with False passed to Load_Picture; subject 7 in part "a" gives
    ''' "7C1A1a".
    ''' </summary>
    Private Sub cmdPicA1C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA1C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA01Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1A1a"
        Else
            strPicOne = lngSubjectID.ToString & "C1A1b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA1C1.Image = Nothing
            cmdPicA1C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 2 of category 1; subject 42 in part "a" gives "42C1Q2a".
    ''' </summary>
    Private Sub cmdPicQ2C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ2C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ02Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1Q2a"
        Else
            strPicOne = lngSubjectID.ToString & "C1Q2b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ2C1.Image = Nothing
            cmdPicQ2C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 2 of category 1; the picture box checked is oleA02Cat01, so adding or removing
    ''' follows that box alone.
    ''' </summary>
    Private Sub cmdPicA2C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA2C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA02Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1A2a"
        Else
            strPicOne = lngSubjectID.ToString & "C1A2b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA2C1.Image = Nothing
            cmdPicA2C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 3 of category 1; in part "b" the name ends in "C1Q3b".
    ''' </summary>
    Private Sub cmdPicQ3C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ3C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ03Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1Q3a"
        Else
            strPicOne = lngSubjectID.ToString & "C1Q3b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ3C1.Image = Nothing
            cmdPicQ3C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 3 of category 1, passing False to Load_Picture like the other answer buttons.
    ''' </summary>
    Private Sub cmdPicA3C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA3C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA03Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1A3a"
        Else
            strPicOne = lngSubjectID.ToString & "C1A3b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA3C1.Image = Nothing
            cmdPicA3C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 4 of category 1; subject 3 in part "a" gives "3C1Q4a".
    ''' </summary>
    Private Sub cmdPicQ4C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ4C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ04Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1Q4a"
        Else
            strPicOne = lngSubjectID.ToString & "C1Q4b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ4C1.Image = Nothing
            cmdPicQ4C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 4 of category 1; the icon changes only when Load_Picture reports success.
    ''' </summary>
    Private Sub cmdPicA4C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA4C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA04Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1A4a"
        Else
            strPicOne = lngSubjectID.ToString & "C1A4b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA4C1.Image = Nothing
            cmdPicA4C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 5 of category 1; subject 42 in part "b" gives "42C1Q5b".
    ''' </summary>
    Private Sub cmdPicQ5C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ5C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ05Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1Q5a"
        Else
            strPicOne = lngSubjectID.ToString & "C1Q5b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ5C1.Image = Nothing
            cmdPicQ5C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 5 of category 1; the name ends in "C1A5a" or "C1A5b" depending on strPartSelect.
    ''' </summary>
    Private Sub cmdPicA5C1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA5C1.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA05Cat01.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C1A5a"
        Else
            strPicOne = lngSubjectID.ToString & "C1A5b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA5C1.Image = Nothing
            cmdPicA5C1.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 1 of category 2; the category digit in the name becomes 2, so subject 42 in part
    ''' "a" gives "42C2Q1a".
    ''' </summary>
    Private Sub cmdPicQ1C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ1C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ01Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2Q1a"
        Else
            strPicOne = lngSubjectID.ToString & "C2Q1b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ1C2.Image = Nothing
            cmdPicQ1C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 1 of category 2; an empty oleA01Cat02 means adding, with the "Left" icon.
    ''' </summary>
    Private Sub cmdPicA1C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA1C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA01Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2A1a"
        Else
            strPicOne = lngSubjectID.ToString & "C2A1b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA1C2.Image = Nothing
            cmdPicA1C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 2 of category 2; in part "b" the name ends in "C2Q2b".
    ''' </summary>
    Private Sub cmdPicQ2C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ2C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ02Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2Q2a"
        Else
            strPicOne = lngSubjectID.ToString & "C2Q2b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ2C2.Image = Nothing
            cmdPicQ2C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 2 of category 2; a picture already in oleA02Cat02 means removing, with the "Right"
    ''' icon.
    ''' </summary>
    Private Sub cmdPicA2C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA2C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA02Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2A2a"
        Else
            strPicOne = lngSubjectID.ToString & "C2A2b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA2C2.Image = Nothing
            cmdPicA2C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 3 of category 2; subject 15 in part "a" gives "15C2Q3a".
    ''' </summary>
    Private Sub cmdPicQ3C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ3C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ03Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2Q3a"
        Else
            strPicOne = lngSubjectID.ToString & "C2Q3b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ3C2.Image = Nothing
            cmdPicQ3C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 3 of category 2, passing False to Load_Picture.
    ''' </summary>
    Private Sub cmdPicA3C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA3C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA03Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2A3a"
        Else
            strPicOne = lngSubjectID.ToString & "C2A3b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA3C2.Image = Nothing
            cmdPicA3C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Question 4 of category 2; an empty oleQ04Cat02 sends bolAdd True to Load_Picture.
    ''' </summary>
    Private Sub cmdPicQ4C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ4C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleQ04Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2Q4a"
        Else
            strPicOne = lngSubjectID.ToString & "C2Q4b"
        End If

        bolLoad = Load_Picture(strPicOne, True, bolAdd)
        If bolLoad Then
            cmdPicQ4C2.Image = Nothing
            cmdPicQ4C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub


    ''' <summary>
    ''' Answer 4 of category 2; subject 42 in part "b" gives "42C2A4b".
    ''' </summary>
    Private Sub cmdPicA4C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA4C2.Click
        On Error GoTo ErrHnd
        Dim bolAdd, bolLoad As Boolean
        Dim strIcon, strPicOne As String

        If oleA04Cat02.Image Is Nothing Then
            bolAdd = True
            strIcon = Icon_Path("Left")
        Else
            bolAdd = False
            strIcon = Icon_Path("Right")
        End If
        If strPartSelect = "a" Then
            strPicOne = lngSubjectID.ToString & "C2A4a"
        Else
            strPicOne = lngSubjectID.ToString & "C2A4b"
        End If

        bolLoad = Load_Picture(strPicOne, False, bolAdd)
        If bolLoad Then
            cmdPicA4C2.Image = Nothing
            cmdPicA4C2.Image = System.Drawing.Bitmap.FromFile(strIcon)
        End If

ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere

    End Sub

End Class
