''' <summary>
''' Round two, the final round and the end of a game.
''' </summary>
Public Class FinalTests
    Inherits GameTest

    ''' <summary>Plays every open tile but leave with no team buzzing in; the last one may open the final.</summary>
    Private Shared Sub PlayOut(ByVal board As Jeopardy, Optional ByVal leave As Button = Nothing)
        ' ToArray takes the open tiles before any is played, so tiles disabled by play do not
        ' disturb the loop. The optional leave button stays unplayed for the caller.
        For Each tile As Button In Tiles(board).Where(Function(t) t.Enabled AndAlso t IsNot leave).ToArray()
            Play(tile, Sub(q)
                           q.cmdReturn.PerformClick()
                           q.cmdReturn.PerformClick()
                       End Sub)
        Next
    End Sub

    Private Function Winnings() As String()
        ' Each team becomes one string such as "Reds 300 1", sorted by team name. bolWon shows as
        ' 1 or 0.
        Return Texts(Execute("SELECT txtTeam || ' ' || curTotal || ' ' || bolWon FROM tblTeamWinnings ORDER BY txtTeam").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Function

    <Fact>
    Public Sub ATwoPartGameGoesThroughRoundTwoToAFinalThatDecidesTheWinner()
        AddSubject("Planets", twoPart:=True)
        ' This marks part a's second question in category 1 as the daily double, which is the tile
        ' PlayOut leaves for last.
        Execute("UPDATE tblCatagories SET chkDouble = 1 WHERE txtCatID LIKE '%Cat01' AND bytSubSort = 2 AND txtTwoPartId = 'a'")
        Dim board As Jeopardy = StartGame("Reds", "Blues")
        Score(board.cmdCat1Val1, 1)
        PlayOut(board, board.cmdCat1Val2)
        ' Round one ends on a daily double: round two follows when its question closes.
        board.cmdCat1Val2.PerformClick()
        Dim wager As JeopardyDouble = OpenForm(Of JeopardyDouble)()
        wager.curDollarAmount.Text = "50"
        wager.cmdContinue.PerformClick()
        Dim question As JeopardyQuest = OpenForm(Of JeopardyQuest)()
        question.cmdCorrect01.PerformClick()
        question.cmdReturn.PerformClick()
        Pump()
        ' The same buttons now show part b: titles ending in "b", values from 1000 up to 5000, all
        ' tiles open again.
        Assert.Equal({"Cat 1b", "1000", "5000", "True"}, Texts({board.lblCat01.Text, board.cmdCat1Val1.Text, board.cmdCat6Val5.Text, board.cmdCat6Val5.Enabled}))
        Score(board.cmdCat2Val1, 2)
        ' Reds hold 150 after round one (100 from the first tile plus the 50 wager). Blues score
        ' 1000 with round two's first tile.
        Assert.Equal("Blues" & vbCrLf & "$1000", board.lblTeam02.Text)

        ' Reds (150) wager 500, capped at 150, and answer right; Blues (1000) wager 900 and miss.
        Dim seen() As String = Nothing
        Answer(Of JeopardyFinal)(Sub(f)
                                     f.curWager02.Focus()
                                     f.curWager02.Text = "900"
                                     f.curWager01.Focus()
                                     f.curWager01.Text = "500"
                                     ' Answers the message that comes up when the focus leaves a
                                     ' wager above the team's total.
                                     AnswerMessage("OK")
                                     f.cmdViewQuest.Focus()
                                     ' The capped box takes the focus back; leaving it again keeps the cap.
                                     f.cmdViewQuest.Focus()
                                     f.cmdViewQuest.PerformClick()
                                     f.cmdCorrect01.PerformClick()
                                     seen = {f.curWager01.Text, f.lblQuestion.Text, f.lblAnswer.Text, f.cmdTeam01.Text, f.cmdReturn.Enabled.ToString()}
                                     f.cmdWrong02.PerformClick()
                                     f.cmdReturn.PerformClick()
                                 End Sub)
        PlayOut(board)
        ' Reds' 500 shows capped to 150, their total. A right answer doubles it to $300, and
        ' return stays off until Blues are judged too.
        Assert.Equal({"150", "Q 7.1b", "A 7.1b", "Reds" & vbCrLf & "$300", "False"}, seen)
        ' Blues lose their 900 wager, 1000 - 900 = 100, and only Reds are marked as winner.
        Assert.Equal({"Blues 100 0", "Reds 300 1"}, Winnings())
        Assert.True(board.Visible)
        Assert.Equal(Drawing.Color.Yellow, board.lblTeam01.BackColor)

        board.Close()
        ' Closing the board after the final goes on to the options screen.
        Assert.NotNull(OpenForm(Of JeopardyOptions)())
    End Sub

    <Fact>
    Public Sub AOnePartGameReachesItsFinalWhichEndsWithAllTeamsAtZero()
        AddSubject("Planets")
        Dim board As Jeopardy = StartGame("A", "B", "C", "D")
        Dim seen() As String = Nothing
        Answer(Of JeopardyFinal)(Sub(f)
                                     f.cmdViewQuest.PerformClick()
                                     ' At zero nobody can wager, so the judging buttons stay
                                     ' hidden and return is enabled at once.
                                     seen = Texts({f.lblQuestion.Text, f.cmdCorrect01.Visible, f.cmdWrong04.Visible, f.cmdReturn.Enabled})
                                     f.cmdReturn.PerformClick()
                                 End Sub)
        PlayOut(board)
        Assert.Equal({"Q 7.1a", "False", "False", "True"}, seen)
        ' A tie at zero gives every team a total of 0 and no winner.
        Assert.Equal({"A 0 0", "B 0 0", "C 0 0", "D 0 0"}, Winnings())
    End Sub

    <Fact>
    Public Sub AMatchWhoseWinningsCannotBeSavedSaysSo()
        AddSubject("Planets")
        ' A winnings row left without a team name in the history makes the save fail.
        Execute("INSERT INTO tblTeamWinnings (curTotal) VALUES (5)")
        Dim board As Jeopardy = StartGame("A", "B")
        Dim message As String = Nothing
        Answer(Of JeopardyFinal)(Sub(f)
                                     f.cmdViewQuest.PerformClick()
                                     ' The message box is recognised by its form class name, and
                                     ' its title is recorded.
                                     Answer(Of Form)(Sub(box) message = box.Text, "MessageBoxForm")
                                     f.cmdReturn.PerformClick()
                                 End Sub)
        PlayOut(board)
        Assert.Equal("Error", message)
    End Sub

    <Fact>
    Public Sub ATwoTeamMatchAfterAThreeTeamGameStoresNoThirdName()
        AddSubject("Planets")
        AnswerMessage("Yes")
        ' Only the three-team game is closed here; the "Yes" answers the message this brings up.
        StartGame("A", "B", "C").Close()
        Dim board As Jeopardy = SetUp("D", "E")
        Answer(Of JeopardyFinal)(Sub(f)
                                     f.cmdViewQuest.PerformClick()
                                     f.cmdReturn.PerformClick()
                                 End Sub)
        PlayOut(board)
        ' The new two-team match leaves the third team column null rather than keeping "C".
        Assert.Equal({"D", "E", DBNull.Value}, Execute("SELECT txtTeam01, txtTeam02, txtTeam03 FROM tblMatch").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub AGameWithoutAFinalShowsItsWinnerOnTheBoard()
        AddSubject("Planets")
        ' With category 7's rows gone the subject has no final, so the game ends when the last
        ' tile is played.
        Execute("DELETE FROM tblCatagories WHERE txtCatID LIKE '%Cat07'")
        Dim board As Jeopardy = StartGame("Reds", "Blues")
        Score(board.cmdCat1Val1, 1)
        Score(board.cmdCat1Val2, 2)
        PlayOut(board)
        ' Only the winner keeps its total in TeamWinners: Blues' 200 from the second tile, while
        ' Reds' 100 reads as 0.
        Assert.Equal({0D, 200D}, {clsTeam.TeamWinners(1), clsTeam.TeamWinners(2)})
        ' Only the winner's label turns yellow; the other goes back to transparent.
        Assert.Equal({Drawing.Color.Transparent, Drawing.Color.Yellow}, {board.lblTeam01.BackColor, board.lblTeam02.BackColor})
    End Sub
End Class
