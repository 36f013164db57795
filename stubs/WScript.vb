' スタブ: COM の WScript.Shell（Windows Script Host）の代わり（ChromeDriverUpdate が使う）。
' COM の無い環境で CreateObject("WScript.Shell") が作るクラス。
' 呼ばれるメンバーだけを持ち、実際の環境変数を返す。
Imports System.Runtime.InteropServices

Namespace IWshRuntimeLibrary

    <ProgId("WScript.Shell")>
    Public Class WshShell

        ''' <summary>
        ''' Type is ignored: variables always come from this process, not from WSH's System or User
        ''' sets.
        ''' </summary>
        Public Function Environment(Optional ByVal Type As String = "System") As WshEnvironment
            Return New WshEnvironment()
        End Function

    End Class

    Public Class WshEnvironment

        Default Public ReadOnly Property Item(ByVal Name As String) As String
            Get
                Return If(System.Environment.GetEnvironmentVariable(Name), "")
            End Get
        End Property

    End Class

End Namespace
