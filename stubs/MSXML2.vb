' スタブ: COM の MSXML2.ServerXMLHTTP の代わり（ChromeDriverUpdate が使う）。
' COM の無い環境で CreateObject("MSXML2.ServerXMLHTTP") が作るクラス。
' 呼ばれるメンバーだけを持ち、実際の HTTP 要求を送る。
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices

Namespace MSXML2

    <ProgId("MSXML2.ServerXMLHTTP")>
    Public Class ServerXMLHTTP

        Private request As HttpWebRequest
        Private _status As Integer
        Private _responseText As String = ""

        ''' <summary>
        ''' varAsync is ignored, so Send always blocks until the whole response is read, whereas the
        ''' COM object sends asynchronously when it is True.
        ''' </summary>
        Public Sub Open(ByVal bstrMethod As String, ByVal bstrUrl As String, Optional ByVal varAsync As Boolean = False)
            request = CType(WebRequest.Create(bstrUrl), HttpWebRequest)
            request.Method = bstrMethod
            _status = 0
            _responseText = ""
        End Sub

        Public Sub Send(Optional ByVal varBody As String = Nothing)
            If varBody IsNot Nothing Then
                Using w As New StreamWriter(request.GetRequestStream())
                    w.Write(varBody)
                End Using
            End If
            Dim res As HttpWebResponse
            Try
                res = CType(request.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                res = CType(ex.Response, HttpWebResponse)
            End Try
            Using res
                _status = CInt(res.StatusCode)
                Using r As New StreamReader(res.GetResponseStream())
                    _responseText = r.ReadToEnd()
                End Using
            End Using
        End Sub

        Public ReadOnly Property Status As Integer
            Get
                Return _status
            End Get
        End Property

        Public ReadOnly Property responseText As String
            Get
                Return _responseText
            End Get
        End Property

    End Class

End Namespace
