' フォームだけで動く仕事（起動、設定の保存・読込・リセット、取引履歴、終了、入力規則、起動前チェック）
<Collection("form")>
Public Class FormTests

    ''' <summary>
    ''' Seed settings file. String.Format puts the test directory into the first field as {0}. The
    ''' start test expects later fields to show up in the form: 2000 becomes "2,000" in
    ''' tbEntryMoney, "0-1-1" sets entry-time row 0 to index 0 and direction to index 1, and the
    ''' leading 15 becomes priority index 15. The first False in the weekday line unchecks
    ''' CheckBWeekAry(0), and the last line fills tbTimeSymbol_USDJPY_T1 with "09:00".
    ''' </summary>
    Private Const SeedIni As String = "{0},user1,pass1,2000,,,3,600,1000,0,2.2,0,1.8,40,,0,30" & vbLf &
        "True,True,True,False,False,False,False,False,True,True" & vbLf & "0,1,0" & vbLf &
        "0-1-1,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0,5-0-0" & vbLf &
        "15,32,32,32,32,32" & vbLf & "False,True,True,True,True,True" & vbLf & "" & vbLf &
        "tbTimeSymbol_USDJPY_T1-09:00,tbTimeSymbol_USDJPY_T2-10:00"

    ''' <summary>
    ''' Seed history file: a header row plus one trade row. Its PAYOUT value 1850 must come back in
    ''' grid column 10 as "\1,850".
    ''' </summary>
    Private Const SeedTrl As String = "No,MT4連携情報,通貨ペア,取引,SP,H/L,MT4価格,購入価格,判定価格,E金額,PAYOUT,開始時刻,終了時刻,取引番号,元番号,取引情報" & vbLf &
        "0001,mi_supersignal,USD/JPY,15秒-Turbo,なし,HIGH,151.234,151.240,151.300,1000,1850,10:00:00,10:00:15,100001,,勝ち" & vbLf

    <Fact>
    Public Sub Start_OpensFiveTabsFilledAndLoadsIniAndTrl()
        ' Both seed files go into a fresh directory, so the new form reads only these files and
        ' nothing left by another test.
        Dim dir As String = NewDir("start")
        File.WriteAllText(Path.Combine(dir, "mi_Highlow_AutoentryEXE.ini"), String.Format(SeedIni, dir))
        File.WriteAllText(Path.Combine(dir, "mi_Highlow_AutoentryEXE.trl"), SeedTrl)
        FormHost.Do(Sub(main)
                        Dim f As FormAutoEntry = OpenNewForm(main, dir)
                        Assert.Equal(5, f.tabControlAutoEntry.TabPages.Count)
                        ' The form builds these combo lists itself at start: 10 entry-time choices
                        ' and 33 priority choices per row.
                        Assert.Equal(10, f.CmbETimeAry(1).Items.Count)
                        Assert.Equal(33, f.CmbEPriorityAry(1).Items.Count)
                        ' Whatever the ini holds, every operating-hours row starts with all
                        ' thirteen hour columns (1 to 13) checked.
                        Assert.All(f.dgvOperatingHours.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.All(Enumerable.Range(1, 13), Sub(c) Assert.True(CBool(r.Cells(c).Value))))
                        ' .ini
                        Assert.Equal("2,000", f.tbEntryMoney.Text)
                        ' The chart and parlay-timing values are read from the .ini seed.
                        Assert.True(f.rbChartShow_OFF.Checked)
                        Assert.Equal(1, f.cmbParlayTiming.SelectedIndex)
                        Assert.Equal(0, f.CmbETimeAry(0).SelectedIndex)
                        Assert.Equal(1, f.CmbEDirAry(0).SelectedIndex)
                        Assert.Equal(15, f.CmbEPriorityAry(0).SelectedIndex)
                        Assert.False(f.CheckBWeekAry(0).Checked)
                        Assert.Equal("09:00", f.tbTimeSymbol_USDJPY_T1.Text)
                        ' .trl
                        Assert.Equal(1, f.dgvAutoEntryInfo.Rows.Count)
                        ' The grid does not keep the raw 1850 from the file. It shows it with a
                        ' backslash prefix and a thousands separator.
                        Assert.Equal("\1,850", f.dgvAutoEntryInfo.Rows(0).Cells(10).Value)
                        ' Close and Dispose release this extra form so the host form passed in as
                        ' main stays the only open one.
                        f.Close()
                        f.Dispose()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ParamSaveAndRead_RestoresEveryControl_BrokenFileFails()
        ' The parameter file lives in its own directory, so the save and read below touch only
        ' this path.
        Dim file As String = Path.Combine(NewDir("param"), "saved.cnf")
        FormHost.Do(Sub(f)
                        ' Each of these controls is set away from its default so the save captures
                        ' values that can be told apart after restore.
                        f.tbEntryMoney.Text = "3,000"
                        f.tbMartinMagnification.Text = "2.5"
                        f.rbGetHistory_OFF.Checked = True
                        f.cmbLineNotifyContent.SelectedIndex = 2
                        f.CmbETimeAry(3).SelectedIndex = 7
                        f.CmbSpreadAry(3).SelectedIndex = 1
                        f.CmbEPriorityAry(2).SelectedIndex = 4
                        f.CheckBWeekAry(3).Checked = False
                        f.dgvOperatingHours.Rows(5).Cells(4).Value = False
                        f.tbTimeSymbol_GOLD_T3.Text = "12:30"
                        ' The private members are called by name. getWriteParamData builds the
                        ' text and writeAutoEntryToolData writes it to the file, returning True on
                        ' success.
                        Assert.True(CallPrivate(f, "writeAutoEntryToolData", CallPrivate(f, "getWriteParamData"), file))

                        ' Every saved control is overwritten with a different value, so the
                        ' asserts below can only pass if the read truly restores them.
                        f.tbEntryMoney.Text = "1,000"
                        f.tbMartinMagnification.Text = "1.0"
                        f.rbGetHistory_ON.Checked = True
                        f.cmbLineNotifyContent.SelectedIndex = 0
                        f.CmbETimeAry(3).SelectedIndex = 5
                        f.CmbSpreadAry(3).SelectedIndex = 0
                        f.CmbEPriorityAry(2).SelectedIndex = 32
                        f.CheckBWeekAry(3).Checked = True
                        f.dgvOperatingHours.Rows(5).Cells(4).Value = True
                        f.tbTimeSymbol_GOLD_T3.Text = ""

                        ' readAutoEntryToolData returns the file text, and setWriteParamData
                        ' pushes it back into the controls and returns True when the text parses.
                        Assert.True(CallPrivate(f, "setWriteParamData", CallPrivate(f, "readAutoEntryToolData", file)))
                        Assert.Equal("3,000", f.tbEntryMoney.Text)
                        Assert.Equal("2.5", f.tbMartinMagnification.Text)
                        Assert.True(f.rbGetHistory_OFF.Checked)
                        Assert.Equal(2, f.cmbLineNotifyContent.SelectedIndex)
                        ' The token box is not saved directly. It is enabled again as a side
                        ' effect of restoring LINE notify index 2.
                        Assert.True(f.tbLineNotifyToken.Enabled)
                        Assert.Equal(7, f.CmbETimeAry(3).SelectedIndex)
                        Assert.Equal(1, f.CmbSpreadAry(3).SelectedIndex)
                        Assert.Equal(4, f.CmbEPriorityAry(2).SelectedIndex)
                        Assert.False(f.CheckBWeekAry(3).Checked)
                        Assert.False(CBool(f.dgvOperatingHours.Rows(5).Cells(4).Value))
                        Assert.Equal("12:30", f.tbTimeSymbol_GOLD_T3.Text)

                        ' Text that is not a saved parameter layout makes setWriteParamData return
                        ' False.
                        Assert.False(CallPrivate(f, "setWriteParamData", "broken"))
                        ' These lines put back the settings changed above. Tests in the "form"
                        ' collection run one after another on the form FormHost hands out, so
                        ' later tests start from these values.
                        f.rbGetHistory_ON.Checked = True
                        f.cmbLineNotifyContent.SelectedIndex = 0
                        f.dgvOperatingHours.Rows(5).Cells(4).Value = True
                        f.CheckBWeekAry(3).Checked = True
                        f.tbTimeSymbol_GOLD_T3.Text = ""
                    End Sub)
    End Sub

    <Fact>
    Public Sub ParamReset_DeletesIniAndExitsWithoutWritingItAgain()
        Dim dir As String = NewDir("reset")
        Dim ini As String = Path.Combine(dir, "mi_Highlow_AutoentryEXE.ini")
        Dim reasons As New List(Of CloseReason)
        FormHost.Do(Sub(main)
                        Dim f As FormAutoEntry = OpenNewForm(main, dir)
                        ' Closing the first form must write the .ini, which is why the file exists
                        ' before the reset runs.
                        f.Close()
                        Assert.True(File.Exists(ini))
                        f = OpenNewForm(main, dir)
                        ' The handler records each close reason and cancels the close. Without it,
                        ' the Application.Exit raised by the reset would also close the host form
                        ' used by later tests.
                        Dim keepOpen As FormClosingEventHandler = Sub(s, e)
                                                                      reasons.Add(e.CloseReason)
                                                                      e.Cancel = True
                                                                  End Sub
                        AddHandler main.FormClosing, keepOpen
                        AddHandler f.FormClosing, keepOpen
                        Try
                            CallPrivate(f, "btnParamReset_Click", f, EventArgs.Empty)
                        Finally
                            ' The handler is removed from main in Finally, so a failing reset call
                            ' cannot leave the host form unable to close.
                            RemoveHandler main.FormClosing, keepOpen
                        End Try
                        ' The .ini is gone right after the reset, even though the close that
                        ' followed was cancelled.
                        Assert.False(File.Exists(ini))
                        RemoveHandler f.FormClosing, keepOpen
                        f.Close()
                        f.Dispose()
                    End Sub)
        ' ApplicationExitCall among the reasons shows that the reset ended by calling
        ' Application.Exit rather than a plain form close.
        Assert.Contains(CloseReason.ApplicationExitCall, reasons)
        ' Checked again after the form really closed: the final close must not write the .ini
        ' back.
        Assert.False(File.Exists(ini))
        ' Only the .ini is deleted. The .trl written by the first close at open/close time is left
        ' in place.
        Assert.True(File.Exists(Path.Combine(dir, "mi_Highlow_AutoentryEXE.trl")))
    End Sub

    <Fact>
    Public Sub TransInfoSaveReadClear()
        Dim file As String = Path.Combine(NewDir("trans"), "history.csv")
        FormHost.Do(Sub(f)
                        Dim grid As DataGridView = f.dgvAutoEntryInfo
                        ' The grid is cleared first, so the test row is the only row and its index
                        ' is known.
                        grid.Rows.Clear()
                        Dim r As DataGridViewRow = grid.Rows(grid.Rows.Add())
                        ' All twenty cells get an empty string, so the export meets no Nothing
                        ' values and blank columns come out as empty CSV fields.
                        For c As Integer = 0 To 19
                            r.Cells(c).Value = ""
                        Next
                        r.Cells(0).Value = "0007"
                        r.Cells(2).Value = "EUR/USD"
                        r.Cells(9).Value = "\12,000"
                        r.Cells(10).Value = "\22,200"
                        r.Cells(15).Value = "勝ち"
                        ' exportTransInfoData turns the grid into CSV text and
                        ' writeAutoEntryToolData saves it.
                        Assert.True(CallPrivate(f, "writeAutoEntryToolData", CallPrivate(f, "exportTransInfoData"), file))
                        ' The export strips the backslash and the thousands separator: "\12,000"
                        ' is written as 12000 and "\22,200" as 22200.
                        Assert.Contains("0007,,EUR/USD,,,,,,,12000,22200,,,,,勝ち", IO.File.ReadAllText(file))

                        ' The import appends to the grid rather than replacing it. The original
                        ' row stays at index 0 and the file's row lands at index 1, which gives
                        ' the count of 2.
                        Assert.True(CallPrivate(f, "importTransInfoData", CallPrivate(f, "readAutoEntryToolData", file)))
                        Assert.Equal(2, grid.Rows.Count)
                        Assert.Equal("0007", grid.Rows(1).Cells(0).Value)
                        ' On import the plain numbers are formatted back into the "\12,000"
                        ' display form.
                        Assert.Equal("\12,000", grid.Rows(1).Cells(9).Value)
                        Assert.Equal("\22,200", grid.Rows(1).Cells(10).Value)

                        f.lWinCount.Text = "5 戦"
                        f.lBalanceShow.Text = "100 円"
                        ' The clear button empties the grid and also resets the win, loss, rate
                        ' and balance labels, which were set to non-zero text just before.
                        CallPrivate(f, "btnTransInfoClear_Click", f, EventArgs.Empty)
                        Assert.Equal(0, grid.Rows.Count)
                        Assert.Equal({"0 戦", "0 敗", "0%", "0 円"}, {f.lWinCount.Text, f.lLoseCount.Text, f.lWinRateShow.Text, f.lBalanceShow.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub Exit_WritesIniAndTrl_RefusedWhileRunning()
        Dim dir As String = NewDir("exit")
        FormHost.Do(Sub(main)
                        Dim f As FormAutoEntry = OpenNewForm(main, dir)
                        ' A distinctive amount shows that the exit button saves the current
                        ' controls and does not copy the old file.
                        f.tbEntryMoney.Text = "4,000"
                        CallPrivate(f, "btnAutoEntryExit_Click", f, EventArgs.Empty)
                        Assert.True(f.IsDisposed OrElse Not f.Visible)
                        ' The .ini stores the amount without its separator, so "4,000" appears as
                        ' 4000.
                        Assert.Contains("4000", File.ReadAllText(Path.Combine(dir, "mi_Highlow_AutoentryEXE.ini")))
                        ' The .trl is written even with an empty history, starting with its header
                        ' row "No,".
                        Assert.StartsWith("No,", File.ReadAllText(Path.Combine(dir, "mi_Highlow_AutoentryEXE.trl")))

                        f = OpenNewForm(main, dir)
                        ' Disabling the history controls is how the form marks itself as running.
                        ' While they are disabled, closing is refused.
                        CallPrivate(f, "setEnabledTransInfo", False)
                        ' Messages is cleared so the assert below sees only what this close
                        ' attempt produced.
                        FormHost.Messages.Clear()
                        f.Close()
                        ' The refused close leaves the form visible and shows the "cannot exit
                        ' while running" message.
                        Assert.True(f.Visible)
                        Assert.Contains(FormHost.Messages, Function(m) m.Contains("実行中のため終了できません"))
                        ' Re-enabling the history controls takes away the running state, so the
                        ' following Close succeeds.
                        CallPrivate(f, "setEnabledTransInfo", True)
                        f.Close()
                        f.Dispose()
                    End Sub)
    End Sub

    <Fact>
    Public Sub InputRules_NumericDecimalAndTimeBoxes()
        FormHost.Do(Sub(f)
                        Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("7"c), dot As New KeyPressEventArgs("."c)
                        ' tbNumber_KeyPress marks non-digits as Handled, which drops the key, and
                        ' lets digits through.
                        CallPrivate(f, "tbNumber_KeyPress", f.tbEntryMoney, letter)
                        CallPrivate(f, "tbNumber_KeyPress", f.tbEntryMoney, digit)
                        Assert.True(letter.Handled)
                        Assert.False(digit.Handled)
                        f.tbMartinMagnification.Text = "2"
                        ' With no dot in "2" the first dot is allowed. With "2.2" a second dot is
                        ' rejected.
                        CallPrivate(f, "tbDecimal_KeyPress", f.tbMartinMagnification, dot)
                        Assert.False(dot.Handled)
                        f.tbMartinMagnification.Text = "2.2"
                        ' A new KeyPressEventArgs is needed because Handled would otherwise keep
                        ' the value from the previous call.
                        dot = New KeyPressEventArgs("."c)
                        CallPrivate(f, "tbDecimal_KeyPress", f.tbMartinMagnification, dot)
                        Assert.True(dot.Handled)
                        f.tbMartinMagnification.Text = "1,234.56"
                        ' On leave the decimal box is rounded to one decimal place and keeps its
                        ' separator: 1,234.56 becomes 1,234.6.
                        CallPrivate(f, "tbDecimal_Leave", f.tbMartinMagnification, EventArgs.Empty)
                        Assert.Equal("1,234.6", f.tbMartinMagnification.Text)

                        ' Each tuple holds a box, the typed text and the expected text after
                        ' leave. Entry money gets a separator (12345 to 12,345). The restart value
                        ' is raised to 20 and capped at 100. The judge maximum is raised to 1 and
                        ' capped at 30.
                        For Each c In {Tuple.Create(f.tbEntryMoney, "12345", "12,345"), Tuple.Create(f.tbAutoEntryRestart, "5", "20"),
                                       Tuple.Create(f.tbAutoEntryRestart, "1000", "100"), Tuple.Create(f.tbJudgeMaxEntry, "0", "1"),
                                       Tuple.Create(f.tbJudgeMaxEntry, "45", "30")}
                            c.Item1.Text = c.Item2
                            CallPrivate(f, "tbNumber_Leave", c.Item1, EventArgs.Empty)
                            Assert.Equal(c.Item3, c.Item1.Text)
                        Next
                        ' These lines restore the two boxes changed by the loop to the values
                        ' other tests expect.
                        f.tbAutoEntryRestart.Text = "50"
                        f.tbJudgeMaxEntry.Text = "30"

                        ' A martin count of 0 disables the magnification, timing and priority
                        ' controls when the box is left. A count of 3 enables them again.
                        f.tbMartinCount.Text = "0"
                        CallPrivate(f, "tbNumber_Leave", f.tbMartinCount, EventArgs.Empty)
                        Assert.False(f.tbMartinMagnification.Enabled Or f.cmbMartinTiming.Enabled Or f.pMartinPriority.Enabled)
                        f.tbMartinCount.Text = "3"
                        CallPrivate(f, "tbNumber_Leave", f.tbMartinCount, EventArgs.Empty)
                        Assert.True(f.tbMartinMagnification.Enabled And f.cmbMartinTiming.Enabled And f.pMartinPriority.Enabled)
                        ' Parlay works the same way: a non-zero count enables its magnification
                        ' and timing, and 0 disables them.
                        f.tbParlayCount.Text = "2"
                        CallPrivate(f, "tbNumber_Leave", f.tbParlayCount, EventArgs.Empty)
                        Assert.True(f.tbParlayMagnification.Enabled And f.cmbParlayTiming.Enabled)
                        f.tbParlayCount.Text = "0"
                        CallPrivate(f, "tbNumber_Leave", f.tbParlayCount, EventArgs.Empty)
                        Assert.False(f.tbParlayMagnification.Enabled Or f.cmbParlayTiming.Enabled)
                        ' The martin count goes back to 0 to match the check baseline used
                        ' elsewhere.
                        f.tbMartinCount.Text = "0"
                        CallPrivate(f, "tbNumber_Leave", f.tbMartinCount, EventArgs.Empty)

                        Dim colon1 As New KeyPressEventArgs(":"c)
                        f.tbTimeSymbol_GOLD_T1.Text = "09"
                        ' After two hour digits, a colon is accepted as the separator.
                        CallPrivate(f, "tbTime_KeyPress", f.tbTimeSymbol_GOLD_T1, colon1)
                        Assert.False(colon1.Handled)
                        ' tbTime_Leave pads "9:5" to "09:05", clamps four digits 2575 to the
                        ' largest time 23:59, and clears text that cannot be split into hours and
                        ' minutes, such as "930".
                        For Each c In {Tuple.Create("9:5", "09:05"), Tuple.Create("2575", "23:59"), Tuple.Create("930", "")}
                            f.tbTimeSymbol_GOLD_T1.Text = c.Item1
                            CallPrivate(f, "tbTime_Leave", f.tbTimeSymbol_GOLD_T1, EventArgs.Empty)
                            Assert.Equal(c.Item2, f.tbTimeSymbol_GOLD_T1.Text)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub InputRules_FocusLineGridTabsAndButtons()
        FormHost.Do(Sub(f)
                        f.tabControlAutoEntry.SelectedIndex = 0
                        f.tbEntryMoney.Focus()
                        ' ProcessDialogKey is protected, so it is reached by reflection. True
                        ' means the form used the Enter key itself while a text box on tab 0 has
                        ' focus.
                        Assert.True(CBool(GetType(FormAutoEntry).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {Keys.Enter})))

                        ' The LINE token box is enabled only for notify choices other than index
                        ' 0. Index 3 enables it here.
                        f.cmbLineNotifyContent.SelectedIndex = 0
                        Assert.False(f.tbLineNotifyToken.Enabled)
                        f.cmbLineNotifyContent.SelectedIndex = 3
                        Assert.True(f.tbLineNotifyToken.Enabled)
                        f.cmbLineNotifyContent.SelectedIndex = 0

                        Dim row As DataGridViewRow = f.dgvOperatingHours.Rows(7)
                        ' Unchecking column 1 of a row unchecks hour columns 2 to 13 and grays
                        ' them out.
                        row.Cells(1).Value = False
                        Assert.All(Enumerable.Range(2, 12), Sub(c)
                                                                Assert.False(CBool(row.Cells(c).Value))
                                                                Assert.Equal(Drawing.Color.LightGray, row.Cells(c).Style.BackColor)
                                                            End Sub)
                        ' Re-checking column 1 clears only the gray back color. The hour values
                        ' stay unchecked.
                        row.Cells(1).Value = True
                        Assert.All(Enumerable.Range(2, 12), Sub(c) Assert.Equal(Drawing.Color.Empty, row.Cells(c).Style.BackColor))

                        ' The bottom buttons follow the selected tab. The history tab (4) enables
                        ' save and clear for history and disables parameter save and reset. Tab 1
                        ' does the reverse.
                        f.tabControlAutoEntry.SelectedIndex = 4
                        Assert.True(f.btnTransInfoSave.Enabled And f.btnTransInfoClear.Enabled)
                        Assert.False(f.btnParamSave.Enabled Or f.btnParamReset.Enabled)
                        f.tabControlAutoEntry.SelectedIndex = 1
                        Assert.False(f.btnTransInfoSave.Enabled)
                        Assert.True(f.btnParamRead.Enabled)
                        ' The private field is set directly to act as a started tool. While it is
                        ' True, switching tabs is undone, so selecting tab 2 leaves index 1.
                        GetType(FormAutoEntry).GetField("IsHighLowStart", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, True)
                        f.tabControlAutoEntry.SelectedIndex = 2
                        Assert.Equal(1, f.tabControlAutoEntry.SelectedIndex)
                        ' The flag is reset and the first tab reselected so later tests see the
                        ' idle form.
                        GetType(FormAutoEntry).GetField("IsHighLowStart", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, False)
                        f.tabControlAutoEntry.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub CheckParam_EachRuleThenExpiryRefusesStart()
        Dim mql As String = NewDir("MQL4")
        FormHost.Do(Sub(f)
                        ' check first sets a baseline that passes, applies one change, and runs
                        ' checkParam. It returns "OK" on success, or else the collected messages
                        ' joined by "|", so each assert can look for the text of the rule that
                        ' failed.
                        Dim check = Function(prepare As Action) As String
                                        f.tbMqlFolder.Text = mql
                                        f.tbHighlowUserId.Text = "user"
                                        f.tbMartinCount.Text = "0"
                                        f.rbGetHistory_ON.Checked = True
                                        f.cmbLineNotifyContent.SelectedIndex = 0
                                        prepare()
                                        FormHost.Messages.Clear()
                                        Dim ok As Boolean = CallPrivate(f, "checkParam")
                                        Return If(ok, "OK", String.Join("|", FormHost.Messages))
                                    End Function
                        Assert.Equal("OK", check(Sub() Return))
                        Assert.Contains("MQL4フォルダ", check(Sub() f.tbMqlFolder.Text = mql & "_missing"))
                        ' The work directory exists but is still rejected as the MQL4 folder.
                        Assert.Contains("MQL4フォルダ", check(Sub() f.tbMqlFolder.Text = FormHost.WorkDir))
                        ' The missing-user-id message quotes the label text of the field, so the
                        ' assert reads that label.
                        Assert.Contains(f.lHighlowUserId.Text, check(Sub() f.tbHighlowUserId.Text = ""))
                        ' Setting only T3 for EURJPY, with no partner time, fails as unset.
                        ' Setting T4 earlier than T3 fails as reversed.
                        Assert.Contains("未設定", check(Sub() f.tbTimeSymbol_EURJPY_T3.Text = "10:00"))
                        Assert.Contains("逆転", check(Sub() f.tbTimeSymbol_EURJPY_T4.Text = "09:00"))
                        ' The two times are cleared so the next cases are not stopped by this
                        ' rule.
                        f.tbTimeSymbol_EURJPY_T3.Text = ""
                        f.tbTimeSymbol_EURJPY_T4.Text = ""
                        ' A martin count above 0 with history fetching OFF is rejected.
                        Assert.Contains("マーチン回数", check(Sub()
                                                             f.tbMartinCount.Text = "2"
                                                             f.rbGetHistory_OFF.Checked = True
                                                         End Sub))
                        ' An empty martin count passes when the box is disabled, so checkParam
                        ' skips disabled boxes.
                        Assert.Equal("OK", check(Sub()
                                                    f.tbMartinCount.Enabled = False
                                                    f.tbMartinCount.Text = ""
                                                End Sub))
                        f.tbMartinCount.Enabled = True
                        ' LINE notification with history fetching OFF is rejected as well.
                        Assert.Contains("LINE通知", check(Sub()
                                                            f.cmbLineNotifyContent.SelectedIndex = 1
                                                            f.tbLineNotifyToken.Text = "token"
                                                            f.rbGetHistory_OFF.Checked = True
                                                        End Sub))
                        ' Running check with no change puts the baseline values back into the
                        ' controls.
                        check(Sub() Return)

                        FormHost.Messages.Clear()
                        ' The start button refuses with the expiry-date message and leaves
                        ' everything idle: the started flag is False, the button still reads "起動",
                        ' and exit stays enabled.
                        CallPrivate(f, "btnToolStart_Click", f, EventArgs.Empty)
                        Assert.Contains(FormHost.Messages, Function(m) m.Contains("使用期限"))
                        Assert.False(CBool(GetPrivate(f, "IsHighLowStart")))
                        Assert.Equal("起動", f.btnToolStart.Text)
                        Assert.True(f.btnAutoEntryExit.Enabled)
                    End Sub)
    End Sub

End Class
