Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class JeopardyEdit

    ''' <summary>
    ''' Writes the subject record, the 31 board rows of the current part, or both, depending on the
    ''' two flags. Returns True only when every requested step finished. Returns False when the
    ''' title check fails, a point value is not a number or any run-time error occurs. With both
    ''' flags False nothing is touched and True is returned.
    ''' </summary>
    Private Function Save_Jeopardy(ByVal bolModSubj As Boolean, ByVal bolModData As Boolean) As Boolean
        ' Every error from here on, including ADO errors inside the loop, jumps to ErrHnd and returns
        ' False with no message. Rows already passed to Update are not undone. A row that was
        ' started with AddNew or edited but not yet updated is left pending on the recordset.
        On Error GoTo ErrHnd
        ' ii is the board row number, from 1 to 31. Each pass uses it three times: it picks the
        ' stored id, picks the category suffix and chooses the branch that reads that cell's
        ' controls. A change to the number of rows has to change all three together, along with
        ' the loop bound.
        Dim ii As Integer
        ' bolNewRow is decided once, before the loop, from whether rstData is empty. It stays
        ' fixed for all 31 passes. It is local, so nothing about it survives the call, and it is
        ' separate from the form-level bolNewRec that describes the subject.
        Dim bolNewRow As Boolean

        ' The title comes from the text box for a new subject and from the combo box for an
        ' existing one, so the caller must set bolNewRec before this runs. Only an empty string
        ' fails the check; a title made of spaces passes.
        If bolModSubj = True Then
            ' bolNewRec is shared with the rest of the form, and this method changes it itself.
            ' After a subject write it becomes False, so a second call on the same form checks the
            ' combo box instead of the text box.
            If bolNewRec Then
                ' In Visual Basic an empty string and vbNullString compare equal with =. This test
                ' therefore catches a text box that was never typed in as well as one that was
                ' cleared.
                If Me.txtSubjGroup.Text = vbNullString Then
                    ' The message box is modal. The method waits here until the user closes it,
                    ' and only then moves focus and returns False.
                    MessageBox.Show("You must have a valid Subject Title", "Error", MessageBoxButtons.OK)
                    ' Focus goes to the box that failed, so the user can type a title straight
                    ' away and save again.
                    Me.txtSubjGroup.Focus()
                    ' Leaving through ErrHnd also skips the board rows, even when bolModData is True.
                    GoTo ErrHnd
                End If
            Else
                ' For an existing subject the combo box text is what gets checked, whether the
                ' user picked an entry from the list or typed over it.
                If Me.cboSubjGroup.Text = vbNullString Then
                    MessageBox.Show("You must have a valid Subject Title", "Error", MessageBoxButtons.OK)
                    Me.cboSubjGroup.Focus()
                    ' Returning here writes nothing at all. The subject record has not been
                    ' touched yet and the board section never starts, so both recordsets are
                    ' exactly as they were before the call.
                    GoTo ErrHnd
                End If
            End If
            ' rstSubject is a form-level recordset. This method never moves it, so the record that
            ' is written or read below is the one the caller left current.
            With Me.rstSubject
                ' EOF and BOF both True means the subject recordset holds no rows at all.
                If .EOF And .BOF Then
                    ' This branch runs whatever bolSaved holds, and it takes the title from
                    ' txtSubjGroup on both the new and the existing path. For example, with
                    ' bolNewRec False and an empty table, the name stored is the text box
                    ' contents, although the check above looked at cboSubjGroup.
                    .AddNew()
                    .Fields("txtSubjectName").Value = txtSubjGroup.Text
                    ' The two-part flag is the Checked state of chkTwoPart at the moment of
                    ' saving, stored as True or False.
                    .Fields("chkTwoPart").Value = chkTwoPart.Checked
                    ' After Update the appended record stays current. That lets the id be read
                    ' back below without a search, and it is the id the table just assigned to
                    ' this subject.
                    .Update()
                    ' As below, the subject now counts as saved and existing.
                    bolSaved = True
                    bolNewRec = False
                Else
                    ' Once bolSaved is True, the subject record is not written again. Later calls
                    ' only read its id and name below.
                    If Not bolSaved Then
                        ' With bolSaved False and bolNewRec True, the form holds a subject the
                        ' table does not have yet. A record is appended next to the rows already
                        ' there.
                        If bolNewRec Then
                            ' The new id is the autonumber, read back below after Update.
                            .AddNew()
                            ' The name comes from txtSubjGroup only here and in the empty-table
                            ' branch above. The rename path below takes it from cboSubjGroup.
                            .Fields("txtSubjectName").Value = txtSubjGroup.Text
                        Else
                            ' This renames whatever record rstSubject currently points at. The
                            ' caller must move it to the selected subject first.
                            .Fields("txtSubjectName").Value = cboSubjGroup.Text
                        End If

                        ' The two-part flag is written on both the append and the rename path.
                        ' Once bolSaved is True this whole block is skipped, so a later change to
                        ' chkTwoPart is not stored by this method.
                        .Fields("chkTwoPart").Value = chkTwoPart.Checked
                        ' Update commits the name and flag before any board row is touched. A
                        ' later failure in the board section does not undo this write, and the
                        ' method still returns False.
                        .Update()
                        ' From here on this subject is treated as existing. Later calls skip the
                        ' write above, and the title check uses the combo box.
                        bolSaved = True
                        bolNewRec = False
                    End If
                End If
                ' These are read from the current record on every path, including calls that write
                ' nothing, so they follow the recordset position. lngSubjectID becomes the family
                ' key and the prefix of every category id written below.
                lngSubjectID = .Fields("lngAutoID").Value
                ' strSubjGroup gets the name as the record holds it. On the paths that write, that
                ' is the title just stored. On a call where bolSaved was already True, it is
                ' whichever record is current, and that name can differ from what the boxes on the
                ' form show.
                strSubjGroup = .Fields("txtSubjectName").Value
            End With
        End If

        ' When bolModSubj is False, lngSubjectID keeps whatever an earlier call left in it, and
        ' every board row below is keyed to that value.
        If bolModData Then
            ' Every point value must be a number before any board row is written, so that a typing
            ' error neither stops the save part way nor is stored.
            For Each tp As TabPage In tabJeopardy.TabPages
                ' Only controls placed directly on each tab page are examined, because a Controls
                ' collection lists only direct children. A value box inside a panel or group box
                ' on a page is not checked by this scan.
                For Each ctl As Control In tp.Controls
                    ' An empty box passes here because the row writer later replaces it with a
                    ' default. Each non-empty box whose name starts with "dec" must pass
                    ' IsNumeric. The text itself is not changed or trimmed, and it is stored
                    ' exactly as typed.
                    If ctl.Name.StartsWith("dec") AndAlso ctl.Text <> vbNullString AndAlso Not IsNumeric(ctl.Text) Then
                        ' The scan stops at the first failing box and shows that box's text. With
                        ' two bad values the user sees one message per save attempt and must save
                        ' again to find the second.
                        MessageBox.Show("The point value " & ctl.Text & " is not a number", "Error", MessageBoxButtons.OK)
                        ' No board row has been written at this point. When bolModSubj is also
                        ' True, though, the subject record was already written and bolSaved set
                        ' above. That subject change stays even though False is returned.
                        GoTo ErrHnd
                    End If
                Next
            Next
            ' rstData is a form-level recordset. This method only calls MoveFirst and MoveNext on
            ' it, so which rows it holds, and in what order, is set entirely by the caller.
            With rstData
                ' An empty board recordset means all 31 rows are appended with AddNew. Otherwise
                ' the existing rows are overwritten, starting from the first. bolNewRow describes
                ' the board rows; bolNewRec keeps describing the subject.
                If .EOF And .BOF Then
                    ' All 31 passes will call AddNew. The choice is made here once and is not
                    ' checked again for each row.
                    bolNewRow = True
                Else
                    ' Existing rows are edited in place. No AddNew is called on this path, so the
                    ' number of rows in the recordset never grows during an overwrite.
                    bolNewRow = False
                    ' Existing rows are overwritten by position, not by key. The recordset must
                    ' hold the 31 rows of this subject and part in board order: five rows of
                    ' category 1, then category 2, and so on, with the final question last. With
                    ' fewer than 31 rows, MoveNext reaches EOF and the next field write raises an
                    ' error. The save then ends with False part way through the board.
                    .MoveFirst()
                End If
                ' Starting at 1 makes the first pass question 1 of category 1, with id 1 in part
                ' "a" or 32 in any other part.
                ii = 1
               ' The body runs exactly 31 times, with ii from 1 to 31. Rows 1 to 30 are six
               ' categories of five questions, and row 31 is the final question.
               Do
                    ' For appended rows a fresh record is started on each pass. For existing rows
                    ' the fields below overwrite the record that MoveNext left current.
                    If bolNewRow Then .AddNew()
                    'Set up the identifier for the record
                    If strPartSelect = "a" Then
                        ' Part "a" rows get ids 1 to 31 and any other part gets 32 to 62. For
                        ' example, row 7 of part "b" is 7 + 31 = 38. The id depends only on row
                        ' and part, so every subject writes the same ids, and rows of different
                        ' subjects differ only by lngFamKey.
                        .Fields("lngAutoID").Value = ii
                    Else
                        ' Any strPartSelect not equal to "a" lands here, so the ids fall in
                        ' exactly two ranges. Row 31 of such a part gets 62, the largest id this
                        ' method writes.
                        .Fields("lngAutoID").Value = ii + 31
                    End If
                    ' The key is written on overwritten rows too. Each row at a given position is
                    ' therefore tied to the current subject, whatever subject it held before.
                    .Fields("lngFamKey").Value = lngSubjectID
                    ' The part letter and lngFamKey together identify the 31 rows of one part of
                    ' one subject.
                    .Fields("txtTwoPartId").Value = strPartSelect

                    'Name the Catagory
                    Select Case ii
                        ' The category id is the subject id followed by "CatNN", where NN = (ii -
                        ' 1) \ 5 + 1 for rows 1 to 30. For example, subject 12 at row 7 gives
                        ' "12Cat02". The part letter is not included, so both parts of one subject
                        ' share category ids and are told apart only by txtTwoPartId.
                        Case 1 To 5 : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat01"
                        ' For example, subject 4 at row 10 gives "4Cat02", because (10 - 1) \ 5 +
                        ' 1 = 2.
                        Case 6 To 10 : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat02"
                        ' Row 15 still gives Cat03, because (15 - 1) \ 5 + 1 = 3. Row 16 moves on
                        ' to Cat04.
                        Case 11 To 15 : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat03"
                        Case 16 To 20 : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat04"
                        Case 21 To 25 : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat05"
                        ' Subject 12 at row 26 gives "12Cat06". This is the last five-row category
                        ' before the final question.
                        Case 26 To 30 : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat06"
                        ' Only row 31, the final question, reaches Case Else, because the loop
                        ' stops at 31.
                        Case Else : .Fields("txtCatID").Value = lngSubjectID.ToString & "Cat07"
                    End Select

                    ' Each case fills one board cell. Rows 1 to 30 follow one pattern, and only
                    ' the controls and the default values differ.
                    Select Case ii
                        ' Row 1 is question 1 of category 1. It reads dec01Cat01, txtTitleCat01,
                        ' txtQ01Cat01, txtA01Cat01 and chkC1Dbl1. Every later row reads the same
                        ' kind of set, with the question and category numbers in the control names
                        ' changed.
                        Case 1
                            ' curQuestValue takes the box text as typed, checked to be a number
                            ' above. An empty box gives the default of position times 100 in part
                            ' "a" and position times 1000 otherwise. For example, the third
                            ' question of a category gets 300 or 3000.
                            If Me.dec01Cat01.Text <> vbNullString Then
                                ' The text is handed to the field as typed, for example "250" in
                                ' place of the default 100. Between this box and the field there
                                ' is only the IsNumeric scan above.
                                .Fields("curQuestValue").Value = Me.dec01Cat01.Text
                            Else
                                ' The default depends only on the part letter and the position in
                                ' the category. Two subjects saved with empty value boxes
                                ' therefore get identical point values.
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 100
                                Else
                                    .Fields("curQuestValue").Value = 1000
                                End If

                            End If
                            ' bytSubSort is the position within the category, from 1 to 5, and
                            ' restarts at 1 for each category.
                            .Fields("bytSubSort").Value = 1
                            ' An empty title stores the placeholder "Catagory 01" instead of an
                            ' empty value. The same title is written to all five rows of the
                            ' category.
                            If txtTitleCat01.Text = vbNullString Then
                                ' The placeholder is stored as text in the field. Either way the
                                ' stored title of this category is never empty.
                                .Fields("txtCatagory").Value = "Catagory 01"
                            Else
                                ' The title is stored exactly as typed, including any leading or
                                ' trailing spaces, because nothing here trims it.
                                .Fields("txtCatagory").Value = Me.txtTitleCat01.Text
                            End If
                            ' The question and answer are written only when the box has text. On
                            ' an overwritten row, clearing a box keeps the text stored earlier. On
                            ' an appended row the field keeps its default.
                            If Me.txtQ01Cat01.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat01.Text
                            End If
                            If txtA01Cat01.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat01.Text
                            End If
                            ' The bonus flag is always written, so unchecking it clears a flag
                            ' stored earlier. The question and answer above behave differently.
                            If Me.chkC1Dbl1.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Rows 2 to 5 repeat row 1 for questions 2 to 5 of category 1. The default
                        ' value rises by 100, or by 1000 outside part "a", per row.
                        Case 2
                            ' Row 2 is question 2 of category 1: id 2 or 33, a category id ending
                            ' in Cat01, bytSubSort 2 and a default of 200 or 2000. It reads
                            ' dec02Cat01, txtQ02Cat01, txtA02Cat01 and chkC1Dbl2, and it shares
                            ' txtTitleCat01 with rows 1 to 5.
                            If Me.dec02Cat01.Text <> vbNullString Then
                                ' For example, typing 250 in dec02Cat01 stores 250 on this row and
                                ' the default 200 is not used. A typed value and the default are
                                ' never combined.
                                .Fields("curQuestValue").Value = Me.dec02Cat01.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 200
                                Else
                                    .Fields("curQuestValue").Value = 2000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 2
                            ' txtTitleCat01 is read again on each of its five rows, so all five
                            ' get the same text. The method stores the category title only inside
                            ' these board rows.
                            If txtTitleCat01.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 01"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat01.Text
                            End If
                            .Fields("bytSubSort").Value = 2
                            If Me.txtQ02Cat01.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ02Cat01.Text
                            End If
                            If txtA02Cat01.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA02Cat01.Text
                            End If
                            ' Each bonus checkbox is written on its own row. Nothing here limits
                            ' how many cells in a category or on the board may have chkDouble set
                            ' to True.
                            If Me.chkC1Dbl2.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 3 is question 3 of category 1: id 3 in part "a" or 34 otherwise,
                        ' bytSubSort 3, and a default of 300 or 3000 when dec03Cat01 is empty.
                        Case 3
                            If Me.dec03Cat01.Text <> vbNullString Then
                                ' A typed 0 is not an empty box. It passes the scan as a number
                                ' and is stored as 0, not replaced by 300.
                                .Fields("curQuestValue").Value = Me.dec03Cat01.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 300
                                Else
                                    .Fields("curQuestValue").Value = 3000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 3
                            If txtTitleCat01.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 01"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat01.Text
                            End If
                            If Me.txtQ03Cat01.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ03Cat01.Text
                            End If
                            If txtA03Cat01.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA03Cat01.Text
                            End If
                            If Me.chkC1Dbl3.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 4 reads dec04Cat01, txtQ04Cat01, txtA04Cat01 and chkC1Dbl4. Its id
                        ' is 4 or 35, and an empty value box gives 400 or 4000.
                        Case 4
                            If Me.dec04Cat01.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec04Cat01.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 400
                                Else
                                    .Fields("curQuestValue").Value = 4000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 4
                            If txtTitleCat01.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 01"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat01.Text
                            End If
                            If Me.txtQ04Cat01.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ04Cat01.Text
                            End If
                            If txtA04Cat01.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA04Cat01.Text
                            End If
                            If Me.chkC1Dbl4.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 5 closes category 1: id 5 or 36, bytSubSort 5, and a default of 500
                        ' or 5000. The next pass switches to the Cat02 controls, and bytSubSort
                        ' starts again at 1.
                        Case 5
                            If Me.dec05Cat01.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec05Cat01.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 500
                                Else
                                    .Fields("curQuestValue").Value = 5000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 5
                            If txtTitleCat01.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 01"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat01.Text
                            End If
                            If Me.txtQ05Cat01.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ05Cat01.Text
                            End If
                            If txtA05Cat01.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA05Cat01.Text
                            End If
                            If Me.chkC1Dbl5.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Rows 6 to 10 are category 2. The position and the default value start
                        ' again at 1 and 100, or 1000.
                        Case 6
                            ' Row 6 is question 1 of category 2: id 6 or 37 and a category id such
                            ' as "12Cat02" for subject 12. Its title falls back to "Catagory 02"
                            ' when txtTitleCat02 is empty.
                            If Me.dec01Cat02.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec01Cat02.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 100
                                Else
                                    .Fields("curQuestValue").Value = 1000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 1
                            If txtTitleCat02.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 02"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat02.Text
                            End If
                            If Me.txtQ01Cat02.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat02.Text
                            End If
                            If txtA01Cat02.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat02.Text
                            End If
                            If Me.chkC2Dbl1.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 7 gets bytSubSort 2 and a default of 200 or 2000 when dec02Cat02 is
                        ' empty, and it takes its bonus flag from chkC2Dbl2.
                        Case 7
                            If Me.dec02Cat02.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec02Cat02.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 200
                                Else
                                    .Fields("curQuestValue").Value = 2000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 2
                            If txtTitleCat02.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 02"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat02.Text
                            End If
                            If Me.txtQ02Cat02.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ02Cat02.Text
                            End If
                            If txtA02Cat02.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA02Cat02.Text
                            End If
                            If Me.chkC2Dbl2.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 8 is question 3 of category 2: id 8 or 39, bytSubSort 3, and a
                        ' default of 300 or 3000 from an empty dec03Cat02.
                        Case 8
                            If Me.dec03Cat02.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec03Cat02.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 300
                                Else
                                    .Fields("curQuestValue").Value = 3000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 3
                            If txtTitleCat02.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 02"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat02.Text
                            End If
                            If Me.txtQ03Cat02.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ03Cat02.Text
                            End If
                            If txtA03Cat02.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA03Cat02.Text
                            End If
                            If Me.chkC2Dbl3.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 9 is question 4 of category 2: id 9 or 40, bytSubSort 4, and a
                        ' default of 400 or 4000. It reads the controls ending in Cat02 with
                        ' position 04.
                        Case 9
                            If Me.dec04Cat02.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec04Cat02.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 400
                                Else
                                    .Fields("curQuestValue").Value = 4000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 4
                            If txtTitleCat02.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 02"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat02.Text
                            End If
                            If Me.txtQ04Cat02.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ04Cat02.Text
                            End If
                            If txtA04Cat02.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA04Cat02.Text
                            End If
                            If Me.chkC2Dbl4.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 10 ends category 2: id 10 or 41, bytSubSort 5, and a default of 500
                        ' or 5000 when dec05Cat02 is empty.
                        Case 10
                            If Me.dec05Cat02.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec05Cat02.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 500
                                Else
                                    .Fields("curQuestValue").Value = 5000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 5
                            If txtTitleCat02.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 02"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat02.Text
                            End If
                            If Me.txtQ05Cat02.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ05Cat02.Text
                            End If
                            If txtA05Cat02.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA05Cat02.Text
                            End If
                            If Me.chkC2Dbl5.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Rows 11 to 15 are category 3, with position and defaults restarting as
                        ' in category 1.
                        Case 11
                            ' Row 11 opens category 3: id 11 or 42, suffix Cat03, and bytSubSort
                            ' back at 1 with a default of 100 or 1000. An empty txtTitleCat03
                            ' stores "Catagory 03".
                            If Me.dec01Cat03.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec01Cat03.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 100
                                Else
                                    .Fields("curQuestValue").Value = 1000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 1
                            If txtTitleCat03.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 03"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat03.Text
                            End If
                            If Me.txtQ01Cat03.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat03.Text
                            End If
                            If txtA01Cat03.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat03.Text
                            End If
                            If Me.chkC3Dbl1.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 12 is question 2 of category 3: id 12 or 43, bytSubSort 2, a default
                        ' of 200 or 2000, and its bonus flag from chkC3Dbl2.
                        Case 12
                            If Me.dec02Cat03.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec02Cat03.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 200
                                Else
                                    .Fields("curQuestValue").Value = 2000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 2
                            If txtTitleCat03.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 03"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat03.Text
                            End If
                            If Me.txtQ02Cat03.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ02Cat03.Text
                            End If
                            If txtA02Cat03.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA02Cat03.Text
                            End If
                            If Me.chkC3Dbl2.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 13 is the middle question of category 3: id 13 or 44, bytSubSort 3,
                        ' and a default of 300 or 3000.
                        Case 13
                            If Me.dec03Cat03.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec03Cat03.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 300
                                Else
                                    .Fields("curQuestValue").Value = 3000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 3
                            If txtTitleCat03.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 03"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat03.Text
                            End If
                            If Me.txtQ03Cat03.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ03Cat03.Text
                            End If
                            If txtA03Cat03.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA03Cat03.Text
                            End If
                            If Me.chkC3Dbl3.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 14 is question 4 of category 3: id 14 or 45, bytSubSort 4, and a
                        ' default of 400 or 4000 from an empty dec04Cat03.
                        Case 14
                            If Me.dec04Cat03.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec04Cat03.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 400
                                Else
                                    .Fields("curQuestValue").Value = 4000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 4
                            If txtTitleCat03.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 03"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat03.Text
                            End If
                            If Me.txtQ04Cat03.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ04Cat03.Text
                            End If
                            If txtA04Cat03.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA04Cat03.Text
                            End If
                            If Me.chkC3Dbl4.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 15 ends category 3: id 15 or 46 and bytSubSort 5. Unless dec05Cat03
                        ' holds text, it gets the category's largest default, 500 or 5000.
                        Case 15
                            If Me.dec05Cat03.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec05Cat03.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 500
                                Else
                                    .Fields("curQuestValue").Value = 5000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 5
                            If txtTitleCat03.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 03"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat03.Text
                            End If
                            If Me.txtQ05Cat03.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ05Cat03.Text
                            End If
                            If txtA05Cat03.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA05Cat03.Text
                            End If
                            If Me.chkC3Dbl5.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Rows 16 to 20 are category 4, with position and defaults restarting as
                        ' in category 1.
                        Case 16
                            ' Row 16 opens category 4: id 16 or 47, suffix Cat04, bytSubSort 1,
                            ' and a default of 100 or 1000. An empty txtTitleCat04 stores
                            ' "Catagory 04".
                            If Me.dec01Cat04.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec01Cat04.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 100
                                Else
                                    .Fields("curQuestValue").Value = 1000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 1
                            If txtTitleCat04.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 04"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat04.Text
                            End If
                            If Me.txtQ01Cat04.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat04.Text
                            End If
                            If txtA01Cat04.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat04.Text
                            End If
                            If Me.chkC4Dbl1.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 17 is question 2 of category 4: id 17 or 48, bytSubSort 2, and a
                        ' default of 200 or 2000.
                        Case 17
                            If Me.dec02Cat04.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec02Cat04.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 200
                                Else
                                    .Fields("curQuestValue").Value = 2000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 2
                            If txtTitleCat04.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 04"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat04.Text
                            End If
                            If Me.txtQ02Cat04.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ02Cat04.Text
                            End If
                            If txtA02Cat04.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA02Cat04.Text
                            End If
                            If Me.chkC4Dbl2.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 18 is question 3 of category 4: id 18 or 49, bytSubSort 3, and a
                        ' default of 300 or 3000 from an empty dec03Cat04.
                        Case 18
                            If Me.dec03Cat04.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec03Cat04.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 300
                                Else
                                    .Fields("curQuestValue").Value = 3000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 3
                            If txtTitleCat04.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 04"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat04.Text
                            End If
                            If Me.txtQ03Cat04.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ03Cat04.Text
                            End If
                            If txtA03Cat04.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA03Cat04.Text
                            End If
                            If Me.chkC4Dbl3.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 19 is question 4 of category 4: id 19 or 50, bytSubSort 4, and a
                        ' default of 400 or 4000. Its bonus flag comes from chkC4Dbl4.
                        Case 19
                            If Me.dec04Cat04.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec04Cat04.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 400
                                Else
                                    .Fields("curQuestValue").Value = 4000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 4
                            If txtTitleCat04.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 04"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat04.Text
                            End If
                            If Me.txtQ04Cat04.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ04Cat04.Text
                            End If
                            If txtA04Cat04.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA04Cat04.Text
                            End If
                            If Me.chkC4Dbl4.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 20 ends category 4: id 20 or 51, bytSubSort 5, and a default of 500
                        ' or 5000.
                        Case 20
                            If Me.dec05Cat04.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec05Cat04.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 500
                                Else
                                    .Fields("curQuestValue").Value = 5000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 5
                            If txtTitleCat04.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 04"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat04.Text
                            End If
                            If Me.txtQ05Cat04.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ05Cat04.Text
                            End If
                            If txtA05Cat04.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA05Cat04.Text
                            End If
                            If Me.chkC4Dbl5.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Rows 21 to 25 are category 5, with position and defaults restarting as
                        ' in category 1.
                        Case 21
                            ' Row 21 opens category 5: id 21 or 52, suffix Cat05, bytSubSort 1,
                            ' and a default of 100 or 1000. An empty txtTitleCat05 stores
                            ' "Catagory 05".
                            If Me.dec01Cat05.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec01Cat05.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 100
                                Else
                                    .Fields("curQuestValue").Value = 1000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 1
                            If txtTitleCat05.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 05"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat05.Text
                            End If
                            If Me.txtQ01Cat05.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat05.Text
                            End If
                            If txtA01Cat05.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat05.Text
                            End If
                            If Me.chkC5Dbl1.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 22 is question 2 of category 5: id 22 or 53, bytSubSort 2, and a
                        ' default of 200 or 2000.
                        Case 22
                            If Me.dec02Cat05.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec02Cat05.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 200
                                Else
                                    .Fields("curQuestValue").Value = 2000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 2
                            If txtTitleCat05.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 05"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat05.Text
                            End If
                            If Me.txtQ02Cat05.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ02Cat05.Text
                            End If
                            If txtA02Cat05.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA02Cat05.Text
                            End If
                            If Me.chkC5Dbl2.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 23 is question 3 of category 5: id 23 or 54, bytSubSort 3, and a
                        ' default of 300 or 3000 from an empty dec03Cat05.
                        Case 23
                            If Me.dec03Cat05.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec03Cat05.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 300
                                Else
                                    .Fields("curQuestValue").Value = 3000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 3
                            If txtTitleCat05.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 05"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat05.Text
                            End If
                            If Me.txtQ03Cat05.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ03Cat05.Text
                            End If
                            If txtA03Cat05.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA03Cat05.Text
                            End If
                            If Me.chkC5Dbl3.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 24 is question 4 of category 5: id 24 or 55, bytSubSort 4, and a
                        ' default of 400 or 4000.
                        Case 24
                            If Me.dec04Cat05.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec04Cat05.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 400
                                Else
                                    .Fields("curQuestValue").Value = 4000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 4
                            If txtTitleCat05.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 05"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat05.Text
                            End If
                            If Me.txtQ04Cat05.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ04Cat05.Text
                            End If
                            If txtA04Cat05.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA04Cat05.Text
                            End If
                            If Me.chkC5Dbl4.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 25 ends category 5: id 25 or 56, bytSubSort 5, and a default of 500
                        ' or 5000, with its bonus flag from chkC5Dbl5.
                        Case 25
                            If Me.dec05Cat05.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec05Cat05.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 500
                                Else
                                    .Fields("curQuestValue").Value = 5000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 5
                            If txtTitleCat05.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 05"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat05.Text
                            End If
                            If Me.txtQ05Cat05.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ05Cat05.Text
                            End If
                            If txtA05Cat05.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA05Cat05.Text
                            End If
                            If Me.chkC5Dbl5.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Rows 26 to 30 are category 6, the last regular category before the final
                        ' question.
                        Case 26
                            ' Row 26 opens category 6: id 26 or 57, suffix Cat06, bytSubSort 1,
                            ' and a default of 100 or 1000. An empty txtTitleCat06 stores
                            ' "Catagory 06".
                            If Me.dec01Cat06.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec01Cat06.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 100
                                Else
                                    .Fields("curQuestValue").Value = 1000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 1
                            If txtTitleCat06.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 06"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat06.Text
                            End If
                            If Me.txtQ01Cat06.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat06.Text
                            End If
                            If txtA01Cat06.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat06.Text
                            End If
                            If Me.chkC6Dbl1.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 27 is question 2 of category 6: id 27 or 58, bytSubSort 2, and a
                        ' default of 200 or 2000.
                        Case 27
                            If Me.dec02Cat06.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec02Cat06.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 200
                                Else
                                    .Fields("curQuestValue").Value = 2000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 2
                            If txtTitleCat06.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 06"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat06.Text
                            End If
                            If Me.txtQ02Cat06.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ02Cat06.Text
                            End If
                            If txtA02Cat06.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA02Cat06.Text
                            End If
                            If Me.chkC6Dbl2.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 28 is question 3 of category 6: id 28 or 59, bytSubSort 3, and a
                        ' default of 300 or 3000 from an empty dec03Cat06.
                        Case 28
                            If Me.dec03Cat06.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec03Cat06.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 300
                                Else
                                    .Fields("curQuestValue").Value = 3000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 3
                            If txtTitleCat06.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 06"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat06.Text
                            End If
                            If Me.txtQ03Cat06.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ03Cat06.Text
                            End If
                            If txtA03Cat06.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA03Cat06.Text
                            End If
                            If Me.chkC6Dbl3.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 29 is question 4 of category 6: id 29 or 60, bytSubSort 4, and a
                        ' default of 400 or 4000.
                        Case 29
                            If Me.dec04Cat06.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec04Cat06.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 400
                                Else
                                    .Fields("curQuestValue").Value = 4000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 4
                            If txtTitleCat06.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 06"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat06.Text
                            End If
                            If Me.txtQ04Cat06.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ04Cat06.Text
                            End If
                            If txtA04Cat06.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA04Cat06.Text
                            End If
                            If Me.chkC6Dbl4.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 30 is the last regular cell: id 30 or 61, bytSubSort 5, and a
                        ' default of 500 or 5000. After it only the final question remains.
                        Case 30
                            If Me.dec05Cat06.Text <> vbNullString Then
                                .Fields("curQuestValue").Value = Me.dec05Cat06.Text
                            Else
                                If strPartSelect = "a" Then
                                    .Fields("curQuestValue").Value = 500
                                Else
                                    .Fields("curQuestValue").Value = 5000
                                End If
                            End If
                            .Fields("bytSubSort").Value = 5
                            If txtTitleCat06.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 06"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat06.Text
                            End If
                            If Me.txtQ05Cat06.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ05Cat06.Text
                            End If
                            If txtA05Cat06.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA05Cat06.Text
                            End If
                            If Me.chkC6Dbl5.Checked Then
                                .Fields("chkDouble").Value = True
                            Else
                                .Fields("chkDouble").Value = False
                            End If
                        ' Row 31 is the final question. It sets no point value and no bonus flag,
                        ' so an overwritten row keeps the ones it had and an appended row gets the
                        ' field defaults.
                        Case 31
                            ' Row 31 reads txtTitleCat07, txtQ01Cat07 and txtA01Cat07. Its id is
                            ' 31 or 62, and the title, question and answer follow the same rules
                            ' as rows 1 to 30: a placeholder for an empty title, and no write for
                            ' an empty question or answer.
                            If txtTitleCat07.Text = vbNullString Then
                                .Fields("txtCatagory").Value = "Catagory 07"
                            Else
                                .Fields("txtCatagory").Value = Me.txtTitleCat07.Text
                            End If
                            If Me.txtQ01Cat07.Text <> vbNullString Then
                                .Fields("memQuestion").Value = Me.txtQ01Cat07.Text
                            End If
                            If txtA01Cat07.Text <> vbNullString Then
                                .Fields("memAnswer").Value = Me.txtA01Cat07.Text
                            End If
                            ' bytSubSort is 1 because the final question is the only row in its
                            ' category. Setting it after the text fields changes nothing, since
                            ' Update writes all the row's fields together.
                            .Fields("bytSubSort").Value = 1
                            ' The two extra fields are written only when bolRecChange is False and
                            ' the held strings are non-empty. In every other case the stored
                            ' values stay as they were.
                            If Not bolRecChange Then
                                ' This method only reads strQ7, strA7 and bolRecChange and never
                                ' resets them. Two saves in a row with the same flags and strings
                                ' write the same values twice.
                                If strQ7 <> vbNullString Then .Fields("txtQuestOle").Value = strQ7
                                ' The answer is checked separately from the question. One of the
                                ' two fields can be written while the other keeps its stored
                                ' value.
                                If strA7 <> vbNullString Then .Fields("txtAnsOle").Value = strA7
                            End If
                    End Select
                    ' Each row is written with Update before moving on, so an error on a later row
                    ' leaves the earlier rows saved.
                    .Update()
                    ' On the overwrite path this steps to the row the next pass will edit. After
                    ' the 31st row it still runs once, so a recordset of exactly 31 rows ends at
                    ' EOF. On the append path the next AddNew starts a new record wherever this
                    ' leaves the position.
                    .MoveNext()
                    ' When ii reaches 32, the test below ends the loop, so the body never runs for
                    ' a row beyond the final question.
                    ii += 1
                Loop While ii <= 31
            End With
        End If
        ' This is reached only when every requested section ran without an error and without a
        ' failed title check.
        Save_Jeopardy = True
        ' Exit Function keeps a successful save from running on into ErrHnd, which would replace
        ' the True result with False.
        Exit Function
ExitHere:
        Exit Function
' Both a failed title check and any run-time error arrive here, and the caller gets False.
ErrHnd:

        ' bolSaved and bolNewRec stay as the subject section left them. If the subject was written
        ' before a board failure, a retry skips the subject write and reads the id from whichever
        ' subject record is current.
        Return False
        Resume ExitHere
    End Function
End Class
