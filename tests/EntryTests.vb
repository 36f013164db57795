Imports OpenQA.Selenium

' 自動エントリー（HighLowMonitorExe をフォームのタイマーで動かす）
<Collection("form")>
Public Class EntryTests

    ''' <summary>
    ''' Covers one normal run from start to finish. Two signals sent in one CSV each become a row
    ''' with Baseline's settings (15-second Turbo, no spread, 1,000 yen). Their results and the
    ''' tally labels are then checked against each row's own prices. Last, a run with history
    ''' fetching off must leave a new row unresolved.
    ''' </summary>
    <Fact>
    Public Sub Entry_TwoSignalsGiveTwoRowsThenResultsAndLabels_HistoryOffReadsNothing()
        FormHost.Do(Sub(f)
                        Baseline(f, "entry-basic")
                        StartRun(f)
                    End Sub)
        Signal("mi_supersignal,USDJPY,HIGH,151.234", "mi_supersignal,EURUSD,LOW,1.08512")
        ' Waiting on the second row's status as well as on the count means the test goes on only
        ' once that row has been given a status, not merely added.
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 2 AndAlso Cell(f, 1, TransView_TransInfo) <> "", 20))
        FormHost.Do(Sub(f)
                        Assert.Contains("USDJPY,HIGH,151.234", f.tbMT4ReceptStatus.Text)
                        ' Row 0 shows the signal as it was read plus what Baseline chose: entry
                        ' time index 0 reads 15秒-Turbo, spread index 0 reads なし, and tbEntryMoney
                        ' 1,000 is the amount.
                        Assert.Equal({"0001", "mi_supersignal", "USD/JPY", "15秒-Turbo", "なし", "HIGH", "151.234", "\1,000", "判定待ち"},
                                     {Cell(f, 0, TransView_No), Cell(f, 0, TransView_MT4Info), Cell(f, 0, TransView_Symbol), Cell(f, 0, TransView_EntryTime),
                                      Cell(f, 0, TransView_Spread), Cell(f, 0, TransView_EntryDir), Cell(f, 0, TransView_MT4Price), Cell(f, 0, TransView_EntryMoney), Cell(f, 0, TransView_TransInfo)})
                        Assert.Equal({"0002", "EUR/USD", "LOW"}, {Cell(f, 1, TransView_No), Cell(f, 1, TransView_Symbol), Cell(f, 1, TransView_EntryDir)})
                        For r As Integer = 0 To 1
                            ' Trade number, purchase price and end time come from the site, so
                            ' only their presence and range are checked, not fixed values.
                            Assert.True(Integer.Parse(Cell(f, r, TransView_TransNo)) > 100000)
                            Assert.True(Double.Parse(Cell(f, r, TransView_PurchasePrice), Globalization.CultureInfo.InvariantCulture) > 0)
                            Assert.NotEqual("", Cell(f, r, TransView_HLEndTime))
                        Next
                    End Sub)

        ' Waits for both 15-second trades to be judged; 30 seconds leaves room for the expiry and
        ' the history read.
        Assert.True(WaitUntil(Function(f) Cell(f, 0, TransView_TransInfo) <> "判定待ち" AndAlso Cell(f, 1, TransView_TransInfo) <> "判定待ち", 30))
        FormHost.Do(Sub(f)
                        Dim wins As Integer = 0, balance As Long = 0
                        For r As Integer = 0 To 1
                            Dim purchase As Double = Double.Parse(Cell(f, r, TransView_PurchasePrice), Globalization.CultureInfo.InvariantCulture)
                            Dim judge As Double = Double.Parse(Cell(f, r, TransView_JudgePrice), Globalization.CultureInfo.InvariantCulture)
                            ' The outcome is worked out from the two prices rather than fixed,
                            ' since the site sets them. A HIGH wins when the judge price is above
                            ' the purchase price, and a LOW wins when it is below. Equal prices
                            ' count as a loss either way.
                            Dim won As Boolean = If(Cell(f, r, TransView_EntryDir) = "HIGH", judge > purchase, judge < purchase)
                            Assert.Equal(If(won, "勝ち", "負け"), Cell(f, r, TransView_TransInfo))
                            Assert.Equal(If(won, "\1,850", "\0"), Cell(f, r, TransView_Payout))
                            wins += If(won, 1, 0)
                            ' Each win adds the 1,850 payout less the 1,000 stake, and each loss
                            ' subtracts the stake, so one win and one loss give 850 - 1000 = -150.
                            balance += If(won, 850, -1000)
                        Next
                        Assert.Equal("2 戦", f.lWinCount.Text)
                        Assert.Equal((2 - wins) & " 敗", f.lLoseCount.Text)
                        ' With two entries each win is 50 percent, so 0, 1 or 2 wins read 0%, 50%
                        ' or 100%.
                        Assert.Equal((wins * 50) & "%", f.lWinRateShow.Text)
                        ' N0 uses the current culture's group separator: 1,700 for two wins, -150
                        ' for one of each, -2,000 for none.
                        Assert.Equal(balance.ToString("N0") & " 円", f.lBalanceShow.Text)
                        StopRun(f)
                        ' The option is changed between a stop and a fresh StartRun, and the grid
                        ' is cleared so the next signal's row is row 0.
                        f.rbGetHistory_OFF.Checked = True
                        f.dgvAutoEntryInfo.Rows.Clear()
                        StartRun(f)
                    End Sub)
        Signal("mi_supersignal,USDJPY,HIGH,151.234")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 1 AndAlso Cell(f, 0, TransView_TransInfo) = "判定待ち", 20))
        ' 19 seconds outlasts the 15-second trade with margin, yet with history fetching off the
        ' row must still read 判定待ち because no result is read.
        Threading.Thread.Sleep(19000)
        FormHost.Do(Sub(f)
                        Assert.Equal("判定待ち", Cell(f, 0, TransView_TransInfo))
                        StopRun(f)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Each keptOut call turns one filter against a signal and checks that the signal is read but
    ''' no row appears. It also checks that the process status names the reason, then undoes the
    ''' change. The last part shows that a signal meeting every filter still enters.
    ''' </summary>
    <Fact>
    Public Sub Filters_DayHoursSymbolWindowsSignAndUnknownSymbolKeepSignalsOut()
        FormHost.Do(Sub(f)
                        Baseline(f, "entry-filter")
                        StartRun(f)
                    End Sub)
        ' prepare and undo run on the UI thread. WaitSignalRead makes sure the file was consumed,
        ' so the empty grid proves the signal was turned away rather than not yet read.
        Dim keptOut = Sub(prepare As Action(Of FormAutoEntry), line As String, reason As String, undo As Action(Of FormAutoEntry))
                          FormHost.Do(prepare)
                          Signal(line)
                          WaitSignalRead()
                          FormHost.Do(Sub(f)
                                          Assert.Equal(0, f.dgvAutoEntryInfo.Rows.Count)
                                          Assert.Contains(reason, f.tbProcessStatus.Text)
                                          undo(f)
                                      End Sub)
                      End Sub
        ' Unchecking every weekday box rules out today, whatever day the test runs.
        keptOut(Sub(f) Array.ForEach(f.CheckBWeekAry, Sub(c) c.Checked = False), "s,USDJPY,HIGH,1", "曜日",
                Sub(f) Array.ForEach(f.CheckBWeekAry, Sub(c) c.Checked = True))
        ' Setting column 1 of every operating-hours row to False closes all shared hours, so the
        ' reason given is 通貨共通.
        keptOut(Sub(f)
                    For Each r As DataGridViewRow In f.dgvOperatingHours.Rows
                        r.Cells(1).Value = False
                    Next
                End Sub, "s,USDJPY,HIGH,1", "通貨共通",
                Sub(f)
                    For Each r As DataGridViewRow In f.dgvOperatingHours.Rows
                        r.Cells(1).Value = True
                    Next
                End Sub)
        keptOut(Sub(f)
                    ' The USDJPY window is put in the other half of the day from now: before noon
                    ' it is 13:00-14:00, from noon on it is 01:00-02:00. At 09:30 or at 15:30 the
                    ' current time therefore falls outside it.
                    Dim away As Boolean = Date.Now.Hour < 12
                    f.tbTimeSymbol_USDJPY_T3.Text = If(away, "13:00", "01:00")
                    f.tbTimeSymbol_USDJPY_T4.Text = If(away, "14:00", "02:00")
                End Sub, "s,USDJPY,HIGH,1", "個別稼働",
                Sub(f)
                    f.tbTimeSymbol_USDJPY_T3.Text = ""
                    f.tbTimeSymbol_USDJPY_T4.Text = ""
                End Sub)
        ' Slot 15 of the direction combos is the one these tests use for USDJPY. Index 1 must
        ' block LOW, and indexes 2 and 3 must block HIGH.
        For Each c In {Tuple.Create(1, "LOW"), Tuple.Create(2, "HIGH"), Tuple.Create(3, "HIGH")}
            keptOut(Sub(f) f.CmbEDirAry(15).SelectedIndex = c.Item1, "s,USDJPY," & c.Item2 & ",1", "エントリーサイン",
                    Sub(f) f.CmbEDirAry(15).SelectedIndex = 0)
        Next
        ' XAUUSD is turned away with no setting changed at all.
        keptOut(Sub(f) Return, "s,XAUUSD,HIGH,1", "対象外の通貨ペア", Sub(f) Return)

        ' Direction index 1 with a 00:00-23:59 window in T1/T2 must let a HIGH USDJPY signal
        ' through, showing that the filters pass a matching signal.
        FormHost.Do(Sub(f)
                        f.CmbEDirAry(15).SelectedIndex = 1
                        f.tbTimeSymbol_USDJPY_T1.Text = "00:00"
                        f.tbTimeSymbol_USDJPY_T2.Text = "23:59"
                    End Sub)
        Signal("s,USDJPY,HIGH,1")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 1, 20))
        FormHost.Do(Sub(f)
                        StopRun(f)
                        f.CmbEDirAry(15).SelectedIndex = 0
                    End Sub)
    End Sub

    ''' <summary>
    ''' Every slot is set to one-minute trades so nothing is judged during the test. At most 2
    ''' entries per MT4 send and at most 3 awaiting judgement are then allowed.
    ''' </summary>
    <Fact>
    Public Sub PriorityFirst_EntryNumAndJudgeMaxCapTheEntries()
        FormHost.Do(Sub(f)
                        Baseline(f, "entry-order")
                        For i As Integer = 0 To f.CmbETimeAry.Length - 1
                            f.CmbETimeAry(i).SelectedIndex = EntryTime_01MT
                        Next
                        ' Only two priority combos move off Baseline's 32, to 6 and 9. The
                        ' expected rows show EUR/JPY and GBP/JPY entered, while USD/JPY, though
                        ' sent first, is dropped.
                        f.CmbEPriorityAry(0).SelectedIndex = 6
                        f.CmbEPriorityAry(1).SelectedIndex = 9
                        f.tbMT4EntryNum.Text = "2"
                        f.tbJudgeMaxEntry.Text = "3"
                        StartRun(f)
                    End Sub)
        ' Three signals arrive in one send against a per-send limit of 2.
        Signal("s,USDJPY,HIGH,1", "s,GBPJPY,LOW,1", "s,EURJPY,HIGH,1")
        WaitSignalRead()
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 2 AndAlso Cell(f, 1, TransView_TransInfo) = "判定待ち", 20))
        ' The second send could add two, but with 2 rows already waiting only one more fits under
        ' the limit of 3. The test expects AUD/JPY, the first line of that send, to take it.
        Signal("s,AUDJPY,HIGH,1", "s,CADJPY,LOW,1")
        WaitSignalRead()
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) = "判定待ち", 20))
        ' The pause gives CAD/JPY time to show up if the cap did not hold.
        Threading.Thread.Sleep(1500)
        FormHost.Do(Sub(f)
                        Assert.Equal({"EUR/JPY", "GBP/JPY", "AUD/JPY"}, f.dgvAutoEntryInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(TransView_Symbol).Value)).ToArray())
                        Assert.Contains("最大エントリー数", f.tbProcessStatus.Text)
                        StopRun(f)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Checks the per-slot entry time and spread choices against both the grid and the site's own
    ''' history table.
    ''' </summary>
    <Fact>
    Public Sub Kinds_TurboRoundAndSpreadAreEnteredAsChosen()
        Dim ope As ChromeHighLowOpe = Nothing
        FormHost.Do(Sub(f)
                        Baseline(f, "entry-kinds")
                        ' Slots 15, 7 and 0 are the ones the expected rows tie to USDJPY, EURUSD
                        ' and AUDJPY. USDJPY keeps 15-second Turbo and gains spread, EURUSD gets 5
                        ' minutes without spread, and AUDJPY gets 15 minutes with spread.
                        f.CmbSpreadAry(15).SelectedIndex = 1
                        f.CmbETimeAry(7).SelectedIndex = EntryTime_05M
                        f.CmbETimeAry(0).SelectedIndex = EntryTime_15M
                        f.CmbSpreadAry(0).SelectedIndex = 1
                        ope = StartRun(f)
                    End Sub)
        Signal("s,USDJPY,HIGH,1", "s,EURUSD,LOW,1", "s,AUDJPY,HIGH,1")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) <> "", 20))
        FormHost.Do(Sub(f)
                        Assert.Equal({"15秒-Turbo", "あり", "5分", "なし", "15分", "あり"},
                                     {Cell(f, 0, TransView_EntryTime), Cell(f, 0, TransView_Spread), Cell(f, 1, TransView_EntryTime), Cell(f, 1, TransView_Spread), Cell(f, 2, TransView_EntryTime), Cell(f, 2, TransView_Spread)})
                        ' Each grid row's trade number finds the matching row in the browser's
                        ' #history table through its data-trade-no attribute. The .kind cell there
                        ' shows what the site actually booked.
                        Dim kinds = Enumerable.Range(0, 3).Select(Function(r) Browser(ope).FindElement(By.CssSelector("#history tr[data-trade-no='" & Cell(f, r, TransView_TransNo) & "'] .kind")).Text).ToArray()
                        Assert.Equal({"Turboスプレッド 15秒", "HighLow 5分", "HighLowスプレッド 15分"}, kinds)
                        Dim hlEnd As TimeSpan = TimeSpan.Parse(Cell(f, 1, TransView_HLEndTime))
                        ' A 5-minute trade ends on a 5-minute boundary: an end of 10:35:00 is 635
                        ' minutes, and 635 Mod 5 is 0.
                        Assert.Equal(0, CInt(hlEnd.TotalMinutes) Mod 5)
                        StopRun(f)
                    End Sub)
    End Sub

    ''' <summary>
    ''' With the timeout option on, a signal in a round's last minute must go into the next round.
    ''' After the option is turned off, a second signal must time out without a trade.
    ''' </summary>
    <Fact>
    Public Sub RoundLastMinute_ShiftEntersNextRound_OtherwiseTimeout()
        ' サイトの時計を5分枠の終わり55秒前に合わせたスタンドイン
        Dim now As Date = Date.Now
        ' roundEnd is the next multiple of 5 minutes after now. At 10:32:40, 632.67 minutes
        ' divided by 5 floors to 126, plus one gives 127 × 5 = 635 minutes, which is 10:35:00.
        Dim roundEnd As Date = now.Date.AddMinutes((Math.Floor(now.TimeOfDay.TotalMinutes / 5) + 1) * 5)
        Dim site As New StandIn(8792, "offset=" & CInt((roundEnd.AddSeconds(-55) - now).TotalSeconds))
        Try
            site.UseForAll()
            Dim ope As ChromeHighLowOpe = Nothing
            FormHost.Do(Sub(f)
                            Baseline(f, "entry-round")
                            f.CmbETimeAry(15).SelectedIndex = EntryTime_05M
                            ope = StartRun(f)
                        End Sub)
            Signal("s,USDJPY,HIGH,1")
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 1 AndAlso Cell(f, 0, TransView_TransInfo) <> "", 20))
            FormHost.Do(Sub(f)
                            Assert.Equal("判定待ち", Cell(f, 0, TransView_TransInfo))
                            Dim left As TimeSpan = TimeSpan.Parse(Cell(f, 0, TransView_HLEndTime)) - TimeSpan.Parse(Cell(f, 0, TransView_HLStartTime))
                            ' If the round crosses midnight, the end time reads smaller than the
                            ' start, so a day is added; 23:59:10 to 00:05:00 then gives 350
                            ' seconds.
                            If left < TimeSpan.Zero Then left = left.Add(TimeSpan.FromDays(1))
                            ' More than 300 seconds left means the entry went into the following
                            ' round, not the one closing in 55 seconds.
                            Assert.True(left.TotalSeconds > 300)
                            f.rbEntryTimeout_OFF.Checked = True
                            ' HighLowMonitorPre is called directly after the switch and must
                            ' return an empty string.
                            Assert.Equal("", ope.HighLowMonitorPre())
                        End Sub)
            Signal("s,USDJPY,LOW,1")
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 2 AndAlso Cell(f, 1, TransView_TransInfo) <> "", 20))
            FormHost.Do(Sub(f)
                            Assert.Equal("時間切れ", Cell(f, 1, TransView_TransInfo))
                            ' An empty trade number shows that no order was placed for the
                            ' timed-out row.
                            Assert.True(String.IsNullOrEmpty(Cell(f, 1, TransView_TransNo)))
                            StopRun(f)
                        End Sub)
        Finally
            site.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RefusedOrder_IsTriedAgainRetryCountTimes_ThenRejected()
        Dim site As New StandIn(8793, "reject=1")
        Try
            site.UseForAll()
            FormHost.Do(Sub(f)
                            Baseline(f, "entry-retry")
                            f.tbRetryCount.Text = "2"
                            StartRun(f)
                        End Sub)
            Signal("s,USDJPY,HIGH,1")
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 1 AndAlso Cell(f, 0, TransView_TransInfo) <> "", 20))
            FormHost.Do(Sub(f)
                            Assert.Equal("約定拒否", Cell(f, 0, TransView_TransInfo))
                            StopRun(f)
                        End Sub)
            Assert.Equal(3, site.Lines("ORDER").Count)
            Assert.All(site.Lines("ORDER"), Sub(l) Assert.EndsWith("NG", l))
        Finally
            site.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each stop amount on its own must end a run with no signal sent. Then a running engine
    ''' stopped by the start button must close its browser.
    ''' </summary>
    <Fact>
    Public Sub StopAmounts_EndTheRun_StartButtonStopsIt()
        For Each c In {Tuple.Create("600,000", ""), Tuple.Create("", "400,000")}
            FormHost.Do(Sub(f)
                            Baseline(f, "entry-stop")
                            f.tbEntryStopMinMoney.Text = c.Item1
                            f.tbEntryStopMaxMoney.Text = c.Item2
                            StartRun(f)
                        End Sub)
            ' The run must end by itself; IsHighLowStart turning False within 15 seconds is the
            ' sign.
            Assert.True(WaitUntil(Function(f) Not CBool(GetPrivate(f, "IsHighLowStart")), 15))
            FormHost.Do(Sub(f)
                            Assert.Null(GetPrivate(f, "HighLowOpe"))
                            Assert.Equal("起動", f.btnToolStart.Text)
                        End Sub)
        Next

        Dim ope As ChromeHighLowOpe = Nothing
        FormHost.Do(Sub(f)
                        Baseline(f, "entry-stop")
                        ope = StartRun(f)
                    End Sub)
        ' The driver is taken before the click because afterwards HighLowOpe is Nothing and the
        ' browser can no longer be reached.
        Dim driver As IWebDriver = Browser(ope)
        ' The click handler is called with the button as sender while a run is active, so it acts
        ' as the stop button.
        FormHost.Do(Sub(f) CallPrivate(f, "btnToolStart_Click", f.btnToolStart, EventArgs.Empty))
        FormHost.Do(Sub(f)
                        Assert.False(CBool(GetPrivate(f, "IsHighLowStart")))
                        Assert.False(EntryTimer(f).Enabled)
                        Assert.Null(GetPrivate(f, "HighLowOpe"))
                    End Sub)
        ' Reading Url from a driver whose browser session has been closed throws, which shows that
        ' the click shut the browser.
        Assert.ThrowsAny(Of Exception)(Function() driver.Url)
    End Sub

    ''' <summary>
    ''' session=25 ends each login after 25 seconds, and tbAutoEntryRestart 20 asks for a restart
    ''' after 20 entries. Both times the run must come back with the same ChromeHighLowOpe, keep
    ''' numbering rows, and go on reading results for the earlier rows.
    ''' </summary>
    <Fact>
    Public Sub Restart_AfterEntriesAndWhenSessionEnds_GoesOnWithHistory()
        Dim site As New StandIn(8794, "session=25")
        Try
            site.UseForAll()
            Dim ope As ChromeHighLowOpe = Nothing
            FormHost.Do(Sub(f)
                            Baseline(f, "entry-restart")
                            f.tbAutoEntryRestart.Text = "20"
                            ope = StartRun(f)
                        End Sub)
            ' Sends twenty signals built from CnvMT4_Symbol(0) to CnvMT4_Symbol(19) in one send.
            ' Baseline's cap of 30 waiting entries leaves room for all of them.
            Signal(Enumerable.Range(0, 20).Select(Function(i) "s," & CnvMT4_Symbol(i) & ",HIGH,1").ToArray())
            Assert.True(WaitUntil(Function(f) site.Lines("LOGIN").Count = 2, 60))
            Assert.True(WaitUntil(Function(f) CBool(GetPrivate(f, "IsHighLowStart")) AndAlso EntryTimer(f).Enabled, 20))
            Signal("s,USDJPY,LOW,1")
            ' The 21st signal becomes row 20, numbered 0021, so the restart kept the grid and its
            ' numbering.
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 21 AndAlso Cell(f, 20, TransView_TransInfo) <> "", 20))
            FormHost.Do(Sub(f)
                            Assert.Equal("0021", Cell(f, 20, TransView_No))
                            ' Assert.Same shows that the restart reused the ChromeHighLowOpe
                            ' instance rather than making a new one.
                            Assert.Same(ope, GetPrivate(f, "HighLowOpe"))
                        End Sub)
            ' セッション切れ（ログインから25秒）でも再起動して続ける
            Assert.True(WaitUntil(Function(f) site.Lines("LOGIN").Count >= 3, 45))
            ' The account kind label reading リアル口座 again confirms that the new login went through.
            Assert.True(WaitUntil(Function(f) CBool(GetPrivate(f, "IsHighLowStart")) AndAlso EntryTimer(f).Enabled AndAlso f.lAccountKind.Text = "リアル口座", 20))
            FormHost.Do(Sub(f)
                            ' All of the first 20 rows must be judged by now, so results kept
                            ' being read across both restarts.
                            Assert.True(f.dgvAutoEntryInfo.Rows.Cast(Of DataGridViewRow).Take(20).All(Function(r) CStr(r.Cells(TransView_TransInfo).Value) <> "判定待ち"))
                            StopRun(f)
                        End Sub)
        Finally
            site.Dispose()
        End Try
    End Sub

End Class
