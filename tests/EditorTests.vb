''' <summary>
''' The question editor, opened from the main menu: first subject, new subject, edit and save,
''' two-part subjects, delete, and the Edit menu.
''' </summary>
Public Class EditorTests
    Inherits RunFolderTest

    ''' <summary>
    ''' Shared and Friend so other test classes can open the editor through the main menu too.
    ''' </summary>
    Friend Shared Function OpenEditor() As JeopardyEdit
        Return FromMenu(Of JeopardyEdit)(Function(m) m.cmdEdit)
    End Function

    ''' <summary>
    ''' Searches the whole control tree, including the tab pages, so any board box is found by its
    ''' name alone. Single throws if the name matches no control or several.
    ''' </summary>
    Private Shared Function Box(ByVal ed As JeopardyEdit, ByVal name As String) As Control
        Return ed.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Types a title, then moves on to a question as a user does, which saves the subject.</summary>
    Private Shared Sub TypeTitle(ByVal ed As JeopardyEdit, ByVal title As String)
        ' The title box gets the focus before it is typed into. Moving to the question box is then
        ' a real focus change away from it, and Pump lets the events of that change run.
        ed.txtSubjGroup.Focus()
        ed.txtSubjGroup.Text = title
        ed.txtQ01Cat01.Focus()
        Pump()
    End Sub

    ''' <summary>Category c's title is tag &amp; c, question s of it tag &amp; c &amp; s.</summary>
    Private Shared Sub FillBoard(ByVal ed As JeopardyEdit, ByVal tag As String)
        ' Categories 1 to 6 get five questions each and category 7 gets one, so 31 per part. With
        ' tag "P", category 3 question 4 reads "P34" with answer "AP34". Box names are built by
        ' plain concatenation, so this holds only for single-digit numbers.
        For c As Integer = 1 To 7
            Box(ed, "txtTitleCat0" & c).Text = tag & c
            For s As Integer = 1 To If(c = 7, 1, 5)
                Box(ed, "txtQ0" & s & "Cat0" & c).Text = tag & c & s
                Box(ed, "txtA0" & s & "Cat0" & c).Text = "A" & tag & c & s
            Next
        Next
    End Sub

    ''' <summary>
    ''' Walks the board in the same order as FillBoard and joins the texts with spaces. Two boards
    ''' compare equal only when every title, question and answer matches.
    ''' </summary>
    Private Shared Function BoardText(ByVal ed As JeopardyEdit) As String
        Dim texts As New List(Of String)
        For c As Integer = 1 To 7
            texts.Add(Box(ed, "txtTitleCat0" & c).Text)
            For s As Integer = 1 To If(c = 7, 1, 5)
                texts.Add(Box(ed, "txtQ0" & s & "Cat0" & c).Text & "/" & Box(ed, "txtA0" & s & "Cat0" & c).Text)
            Next
        Next
        Return String.Join(" ", texts)
    End Function

    ''' <summary>
    ''' Pump lets the editor's selection handler load the chosen subject's board before the test
    ''' reads it.
    ''' </summary>
    Private Sub Choose(ByVal ed As JeopardyEdit, ByVal title As String)
        ed.cboSubjGroup.SelectedItem = title
        Pump()
    End Sub

    <Fact>
    Public Sub FirstSubjectOnAnEmptyDatabaseIsSavedWhole()
        Dim ed As JeopardyEdit = OpenEditor()
        TypeTitle(ed, "Planets")
        FillBoard(ed, "P")
        ed.mnuSave.PerformClick()
        Dim saved As String = BoardText(ed)
        ed.Close()

        Dim id As Long = CLng(Execute("SELECT lngAutoID FROM tblSubjectName WHERE txtSubjectName = 'Planets'").Rows(0)(0))
        ' All 31 entries of the single part are stored, each under the new subject's key.
        Assert.Equal(31L, CLng(Execute("SELECT COUNT(*) FROM tblCatagories WHERE lngFamKey = @p0 AND txtTwoPartId = 'a'", id).Rows(0)(0)))
        ed = OpenEditor()
        Assert.Equal("Planets", ed.cboSubjGroup.Text)
        ' Reopening reads the board back from the database, so an equal text shows that nothing
        ' was lost or moved.
        Assert.Equal(saved, BoardText(ed))
    End Sub

    <Fact>
    Public Sub NewSubjectAfterSwitchingSubjectsGetsAnIdOfItsOwn()
        AddSubject("Planets")
        AddSubject("Rivers")
        Dim ed As JeopardyEdit = OpenEditor()
        Choose(ed, "Rivers")
        ed.mnuNew.PerformClick()
        ' Saves before the title is typed leave the new subject new.
        ed.mnuSave.PerformClick()
        ed.mnuSave.PerformClick()
        TypeTitle(ed, "Oceans")
        FillBoard(ed, "O")
        ed.mnuSave.PerformClick()

        Dim id As Long = CLng(Execute("SELECT lngAutoID FROM tblSubjectName WHERE txtSubjectName = 'Oceans'").Rows(0)(0))
        ' Planets and Rivers hold ids 1 and 2, so 3 shows the new subject got a fresh id. Neither
        ' the switch to Rivers nor the early saves reused one.
        Assert.Equal(3L, id)
        Assert.Equal("O11", Execute("SELECT memQuestion FROM tblCatagories WHERE lngFamKey = 3 AND lngAutoID = 1").Rows(0)(0))
        Assert.Contains("Oceans", Texts(ed.cboSubjGroup.Items))
        ' The shared clsTeam title and id must follow the saved subject as well.
        Assert.Equal({"Oceans", "3"}, Texts({clsTeam.SubjectTitle, clsTeam.SubjectIdent}))
        Choose(ed, "Planets")
        ' Switching away and back reloads Oceans from the database rather than keeping the boxes
        ' as typed.
        Choose(ed, "Oceans")
        Assert.Equal("O11", ed.txtQ01Cat01.Text)
    End Sub

    <Fact>
    Public Sub EditedBoardIsSavedAndReopenedWithItsFinalTitleAndDailyDoubles()
        AddSubject("Planets")
        Dim ed As JeopardyEdit = OpenEditor()
        Assert.Equal("Cat 7a", ed.txtTitleCat07.Text)
        ed.txtQ01Cat01.Text = "Red planet?"
        ed.dec02Cat01.Text = "2x0"
        ' Answers the message that the bad point value brings up, so the save can finish.
        AnswerMessage("OK")
        ed.mnuSave.PerformClick()
        ' A point value that is not a number stores no row at all.
        Assert.Equal({"Q 1.1a", "200"}, Texts(Execute("SELECT (SELECT memQuestion FROM tblCatagories WHERE lngAutoID = 1), (SELECT CAST(curQuestValue AS TEXT) FROM tblCatagories WHERE lngAutoID = 2)").Rows(0).ItemArray))
        ed.dec02Cat01.Text = "250"
        ed.chkC1Dbl3.Checked = True
        ed.mnuSave.PerformClick()
        ed.Close()

        ' Ids 1, 2 and 3 are category 1's first three questions, and 31 is the row of category 7,
        ' the final.
        Dim rows As DataRowCollection = Execute("SELECT memQuestion, curQuestValue, chkDouble, txtCatagory FROM tblCatagories WHERE lngAutoID IN (1, 2, 3, 31) ORDER BY lngAutoID").Rows
        Assert.Equal({"Red planet?", "250", "True", "Cat 7a"}, Texts({rows(0)!memQuestion, rows(1)!curQuestValue, rows(2)!chkDouble, rows(3)!txtCatagory}))
        ed = OpenEditor()
        ' chkC1Dbl1 staying False shows a daily double is kept for its own question only.
        Assert.Equal({"Red planet?", "250", "True", "False", "Cat 7a"},
                     Texts({ed.txtQ01Cat01.Text, ed.dec02Cat01.Text, ed.chkC1Dbl3.Checked, ed.chkC1Dbl1.Checked, ed.txtTitleCat07.Text}))
    End Sub

    <Fact>
    Public Sub TwoPartSubjectKeepsBothParts()
        AddSubject("Planets")
        Dim ed As JeopardyEdit = OpenEditor()
        ed.chkTwoPart.Checked = True
        ' The part switch only appears once the subject is marked two-part.
        Assert.True(ed.cmdViewPart.Visible)
        ed.cmdViewPart.PerformClick()
        Assert.Equal("Part Two", ed.lblPartIdent.Text)
        ' Part two starts from its own values: its first value is 1000, where part one's is 100.
        Assert.Equal("1000", ed.dec01Cat01.Text)
        FillBoard(ed, "B")
        ed.cmdViewPart.PerformClick()
        ' Going back shows part one untouched by what was typed into part two.
        Assert.Equal("Q 1.1a", ed.txtQ01Cat01.Text)
        ed.Close()

        ' Closing without mnuSave still stores the two-part flag and all 31 part-b rows.
        Assert.Equal(True, Execute("SELECT chkTwoPart FROM tblSubjectName").Rows(0)(0))
        Assert.Equal(31L, CLng(Execute("SELECT COUNT(*) FROM tblCatagories WHERE txtTwoPartId = 'b'").Rows(0)(0)))
        ed = OpenEditor()
        Assert.Equal("Q 1.1a", ed.txtQ01Cat01.Text)
        ed.cmdViewPart.PerformClick()
        ' "AB65" is FillBoard's answer to category 6 question 5 under tag "B".
        Assert.Equal({"B11", "AB65", "1000"}, Texts({ed.txtQ01Cat01.Text, ed.txtA05Cat06.Text, ed.dec01Cat01.Text}))
    End Sub

    <Fact>
    Public Sub DeletedSubjectLeavesTheListAndAnotherOpens()
        ' Subject 12's category ids begin with the id of subject 1, which is opened and deleted.
        AddSubject("Planets", True)
        ' Setting the sequence to 11 makes the next subject get key 12.
        Execute("UPDATE sqlite_sequence SET seq = 11 WHERE name = 'tblSubjectName'")
        AddSubject("Rivers", True)
        Execute("UPDATE tblCatagories SET memQuestion = 'Nile?' WHERE lngFamKey = 12 AND lngAutoID = 1")
        Dim ed As JeopardyEdit = OpenEditor()
        ' The editor opens on subject 1, Planets, so that one is the subject deleted.
        Assert.Equal("Q 1.2a", ed.txtQ02Cat01.Text)
        AnswerMessage("Yes")
        ed.mnuDeleteRec.PerformClick()

        Assert.Equal(0L, CLng(Execute("SELECT COUNT(*) FROM tblSubjectName WHERE lngAutoID = 1").Rows(0)(0)))
        ' Rivers keeps all 62 of its rows, 31 for each of its two parts.
        Assert.Equal(62L, CLng(Execute("SELECT COUNT(*) FROM tblCatagories WHERE lngFamKey = 12").Rows(0)(0)))
        Assert.Equal({"Rivers"}, Texts(ed.cboSubjGroup.Items))
        Choose(ed, "Rivers")
        Assert.Equal("Nile?", ed.txtQ01Cat01.Text)
        ed.Close()
        ' The assertion runs after the editor closes, and finds none of subject 1's category rows
        ' left.
        Assert.Equal(0L, CLng(Execute("SELECT COUNT(*) FROM tblCatagories WHERE lngFamKey = 1").Rows(0)(0)))
    End Sub

    ''' <summary>A left mouse click into the box, handed to it as the message loop does.</summary>
    Private Shared Sub ClickInto(ByVal box As Control)
        ' &H201 and &H202 are the Win32 left-button down and up messages. wParam 1 marks the left
        ' button held, and lParam &H50005 packs the point x 5, y 5. WndProc is protected, so it is
        ' called through reflection.
        For Each msg As Integer In {&H201, &H202}
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {Message.Create(box.Handle, msg, New IntPtr(1), New IntPtr(&H50005))})
        Next
        Pump()
    End Sub

    <Fact>
    Public Sub TitlePromptTakesTheFocusBackOnYesAndGoesBackToOneMainMenuOnNo()
        Dim ed As JeopardyEdit = OpenEditor()
        AnswerMessage("Yes")
        ClickInto(ed.txtQ01Cat01)
        ' With no title yet, clicking into a question asks for one, and Yes puts the focus back in
        ' the title box.
        Assert.True(ed.txtSubjGroup.Focused)
        ed.Close()

        OpenForm(Of JeopardyMain)().cmdEdit.PerformClick()
        ed = OpenForm(Of JeopardyEdit)()
        AnswerMessage("No")
        ClickInto(ed.txtQ01Cat01)
        Assert.True(ed.IsDisposed)
        ' No closes the editor and leaves exactly one main menu, not a second copy.
        Assert.Single(Application.OpenForms.OfType(Of JeopardyMain)())
    End Sub

    <Fact>
    Public Sub LeavingTheEditorBeforeTheFirstTitleStoresNoRows()
        ' The title box loses the focus as the editor closes, which asks for a title.
        AnswerMessage("No")
        OpenEditor().mnuClose.PerformClick()
        Pump()
        ' No title was ever given, so no category row may exist.
        Assert.Equal(0L, CLng(Execute("SELECT COUNT(*) FROM tblCatagories").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub EditMenuCutsAndCopiesTheBoxInUsePastesAndUndoes()
        AddSubject("Planets")
        Dim ed As JeopardyEdit = OpenEditor()
        ' Text selected in a box that is not in use must survive the cut below, which acts only on
        ' the focused box.
        ed.txtQ01Cat01.Select(0, 1)
        ed.tabJeopardy.SelectedIndex = 1
        ed.txtA01Cat02.Text = "Mars"
        ed.txtA01Cat02.Focus()
        ed.txtA01Cat02.SelectAll()
        ed.mnuCopy.PerformClick()
        Assert.Equal("Mars", Clipboard.GetText())
        ed.mnuCut.PerformClick()
        ' Cut empties only the focused answer box, and the question box on the other tab keeps its
        ' text.
        Assert.Equal({"Q 1.1a", ""}, Texts({ed.txtQ01Cat01.Text, ed.txtA01Cat02.Text}))

        ed.tabJeopardy.SelectedIndex = 0
        ed.txtA01Cat01.Focus()
        ed.txtA01Cat01.Select(ed.txtA01Cat01.TextLength, 0)
        ed.mnuPaste.PerformClick()
        ' With the caret at the end, the paste appends the clipboard text.
        Assert.Equal("A 1.1aMars", ed.txtA01Cat01.Text)
        ed.mnuUndo.PerformClick()
        Assert.Equal("A 1.1a", ed.txtA01Cat01.Text)
        ed.txtA01Cat01.Select(0, 2)
        ed.mnuPaste.PerformClick()
        ' Selecting "A " (the first two characters) and pasting replaces them: "A 1.1a" becomes
        ' "Mars1.1a".
        Assert.Equal("Mars1.1a", ed.txtA01Cat01.Text)
    End Sub
End Class
