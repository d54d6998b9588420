''' <summary>Check for updates, against the update server that stubs/UpdateServer/serve.sh runs.</summary>
<Collection("Program")>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' The update server's folder, three levels above the test folder, then stubs/UpdateServer.
    ''' </summary>
    Private Shared ReadOnly Server As String = Path.GetFullPath(Path.Combine(Folder, "..", "..", "..", "stubs", "UpdateServer"))
    Private Const UpdateXml As String = "site/HPServerPublic/Software/MyApps/C64DebugGUI/Updates/Application/C64DebugGUI/Update.xml"
    ''' <summary>
    ''' Offered is the working copy the server serves from under run, while the same relative path
    ''' directly under Server is the pristine file that Dispose copies back over it.
    ''' </summary>
    Private Shared ReadOnly Offered As String = Path.Combine(Server, "run", UpdateXml)
    ''' <summary>
    ''' The server's download-count file, which goes up by one for each update that is downloaded.
    ''' </summary>
    Private Shared ReadOnly Stats As String = Path.Combine(Server, "run", "ftp/Software/MyApps/C64DebugGUI/Updates/Application/DownloadStats.xml")
    ''' <summary>
    ''' A temp folder where a separate copy of the program runs for the full update test.
    ''' </summary>
    Private Shared ReadOnly Copy As String = Path.Combine(Path.GetTempPath(), "C64DebugGUI-update")

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
        ' Ends the copied program if it is still running, matching its full command line against
        ' the copy's folder.
        Process.Start("pkill", "-f " & Copy).WaitForExit()
        File.Copy(Path.Combine(Server, UpdateXml), Offered, True)
    End Sub

    ''' <summary>The update server offers this version with this token.</summary>
    Private Sub Offer(version As String, Optional token As String = "YOUR-SECURITY-TOKEN")
        ' The default token is the one that the error test replaces, so any other token makes the
        ' check fail.
        File.WriteAllText(Offered, $"<Update><Version>{version}</Version><SecurityToken>{token}</SecurityToken></Update>")
    End Sub

    ''' <summary>Settings > Check for updates; returns the texts of the dialogs answered.</summary>
    Private Function CheckFromOptions(ParamArray answers As Object()) As List(Of String)
        StartFresh()
        Run(Sub() Program.OptionsToolStripMenuItem.PerformClick())
        Dim options = [Get](Function() C64DebuggerGUI.My.MyProject.Forms.SettsHelp)
        Dim texts = Run(Sub() options.CheckUpdatesBT.PerformClick(), answers)
        ' The main window must be enabled again after the check, whatever the answers were.
        Assert.True([Get](Function() Program.Enabled))
        Return texts
    End Function

    Private Function CountedDownloads() As Integer
        ' Reads the Downloads element of the statistics file as an integer.
        Return CInt(Xml.Linq.XDocument.Load(Stats).Root.Element("Downloads").Value)
    End Function

    <Fact>
    Public Sub CheckForUpdatesWhenUpToDateSaysSo()
        Offer("1.0.0.0")
        Assert.Equal({C64DebuggerGUI.My.Resources.xUpdateUptodate}, CheckFromOptions(DialogResult.OK))
        Assert.Contains("UPDATER: Information | Up to date", LogText())
    End Sub

    <Fact>
    Public Sub DecliningANewerVersionAbortsAndChangesNothing()
        Offer("1.1.0.0")
        Dim downloads = CountedDownloads()
        Dim texts = CheckFromOptions(DialogResult.No, DialogResult.OK)
        Assert.Equal({"Version 1.1.0.0 is available. Update now?", C64DebuggerGUI.My.Resources.xUpdateAborted}, texts)
        Assert.False(File.Exists(Path.Combine(Folder, "UpdateNotes.txt")))
        Assert.Equal(downloads, CountedDownloads())
    End Sub

    <Fact>
    Public Sub AServerWithAnotherTokenIsAnError()
        Offer("1.1.0.0", "ANOTHER-TOKEN")
        ' A token mismatch gives the updating error with the code 2 appended.
        Assert.Equal({C64DebuggerGUI.My.Resources.xErrorUpdating & "2"}, CheckFromOptions(DialogResult.OK))
        Assert.Contains("UPDATER: Error | Security token of the update server does not match", LogText())
    End Sub

    <Fact>
    Public Sub CheckForUpdatesWithNothingToReadSaysSoAndEnablesTheWindowAgain()
        ' With the offer file gone, the check gets the error code 99 and logs both the updater
        ' error and the general update error.
        File.Delete(Offered)
        Assert.Equal({C64DebuggerGUI.My.Resources.xErrorUpdating & "99"}, CheckFromOptions(DialogResult.OK))
        Dim log = LogText()
        Assert.Contains("UPDATER: Information | Reading https://updates.example/", log)
        Assert.Contains("UPDATER: Error | ", log)
        Assert.Contains("ERROR Error whilst doing update: ", log)
    End Sub

    <Fact>
    Public Sub UpdatesAreCheckedAtStartWhenSetQuietlyWhenUpToDateAndTheLogKeepsTheChosenLevel()
        Offer("1.0.0.0")
        ' At start, an up-to-date check must show no dialog at all and log neither the running
        ' version nor the waits.
        Assert.Empty(StartFresh(settings:=Sub() C64DebuggerGUI.My.MySettings.Default.CheckUpdatesAtStart = True))
        Dim log = LogText()
        Assert.Contains("UPDATER: Information | Up to date", log)
        Assert.DoesNotContain("UPDATER: Information | Running version", log)
        Assert.DoesNotContain("Waits:", log)
    End Sub

    ''' <summary>
    ''' The update ends the program and starts it again, so a copy of it runs here as a program of
    ''' its own, checking at start; xdotool answers its dialogs as its user does.
    ''' </summary>
    <Fact>
    Public Sub AcceptingANewerVersionUnpacksItCountsTheDownloadAndRestarts()
        Offer("1.1.0.0")
        If Directory.Exists(Copy) Then Directory.Delete(Copy, True)
        Directory.CreateDirectory(Copy)
        ' Copies every program file the copy needs (.exe, .dll, .config and .so), leaving out the
        ' xunit files.
        For Each name In Directory.GetFiles(Folder).Select(AddressOf Path.GetFileName).Where(Function(n) {".exe", ".dll", ".config", ".so"}.Contains(Path.GetExtension(n)) AndAlso Not n.StartsWith("xunit"))
            File.Copy(Path.Combine(Folder, name), Path.Combine(Copy, name))
        Next
        ' Mono keeps a program's settings in <company>\<program>_Url_<SHA-1 of its address>.
        Dim exe = Path.Combine(Copy, "C64DebuggerGUI.exe")
        ' The folder name uses the lowercase hex SHA-1 of the executable's file URI, so the user
        ' settings written below are found by the copy.
        Dim evidence = String.Concat(Security.Cryptography.SHA1.Create.ComputeHash(Text.Encoding.UTF8.GetBytes(New Uri(exe).AbsoluteUri)).Select(Function(b) b.ToString("x2")))
        Dim settings = Path.Combine(Copy, "settings", "C64DebuggerGUI", "C64DebuggerGUI.exe_Url_" & evidence)
        Directory.CreateDirectory(settings)
        Dim setting = Function(name As String, value As String) $"<setting name=""{name}"" serializeAs=""String""><value>{value}</value></setting>"
        Dim group = "<sectionGroup name=""userSettings"" type=""System.Configuration.UserSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089""><section name=""C64DebuggerGUI.My.MySettings"" type=""System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"" /></sectionGroup>"
        ' The copy starts with updates checked at start and the alternative FTP domain switched
        ' on.
        File.WriteAllText(Path.Combine(settings, "user.config"), $"<configuration><configSections>{group}</configSections><userSettings><C64DebuggerGUI.My.MySettings>" &
            setting("CheckUpdatesAtStart", "True") & setting("FTPuseAltDomain", "True") & setting("FTPAltDomain", "127.0.0.1") & "</C64DebuggerGUI.My.MySettings></userSettings></configuration>")
        Dim downloads = CountedDownloads()

        ' Windows with these titles that are already visible are recorded first, so Press acts
        ' only on the copy's new dialogs.
        Dim confirms = Windows("Update"), messages = Windows("C64DebugGUI Update")
        Dim start As New ProcessStartInfo("mono", exe) With {.UseShellExecute = False}
        ' XDG_DATA_HOME points Mono at the settings folder written above.
        start.EnvironmentVariables("XDG_DATA_HOME") = Path.Combine(Copy, "settings")
        Using program = Process.Start(start)
            ' Return accepts the update question, then closes the update message, after which the
            ' copy must exit with code 0.
            Press("Update", "Return", confirms)
            Press("C64DebugGUI Update", "Return", messages)
            Assert.True(program.WaitForExit(60000))
            Assert.Equal(0, program.ExitCode)
        End Using

        Assert.True(File.Exists(Path.Combine(Copy, "UpdateNotes.txt")))
        Assert.Equal(downloads + 1, CountedDownloads())
        Dim log = Path.Combine(Copy, "Program.LOG")
        Dim deadline = Now.AddSeconds(30)
        ' Polls every 200 ms for up to 30 seconds until the log shows two starts, the first run
        ' and the restart after the update.
        Do Until Text.RegularExpressions.Regex.Matches(File.ReadAllText(log), "Starting C64DebugGUI").Count = 2 OrElse Now > deadline
            Thread.Sleep(200)
        Loop
        Dim logged = File.ReadAllText(log)
        Assert.Contains("UseAltFTDomain: True", logged)
        Assert.Matches("UPDATER: Information \| Updated to version 1\.1\.0\.0(.|\n)*Closed(.|\n)*Starting C64DebugGUI", logged)
    End Sub

    ''' <summary>The visible windows with this title.</summary>
    Private Function Windows(title As String) As String()
        ' The title is anchored at both ends, so only windows whose name is exactly the title
        ' match, and xdotool prints one window id per line.
        Dim search = Process.Start(New ProcessStartInfo("xdotool", $"search --onlyvisible --name ""^{title}$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The output is read to the end before WaitForExit, so a full output pipe cannot hold up
        ' the search.
        Dim found = search.StandardOutput.ReadToEnd.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        search.WaitForExit()
        Return found
    End Function

    ''' <summary>Once a window with this title, not among those there before, shows and has settled, presses a key in it.</summary>
    Private Sub Press(title As String, key As String, before As String())
        ' Polls every 200 ms for up to 60 seconds for a window that was not in before.
        Dim deadline = Now.AddSeconds(60)
        Dim shown As String = Nothing
        Do Until shown IsNot Nothing OrElse Now > deadline
            Thread.Sleep(200)
            shown = Windows(title).Except(before).FirstOrDefault
        Loop
        Assert.True(shown IsNot Nothing, title & " not shown")
        ' Waits a second after the window appears so that it can settle before the key press.
        Thread.Sleep(1000)
        ' --sync makes xdotool wait until the window has focus before it sends the key.
        Process.Start("xdotool", $"windowfocus --sync {shown} key {key}").WaitForExit()
    End Sub

End Class
