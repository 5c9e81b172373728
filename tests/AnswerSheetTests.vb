''' <summary>
''' The answer sheet: the print screen's subject is loaded into tblTEMP and shown by the viewer;
''' closing the sheet or the print screen goes back to where it came from, once.
''' </summary>
Public Class AnswerSheetTests
    Inherits RunFolderTest

    ''' <summary>
    ''' Reaches the print screen the way a user does, through the main menu's cmdPrint button.
    ''' </summary>
    Private Function OpenPrintScreen() As JeopardyPrint
        Return FromMenu(Of JeopardyPrint)(Function(m) m.cmdPrint)
    End Function

    ''' <summary>
    ''' Pump runs first, so a count taken right after a click includes the forms that click opened
    ''' or closed.
    ''' </summary>
    Private Shared Function Count(Of T As Form)() As Integer
        Pump()
        Return Application.OpenForms.OfType(Of T)().Count()
    End Function

    <Fact>
    Public Sub PrintScreenShowsTheSheetOfTheChosenSubject()
        AddSubject("Asteroids")
        Dim id As Long = AddSubject("Rivers", True)
        ' Category ids run 1 to 5 for category 1 and 6 to 10 for category 2. Id 8 is therefore
        ' category 2's third question, which is why rows(2) expects True only in the qselCat2
        ' column.
        Execute("UPDATE tblCatagories SET chkDouble = 1 WHERE lngFamKey = @p0 AND lngAutoID = 8", id)
        Dim print As JeopardyPrint = OpenPrintScreen()
        print.cboSubject.SelectedItem = "Rivers"
        print.cmdContinue.PerformClick()

        Dim sheet As AnsShtReport = OpenForm(Of AnsShtReport)()
        Dim rows As DataRowCollection = Execute("SELECT * FROM tblTEMP ORDER BY intSort").Rows
        ' The two-part subject gives ten rows, five per part: rows 0 to 4 hold part a and rows 5
        ' to 9 hold part b. Each row spans every category at one question level.
        Assert.Equal(10, rows.Count)
        Assert.Equal({"Rivers", "Cat 1a", "100", "Q 1.1a", "A 6.1a", "Q 7.1a"},
                     Texts({rows(0)!txtSubjectName, rows(0)!qselCat1_txtCatagory, rows(0)!qselCat1_curQuestValue, rows(0)!qselCat1_memQuestion, rows(0)!qselCat6_memAnswer, rows(0)!qselCat7_memQuestion}))
        Assert.Equal({"True", "False"}, Texts({rows(2)!qselCat2_chkDouble, rows(2)!qselCat1_chkDouble}))
        Assert.Equal({"Cat 3b", "5000", "A 3.5b", "A 7.1a"},
                     Texts({rows(9)!qselCat3_txtCatagory, rows(9)!qselCat3_curQuestValue, rows(9)!qselCat3_memAnswer, rows(9)!qselCat7_memAnswer}))
        ' The viewer's grid must show the same ten rows, so the new-row placeholder is left out of
        ' the count.
        Dim grid As DataGridView = sheet.objAnsSheet.Grid
        Assert.Equal(10, grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("Q 4.3b", CStr(grid.Rows(7).Cells("qselCat4_memQuestion").Value))
    End Sub

    <Fact>
    Public Sub TypedSubjectNotInTheListWaitsUntilOneIsChosen()
        AddSubject("Asteroids")
        AddSubject("Rivers")
        Dim print As JeopardyPrint = OpenPrintScreen()
        ' The combo's own text box, which typing fills.
        Dim typed As TextBox = GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(print.cboSubject)
        typed.Text = "Moons"
        print.cmdContinue.PerformClick()
        ' A typed subject that is not in the list opens no sheet and leaves the print screen up,
        ' so choosing a listed subject still works afterwards.
        Assert.Equal(0, Count(Of AnsShtReport)())

        print.cboSubject.SelectedItem = "Rivers"
        print.cmdContinue.PerformClick()
        Assert.Equal(1, Count(Of AnsShtReport)())
        Assert.Equal("Rivers", Execute("SELECT txtSubjectName FROM tblTEMP").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub LeavingThePrintScreenOrTheSheetGoesBackOnce()
        AddSubject("Rivers")
        OpenPrintScreen().cmdCancel.PerformClick()
        Assert.Equal(1, Count(Of JeopardyMain)())

        Dim menu As JeopardyMain = OpenForm(Of JeopardyMain)()
        menu.cmdPrint.PerformClick()
        OpenForm(Of JeopardyPrint)().cmdContinue.PerformClick()
        OpenForm(Of AnsShtReport)().Close()
        ' Closing the sheet must leave exactly one print screen, not reopen a second one; closing
        ' that screen likewise leaves one main menu.
        Assert.Equal(1, Count(Of JeopardyPrint)())
        OpenForm(Of JeopardyPrint)().Close()
        Assert.Equal(1, Count(Of JeopardyMain)())

        OpenForm(Of JeopardyMain)().cmdEdit.PerformClick()
        Dim editor As JeopardyEdit = OpenForm(Of JeopardyEdit)()
        editor.mnuPrint.PerformClick()
        ' Rivers is a one-part subject, so printing from the editor's menu loads its five rows.
        Assert.Equal(5, Execute("SELECT * FROM tblTEMP WHERE txtSubjectName = 'Rivers'").Rows.Count)
        OpenForm(Of AnsShtReport)().Close()
        ' A sheet opened from the editor goes back to the editor alone: no print screen or main
        ' menu reappears.
        Assert.Equal(0, Count(Of JeopardyPrint)())
        Assert.Equal(0, Count(Of JeopardyMain)())
        Assert.True(editor.Visible)
    End Sub
End Class
