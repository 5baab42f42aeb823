''' <summary>
''' The launcher's jobs, through Main as the program builds it: shown, and clicked on its real
''' controls. The test folder is a launcher folder, with games/ and help/ beside GamePack19.exe.
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' The test output folder doubles as the launcher folder, and StartTests starts the launcher
    ''' from it too.
    ''' </summary>
    Friend Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Launcher As New Main()

    Public Sub New()
        ' Relative paths taken while a test runs then resolve inside the launcher folder.
        Environment.CurrentDirectory = Folder
        Launcher.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Launcher.Dispose()
    End Sub

    ''' <summary>
    ''' Polls every 100 ms for up to 20 seconds, then checks the condition once more, so one that
    ''' turns true just at the deadline still counts.
    ''' </summary>
    Friend Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(20)
        Do Until condition() OrElse Date.Now > deadline
            Thread.Sleep(100)
        Loop
        Return condition()
    End Function

    ' A toolbar button or menu entry, by the name that Main's designer gives it.
    Private Function Item(name As String) As ToolStripItem
        ' Single throws when a name is missing or appears twice, so a renamed control fails the
        ' test plainly. Menu entries are searched only one level below each top menu.
        Dim toolbar As ToolStrip = DirectCast(Launcher.Controls.Find("ToolStrip1", True).Single(), ToolStrip)
        Dim entries = Launcher.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(menu) menu.DropDownItems.Cast(Of ToolStripItem)())
        Return toolbar.Items.Cast(Of ToolStripItem)().Concat(entries).Single(Function(i) i.Name = name)
    End Function

    ' Runs the clicks and returns the games that the stand-in game then recorded.
    Private Shared Function GamesStartedBy(clicks As Action, count As Integer) As String()
        Dim games As String = Path.Combine(Folder, "games")
        ' Old logs are removed so that only games started by these clicks are counted.
        For Each log As String In Directory.GetFiles(games, "*.log")
            File.Delete(log)
        Next
        clicks()
        ' The result is not checked here; if fewer logs appear, the test's assertion reports the
        ' difference.
        WaitFor(Function() Directory.GetFiles(games, "*.log").Length >= count)
        ' A short extra wait lets any game started beyond the expected ones log too, so an extra
        ' start also shows up in the comparison.
        Thread.Sleep(500)
        ' For example, games/air1.log becomes "air1"; names are sorted, so expected arrays are
        ' written in alphabetical order.
        Return Directory.GetFiles(games, "*.log").Select(Function(f) Path.GetFileNameWithoutExtension(f)).OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub PanelButtonsStartTheirGames()
        Dim started As String() = GamesStartedBy(
            Sub()
                For Each button As String In {"KryptonButton1", "KryptonButton10", "KryptonButton18"}
                    DirectCast(Launcher.Controls.Find(button, True).Single(), Button).PerformClick()
                Next
            End Sub, 3)
        Assert.Equal({"air1", "butterflight", "golfer"}, started)
    End Sub

    <Fact>
    Public Sub PlayMenuStartsItsGames()
        Dim started As String() = GamesStartedBy(
            Sub()
                For Each entry As String In {"Air3ToolStripMenuItem", "GolferToolStripMenuItem", "ViperRallyToolStripMenuItem"}
                    Item(entry).PerformClick()
                Next
            End Sub, 3)
        Assert.Equal({"air3", "golfer", "viper_rally"}, started)
    End Sub

    <Fact>
    Public Sub HelpAndHelpSupportOpenTheShippedPdf()
        ' pdftotext, as the help viewer, leaves help/help.txt beside the file that it was given.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "pdftotext")
        Dim text As String = Path.Combine(Folder, "help", "help.txt")
        ' The toolbar button and the menu entry must each open the help on their own.
        For Each entry As String In {"Guida", "GuidaInLineaToolStripMenuItem"}
            ' Deleting the text first keeps the second entry from passing on the first entry's
            ' output.
            File.Delete(text)
            Item(entry).PerformClick()
            Assert.True(WaitFor(Function() File.Exists(text) AndAlso File.ReadAllText(text).Contains("Play menu")), entry)
        Next
    End Sub

    <Fact>
    Public Sub InfoShowsTheAboutBoxAndOkClosesIt()
        For Each entry As String In {"Info", "InformazioniSulSoftwareToolStripMenuItem"}
            Item(entry).PerformClick()
            ' Single also fails if the previous round's box was left open.
            Dim about As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1)().Single()
            Assert.True(about.Visible)
            Assert.Equal("About Game Pack 19", about.Text)
            Assert.Equal("Version 1.0.0.0", about.Controls.Find("LabelVersion", True).Single().Text)
            DirectCast(about.Controls.Find("OKButton", True).Single(), Button).PerformClick()
            Assert.True(about.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub CloseClosesMain()
        Item("Chiudi").PerformClick()
        ' Close disposes Main; Dispose later runs on the already disposed form.
        Assert.True(Launcher.IsDisposed)
    End Sub

End Class

Public Class StartTests

    <Fact>
    Public Sub StartedAsTheReadmeSaysTheLauncherShowsItsMainWindow()
        ' The launcher runs as a separate process under Mono, as a user would start it.
        Dim start As New ProcessStartInfo("mono", "GamePack19.exe") With {.WorkingDirectory = LauncherTests.Folder, .UseShellExecute = False}
        Using launcher As Process = Process.Start(start)
            Try
                ' xwininfo prints titles in double quotes, so the whole title is matched.
                Assert.True(LauncherTests.WaitFor(Function() Windows().Contains("""Game Pack 19 - Zalbetix Development""")))
                ' The launcher must still be running a few seconds after its window appears.
                Thread.Sleep(3000)
                Assert.False(launcher.HasExited)
            Finally
                ' The process is killed even when an assertion fails, so it never outlives the
                ' test.
                launcher.Kill()
            End Try
        End Using
    End Sub

    ' The X display's window tree, with each window's title.
    Private Shared Function Windows() As String
        ' "-root -tree" lists every window under the root, each with its title.
        Dim list As New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using xwininfo As Process = Process.Start(list)
            Return xwininfo.StandardOutput.ReadToEnd()
        End Using
    End Function

End Class
