Imports System.Globalization
Imports System.Net
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI

''' <summary>
''' ハイローオーストラリアの操作クラス。
''' MT4インジケーターがMQL4フォルダに出力したサインを読み込み、SeleniumでChromeを操作してエントリーする。
''' 設定と結果は実行中のフォーム（FormAutoEntry の既定のインスタンス）を読み書きする。
''' </summary>
Public Class ChromeHighLowOpe

#Region "メンバー変数"

    ' 使用期限の書式
    Private Const EXPIRY_DATE_FORMAT As String = "yyyy/MM/dd"

    ' 画面表示の待ち時間（秒）
    Private Const PAGE_WAIT_SECONDS As Integer = 10

    ' MT4連携ファイル（MQL4フォルダの Files 配下）
    Private Const SIGNAL_FILE_NAME As String = "\Files\mi_Highlow_AutoentryEXE.csv"

    ' 取引情報の表示
    Private Const TRANS_INFO_WAIT As String = "判定待ち"
    ''' <summary>
    ''' A trade counts as finished only when its history status equals WIN or LOSE exactly.
    ''' readTransResult, updateResultLabel and winRate all compare against these same strings.
    ''' </summary>
    Private Const TRANS_INFO_WIN As String = "勝ち"
    Private Const TRANS_INFO_LOSE As String = "負け"
    ''' <summary>
    ''' Rows marked REJECT or TIMEOUT never enter judgeWaitList. They are never judged and never
    ''' count toward the win rate or balance.
    ''' </summary>
    Private Const TRANS_INFO_REJECT As String = "約定拒否"
    Private Const TRANS_INFO_TIMEOUT As String = "時間切れ"

    ' Chromeの操作ドライバー
    Private driver As IWebDriver

    ' 取引画面のアドレス（ログイン後の画面）
    Private tradeUrl As String

    ' フォームから読み込んだ設定値
    Private entryMoney As Long
    ''' <summary>
    ''' The stop amounts stay as trimmed text so that an empty box means no limit. They are
    ''' converted with toLong only at the moment of comparison.
    ''' </summary>
    Private stopMinMoney As String
    Private stopMaxMoney As String
    ''' <summary>
    ''' Extra order attempts after the first one. entryOne places up to retryCount + 1 orders for
    ''' one entry.
    ''' </summary>
    Private retryCount As Integer
    ''' <summary>
    ''' Milliseconds that placeOrder waits for the order result. Values below 1 are raised to 1.
    ''' </summary>
    Private retryTime As Integer
    Private getHistory As Boolean
    ''' <summary>
    ''' Milliseconds after a trade's EndTime before its row is searched for in the history table.
    ''' </summary>
    Private getHistoryTime As Integer
    Private isTimeoutShift As Boolean
    Private martinCount As Integer
    Private martinMagnification As Double
    ''' <summary>
    ''' Compared with the MARTIN_KIND values to decide whether a reservation enters on the next bar
    ''' or waits for a later signal.
    ''' </summary>
    Private martinTiming As Integer
    Private isMartinPriority As Boolean
    Private parlayCount As Integer
    Private parlayMagnification As Double
    Private parlayTiming As Integer
    Private restartEntryNum As Integer
    ''' <summary>
    ''' Holds the combo's SelectedIndex and is compared directly with ENUM_LINENOTIFY values, so the
    ''' combo order has to follow that enum.
    ''' </summary>
    Private lineNotifyContent As Integer
    Private lineNotifyToken As String
    ''' <summary>
    ''' Maximum number of signals taken from one file read. A value of 0 or less takes every signal.
    ''' </summary>
    Private mt4EntryNum As Integer
    ''' <summary>
    ''' New entries are placed only while fewer than this many trades are waiting for a result.
    ''' </summary>
    Private judgeMaxEntry As Integer

    ' 起動（再起動）からのエントリー数
    Private entryCountSinceStart As Integer

    ' 口座残金（最後に読み込んだ値）
    Private accountBalance As Long

    ' 判定待ちのエントリー（再起動後も引き継ぐ）
    Private ReadOnly judgeWaitList As New List(Of EntryInfo)

    ' 予約中のマーチン／パーレーのエントリー（再起動後も引き継ぐ）
    Private ReadOnly nextEntryList As New List(Of EntryInfo)

    ''' <summary>エントリー1件の情報</summary>
    Private Class EntryInfo
        ''' <summary>
        ''' Index into CnvMT4_Symbol and into the per-symbol form arrays such as CmbETimeAry,
        ''' CmbSpreadAry, CmbEDirAry and LabelSymbolAry.
        ''' </summary>
        Public SymbolIndex As Integer
        ''' <summary>
        ''' Always the upper-case text HIGH or LOW. readSignal rejects anything else, and
        ''' reservations copy the value from the finished entry.
        ''' </summary>
        Public Direction As String
        Public MT4Info As String = ""
        Public MT4Price As String = ""
        ''' <summary>
        ''' Is 0 for an ordinary signal. scheduleNextEntry never raises both counts on one entry,
        ''' and entryOne scales the stake by whichever count is set.
        ''' </summary>
        Public MartinCount As Integer
        Public ParlayCount As Integer
        ''' <summary>
        ''' The No of the grid row whose result created this reservation. It is shown in the
        ''' MPPrevNo column.
        ''' </summary>
        Public PrevNo As String = ""
        ''' <summary>
        ''' Set only on reservations, to either martinTiming or parlayTiming.
        ''' </summary>
        Public Timing As Integer
        ''' <summary>
        ''' Filled in by entryOne. readTransResult reads the trade number from this row and writes
        ''' the result back into it.
        ''' </summary>
        Public Row As DataGridViewRow
        ''' <summary>
        ''' Uses the local clock: the moment of entry plus the start-to-end span that the site
        ''' reports.
        ''' </summary>
        Public EndTime As Date
    End Class

#End Region

#Region "バージョンチェック"

    ''' <summary>公開されている最新のツールバージョンを取得する</summary>
    ''' <returns>バージョン（取得失敗時は -1）</returns>
    Public Function GetToolVersion() As Double
        ' Any failure gives -1, whether the download fails or the text does not parse. The caller
        ' treats -1 as an unreachable server.
        Try
            Using client As New WebClient
                Dim verStr As String = client.DownloadString(My.Settings.VersionCheckUrl)
                ' Parsing uses the invariant culture, so a dot decimal such as 1.10 reads the same
                ' under every system locale.
                Return Double.Parse(verStr.Trim(), CultureInfo.InvariantCulture)
            End Using
        Catch ex As Exception
            Return -1
        End Try
    End Function

#End Region

#Region "初期処理・終了処理"

    ''' <summary>使用期限のチェック</summary>
    ''' <returns>エラー文言（起動可能な場合 ""）</returns>
    Public Function HighLowOpe_Init() As String
        Dim expiryDate As Date
        Dim expiryStr As String = FormAutoEntry.tbExpiryDate.Text.Trim()
        ' Parsing is exact and culture-invariant, so only yyyy/MM/dd with a two-digit month and
        ' day is accepted, and unparsable text gets the expiry message. Only a later day fails the
        ' date check, so the expiry day itself still runs.
        If Not Date.TryParseExact(expiryStr, EXPIRY_DATE_FORMAT, CultureInfo.InvariantCulture, DateTimeStyles.None, expiryDate) _
            OrElse Date.Today > expiryDate Then
            Return "使用期限（" & expiryStr & "）を過ぎているため、自動エントリーを起動できません。"
        End If
        Return ""
    End Function

    ''' <summary>Chromeドライバーを更新し、Chromeを起動する</summary>
    ''' <returns>起動できた場合 True</returns>
    Public Function CreateDriver() As Boolean
        Try
            ' If updating the driver executable fails, Chrome is not started and the caller gets
            ' False.
            If New ChromeDriverUpdate().UpdateExe() = False Then
                Return False
            End If

            Dim service As ChromeDriverService = ChromeDriverService.CreateDefaultService()
            service.HideCommandPromptWindow = True

            Dim options As New ChromeOptions()
            ' ハイロ―画面を起動しない場合は画面を表示しない
            If FormAutoEntry.rblHighlowShow_OFF.Checked Then
                ' Headless goes in before the configured arguments, so those arguments come after
                ' it.
                options.AddArgument("--headless")
            End If
            ' ChromeArguments is split on spaces with empty pieces dropped. For example, " --a
            ' --b " gives two arguments, and no single argument can contain a space.
            For Each arg As String In My.Settings.ChromeArguments.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                options.AddArgument(arg)
            Next

            driver = New ChromeDriver(service, options)
        Catch ex As Exception
            ' On any failure the field is cleared, so later calls see that no browser exists.
            driver = Nothing
            Return False
        End Try
        Return True
    End Function

    ''' <summary>Chromeとドライバーを終了する</summary>
    Public Sub CloseDriver()
        Try
            If driver IsNot Nothing Then
                driver.Quit()
            End If
        Catch ex As Exception
            ' 終了時のエラーは無視する
        End Try
        ' The field is cleared even when Quit throws. A second call therefore only resets it
        ' again.
        driver = Nothing
    End Sub

    ''' <summary>終了処理（実行状態の表示をクリアする）</summary>
    Public Sub HighLowOpe_End()
        ' Turns off the run indicators that HighLowMonitorPre set from the settings.
        FormAutoEntry.cbRetryExe.Checked = False
        FormAutoEntry.cbMartinExe.Checked = False
        FormAutoEntry.cbParleyExe.Checked = False
        FormAutoEntry.cbLineNotifyExe.Checked = False
        FormAutoEntry.lEntryMoneyExe.Text = ""
    End Sub

#End Region

#Region "ログイン"

    ''' <summary>ハイローオーストラリア（リアル口座）にログインする</summary>
    Public Sub HighLowLogin()
        ' Only WebDriverException is swallowed here. A missing field raises
        ' NoSuchElementException, which derives from it, so it is swallowed too.
        Try
            driver.Navigate().GoToUrl(My.Settings.HighLowLoginUrl)
            driver.FindElement(By.Id("userId")).SendKeys(FormAutoEntry.tbHighlowUserId.Text)
            driver.FindElement(By.Id("password")).SendKeys(FormAutoEntry.tbHighlowPassword.Text)
            driver.FindElement(By.Id("loginBtn")).Click()
        Catch ex As WebDriverException
            ' ログインの成否は HighLowMonitorPre で判定する
        End Try
    End Sub

    ''' <summary>ハイローオーストラリアのデモ口座を開く</summary>
    Public Sub HighLowDemoLogin()
        Try
            driver.Navigate().GoToUrl(My.Settings.HighLowDemoUrl)
            driver.FindElement(By.Id("demoStart")).Click()
        Catch ex As WebDriverException
            ' ログインの成否は HighLowMonitorPre で判定する
        End Try
    End Sub

    ''' <summary>取引画面の確認と自動エントリーの準備</summary>
    ''' <returns>エラー文言（取引画面が表示されている場合 ""）</returns>
    Public Function HighLowMonitorPre() As String
        Try
            'ログイン後の画面（取引画面またはログインエラー）の表示を待つ
            Try
                ' The wait ends as soon as either the trade panel or the login error exists, or
                ' after PAGE_WAIT_SECONDS.
                Dim wait As New WebDriverWait(driver, TimeSpan.FromSeconds(PAGE_WAIT_SECONDS))
                wait.Until(Function(d) d.FindElements(By.CssSelector("#tradePanel, #loginError")).Count > 0)
            Catch ex As WebDriverTimeoutException
                ' 表示されない場合は下でエラーにする
            End Try
            If Not isTradePage() Then
                Dim loginError = driver.FindElements(By.Id("loginError"))
                If loginError.Count > 0 Then
                    Return "ハイローオーストラリアにログインできませんでした。" & vbCrLf & loginError(0).Text
                End If
                Return "ハイローオーストラリアの取引画面を表示できませんでした。"
            End If
            ' Saved so that HighLowMonitorExe can reload this same trade page on every call.
            tradeUrl = driver.Url

            '口座種別の表示
            Dim accountKind As String = driver.FindElement(By.Id("accountKind")).Text
            FormAutoEntry.lAccountKind.Text = accountKind
            ' Dark orange marks the demo-account label. Any other account text gets crimson.
            FormAutoEntry.lAccountKind.BackColor = If(accountKind = "デモ口座", Color.DarkOrange, Color.Crimson)
            ' The balance is read here so that a restart notification has a value even before the
            ' first monitoring call.
            accountBalance = readBalance()

            'ハイローチャートの表示・非表示
            If driver.FindElement(By.Id("chart")).Displayed <> FormAutoEntry.rbChartShow_ON.Checked Then
                ' The toggle is clicked only when the chart's visibility differs from the form
                ' choice, so repeated starts do not flip it back.
                driver.FindElement(By.Id("chartToggle")).Click()
            End If
        Catch ex As WebDriverException
            Return "ハイローオーストラリアの取引画面を操作できませんでした。" & vbCrLf & ex.Message
        End Try

        ' Settings are read only after the trade page is confirmed. Later edits on the form take
        ' effect at the next HighLowMonitorPre.
        readFormSetting()

        '実行状態の表示
        FormAutoEntry.cbRetryExe.Checked = retryCount > 0
        FormAutoEntry.cbMartinExe.Checked = martinCount > 0
        FormAutoEntry.cbParleyExe.Checked = parlayCount > 0
        FormAutoEntry.cbLineNotifyExe.Checked = lineNotifyContent <> ENUM_LINENOTIFY.NONE
        FormAutoEntry.lEntryMoneyExe.Text = "\" & kanmaFormat(entryMoney.ToString())

        ' Only the restart counter starts over. judgeWaitList and nextEntryList are kept, so
        ' pending results and reserved martin or parlay entries carry over a restart.
        entryCountSinceStart = 0
        Return ""
    End Function

    ''' <summary>フォームの設定値を読み込む</summary>
    Private Sub readFormSetting()
        ' Numeric boxes go through toLong, so an empty box reads as 0 and commas are ignored. Text
        ' that is not a number throws.
        entryMoney = toLong(FormAutoEntry.tbEntryMoney.Text)
        stopMinMoney = FormAutoEntry.tbEntryStopMinMoney.Text.Trim()
        stopMaxMoney = FormAutoEntry.tbEntryStopMaxMoney.Text.Trim()
        retryCount = CInt(toLong(FormAutoEntry.tbRetryCount.Text))
        retryTime = CInt(toLong(FormAutoEntry.tbRetryTime.Text))
        getHistory = FormAutoEntry.rbGetHistory_ON.Checked
        getHistoryTime = CInt(toLong(FormAutoEntry.tbGetHistoryTime.Text))
        isTimeoutShift = FormAutoEntry.rbEntryTimeout_ON.Checked
        martinCount = CInt(toLong(FormAutoEntry.tbMartinCount.Text))
        martinMagnification = toDouble(FormAutoEntry.tbMartinMagnification.Text)
        martinTiming = CInt(FormAutoEntry.cmbMartinTiming.SelectedValue)
        isMartinPriority = FormAutoEntry.rbMartinPriority_ON.Checked
        parlayCount = CInt(toLong(FormAutoEntry.tbParlayCount.Text))
        parlayMagnification = toDouble(FormAutoEntry.tbParlayMagnification.Text)
        parlayTiming = CInt(FormAutoEntry.cmbParlayTiming.SelectedValue)
        restartEntryNum = CInt(toLong(FormAutoEntry.tbAutoEntryRestart.Text))
        ' The index itself is stored, not the item text.
        lineNotifyContent = FormAutoEntry.cmbLineNotifyContent.SelectedIndex
        lineNotifyToken = FormAutoEntry.tbLineNotifyToken.Text.Trim()
        mt4EntryNum = CInt(toLong(FormAutoEntry.tbMT4EntryNum.Text))
        judgeMaxEntry = CInt(toLong(FormAutoEntry.tbJudgeMaxEntry.Text))
    End Sub

