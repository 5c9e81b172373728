Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Holds the finalizer thread while a test runs. Under Mono, libgdiplus can free a font twice
''' when the finalizer deletes one while a form draws text, which aborts the test run. Between
''' tests, with no form drawing, the waiting finalizers run and the thread is held again.
''' </summary>
Friend NotInheritable Class FinalizerGate
    Private Shared ReadOnly s_Open As New Threading.ManualResetEvent(False)

    Shared Sub New()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() s_Open.Set()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() s_Open.Set()
    End Sub

    Protected Overrides Sub Finalize()
        s_Open.WaitOne()
    End Sub

    Public Shared Sub Cycle()
        s_Open.Set()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        s_Open.Reset()
        Arm()
        GC.Collect()
    End Sub

    ' A gate that nothing holds: the next collection hands it to the finalizer thread, which waits.
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Sub Arm()
        Dim gate As New FinalizerGate
    End Sub
End Class

''' <summary>
''' Every test runs in a new run folder: a fresh Data.dat made from the shipped schema, the icons,
''' Tutorial/ and an empty Pictures/, as the program finds them in its current directory.
''' </summary>
Public MustInherit Class RunFolderTest
    Implements IDisposable

    Protected ReadOnly Folder As String
    Private ReadOnly m_OldDirectory As String

    Protected Sub New()
        FinalizerGate.Cycle()
        Dim binFolder As String = AppDomain.CurrentDomain.BaseDirectory
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), "JeopardyTut." & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Pictures"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Tutorial"))
        For Each name As String In {"Left.ico", "Right.ico"}
            IO.File.Copy(IO.Path.Combine(binFolder, name), IO.Path.Combine(Folder, name))
        Next
        For Each file As String In IO.Directory.GetFiles(IO.Path.Combine(binFolder, "Tutorial"))
            IO.File.Copy(file, IO.Path.Combine(Folder, "Tutorial", IO.Path.GetFileName(file)))
        Next
        Execute(IO.File.ReadAllText(IO.Path.Combine(binFolder, "Data.sql")))
        m_OldDirectory = Environment.CurrentDirectory
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Runs SQL on Data.dat; the parameters are @p0, @p1, ...</summary>
    Protected Function Execute(ByVal sql As String, ParamArray ByVal values() As Object) As DataTable
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "Data.dat")), cmd As New SqliteCommand(sql, db)
            db.Open()
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function

    ''' <summary>
    ''' Stores a subject as the editor writes it: 31 rows per part (rows 1-31 of part a, 32-62 of
    ''' part b), five values per category and the final question in category 7. Category c's title
    ''' is "Cat c" plus the part, question s of it reads "Q c.s" plus the part, its answer "A c.s".
    ''' </summary>
    Protected Function AddSubject(ByVal title As String, Optional ByVal twoPart As Boolean = False) As Long
        Dim id As Long = CLng(Execute("INSERT INTO tblSubjectName (txtSubjectName, chkTwoPart) VALUES (@p0, @p1); SELECT last_insert_rowid()", title, twoPart).Rows(0)(0))
        For Each part As String In If(twoPart, {"a", "b"}, {"a"})
            For row As Integer = 1 To 31
                Dim cat As Integer = If(row = 31, 7, (row - 1) \ 5 + 1)
                Dim sort As Integer = If(row = 31, 1, (row - 1) Mod 5 + 1)
                Execute("INSERT INTO tblCatagories (lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatID, txtCatagory, curQuestValue, memQuestion, memAnswer, chkDouble) " &
                        "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, 0)",
                        If(part = "a", row, row + 31), id, part, sort, id & "Cat0" & cat, "Cat " & cat & part,
                        If(row = 31, CObj(DBNull.Value), sort * If(part = "a", 100, 1000)), "Q " & cat & "." & sort & part, "A " & cat & "." & sort & part)
            Next
        Next
        Return id
    End Function

    Protected Shared Function Texts(ByVal items As IEnumerable) As String()
        Return items.Cast(Of Object)().Select(Function(item) CStr(item)).ToArray()
    End Function

    ''' <summary>Saves a 37 x 23 picture at path.</summary>
    Protected Shared Function MakePicture(ByVal path As String) As String
        Using bmp As New Drawing.Bitmap(37, 23)
            bmp.Save(path, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Return path
    End Function

    ''' <summary>Lets the forms handle their pending events.</summary>
    Protected Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Starts on the main menu, clicks one of its buttons and returns the form it opened.</summary>
    Protected Shared Function FromMenu(Of T As Form)(ByVal button As Func(Of JeopardyMain, Button)) As T
        Dim menu As New JeopardyMain
        menu.Show()
        button(menu).PerformClick()
        Return OpenForm(Of T)()
    End Function

    ''' <summary>
    ''' Answers the next form of type T to show (a modal dialog) from a timer; closes it if the
    ''' answer left it open, so that a broken dialog fails the test instead of hanging it.
    ''' </summary>
    Protected Shared Sub Answer(Of T As Form)(ByVal act As Action(Of T), Optional ByVal typeName As String = Nothing)
        Dim timer As New Timer With {.Interval = 10}
        AddHandler timer.Tick, Sub()
                                   Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = If(typeName, f.GetType().Name))
                                   If frm Is Nothing Then Return
                                   timer.Stop()
                                   act(frm)
                                   If frm.Visible Then frm.Close()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Clicks the button with the given text on the next message box (Mono's MessageBoxForm).</summary>
    Protected Shared Sub AnswerMessage(ByVal button As String)
        Answer(Of Form)(Sub(box) box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick(), "MessageBoxForm")
    End Sub

    Protected Shared Function OpenForm(Of T As Form)() As T
        Pump()
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            frm.Dispose()
        Next
        Pump()
        Environment.CurrentDirectory = m_OldDirectory
        Try
            IO.Directory.Delete(Folder, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class
