''' <summary>
''' History: matches and team winnings stored by modSaveData are shown in the grid, and edits and
''' deletions are written back on Save or on closing.
''' </summary>
Public Class HistoryTests
    Inherits RunFolderTest

    Private Function OpenHistory() As HistDataGrid
        ' Teams 3 and 4 get no name, and only team 2 is recorded as a winner, with 600.
        clsTeam.TeamCount = 2
        clsTeam.SubjectTitle = "Planets"
        For Each team As Byte In {1, 2, 3, 4}
            clsTeam.TeamMember(team) = If(team <= 2, "Team " & team, Nothing)
            clsTeam.TeamScore(team, False) = clsTeam.TeamScore(team) - 300 * team
            clsTeam.TeamWinners(team) = If(team = 2, 600, 0)
        Next
        ' The match and winnings must be written before History opens so the grid has rows to
        ' show.
        modSaveData.Save_Data()
        Return FromMenu(Of HistDataGrid)(Function(m) m.cmdHistory)
    End Function

    ' A failed save shows an error box; closing it lets the test fail instead of waiting for ever.
    Private Shared Function CloseErrorBoxes() As Timer
        ' A WinForms timer ticks on the UI thread, so it also runs inside an error box's modal
        ' loop; returning it lets Using dispose it once the click is done.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text = "Error").ToList().ForEach(Sub(f) f.Close())
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub HistoryShowsMatchesAndWinningsAndSavesEdits()
        Dim hist As HistDataGrid = OpenHistory()
        Dim grid As DataGrid = hist.objMatch
        Assert.Equal({Today.ToString("d"), "Team 1", "300", "Team 2", "600", "2", "Planets"},
                     Texts({grid(0, 0), grid(0, 1), grid(0, 2), grid(0, 3), grid(0, 4), grid(0, 9), grid(0, 10)}))

        ' Moving the current cell away from the edited cell commits the edit to the bound data.
        grid.CurrentCell = New DataGridCell(0, 1)
        grid(0, 1) = "Hawks"
        grid.CurrentCell = New DataGridCell(0, 2)
        Using CloseErrorBoxes()
            ' Switching views writes the edit to the database before showing the winnings table,
            ' whose first row is Team 2, 600, won.
            hist.mnuViewSwitch.PerformClick()
        End Using
        Assert.Equal("Hawks", Execute("SELECT txtTeam01 FROM tblMatch").Rows(0)(0))
        Assert.Equal({"Team 2", "600", "True"}, Texts({grid(1, 1), grid(1, 2), grid(1, 3)}))

        grid.CurrentCell = New DataGridCell(1, 2)
        grid(1, 2) = 650D
        grid.CurrentCell = New DataGridCell(0, 2)
        Using CloseErrorBoxes()
            hist.mnuSave.PerformClick()
        End Using
        ' The stored total is read back as text, so the 650D written into the grid must arrive as
        ' "650".
        Assert.Equal("650", CStr(Execute("SELECT curTotal FROM tblTeamWinnings WHERE txtTeam = 'Team 2'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ClosingSavesADeletedMatchAndReturnsToTheMainMenu()
        Dim hist As HistDataGrid = OpenHistory()
        ' Removing the row through the binding manager deletes it from the bound data, which Close
        ' must then save.
        hist.objMatch.BindingContext(hist.objMatch.DataSource, hist.objMatch.DataMember).RemoveAt(0)
        Using CloseErrorBoxes()
            hist.mnuClose.PerformClick()
        End Using
        Assert.Equal(0, Execute("SELECT * FROM tblMatch").Rows.Count)
        Assert.NotNull(OpenForm(Of JeopardyMain)())
    End Sub
End Class
