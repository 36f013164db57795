Imports OpenQA.Selenium

' バージョンチェック、Chromeの起動、ハイローへのログインと準備
<Collection("form")>
Public Class LoginTests

    <Fact>
    Public Sub VersionCheck_AtOrBelowCurrent_Above_AndFailure()
        FormHost.Do(Sub(f)
                        ' With the default version URL the reported version is 1.0, which the
                        ' button reports as the latest version.
                        Assert.Equal(1.0, New ChromeHighLowOpe().GetToolVersion())
                        FormHost.Messages.Clear()
                        CallPrivate(f, "btnVerCheck_Click", f, EventArgs.Empty)
                        Assert.Contains(FormHost.Messages, Function(m) m.Contains("最新版です"))
                    End Sub)

        ' This StandIn answers "version=1.10" on port 8790, and GetToolVersion reads that as the
        ' number 1.1. Being newer, it triggers a download, which fails here and adds a second
        ' message.
        Dim newer As New StandIn(8790, "version=1.10")
        Try
            newer.UseForAll()
            FormHost.Do(Sub(f)
                            Assert.Equal(1.1, New ChromeHighLowOpe().GetToolVersion())
                            FormHost.Messages.Clear()
                            CallPrivate(f, "btnVerCheck_Click", f, EventArgs.Empty)
                            Assert.Contains(FormHost.Messages, Function(m) m.Contains("最新版ではない"))
                            Assert.Contains(FormHost.Messages, Function(m) m.Contains("ダウンロードに失敗"))
                        End Sub)
        Finally
            ' Dispose sits in Finally so the port is freed even when an assert fails.
            newer.Dispose()
        End Try

        ' Nothing listens on port 1, so the request fails. GetToolVersion then returns -1.0 and
        ' the button shows the failure message.
        SetSetting("VersionCheckUrl", "http://127.0.0.1:1/version")
        Try
            FormHost.Do(Sub(f)
                            Assert.Equal(-1.0, New ChromeHighLowOpe().GetToolVersion())
                            FormHost.Messages.Clear()
                            CallPrivate(f, "btnVerCheck_Click", f, EventArgs.Empty)
                            Assert.Contains(FormHost.Messages, Function(m) m.Contains("バージョンチェックに失敗"))
                        End Sub)
        Finally
            ' The setting is restored in Finally so later tests reach the normal version endpoint
            ' again.
            SetSetting("VersionCheckUrl", StandInUrl & "version")
        End Try
    End Sub

    <Fact>
    Public Sub CreateDriver_KeepsDriverWhenChromeVersionUnknown_HeadlessWhenNotShown_CloseDriverEndsIt()
        ' Chrome の版が分からない（name の無いクライアントキーだけがある）まま、版を答えるドライバーファイルがある
        Dim clientKey As String = "Software\Google\Update\Clients\{autoentry-test}"
        ' The client key holds only "pv", with no "name" value, so the installed Chrome version
        ' cannot be read from it.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(clientKey).SetValue("pv", "1.0.0.0")
        Dim oldDriver As String = Path.Combine(FormHost.WorkDir, "chromedriver.exe")
        Directory.CreateDirectory(FormHost.WorkDir)
        ' The script in the driver file answers a version query with a fixed ChromeDriver version
        ' line. chmod makes it executable.
        File.WriteAllText(oldDriver, "#!/bin/sh" & vbLf & "echo 'ChromeDriver 114.0.5735.90 (x)'" & vbLf)
        Process.Start("chmod", "+x " & oldDriver).WaitForExit()
        Try
            CreateDriverHeadlessWhenNotShown()
        Finally
            ' Both the driver file and the registry key are removed even on failure, so no later
            ' driver creation finds them.
            File.Delete(oldDriver)
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKey(clientKey)
        End Try
    End Sub

    Private Sub CreateDriverHeadlessWhenNotShown()
        FormHost.Do(Sub(f)
                        ' Both radio buttons are set explicitly for each pass, so the value read
                        ' by CreateDriver does not depend on the radio group's own switching.
                        For Each show As Boolean In {False, True}
                            f.rblHighlowShow_ON.Checked = show
                            f.rblHighlowShow_OFF.Checked = Not show
                            Dim ope As New ChromeHighLowOpe()
                            Assert.True(ope.CreateDriver())
                            Dim driver As IWebDriver = Browser(ope)
                            Dim agent As String = CStr(CType(driver, IJavaScriptExecutor).ExecuteScript("return navigator.userAgent"))
                            ' The browser runs headless exactly when showing is OFF, and the user
                            ' agent string reveals this.
                            Assert.Equal(Not show, agent.Contains("Headless"))
                            ' CloseDriver drops the driver reference and ends the browser, so the
                            ' old reference throws on its next use.
                            ope.CloseDriver()
                            Assert.Null(Browser(ope))
                            Assert.ThrowsAny(Of Exception)(Function() driver.Url)
                        Next
                        ' Showing is set back to OFF for the tests that follow.
                        f.rblHighlowShow_OFF.Checked = True
                    End Sub)
    End Sub

    <Fact>
    Public Sub RealLogin_ShowsAccount_EmptyOrRefusedLoginGivesReason()
        FormHost.Do(Sub(f)
                        Baseline(f, "login-real")
                        Dim ope As New ChromeHighLowOpe()
                        Assert.True(ope.CreateDriver())
                        Try
                            ope.HighLowLogin()
                            ' HighLowMonitorPre returns an empty string when the preparation
                            ' succeeds, and after a real login the account label shows the real
                            ' account.
                            Assert.Equal("", ope.HighLowMonitorPre())
                            Assert.Equal("リアル口座", f.lAccountKind.Text)

                            ' With an empty password the login is refused, and HighLowMonitorPre
                            ' returns the "could not log in" reason in place of an empty string.
                            f.tbHighlowPassword.Text = ""
                            ope.HighLowLogin()
                            Assert.Contains("ログインできませんでした", ope.HighLowMonitorPre())
                        Finally
                            ' CloseDriver runs in Finally so no browser stays open after a failed
                            ' assert.
                            ope.CloseDriver()
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub DemoLogin_ChartAndRunStateFollowTheSettings()
        FormHost.Do(Sub(f)
                        Baseline(f, "login-demo")
                        ' These settings should be reflected when the demo login is prepared.
                        ' Retry 2 and martin 3 turn their run checkboxes on, parlay stays off, and
                        ' LINE index 1 turns notification on.
                        f.rbChartShow_ON.Checked = True
                        f.tbRetryCount.Text = "2"
                        f.tbMartinCount.Text = "3"
                        f.cmbLineNotifyContent.SelectedIndex = 1
                        f.tbEntryMoney.Text = "2,500"
                        Dim ope As New ChromeHighLowOpe()
                        Assert.True(ope.CreateDriver())
                        Try
                            ope.HighLowDemoLogin()
                            Assert.Equal("", ope.HighLowMonitorPre())
                            Assert.Equal("デモ口座", f.lAccountKind.Text)
                            Assert.True(Browser(ope).FindElement(By.Id("chart")).Displayed)
                            Assert.Equal({True, True, False, True}, {f.cbRetryExe.Checked, f.cbMartinExe.Checked, f.cbParleyExe.Checked, f.cbLineNotifyExe.Checked})
                            ' The entry amount is copied into the run label in the "\2,500"
                            ' display form.
                            Assert.Equal("\2,500", f.lEntryMoneyExe.Text)

                            ' Settings changed after login take effect at the next
                            ' HighLowMonitorPre call: the chart is hidden, parlay turns on and
                            ' retry turns off.
                            f.rbChartShow_OFF.Checked = True
                            f.tbParlayCount.Text = "1"
                            f.tbRetryCount.Text = "0"
                            Assert.Equal("", ope.HighLowMonitorPre())
                            Assert.False(Browser(ope).FindElement(By.Id("chart")).Displayed)
                            Assert.Equal({False, True, True, True}, {f.cbRetryExe.Checked, f.cbMartinExe.Checked, f.cbParleyExe.Checked, f.cbLineNotifyExe.Checked})
                            ' HighLowOpe_End clears the martin, parlay and LINE run checkboxes and
                            ' empties the amount label.
                            ope.HighLowOpe_End()
                            Assert.False(f.cbMartinExe.Checked Or f.cbParleyExe.Checked Or f.cbLineNotifyExe.Checked)
                            Assert.Equal("", f.lEntryMoneyExe.Text)
                        Finally
                            ope.CloseDriver()
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub RestartAutoEntry_LogsInByTheChosenMode_EndAutoEntryReleasesAll()
        FormHost.Do(Sub(f)
                        Baseline(f, "login-restart")
                        f.rbLoginDemo.Checked = True
                        Dim ope As New ChromeHighLowOpe()
                        ' The operations object is injected into the form's private field, so
                        ' reStartAutoEntry uses it and the test can inspect its browser
                        ' afterwards.
                        SetField(f, "HighLowOpe", ope)
                        ' reStartAutoEntry returns an empty string on success and logs in with
                        ' demo because rbLoginDemo is checked.
                        Assert.Equal("", CallPrivate(f, "reStartAutoEntry"))
                        Assert.Equal("デモ口座", f.lAccountKind.Text)
                        Dim driver As IWebDriver = Browser(ope)
                        ' endAutoEntry clears the field, closes the browser and resets the start
                        ' button text, the account label text and its MediumBlue back color.
                        CallPrivate(f, "endAutoEntry")
                        Assert.Null(GetPrivate(f, "HighLowOpe"))
                        Assert.Null(Browser(ope))
                        Assert.ThrowsAny(Of Exception)(Function() driver.Url)
                        Assert.Equal("起動", f.btnToolStart.Text)
                        Assert.Equal("", f.lAccountKind.Text)
                        Assert.Equal(Drawing.Color.MediumBlue, f.lAccountKind.BackColor)
                        ' Real login is selected again as the default for later tests.
                        f.rbLoginReal.Checked = True
                    End Sub)
    End Sub

End Class
