' Event handlers for the settings and help form. Most of them copy a control's new value straight
' into My.Settings as soon as it changes. The link buttons open project pages either in the
' system's default handler or in the embedded MainWB browser, depending on OpenInBrowserChB.
' Changing the left-hand tab swaps the right-hand area between RightTabControl and MainWB. The
' numeric handlers share the FormNotShown flag and save nothing while it is True.
Imports System.Windows.Forms.AxHost

Imports fenrevan.utility.logger

Partial Public Class SettsHelp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts True. While it stays True, the four ValueChanged handlers below return early, so
    ''' values placed in those controls before the form is shown are not written back to the
    ''' settings.
    ''' </summary>
    Dim FormNotShown As Boolean = True

    Private Sub AdditionalCmdArgsTB_TextChanged(sender As Object, e As EventArgs) Handles AdditionalCmdArgsTB.TextChanged
        ' sender is typed as Object, so Text and Trim are resolved late-bound. Trimming means text
        ' like "  -x  " is stored as "-x".
        My.Settings.AdditionalClArgs = sender.text.trim
    End Sub

    Private Sub UpdatesAtStartChB_CheckedChanged(sender As Object, e As EventArgs) Handles UpdatesAtStartChB.CheckedChanged
        ' Each checkbox handler here and below stores the checked state as it is, with no guard,
        ' so setting a checkbox from code also saves it.
        My.Settings.CheckUpdatesAtStart = sender.checked
    End Sub

    Private Sub CheckUpdatesBT_Click(sender As Object, e As EventArgs) Handles CheckUpdatesBT.Click
        cdbf.DoUpdate(True)
    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' When OpenInBrowserChB is checked, Process.Start passes the URL to the system's default
        ' handler. Otherwise the page loads inside MainWB on this form. The other link buttons
        ' make the same choice.
        If OpenInBrowserChB.Checked Then
            Process.Start("http://project-site.example/wiki/doku.php?id=software:c64debuggui:start")
        Else
            MainWB.Navigate("http://project-site.example/wiki/doku.php?id=software:c64debuggui:start")
        End If

    End Sub

    Private Sub LHSTabCtrl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LHSTabCtrl.SelectedIndexChanged
        ' Only index 1 shows the embedded browser. Every other index shows RightTabControl
        ' instead, so exactly one of the two is visible after each change.
        If LHSTabCtrl.SelectedIndex = 1 Then
            RightTabControl.Visible = False
            MainWB.Visible = True
        Else
            RightTabControl.Visible = True
            MainWB.Visible = False
        End If
    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://homepage.example/")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If OpenInBrowserChB.Checked Then
            Process.Start("http://project-site.example/forums/index.php?board=15")
        Else
            MainWB.Navigate("http://project-site.example/forums/index.php?board=15")
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If OpenInBrowserChB.Checked Then
            Process.Start("http://project-site.example/Mantis/login_select_proj_page.php?ref=bug_report_page.php")
        Else
            MainWB.Navigate("http://project-site.example/Mantis/login_select_proj_page.php?ref=bug_report_page.php")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If OpenInBrowserChB.Checked Then
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
        Else
            MainWB.Navigate("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
        End If
    End Sub

    Private Sub UseAltDomainChB_CheckedChanged(sender As Object, e As EventArgs) Handles UseAltDomainChB.CheckedChanged
        My.Settings.FTPuseAltDomain = sender.checked
    End Sub

    Private Sub MuteOnPauseChB_CheckedChanged(sender As Object, e As EventArgs) Handles MuteOnPauseChB.CheckedChanged
        My.Settings.MuteOnPause = sender.checked
    End Sub

    Private Sub AutoTidyToolstrips_CheckedChanged(sender As Object, e As EventArgs) Handles AutoTidyToolstrips.CheckedChanged
        My.Settings.AutoTidyToolstrips = sender.checked
    End Sub

    Private Sub KeydownNum_ValueChanged(sender As Object, e As EventArgs) Handles KeydownNum.ValueChanged
        If FormNotShown Then Exit Sub
        ' sender.value is read late-bound and converted to the setting's type when it is assigned.
        My.Settings.KeyDownWait = sender.value
    End Sub

    Private Sub SetParentNum_ValueChanged(sender As Object, e As EventArgs) Handles SetParentNum.ValueChanged
        If FormNotShown Then Exit Sub
        My.Settings.SetParentWait = sender.value
    End Sub

    Private Sub ShowWindowNum_ValueChanged(sender As Object, e As EventArgs) Handles ShowWindowNum.ValueChanged
        If FormNotShown Then Exit Sub
        My.Settings.ShowWindowWait = sender.value
    End Sub

    Private Sub LogLevelNum_ValueChanged(sender As Object, e As EventArgs) Handles LogLevelNum.ValueChanged
        If FormNotShown Then Exit Sub
        ' Both the saved setting and the live logger on cdbf are updated, so the new level applies
        ' to logging from this point on.
        My.Settings.LogLevel = LogLevelNum.Value
        cdbf.log.LogLevel = LogLevelNum.Value
    End Sub

    Private Sub StatusTextFG_Click(sender As Object, e As EventArgs) Handles StatusTextFG.Click
        My.Settings.colStatusBarText = GetColorChangeControl(sender)
    End Sub
End Class
