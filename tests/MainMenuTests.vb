''' <summary>
''' The start: the main menu opens each part of the program and closes itself, and a finished
''' game's results are stored.
''' </summary>
Public Class MainMenuTests
    Inherits RunFolderTest

    ''' <summary>
    ''' The main menu must be gone from Application.OpenForms once the form it opened is showing.
    ''' </summary>
    Private Function OpenFromMenu(Of T As Form)(ByVal button As Func(Of JeopardyMain, Button)) As T
        Dim frm As T = FromMenu(Of T)(button)
        Assert.NotNull(frm)
        Assert.Null(OpenForm(Of JeopardyMain)())
        Return frm
    End Function

    <Fact>
    Public Sub MainMenuOpensEachOfItsForms()
        AddSubject("Planets")
        ' Each form fills its subject list from the database, so the subject added here must be
        ' listed.
        Assert.Contains("Planets", Texts(OpenFromMenu(Of JeopardyOptions)(Function(m) m.cmdPlay).cboSubject.Items))
        Assert.Contains("Planets", Texts(OpenFromMenu(Of JeopardyEdit)(Function(m) m.cmdEdit).cboSubjGroup.Items))
        Assert.Contains("Planets", Texts(OpenFromMenu(Of JeopardyPrint)(Function(m) m.cmdPrint).cboSubject.Items))
        OpenFromMenu(Of HistDataGrid)(Function(m) m.cmdHistory)
    End Sub

    <Fact>
    Public Sub SaveDataStoresTheMatchAndEachTeamsWinnings()
        clsTeam.TeamCount = 2
        clsTeam.SubjectTitle = "Planets"
        For Each team As Byte In {1, 2, 3, 4}
            clsTeam.TeamMember(team) = If(team <= 2, "Team " & team, Nothing)
            clsTeam.TeamScore(team, False) = clsTeam.TeamScore(team)
            clsTeam.TeamWinners(team) = 0
        Next
        ' These give Team 1 a score of 700 and Team 2 a score of 300, and record Team 1 as the
        ' winner with 700.
        clsTeam.TeamScore(1, True) = 700
        clsTeam.TeamScore(2, True) = 300
        clsTeam.TeamWinners(1) = 700

        modSaveData.Save_Data()

        ' Single fails unless exactly one match row was stored.
        Dim match As DataRow = Execute("SELECT * FROM tblMatch").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Team 1", "Team 2", "700", "300", "2", "Planets"},
                     Texts({match!txtTeam01, match!txtTeam02, match!curTeam01, match!curTeam02, match!bytTeamCount, match!txtCatagory}))
        Dim options As New JeopardyOptions
        options.Show()
        ' A new setup form lists the stored team names as returning champions.
        Assert.Equal({"Team 1", "Team 2"}, Texts(options.cboTeam01.Items))
        ' The rows are ordered by team name, so the flags are Team 1 won and Team 2 did not.
        Assert.Equal({"True", "False"}, Texts(Execute("SELECT bolWon FROM tblTeamWinnings ORDER BY txtTeam").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub
End Class
