' スタンドイン: ここでは使えない三つのサーバーの代わりをする小さなプログラム。
'   ・ハイローオーストラリアのサイト（ログイン画面、デモ口座画面、取引画面）
'   ・LINE Notify（POST /api/notify）
'   ・ツールの公開バージョン（GET /version）
' 127.0.0.1 の指定ポートで待ち受ける。
' 使い方: HighLowStandIn.exe ポート [version=1.00] [session=秒] [reject=割合] [offset=秒] [log=ファイル]
'   session: ログインからセッションが切れるまでの秒数（0: 切れない）
'   reject : 注文を無作為に拒否する割合（0～1）
'   offset : サイトの時計のずれ（秒）
'   log    : LINE 通知を追記するファイル
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Serves a login page, a demo-account page, a trading page, a notify endpoint and a plain version
''' text on 127.0.0.1. Requests are handled one at a time under a lock. A one-second timer takes the
''' same lock to move each asset's rate and settle trades whose end time has passed.
''' </summary>
Module Program

    Private Class Trade
        Public No As Integer
        Public Asset, Kind, Duration, Direction, Status As String
        Public Price, Judge As Double
        Public Amount, Payout As Long
        Public StartTime, EndTime As Date
    End Class

    ' 口座（リアル口座はログインIDごと、デモ口座は開くたびに新しい口座）
    Private Class Account
        Public Demo As Boolean
        Public Balance As Long
        Public ChartShown As Boolean = True
        Public ChartAsset As String = ""
        Public Result As String = ""
        Public ReadOnly Trades As New List(Of Trade)
    End Class

    ' ログインセッション
    Private Class Login
        Public Account As Account
        Public Expires As Date = Date.MaxValue
    End Class

    Private ReadOnly Assets() As String = {"AUD/JPY", "AUD/USD", "CAD/JPY", "CHF/JPY", "EUR/AUD", "EUR/GBP", "EUR/JPY", "EUR/USD", "GBP/AUD", "GBP/JPY", "GBP/USD", "NZD/JPY", "NZD/USD", "USD/CAD", "USD/CHF", "USD/JPY", "AUS200", "BTC/JPY", "BTC/USD", "ETH/JPY", "ETH/USD", "FRA40", "GER30", "GOLD", "HKG33", "JPN225", "NAS100", "SPX500", "UK100", "UKOIL", "US30", "USOIL"}
    Private ReadOnly BaseRates() As Double = {97.5, 0.655, 108.2, 170.3, 1.652, 0.858, 162.4, 1.085, 1.925, 189.6, 1.268, 89.1, 0.612, 1.356, 0.882, 149.8, 7650, 9800000, 66000, 520000, 3500, 7500, 18200, 2350, 17500, 38500, 18100, 5100, 8100, 82.3, 39200, 78.4}
    Private ReadOnly Kinds() As String = {"HighLow", "HighLowスプレッド", "Turbo", "Turboスプレッド"}
    Private ReadOnly TurboDurations As New Dictionary(Of String, Integer) From {{"15秒", 15}, {"30秒", 30}, {"1分", 60}, {"3分", 180}, {"5分", 300}}
    Private ReadOnly RoundDurations As New Dictionary(Of String, Integer) From {{"5分", 300}, {"10分", 600}, {"15分", 900}, {"1時間", 3600}, {"1日", 86400}}

    Private ReadOnly Gate As New Object
    Private ReadOnly Rnd As New Random()
    Private ReadOnly Rates As New Dictionary(Of String, List(Of Double))
    Private ReadOnly Sessions As New Dictionary(Of String, Login)
    Private ReadOnly Accounts As New Dictionary(Of String, Account)
    Private nextTradeNo As Integer = 100001
    Private version As String = "1.00"
    Private sessionSeconds As Integer = 0
    Private rejectShare As Double = 0
    Private clockOffset As Integer = 0
    Private lineLog As String = "line_notify.log"
    Private ticker As Threading.Timer

    Private ReadOnly Property SiteNow As Date
        Get
            Return Date.Now.AddSeconds(clockOffset)
        End Get
    End Property

    Sub Main(ByVal args() As String)
        For Each arg As String In args.Skip(1)
            Dim kv() As String = arg.Split(New Char() {"="c}, 2)
            Select Case kv(0)
                Case "version" : version = kv(1)
                Case "session" : sessionSeconds = CInt(kv(1))
                Case "reject" : rejectShare = Double.Parse(kv(1), CultureInfo.InvariantCulture)
                Case "offset" : clockOffset = CInt(kv(1))
                Case "log" : lineLog = kv(1)
            End Select
        Next
        For i As Integer = 0 To Assets.Length - 1
            Rates(Assets(i)) = New List(Of Double) From {BaseRates(i)}
        Next

        ticker = New Threading.Timer(AddressOf Tick, Nothing, 1000, 1000)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("HighLowStandIn listening on 127.0.0.1:" & args(0))
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                SyncLock Gate
                    Handle(ctx)
                End SyncLock
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

#Region "レートと判定"

    Private Function Digits(ByVal rate As Double) As Integer
        Return If(rate < 10, 5, If(rate < 1000, 3, 1))
    End Function

    Private Function Rate(ByVal asset As String) As Double
        Return Rates(asset).Last()
    End Function

    Private Function Spread(ByVal asset As String) As Double
        Return Math.Round(Rate(asset) * 0.00005, Digits(Rate(asset)))
    End Function

    Private Sub Tick(ByVal state As Object)
        SyncLock Gate
            For Each asset As String In Assets
                Dim r As Double = Rate(asset)
                Dim hist As List(Of Double) = Rates(asset)
                hist.Add(Math.Round(r * (1 + (Rnd.NextDouble() - 0.5) * 0.0006), Digits(r)))
                If hist.Count > 60 Then hist.RemoveAt(0)
            Next
            For Each s As Account In Accounts.Values
                For Each t As Trade In s.Trades.Where(Function(x) x.Status = "判定待ち" AndAlso x.EndTime <= SiteNow)
                    t.Judge = Rate(t.Asset)
                    Dim margin As Double = If(t.Kind.EndsWith("スプレッド"), Spread(t.Asset), 0)
                    Dim win As Boolean = If(t.Direction = "HIGH", t.Judge > t.Price + margin, t.Judge < t.Price - margin)
                    t.Status = If(win, "勝ち", "負け")
                    t.Payout = If(win, CLng(t.Amount * If(margin > 0, 2.0, 1.85)), 0)
                    s.Balance += t.Payout
                Next
            Next
        End SyncLock
    End Sub

#End Region

#Region "リクエスト処理"

    Private Sub Handle(ByVal ctx As HttpListenerContext)
        Dim req As HttpListenerRequest = ctx.Request
        Dim form As Dictionary(Of String, String) = ReadForm(req)
        Dim sid As String = If(req.Cookies("sid") Is Nothing, "", req.Cookies("sid").Value)
        Dim s As Account = Nothing
        Dim lg As Login = Nothing
        If Sessions.TryGetValue(sid, lg) Then
            If lg.Expires < Date.Now Then
                Sessions.Remove(sid)
            Else
                s = lg.Account
            End If
        End If

        Select Case req.HttpMethod & " " & req.Url.AbsolutePath
            Case "GET /version"
                Send(ctx, version, "text/plain")
            Case "POST /api/notify"
                Notify(ctx, form)
            Case "GET /login"
                Send(ctx, LoginPage(""))
            Case "POST /login"
                ' Any non-empty ID and password logs in, and each ID gets its own account starting
                ' at 500,000, whereas a real login site checks the credentials.
                If Value(form, "userId") = "" OrElse Value(form, "password") = "" Then
                    Send(ctx, LoginPage("ログインできませんでした。ID またはパスワードが正しくありません。"))
                Else
                    NewSession(ctx, "real:" & Value(form, "userId"), False)
                    Console.WriteLine("LOGIN " & Value(form, "userId"))
                End If
            Case "GET /demo"
                Send(ctx, Page("<form method=""post"" action=""/demo""><button id=""demoStart"" type=""submit"">デモ取引を始める</button></form>"))
            Case "POST /demo"
                NewSession(ctx, "demo:" & Guid.NewGuid().ToString("N"), True)
            Case "GET /logout"
                Sessions.Remove(sid)
                ctx.Response.Redirect("/login")
            Case Else
                If s Is Nothing Then
                    ctx.Response.Redirect("/login")
                    Return
                End If
                Select Case req.HttpMethod & " " & req.Url.AbsolutePath
                    Case "GET /trade"
                        s.Result = ""
                        Send(ctx, TradePage(s))
                    Case "GET /chart"
                        s.ChartShown = req.QueryString("show") = "1"
                        ctx.Response.Redirect("/trade")
                    Case "POST /order"
                        s.Result = Order(s, form)
                        Console.WriteLine("ORDER " & String.Join(" ", {"kind", "duration", "round", "asset", "direction", "amount"}.Select(Function(k) Value(form, k))) & " -> " & If(s.Result.Contains("class=""ok"""), "OK", "NG"))
                        Send(ctx, TradePage(s))
                    Case Else
                        ctx.Response.StatusCode = 404
                End Select
        End Select
    End Sub

    Private Sub NewSession(ByVal ctx As HttpListenerContext, ByVal accountId As String, ByVal demo As Boolean)
        Dim sid As String = Guid.NewGuid().ToString("N")
        If Not Accounts.ContainsKey(accountId) Then
            Accounts(accountId) = New Account With {.Demo = demo, .Balance = If(demo, 1000000, 500000)}
        End If
        Dim lg As New Login With {.Account = Accounts(accountId)}
        If sessionSeconds > 0 Then lg.Expires = Date.Now.AddSeconds(sessionSeconds)
        Sessions(sid) = lg
        ctx.Response.AppendHeader("Set-Cookie", "sid=" & sid & "; Path=/")
        ctx.Response.Redirect("/trade")
    End Sub

    Private Sub Notify(ByVal ctx As HttpListenerContext, ByVal form As Dictionary(Of String, String))
        Dim auth As String = If(ctx.Request.Headers("Authorization"), "")
        ' Any non-empty bearer token is accepted here, whereas the real notify service answers 401
        ' for tokens it did not issue.
        If Not auth.StartsWith("Bearer ") OrElse auth.Substring(7).Trim() = "" Then
            ctx.Response.StatusCode = 401
            Send(ctx, "{""status"":401,""message"":""Invalid access token""}", "application/json")
        ElseIf Value(form, "message") = "" Then
            ctx.Response.StatusCode = 400
            Send(ctx, "{""status"":400,""message"":""message: must not be empty""}", "application/json")
        Else
            Console.WriteLine("LINE: " & form("message"))
            File.AppendAllText(lineLog, form("message") & vbLf & "----" & vbLf)
            Send(ctx, "{""status"":200,""message"":""ok""}", "application/json")
        End If
    End Sub

    ''' <summary>注文を処理し、結果のHTMLを返す</summary>
    Private Function Order(ByVal s As Account, ByVal form As Dictionary(Of String, String)) As String
        Dim kind As String = Value(form, "kind")
        Dim duration As String = Value(form, "duration")
        Dim asset As String = Value(form, "asset")
        Dim direction As String = Value(form, "direction")
        Dim amount As Long
        s.ChartAsset = asset
        Dim isTurbo As Boolean = kind.StartsWith("Turbo")
        Dim table As Dictionary(Of String, Integer) = If(isTurbo, TurboDurations, RoundDurations)

        If Not Kinds.Contains(kind) OrElse Not table.ContainsKey(duration) OrElse Not Assets.Contains(asset) OrElse (direction <> "HIGH" AndAlso direction <> "LOW") Then
            Return Rejected("取引条件が正しくありません。")
        End If
        If Not Long.TryParse(Value(form, "amount").Replace(",", ""), amount) OrElse amount < 1000 OrElse amount > 200000 Then
            Return Rejected("購入金額は ¥1,000 ～ ¥200,000 です。")
        End If
        If amount > s.Balance Then
            Return Rejected("口座残高が不足しています。")
        End If

        Dim now As Date = SiteNow
        Dim endTime As Date
        If isTurbo Then
            endTime = now.AddSeconds(table(duration))
        Else
            endTime = RoundEnd(now, table(duration))
            If Value(form, "round") = "next" Then
                endTime = endTime.AddSeconds(table(duration))
            ElseIf (endTime - now).TotalSeconds < 60 Then
                Return Rejected("時間切れです。次のラウンドを選択してください。")
            End If
        End If
        If Rnd.NextDouble() < rejectShare Then
            Return Rejected("レートが変動したため約定できませんでした。")
        End If

        Dim t As New Trade With {.No = nextTradeNo, .Asset = asset, .Kind = kind, .Duration = duration, .Direction = direction,
                                 .Status = "判定待ち", .Price = Rate(asset), .Amount = amount, .StartTime = now, .EndTime = endTime}
        nextTradeNo += 1
        s.Trades.Insert(0, t)
        s.Balance -= amount
        Return "<div id=""orderResult"" class=""ok"">購入しました 取引番号 <span id=""tradeNo"">" & t.No & "</span> 購入価格 <span id=""purchasePrice"">" & Fmt(t.Price) &
               "</span> 開始 <span id=""startTime"">" & t.StartTime.ToString("HH:mm:ss") & "</span> 終了 <span id=""endTime"">" & t.EndTime.ToString("HH:mm:ss") & "</span></div>"
    End Function

    Private Function Rejected(ByVal reason As String) As String
        Return "<div id=""orderResult"" class=""ng"">注文が拒否されました：<span id=""rejectReason"">" & reason & "</span></div>"
    End Function

    ''' <summary>ラウンドの終了時刻（長さの次の倍数、1日は午前0時）</summary>
    Private Function RoundEnd(ByVal now As Date, ByVal seconds As Integer) As Date
        Dim passed As Double = (now - now.Date).TotalSeconds
        Return now.Date.AddSeconds((Math.Floor(passed / seconds) + 1) * seconds)
    End Function

#End Region

#Region "画面"

    Private Function LoginPage(ByVal errorText As String) As String
        Return Page(If(errorText = "", "", "<p id=""loginError"">" & errorText & "</p>") &
                    "<form method=""post"" action=""/login"">ID <input id=""userId"" name=""userId""> パスワード <input id=""password"" name=""password"" type=""password"">" &
                    "<button id=""loginBtn"" type=""submit"">ログイン</button></form>")
    End Function

    Private Function TradePage(ByVal s As Account) As String
        Dim sb As New StringBuilder()
        sb.Append("<div id=""tradePanel""><p><span id=""accountKind"">" & If(s.Demo, "デモ口座", "リアル口座") & "</span> 残高 ¥<span id=""balance"">" & s.Balance.ToString("N0") & "</span> <a id=""logout"" href=""/logout"">ログアウト</a></p>")
        sb.Append("<form method=""post"" action=""/order"">")
        sb.Append(Options("tradeKind", "kind", Kinds))
        sb.Append(Options("duration", "duration", TurboDurations.Keys.Concat(RoundDurations.Keys).Distinct()))
        sb.Append("<select id=""round"" name=""round""><option value=""current"">現在のラウンド</option><option value=""next"">次のラウンド</option></select>")
        sb.Append(Options("asset", "asset", Assets))
        sb.Append("<input id=""amount"" name=""amount"" value=""1000""> <button id=""highBtn"" name=""direction"" value=""HIGH"">HIGH</button> <button id=""lowBtn"" name=""direction"" value=""LOW"">LOW</button></form>")
        sb.Append(s.Result)
        sb.Append("<table id=""rounds"">")
        For Each d As KeyValuePair(Of String, Integer) In RoundDurations
            Dim e As Date = RoundEnd(SiteNow, d.Value)
            sb.Append("<tr data-duration=""" & d.Key & """><td>" & d.Key & "</td><td class=""end"">" & e.ToString("HH:mm:ss") & "</td><td class=""left"">" & CInt(Math.Floor((e - SiteNow).TotalSeconds)) & "</td></tr>")
        Next
        sb.Append("</table><table id=""rates"">")
        For Each a As String In Assets
            sb.Append("<tr data-asset=""" & a & """><td>" & a & "</td><td class=""rate"">" & Fmt(Rate(a)) & "</td><td class=""spread"">" & Fmt(Spread(a)) & "</td></tr>")
        Next
        sb.Append("</table><a id=""chartToggle"" href=""/chart?show=" & If(s.ChartShown, "0"">チャート非表示", "1"">チャート表示") & "</a>")
        sb.Append("<div id=""chart""" & If(s.ChartShown, "", " style=""display:none""") & ">" & Chart(If(s.ChartAsset = "", Assets(0), s.ChartAsset)) & "</div>")
        sb.Append("<table id=""history""><tr><th>取引番号</th><th>銘柄</th><th>取引</th><th>方向</th><th>購入価格</th><th>判定価格</th><th>ペイアウト</th><th>状況</th></tr>")
        For Each t As Trade In s.Trades
            sb.Append("<tr data-trade-no=""" & t.No & """><td class=""no"">" & t.No & "</td><td class=""asset"">" & t.Asset & "</td><td class=""kind"">" & t.Kind & " " & t.Duration &
                      "</td><td class=""direction"">" & t.Direction & "</td><td class=""price"">" & Fmt(t.Price) & "</td><td class=""judge"">" & If(t.Status = "判定待ち", "", Fmt(t.Judge)) &
                      "</td><td class=""payout"">" & t.Payout & "</td><td class=""status"">" & t.Status & "</td></tr>")
        Next
        sb.Append("</table></div>")
        Return Page(sb.ToString())
    End Function

    Private Function Chart(ByVal asset As String) As String
        Dim hist As List(Of Double) = Rates(asset)
        Dim lo As Double = hist.Min(), hi As Double = hist.Max()
        Dim points As New List(Of String)
        For i As Integer = 0 To hist.Count - 1
            Dim y As Double = If(hi = lo, 50, 100 - (hist(i) - lo) / (hi - lo) * 100)
            points.Add((i * 5).ToString(CultureInfo.InvariantCulture) & "," & y.ToString("0.0", CultureInfo.InvariantCulture))
        Next
        Return "<p>" & asset & "</p><svg width=""300"" height=""100""><polyline fill=""none"" stroke=""blue"" points=""" & String.Join(" ", points) & """/></svg>"
    End Function

    Private Function Options(ByVal id As String, ByVal name As String, ByVal items As IEnumerable(Of String)) As String
        Return "<select id=""" & id & """ name=""" & name & """>" & String.Concat(items.Select(Function(x) "<option>" & x & "</option>")) & "</select>"
    End Function

    Private Function Page(ByVal body As String) As String
        Return "<!DOCTYPE html><html><head><meta charset=""utf-8""><title>HighLow</title></head><body>" & body & "</body></html>"
    End Function

    Private Function Fmt(ByVal value As Double) As String
        Return value.ToString("F" & Digits(value), CultureInfo.InvariantCulture)
    End Function

#End Region

#Region "入出力"

    Private Function ReadForm(ByVal req As HttpListenerRequest) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        If Not req.HasEntityBody Then Return form
        Dim body As String
        Using r As New StreamReader(req.InputStream, Encoding.UTF8)
            body = r.ReadToEnd()
        End Using
        For Each pair As String In body.Split("&"c)
            Dim kv() As String = pair.Split(New Char() {"="c}, 2)
            If kv.Length = 2 Then form(Unescape(kv(0))) = Unescape(kv(1))
        Next
        Return form
    End Function

    Private Function Unescape(ByVal s As String) As String
        Return Uri.UnescapeDataString(s.Replace("+", " "))
    End Function

    Private Function Value(ByVal form As Dictionary(Of String, String), ByVal key As String) As String
        Return If(form.ContainsKey(key), form(key).Trim(), "")
    End Function

    Private Sub Send(ByVal ctx As HttpListenerContext, ByVal text As String, Optional ByVal contentType As String = "text/html")
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(text)
        ctx.Response.ContentType = contentType & "; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

#End Region

End Module
