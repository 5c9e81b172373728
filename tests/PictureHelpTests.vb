''' <summary>
''' The editor's pictures (attached, viewed, shown in the game) and its Help menu.
''' </summary>
Public Class PictureHelpTests
    Inherits GameTest

    ''' <summary>
    ''' Answers the picture button's file dialog as a user does: Personal first (Mono's dialog
    ''' refuses to open anything while it stands in a folder that is gone), then the file's name.
    ''' </summary>
    Private Shared Sub ChooseFileWhenAsked(ByVal path As String)
        ' The flag lives outside the handler so the timer's ticks share it: the first tick that
        ' finds the dialog clicks Personal, and a later tick fills in the file name.
        Dim answer As New Timer With {.Interval = 100}
        Dim atHome As Boolean
        AddHandler answer.Tick, Sub()
                                    Dim dlg As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Find Picture to Insert")
                                    If dlg Is Nothing Then Return
                                    If Not atHome Then
                                        atHome = True
                                        Dim personal As Control = dlg.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).First(Function(c) c.Text = "Personal")
                                        ' The control found for Personal is not necessarily a
                                        ' Button, so its protected OnClick is invoked through
                                        ' reflection instead of PerformClick.
                                        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(personal, {EventArgs.Empty})
                                        ' Returning here leaves the timer running, so the dialog
                                        ' gets time to change folder before the next tick types
                                        ' the name.
                                        Return
                                    End If
                                    answer.Stop()
                                    Dim label As Label = dlg.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                                    ' The file name box is the ComboBox lined up with the "File
                                    ' name:" label, found by comparing their Top values.
                                    dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = label.Top).Text = path
                                    dlg.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                                End Sub
        answer.Start()
    End Sub

    <Fact>
    Public Sub AttachedPictureIsCopiedNamedAndViewed()
        ' A two-digit subject id, as the picture's name then has two characters before "C".
        Execute("INSERT INTO sqlite_sequence VALUES ('tblSubjectName', 11)")
        ' The sequence stands at 11, so this subject gets id 12.
        AddSubject("Planets")
        Dim ed As JeopardyEdit = EditorTests.OpenEditor()
        ChooseFileWhenAsked(MakePicture(IO.Path.Combine(Folder, "globe.jpg")))
        ' The click opens the file dialog as a modal dialog, so the timer armed just above is what
        ' answers it.
        ed.cmdPicQ1C1.PerformClick()

        ' The name is the subject id 12, C1 for category 1, Q1 for question 1, a for the part, and
        ' the source file's .jpg extension.
        Assert.Equal("12C1Q1a.jpg", Execute("SELECT txtQuestOle FROM tblCatagories WHERE lngAutoID = 1").Rows(0)(0))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Pictures", "12C1Q1a.jpg")))
        ' Double-clicking the question's picture box opens the viewer; OnDoubleClick is protected,
        ' so it is invoked through reflection.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ed.Controls.Find("oleQ01Cat01", True)(0), {EventArgs.Empty})
        Dim viewer As ViewPicture = OpenForm(Of ViewPicture)()
        Assert.Equal("Catagory 01 Question 01", viewer.Text)
        ' The viewer shows 37 x 23, the size MakePicture saves, so it loaded the copied file.
        Assert.Equal(New Drawing.Size(37, 23), viewer.olePicture.Image.Size)
    End Sub

    <Fact>
    Public Sub PictureBoxMenuInsertsCopiesAndDeletesThePictureOfItsBox()
        AddSubject("Planets")
        Dim ed As JeopardyEdit = EditorTests.OpenEditor()
        ' The box is answer 5 of category 1, which is row 5 of the table.
        Dim box As PictureBox = ed.Controls.Find("oleA05Cat01", True)(0)
        ' The box the menu was opened on, as a right-click on it sets it.
        GetType(ContextMenu).GetField("src_control", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(ed.mnuPicture, box)
        ChooseFileWhenAsked(MakePicture(IO.Path.Combine(Folder, "globe.jpg")))
        ed.mnuInsertPic.PerformClick()
        ' With the one-digit subject id 1, the answer picture is named 1C1A5a.jpg.
        Assert.Equal({"1C1A5a.jpg", "True"}, Texts({Execute("SELECT txtAnsOle FROM tblCatagories WHERE lngAutoID = 5").Rows(0)(0), box.Image IsNot Nothing}))

        ed.mnuPicCopy.PerformClick()
        Assert.True(Clipboard.ContainsImage())
        ed.mnuPicDelete.PerformClick()
        Assert.Null(box.Image)
        ' Deleting the picture also stores NULL in its column, not just clears the box.
        Assert.Equal(DBNull.Value, Execute("SELECT txtAnsOle FROM tblCatagories WHERE lngAutoID = 5").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub QuestionsPictureShowsWhenItIsPlayed()
        AddSubject("Planets")
        MakePicture(IO.Path.Combine(Folder, "Pictures", "1C1Q1a.jpg"))
        Execute("UPDATE tblCatagories SET txtQuestOle = '1C1Q1a.jpg' WHERE lngAutoID = 1")
        Dim shown As Drawing.Size
        ' Row 1 is category 1, question 1, the tile cmdCat1Val1; the lambda leaves the dialog
        ' open, so Answer closes it.
        Play(StartGame("Owls", "Larks").cmdCat1Val1, Sub(quest)
                                                         If quest.oleQuest.Image IsNot Nothing Then shown = quest.oleQuest.Image.Size
                                                     End Sub)
        ' shown keeps its empty default if no picture loaded, which fails this check.
        Assert.Equal(New Drawing.Size(37, 23), shown)
    End Sub

    <Fact>
    Public Sub HelpMenuShowsEachTopicAndAbout()
        AddSubject("Planets")
        Dim ed As JeopardyEdit = EditorTests.OpenEditor()
        ed.mnuInstructions.PerformClick()
        Dim help As TreeHelp = OpenForm(Of TreeHelp)()
        Dim topics As New List(Of String)
        ' Only the second-level nodes are walked; selecting each one loads its text into the rich
        ' text box.
        For Each node As TreeNode In help.ctlTreeView.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)())
            help.ctlTreeView.SelectedNode = node
            topics.Add(help.ctlRichText.Text)
        Next
        ' Empty texts are dropped and repeats counted once, so 11 different non-empty topics must
        ' appear.
        Assert.Equal(11, topics.Where(Function(t) t <> "").Distinct().Count())
        Assert.Contains("Pictures folder", topics(2))

        ed.mnuAbout.PerformClick()
        Assert.NotNull(OpenForm(Of AboutJeopardy)())
    End Sub
End Class
