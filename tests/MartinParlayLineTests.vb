Imports OpenQA.Selenium

' マーチン、パーレー法、LINE通知
' 同じ通貨の HIGH と LOW を同時に入ると、少なくとも一方は負け、多くとも一方が勝ちになる。
<Collection("form")>
Public Class MartinParlayLineTests

    ''' <summary>
    ''' The two signals name the same symbol with opposite directions, so once both are judged one
    ''' row is a win and the other a loss; StartPair retries any run where that split does not show.
    ''' </summary>
    Private Const Pair1 As String = "s,USDJPY,HIGH,1"
    Private Const Pair2 As String = "s,USDJPY,LOW,1"

    ' 自動エントリーを始めて HIGH/LOW の組を入り、勝ちと負けに分かれるまでやり直す（result の行番号を返す）
    Private Function StartPair(ByVal userId As String, ByVal setup As Action(Of FormAutoEntry), ByVal result As String) As Integer
        ' Up to five attempts, each passing a different id suffix to Baseline; if none splits into
        ' a win and a loss, the XunitException below fails the test.
        For attempt As Integer = 1 To 5
            FormHost.Do(Sub(f)
                            Baseline(f, userId & "-" & attempt)
                            setup(f)
                            StartRun(f)
                        End Sub)
            Signal(Pair1, Pair2)
            Dim infos() As String = WaitPair()
            ' infos holds exactly the first two rows, so the index returned is 0 or 1 and points
            ' at the row whose result the caller asked for; otherwise the run is stopped before
            ' the next attempt.
            If infos.Contains("勝ち") AndAlso infos.Contains("負け") Then Return Array.IndexOf(infos, result)
            FormHost.Do(AddressOf StopRun)
        Next
        Throw New Xunit.Sdk.XunitException("HIGH/LOW の組が勝ちと負けに分かれない")
    End Function

    ' 最初の2行（HIGH/LOW の組）の判定を待つ
    Private Function WaitPair() As String()
        ' judged reads the result column of rows 0 and 1; it is used both inside the wait
        ' predicate and through FormHost.Run to return the final values.
        Dim judged = Function(f As FormAutoEntry) Enumerable.Range(0, 2).Select(Function(r) Cell(f, r, TransView_TransInfo)).ToArray()
        ' AndAlso checks the row count first, so judged never reads a row that does not exist yet;
        ' 40 is the limit passed to WaitUntil.
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count >= 2 AndAlso judged(f).All(Function(i) i = "勝ち" OrElse i = "負け"), 40))
        Return FormHost.Run(judged)
    End Function

    ''' <summary>
    ''' Compares five values as one array, so a failure shows all of them together; the
    ''' previous-number column of row must equal the No of prevRow, which is what ties the row into
    ''' prevRow's chain.
    ''' </summary>
    Private Sub AssertChained(ByVal f As FormAutoEntry, ByVal row As Integer, ByVal prevRow As Integer, ByVal martin As String, ByVal parlay As String, ByVal money As String, ByVal symbol As String)
        Assert.Equal({Cell(f, prevRow, TransView_No), martin, parlay, money, symbol},
                     {Cell(f, row, TransView_MPPrevNo), Cell(f, row, TransView_MartinCount), Cell(f, row, TransView_ParlayCount), Cell(f, row, TransView_EntryMoney), Cell(f, row, TransView_Symbol)})
    End Sub

    <Fact>
    Public Sub Martin_NextBar_EntersAtOnceForMoneyTimesCountTimesRate_StopsAtCount()
        Dim lost As Integer = StartPair("martin-next", Sub(f) f.tbMartinCount.Text = "1", "負け")
        ' A third row appearing while its result is still pending, with no further signal sent,
        ' shows the martin entry was placed at once after the loss.
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) = "判定待ち", 10))
        FormHost.Do(Sub(f)
                        AssertChained(f, 2, lost, "1", "0", "\2,000", "USD/JPY")
                        ' The martin entry repeats the direction of the lost row.
                        Assert.Equal(Cell(f, lost, TransView_EntryDir), Cell(f, 2, TransView_EntryDir))
                    End Sub)
        ' After the martin row is judged, the 2.5 second pause lets any further entry appear; the
        ' row count staying at 3 shows the chain stops at the count of 1.
        Assert.True(WaitUntil(Function(f) Cell(f, 2, TransView_TransInfo) <> "判定待ち", 30))
        Threading.Thread.Sleep(2500)
        Assert.Equal(3, RowCount())
        FormHost.Do(AddressOf StopRun)
    End Sub

    <Fact>
    Public Sub Martin_NextSignSameSymbolWaitsForThatSymbol_AllSymbolsTakesAny()
        ' Runs the same scenario once for each martin timing, each with its own user id.
        For Each timing As Integer In {MARTIN_KIND_NEXTSIGN_ONE, MARTIN_KIND_NEXTSIGN_ALL}
            Dim lost As Integer = StartPair("martin-sign-" & timing, Sub(f)
                                                                         f.tbMartinCount.Text = "2"
                                                                         f.tbMartinMagnification.Text = "1.5"
                                                                         f.cmbMartinTiming.SelectedIndex = timing
                                                                     End Sub, "負け")
            ' With a next-signal timing nothing is entered right after the loss, so two rows
            ' remain.
            Threading.Thread.Sleep(1500)
            Assert.Equal(2, RowCount())
            Signal("s,EURUSD,HIGH,1")
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) <> "", 20))
            ' With the same-symbol timing the EURUSD signal enters as a plain trade (no previous
            ' No, count 0, ¥1,000), and only the later USDJPY signal carries the martin: 1,000 ×
            ' 1.5 = ¥1,500.
            If timing = MARTIN_KIND_NEXTSIGN_ONE Then
                FormHost.Do(Sub(f) Assert.Equal({"", "0", "\1,000"}, {Cell(f, 2, TransView_MPPrevNo), Cell(f, 2, TransView_MartinCount), Cell(f, 2, TransView_EntryMoney)}))
                Signal("s,USDJPY,HIGH,1")
                Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 4 AndAlso Cell(f, 3, TransView_TransInfo) <> "", 20))
                FormHost.Do(Sub(f) AssertChained(f, 3, lost, "1", "0", "\1,500", "USD/JPY"))
            Else
                ' With the all-symbols timing the EURUSD signal itself takes the martin chain at
                ' ¥1,500.
                FormHost.Do(Sub(f) AssertChained(f, 2, lost, "1", "0", "\1,500", "EUR/USD"))
            End If
            FormHost.Do(AddressOf StopRun)
        Next
    End Sub

    <Fact>
    Public Sub Martin_PriorityDecidesWhetherNextBarOrNewSignalTakesTheLastRoom()
        For Each priority As Boolean In {True, False}
            ' 判定とサインが同じ回の処理に入るよう、タイマーを止めて判定時刻を過ぎるまで待つ（負けが無ければやり直す）
            Dim ope As ChromeHighLowOpe = Nothing
            For attempt As Integer = 1 To 5
                FormHost.Do(Sub(f)
                                Baseline(f, "martin-priority-" & priority & attempt)
                                f.tbMartinCount.Text = "1"
                                f.rbMartinPriority_ON.Checked = priority
                                f.rbMartinPriority_OFF.Checked = Not priority
                                f.tbJudgeMaxEntry.Text = "2"
                                ope = StartRun(f)
                            End Sub)
                Signal(Pair1, Pair2)
                Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 2 AndAlso Cell(f, 1, TransView_TransInfo) = "判定待ち", 20))
                ' With the timer stopped, the pending martin and the new signal are handled in the
                ' same pass once it restarts.
                FormHost.Do(Sub(f) EntryTimer(f).Stop())
                Threading.Thread.Sleep(17000)
                ' The result is read from the site's history rather than the grid, matching the
                ' trade numbers of rows 0 and 1; Exit For keeps the run only when one of them
                ' lost.
                If FormHost.Run(Function(f)
                                    Browser(ope).Navigate().Refresh()
                                    Return Enumerable.Range(0, 2).Any(Function(r) Browser(ope).FindElement(By.CssSelector("#history tr[data-trade-no='" & Cell(f, r, TransView_TransNo) & "'] .status")).Text = "負け")
                                End Function) Then Exit For
                FormHost.Do(AddressOf StopRun)
            Next
            FormHost.Do(Sub(f)
                            ' A maximum of 1 leaves room for a single entry, so only one of the
                            ' martin or the EURUSD signal can be placed.
                            f.tbJudgeMaxEntry.Text = "1"
                            Assert.Equal("", ope.HighLowMonitorPre())
                        End Sub)
            Signal("s,EURUSD,HIGH,1")
            FormHost.Do(Sub(f) EntryTimer(f).Start())
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) <> "", 20))
            ' The pause lets a second entry show up if one were placed; three rows means only one
            ' was. Priority on gives the USD/JPY martin with count 1, off gives the new EUR/USD
            ' signal with count 0.
            Threading.Thread.Sleep(1500)
            FormHost.Do(Sub(f)
                            Assert.Equal(3, f.dgvAutoEntryInfo.Rows.Count)
                            Assert.Equal(If(priority, "USD/JPY", "EUR/USD"), Cell(f, 2, TransView_Symbol))
                            Assert.Equal(If(priority, "1", "0"), Cell(f, 2, TransView_MartinCount))
                            StopRun(f)
                        End Sub)
        Next
    End Sub

    <Fact>
    Public Sub Parlay_AfterWinNextSignalOfSameSymbol_UpToCount_AllSymbolsTakesAny()
        Dim won As Integer = StartPair("parlay-same", Sub(f) f.tbParlayCount.Text = "1", "勝ち")
        ' A different symbol after the win is not chained: parlay count 0 and the base ¥1,000.
        Signal("s,EURUSD,HIGH,1")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) <> "", 20))
        Signal("s,USDJPY,HIGH,1")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 4 AndAlso Cell(f, 3, TransView_TransInfo) <> "", 20))
        FormHost.Do(Sub(f)
                        Assert.Equal({"0", "\1,000"}, {Cell(f, 2, TransView_ParlayCount), Cell(f, 2, TransView_EntryMoney)})
                        ' The same-symbol signal chains from the won row with parlay count 1.
                        AssertChained(f, 3, won, "0", "1", "\1,800", "USD/JPY")
                    End Sub)
        ' 回数に達した連鎖は続かない
        Assert.True(WaitUntil(Function(f) Cell(f, 3, TransView_TransInfo) <> "判定待ち", 30))
        ' Once the chain has reached the count of 1, another USDJPY signal enters with parlay
        ' count 0.
        Signal("s,USDJPY,HIGH,1")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 5 AndAlso Cell(f, 4, TransView_TransInfo) <> "", 20))
        FormHost.Do(Sub(f)
                        Assert.Equal("0", Cell(f, 4, TransView_ParlayCount))
                        StopRun(f)
                    End Sub)
        won = StartPair("parlay-all", Sub(f)
                                          f.tbParlayCount.Text = "3"
                                          f.tbParlayMagnification.Text = "1.0"
                                          ' Timing index 1 lets any symbol continue the chain;
                                          ' with a rate of 1.0 the GOLD entry stays at 1,000 × 1.0
                                          ' = ¥1,000.
                                          f.cmbParlayTiming.SelectedIndex = 1
                                      End Sub, "勝ち")
        Signal("s,GOLD,LOW,1")
        Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 3 AndAlso Cell(f, 2, TransView_TransInfo) <> "", 20))
        FormHost.Do(Sub(f)
                        AssertChained(f, 2, won, "0", "1", "\1,000", "GOLD")
                        StopRun(f)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Line_SimpleAndDetailAfterResults_RestartMessage_FailedSendGoesOn()
        ' The notifications are read back from this file, where messages are separated by "----";
        ' three pieces means two separators, one per judged row of the pair.
        Dim log As String = Path.Combine(FormHost.WorkDir, "line.log")
        Dim site As New StandIn(8795, "log=" & log)
        Try
            site.UseForAll()
            Dim ope As ChromeHighLowOpe = Nothing
            FormHost.Do(Sub(f)
                            Baseline(f, "line")
                            f.cmbLineNotifyContent.SelectedIndex = ENUM_LINENOTIFY.SIMPLE
                            f.tbLineNotifyToken.Text = "token"
                            ope = StartRun(f)
                        End Sub)
            Signal(Pair1, Pair2)
            WaitPair()
            Assert.True(WaitUntil(Function(f) File.Exists(log) AndAlso Split(File.ReadAllText(log), "----").Length = 3, 10))
            Dim simple As String = File.ReadAllText(log)
            ' The simple format puts each field on its own line joined with LF and has no win
            ' rate.
            Assert.Contains("No：0001" & vbLf & "通貨ペア：USD/JPY" & vbLf & "H/L：HIGH" & vbLf & "取引情報：", simple)
            Assert.Contains("No：0002", simple)
            Assert.DoesNotContain("勝率", simple)

            FormHost.Do(Sub(f)
                            f.cmbLineNotifyContent.SelectedIndex = ENUM_LINENOTIFY.DETAIL
                            Assert.Equal("", ope.HighLowMonitorPre())
                        End Sub)
            Signal("s,EURUSD,LOW,1.085")
            Assert.True(WaitUntil(Function(f) Split(File.ReadAllText(log), "----").Length = 4, 30))
            ' Piece 2 is the text after the second separator, i.e. the message for the third
            ' trade.
            Dim detail As String = Split(File.ReadAllText(log), "----")(2)
            Assert.Contains("No：0003", detail)
            Assert.Contains("購入価格：", detail)
            Assert.Contains("E金額：\1,000", detail)
            Assert.Contains("勝率：", detail)
            Assert.Contains("口座残金：\", detail)

            FormHost.Do(Sub(f)
                            f.cmbLineNotifyContent.SelectedIndex = ENUM_LINENOTIFY.RESTART
                            Assert.Equal("", ope.HighLowMonitorPre())
                            Browser(ope).Navigate().GoToUrl(site.Url & "logout")
                        End Sub)
            Assert.True(WaitUntil(Function(f) File.ReadAllText(log).Contains("【再起動】"), 20))
            Assert.True(WaitUntil(Function(f) EntryTimer(f).Enabled AndAlso f.lAccountKind.Text = "リアル口座", 20))

            FormHost.Do(Sub(f)
                            f.cmbLineNotifyContent.SelectedIndex = ENUM_LINENOTIFY.SIMPLE
                            ' An empty token makes the next notification fail; the status text
                            ' must report it, and the following AUDJPY signal must still produce a
                            ' fifth, pending row.
                            f.tbLineNotifyToken.Text = ""
                            Assert.Equal("", ope.HighLowMonitorPre())
                        End Sub)
            Signal("s,GBPJPY,HIGH,1")
            Assert.True(WaitUntil(Function(f) f.tbProcessStatus.Text.Contains("LINE通知に失敗"), 30))
            Signal("s,AUDJPY,HIGH,1")
            Assert.True(WaitUntil(Function(f) f.dgvAutoEntryInfo.Rows.Count = 5 AndAlso Cell(f, 4, TransView_TransInfo) = "判定待ち", 20))
            FormHost.Do(AddressOf StopRun)
        Finally
            site.Dispose()
        End Try
    End Sub

End Class
