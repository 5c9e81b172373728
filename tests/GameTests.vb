''' <summary>
''' What a game needs: a start from the main menu and answers to the dialogs it opens.
''' </summary>
Public MustInherit Class GameTest
    Inherits RunFolderTest

    ''' <summary>Main menu, Play a Game: the setup form.</summary>
    Protected Shared Function PlayAGame() As JeopardyOptions
        Return FromMenu(Of JeopardyOptions)(Function(m) m.cmdPlay)
    End Function

    ''' <summary>Main menu, Play a Game, then SetUp.</summary>
    Protected Shared Function StartGame(ParamArray ByVal names() As String) As Jeopardy
        ' The setup form this opens is not passed on, because SetUp finds it again through
        ' OpenForm after pumping events.
        PlayAGame()
        Return SetUp(names)
    End Function

    ''' <summary>On the open setup form: the team count, the names typed in, Continue.</summary>
    Protected Shared Function SetUp(ParamArray ByVal names() As String) As Jeopardy
        ' SetUp needs a setup form already open; it takes the first JeopardyOptions in
        ' Application.OpenForms, and a Nothing there ends in a NullReferenceException.
        Dim options As JeopardyOptions = OpenForm(Of JeopardyOptions)()
        Dim boxes() As TextBox = {options.txtTeam01, options.txtTeam02, options.txtTeam03, options.txtTeam04}
        Dim counts() As RadioButton = {options.optTwo, options.optThree, options.optFour}
        ' The name count picks the radio button: two names check index 0 (optTwo) and four check
        ' index 2 (optFour), while one name or five names give index -1 or 3 and throw
        ' IndexOutOfRangeException.
        counts(names.Length - 2).Checked = True
        ' Only the first names.Length boxes are filled, so with two names the third and fourth
        ' boxes keep whatever text they had.
        For i As Integer = 0 To names.Length - 1
            boxes(i).Text = names(i)
        Next
        options.cmdContinue.PerformClick()
        Return OpenForm(Of Jeopardy)()
    End Function

    ''' <summary>Plays a tile: act answers its question dialog.</summary>
    Protected Shared Sub Play(ByVal tile As Button, ByVal act As Action(Of JeopardyQuest))
        ' The timer is armed before the click because the click shows the question as a modal
        ' dialog and does not return until it closes; the timer ticks inside that dialog's message
        ' loop, and Answer closes the dialog if act leaves it visible.
        Answer(act)
        tile.PerformClick()
    End Sub

    ''' <summary>Plays a tile that team answers right.</summary>
    Protected Shared Sub Score(ByVal tile As Button, ByVal team As Integer)
        ' The control names are built from the team number, so team 2 gives "cmdTeam02" then
        ' "cmdCorrect02"; the single "0" prefix only fits teams 1 to 9, and a name that is not
        ' found makes the (0) index throw.
        Play(tile, Sub(q)
                       For Each name As String In {"cmdTeam0", "cmdCorrect0"}
                           CType(q.Controls.Find(name & team, True)(0), Button).PerformClick()
                       Next
                       q.cmdReturn.PerformClick()
                   End Sub)
    End Sub

    ''' <summary>
    ''' Gathers the buttons that sit inside each Panel placed directly on the board, panel by panel
    ''' in control order.
    ''' </summary>
    Protected Shared Function Tiles(ByVal board As Jeopardy) As Button()
        Return board.Controls.OfType(Of Panel)().SelectMany(Function(p) p.Controls.OfType(Of Button)()).ToArray()
    End Function
End Class

