' Cleans numeric text typed as strings and reformats it with thousands separators.
' kanmaDecimalFormat trims the input, strips commas, and passes it through removeIllegalChar,
' which runs the minus check and then the dot check. It then formats the value as Decimal with a
' format string, "N1" by default. kanmaFormat does no character cleanup and formats as Long with
' "N0". Callers must not pass Nothing, because Trim would throw a NullReferenceException.
Imports System.Text

Module CommonModule

    ''' <summary>
    ''' 小数点表示のための表示桁数（少数第一位まで表示）
    ''' </summary>
    Private Const DECIMAL_POINT_DIGIT_ONE As String = "N1"

    ''' <summary>
    ''' 小数変換を行い、カンマ付きの文字列を返す
    ''' </summary>
    ''' <param name="str">変換したい文字列</param>
    ''' <returns>カンマ付きの文字列</returns>
    Public Function kanmaDecimalFormat(ByVal str As String) As String
        ' With the default "N1", "1234.56" becomes "1,234.6" under a culture that uses comma
        ' grouping.
        Return kanmaDecimalFormat(str, DECIMAL_POINT_DIGIT_ONE)
    End Function

    ''' <summary>
    ''' 小数変換を行い、カンマ付きの文字列を返す
    ''' </summary>
    ''' <param name="str">変換したい文字列</param>
    ''' <param name="digit">表示する桁数</param>
    ''' <returns>カンマ付きの文字列</returns>
    Public Function kanmaDecimalFormat(ByVal str As String, ByVal digit As String) As String

        ' 先頭と末尾の空白が除去された文字列に変換
        Dim trimStr As String = str.Trim()

        ' 空白の場合そのまま返す
        If trimStr.Length = 0 Then
            Return ""
        End If

        ' カンマを除去
        Dim excludeKanmaStr As String = trimStr.Replace(",", "")
        ' 空白の場合そのまま返す
        If excludeKanmaStr = "" Then
            ' Reached when the input consists only of commas, such as ",,,".
            Return excludeKanmaStr
        End If

        ' 変換前の文字列の不正文字を除去する
        excludeKanmaStr = removeIllegalChar(excludeKanmaStr)
        ' 空白の場合は空白を返す
        If excludeKanmaStr.Length = 0 Then
            ' Text made only of minus signs and dots, such as "-.-", is reduced to "" by
            ' removeIllegalChar and stops here.
            Return ""
        End If

        ' Letters survive removeIllegalChar, so input such as "12a" makes CDec throw. A value
        ' outside the Decimal range also throws, and either case yields "".
        Try
            ' カンマを除く書式を適用（小数表示）
            excludeKanmaStr = CDec(excludeKanmaStr).ToString(digit)
        Catch
            excludeKanmaStr = ""
        End Try

        Return excludeKanmaStr

    End Function

    ''' <summary>
    ''' 不正文字を除去する
    ''' </summary>
    ''' <param name="str">除去したい文字列</param>
    ''' <returns>不正文字を除去した文字列</returns>
    Public Function removeIllegalChar(ByVal str As String) As String

        If String.IsNullOrEmpty(str) Then
            ' Nothing or "" is handed back unchanged, so the later Replace calls never see
            ' Nothing.
            Return str
        End If

        ' 不正な位置にあるマイナス文字を除去
        Dim removedMinusStr As String = removeMinusCharOfIllegalIndex(str)
        ' 不正な位置にあるドット文字を除去
        Dim removeDotStr As String = removeDotCharOfIllegalIndex(removedMinusStr)

        ' マイナスとドットの除去文字のみの場合に空白している場合
        If removeDotStr.Replace("-", "").Replace(".", "") = "" Then
            ' 空白を返す
            removeDotStr = ""
        End If

        ' 除去後の文字を返す
        Return removeDotStr

    End Function

    ''' <summary>
    ''' 不正な位置にあるマイナス文字を除去する
    ''' </summary>
    ''' <param name="str">チェック対象の文字列</param>
    ''' <returns>不正文字を除去した文字列</returns>
    Public Function removeMinusCharOfIllegalIndex(ByVal str As String) As String

        If String.IsNullOrEmpty(str) Then
            Return str
        End If

        ' マイナス文字フラグ
        Dim isMinus As Boolean = False
        ' 文字開始位置が先頭の場合
        If str.StartsWith("-") Then
            ' マイナスフラグON
            isMinus = True
        End If

        ' マイナス文字を除去
        str = str.Replace("-", "")

        ' マイナスフラグ
        If isMinus Then
            ' 先頭の位置にマイナス文字を付与する
            Dim sb As New StringBuilder
            ' The sign is kept only if the text started with "-". For example, "-1-2" becomes
            ' "-12", while "1-2" becomes "12".
            sb.Append("-")
            sb.Append(str)
            str = sb.ToString()
        End If

        ' マイナス文字のみの場合
        If str.Equals("-") Then
            ' 空白にする
            str = ""
        End If

        ' A lone "-" input becomes "" after stripping, gets its sign back as "-", and is then
        ' blanked by the check above.
        Return str

    End Function

    ''' <summary>
    ''' 不正な位置にあるドット文字を除去する
    ''' </summary>
    ''' <param name="str">チェック対象の文字列</param>
    ''' <returns>不正文字を除去した文字列</returns>
    Public Function removeDotCharOfIllegalIndex(ByVal str As String) As String

        If String.IsNullOrEmpty(str) Then
            Return str
        End If

        ' ドットの最右結果を取得
        Dim idx As Integer = str.LastIndexOf(".")

        ' ドットの位置が存在しない場合そのまま返す
        If idx < 0 Then
            ' Text without a dot needs no change.
            Return str
        End If

        ' ドットの位置の前と後の文字を分割
        Dim front As String = str.Substring(0, idx)
        ' Only the last dot is kept as the decimal point. For example, "1.2.3" splits into front
        ' "1.2" and back "3", which gives "12.3".
        Dim back As String = str.Substring(idx + 1)
        ' ドットの位置より前の文字からドット文字を除去
        front = front.Replace(".", "")

        Dim sb As New StringBuilder
        sb.Append(front)
        sb.Append(".")
        sb.Append(back)
        ' 変換後
        str = sb.ToString()

        ' ドットの文字のみの場合
        If str.Equals(".") Then
            ' 空白にする
            str = ""
        End If

        ' A lone "." is blanked, while "5." and ".5" are kept.
        Return str

    End Function

    ''' <summary>
    ''' カンマ付きの文字列を返す
    ''' </summary>
    ''' <param name="str">変換したい文字列</param>
    ''' <returns>カンマ付きの文字列</returns>
    Public Function kanmaFormat(ByVal str As String) As String

        ' 先頭と末尾の空白が除去された文字列に変換
        Dim trimStr As String = str.Trim()

        ' 空白の場合そのまま返す
        If trimStr.Length = 0 Then
            Return ""
        End If

        ' カンマを除去
        Dim excludeKanmaStr As String = trimStr.Replace(",", "")
        ' 空白の場合そのまま返す
        If excludeKanmaStr = "" Then
            ' Same as above: comma-only input such as ",," returns "".
            Return excludeKanmaStr
        End If

        ' CLng rounds fractions, so "1234.6" gives "1,235". When conversion fails, the catch keeps
        ' the comma-stripped text, so "1,2a" is returned as "12a".
        Try
            ' カンマを除く書式を適用
            excludeKanmaStr = CLng(excludeKanmaStr).ToString("N0")
        Catch
            If excludeKanmaStr.Length = 0 Then
                excludeKanmaStr = ""
            End If
        End Try

        Return excludeKanmaStr

    End Function

End Module
