Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Several tests set Environment.CurrentDirectory, which is shared by the whole test process, so
''' each clicking test sets it itself before the click.
''' </summary>
Public Class StartTests
    ' The folder that the build leaves all the programs in.
    Private Shared ReadOnly Programs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "bin"))

    ' Start's window, made as My.MyApplication makes it when Start.exe starts.
    Private Shared Function MainForm() As Form
        Dim app = Activator.CreateInstance(GetType(Start.Form1).Assembly.GetType("Start.My.MyApplication"))
        ' OnCreateMainForm must run first because it assigns MainForm, which the next line reads.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Return app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
    End Function

    Private Shared Function Button(form As Form, text As String) As Button
        ' Single throws unless exactly one button has this caption, so a renamed or duplicated
        ' caption fails here.
        Return form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

    ' Clicks the button in the shown window and checks that it started a new process, which it then ends.
    Private Shared Sub AssertClickStartsProgram(text As String)
        ' The click is expected to find its program through the current directory, which is set to
        ' Programs here.
        Environment.CurrentDirectory = Programs
        Using form = MainForm()
            form.Show()
            ' Any process whose id is missing from this list afterwards counts as started by the
            ' click.
            Dim before = Process.GetProcesses().Select(Function(p) p.Id).ToList()
            Button(form, text).PerformClick()
            Dim started = Process.GetProcesses().Where(Function(p) Not before.Contains(p.Id)).ToList()
            Assert.NotEmpty(started)
            ' Each new process is killed so that windows the click opened do not outlive the test.
            For Each p In started
                p.Kill()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WindowShowsPictureAndFiveButtons()
        Using form = MainForm()
            Assert.Equal("Start", form.Text)
            Assert.NotNull(form.Controls.OfType(Of PictureBox)().Single().Image)
            ' Ordering by TabIndex makes this check the tab order as well as the captions.
            Assert.Equal({"Time", "Roby1", "Roby2", "Netserwer1", "Original"},
                         form.Controls.OfType(Of Button)().OrderBy(Function(b) b.TabIndex).Select(Function(b) b.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Netserwer1StartsWindowNetserwer1()
        AssertClickStartsProgram("Netserwer1")
    End Sub

    <Fact>
    Public Sub TimeRoby1Roby2AndOriginalStartTheirPrograms()
        For Each caption In {"Time", "Roby1", "Roby2", "Original"}
            AssertClickStartsProgram(caption)
        Next
    End Sub

    <Fact>
    Public Sub ButtonWhoseProgramIsMissingThrowsFileNotFound()
        ' A new, empty temporary folder ensures that no program file can be found when the button
        ' is clicked.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Using form = MainForm()
            form.Show()
            Assert.Throws(Of FileNotFoundException)(Sub() Button(form, "Original").PerformClick())
        End Using
    End Sub
End Class
