' Sets up the auto-entry form on load and then drives the auto-entry run from a one-second timer.
' Load places the window, enables TLS 1.1/1.2, owner-draws the tabs and builds the control arrays
' and combo boxes. It then reads the parameter file and the transaction history file from the
' current directory and applies any non-empty content. Load only attaches the tick handler and
' sets its interval; it does not start the timer. Each tick calls HighLowOpe.HighLowMonitorExe,
' and its result decides whether the run ends, restarts the driver or simply waits for the next
' tick.
Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    Private Sub FormAutoEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Top = 10                 'フォームの左上のY座標
        ' Puts the window's right edge 10 pixels in from the primary screen's right edge; for
        ' example, a 1920-wide screen and an 800-wide form give 1920 - 800 - 10 = 1110.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) - 10  'フォームの左上のX座標

        Me.Text = "dalneDex （Version 1.00）"

        ' --- TLS 1.1 / 1.2を有効とする ---
        System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or System.Net.SecurityProtocolType.Tls11 Or System.Net.SecurityProtocolType.Tls12


        ' --- フォーム配下のタブコントロールのカスタム設定を行う ---
        '     Property「DrawMode」を「OwnerDrawFixed」で紐づけるイベント「DrawItem」を使って独自色に設定する　
        tabControlAutoEntry.DrawMode = TabDrawMode.OwnerDrawFixed


        '---- パラメーターｴﾘｱ（タイムキー前準備） ----
        '     コントロールの１次元配列を設定
        setPrivateLabelAry()                     'ラベル
        ' The control arrays are filled before any file is read, so setWriteParamData can reach
        ' the controls through them.
        setPrivateCmbAry()                       '銘柄選択用コンボボックス
        setPrivateCheckBoxAry()                  'チェックボックス
        setPrivateRadioBtnAry()                  'ラジオボタン
        setPrivateTextBoxAry()                   'テキストボックス

        '----コンボボックス準備（エントリー情報） ----
        createCmbEntryInfoAll()

        '---- 動作時間帯表 ----
        createDgvOperatingHours()


        ' ************************
        ' *** パラメーターの読込 ***
        ' ************************

        ' フルパス名取得(カレントフォルダー直下に置く)
        ConfigFileName = System.Environment.CurrentDirectory & "\" & "mi_Highlow_AutoentryEXE.ini"

        ' strWork is reused for both files; an empty result skips applying that file and keeps the
        ' current control state without a message.
        Dim strWork As String
        ' *** 初期状態の読込
        strWork = readAutoEntryToolData(ConfigFileName)
        If strWork <> "" Then
            '初期状態を読込の場合--- パラメーター表示反映----
            If setWriteParamData(strWork) = False Then
                MessageBox.Show("パラメーターファイルの内容が正常に反映できませんでした", "AutoEntry Exclamation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If


        ' ************************
        ' *** 取引履歴の読込　　***
        ' ************************

        ' フルパス名をカレントフォルダー直下の「.trl」ファイルにする
        TransInfoFileName = System.Environment.CurrentDirectory & "\" & "mi_Highlow_AutoentryEXE.trl"

        ' *** 初期状態の読込
        strWork = readAutoEntryToolData(TransInfoFileName)
        ' A failed history import shows a warning, but loading still goes on to set up the timer.
        If strWork <> "" Then
            '初期状態を読込の場合--- 取引履歴表示反映----
            If importTransInfoData(strWork) = False Then
                MessageBox.Show("取引履歴一覧の内容が正常に反映できませんでした", "AutoEntry Exclamation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If


        ' ****************************
        ' *** 自動エントリータイマー設定 ***
        ' ****************************
        AddHandler HighLowEntryTimer.Tick, AddressOf highLowEntryTimer_Tick
        ' A 1000 ms interval means one monitor step about once per second once the timer is
        ' started.
        HighLowEntryTimer.Interval = 1000 ' ミリ秒で設定

        ' ****************************
        ' *** タイムキー設定 ***
        ' 　　タイムキーをクリック可能に
        ' ****************************
        setTimeKeyEvent()

    End Sub

    ''' <summary>
    ''' Each tick runs one monitor step, and its return value is compared against the shared end and
    ''' restart constants.
    ''' </summary>
    Private Sub highLowEntryTimer_Tick(sender As Object, e As EventArgs)

        Dim strRet As String = ""


        ' *** 操作オブジェクトがなければ、自動エントリーツールを強制終了する。
        If HighLowOpe Is Nothing Then
            ' Every tick depends on HighLowOpe, so without it the run cannot continue. The timer is
            ' stopped first so that no further tick shows the message again.
            HighLowEntryTimer.Stop()
            MessageBox.Show("致命的な内部不整合エラー：自動エントリーツールを強制終了します", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            endAutoEntry()
            Exit Sub
        End If

        ' **** メインルーチン ****
        ' 「Selenium」を使用して、　Chrome ブラウザの操作を行う
        strRet = HighLowOpe.HighLowMonitorExe()

        ' HighLowMonitorExe returns these same constants. Any other non-empty text is an error.
        If strRet = SUCCESS_END Then
            '*** 戻り値が正常終了なら、自動エントリーを終了する
            endAutoEntry()
            Exit Sub

        ElseIf strRet = RESTART_END Then
            ' *** 　取引終了月曜から金曜（週日）朝、Chromeの取引タブがタイムアウトする。
            ' *** 　戻り値が「定期再起動」なら「Selenium」を終了、再度起動する

            ' *** 表示の遅れを防ぐため
            tabPageAutoEntryExe.Refresh()

            ' The timer is stopped before the driver is closed, so no tick can run against a
            ' driver that is being torn down or restarted.
            HighLowEntryTimer.Stop()

            If HighLowOpe IsNot Nothing Then
                tbProcessStatus.Text = "Chrome 接続ドライバー解放..."
                ' Refresh paints the status text before CloseDriver blocks the UI thread.
                tbProcessStatus.Refresh()
                HighLowOpe.CloseDriver()
            End If

            ' A non-empty return from reStartAutoEntry is treated as an error message for the
            ' user.
            Dim sError As String = reStartAutoEntry()

            ' エラーがあった場合、処理を中止する

            If sError <> "" Then
                MessageBox.Show(sError, "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                endAutoEntry()
                Exit Sub
            End If

            ' The timer resumes only after a restart succeeds; on failure it stays stopped and the
            ' run ends.
            HighLowEntryTimer.Start()

        ElseIf strRet <> "" Then
            ' *** 　戻り値がブランク以外ならエラー終了
            endAutoEntry()
            ' The run is ended before this message appears; an empty result falls through, so the
            ' run simply continues on the next tick.
            MessageBox.Show(strRet, "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub

        End If

    End Sub


End Class
