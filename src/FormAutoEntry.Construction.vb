' Holds the form's fixed lookup tables, each pairing a numeric code string with its Japanese
' display label for entry direction, next entry timing and notification mode. The form also keeps
' a Windows Forms timer and two Boolean state flags that start False. The constructor builds the
' designer controls, and Dispose releases the designer's component container before the base form.
Imports System.Threading
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Firefox


Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    ' =======================================================================================
    ' データテーブル上のエントリー方向
    Private RowEntryDirDataArray As String(,) = New String(3, 1) _
    {
        {"0", "両方"}, _
        {"1", "High 限定"}, _
        {"2", "Low  限定"}, _
        {"3", "－"}
    }

    ' =======================================================================================
    ' データテーブル上の次タイミングエントリー項目
    Private RowNextTimingDataArray As String(,) = New String(2, 1) _
    {
        {"0", "次足"}, _
        {"1", "次のサイン（同通貨）"}, _
        {"2", "次のサイン（全通貨）"}
    }

    ' =======================================================================================
    ' データテーブル上のラインノデフィケーション項目
    Private RowLineNotifyDataArray As String(,) = New String(3, 1) _
    {
        {"0", "通知しない"}, _
        {"1", "取引結果（簡易）"}, _
        {"2", "取引結果（詳細）＋勝率＋口座残金"}, _
        {"3", "再起動時 勝率＋口座残金"}
    }

    ' =======================================================================================
    ' 自動取引用タイマー
    Private HighLowEntryTimer As New System.Windows.Forms.Timer

    Private IsHighLowStart As Boolean = False                       ' 自動取引稼働確認フラグ
    Private IsParamReset As Boolean = False

    'Windows フォーム デザイナで必要です。

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False, the managed components are left alone; components is
            ' Nothing when no components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
