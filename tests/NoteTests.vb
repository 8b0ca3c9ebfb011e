Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The forms share one data folder and My.Forms, so the tests run one after another.
Public Class NoteTests
    Implements IDisposable

    ''' <summary>
    ''' This is exactly the text that the start-up form writes on a first run, as the first test
    ''' checks.
    ''' </summary>
    Const DefaultOptions As String = "0;0;192, 192, 0;255, 255, 192;新細明體, 0, 15;"
    ''' <summary>
    ''' Each test instance gets its own random temporary folder, so no run touches the real profile.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        ' The forms build their paths from these two variables, so every file lands at
        ' folder\Users\tester\Note.
        Environment.SetEnvironmentVariable("SystemDrive", folder)
        Environment.SetEnvironmentVariable("UserName", "tester")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing a form removes it from OpenForms
        ' during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' These are the application's default form instances, which the forms themselves also use when
    ''' they call each other.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.Note.My.MyProject.MyForms
        Get
            Return Global.Note.My.MyProject.Forms
        End Get
    End Property

    Private Function DataFile(name As String) As String
        Return Path.Combine(folder, "Users", "tester", "Note", name)
    End Function

    ''' <summary>
    ''' The directory is created before writing, since a fresh temporary folder has no
    ''' Users\tester\Note path yet.
    ''' </summary>
    Private Sub Given(notes As String, Optional options As String = DefaultOptions)
        Directory.CreateDirectory(Path.GetDirectoryName(DataFile("note.ini")))
        File.WriteAllText(DataFile("note.ini"), notes)
        File.WriteAllText(DataFile("option.ini"), options)
    End Sub

    ' Calls a control's protected On... method, as a click or a mouse event on screen does.
    Private Shared Sub Raise(target As Control, method As String, args As EventArgs)
        ' The protected handler is looked up on Control and invoked directly, which fires the same
        ' events without a real window or pointer.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    Private Shared Sub RunTimer(timer As Timer, form As Form)
        ' A 1 ms interval makes fades finish quickly, and DoEvents pumps the messages so that the
        ' ticks actually run.
        timer.Interval = 1
        Dim limit As DateTime = DateTime.Now.AddSeconds(20)
        ' The 20-second limit stops a test from hanging if the form never closes.
        While Not form.IsDisposed AndAlso DateTime.Now < limit
            Application.DoEvents()
        End While
    End Sub

    Private Shared Function NoteLabels(main As Form) As String()
        ' The labels are returned in Controls order, so the comparisons also check the note order.
        Return main.Controls.OfType(Of Label)().Where(Function(l) l.Name.StartsWith("note")).Select(Function(l) l.Text).ToArray()
    End Function

    <Fact>
    Public Sub StartUpCreatesTheDataFilesAndOpensTheMainWindow()
        Dim splash = Forms.Note5_startUp
        splash.Show()
        Assert.Equal(DefaultOptions, File.ReadAllText(DataFile("option.ini")))
        Assert.Equal("", File.ReadAllText(DataFile("note.ini")))

        ' When the splash closes, the main window should be visible and coloured from the default
        ' options.
        RunTimer(splash.Timer1, splash)
        Dim main = Forms.Note5_Main
        Assert.True(main.Visible)
        ' Colours given as R, G, B.
        Assert.Equal(Color.FromArgb(192, 192, 0).ToArgb(), main.controlBar.BackColor.ToArgb())
        Assert.Equal(Color.FromArgb(255, 255, 192).ToArgb(), main.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub ListShowsEveryNoteWithTheOptionsColoursAndGrowsPastFiveNotes()
        Given("buy milk;call mom;", "0;0;Blue;White;新細明體, 0, 12;")
        Dim main = Forms.Note5_Main
        main.Show()
        Assert.Equal({"buy milk", "call mom"}, NoteLabels(main))
        Assert.Equal(Color.Blue.ToArgb(), main.controlBar.BackColor.ToArgb())
        ' Both lists have the same options, so the heights compare a two-note list with a
        ' seven-note list.
        Assert.Equal(210, main.Height)
        main.Close()

        Given("1;2;3;4;5;6;7;")
        main = Forms.Note5_Main
        main.Show()
        Assert.Equal(7, NoteLabels(main).Length)
        Assert.Equal(285, main.Height)
    End Sub

    ' Answers the InputBox that the next action opens.
    Private Shared Sub Answer(text As String)
        ' The InputBox is modal and blocks the click call, so this timer ticks inside the dialog's
        ' message loop. Every 50 ms it looks for the dialog by its title.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "新增記事")
                If box Is Nothing Then Return
                ' The timer is stopped before answering, so the dialog is filled and confirmed
                ' only once.
                timer.Stop()
                box.Controls.OfType(Of TextBox)().Single().Text = text
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub AddAppendsTheAnswerAndSkipsAnEmptyOne()
        Given("buy milk;")
        Dim main = Forms.Note5_Main
        main.Show()
        Answer("call mom")
        Raise(main.btn_add, "OnClick", EventArgs.Empty)
        Assert.Equal("buy milk;call mom;", File.ReadAllText(DataFile("note.ini")))
        ' The labels of the earlier list are gone, not stacked under the new ones.
        Assert.Equal({"buy milk", "call mom"}, NoteLabels(main))

        ' An empty answer must leave the file exactly as it was.
        Answer("")
        Raise(main.btn_add, "OnClick", EventArgs.Empty)
        Assert.Equal("buy milk;call mom;", File.ReadAllText(DataFile("note.ini")))
    End Sub

    <Fact>
    Public Sub RemoveDropsTheTickedNotes()
        Given("a;b;c;")
        Dim remove = Forms.Note5_Remove
        remove.Show()
        ' Checkboxes are named Item0 to Item2 in file order, so Item1 is "b".
        CType(remove.Controls("Item1"), CheckBox).Checked = True
        remove.btn_removeSure.PerformClick()
        Assert.Equal("a;c;", File.ReadAllText(DataFile("note.ini")))
        ' Reading the main form's labels here shows that removing a note also reloads the list.
        Assert.Equal({"a", "c"}, NoteLabels(Forms.Note5_Main))
    End Sub

    <Fact>
    Public Sub EditWritesEveryBoxBackAndReopensTheList()
        Given("buy milk;call mom;")
        Dim edit = Forms.Note5_Edit
        edit.Show()
        Assert.Equal("call mom", edit.Controls("Item1").Text)
        edit.Controls("Item1").Text = "call dad"
        edit.btn_editSure.PerformClick()
        Assert.Equal("buy milk;call dad;", File.ReadAllText(DataFile("note.ini")))
        Assert.True(Forms.Note5_Main.Visible)
        Assert.Equal({"buy milk", "call dad"}, NoteLabels(Forms.Note5_Main))
    End Sub

    <Fact>
    Public Sub SettingWritesTheOptionsAndReopensTheMainWindowWithThem()
        Given("")
        Dim setting = Forms.Note5_Setting
        setting.Show()
        Assert.Equal("新細明體, 0, 15", setting.txt_font.Text)
        setting.txt_x.Text = "40"
        setting.txt_bar.Text = "Red"
        setting.btn_settingSure.PerformClick()
        Assert.Equal("40;0;Red;255, 255, 192;新細明體, 0, 15;", File.ReadAllText(DataFile("option.ini")))
        Dim main = Forms.Note5_Main
        Assert.Equal(40, main.Location.X)
        Assert.Equal(Color.Red.ToArgb(), main.controlBar.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub DraggingTheBarMovesTheWindowByThePointersTravel()
        Given("")
        Dim main = Forms.Note5_Main
        main.Show()
        Dim start = main.Location
        ' The pointer is pressed at (40, 10) and moved to (45, 12), so the window must move by (5,
        ' 2).
        Raise(main.controlBar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 10, 0))
        Raise(main.controlBar, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 45, 12, 0))
        Raise(main.controlBar, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 45, 12, 0))
        Assert.Equal(New Point(start.X + 5, start.Y + 2), main.Location)

        ' After the button is released, a move with no button held must not drag the window.
        Raise(main.controlBar, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 30, 0))
        Assert.Equal(New Point(start.X + 5, start.Y + 2), main.Location)
    End Sub

    <Fact>
    Public Sub CloseShowsTheFarewellThatEndsWithNoFormOpen()
        Given("")
        Dim main = Forms.Note5_Main
        main.Show()
        Raise(main.btn_close, "OnClick", EventArgs.Empty)
        Assert.False(main.Visible)
        Dim farewell = Forms.Note5_close
        Assert.True(farewell.Visible)

        ' The farewell form loses 2 percent opacity per tick and closes itself after 50 ticks,
        ' leaving no open form.
        RunTimer(farewell.Timer1, farewell)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
