Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' フォームを専用のUIスレッドで起動し、テストから操作するための補助。
' 表示されたメッセージボックスは閉じ（OK）、その本文を Messages に残す。
Public Module FormHost

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly WorkDir As String = Path.Combine(Path.GetTempPath(), "autoentry_tests_" & Process.GetCurrentProcess().Id)
    Private form As FormAutoEntry

    Public Function Run(Of T)(ByVal action As Func(Of FormAutoEntry, T)) As T
        If form Is Nothing Then Start()
        Return CType(form.Invoke(Function() WithMessageCloser(action)), T)
    End Function

    Public Sub [Do](ByVal action As Action(Of FormAutoEntry))
        Run(Function(f)
                action(f)
                Return True
            End Function)
    End Sub

    Private Function WithMessageCloser(Of T)(ByVal action As Func(Of FormAutoEntry, T)) As T
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f IsNot form AndAlso f.Modal Then
                                            Messages.Add(f.Text & ":" & MessageText(f))
                                            f.DialogResult = DialogResult.OK
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            Return action(form)
        Finally
            closer.Dispose()
        End Try
    End Function

    Private Function MessageText(ByVal f As Form) As String
        Dim fld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(fld Is Nothing, "", CStr(fld.GetValue(f)))
    End Function

    Private Sub Start()
        Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
        Dim ready As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 form = DefaultInstance()
                                 AddHandler form.Shown, Sub() ready.Set()
                                 Application.Run(form)
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ready.WaitOne()
    End Sub

    ' My.Forms.FormAutoEntry（エンジンが参照する既定のインスタンス）
    Private Function DefaultInstance() As FormAutoEntry
        Dim asm As Assembly = GetType(FormAutoEntry).Assembly
        Dim forms As Object = asm.GetType("WindowsApplication1.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty("FormAutoEntry").GetValue(forms), FormAutoEntry)
    End Function

    ' フォームの非公開メンバーを呼ぶ
    Public Function CallPrivate(ByVal f As FormAutoEntry, ByVal name As String, ParamArray args() As Object) As Object
        Return GetType(FormAutoEntry).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Function

    Public Function GetPrivate(ByVal f As FormAutoEntry, ByVal name As String) As Object
        Return GetType(FormAutoEntry).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

End Module

' テスト用の補助（設定の切替え、スタンドインの起動、待機、新しいフォーム）
Public Module TestSupport

    Public Const StandInUrl As String = "http://127.0.0.1:8787/"
    Private ReadOnly StandInExe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "HighLowStandIn", "bin", "Debug", "net48", "HighLowStandIn.exe"))

    ' My.Settings の値を変える（アプリケーション設定はプログラムからは読取り専用）
    Public Sub SetSetting(ByVal name As String, ByVal value As String)
        Dim settingsType As Type = GetType(FormAutoEntry).Assembly.GetType("WindowsApplication1.My.MySettings")
        Dim settings As Configuration.ApplicationSettingsBase = CType(settingsType.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings(name) = value
    End Sub

    Public Function GetSetting(ByVal name As String) As String
        Dim settingsType As Type = GetType(FormAutoEntry).Assembly.GetType("WindowsApplication1.My.MySettings")
        Return CStr(CType(settingsType.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)(name))
    End Function

    ' 指定の引数でスタンドインをもう一つ起動する（終わったら Kill する）
    Public Function StartStandIn(ByVal port As Integer, ParamArray options() As String) As Process
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & StandInExe & """ " & port & " " & String.Join(" ", options)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadLine()
        Return p
    End Function

    Public Function WaitUntil(ByVal condition As Func(Of FormAutoEntry, Boolean), ByVal seconds As Integer) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do
            If FormHost.Run(condition) Then Return True
            Threading.Thread.Sleep(200)
        Loop While Date.Now < limit
        Return False
    End Function

    ' 新しいフォーム（既定のインスタンスではない）を指定フォルダで開く
    Public Function OpenNewForm(ByVal main As FormAutoEntry, ByVal dir As String) As FormAutoEntry
        Environment.CurrentDirectory = dir
        Dim f As New FormAutoEntry()
        f.Show()
        Return f
    End Function

    Public Function NewDir(ByVal name As String) As String
        Dim dir As String = Path.Combine(FormHost.WorkDir, name)
        Directory.CreateDirectory(dir)
        Return dir
    End Function

End Module
