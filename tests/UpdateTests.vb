''' <summary>J14 check for updates, where the update server can't be reached.</summary>
<Collection("Program")>
Public Class UpdateTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    <Fact>
    Public Sub CheckForUpdatesWithNoServerSaysSoAndEnablesTheWindowAgain()
        StartFresh()
        Run(Sub() Program.OptionsToolStripMenuItem.PerformClick())
        Dim options = [Get](Function() C64DebuggerGUI.My.MyProject.Forms.SettsHelp)
        Dim texts = Run(Sub() options.CheckUpdatesBT.PerformClick(), DialogResult.OK)
        Assert.Equal({C64DebuggerGUI.My.Resources.xErrorUpdating & "99"}, texts)
        Assert.True([Get](Function() Program.Enabled))
        Dim log = LogText()
        Assert.Contains("UPDATER: Information | Reading https://updates.example/", log)
        Assert.Contains("UPDATER: Error | ", log)
        Assert.Contains("ERROR Error whilst doing update: ", log)
    End Sub

    <Fact>
    Public Sub UpdatesAreCheckedAtStartWhenSetAndTheLogKeepsTheChosenLevel()
        Dim texts = StartFresh(settings:=Sub() C64DebuggerGUI.My.MySettings.Default.CheckUpdatesAtStart = True, answers:={DialogResult.OK})
        Assert.Equal({C64DebuggerGUI.My.Resources.xErrorUpdating & "99"}, texts)
        Assert.DoesNotContain("Waits:", LogText())
    End Sub

End Class
