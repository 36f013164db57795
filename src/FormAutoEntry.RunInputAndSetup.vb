' Wires the auto-entry form's controls to a start/stop cycle, input filtering, and setup of the
' parameter screens. The start button runs checkParam, then HighLowOpe_Init, then
' reStartAutoEntry, which creates the driver, logs in and returns HighLowMonitorPre's message;
' HighLowEntryTimer starts only after all of these succeed. IsHighLowStart is the shared running
' flag: it toggles the start button and blocks tab changes. setEnabledTransInfo disables the exit
' button during a run, and the closing handler reads that state to refuse closing. The init
' routines fill parallel control arrays, and createCmbEntryInfoAll then binds each combo box to a
' two-column DataTable.
Imports System.Xml.XPath

Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

#Region "HighLow操作 ボタン処理"
    ''' <summary>起動ボタン 処理</summary>
    ''' <remarks>AutoEntry;HighLow操作</remarks>
    Private Sub btnToolStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToolStart.Click

        ' The same button both starts and stops, so a click while a run is active only tears it
        ' down.
        If IsHighLowStart Then
            endAutoEntry()
            Return
        End If

        'パラメーター値をチェック
        setEnabledTransInfo(False)
        ' Buttons are disabled before the pre-check, and every early return below re-enables them,
        ' so no failure path leaves the form locked.
        tbProcessStatus.Text = "自動エントリーツール起動（事前チェック）"
        tbProcessStatus.Refresh()
        If checkParam() = False Then
            tbProcessStatus.Text = ""
            tbProcessStatus.Refresh()
            setEnabledTransInfo(True)
            Return
        End If

        ' A fresh HighLowOpe is built on every start because endAutoEntry releases the previous
        ' one and sets it to Nothing.
        HighLowOpe = New ChromeHighLowOpe
        Dim errMsg As String = HighLowOpe.HighLowOpe_Init
        ' HighLowOpe_Init reports failure as a non-empty message; an empty string means success.
        If errMsg <> "" Then
            MessageBox.Show(errMsg, "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tbProcessStatus.Text = ""
            tbProcessStatus.Refresh()
            setEnabledTransInfo(True)
            Return
        End If

        btnToolStart.Text = "停止"
        btnToolStart.BackColor = Color.Red
        pLoginMode.Enabled = False
        tabPageAutoEntryExe.Refresh()
        ' The running flag is set before reStartAutoEntry so that a failure there can go through
        ' endAutoEntry, which needs the flag and the stop-button state in place to reset the UI.
        IsHighLowStart = True

        errMsg = reStartAutoEntry()
        If errMsg <> "" Then
            MessageBox.Show(errMsg, "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            endAutoEntry()
            Return
        End If
        ' The timer starts only once login and monitor preparation have returned no error.
        HighLowEntryTimer.Start()

    End Sub

    ''' <summary>閉じるボタン 処理</summary>
    ''' <remarks></remarks>
    Private Sub btnAutoEntryExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoEntryExit.Click

        ' Close raises FormClosing, which may cancel the close and also saves data files.
        Me.Close()
    End Sub

    ''' <summary>画面を閉じる場合の処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>パラメーターデータと取引結果をファイルに出力</remarks>
    Private Sub FormAutoEntry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The exit button is disabled only while a run is active (see setEnabledTransInfo), so its
        ' Enabled state is used here as the "running" test.
        If btnAutoEntryExit.Enabled = False Then
            MessageBox.Show("自動エントリーツール実行中のため終了できません。", "AutoEntry Exclamation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If

        'パラメーターデータをiniファイルに出力 
        '※ツールリセット時は出力しない
        If IsParamReset = False Then
            ' A failed save only shows a message; it does not cancel the close.
            If writeAutoEntryToolData(getWriteParamData, ConfigFileName) = False Then
                MessageBox.Show("パラメーター設定ファイルの保存に失敗しました。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

        '取引結果をiniファイルに出力
        If writeAutoEntryToolData(exportTransInfoData, TransInfoFileName) = False Then
            ' Trade results are written on every close, even when a parameter reset skipped the
            ' parameter save above.
            MessageBox.Show("取引結果一覧の保存に失敗しました。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

#End Region

#Region "TabControl1 描画/処理 "

    ''' <summary>
    ''' Paints each tab header by hand: the selected tab is black with white text, and the others
    ''' are the system control colour with navy text.
    ''' </summary>
    Private Sub tabControlAutoEntry_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles tabControlAutoEntry.DrawItem

        Dim backBrush As Brush
        Dim foreBrush As Brush

        If tabControlAutoEntry.SelectedIndex = e.Index Then
            backBrush = New SolidBrush(Color.Black)
            foreBrush = New SolidBrush(Color.White)
        Else
            backBrush = New SolidBrush(SystemColors.Control)
            foreBrush = New SolidBrush(Color.Navy)
        End If

        ' The whole tab rectangle is filled first, so the text is drawn over a clean background.
        e.Graphics.FillRectangle(backBrush, e.Bounds)
        Dim sf As StringFormat = New StringFormat()
        ' The text rectangle is moved 6 pixels down and keeps its full height, so the centred text
        ' sits lower in the tab.
        Dim rectan As RectangleF = New RectangleF(e.Bounds.X, e.Bounds.Y + 6, e.Bounds.Width, e.Bounds.Height)
        sf.Alignment = StringAlignment.Center
        e.Graphics.DrawString(tabControlAutoEntry.TabPages.Item(e.Index).Text, tabControlAutoEntry.Font, foreBrush, rectan, sf)
        ' The StringFormat and both brushes are created on every paint, so they are disposed here
        ' to avoid leaking GDI objects on each redraw.
        sf.Dispose()
        backBrush.Dispose()
        foreBrush.Dispose()
    End Sub

    ''' <summary>タブ切替時のボタン有効・無効制御</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>AutoEntry起動中はタブを切り替えない</remarks>
    Private Sub tabControlAutoEntry_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabControlAutoEntry.Selecting

        ' While a run is active the user cannot switch tabs.
        If IsHighLowStart Then
            e.Cancel = True
            Return
        End If

        Dim isEnabled As Boolean = False
        ' Tab index 4 is the only one where the trade-result buttons are enabled; on that same tab
        ' the parameter buttons are disabled, and on every other tab it is the reverse.
        If e.TabPageIndex = 4 Then
            isEnabled = True
        End If
        btnTransInfoSave.Enabled = isEnabled
        btnTransInfoRead.Enabled = isEnabled
        btnTransInfoClear.Enabled = isEnabled

        isEnabled = True
        If e.TabPageIndex = 4 Then
            isEnabled = False
        End If
        btnParamSave.Enabled = isEnabled
        btnParamRead.Enabled = isEnabled
        btnParamReset.Enabled = isEnabled

    End Sub

#End Region

#Region "tabPagePramSetting（パラメーター設定） 処理"

    ''' <summary>エンターキーで次の項目へ誘導</summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Turns Enter into Tab navigation when neither Alt nor Control is held; Shift+Enter moves
        ' focus backward, the same way Shift+Tab does.
        If (keyData And Windows.Forms.Keys.KeyCode) = Windows.Forms.Keys.Enter Then
            If (keyData And (Windows.Forms.Keys.Alt Or Windows.Forms.Keys.Control)) = Windows.Forms.Keys.None Then
                ' ProcessTabKey takes a forward flag, so it is True unless Shift is present in
                ' keyData.
                ProcessTabKey((keyData And Windows.Forms.Keys.Shift) <> Windows.Forms.Keys.Shift)
                Return True
            End If
        End If

        ' All other keys keep their normal dialog handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>LineNotify通知内容にAutoEntry停止が選択された場合LineTokenの入力を停止</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbLineNotifyContent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLineNotifyContent.SelectedIndexChanged

        ' The token box is only editable when some notification content is chosen; selecting the
        ' NONE entry disables it.
        If cmbLineNotifyContent.SelectedIndex = ENUM_LINENOTIFY.NONE Then
            tbLineNotifyToken.Enabled = False
        Else
            tbLineNotifyToken.Enabled = True
        End If

    End Sub

    ''' <summary>NO列が変更されると曜日、稼働時間列をすべて変更する</summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgvOperatingHours_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOperatingHours.CellValueChanged

        'ヘッダー以外の場合
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Header cells (row index below 0) and column 0, which holds the hour label, are ignored.
        If (e.RowIndex < 0 Or e.ColumnIndex <= 0) = True Then
            Return
        End If

        'チェックボックステスト
        Dim checkFlg As Boolean
        ' A single day cell only recolours itself: unchecked shows light grey, including when
        ' selected; checked goes back to the default colour.
        If e.ColumnIndex <> OpeHoursTAllColumNo Then
            checkFlg = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value

            If checkFlg = False Then
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGray
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = Color.LightGray

            Else
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.Empty
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = Color.Empty

            End If
        Else
            ' Ticking the "all" column copies its value into every column from
            ' OpeHoursTStartColumNo to OpeHoursTEndColumNo. Each of those assignments raises this
            ' event again, and that pass recolours each cell.
            Dim checkflg2 As Boolean = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            For i As Integer = OpeHoursTStartColumNo To OpeHoursTEndColumNo
                dgv.Rows(e.RowIndex).Cells(i).Value = checkflg2
            Next
        End If

    End Sub

    ''' <summary>
    ''' チェックボックスのクリック状態が変わった時にイベントが発生するようにする
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータを格納しているオブジェクト</param>
    Private Sub dgvOperatingHours_CurrentCellDirtyStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvOperatingHours.CurrentCellDirtyStateChanged

        ' Without committing here, a checkbox click would only reach CellValueChanged once the
        ' cell loses focus.
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        ' Committing as soon as the cell is dirty makes CellValueChanged fire on each click.
        If dgv.IsCurrentCellDirty Then
            dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

    End Sub

    ''' <summary>数値テキストBoxに英数記号を入力させないよう設定</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tbNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbJudgeMaxEntry.KeyPress, tbMT4EntryNum.KeyPress, tbAutoEntryRestart.KeyPress, tbParlayCount.KeyPress, tbMartinCount.KeyPress, tbGetHistoryTime.KeyPress, tbRetryTime.KeyPress, tbRetryCount.KeyPress, tbEntryStopMaxMoney.KeyPress, tbEntryStopMinMoney.KeyPress, tbEntryMoney.KeyPress

        '制御文字はそのまま入力させる
        '（バックスペースキーなどが使えなくなるため）
        If Char.IsControl(e.KeyChar) Then
            ' Control characters such as Backspace must pass through, or the box could not be
            ' edited.
            e.Handled = False
            Return
        End If

        '数字はそのまま入力させる
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        'キーが押された時のイベントハンドラでキー入力を処理しない
        e.Handled = True

    End Sub

    ''' <summary>文字変換</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>数字時は値の範囲を超えた場合元に戻す</remarks>
    Private Sub tbNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbJudgeMaxEntry.Leave, tbMT4EntryNum.Leave, tbAutoEntryRestart.Leave, tbParlayCount.Leave, tbMartinCount.Leave, tbGetHistoryTime.Leave, tbRetryTime.Leave, tbRetryCount.Leave, tbEntryStopMaxMoney.Leave, tbEntryStopMinMoney.Leave, tbEntryMoney.Leave

        ' On leaving a box its text is reformatted first, and the range rules below then parse
        ' that formatted text.
        Dim myTb As TextBox = CType(sender, TextBox)
        Dim myValue As Integer

        'カンマをいれる
        myTb.Text = kanmaFormat(myTb.Text)

        '再エントリーまでの時間
        If myTb Is tbAutoEntryRestart Then
            ' AllowThousands is needed because the text may now contain separators; for example
            ' "1,000" parses to 1000.
            myValue = Integer.Parse(myTb.Text, System.Globalization.NumberStyles.Integer Or System.Globalization.NumberStyles.AllowThousands)

            ' The restart value is clamped to 20..100: 15 becomes "20", 150 becomes "100", and 50
            ' is left unchanged.
            If myValue < 20 Then
                myTb.Text = "20"

            ElseIf myValue > 100 Then
                myTb.Text = "100"
            End If
        End If

        'エントリー数
        If myTb Is tbJudgeMaxEntry Then
            ' Entry count is clamped to 1..30: 0 becomes "1" and 45 becomes "30".
            myValue = Integer.Parse(myTb.Text, System.Globalization.NumberStyles.Integer Or System.Globalization.NumberStyles.AllowThousands)

            If myValue = 0 Then
                myTb.Text = "1"

            ElseIf myValue > 30 Then
                myTb.Text = "30"
            End If
        End If

        'マーチン数が0の時、マーチン関連設定を非表示
        If myTb Is tbMartinCount Then
            myValue = Integer.Parse(myTb.Text, System.Globalization.NumberStyles.Integer Or System.Globalization.NumberStyles.AllowThousands)

            ' A martin count of 0 disables the martin multiplier, timing and priority controls;
            ' any other value enables them again.
            If myValue = 0 Then
                tbMartinMagnification.Enabled = False
                cmbMartinTiming.Enabled = False
                pMartinPriority.Enabled = False

            Else
                tbMartinMagnification.Enabled = True
                cmbMartinTiming.Enabled = True
                pMartinPriority.Enabled = True
            End If
        End If

        'パーレイ数が0の時、パーレイ関連設定を非表示
        If myTb Is tbParlayCount Then
            myValue = Integer.Parse(myTb.Text, System.Globalization.NumberStyles.Integer Or System.Globalization.NumberStyles.AllowThousands)

            ' A parlay count of 0 disables the parlay multiplier and timing controls in the same
            ' way.
            If myValue = 0 Then
                tbParlayMagnification.Enabled = False
                cmbParlayTiming.Enabled = False

            Else
                tbParlayMagnification.Enabled = True
                cmbParlayTiming.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>少数入力制御</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>数値と少数指数のみ入力可能</remarks>
    Private Sub tbDecimal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbParlayMagnification.KeyPress, tbMartinMagnification.KeyPress

        ' Allows digits, control keys and at most one decimal point in a multiplier box.
        Dim myTb As TextBox = CType(sender, TextBox)

        '制御文字はそのまま入力させる
        '（バックスペースキーなどが使えなくなるため）
        If Char.IsControl(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        '数字はそのまま入力させる
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        '"."は入力可能かどうかをチェックする
        If e.KeyChar = "." AndAlso myTb.Text.IndexOf(".") < 0 Then
            e.Handled = False
            Return
        End If

        'キーが押された時のイベントハンドラでキー入力を処理しない
        e.Handled = True

    End Sub

    ''' <summary>カンマ変換</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>数値と少数指数をカンマ編集</remarks>
    Private Sub tbDecimal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbParlayMagnification.Leave, tbMartinMagnification.Leave

        Dim myTb As TextBox = CType(sender, TextBox)
        ' The multiplier text is passed through kanmaDecimalFormat when focus leaves the box.
        myTb.Text = kanmaDecimalFormat(myTb.Text)

    End Sub

    ''' <summary>数値と区切り文字のみ入力可能</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tbTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Allows digits, control keys and a single ":" so that a time can be typed as HH:MM or as
        ' four digits.
        Dim myTb As TextBox = CType(sender, TextBox)

        '制御文字はそのまま入力させる
        '（バックスペースキーなどが使えなくなるため）
        If Char.IsControl(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        '数字はそのまま入力させる
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        ':は入力可能かどうかをチェックする
        If e.KeyChar = ":" AndAlso myTb.Text.IndexOf(":") < 0 Then
            e.Handled = False
            Return
        End If

        'キーが押された時のイベントハンドラでキー入力を処理しない
        e.Handled = True
    End Sub

    ''' <summary>HH:TTフォーマットに変換</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tbTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim myTb As TextBox = CType(sender, TextBox)

        ' An empty box is left as it is.
        If myTb.Text = "" Then Return

        Dim myTime() As String
        Dim myHH As String
        Dim myTT As String

        myTime = Split(myTb.Text, ":")

        ' With a colon, the two parts are the hour and the minute, so "9:5" gives hour "9" and
        ' minute "5".
        If myTime.Length = 2 Then
            myHH = myTime(0)
            myTT = myTime(1)

        Else
            ' Without a colon only exactly four digits are accepted, split 2+2, so "0930" gives
            ' "09" and "30"; any other length, such as "930", clears the box.
            If Not myTb.Text.Length = 4 Then
                myTb.Text = ""
                Return
            End If

            myHH = myTb.Text.Substring(0, 2)
            myTT = myTb.Text.Substring(2, 2)
        End If

        '念のため保持していた変数を開放
        myTime = Nothing
        ' The hour is capped at OpeHoursEndTimeRowNo and the minute at 59. These comparisons rely
        ' on VB's implicit string-to-number conversion.
        If myHH > OpeHoursEndTimeRowNo Then
            myHH = OpeHoursEndTimeRowNo
        End If

        If myTT > 59 Then
            myTT = 59
        End If

        ' Both parts are left-padded to two digits, so "9:5" becomes "09:05".
        myTb.Text = myHH.PadLeft(2, "0"c) & ":" & myTT.PadLeft(2, "0"c)

    End Sub

#End Region

    ''' <summary>
    ''' ORs one extended window style bit into the base creation parameters and keeps every other
    ''' bit as the base class set it.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim ret As CreateParams = MyBase.CreateParams
            ' The flag is applied at window creation, so it affects the whole form for its
            ' lifetime.
            ret.ExStyle = ret.ExStyle Or &H2000000
            Return ret
        End Get
    End Property

#Region "HighLow操作"

    ''' <summary>AutoEntry終了</summary>
    ''' <remarks></remarks>
    Private Sub endAutoEntry()
        '終了時の処理
        IsHighLowStart = False

        'ハイローの操作タイマーを停止
        HighLowEntryTimer.Stop()

        'HighLow操作クラスの解放
        If HighLowOpe IsNot Nothing Then
            'Chromeドライバーの解放
            tbProcessStatus.Text = "Chrome 接続ドライバー解放..."
            ' Refresh forces the status text to repaint right away, because the driver shutdown
            ' that follows blocks the UI thread.
            tbProcessStatus.Refresh()
            ' The driver is closed before HighLowOpe_End, and the reference is then cleared so the
            ' next start builds a new instance.
            HighLowOpe.CloseDriver()

            HighLowOpe.HighLowOpe_End()
            HighLowOpe = Nothing

        End If

        ' The start button, login mode panel and status text go back to their idle state whether
        ' the run ended normally or failed during start.
        btnToolStart.Text = "起動"
        btnToolStart.BackColor = Color.Green
        pLoginMode.Enabled = True
        tbProcessStatus.Text = ""
        tbProcessStatus.Refresh()

        ' Re-enabling these buttons also re-enables the exit button, which FormClosing treats as
        ' "not running".
        setEnabledTransInfo(True)
        lAccountKind.Text = ""
        lAccountKind.BackColor = Color.MediumBlue

    End Sub

    ''' <summary>起動処理</summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function reStartAutoEntry() As String

        ' Returns an empty string on success, or a message for the caller to show.
        reStartAutoEntry = ""

        'Chromeドライバーの更新
        tbProcessStatus.Text = "Chrome 接続ドライバー準備中..."
        tbProcessStatus.Refresh()
        ' Only a driver creation failure stops the sequence early; the login calls return no
        ' result, so only HighLowMonitorPre's message decides the outcome.
        If HighLowOpe.CreateDriver() = False Then
            reStartAutoEntry = "Chromeドライバーの更新に失敗しました。ハイロー画面の起動を中止致します。"
            Return reStartAutoEntry
        End If

        ' The login mode radio button chooses between the demo login and the real-account login.
        If rbLoginDemo.Checked Then
            tbProcessStatus.Text = "ハイロ―オーストラリア（デモ）接続中..."
            tbProcessStatus.Refresh()
            HighLowOpe.HighLowDemoLogin()
        Else
            tbProcessStatus.Text = "ハイロ―オーストラリア（リアル）接続中..."
            tbProcessStatus.Refresh()
            HighLowOpe.HighLowLogin()
        End If

        'ハイローオーストラリアの起動
        reStartAutoEntry = HighLowOpe.HighLowMonitorPre()

    End Function

    ''' <summary>取引結果一覧項目の有効・無効制御</summary>
    ''' <param name="isEnabled">有効・無効フラグ</param>
    ''' <remarks>起動時は無効、停止時は有効にする</remarks>
    Private Sub setEnabledTransInfo(ByVal isEnabled As Boolean)
        ' btnAutoEntryExit is part of this set, so disabling it here is what makes FormClosing
        ' refuse to close during a run.
        btnAutoEntryExit.Enabled = isEnabled
        btnTransInfoSave.Enabled = isEnabled
        btnTransInfoRead.Enabled = isEnabled
        btnTransInfoClear.Enabled = isEnabled
        btnVerCheck.Enabled = isEnabled
    End Sub

#End Region

#Region "初期化処理"

    ''' <summary>稼働時間一覧の行を生成</summary>
    ''' <remarks></remarks>
    Private Sub createDgvOperatingHours()

        ' Adds one row per hour from OpeHoursStartTimeNo to OpeHoursEndTimeRowNo and ticks every
        ' checkbox column from the "all" column to the end column.
        Dim row As DataGridViewRow = Nothing
        Dim maxRow As Integer
        For i = OpeHoursStartTimeNo To OpeHoursEndTimeRowNo

            maxRow = dgvOperatingHours.Rows.Add()
            row = dgvOperatingHours.Rows(maxRow)

            ' The label comes from the new row's index, not from i, so it reads "0:00", "1:00" and
            ' so on only when the grid starts empty.
            row.Cells(0).Value = maxRow.ToString & ":00"

            'チェックマークをまとめて true にする
            For CheckColumIndex = OpeHoursTAllColumNo To OpeHoursTEndColumNo

                row.Cells(CheckColumIndex).Value = True
            Next
        Next

    End Sub

    ''' <summary>通貨種類ラベル配列に格納</summary>
    ''' <remarks></remarks>
    Private Sub setPrivateLabelAry()

        ' The 32 labels are in a fixed symbol order, and every array built in setPrivateCmbAry
        ' uses the same order, so index i means the same symbol in each.
        LabelSymbolAry = {lSymbol_AUDJPY, lSymbol_AUDUSD, lSymbol_CADJPY _
                          , lSymbol_CHFJPY, lSymbol_EURAUD, lSymbol_EURGBP _
                          , lSymbol_EURJPY, lSymbol_EURUSD, lSymbol_GBPAUD _
                          , lSymbol_GBPJPY, lSymbol_GBPUSD, lSymbol_NZDJPY _
                          , lSymbol_NZDUSD, lSymbol_USDCAD, lSymbol_USDCHF _
                          , lSymbol_USDJPY, lSymbol_AUS200, lSymbol_BTCJPY _
                          , lSymbol_BTCUSD, lSymbol_ETHJPY, lSymbol_ETHUSD _
                          , lSymbol_FRA40, lSymbol_GER30, lSymbol_GOLD _
                          , lSymbol_HKG33, lSymbol_JPN225, lSymbol_NAS100 _
                          , lSymbol_SPX500, lSymbol_UK100, lSymbol_UKOIL _
                          , lSymbol_US30, lSymbol_USOIL}

    End Sub

    ''' <summary>エントリー時刻表示用コンボボックス配列に格納</summary>
    ''' <remarks></remarks>
    Private Sub setPrivateCmbAry()

        ' CmbETimeAry, CmbSpreadAry and CmbEDirAry are parallel arrays, 32 entries each;
        ' createCmbEntryInfoAll indexes all three with one loop variable.
        CmbETimeAry = {cmbETime_AUDJPY, cmbETime_AUDUSD, cmbETime_CADJPY _
                       , cmbETime_CHFJPY, cmbETime_EURAUD, cmbETime_EURGBP _
                       , cmbETime_EURJPY, cmbETime_EURUSD, cmbETime_GBPAUD _
                       , cmbETime_GBPJPY, cmbETime_GBPUSD, cmbETime_NZDJPY _
                       , cmbETime_NZDUSD, cmbETime_USDCAD, cmbETime_USDCHF _
                       , cmbETime_USDJPY, cmbETime_AUS200, cmbETime_BTCJPY _
                       , cmbETime_BTCUSD, cmbETime_ETHJPY, cmbETime_ETHUSD _
                       , cmbETime_FRA40, cmbETime_GER30, cmbETime_GOLD _
                       , cmbETime_HKG33, cmbETime_JPN225, cmbETime_NAS100 _
                       , cmbETime_SPX500, cmbETime_UK100, cmbETime_UKOIL _
                       , cmbETime_US30, cmbETime_USOIL}

        CmbSpreadAry = {cmbSpread_AUDJPY, cmbSpread_AUDUSD, cmbSpread_CADJPY _
                        , cmbSpread_CHFJPY, cmbSpread_EURAUD, cmbSpread_EURGBP _
                        , cmbSpread_EURJPY, cmbSpread_EURUSD, cmbSpread_GBPAUD _
                        , cmbSpread_GBPJPY, cmbSpread_GBPUSD, cmbSpread_NZDJPY _
                        , cmbSpread_NZDUSD, cmbSpread_USDCAD, cmbSpread_USDCHF _
                        , cmbSpread_USDJPY, cmbSpread_AUS200, cmbSpread_BTCJPY _
                        , cmbSpread_BTCUSD, cmbSpread_ETHJPY, cmbSpread_ETHUSD _
                        , cmbSpread_FRA40, cmbSpread_GER30, cmbSpread_GOLD _
                        , cmbSpread_HKG33, cmbSpread_JPN225, cmbSpread_NAS100 _
                        , cmbSpread_SPX500, cmbSpread_UK100, cmbSpread_UKOIL _
                        , cmbSpread_US30, cmbSpread_USOIL}

        CmbEDirAry = {cmbEntryDir_AUDJPY, cmbEntryDir_AUDUSD, cmbEntryDir_CADJPY _
                      , cmbEntryDir_CHFJPY, cmbEntryDir_EURAUD, cmbEntryDir_EURGBP _
                      , cmbEntryDir_EURJPY, cmbEntryDir_EURUSD, cmbEntryDir_GBPAUD _
                      , cmbEntryDir_GBPJPY, cmbEntryDir_GBPUSD, cmbEntryDir_NZDJPY _
                      , cmbEntryDir_NZDUSD, cmbEntryDir_USDCAD, cmbEntryDir_USDCHF _
                      , cmbEntryDir_USDJPY, cmbEntryDir_AUS200, cmbEntryDir_BTCJPY _
                      , cmbEntryDir_BTCUSD, cmbEntryDir_ETHJPY, cmbEntryDir_ETHUSD _
                      , cmbEntryDir_FRA40, cmbEntryDir_GER30, cmbEntryDir_GOLD _
                      , cmbEntryDir_HKG33, cmbEntryDir_JPN225, cmbEntryDir_NAS100 _
                      , cmbEntryDir_SPX500, cmbEntryDir_UK100, cmbEntryDir_UKOIL _
                      , cmbEntryDir_US30, cmbEntryDir_USOIL}

        ' The six priority slots are stored separately from the per-symbol arrays and hold a
        ' different kind of list.
        CmbEPriorityAry = {cmbEntrySymbolPriority_1, cmbEntrySymbolPriority_2 _
                           , cmbEntrySymbolPriority_3, cmbEntrySymbolPriority_4 _
                           , cmbEntrySymbolPriority_5, cmbEntrySymbolPriority_6}

        CmbParamAry = {cmbMartinTiming, cmbParlayTiming _
                       , cmbLineNotifyContent}

    End Sub

    ''' <summary>入力制限テキストボックス配列に格納</summary>
    ''' <remarks></remarks>
    Private Sub setPrivateTextBoxAry()
        ' Collects the free-text and numeric parameter boxes into one array for use elsewhere in
        ' the class.
        TbParamAry = {tbMqlFolder, tbHighlowUserId, tbHighlowPassword _
                      , tbEntryMoney, tbEntryStopMinMoney, tbEntryStopMaxMoney _
                      , tbRetryCount, tbRetryTime, tbGetHistoryTime _
                      , tbMartinCount, tbMartinMagnification, tbParlayCount _
                      , tbParlayMagnification, tbAutoEntryRestart, tbLineNotifyToken _
                      , tbMT4EntryNum, tbJudgeMaxEntry}
    End Sub

    ''' <summary>チェックボックス配列に格納</summary>
    ''' <remarks></remarks>
    Private Sub setPrivateCheckBoxAry()
        ' The weekday checkboxes are stored with the combined Saturday/Sunday box first, then
        ' Monday to Friday.
        CheckBWeekAry = {cbTimeSaturdayAndSunday, cbTimeMonday, cbTimeTuesday _
                         , cbTimeWednesday, cbTimeThursday, cbTimeFriday}
    End Sub

    ''' <summary>ラジオボタン配列に格納</summary>
    ''' <remarks></remarks>
    Private Sub setPrivateRadioBtnAry()
        ' The five ON buttons come first and the five matching OFF buttons follow in the same
        ' order, so entry k pairs with entry k+5.
        RadioBtnParamAry = {rbGetHistory_ON, rbEntryTimeout_ON, rbMartinPriority_ON _
                            , rbChartShow_ON, rblHighlowShow_ON _
                            , rbGetHistory_OFF, rbEntryTimeout_OFF, rbMartinPriority_OFF _
                            , rbChartShow_OFF, rblHighlowShow_OFF}
    End Sub

    ''' <summary>エントリー設定のコンボボックスを生成する</summary>
    ''' <remarks></remarks>
    Private Sub createCmbEntryInfoAll()

        'エントリー関連設定を初期化し、リストアイテムを作成する
        For i = 0 To CmbETimeAry.Count - 1

            ' Needs setPrivateCmbAry to have run first; the spread and direction arrays must be at
            ' least as long as CmbETimeAry.
            createCmbEntryTime(CmbETimeAry(i))
            createCmbSpread(CmbSpreadAry(i))
            createCmbEntryDir(CmbEDirAry(i))
        Next

        For i = 0 To CmbEPriorityAry.Count - 1

            createCmbEPriority(CmbEPriorityAry(i))
        Next

        ' The martin list starts at MARTIN_KIND_NEXT and the parlay list at
        ' PARLEY_KIND_NEXTSIGN_ONE, so each shows only part of the shared timing table.
        createCmbNextTiming(cmbMartinTiming, MARTIN_KIND_NEXT)
        createCmbNextTiming(cmbParlayTiming, PARLEY_KIND_NEXTSIGN_ONE)
        createCmbLineNotify(cmbLineNotifyContent)

    End Sub

    ''' <summary>エントリー時刻コンボボックスの生成</summary>
    ''' <param name="cmbEntryTime"></param>
    ''' <remarks></remarks>
    Private Sub createCmbEntryTime(ByVal cmbEntryTime As ComboBox)

        'データテーブルの生成
        Dim myDt As New DataTable
        ' Each combo box gets its own two-string-column table: the name column is shown and the
        ' value column is returned as SelectedValue.
        myDt.Columns.Add(CMB_COL_NAME, GetType(String))
        myDt.Columns.Add(CMB_COL_VALUE, GetType(String))
        myDt.AcceptChanges()

        Dim myDr As DataRow

        For i = 0 To AutoEntryConst.RowEntryTimeDataArray.GetLength(0) - 1

            myDr = myDt.NewRow()
            ' In the source table, column 0 holds the value and column 1 the display text.
            myDr.Item(CMB_COL_VALUE) = AutoEntryConst.RowEntryTimeDataArray(i, 0)
            myDr.Item(CMB_COL_NAME) = AutoEntryConst.RowEntryTimeDataArray(i, 1)
            myDt.Rows.Add(myDr)
        Next

        cmbEntryTime.DataSource = myDt
        cmbEntryTime.DisplayMember = CMB_COL_NAME
        cmbEntryTime.ValueMember = CMB_COL_VALUE

        ' DEFAULT_ENTRY_TIME is a position in this list, so it must be less than the table's row
        ' count.
        cmbEntryTime.SelectedIndex = DEFAULT_ENTRY_TIME

    End Sub

    ''' <summary>エントリー方向コンボボックスの生成</summary>
    ''' <param name="cmbEntryDir"></param>
    ''' <remarks></remarks>
    Private Sub createCmbEntryDir(ByVal cmbEntryDir As ComboBox)

        'データテーブルの生成
        Dim myDt As New DataTable
        myDt.Columns.Add(CMB_COL_NAME, GetType(String))
        myDt.Columns.Add(CMB_COL_VALUE, GetType(String))
        myDt.AcceptChanges()

        Dim myDr As DataRow

        For i = 0 To RowEntryDirDataArray.GetLength(0) - 1

            myDr = myDt.NewRow()
            myDr.Item(CMB_COL_VALUE) = RowEntryDirDataArray(i, 0)
            myDr.Item(CMB_COL_NAME) = RowEntryDirDataArray(i, 1)
            myDt.Rows.Add(myDr)
        Next

        cmbEntryDir.DataSource = myDt
        cmbEntryDir.DisplayMember = CMB_COL_NAME
        cmbEntryDir.ValueMember = CMB_COL_VALUE

        ' The default direction is likewise a list position, set after binding so it applies to
        ' the new data source.
        cmbEntryDir.SelectedIndex = DEFAULT_ENTRY_DIR

    End Sub

    ''' <summary>エントリー優先順位コンボボックスの生成</summary>
    ''' <param name="cmbEPriority"></param>
    ''' <remarks></remarks>
    Private Sub createCmbEPriority(ByVal cmbEPriority As ComboBox)

        'データテーブルの生成
        Dim myDt As New DataTable
        myDt.Columns.Add(CMB_COL_NAME, GetType(String))
        myDt.Columns.Add(CMB_COL_VALUE, GetType(String))
        myDt.AcceptChanges()

        Dim myDr As DataRow

        For i = 0 To AutoEntryConst.CnvMT4_Symbol.Length - 1

            myDr = myDt.NewRow()
            ' Each symbol's value is its position in CnvMT4_Symbol, stored as text because the
            ' column is a string column.
            myDr.Item(CMB_COL_VALUE) = i
            myDr.Item(CMB_COL_NAME) = AutoEntryConst.CnvMT4_Symbol(i)
            myDt.Rows.Add(myDr)
        Next

        '毎回項目の追加・削除が発生するため最後に追加
        myDr = myDt.NewRow()
        ' The default row's value is one past the last symbol index; for example, with 32 symbols
        ' the symbols use values 0-31 and this row uses 32.
        myDr.Item(CMB_COL_VALUE) = AutoEntryConst.CnvMT4_Symbol.Length
        myDr.Item(CMB_COL_NAME) = DEFAULT_ENTRY_PRIORITY_STR
        myDt.Rows.Add(myDr)

        cmbEPriority.DataSource = myDt
        cmbEPriority.DisplayMember = CMB_COL_NAME
        cmbEPriority.ValueMember = CMB_COL_VALUE

        ' Each priority box starts on this trailing default row instead of on a symbol.
        cmbEPriority.SelectedIndex = AutoEntryConst.CnvMT4_Symbol.Length

    End Sub

    ''' <summary>スプレッドコンボボックスの生成</summary>
    ''' <param name="cmbSpread"></param>
    ''' <remarks></remarks>
    Private Sub createCmbSpread(ByVal cmbSpread As ComboBox)

        'データテーブルの生成
        Dim myDt As New DataTable
        myDt.Columns.Add(CMB_COL_NAME, GetType(String))
        myDt.Columns.Add(CMB_COL_VALUE, GetType(String))
        myDt.AcceptChanges()

        Dim myDr As DataRow

        For i = 0 To AutoEntryConst.RowSpreadDataArray.GetLength(0) - 1

            myDr = myDt.NewRow()
            ' As with the other lists, column 0 of the spread table is the value and column 1 the
            ' label.
            myDr.Item(CMB_COL_VALUE) = AutoEntryConst.RowSpreadDataArray(i, 0)
            myDr.Item(CMB_COL_NAME) = AutoEntryConst.RowSpreadDataArray(i, 1)
            myDt.Rows.Add(myDr)
        Next

        cmbSpread.DataSource = myDt
        cmbSpread.DisplayMember = CMB_COL_NAME
        cmbSpread.ValueMember = CMB_COL_VALUE

        cmbSpread.SelectedIndex = DEFAULT_SPREAD

    End Sub

    ''' <summary>マーチン倍率 / パーレイ倍率コンボボックスの生成</summary>
    ''' <param name="cmbNextTiming"></param>
    ''' <remarks></remarks>
    Private Sub createCmbNextTiming(ByVal cmbNextTiming As ComboBox, ByVal startIndex As Integer)

        'データテーブルの生成
        Dim myDt As New DataTable
        myDt.Columns.Add(CMB_COL_NAME, GetType(String))
        myDt.Columns.Add(CMB_COL_VALUE, GetType(String))
        myDt.AcceptChanges()

        Dim myDr As DataRow

        ' Rows before startIndex are skipped, so the list's item 0 is source row startIndex.
        For i = startIndex To RowNextTimingDataArray.GetLength(0) - 1

            myDr = myDt.NewRow()
            myDr.Item(CMB_COL_VALUE) = RowNextTimingDataArray(i, 0)
            myDr.Item(CMB_COL_NAME) = RowNextTimingDataArray(i, 1)
            myDt.Rows.Add(myDr)
        Next

        cmbNextTiming.DataSource = myDt
        cmbNextTiming.DisplayMember = CMB_COL_NAME
        cmbNextTiming.ValueMember = CMB_COL_VALUE

        ' DEFAULT_NEXTTIMING counts from the trimmed list: with startIndex 2 and a default of 0,
        ' the selection is source row 2.
        cmbNextTiming.SelectedIndex = DEFAULT_NEXTTIMING

    End Sub

#End Region

End Class
