Option Strict Off
Option Explicit On

Imports ADODB
Partial Public Class JeopardyEdit
	''' <summary>
	''' Fills the editor for the current subject and part from tblCatagories, then sets the two-part
	''' check box from rstSubject. Returns False on success and True when any step raises an error.
	''' After an error, the controls already filled keep their new values and the rest keep what
	''' they held before. Controls are only ever written, never cleared first, so a slot with no
	''' row, or a Null text field, keeps whatever it showed before.
	''' </summary>
	Private Function Load_JeopardyEdit() As Boolean
		' Holds the full txtCatID of the current row at first, then only its final character,
		' which alone picks the category; the subject prefix is not checked again here, since the
		' query has already filtered on it.
		Dim strCatID As String
		' Holds first the full picture path built from Pic_Path and a picture column, then the
		' icon path from Icon_Path, so after each block it names whichever file the button image
		' was last loaded from.
		Dim strFile As String
		' Row position inside the current category. As a local Integer it starts at 0, so the
		' first row of any category gets slot 1 even when its reset is skipped, unless an earlier
		' category left a higher count.
		Dim intSwitch As Integer
		' Parity flag for category starts. A local Boolean begins False, which is the state the
		' category-1 branch tests for, so a well-ordered set starts cleanly without an explicit
		' first assignment.
		Dim blnCatSwitch As Boolean
		
		' Every runtime error below jumps to MyError, including .NET exceptions from Substring or
		' Image.FromFile. One bad row or one unreadable picture therefore ends the whole load, and
		' the remaining rows are not shown.
		On Error GoTo MyError
		' rstData is left open when this function returns, whether it succeeds or not.
		rstData = New ADODB.Recordset
		' With a client-side cursor, ADO supplies a static cursor whatever cursor type Open asks
		' for.
		rstData.CursorLocation = CursorLocationEnum.adUseClient
		
		' A category ID begins with the subject number in decimal and then "Cat", so the number
		' of leading characters compared is the digit count of lngSubjectID plus three. Example:
		' subject 42 takes the "< 100" branch and matches "42Cat01" through "42Cat07" through
		' Left([txtCatID],5) = '42Cat', but not "420Cat01". A subject of 10000 or more matches no
		' branch, so rstData is never opened and the EOF test below raises an error that returns
		' True.
		Select Case lngSubjectID
			' Covers 0 to 9 and every negative ID. For subject 7 the prefix is "7Cat" and Left
			' takes four characters, so "7Cat03" matches. For -3 the prefix "-3Cat" has five
			' characters while Left returns four, so no row can match, and the function returns
			' False with an unchanged board.
			Case Is < 10
				' Single quotes in strPartSelect are doubled so the part ID stays inside its SQL
				' string literal. Rows come back in lngAutoID order, and the loop below places
				' each question by that order alone.
				rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory, " & "curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = '" & Replace(strPartSelect, "'", "''") & "' AND Left([txtCatID],4) = '" & lngSubjectID.ToString & "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
				
			' Two-digit subjects, 10 to 99. Subject 10 gives "10Cat", five characters, which
			' matches "10Cat01" but not "1Cat01" or "100Cat01", because Left cuts the stored ID to
			' exactly the prefix length.
			Case Is < 100
				rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory, " & "curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = '" & Replace(strPartSelect, "'", "''") & "' AND Left([txtCatID],5) = '" & lngSubjectID.ToString & "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
				
			' Three-digit subjects, 100 to 999, compared on six characters. Subject 305 matches
			' "305Cat04", while "30Cat04" has only "30Cat0" as its first six characters and fails.
			Case Is < 1000
				rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory, " & "curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = '" & Replace(strPartSelect, "'", "''") & "' AND Left([txtCatID],6) = '" & lngSubjectID.ToString & "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
				
			' Four-digit subjects, 1000 to 9999, compared on seven characters; subject 1234
			' matches "1234Cat07". The four branches differ only in the Left length, which in each
			' case equals the digit count plus three.
			Case Is < 10000
				rstData.Open("SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory, " & "curQuestValue, memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble " & "FROM tblCatagories " & "WHERE  txtTwoPartId = '" & Replace(strPartSelect, "'", "''") & "' AND Left([txtCatID],7) = '" & lngSubjectID.ToString & "Cat' ORDER BY lngAutoID ", cnn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
				
		End Select
		' Every Fields call inside reads rstData's current row through the leading dot, so each
		' one refers to the row that the last MoveFirst or MoveNext reached.
		With rstData
			' When both EOF and BOF are true, there are no rows for this subject and part. Nothing
			' on the form changes, but chkTwoPart is still set below and the function returns
			' False.
			If .EOF And .BOF Then
			Else
				' blnCatSwitch flips on the first row of each category. Odd categories (1, 3, 5)
				' act when it is False and set it True; even ones (2, 4, 6) act when it is True
				' and set it False. This only works if each category's rows are contiguous in
				' lngAutoID order and the categories arrive as 1, 2, 3, 4, 5, 6. Example: if
				' category 1 has no rows, category 2 arrives with the flag still False, so its
				' title is never written. If a category-1 row follows a category-2 row, category 1
				' restarts at slot 1 and overwrites it.
				blnCatSwitch = False
				' Only reached when rows exist, so MoveFirst cannot fail on an empty set; it
				' places the cursor on the row with the lowest lngAutoID, which becomes slot 1 of
				' whichever category it belongs to.
				.MoveFirst()
				' Each pass handles exactly one row and ends with MoveNext, so the loop runs once
				' per matching row and stops as soon as the cursor moves past the last one.
				While Not .EOF
					' Convert.ToString turns a Null txtCatID into an empty string. Substring(-1)
					' on that then throws, which ends the load through MyError.
					strCatID = System.Convert.ToString(.Fields("txtCatID").Value)
					' The last character is the category number. Example: "42Cat07" gives "7", the
					' shared final question. A last character outside "1" to "7" matches no case,
					' and the row is skipped.
					strCatID = strCatID.Substring(strCatID.Length - 1)
					' Categories 1 to 6 each hold five question slots; category 7 holds the single
					' final question.
					Select Case strCatID
						' The match is on a one-character string, so any ID ending in "1" lands
						' here; "42Cat01" and "42Cat11" would both count as category 1, because
						' only the last character is kept.
						Case "1"
							' The flag starts False, so the first category-1 row writes the title
							' and restarts the slot count.
							If blnCatSwitch = False Then
								' The title comes only from the first row of the category;
								' txtCatagory on later rows is ignored. The title is not checked
								' for Null, and a Null here raises a conversion error that ends
								' the load.
								txtTitleCat01.Text = .Fields("txtCatagory").Value
								' Marks category 1 as started, so its later rows skip the title
								' and the reset; True is also the value the category-2 branch
								' waits for.
								blnCatSwitch = True
								' Set to 0 so the increment below turns the first category-1 row
								' into slot 1, whatever count was left before.
								intSwitch = 0
							End If
							' intSwitch is the row's position within its category, 1 to 5. A sixth
							' or later row matches no case and is dropped.
							intSwitch = intSwitch + 1
							' With five category-1 rows the count runs 1, 2, 3, 4, 5, and each
							' value selects its own slot's controls; any value outside 1 to 5
							' matches no case.
							Select Case intSwitch
								' Slot 1 of category 1, the category-1 row with the lowest
								' lngAutoID. It fills dec01Cat01, txtQ01Cat01 and txtA01Cat01, the
								' picture boxes oleQ01Cat01 and oleA01Cat01 with their buttons
								' cmdPicQ1C1 and cmdPicA1C1, and chkC1Dbl1.
								Case 1
									' Null fields are skipped, so the text box keeps its previous
									' content rather than being blanked.
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										' curQuestValue becomes text through the implicit Option
										' Strict Off conversion, which formats with the current
										' culture.
										dec01Cat01.Text = .Fields("curQuestValue").Value
									End If
									' Only Null is skipped, so a stored empty string still
									' overwrites the box and blanks it, while a Null leaves the
									' earlier text.
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ01Cat01.Text = .Fields("memQuestion").Value
									End If
									' The answer uses the same Null rule but is tested on its own,
									' so one row can update the question box and leave the answer
									' box as it was.
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA01Cat01.Text = .Fields("memAnswer").Value
									End If
									' Picture columns hold a file name relative to Pic_Path,
									' joined by plain concatenation, so any path separator has to
									' be in one of the two parts. The button beside each picture
									' box shows the "Left" icon only when the file was found and
									' loaded; otherwise it shows the "Right" icon.
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										' When a name is set but the file is missing, the picture
										' box is not touched and keeps any earlier image; only the
										' button changes to the "Right" icon.
										If System.IO.File.Exists(strFile) Then
											' Image.FromFile keeps the file open for as long as
											' the Image exists, so a displayed picture file cannot
											' be replaced or deleted meanwhile.
											oleQ01Cat01.Image = System.Drawing.Image.FromFile(strFile)
											' After the picture loads, strFile is reused for the
											' icon path; the picture path is not read again,
											' because the picture box now holds the loaded Image.
											strFile = Icon_Path("Left")
										Else
											' A name whose file is missing gets the same "Right"
											' icon as a Null column, so the button alone cannot
											' tell those two cases apart; only the picture box
											' differs.
											strFile = Icon_Path("Right")
										End If
										' If the icon file cannot be opened, FromFile throws and
										' MyError ends the load.
										cmdPicQ1C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										' A Null picture column empties the box, unlike a missing
										' file, which leaves the box as it was.
										oleQ01Cat01.Image = Nothing
										' The icon is read from disk again for every slot, so each
										' button gets its own Image loaded from the icon file
										' rather than one shared object.
										strFile = Icon_Path("Right")
										cmdPicQ1C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									' The answer picture is handled apart from the question
									' picture, so cmdPicQ1C1 can show the "Left" icon while
									' cmdPicA1C1 shows "Right" when only the question file exists.
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA01Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA1C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA01Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA1C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									' Unlike the text fields, the double flag is written on every
									' row, checked or unchecked.
									If .Fields("chkDouble").Value = True Then
										' Only Checked and Unchecked are assigned in this
										' function, never Indeterminate.
										chkC1Dbl1.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC1Dbl1.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Slots 2 to 5 repeat slot 1 with the matching control names for
								' that slot and category.
								Case 2
									' Second category-1 row in lngAutoID order, with intSwitch at
									' 2. If rows 101, 104 and 109 all end in "1", row 104 fills
									' this slot; gaps in lngAutoID do not matter, only the order
									' does.
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec02Cat01.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ02Cat01.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA02Cat01.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										' File.Exists is tested before FromFile, so a missing
										' picture changes only the icon instead of raising an
										' error that would end the whole load through MyError.
										If System.IO.File.Exists(strFile) Then
											oleQ02Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										' This button's image is replaced on every row that
										' reaches slot 2, with whichever icon was chosen above.
										cmdPicQ2C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ02Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ2C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA02Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA2C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA02Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA2C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									' The flag goes to chkC1Dbl2, the box paired with slot 2 of
									' category 1, so the check box number follows the slot number.
									If .Fields("chkDouble").Value = True Then
										chkC1Dbl2.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC1Dbl2.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Third category-1 row. Slots follow arrival order alone, so if
								' stored values are 100, 300, 200 in lngAutoID order, this slot
								' shows 200 and not the third-highest value.
								Case 3
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec03Cat01.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ03Cat01.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA03Cat01.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ03Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ3C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ03Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ3C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA03Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA3C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA03Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA3C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC1Dbl3.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC1Dbl3.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fourth category-1 row. With only three category-1 rows this slot
								' is never reached, and its controls keep whatever an earlier load
								' put there, since nothing clears them.
								Case 4
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec04Cat01.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ04Cat01.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA04Cat01.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ04Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ4C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ04Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ4C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA04Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA4C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA04Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA4C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC1Dbl4.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC1Dbl4.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fifth and last slot. A sixth category-1 row raises intSwitch to
								' 6 and passes through the Select without effect.
								Case 5
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec05Cat01.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ05Cat01.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA05Cat01.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ05Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ5C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ05Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ5C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA05Cat01.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA5C1.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA05Cat01.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA5C1.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC1Dbl5.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC1Dbl5.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
							End Select
						' Category 2 acts only when the flag is True, as left by category 1's
						' rows, and sets it False for category 3.
						Case "2"
							' In a well-ordered set this is the first category-2 row, arriving
							' after category 1 left the flag True. If category 1 had no rows, the
							' flag is still False, so no reset happens; intSwitch is still 0, and
							' the rows fill slots 1 to 5 under an unchanged title.
							If blnCatSwitch = True Then
								' Written only by the row that flips the flag, so a later
								' category-2 row with a different txtCatagory does not change the
								' title.
								txtTitleCat02.Text = .Fields("txtCatagory").Value
								' Cleared so that the next category-3 row, which tests for False,
								' is taken as the start of category 3.
								blnCatSwitch = False
								' Drops the count left by category 1, which is 5 when that
								' category had five rows, so category 2 starts again at slot 1.
								intSwitch = 0
							End If
							' Counts category-2 rows after the reset; rows beyond the fifth reach
							' 6 or more and are ignored below.
							intSwitch = intSwitch + 1
							Select Case intSwitch
								' First category-2 row. After five category-1 rows it is the sixth
								' row of the recordset, but it fills slot 1 here because intSwitch
								' was just reset.
								Case 1
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec01Cat02.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ01Cat02.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA01Cat02.Text = .Fields("memAnswer").Value
									End If
									' Same picture rule as category 1: a Null column empties
									' oleQ01Cat02, a missing file leaves it unchanged, and only a
									' loaded file brings the "Left" icon on cmdPicQ1C2.
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ01Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ1C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ01Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ1C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA01Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA1C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA01Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA1C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									' Set on every row that reaches this slot, so chkC2Dbl1 always
									' ends up matching the last row that filled slot 1 of category
									' 2.
									If .Fields("chkDouble").Value = True Then
										chkC2Dbl1.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC2Dbl1.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Second category-2 row, seventh in the recordset when category 1
								' had five rows.
								Case 2
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec02Cat02.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ02Cat02.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA02Cat02.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ02Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ2C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ02Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ2C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA02Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA2C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA02Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA2C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC2Dbl2.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC2Dbl2.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Third category-2 row. If category 2 had only two rows, this slot
								' and the two after it keep their earlier contents.
								Case 3
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec03Cat02.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ03Cat02.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA03Cat02.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ03Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ3C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ03Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ3C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA03Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA3C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA03Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA3C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC2Dbl3.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC2Dbl3.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fourth category-2 row, with intSwitch at 4.
								Case 4
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec04Cat02.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ04Cat02.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA04Cat02.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ04Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ4C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ04Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ4C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA04Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA4C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA04Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA4C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC2Dbl4.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC2Dbl4.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fifth category-2 row; a sixth would set intSwitch to 6 and
								' change nothing.
								Case 5
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec05Cat02.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ05Cat02.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA05Cat02.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ05Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ5C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ05Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ5C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA05Cat02.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA5C2.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA05Cat02.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA5C2.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC2Dbl5.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC2Dbl5.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
							End Select
						' Category 3 expects the flag False, as left by category 2.
						Case "3"
							' Worked case with category 2 missing: category 1 leaves the flag True
							' and intSwitch at 5, so the first category-3 row fails this test and
							' gets intSwitch 6. Every category-3 row is then dropped along with
							' its title, until a category-4 row finds the flag True and resets.
							If blnCatSwitch = False Then
								' Written only on the row that flips the flag from False to True,
								' as for the other odd categories.
								txtTitleCat03.Text = .Fields("txtCatagory").Value
								blnCatSwitch = True
								' Clears the count category 2 left behind, so the first category-3
								' row becomes slot 1.
								intSwitch = 0
							End If
							intSwitch = intSwitch + 1
							Select Case intSwitch
								' First category-3 row; after five rows each in categories 1 and 2
								' it is the eleventh row of the recordset.
								Case 1
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec01Cat03.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ01Cat03.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA01Cat03.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ01Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ1C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ01Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ1C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA01Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA1C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA01Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA1C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC3Dbl1.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC3Dbl1.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Second category-3 row, with intSwitch at 2.
								Case 2
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec02Cat03.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ02Cat03.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA02Cat03.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ02Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ2C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ02Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ2C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA02Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA2C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA02Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA2C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC3Dbl2.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC3Dbl2.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Third category-3 row. Its controls are the "03" text boxes with
								' "Cat03", the "Q3C3" and "A3C3" buttons and chkC3Dbl3.
								Case 3
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec03Cat03.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ03Cat03.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA03Cat03.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ03Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ3C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ03Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ3C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA03Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA3C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA03Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA3C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC3Dbl3.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC3Dbl3.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fourth category-3 row, filling the "04" controls of category 3.
								Case 4
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec04Cat03.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ04Cat03.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA04Cat03.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ04Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ4C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ04Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ4C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA04Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA4C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA04Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA4C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC3Dbl4.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC3Dbl4.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fifth category-3 row, the last one that is shown.
								Case 5
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec05Cat03.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ05Cat03.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA05Cat03.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ05Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ5C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ05Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ5C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA05Cat03.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA5C3.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA05Cat03.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA5C3.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC3Dbl5.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC3Dbl5.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
							End Select
						' Category 4 expects the flag True, as left by category 3.
						Case "4"
							' Expects the flag True from category 3. If a category-1 row had come
							' between categories 3 and 4, that row would have reset category 1 and
							' left the flag True, so this test would still pass.
							If blnCatSwitch = True Then
								' Title from the first category-4 row only; the same
								' flip-then-write rule as the even category before it.
								txtTitleCat04.Text = .Fields("txtCatagory").Value
								blnCatSwitch = False
								' Resets the count left by category 3 before this category's first
								' row is counted.
								intSwitch = 0
							End If
							intSwitch = intSwitch + 1
							Select Case intSwitch
								' First category-4 row; in a full board it is the sixteenth row of
								' the recordset.
								Case 1
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec01Cat04.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ01Cat04.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA01Cat04.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ01Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ1C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ01Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ1C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA01Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA1C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA01Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA1C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC4Dbl1.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC4Dbl1.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Second category-4 row.
								Case 2
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec02Cat04.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ02Cat04.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA02Cat04.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ02Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ2C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ02Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ2C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA02Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA2C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA02Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA2C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC4Dbl2.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC4Dbl2.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Third category-4 row.
								Case 3
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec03Cat04.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ03Cat04.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA03Cat04.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ03Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ3C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ03Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ3C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA03Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA3C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA03Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA3C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC4Dbl3.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC4Dbl3.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fourth category-4 row.
								Case 4
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec04Cat04.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ04Cat04.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA04Cat04.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ04Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ4C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ04Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ4C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA04Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA4C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA04Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA4C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC4Dbl4.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC4Dbl4.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fifth category-4 row; a sixth is counted but not shown.
								Case 5
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec05Cat04.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ05Cat04.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA05Cat04.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ05Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ5C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ05Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ5C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA05Cat04.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA5C4.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA05Cat04.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA5C4.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC4Dbl5.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC4Dbl5.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
							End Select
						' Category 5 expects the flag False, as left by category 4.
						Case "5"
							' Expects the flag False from category 4. If category 4 had no rows,
							' the flag is still True from category 3 and intSwitch holds category
							' 3's count, for example 5, so the category-5 rows count on from 6 and
							' none of them is shown.
							If blnCatSwitch = False Then
								' Title from the first category-5 row only.
								txtTitleCat05.Text = .Fields("txtCatagory").Value
								blnCatSwitch = True
								' Resets the count left by category 4.
								intSwitch = 0
							End If
							intSwitch = intSwitch + 1
							Select Case intSwitch
								' First category-5 row; in a full board it is the twenty-first row
								' of the recordset.
								Case 1
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec01Cat05.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ01Cat05.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA01Cat05.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ01Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ1C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ01Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ1C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA01Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA1C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA01Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA1C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC5Dbl1.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC5Dbl1.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Second category-5 row.
								Case 2
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec02Cat05.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ02Cat05.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA02Cat05.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ02Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ2C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ02Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ2C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA02Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA2C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA02Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA2C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC5Dbl2.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC5Dbl2.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Third category-5 row.
								Case 3
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec03Cat05.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ03Cat05.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA03Cat05.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ03Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ3C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ03Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ3C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA03Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA3C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA03Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA3C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC5Dbl3.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC5Dbl3.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fourth category-5 row.
								Case 4
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec04Cat05.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ04Cat05.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA04Cat05.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ04Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ4C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ04Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ4C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA04Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA4C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA04Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA4C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC5Dbl4.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC5Dbl4.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fifth category-5 row.
								Case 5
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec05Cat05.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ05Cat05.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA05Cat05.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ05Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ5C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ05Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ5C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA05Cat05.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA5C5.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA05Cat05.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA5C5.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC5Dbl5.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC5Dbl5.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
							End Select
						' Category 6 expects the flag True, as left by category 5. Its reset sets
						' the flag False, so a later category-1 row would be read as a fresh start
						' of category 1.
						Case "6"
							' Expects the flag True from category 5; the same skipped-category
							' rule applies, so a missing category 5 leaves category 6 unshown
							' because the count carries on from category 4.
							If blnCatSwitch = True Then
								' Title from the first category-6 row only.
								txtTitleCat06.Text = .Fields("txtCatagory").Value
								blnCatSwitch = False
								' Resets the count left by category 5.
								intSwitch = 0
							End If
							intSwitch = intSwitch + 1
							Select Case intSwitch
								' First category-6 row; in a full board it is the twenty-sixth row
								' of the recordset.
								Case 1
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec01Cat06.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ01Cat06.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA01Cat06.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ01Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ1C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ01Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ1C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA01Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA1C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA01Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA1C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC6Dbl1.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC6Dbl1.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Second category-6 row.
								Case 2
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec02Cat06.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ02Cat06.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA02Cat06.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ02Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ2C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ02Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ2C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA02Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA2C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA02Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA2C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC6Dbl2.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC6Dbl2.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Third category-6 row.
								Case 3
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec03Cat06.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ03Cat06.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA03Cat06.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ03Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ3C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ03Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ3C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA03Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA3C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA03Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA3C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC6Dbl3.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC6Dbl3.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fourth category-6 row.
								Case 4
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec04Cat06.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ04Cat06.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA04Cat06.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ04Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ4C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ04Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ4C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA04Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA4C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA04Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA4C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC6Dbl4.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC6Dbl4.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
								' Fifth category-6 row, and the last slot on the board; in a full
								' board it is the thirtieth row, and a category-7 row may follow.
								Case 5
									If Not IsDbNull(.Fields("curQuestValue").Value) Then
										dec05Cat06.Text = .Fields("curQuestValue").Value
									End If
									If Not IsDbNull(.Fields("memQuestion").Value) Then
										txtQ05Cat06.Text = .Fields("memQuestion").Value
									End If
									If Not IsDbNull(.Fields("memAnswer").Value) Then
										txtA05Cat06.Text = .Fields("memAnswer").Value
									End If
									If Not IsDbNull(.Fields("txtQuestOle").Value) Then
										strFile = Pic_Path & .Fields("txtQuestOle").Value
										If System.IO.File.Exists(strFile) Then
											oleQ05Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicQ5C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleQ05Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicQ5C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If Not IsDbNull(.Fields("txtAnsOle").Value) Then
										strFile = Pic_Path & .Fields("txtAnsOle").Value
										If System.IO.File.Exists(strFile) Then
											oleA05Cat06.Image = System.Drawing.Image.FromFile(strFile)
											strFile = Icon_Path("Left")
										Else
											strFile = Icon_Path("Right")
										End If
										cmdPicA5C6.Image = System.Drawing.Image.FromFile(strFile)
									Else
										oleA05Cat06.Image = Nothing
										strFile = Icon_Path("Right")
										cmdPicA5C6.Image = System.Drawing.Image.FromFile(strFile)
									End If
									If .Fields("chkDouble").Value = True Then
										chkC6Dbl5.CheckState = System.Windows.Forms.CheckState.Checked
									Else
										chkC6Dbl5.CheckState = System.Windows.Forms.CheckState.Unchecked
									End If
							End Select
						' Category 7 has no slot counter, value or double flag, so every such row
						' writes the same controls and the last one in lngAutoID order wins. It
						' leaves blnCatSwitch and intSwitch alone. Its row is found by the same
						' subject prefix, so it needs an ID such as "42Cat07" for subject 42.
						Case "7"
							'Common Categories
							'-------------------------------------------------------
							txtTitleCat07.Text = .Fields("txtCatagory").Value
							' The title above is written from every category-7 row, not only the
							' first, and no curQuestValue or chkDouble is read here, so those
							' columns have no effect for this category.
							If Not IsDbNull(.Fields("memQuestion").Value) Then
								txtQ01Cat07.Text = .Fields("memQuestion").Value
							End If
							If Not IsDbNull(.Fields("memAnswer").Value) Then
								txtA01Cat07.Text = .Fields("memAnswer").Value
							End If
							' The picture rules match the other categories, with the addition that
							' the stored names are kept in strQ7 and strA7.
							If Not IsDbNull(.Fields("txtQuestOle").Value) Then
								strFile = Pic_Path & .Fields("txtQuestOle").Value
								If System.IO.File.Exists(strFile) Then
									' The image is loaded before strQ7 is set, so if FromFile
									' throws, strQ7 keeps its earlier value and the load ends.
									oleQ01Cat07.Image = System.Drawing.Image.FromFile(strFile)
									' strQ7 records the file name only when the file exists. If
									' the name is set but the file is missing, strQ7 keeps its
									' earlier value.
									strQ7 = .Fields("txtQuestOle").Value
									strFile = Icon_Path("Left")
								Else
									strFile = Icon_Path("Right")
								End If
								cmdPicQ1C7.Image = System.Drawing.Image.FromFile(strFile)
							Else
								' strQ7 is cleared only while bolRecChange is True. Otherwise a
								' Null column leaves the earlier name in place even though the
								' picture box is emptied.
								If bolRecChange = True Then strQ7 = Nothing
								' The picture box is emptied whether or not strQ7 was cleared
								' above.
								oleQ01Cat07.Image = Nothing
								strFile = Icon_Path("Right")
								cmdPicQ1C7.Image = System.Drawing.Image.FromFile(strFile)
							End If
							' The answer picture is handled apart from the question picture, so
							' strQ7 and strA7 can hold names from different rows.
							If Not IsDbNull(.Fields("txtAnsOle").Value) Then
								strFile = Pic_Path & .Fields("txtAnsOle").Value
								If System.IO.File.Exists(strFile) Then
									oleA01Cat07.Image = System.Drawing.Image.FromFile(strFile)
									' Same rule as strQ7: the name is kept only when the file
									' exists.
									strA7 = .Fields("txtAnsOle").Value
									strFile = Icon_Path("Left")
								Else
									strFile = Icon_Path("Right")
								End If
								cmdPicA1C7.Image = System.Drawing.Image.FromFile(strFile)
							Else
								' Same rule as strQ7: cleared only while bolRecChange is True.
								If bolRecChange = True Then strA7 = Nothing
								oleA01Cat07.Image = Nothing
								strFile = Icon_Path("Right")
								' This icon load is the last step for a category-7 row; the row
								' counter is not touched before MoveNext.
								cmdPicA1C7.Image = System.Drawing.Image.FromFile(strFile)
							End If
					End Select
					'-----------------------------------------------------------
					'Common Categories Above
					'-----------------------------------------------------------
					.MoveNext()
				End While
			End If
			
		End With
		
		' Set only after all rows are loaded and before chkTwoPart changes below, and cleared
		' after it, when no change event consumed it.
		bolChkDisable = True
		
		' rstSubject must be open and on the current subject's record. If it is closed or at EOF,
		' reading the field raises an error and the function returns True. The two-part box is set
		' even when no category rows were found.
		If rstSubject.Fields("chkTwoPart").Value = True Then
			' The current record of rstSubject is read. When called from JeopardyEdit_Load,
			' MoveFirst has left it on the first subject, the same record that lngSubjectID came
			' from.
			chkTwoPart.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			chkTwoPart.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		' The flag is cleared only on the success path. If reading rstSubject fails, control jumps
		' to MyError and bolChkDisable stays True.
		bolChkDisable = False
		
		' False means success to the caller.
		Load_JeopardyEdit = False
		
' Reached both by falling through after success and by Resume from MyError.
ExitHere: 
		' Keeps the success path from running into MyError, which would turn the result into True.
		Exit Function
		
' Errors from the Select, from the row loop and from reading rstSubject all land here, since the
' only handler is the one set at the top.
MyError: 
		' True means failure. Resume ExitHere clears Err, so the caller sees only this result, not
		' the error itself.
		Load_JeopardyEdit = True
		' Resume, rather than a plain GoTo, leaves the error-handling state; control then leaves
		' through ExitHere with the result already set.
		Resume ExitHere
		
	End Function
End Class
