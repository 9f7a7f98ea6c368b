''' <summary>
''' Drives the main window as a user does. Each test keeps its notes in a new folder of its own.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Home is a random folder under the temp path. The constructor creates it and points
    ''' XDG_CONFIG_HOME at it, so that each test's note files land in a folder of its own.
    ''' </summary>
    Private ReadOnly Home As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every form that Open returns is kept here so that Dispose can release it after the test.
    ''' </summary>
    Private ReadOnly Forms As New List(Of Form)

    Public Sub New()
        Directory.CreateDirectory(Home)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Home)
    End Sub

    ''' <summary>
    ''' Gives the path of note file number n under the current user's data folder. For example, 3
    ''' gives R3.br.
    ''' </summary>
    Private Function NoteFile(number As Integer) As String
        Return Path.Combine(Microsoft.VisualBasic.FileIO.SpecialDirectories.CurrentUserApplicationData, "R" & number & ".br")
    End Function

    ''' <summary>
    ''' Showing the form runs its Load handler, which reads the note files. Tests can then check the
    ''' boxes straight away.
    ''' </summary>
    Private Function Open() As Bell_Note.Form1
        Dim form As New Bell_Note.Form1()
        form.Show()
        Forms.Add(form)
        Return form
    End Function

    <Fact>
    Public Sub StartMakesTheTenNoteFiles()
        ' The data folder the real program should use when HOME is Home and XDG_CONFIG_HOME is
        ' unset.
        Dim folder = Path.Combine(Home, ".config", "Brightfield Labs", "Bell Reminder", "1.0.0.0")
        ' Goes up four folders from the test output to reach the built program under
        ' src/bin/Debug/net48.
        Dim built = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "bin", "Debug", "net48", "BellNote.exe"))
        ' Runs the program under mono with its path quoted for spaces. Standard error is
        ' redirected so a crash can be reported in the assertion message.
        Dim start As New ProcessStartInfo("mono", """" & built & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        start.EnvironmentVariables("HOME") = Home
        ' Removing the variable set by the constructor makes the folder follow HOME/.config, as in
        ' the folder above.
        start.EnvironmentVariables.Remove("XDG_CONFIG_HOME")
        Using program = Process.Start(start)
            Dim waited = Stopwatch.StartNew()
            ' Checks every 200 ms until all ten files exist, the program exits, or 60 seconds
            ' pass.
            Do Until (Directory.Exists(folder) AndAlso Directory.GetFiles(folder, "R*.br").Length = 10) OrElse program.HasExited OrElse waited.Elapsed.TotalSeconds > 60
                Threading.Thread.Sleep(200)
            Loop
            Dim exited = program.HasExited
            If Not exited Then program.Kill()
            ' Passes only if the program was still running, in which case it has just been killed.
            ' Otherwise its error output becomes the failure message.
            Assert.False(exited, program.StandardError.ReadToEnd())
        End Using
        For number = 1 To 10
            Assert.Equal("", File.ReadAllText(Path.Combine(folder, "R" & number & ".br")))
        Next
    End Sub

    <Fact>
    Public Sub LoadShowsEachFileInItsBox()
        For number = 1 To 10
            File.WriteAllText(NoteFile(number), "note " & number)
        Next
        Dim form = Open()
        ' TextBox8 is skipped: notes 8, 9 and 10 show in TextBox9, TextBox10 and TextBox11.
        Dim boxes = {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5, form.TextBox6, form.TextBox7, form.TextBox9, form.TextBox10, form.TextBox11}
        For number = 1 To 10
            Assert.Equal("note " & number, boxes(number - 1).Text)
        Next
    End Sub

    <Fact>
    Public Sub LoadWithoutTheFirstFileKeepsTheOtherNotes()
        ' A first load makes the files. The second load must recreate the deleted R1 as empty and
        ' leave R2 as it is.
        Open().Dispose()
        File.Delete(NoteFile(1))
        File.WriteAllText(NoteFile(2), "note 2")
        Dim form = Open()
        Assert.Equal("", File.ReadAllText(NoteFile(1)))
        Assert.Equal("note 2", File.ReadAllText(NoteFile(2)))
        Assert.Equal("note 2", form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub EditMakesTheBoxWritableAndUncoversSave()
        Dim form = Open()
        form.Button1.PerformClick()
        Assert.False(form.TextBox1.ReadOnly)
        Assert.False(form.Button1.Visible)
        Assert.True(form.Button11.Visible)
    End Sub

    <Theory>
    <InlineData(1, "TextBox1")>
    <InlineData(8, "TextBox9")>
    Public Sub SaveKeepsTheNoteForTheNextStart(note As Integer, box As String)
        Dim form = Open()
        ' Button n edits note n and Button n+10 saves it. For example, note 8 uses Button8 and
        ' Button18 with TextBox9.
        CType(form.Controls("Button" & note), Button).PerformClick()
        form.Controls(box).Text = "buy milk"
        CType(form.Controls("Button" & (note + 10)), Button).PerformClick()
        Assert.True(CType(form.Controls(box), TextBox).ReadOnly)
        Assert.True(form.Controls("Button" & note).Visible)
        Assert.Equal("buy milk", File.ReadAllText(NoteFile(note)))
        ' A fresh form reads the box back from the saved file.
        Assert.Equal("buy milk", Open().Controls(box).Text)
    End Sub

    <Fact>
    Public Sub SavingAnEmptyBoxEmptiesItsFile()
        ' Loading once first makes the files before R2 gets its old text.
        Open().Dispose()
        File.WriteAllText(NoteFile(2), "old")
        Dim form = Open()
        form.Button2.PerformClick()
        form.TextBox2.Text = ""
        form.Button12.PerformClick()
        Assert.Equal("", File.ReadAllText(NoteFile(2)))
    End Sub

    <Fact>
    Public Sub LinkShowsTheAboutBoxAgainAfterOK()
        Dim form = Open()
        ' The link handler is private, so it is found by reflection and called with the label's
        ' first link.
        Dim click = GetType(Bell_Note.Form1).GetMethod("LinkLabel3_LinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim args = {form.LinkLabel3, New LinkLabelLinkClickedEventArgs(form.LinkLabel3.Links(0))}
        click.Invoke(form, args)
        Dim about = Application.OpenForms.OfType(Of Bell_Note.AboutBox1)().Single()
        Assert.True(about.Visible)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.False(about.Visible)
        click.Invoke(form, args)
        ' After OK, the test expects exactly one about box, shown again.
        Assert.True(Application.OpenForms.OfType(Of Bell_Note.AboutBox1)().Single().Visible)
        ' Registered so that Dispose releases it with the other forms.
        Forms.Add(Application.OpenForms.OfType(Of Bell_Note.AboutBox1)().Single())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Forms
            form.Dispose()
        Next
        ' Removes Home and everything the test wrote under it.
        Directory.Delete(Home, True)
    End Sub
End Class
