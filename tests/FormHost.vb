Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' フォームを専用のUIスレッドで起動し、テストから操作するための補助。
' 表示されたメッセージボックスは閉じ（OK）、その本文を Messages に残す。
Public Module FormHost

    ''' <summary>
    ''' Each dialog closed by CloseDialogs adds "caption:text" here. Entries are added under a lock
    ''' on the UI thread; Baseline clears the list, and WaitUntil prints it when a wait runs out.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Suffixing the process id gives each test process its own folder; Start makes it the current
    ''' directory.
    ''' </summary>
    Public ReadOnly WorkDir As String = Path.Combine(Path.GetTempPath(), "autoentry_tests_" & Process.GetCurrentProcess().Id)
    ''' <summary>
    ''' Set on the UI thread inside Start, and Nothing until the first Run.
    ''' </summary>
    Private form As FormAutoEntry

    ''' <summary>
    ''' Starts the form on first use, then Control.Invoke runs action on the UI thread and blocks
    ''' until it returns. An exception thrown inside, including a failed assertion, surfaces in the
    ''' calling test thread.
    ''' </summary>
    Public Function Run(Of T)(ByVal action As Func(Of FormAutoEntry, T)) As T
        If form Is Nothing Then Start()
        Return CType(form.Invoke(action, form), T)
    End Function

    ''' <summary>
    ''' Wraps the action in a function that returns True so it can go through Run and its Invoke.
    ''' </summary>
    Public Sub [Do](ByVal action As Action(Of FormAutoEntry))
        Run(Function(f)
                action(f)
                Return True
            End Function)
    End Sub

    ' UIスレッドで常に動き、開いたダイアログを閉じる（OK）
    Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
        ' The open forms are copied to a list first because closing a dialog removes it from
        ' Application.OpenForms during the loop. Setting DialogResult on a modal form ends its
        ' ShowDialog with OK.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot form AndAlso f.Modal Then
                SyncLock Messages
                    Messages.Add(f.Text & ":" & MessageText(f))
                End SyncLock
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Private Function MessageText(ByVal f As Form) As String
        Dim fld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' A form with a private msgbox_text field yields that text. Any other form yields its type
        ' name followed by the texts of its top-level controls, joined by spaces.
        Return If(fld Is Nothing, f.GetType().Name & " " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)), CStr(fld.GetValue(f)))
    End Function

    ''' <summary>
    ''' Must finish before anything else touches the form. It loads the settings and makes WorkDir
    ''' the current directory before the form exists, then starts the UI thread and waits until the
    ''' form is shown.
    ''' </summary>
    Private Sub Start()
        ' Mono はテストの設定ファイル（stubs/app.config の写し）から My.Settings を読まないので、ここで入れる
        For Each setting As XElement In XDocument.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Descendants("setting")
            ' Each setting element of the running config file is passed to SetSetting as its name
            ' attribute and the string in its value child.
            SetSetting(setting.Attribute("name").Value, setting.Element("value").Value)
        Next
        Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
        Dim ready As New ManualResetEvent(False)
        ' The form, the closing timer and the message loop all live on this thread, so every later
        ' access must go through Invoke.
        Dim ui As New Thread(Sub()
                                 form = DefaultInstance()
                                 ' A Windows Forms timer created on this thread raises Tick on it
                                 ' every 50 ms, so CloseDialogs can touch the dialogs directly.
                                 Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler closer.Tick, AddressOf CloseDialogs
                                 closer.Start()
                                 ' Shown comes only after the window handle exists, and Invoke
                                 ' needs that handle, so the test thread waits for this signal.
                                 AddHandler form.Shown, Sub() ready.Set()
                                 Application.Run(form)
                             End Sub)
        ' Windows Forms needs a single-threaded apartment, and as a background thread it will not
        ' keep the test process alive.
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ready.WaitOne()
    End Sub

    ' My.Forms.FormAutoEntry（エンジンが参照する既定のインスタンス）
    Private Function DefaultInstance() As FormAutoEntry
        Dim asm As Assembly = GetType(FormAutoEntry).Assembly
        ' My.MyProject.Forms is a non-public static property of the application assembly, reached
        ' by reflection. Its FormAutoEntry property hands out the default instance, creating it on
        ' first access.
        Dim forms As Object = asm.GetType("WindowsApplication1.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty("FormAutoEntry").GetValue(forms), FormAutoEntry)
    End Function

    ' フォームの非公開メンバーを呼ぶ
    Public Function CallPrivate(ByVal f As FormAutoEntry, ByVal name As String, ParamArray args() As Object) As Object
        ' Looks the method up by name among non-public instance methods and calls it on f. Because
        ' it touches controls, callers run it inside FormHost.Do.
        Return GetType(FormAutoEntry).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Function

    Public Function GetPrivate(ByVal f As FormAutoEntry, ByVal name As String) As Object
        ' Reads a non-public instance field by name, such as IsHighLowStart or HighLowOpe;
        ' properties are not found this way.
        Return GetType(FormAutoEntry).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

End Module

' テスト用の補助（設定の切替え、スタンドインの起動、待機、新しいフォーム）
Public Module TestSupport

    Public Const StandInUrl As String = "http://127.0.0.1:8787/"
    Private ReadOnly StandInExe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "HighLowStandIn", "bin", "Debug", "net48", "HighLowStandIn.exe"))

    ' My.Settings の値を変える（アプリケーション設定はプログラムからは読取り専用）
    Public Sub SetSetting(ByVal name As String, ByVal value As String)
        ' Goes through MySettings.Default's string indexer, which changes the in-memory value for
        ' the rest of the process; nothing is saved.
        Dim settingsType As Type = GetType(FormAutoEntry).Assembly.GetType("WindowsApplication1.My.MySettings")
        Dim settings As Configuration.ApplicationSettingsBase = CType(settingsType.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings(name) = value
    End Sub

    ' 指定の引数でスタンドインをもう一つ起動する（出力は Output に溜まる。終わったら Kill する）
    Public Class StandIn
        ''' <summary>
        ''' Holds the standard output lines, which are appended from the process reader's thread, so
        ''' every access locks on this list.
        ''' </summary>
        Public ReadOnly Output As New List(Of String)
        Public ReadOnly Proc As Process
        Public ReadOnly Url As String

        Public Sub New(ByVal port As Integer, ParamArray options() As String)
            ' Forces FormHost.Start to run first, because Start reloads every setting from the
            ' config file and would otherwise undo a later UseForAll.
            FormHost.Run(Function(f) True)
            Url = "http://127.0.0.1:" & port & "/"
            Dim started As New ManualResetEvent(False)
            ' The arguments are the quoted exe path, the port and the options joined by spaces;
            ' port 8792 with offset=85 gives "…HighLowStandIn.exe" 8792 offset=85.
            Proc = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & StandInExe & """ " & port & " " & String.Join(" ", options)) With {.UseShellExecute = False, .RedirectStandardOutput = True}}
            AddHandler Proc.OutputDataReceived, Sub(s, e)
                                                    SyncLock Output
                                                        If e.Data IsNot Nothing Then Output.Add(e.Data)
                                                    End SyncLock
                                                    ' Any output event, including the final Nothing when
                                                    ' the stream closes, releases the constructor;
                                                    ' otherwise it waits at most 10 seconds.
                                                    started.Set()
                                                End Sub
            Proc.Start()
            Proc.BeginOutputReadLine()
            started.WaitOne(10000)
        End Sub

        Public Function Lines(ByVal prefix As String) As List(Of String)
            SyncLock Output
                ' Returns a copy of the lines that start with prefix, such as LOGIN or ORDER, so
                ' callers can count it while output keeps arriving.
                Return Output.Where(Function(l) l.StartsWith(prefix)).ToList()
            End SyncLock
        End Function

        ' ログイン・デモ口座・LINE・バージョンの設定をこのスタンドインに向ける（Dispose で元に戻す）
        Public Sub UseForAll()
            ' Relies on FormHost.Start having run, which the constructor ensures; Dispose undoes
            ' these four settings.
            SetSetting("HighLowLoginUrl", Url & "login")
            SetSetting("HighLowDemoUrl", Url & "demo")
            SetSetting("LineNotifyUrl", Url & "api/notify")
            SetSetting("VersionCheckUrl", Url & "version")
        End Sub

        Public Sub Dispose()
            Proc.Kill()
            SetSetting("HighLowLoginUrl", StandInUrl & "login")
            SetSetting("HighLowDemoUrl", StandInUrl & "demo")
            SetSetting("LineNotifyUrl", StandInUrl & "api/notify")
            SetSetting("VersionCheckUrl", StandInUrl & "version")
        End Sub
    End Class

    ''' <summary>
    ''' The signal CSV lives in its Files subfolder, and Baseline points tbMqlFolder here.
    ''' </summary>
    Public ReadOnly MqlDir As String = Path.Combine(FormHost.WorkDir, "Terminal", "MQL4")

    ' 自動エントリーのテストの共通設定（リアル口座はログインIDごとに別の口座）
    Public Sub Baseline(ByVal f As FormAutoEntry, ByVal userId As String)
        ' 前のテストが途中で失敗した場合の後始末
        If GetPrivate(f, "HighLowOpe") IsNot Nothing Then StopRun(f)
        ' Runs on the UI thread through FormHost.Do and resets every option the entry tests touch,
        ' so each test starts from the same state whatever the previous one left.
        Directory.CreateDirectory(Path.Combine(MqlDir, "Files"))
        ' Removes any signal file a failed test left behind so no old signal is read; File.Delete
        ' does nothing if the file is absent.
        IO.File.Delete(Path.Combine(MqlDir, "Files", "mi_Highlow_AutoentryEXE.csv"))
        FormHost.Messages.Clear()
        f.rbLoginReal.Checked = True
        f.tbHighlowUserId.Text = userId
        f.tbHighlowPassword.Text = "pass"
        f.tbMqlFolder.Text = MqlDir
        f.tbEntryMoney.Text = "1,000"
        f.tbEntryStopMinMoney.Text = ""
        f.tbEntryStopMaxMoney.Text = ""
        f.tbRetryCount.Text = "0"
        f.tbRetryTime.Text = "3,000"
        f.rbGetHistory_ON.Checked = True
        f.tbGetHistoryTime.Text = "0"
        f.rbEntryTimeout_ON.Checked = True
        f.tbMartinCount.Text = "0"
        f.tbMartinMagnification.Text = "2.0"
        f.cmbMartinTiming.SelectedIndex = 0
        f.rbMartinPriority_ON.Checked = True
        f.tbParlayCount.Text = "0"
        f.tbParlayMagnification.Text = "1.8"
        f.cmbParlayTiming.SelectedIndex = 0
        f.tbAutoEntryRestart.Text = "100"
        f.cmbLineNotifyContent.SelectedIndex = 0
        f.tbLineNotifyToken.Text = ""
        f.tbMT4EntryNum.Text = "0"
        f.tbJudgeMaxEntry.Text = "30"
        f.rblHighlowShow_OFF.Checked = True
        f.rbChartShow_OFF.Checked = True
        ' Index 0 in every slot shows as 15秒-Turbo and なし in the grid and, as the filter test
        ' relies on, lets both directions through.
        For i As Integer = 0 To f.CmbETimeAry.Length - 1
            f.CmbETimeAry(i).SelectedIndex = 0
            f.CmbSpreadAry(i).SelectedIndex = 0
            f.CmbEDirAry(i).SelectedIndex = 0
        Next
        For Each c As ComboBox In f.CmbEPriorityAry
            ' 32 is the priority every slot shares unless a test changes it.
            c.SelectedIndex = 32
        Next
        For Each c As CheckBox In f.CheckBWeekAry
            c.Checked = True
        Next
        For Each r As DataGridViewRow In f.dgvOperatingHours.Rows
            r.Cells(1).Value = True
        Next
        For Each c As Control In f.tabPageHourSetting_Unit.Controls
            ' Emptying every text box on the per-symbol hours tab removes any time window a test
            ' set.
            If TypeOf c Is TextBox Then c.Text = ""
        Next
        f.dgvAutoEntryInfo.Rows.Clear()
    End Sub

    ' 起動ボタンと同じ手順で自動エントリーを始める（使用期限のチェックの後から）
    Public Function StartRun(ByVal f As FormAutoEntry) As ChromeHighLowOpe
        ' HighLowOpe and IsHighLowStart are set before reStartAutoEntry, which must return an
        ' empty string, and only then does the entry timer start. The returned ope lets tests
        ' reach the browser.
        Dim ope As New ChromeHighLowOpe()
        SetField(f, "HighLowOpe", ope)
        SetField(f, "IsHighLowStart", True)
        Dim err As String = CStr(CallPrivate(f, "reStartAutoEntry"))
        Assert.Equal("", err)
        EntryTimer(f).Start()
        Return ope
    End Function

    Public Sub StopRun(ByVal f As FormAutoEntry)
        ' Baseline also calls this when a previous test left HighLowOpe set.
        CallPrivate(f, "endAutoEntry")
    End Sub

    Public Function EntryTimer(ByVal f As FormAutoEntry) As System.Windows.Forms.Timer
        Return CType(GetPrivate(f, "HighLowEntryTimer"), System.Windows.Forms.Timer)
    End Function

    Public Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    ' エンジンが操作しているブラウザー
    Public Function Browser(ByVal ope As ChromeHighLowOpe) As OpenQA.Selenium.IWebDriver
        ' Reads ChromeHighLowOpe's private driver field, giving direct access to the Selenium
        ' session the engine uses.
        Return CType(GetType(ChromeHighLowOpe).GetField("driver", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ope), OpenQA.Selenium.IWebDriver)
    End Function

    ' MT4の1回の送信（1行1サイン）
    Public Sub Signal(ParamArray lines() As String)
        ' The file is written under a .tmp name and then moved, so the form never sees a
        ' half-written file. Each line ends with CRLF, so two lines give a\r\nb\r\n. File.Move
        ' throws if the CSV still exists, so the previous send must have been read first.
        Dim file As String = Path.Combine(MqlDir, "Files", "mi_Highlow_AutoentryEXE.csv")
        Dim temp As String = file & ".tmp"
        IO.File.WriteAllText(temp, String.Join(vbCrLf, lines) & vbCrLf)
        IO.File.Move(temp, file)
    End Sub

    ' 送ったサインが読み込まれるまで待つ
    Public Sub WaitSignalRead()
        ' The form is taken to have read the signals once the CSV is gone.
        Assert.True(WaitUntil(Function(f) Not IO.File.Exists(Path.Combine(MqlDir, "Files", "mi_Highlow_AutoentryEXE.csv")), 20))
    End Sub

    Public Function Cell(ByVal f As FormAutoEntry, ByVal row As Integer, ByVal column As Integer) As String
        ' An empty cell gives Nothing, which VB's = and <> treat like "", so checks such as <> ""
        ' wait for real text. Call it only on the UI thread.
        Return CStr(f.dgvAutoEntryInfo.Rows(row).Cells(column).Value)
    End Function

    Public Function RowCount() As Integer
        Return FormHost.Run(Function(f) f.dgvAutoEntryInfo.Rows.Count)
    End Function

    Public Function WaitUntil(ByVal condition As Func(Of FormAutoEntry, Boolean), ByVal seconds As Integer) As Boolean
        ' Polls condition on the UI thread every 200 ms and always checks it at least once. It
        ' never returns False; instead it throws with the process status and the closed dialogs'
        ' messages, so Assert.True around it is only for readability.
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do
            If FormHost.Run(condition) Then Return True
            Threading.Thread.Sleep(200)
        Loop While Date.Now < limit
        Throw New Xunit.Sdk.XunitException("待ち時間切れ 処理状況：" & FormHost.Run(Function(f) f.tbProcessStatus.Text) & " メッセージ：" & String.Join(" / ", FormHost.Messages))
    End Function

    ' 新しいフォーム（既定のインスタンスではない）を指定フォルダで開く
    Public Function OpenNewForm(ByVal main As FormAutoEntry, ByVal dir As String) As FormAutoEntry
        ' The current directory is switched before the form is built, so files it opens by
        ' relative path while being built and shown land in dir. Call it on the UI thread.
        Environment.CurrentDirectory = dir
        Dim f As New FormAutoEntry()
        f.Show()
        Return f
    End Function

    Public Function NewDir(ByVal name As String) As String
        Dim dir As String = Path.Combine(FormHost.WorkDir, name)
        ' CreateDirectory leaves an existing folder as it is.
        Directory.CreateDirectory(dir)
        Return dir
    End Function

End Module
