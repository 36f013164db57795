' Button handlers for the main form load and reset parameter files; save, load and clear the trade
' history grid; and check for and download a newer tool version. The My namespace adds resource
' and settings support. All handlers except the version check first ask for OK/Cancel confirmation
' and stop on anything but OK. The file handlers then show a dialog that opens in ToolData under
' the current directory. File text is read by readAutoEntryToolData and written by
' writeAutoEntryToolData, while setWriteParamData, importTransInfoData and exportTransInfoData
' convert between that text and the form's state. The settings class hands out one shared
' synchronized instance and, under Windows Forms, hooks a save to application shutdown the first
' time that instance is requested.
Imports System.IO
Imports System.Net
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI
Imports OpenQA.Selenium.Remote
Imports System.IO.Compression
Imports System.Globalization

Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

#Region "パラメーター関連"
    ''' <summary>
    ''' Replaces the current parameters with those read from a chosen file; default.cnf only
    ''' pre-fills the dialog and does not have to exist.
    ''' </summary>
    Private Sub btnParamRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnParamRead.Click
        '事前にメッセージボックスで確認
        Dim msgboxDialogRet As DialogResult
        Dim openDialog As OpenFileDialog

        '事前にメッセージボックスで確認
        msgboxDialogRet = MessageBox.Show("保存されたパラメーターを読み込みます。" + vbCrLf + "読み込み（パラメーターの上書き）を行いますか？", _
                        "AutoEntry Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        ' Cancel, or closing the box, gives a result other than OK, so the parameters stay
        ' untouched.
        If Not (msgboxDialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        'ファイル選択ダイアログを開く
        openDialog = New OpenFileDialog()

        'デフォルトファイル名
        openDialog.FileName = "default.cnf"

        '初期表示ディレクトリ
        openDialog.InitialDirectory = Environment.CurrentDirectory & "\ToolData"

        'フィルター
        openDialog.Filter = "cnfファイル(*.cnf)|*.cnf|すべてのファイル(*.*)|*.*"

        'ファイル読み込みダイアログを表示
        'キャンセルの場合は処理を終えます。
        Dim dialogRet As DialogResult = openDialog.ShowDialog()
        If Not (dialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        ' The whole file comes back as one string, and an empty result is the only read failure
        ' this handler checks for.
        Dim buff As String = readAutoEntryToolData(openDialog.FileName)

        ' A read failure and a content failure show different messages, so the user can tell an
        ' unreadable file from text that setWriteParamData would not accept.
        If buff <> "" Then
            ' setWriteParamData reports through its Boolean result whether the text could be
            ' applied to the parameters.
            If Not setWriteParamData(buff) Then
                MessageBox.Show("パラメーターファイルの内容が正常に反映できませんでした", _
                                "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show("パラメーターファイルを読み込みました。", _
                "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)
            End If
        Else
            MessageBox.Show("パラメーターファイルの読み込みに失敗しました。", _
                            "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Resets the parameters by removing the saved config file and quitting, so the next start
    ''' finds no config file.
    ''' </summary>
    Private Sub btnParamReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnParamReset.Click
        '事前にメッセージボックスで確認
        Dim msgboxDialogRet As DialogResult

        '事前にメッセージボックスで確認
        msgboxDialogRet = MessageBox.Show("パラメーターをリセット（初期状態に戻る）します。" + vbCrLf + "パラメーターのリセットを行いますか？", _
                        "AutoEntry Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        If Not (msgboxDialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        'コンフィグファイルが存在する時のみ
        If System.IO.File.Exists(ConfigFileName) Then
            ' The Exists check keeps DeleteFile from throwing when no config file has been saved
            ' yet.
            My.Computer.FileSystem.DeleteFile(ConfigFileName)
        End If

        ' The flag is set before Application.Exit, so any code that runs while the forms close
        ' during exit already sees it.
        IsParamReset = True
        ' Application.Exit closes the forms and ends the message loops rather than stopping at
        ' once.
        Application.Exit()
    End Sub
#End Region 'パラメーター関連

#Region "取引履歴関連"
    ''' <summary>
    ''' Writes the whole history grid to a file the user chooses, as CSV text produced by
    ''' exportTransInfoData.
    ''' </summary>
    Private Sub btnTransInfoSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransInfoSave.Click
        '事前にメッセージボックスで確認
        Dim msgboxDialogRet As DialogResult

        '事前にメッセージボックスで確認
        msgboxDialogRet = MessageBox.Show("現在の取引履歴をファイル（CSV形式）へ保存することができます。" + vbCrLf + "取引履歴の保存を行いますか？", _
                        "AutoEntry Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        If Not (msgboxDialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        ' The default name is a fixed prefix followed by today's date as eight digits in yyyyMMdd
        ' order.
        Dim saveDialog As SaveFileDialog = New SaveFileDialog()

        'デフォルトファイル名
        saveDialog.FileName = "mi_autoentry_exe_" & System.DateTime.Now.ToString("yyyyMMdd")

        '初期表示ディレクトリ
        saveDialog.InitialDirectory = Environment.CurrentDirectory & "\ToolData"

        'フィルター
        saveDialog.Filter = "csvファイル(*.csv)|*.csv|すべてのファイル(*.*)|*.*"

        'ファイル選択ダイアログを表示する
        'キャンセルの場合は処理を終えます。
        Dim dialogRet As DialogResult = saveDialog.ShowDialog()
        If Not (dialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        ' exportTransInfoData builds the text before writeAutoEntryToolData runs, and a False
        ' result from the writer is the only failure reported.
        If Not Me.writeAutoEntryToolData(exportTransInfoData(), saveDialog.FileName) Then
            MessageBox.Show("取引履歴ファイルの保存に失敗しました。", _
                            "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("取引履歴ファイルを保存しました。", _
                            "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)

        End If
    End Sub

    ''' <summary>
    ''' Loaded rows are appended after the last existing history row; nothing already in the grid is
    ''' replaced.
    ''' </summary>
    Private Sub btnTransInfoRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTransInfoRead.Click
        '事前にメッセージボックスで確認
        Dim msgboxDialogRet As DialogResult
        Dim openDialog As OpenFileDialog

        '事前にメッセージボックスで確認
        msgboxDialogRet = MessageBox.Show("保存された取引履歴を読み込みます。読み込んだ取引履歴は、現在の取引履歴の最終行から追加されます。" + vbCrLf + "読み込み（取引履歴の一覧への追加）" + _
                                          "を行いますか？", _
                                          "AutoEntry Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        If Not (msgboxDialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        'ファイル選択ダイアログを開く
        openDialog = New OpenFileDialog()

        'デフォルトファイル名
        openDialog.FileName = "default.csv"

        '初期表示ディレクトリ
        openDialog.InitialDirectory = Environment.CurrentDirectory & "\ToolData"

        'フィルター
        openDialog.Filter = "csvファイル(*.csv)|*.csv|すべてのファイル(*.*)|*.*"

        'ファイル読み込みダイアログを表示
        'キャンセルの場合は処理を終えます。
        Dim dialogRet As DialogResult = openDialog.ShowDialog()
        If Not (dialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        ' This uses the same reader as the parameter load, so an empty string again means the file
        ' could not be read.
        Dim buff As String = readAutoEntryToolData(openDialog.FileName)

        If buff <> "" Then
            ' importTransInfoData returns False when the text could not be added to the grid as
            ' history rows.
            If Not importTransInfoData(buff) Then
                MessageBox.Show("取引履歴ファイルの内容が正常に反映できませんでした", _
                                "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show("取引履歴ファイルを読み込みました。", _
                "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)
            End If
        Else
            MessageBox.Show("取引履歴ファイルの読み込みに失敗しました。", _
                            "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Clears the history grid and resets the four summary labels.
    ''' </summary>
    Private Sub btnTransInfoClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTransInfoClear.Click
        '事前にメッセージボックスで確認
        Dim msgboxDialogRet As DialogResult

        '事前にメッセージボックスで確認
        msgboxDialogRet = MessageBox.Show("取引履歴一覧をクリアーします。必要に応じて、事前に取引履歴の保存をお願い致します。" + vbCrLf + "取引履歴一覧をクリアーしますか？", _
                        "AutoEntry Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        If Not (msgboxDialogRet = DialogResult.OK) Then
            Exit Sub
        End If

        ' Only the grid rows and the label texts change. Each zero string keeps the unit its label
        ' shows.
        Me.dgvAutoEntryInfo.Rows.Clear()
        Me.lWinRateShow.Text = "0%"
        Me.lWinCount.Text = "0 戦"
        Me.lLoseCount.Text = "0 敗"
        Me.lBalanceShow.Text = "0 円"
    End Sub

    ''' <summary>
    ''' Fills the history grid with 10001 rows that all hold the same literal values in columns 0 to
    ''' 15. Each Rows.Add() returns the new row's index, which is used to fetch that row and set its
    ''' cells one by one.
    ''' </summary>
    Private Sub createDgvAutoEntryInfo()
        Dim rowInfo As DataGridViewRow = Nothing
        Dim iRowIndex As Integer
        Dim iRowCount As Integer

        ' The loop runs 0 To 10000 inclusive and adds 10001 rows.
        For iRowCount = 0 To 10000 Step 1
            ' Rows.Add() with no arguments appends an empty row and returns its index, which is
            ' then used to reach the new row.
            iRowIndex = dgvAutoEntryInfo.Rows.Add()

            rowInfo = dgvAutoEntryInfo.Rows(iRowIndex)

            '取引回数の設定
            rowInfo.Cells(0).Value = "0000"

            'エントリー形式の設定
            rowInfo.Cells(1).Value = "mi_supersignal"

            '通貨ペアの設定
            rowInfo.Cells(2).Value = "AUD/JPY"

            'Turboの設定
            rowInfo.Cells(3).Value = "15秒-Turbo"

            'Comboの設定
            rowInfo.Cells(4).Value = "なし"

            'HIGH、LOWの規定
            rowInfo.Cells(5).Value = "HIGH"

            '選択レートの設定
            rowInfo.Cells(6).Value = "0.83769"

            'ペイアウトの設定
            rowInfo.Cells(7).Value = "1.89999"

            '指定金額
            rowInfo.Cells(8).Value = "5.00000"

            '最終残高
            rowInfo.Cells(9).Value = "\" & "200,000"

            'トータル残高
            rowInfo.Cells(10).Value = "\" & "200,000"

            '開始時間
            rowInfo.Cells(11).Value = "22:00:09"

            '終了時間
            rowInfo.Cells(12).Value = "22:00:09"

            '稼働時間
            rowInfo.Cells(13).Value = "1234567890"

            '勝ちor負け
            rowInfo.Cells(14).Value = "9999999999"

            '備考
            rowInfo.Cells(15).Value = "通貨選択エラー（共通）"
        Next iRowCount

    End Sub
#End Region '取引履歴関連

#Region "その他処理関連"
    ''' <summary>
    ''' Asks a ChromeHighLowOpe for the latest published version, compares it with ToolVersion and,
    ''' if the remote number is higher, downloads the new archive.
    ''' </summary>
    Private Sub btnVerCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerCheck.Click
        Dim checkToolVer As Double
        Dim highLowOpe As ChromeHighLowOpe
        highLowOpe = New ChromeHighLowOpe()

        'バージョンチェック処理
        checkToolVer = highLowOpe.GetToolVersion()
        ' The instance is only needed for the version lookup, so the reference is dropped right
        ' after it.
        highLowOpe = Nothing

        ' A result of -1 is how GetToolVersion reports failure, and the message points to the
        ' network as the likely cause.
        If checkToolVer = -1 Then
            MessageBox.Show("バージョンチェックに失敗しました。ネットワークに接続されていない可能性があります。", _
                            "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Equal or lower counts as up to date. For example, a remote 1.3 against a local "1.2"
        ' fails this test and goes on to download, while a remote 1.2 exits here. Double.Parse
        ' reads ToolVersion using the current culture's number format.
        If checkToolVer <= Double.Parse(FormAutoEntry.ToolVersion) Then
            MessageBox.Show("お使いの自動エントリーツールは最新版です。", _
                             "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)
            Exit Sub
        End If

        ' Any exception raised inside the Try, including a network or file-write error from the
        ' download, lands in the catch and shows the retry message. The info message at the top of
        ' the Try is shown before the download starts.
        Try
            'バージョンアップメッセージ
            MessageBox.Show("お使いの自動エントリーツールは最新版ではないため、最新版のダウンロードを行います。", _
                            "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)

            '自動エントリーツールのダウンロード
            Using client = New WebClient()
                'ファイルのダウンロード
                client.DownloadFile("https://downloads.example/wp-content/uploads/freeDL/AutoEntry_EXE/mi_highlow_auto_entry_exe.zip",
                "mi_highlow_auto_entry_exe.zip")
            End Using

            ' The download target is a relative file name, so the archive is written to the
            ' process's current directory, the same base the ToolData dialogs use.
            MessageBox.Show("本ツールが動作しているディレクトリ直下に最新物件のダウンロードを行いました。最新版への入れ替えをお願い致します。", _
                            "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)
        Catch ex As Exception
            MessageBox.Show("最新物件のダウンロードに失敗しました。時間をおいて再度、お試しください", _
                            "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region 'その他処理関連

End Class

Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' Created on first access to ResourceManager and reused after that.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Stays Nothing until Culture is set, and holds the culture override for resource lookups.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager for "WindowsApplication1.Resources" in this assembly is built only
                ' when none is cached yet.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace

Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the single shared instance for access from several threads, and every
        ''' Default call returns this same object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings 自動保存機能"
#If _MyType = "WindowsForms" Then
        ''' <summary>
        ''' Records that the Shutdown handler has been attached, so it is added once per process.
        ''' </summary>
        Private Shared addedHandler As Boolean

        ''' <summary>
        ''' The lock object used only to guard the one-time handler registration in Default.
        ''' </summary>
        Private Shared addedHandlerLockObject As New Object

        ''' <summary>
        ''' Runs at application shutdown and saves the settings only when SaveMySettingsOnExit is
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                   ' This is a double check. The outer test skips the lock once the handler is
                   ' attached. The inner test repeats the check under the lock, so two first
                   ' callers cannot both add the handler and save twice.
                   If Not addedHandler Then
                        SyncLock addedHandlerLockObject
                            If Not addedHandler Then
                                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                                addedHandler = True
                            End If
                        End SyncLock
                    End If
#End If
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' The property is application-scoped and read-only. Its value comes from configuration and
        ''' falls back to the attribute default when none is set.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://trade.highlow.com/")> _
        Public ReadOnly Property HighLowLoginUrl() As String
            Get
                ' The indexer returns Object, which is cast to String. The other read-only URL
                ' properties below follow the same pattern with their own keys.
                Return CType(Me("HighLowLoginUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://demotrade.highlow.com/")> _
        Public ReadOnly Property HighLowDemoUrl() As String
            Get
                Return CType(Me("HighLowDemoUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://notify-api.line.me/api/notify")> _
        Public ReadOnly Property LineNotifyUrl() As String
            Get
                Return CType(Me("LineNotifyUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://downloads.example/wp-content/uploads/freeDL/AutoEntry_EXE/version.txt")> _
        Public ReadOnly Property VersionCheckUrl() As String
            Get
                Return CType(Me("VersionCheckUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property ChromeArguments() As String
            Get
                Return CType(Me("ChromeArguments"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' My.Settings goes through Default, so the first access to it anywhere also registers the
        ''' auto-save handler.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