''' <summary>
''' Setting up a game and playing round one: teams, board, questions, scoring, daily double.
''' </summary>
Public Class GameTests
    Inherits GameTest

    <Fact>
    Public Sub GamesWithTwoAndFourTeamsShowTheBoardAndStartAtZero()
        ' Subject 9 is the last one-digit id: its rows are "9Cat01" ..., not subject 90's "90Cat01" ...
        Execute("INSERT INTO sqlite_sequence (name, seq) VALUES ('tblSubjectName', 8)")
        ' AUTOINCREMENT continues from the stored sequence, so Planets gets id 9 and, after the
        ' sequence is raised to 89, Stars gets id 90.
        AddSubject("Planets")
        Execute("UPDATE sqlite_sequence SET seq = 89 WHERE name = 'tblSubjectName'")
        ' Stars' categories all read "Other", so if any of its rows reached the board the category
        ' label checks below would fail.
        Execute("UPDATE tblCatagories SET txtCatagory = 'Other' WHERE lngFamKey = @p0", AddSubject("Stars"))
        Dim board As Jeopardy = StartGame("Reds", "Blues")
        ' Tile values come from AddSubject's sort times 100: Cat1Val1 is 100 and Cat6Val5 is 5 x
        ' 100 = 500, and each team label is the name, a line break and the dollar score.
        Assert.Equal({"Planets", "Cat 1a", "Cat 6a", "100", "500", "Reds" & vbCrLf & "$0", "Blues" & vbCrLf & "$0"},
                     {board.Text, board.lblCat01.Text, board.lblCat06.Text, board.cmdCat1Val1.Text, board.cmdCat6Val5.Text, board.lblTeam01.Text, board.lblTeam02.Text})
        Assert.False(board.lblTeam03.Visible)
        Play(board.cmdCat1Val1, Sub(q)
                                    q.cmdTeam01.PerformClick()
                                    q.cmdCorrect01.PerformClick()
                                    q.cmdReturn.PerformClick()
                                End Sub)
        ' The message box is answered in advance because closing the board asks before it goes,
        ' and "Yes" lets it close.
        AnswerMessage("Yes")
        board.Close()

        ' The board's Closed handler brings the setup form back; the next game starts at zero.
        board = SetUp("A", "B", "C", "D")
        Assert.Equal({"A" & vbCrLf & "$0", "D" & vbCrLf & "$0"}, {board.lblTeam01.Text, board.lblTeam04.Text})
        Assert.True(board.lblTeam04.Visible)
        ' Reds won 100 in the previous game, so this zero shows that the shared team scores are
        ' reset for a new game.
        Assert.Equal(0D, clsTeam.TeamScore(1))
    End Sub

    <Fact>
    Public Sub ATileScoresItsValueOnCorrectAndTakesItOffOnWrong()
        AddSubject("Planets")
        ' Only row 13 matches (category 2, sort 3, worth 300), which is the tile cmdCat2Val3.
        Execute("UPDATE tblCatagories SET txtQuestOle = 'q.png', txtAnsOle = 'a.png' WHERE txtCatID LIKE '%Cat02' AND bytSubSort = 3")
        ' Category 1's answer pictures are missing: the answers show without them.
        Execute("UPDATE tblCatagories SET txtAnsOle = 'gone.png' WHERE txtCatID LIKE '%Cat01'")
        For Each name As String In {"q.png", "a.png"}
            MakePicture(IO.Path.Combine(Folder, "Pictures", name))
        Next
        Dim board As Jeopardy = StartGame("Reds", "Blues")
        ' The lambda runs while the dialog is still open, so it saves what it sees in seen and the
        ' checks are made after the click returns.
        Dim seen() As Object = Nothing
        Play(board.cmdCat2Val3, Sub(q)
                                    q.cmdTeam02.PerformClick()
                                    q.cmdCorrect02.PerformClick()
                                    seen = {q.ControlBox, q.lblQuestion.Text, q.lblAnswer.Text, q.lblAnswer.Visible, q.oleQuest.Image IsNot Nothing, q.oleAns.Image IsNot Nothing}
                                    q.cmdReturn.PerformClick()
                                End Sub)
        Assert.Equal({False, "Q 2.3a", "A 2.3a", True, True, True}, seen)
        ' Texts turns Enabled into "False"; Blues gain that tile's 300 from zero.
        Assert.Equal({"", "False", "Blues" & vbCrLf & "$300"}, Texts({board.cmdCat2Val3.Text, board.cmdCat2Val3.Enabled, board.lblTeam02.Text}))

        Play(board.cmdCat1Val1, Sub(q)
                                    q.cmdTeam01.PerformClick()
                                    q.cmdWrong01.PerformClick()
                                    q.cmdReturn.PerformClick()
                                    ' This state is read between the two Return clicks, after the
                                    ' first click, while the dialog is still showing.
                                    seen = {q.lblAnswer.Visible, q.cmdTeam02.Enabled}
                                    q.cmdReturn.PerformClick()
                                End Sub)
        Assert.Equal({True, False}, seen)
        ' A wrong answer takes the tile's value away, so Reds go from 0 to -100.
        Assert.Equal({"", "False", "Reds" & vbCrLf & "$-100"}, Texts({board.cmdCat1Val1.Text, board.cmdCat1Val1.Enabled, board.lblTeam01.Text}))
        Score(board.cmdCat1Val2, 2)
        ' Cat1Val2 is sort 2, worth 200, so Blues go from 300 to 500.
        Assert.Equal("Blues" & vbCrLf & "$500", board.lblTeam02.Text)
    End Sub

    <Fact>
    Public Sub ADailyDoubleIsPlayedForTheWagerOfTheTeamInControl()
        AddSubject("Planets")
        ' This marks row 12 (category 3, sort 2), which is the 200 tile cmdCat3Val2.
        Execute("UPDATE tblCatagories SET chkDouble = 1 WHERE txtCatID LIKE '%Cat03' AND bytSubSort = 2")
        Dim board As Jeopardy = StartGame("Reds", "Blues")
        ' Blues answer last, which puts them in control for the daily double.
        Score(board.cmdCat1Val1, 2)

        ' No Answer timer is armed and the click returns at once, so the wager form is reached
        ' through OpenForm after pumping events.
        board.cmdCat3Val2.PerformClick()
        Dim wager As JeopardyDouble = OpenForm(Of JeopardyDouble)()
        Assert.True(wager.optTeam02.Checked)
        wager.curDollarAmount.Text = "250"
        wager.cmdContinue.PerformClick()
        Dim question As JeopardyQuest = OpenForm(Of JeopardyQuest)()
        ' Only the wagering team's buttons are shown: team 1's are hidden and team 2's Correct is
        ' visible.
        Assert.Equal({"Q 3.2a", "False", "True"}, Texts({question.lblQuestion.Text, question.cmdTeam01.Visible, question.cmdCorrect02.Visible}))
        question.cmdCorrect02.PerformClick()
        question.cmdReturn.PerformClick()
        Pump()
        ' The score uses the 250 wager, not the tile's 200, so Blues go from 100 to 350.
        Assert.Equal({"", "Blues" & vbCrLf & "$350"}, {board.cmdCat3Val2.Text, board.lblTeam02.Text})
    End Sub

    <Fact>
    Public Sub NoToTheExitQuestionKeepsTheGameOnTheBoard()
        AddSubject("Planets")
        Dim board As Jeopardy = StartGame("Reds", "Blues")
        Score(board.cmdCat1Val1, 1)
        ' "No" to the exit question must leave the board open with its scores, and no setup form
        ' must reappear.
        AnswerMessage("No")
        board.Close()
        Pump()
        Assert.Equal({"True", "Reds" & vbCrLf & "$100"}, Texts({board.Visible, board.lblTeam01.Text}))
        Assert.Null(OpenForm(Of JeopardyOptions)())
    End Sub

    <Fact>
    Public Sub AReturningChampionChosenOnTheSetupFormReachesTheBoard()
        AddSubject("Planets")
        Execute("INSERT INTO tblTeamWinnings (txtTeam, curTotal) VALUES ('Asteroids', 200), ('Comets', 900)")
        Dim options As JeopardyOptions = PlayAGame()
        ' This switches team 2 from a typed name to a choice from cboTeam02, which lists the
        ' stored teams.
        options.mnuRtn02.PerformClick()
        options.cboTeam02.SelectedItem = "Comets"
        ' The label shows the chosen champion, not the name typed into the box, and it starts at
        ' $0 rather than the stored 900.
        Assert.Equal("Comets" & vbCrLf & "$0", SetUp("Reds", "typed but hidden").lblTeam02.Text)
    End Sub

    <Fact>
    Public Sub CancelOnTheSetupFormReturnsToOneMainMenu()
        PlayAGame().cmdCancel.PerformClick()
        ' Single fails on zero or on several visible main menus, so Cancel must leave exactly one
        ' showing.
        Assert.Single(Application.OpenForms.OfType(Of JeopardyMain)().Where(Function(m) m.Visible))
    End Sub
End Class