#End Region

#Region "自動エントリー"

    ''' <summary>自動エントリーの1回分の処理（フォームのタイマーから毎秒呼ばれる）</summary>
    ''' <returns>"" 継続、SUCCESS_END 終了、RESTART_END 再起動、その他 エラー文言</returns>
    Public Function HighLowMonitorExe() As String
        ' Only WebDriverException becomes an error message here. Any other exception passes up to
        ' the caller.
        Try
            '1. セッションの確認（ログアウト・タイムアウト時は再起動）
            driver.Navigate().GoToUrl(tradeUrl)
            ' Reloading the saved URL on every call refreshes the balance, history and rounds. A
            ' missing trade panel means the session ended, so the tool asks for a restart.
            If Not isTradePage() Then
                Return restartEnd()
            End If
            accountBalance = readBalance()

            '2. 取引結果の取得
            If getHistory Then
                ' Results are read before the stop check, so trades that finished on this call are
                ' still recorded before a stop.
                readTransResult()
            End If

            '3. エントリー停止金額
            If (stopMinMoney <> "" AndAlso accountBalance <= toLong(stopMinMoney)) _
                OrElse (stopMaxMoney <> "" AndAlso accountBalance >= toLong(stopMaxMoney)) Then
                ' Each bound is skipped when its box is empty. Both bounds are inclusive, so a
                ' minimum of 50,000 stops when the balance is exactly 50,000.
                Return SUCCESS_END
            End If

            '4. MT4連携サインの読込 / 5. エントリー
            entryAll(readSignal())

            '6. 定期再起動
            If entryCountSinceStart >= restartEntryNum Then
                ' The count includes only orders that received a trade number since the last
                ' HighLowMonitorPre.
                Return restartEnd()
            End If
        Catch ex As WebDriverException
            Return "ハイロー画面の操作でエラーが発生しました。" & vbCrLf & ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>再起動時の処理（LINE通知）</summary>
    Private Function restartEnd() As String
        ' Only the RESTART setting sends a message here. The restart itself is left to the caller
        ' through RESTART_END.
        If lineNotifyContent = ENUM_LINENOTIFY.RESTART Then
            sendLineNotify("【再起動】" & vbLf & winRateAndBalance())
        End If
        Return RESTART_END
    End Function

    ''' <summary>判定時刻を過ぎた取引の結果を取引履歴から読み込む</summary>
    Private Sub readTransResult()
        ' The loop runs over a copy, so entries can be removed from judgeWaitList inside it.
        For Each entry As EntryInfo In judgeWaitList.ToList()
            ' With EndTime 10:15:00 and getHistoryTime 3000, the first lookup happens at 10:15:03
            ' or later.
            If Date.Now < entry.EndTime.AddMilliseconds(getHistoryTime) Then
                Continue For
            End If
            Dim transNo As String = CStr(entry.Row.Cells(TransView_TransNo).Value)
            ' The history row is matched by its data-trade-no attribute against the trade number
            ' saved when the order was confirmed.
            Dim trs = driver.FindElements(By.CssSelector("#history tr[data-trade-no='" & transNo & "']"))
            ' A trade not yet in the history stays in the waiting list and is tried again on the
            ' next call.
            If trs.Count = 0 Then
                Continue For
            End If
            Dim status As String = trs(0).FindElement(By.ClassName("status")).Text
            If status <> TRANS_INFO_WIN AndAlso status <> TRANS_INFO_LOSE Then
                Continue For
            End If

            entry.Row.Cells(TransView_JudgePrice).Value = trs(0).FindElement(By.ClassName("judge")).Text
            entry.Row.Cells(TransView_Payout).Value = "\" & kanmaFormat(trs(0).FindElement(By.ClassName("payout")).Text)
            entry.Row.Cells(TransView_TransInfo).Value = status
            ' The entry is removed only after a final status, so each trade is judged and notified
            ' once.
            judgeWaitList.Remove(entry)

            updateResultLabel()
            ' Runs after the row holds its result, and takes the row's No as the new reservation's
            ' PrevNo.
            scheduleNextEntry(entry, status = TRANS_INFO_WIN)

            Select Case lineNotifyContent
                Case ENUM_LINENOTIFY.SIMPLE
                    sendLineNotify(rowText(entry.Row, TransView_No, TransView_Symbol, TransView_EntryDir, TransView_TransInfo))
                Case ENUM_LINENOTIFY.DETAIL
                    sendLineNotify(rowText(entry.Row, TransView_No, TransView_Symbol, TransView_EntryTime, TransView_Spread, TransView_EntryDir,
                                           TransView_PurchasePrice, TransView_JudgePrice, TransView_EntryMoney, TransView_Payout, TransView_TransInfo) &
                                   vbLf & winRateAndBalance())
            End Select
        Next
    End Sub

    ''' <summary>勝敗・勝率・収支の表示を取引履歴一覧から更新する</summary>
    Private Sub updateResultLabel()
        ' Totals are rebuilt from every grid row, which includes rows imported from a file and not
        ' only trades from this run.
        Dim judgeNum, loseNum As Integer
        Dim balance As Long
        For Each row As DataGridViewRow In FormAutoEntry.dgvAutoEntryInfo.Rows
            Dim info As String = CStr(row.Cells(TransView_TransInfo).Value)
            If info = TRANS_INFO_WIN OrElse info = TRANS_INFO_LOSE Then
                judgeNum += 1
                If info = TRANS_INFO_LOSE Then loseNum += 1
                ' A stake of \1,000 with a payout of \1,900 adds 900. A loss with a payout of \0
                ' subtracts 1,000. toLong strips the yen sign and commas.
                balance += toLong(CStr(row.Cells(TransView_Payout).Value)) - toLong(CStr(row.Cells(TransView_EntryMoney).Value))
            End If
        Next
        ' This label shows the number of judged trades, wins and losses together.
        FormAutoEntry.lWinCount.Text = judgeNum & " 戦"
        FormAutoEntry.lLoseCount.Text = loseNum & " 敗"
        FormAutoEntry.lWinRateShow.Text = winRate() & "%"
        FormAutoEntry.lBalanceShow.Text = balance.ToString("N0") & " 円"
    End Sub

    ''' <summary>勝率（%）</summary>
    Private Function winRate() As Integer
        Dim infos As List(Of String) = FormAutoEntry.dgvAutoEntryInfo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(TransView_TransInfo).Value)).ToList()
        Dim winNum As Integer = infos.Where(Function(i) i = TRANS_INFO_WIN).Count()
        Dim judgeNum As Integer = winNum + infos.Where(Function(i) i = TRANS_INFO_LOSE).Count()
        ' Math.Round rounds halves to even. Two wins of three give 66.67, shown as 67. One win of
        ' eight gives 12.5, shown as 12. With no judged rows the rate is 0.
        Return If(judgeNum = 0, 0, CInt(Math.Round(winNum * 100 / judgeNum)))
    End Function

    ''' <summary>結果に応じてマーチン（負け）／パーレー（勝ち）のエントリーを予約する</summary>
    Private Sub scheduleNextEntry(ByVal entry As EntryInfo, ByVal isWin As Boolean)
        ' The reservation keeps the symbol and direction of the finished trade. PrevNo links it
        ' back to that trade's row.
        Dim nextEntry As New EntryInfo With {.SymbolIndex = entry.SymbolIndex, .Direction = entry.Direction,
                                             .PrevNo = CStr(entry.Row.Cells(TransView_No).Value)}
        ' A loss continues a martin chain only when the trade was not a parlay step. With
        ' martinCount 2, losses at steps 0 and 1 reserve steps 1 and 2, and a loss at step 2
        ' reserves nothing.
        If Not isWin AndAlso entry.ParlayCount = 0 AndAlso entry.MartinCount < martinCount Then
            nextEntry.MartinCount = entry.MartinCount + 1
            nextEntry.Timing = martinTiming
        ElseIf isWin AndAlso entry.MartinCount = 0 AndAlso entry.ParlayCount < parlayCount Then
            nextEntry.ParlayCount = entry.ParlayCount + 1
            nextEntry.Timing = parlayTiming
        Else
            Return
        End If
        nextEntryList.Add(nextEntry)
    End Sub

    ''' <summary>MT4連携ファイルを読み込み、エントリー対象のサインを返す</summary>
    Private Function readSignal() As List(Of EntryInfo)
        Dim signals As New List(Of EntryInfo)
        ' A trailing backslash is trimmed, so a folder typed with or without one gives a single
        ' separator before the Files part.
        Dim fileName As String = FormAutoEntry.tbMqlFolder.Text.Trim().TrimEnd("\"c) & SIGNAL_FILE_NAME
        If Not IO.File.Exists(fileName) Then
            Return signals
        End If
        Dim signalText As String
        Try
            ' Reading and then deleting consumes each signal line once. If the delete throws,
            ' nothing is returned and the same file is read again on the next call.
            signalText = IO.File.ReadAllText(fileName, System.Text.Encoding.Default)
            IO.File.Delete(fileName)
        Catch ex As IO.IOException
            ' MT4が書込み中の場合は次回に読み込む
            Return signals
        End Try
        FormAutoEntry.tbMT4ReceptStatus.Text = signalText.Trim()

        Dim nowTime As Date = Date.Now
        ' Both CRLF and LF line endings are accepted, and blank lines are skipped.
        For Each line As String In signalText.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Field 0 is the MT4 info, 1 the symbol, 2 the direction and 3 the price. Fields
            ' beyond these are ignored.
            Dim items() As String = line.Split(","c).Select(Function(x) x.Trim()).ToArray()
            If items.Length < 4 Then
                FormAutoEntry.tbProcessStatus.Text = "MT4連携情報の形式が正しくありません：" & line
                Continue For
            End If
            ' The symbol is upper-cased before the lookup, so only upper-case entries in
            ' CnvMT4_Symbol can match.
            Dim idx As Integer = Array.IndexOf(CnvMT4_Symbol, items(1).ToUpper())
            Dim direction As String = items(2).ToUpper()
            ' The checks run in this order and the first failure gives the reason. Every line is
            ' checked against the same nowTime.
            Dim skipReason As String = ""
            If idx < 0 Then
                skipReason = "対象外の通貨ペア"
            ElseIf direction <> "HIGH" AndAlso direction <> "LOW" Then
                skipReason = "エントリー方向が不明"
            ElseIf Not isEntryDay(nowTime) Then
                skipReason = "エントリーしない曜日"
            ElseIf Not isEntryHour(nowTime) Then
                skipReason = "稼働時間外（通貨共通）"
            ElseIf Not isSymbolEntryTime(idx, nowTime) Then
                skipReason = "稼働時間外（個別稼働）"
            ElseIf Not isEntryDirection(idx, direction) Then
                skipReason = "エントリーサイン対象外"
            End If
            If skipReason <> "" Then
                ' Each skip overwrites the status box, so only the last skip of a read stays
                ' visible.
                FormAutoEntry.tbProcessStatus.Text = "スキップ（" & skipReason & "）：" & line
                Continue For
            End If
            signals.Add(New EntryInfo With {.SymbolIndex = idx, .Direction = direction, .MT4Info = items(0), .MT4Price = items(3)})
        Next

        '優先度①～⑥の順（同じ優先度はファイルの順）
        Dim priority As List(Of Integer) = FormAutoEntry.CmbEPriorityAry.Select(Function(c) c.SelectedIndex).ToList()
        ' OrderBy is stable. With priority [3,0,5] and signals for symbols 0, 7 and 3 in file
        ' order, the keys are 1, 3 and 0, giving the order 3, 0, 7.
        signals = signals.OrderBy(Function(s) If(priority.Contains(s.SymbolIndex), priority.IndexOf(s.SymbolIndex), priority.Count)).ToList()
        If mt4EntryNum > 0 AndAlso signals.Count > mt4EntryNum Then
            ' The cut comes after sorting, so the highest-priority signals are the ones kept.
            signals.RemoveRange(mt4EntryNum, signals.Count - mt4EntryNum)
        End If
        Return signals
    End Function

    ''' <summary>エントリーする曜日か（土日は共通のチェックボックス）</summary>
    Private Function isEntryDay(ByVal nowTime As Date) As Boolean
        ' DayOfWeek runs from Sunday as 0 to Saturday as 6. Mapping Saturday to 0 makes Saturday
        ' and Sunday share CheckBWeekAry(0), while weekdays 1 to 5 use their own boxes.
        Dim dayIndex As Integer = nowTime.DayOfWeek
        If nowTime.DayOfWeek = DayOfWeek.Saturday Then
            dayIndex = 0
        End If
        Return FormAutoEntry.CheckBWeekAry(dayIndex).Checked
    End Function

    ''' <summary>稼働時間（通貨共通）の5分枠がチェックされているか</summary>
    Private Function isEntryHour(ByVal nowTime As Date) As Boolean
        ' The row is the hour and the column is 2 plus the five-minute slot. For example, 14:37
        ' reads row 14, column 9.
        Return CBool(FormAutoEntry.dgvOperatingHours.Rows(nowTime.Hour).Cells(2 + nowTime.Minute \ 5).Value)
    End Function

    ''' <summary>稼働時間（個別稼働）内か（T1～T2、T3～T4、T5～T6。未設定の場合は制限なし）</summary>
    Private Function isSymbolEntryTime(ByVal idx As Integer, ByVal nowTime As Date) As Boolean
        Dim hhmm As String = nowTime.ToString("HH:mm")
        Dim hasWindow As Boolean = False
        For pair As Integer = 1 To 5 Step 2
            ' The tab must contain text boxes named tbTimeSymbol_, then the symbol, then _T1
            ' through _T6. The lookup is by that built name.
            Dim tStart As String = FormAutoEntry.tabPageHourSetting_Unit.Controls("tbTimeSymbol_" & CnvMT4_Symbol(idx) & "_T" & pair).Text
            Dim tEnd As String = FormAutoEntry.tabPageHourSetting_Unit.Controls("tbTimeSymbol_" & CnvMT4_Symbol(idx) & "_T" & (pair + 1)).Text
            ' A pair with either box empty is ignored.
            If tStart <> "" AndAlso tEnd <> "" Then
                hasWindow = True
                ' The comparison is ordinal on text, with the start inclusive and the end
                ' exclusive. A window of 09:00 to 12:00 accepts 11:59 but not 12:00. This orders
                ' correctly only when the boxes hold two-digit HH:mm.
                If String.CompareOrdinal(tStart, hhmm) <= 0 AndAlso String.CompareOrdinal(hhmm, tEnd) < 0 Then
                    Return True
                End If
            End If
        Next
        ' Returns True when no pair is fully filled, meaning no limit. Returns False when windows
        ' exist but none matched.
        Return Not hasWindow
    End Function

    ''' <summary>エントリーサインの方向か</summary>
    Private Function isEntryDirection(ByVal idx As Integer, ByVal direction As String) As Boolean
        ' Any index other than the three kinds, such as the "－" row, rejects the signal.
        Select Case FormAutoEntry.CmbEDirAry(idx).SelectedIndex
            Case EntrySignKind_ALL
                Return True
            Case EntrySignKind_HIGH
                Return direction = "HIGH"
            Case EntrySignKind_LOW
                Return direction = "LOW"
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>次足マーチンとサインのエントリー（判定待ちの最大エントリー数まで）</summary>
    Private Sub entryAll(ByVal signals As List(Of EntryInfo))
        'サインに次のサインで入るマーチン／パーレーの予約を割り当てる
        For Each signal As EntryInfo In signals
            ' Takes the first reservation in list order that is either NEXTSIGN_ALL or
            ' NEXTSIGN_ONE for this symbol. Removing it means each reservation attaches to at most
            ' one signal.
            Dim reserved As EntryInfo = nextEntryList.FirstOrDefault(
                Function(n) n.Timing = MARTIN_KIND_NEXTSIGN_ALL OrElse (n.Timing = MARTIN_KIND_NEXTSIGN_ONE AndAlso n.SymbolIndex = signal.SymbolIndex))
            If reserved IsNot Nothing Then
                ' The signal keeps its own direction and inherits only the counts and PrevNo.
                signal.MartinCount = reserved.MartinCount
                signal.ParlayCount = reserved.ParlayCount
                signal.PrevNo = reserved.PrevNo
                nextEntryList.Remove(reserved)
            End If
        Next

        '次足マーチンはサインを待たずにエントリーする
        Dim nextBars As List(Of EntryInfo) = nextEntryList.Where(Function(n) n.Timing = MARTIN_KIND_NEXT).ToList()
        ' When isMartinPriority is on, next-bar reservations come before signals and take the free
        ' slots first.
        Dim entries As List(Of EntryInfo) = If(isMartinPriority, nextBars.Concat(signals), signals.Concat(nextBars)).ToList()
        For Each entry As EntryInfo In entries
            ' The count is checked on every pass and entryOne adds each confirmed trade, so the
            ' cap holds within this loop.
            If judgeWaitList.Count >= judgeMaxEntry Then
                ' Skipped next-bar reservations stay in nextEntryList and are tried again on the
                ' next call. Skipped signals are dropped.
                If Not nextBars.Contains(entry) Then
                    FormAutoEntry.tbProcessStatus.Text = "スキップ（判定待ちの最大エントリー数）：" & CnvMT4_Symbol(entry.SymbolIndex) & " " & entry.Direction
                End If
                Continue For
            End If
            ' The reservation is used up before ordering, even if the order is then rejected or
            ' times out. For a signal, nothing is in the list to remove.
            nextEntryList.Remove(entry)
            entryOne(entry)
        Next
    End Sub

    ''' <summary>1件のエントリー（取引履歴一覧に1行追加する）</summary>
    Private Sub entryOne(ByVal entry As EntryInfo)
        Dim idx As Integer = entry.SymbolIndex
        Dim timeIndex As Integer = FormAutoEntry.CmbETimeAry(idx).SelectedIndex
        Dim isSpread As Boolean = FormAutoEntry.CmbSpreadAry(idx).SelectedIndex = 1
        ' Time indexes up to EntryTime_05MT are Turbo products. Spread combo index 1 adds the
        ' spread suffix to the product text.
        Dim kind As String = If(timeIndex <= EntryTime_05MT, "Turbo", "HighLow") & If(isSpread, "スプレッド", "")
        ' The -Turbo suffix is stripped before the text picks the duration and finds the round
        ' row, so "15秒-Turbo" becomes "15秒".
        Dim duration As String = RowEntryTimeDataArray(timeIndex, 1).Replace("-Turbo", "")
        Dim money As Long = entryMoney
        If entry.MartinCount > 0 Then
            ' The stake grows with step count times magnification. For example, 1,000 at martin
            ' step 2 with 2.0 gives 4,000, and step 1 gives 2,000.
            money = CLng(Math.Round(entryMoney * entry.MartinCount * martinMagnification))
        ElseIf entry.ParlayCount > 0 Then
            money = CLng(Math.Round(entryMoney * entry.ParlayCount * parlayMagnification))
        End If

        Dim grid As DataGridView = FormAutoEntry.dgvAutoEntryInfo
        Dim lastNo As Integer = 0
        ' The next No is the highest numeric No plus 1, in four digits. A highest No of 0012 gives
        ' 0013, and an empty grid gives 0001. Non-numeric Nos are ignored.
        For Each r As DataGridViewRow In grid.Rows
            Dim no As Integer
            If Integer.TryParse(CStr(r.Cells(TransView_No).Value), no) AndAlso no > lastNo Then lastNo = no
        Next
        ' The row is added before ordering, so timed-out and rejected entries still appear in the
        ' list.
        Dim row As DataGridViewRow = grid.Rows(grid.Rows.Add())
        row.Cells(TransView_No).Value = (lastNo + 1).ToString("0000")
        row.Cells(TransView_MT4Info).Value = entry.MT4Info
        row.Cells(TransView_Symbol).Value = FormAutoEntry.LabelSymbolAry(idx).Text
        row.Cells(TransView_EntryTime).Value = RowEntryTimeDataArray(timeIndex, 1)
        row.Cells(TransView_Spread).Value = RowSpreadDataArray(If(isSpread, 1, 0), 1)
        row.Cells(TransView_EntryDir).Value = entry.Direction
        row.Cells(TransView_MT4Price).Value = entry.MT4Price
        row.Cells(TransView_EntryMoney).Value = "\" & kanmaFormat(money.ToString())
        row.Cells(TransView_StartTime).Value = Date.Now.ToString("HH:mm:ss")
        row.Cells(TransView_MPPrevNo).Value = entry.PrevNo
        row.Cells(TransView_MartinCount).Value = entry.MartinCount.ToString()
        row.Cells(TransView_ParlayCount).Value = entry.ParlayCount.ToString()
        entry.Row = row
        FormAutoEntry.tbProcessStatus.Text = "エントリー：" & CnvMT4_Symbol(idx) & " " & entry.Direction & " " & RowEntryTimeDataArray(timeIndex, 1)
        ' Refresh repaints the status box at once, because the order steps that follow run on the
        ' timer's thread before the form repaints.
        FormAutoEntry.tbProcessStatus.Refresh()

        '5分・15分は残り1分未満の場合、次の枠にシフトする（しない場合は時間切れ）
        Dim round As String = "current"
        If timeIndex = EntryTime_05M OrElse timeIndex = EntryTime_15M Then
            ' Seconds left are read from the round row whose data-duration equals the stripped
            ' duration. The text must be an integer.
            Dim leftSec As Integer = CInt(driver.FindElement(By.CssSelector("#rounds tr[data-duration='" & duration & "'] .left")).Text)
            If leftSec < 60 Then
                If Not isTimeoutShift Then
                    row.Cells(TransView_TransInfo).Value = TRANS_INFO_TIMEOUT
                    ' The row is left without a trade number, is never judged and does not count
                    ' toward a restart.
                    Return
                End If
                round = "next"
            End If
        End If

        Dim result As IWebElement = Nothing
        ' Running 0 To retryCount gives retryCount + 1 attempts, so a retryCount of 2 means three
        ' orders at most.
        For tryCount As Integer = 0 To retryCount
            result = placeOrder(kind, duration, round, FormAutoEntry.LabelSymbolAry(idx).Text, money, entry.Direction)
            If result IsNot Nothing Then Exit For
        Next
        If result Is Nothing Then
            row.Cells(TransView_TransInfo).Value = TRANS_INFO_REJECT
            Return
        End If

        Dim hlStart As String = result.FindElement(By.Id("startTime")).Text
        Dim hlEnd As String = result.FindElement(By.Id("endTime")).Text
        ' The span comes from the site's own times. When the trade crosses midnight it turns
        ' negative: 23:59:30 to 00:00:30 gives −23:59:00, and adding a day gives one minute.
        Dim span As TimeSpan = TimeSpan.Parse(hlEnd) - TimeSpan.Parse(hlStart)
        If span < TimeSpan.Zero Then span = span.Add(TimeSpan.FromDays(1))
        entry.EndTime = Date.Now.Add(span)
        row.Cells(TransView_PurchasePrice).Value = result.FindElement(By.Id("purchasePrice")).Text
        row.Cells(TransView_EndTime).Value = entry.EndTime.ToString("HH:mm:ss")
        ' readTransResult later uses this trade number to find the trade in the history.
        row.Cells(TransView_TransNo).Value = result.FindElement(By.Id("tradeNo")).Text
        row.Cells(TransView_TransInfo).Value = TRANS_INFO_WAIT
        row.Cells(TransView_HLStartTime).Value = hlStart
        row.Cells(TransView_HLEndTime).Value = hlEnd
        ' Only confirmed trades enter the waiting list and count toward the restart threshold.
        judgeWaitList.Add(entry)
        entryCountSinceStart += 1
    End Sub

    ''' <summary>取引画面で注文し、約定の確認を待つ</summary>
    ''' <returns>約定した場合は確認の表示、拒否・確認なしの場合は Nothing</returns>
    Private Function placeOrder(ByVal kind As String, ByVal duration As String, ByVal round As String, ByVal asset As String, ByVal money As Long, ByVal direction As String) As IWebElement
        Try
            ' SelectByText needs the exact option text. A missing option raises
            ' NoSuchElementException, which yields Nothing below.
            Dim selectKind As New SelectElement(driver.FindElement(By.Id("tradeKind")))
            selectKind.SelectByText(kind)
            Dim selectDuration As New SelectElement(driver.FindElement(By.Id("duration")))
            selectDuration.SelectByText(duration)
            Dim selectRound As New SelectElement(driver.FindElement(By.Id("round")))
            selectRound.SelectByValue(round)
            Dim selectAsset As New SelectElement(driver.FindElement(By.Id("asset")))
            selectAsset.SelectByText(asset)
            Dim amount As IWebElement = driver.FindElement(By.Id("amount"))
            amount.Clear()
            amount.SendKeys(money.ToString())

            ' The body is captured before clicking, so its replacement by a new page can be
            ' detected.
            Dim oldPage As IWebElement = driver.FindElement(By.TagName("body"))
            driver.FindElement(By.Id(If(direction = "HIGH", "highBtn", "lowBtn"))).Click()
            Dim wait As New WebDriverWait(driver, TimeSpan.FromMilliseconds(Math.Max(retryTime, 1)))
            ' Until returns only once the lambda gives something other than Nothing. That happens
            ' after the old body has gone stale and orderResult exists.
            Dim result As IWebElement = wait.Until(Function(d) If(isStale(oldPage), d.FindElements(By.Id("orderResult")).FirstOrDefault(), Nothing))
            ' The class attribute must be exactly "ok". A class list that has other names too
            ' counts as a rejection.
            Return If(result.GetAttribute("class") = "ok", result, Nothing)
        Catch ex As WebDriverTimeoutException
            ' A timeout returns Nothing, which entryOne counts as one failed attempt.
            Return Nothing
        Catch ex As NoSuchElementException
            ' 注文画面が無い（セッション切れ等）場合は約定していない。次の回で再起動する
            Return Nothing
        End Try
    End Function

    ''' <summary>画面が切り替わり、要素が古くなったか</summary>
    Private Function isStale(ByVal element As IWebElement) As Boolean
        Try
            ' When Enabled can be read, the AndAlso False makes the result False. True comes only
            ' when reading the element throws.
            Return element.Enabled AndAlso False
        Catch ex As WebDriverException
            ' 切替え中は StaleElementReference 以外のエラー（要素が文書にない）になる場合がある
            Return True
        End Try
    End Function

#End Region

#Region "LINE通知"

    ''' <summary>LINE Notify にメッセージを送る（失敗は処理状況に表示し、処理は続ける）</summary>
    Private Sub sendLineNotify(ByVal message As String)
        ' Only WebException is caught, so other failures still propagate.
        Try
            Using client As New WebClient
                client.Headers.Add("Authorization", "Bearer " & lineNotifyToken)
                ' The message is prefixed with a line feed so that its text starts on its own
                ' line.
                client.UploadValues(My.Settings.LineNotifyUrl, New Specialized.NameValueCollection From {{"message", vbLf & message}})
            End Using
        Catch ex As WebException
            FormAutoEntry.tbProcessStatus.Text = "LINE通知に失敗しました：" & ex.Message
        End Try
    End Sub

    ''' <summary>取引履歴一覧の行の指定列を「見出し：値」で並べる</summary>
    Private Function rowText(ByVal row As DataGridViewRow, ParamArray columns() As Integer) As String
        ' Each column becomes a "header：value" line, and the lines are joined with LF.
        Return String.Join(vbLf, columns.Select(Function(c) FormAutoEntry.dgvAutoEntryInfo.Columns(c).HeaderText.Trim() & "：" & CStr(row.Cells(c).Value)))
    End Function

    Private Function winRateAndBalance() As String
        ' The balance shown is the value from the last readBalance call, not a fresh read.
        Return "勝率：" & winRate() & "%" & vbLf & "口座残金：\" & accountBalance.ToString("N0")
    End Function

#End Region

#Region "共通処理"

    Private Function isTradePage() As Boolean
        ' FindElements returns an empty list rather than throwing, so this can test for absence.
        Return driver.FindElements(By.Id("tradePanel")).Count > 0
    End Function

    Private Function readBalance() As Long
        ' FindElement throws when there is no balance element. HighLowMonitorExe turns that into
        ' its error message.
        Return toLong(driver.FindElement(By.Id("balance")).Text)
    End Function

    ''' <summary>カンマ・円記号付きの金額を数値にする（空白は0）</summary>
    Private Function toLong(ByVal str As String) As Long
        ' For example, \1,234 becomes 1234. Nothing or blank text gives 0. Any other non-numeric
        ' text makes CLng throw.
        Dim numStr As String = If(str, "").Replace(",", "").Replace("\", "").Trim()
        Return If(numStr = "", 0, CLng(numStr))
    End Function

    Private Function toDouble(ByVal str As String) As Double
        ' Unlike toLong, the yen sign is not removed here.
        Dim numStr As String = If(str, "").Replace(",", "").Trim()
        Return If(numStr = "", 0, CDbl(numStr))
    End Function

#End Region

End Class
