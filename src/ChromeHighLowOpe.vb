Imports System.Globalization
Imports System.Net
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome

''' <summary>
''' ハイローオーストラリアの操作クラス。
''' MT4インジケーターがMQL4フォルダに出力したサインを読み込み、SeleniumでChromeを操作してエントリーする。
''' 設定と結果は実行中のフォーム（FormAutoEntry の既定のインスタンス）を読み書きする。
''' </summary>
Public Class ChromeHighLowOpe

#Region "メンバー変数"

    ' 使用期限の書式
    Private Const EXPIRY_DATE_FORMAT As String = "yyyy/MM/dd"

    ' Chromeの操作ドライバー
    Private driver As IWebDriver

#End Region

#Region "バージョンチェック"

    ''' <summary>公開されている最新のツールバージョンを取得する</summary>
    ''' <returns>バージョン（取得失敗時は -1）</returns>
    Public Function GetToolVersion() As Double
        Try
            Using client As New WebClient
                Dim verStr As String = client.DownloadString(My.Settings.VersionCheckUrl)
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
            If New ChromeDriverUpdate().UpdateExe() = False Then
                Return False
            End If

            Dim service As ChromeDriverService = ChromeDriverService.CreateDefaultService()
            service.HideCommandPromptWindow = True

            Dim options As New ChromeOptions()
            ' ハイロ―画面を起動しない場合は画面を表示しない
            If FormAutoEntry.rblHighlowShow_OFF.Checked Then
                options.AddArgument("--headless")
            End If
            For Each arg As String In My.Settings.ChromeArguments.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                options.AddArgument(arg)
            Next

            driver = New ChromeDriver(service, options)
        Catch ex As Exception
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
        driver = Nothing
    End Sub

    ''' <summary>終了処理（実行状態の表示をクリアする）</summary>
    Public Sub HighLowOpe_End()
        FormAutoEntry.cbRetryExe.Checked = False
        FormAutoEntry.cbMartinExe.Checked = False
        FormAutoEntry.cbParleyExe.Checked = False
        FormAutoEntry.cbLineNotifyExe.Checked = False
    End Sub

#End Region

#Region "ハイロー操作"

    Public Sub HighLowLogin()
        Throw New NotImplementedException()
    End Sub

    Public Sub HighLowDemoLogin()
        Throw New NotImplementedException()
    End Sub

    Public Function HighLowMonitorPre() As String
        Throw New NotImplementedException()
    End Function

    Public Function HighLowMonitorExe() As String
        Throw New NotImplementedException()
    End Function

#End Region

End Class
