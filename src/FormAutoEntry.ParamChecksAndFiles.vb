' Validates, saves and restores the settings of this form, and moves its trade-history grid to and
' from text. checkParam runs the folder check, then checkRequiredParam, checkHourSettingUnit and
' two cross-field rules, stopping at the first failure with a message box. getWriteParamData turns
' the parameter control arrays into eight LF-separated lines, and setWriteParamData reads those
' eight lines back by position, so the two must change together. exportTransInfoData and
' importTransInfoData do the same for dgvAutoEntryInfo behind a header line.
' writeAutoEntryToolData and readAutoEntryToolData move these strings through the Scripting
' FileSystemObject, and btnParamSave_Click joins the parameter writer to a save dialog.
Option Explicit On
Imports System.IO.Compression

Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

#Region "初期処理"

    ''' <summary>
    ''' Builds a two-column DataTable from RowLineNotifyDataArray, where column 0 of each array row
    ''' becomes the value and column 1 the displayed name, then binds it to the combo.
    ''' </summary>
    Private Sub createCmbLineNotify(ByVal cmbLineNotify As ComboBox)
        Dim dt As New DataTable
        dt.Columns.Add(CMB_COL_NAME, GetType(String))
        dt.Columns.Add(CMB_COL_VALUE, GetType(String))
        dt.AcceptChanges()

        For cnt As Integer = 0 To RowLineNotifyDataArray.GetLength(0) - 1
            Dim r As DataRow = dt.NewRow()
            r(CMB_COL_VALUE) = RowLineNotifyDataArray(cnt, 0)
            r(CMB_COL_NAME) = RowLineNotifyDataArray(cnt, 1)
            dt.Rows.Add(r)
        Next

        cmbLineNotify.DataSource = dt
        cmbLineNotify.DisplayMember = CMB_COL_NAME
        cmbLineNotify.ValueMember = CMB_COL_VALUE
        ' This runs after binding because the combo has no items before DataSource is set; an
        ' index outside the row count makes the setter throw.
        cmbLineNotify.SelectedIndex = DEFAULT_LINE_SEND_CONTENT

    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. Each failure shows its own message and returns
    ''' False at once, so only the first problem found is reported.
    ''' </summary>
    Private Function checkParam() As Boolean
        Try
            ' An empty Dir result means the folder was not found. "MQL4" must appear in the last
            ' five characters, so a path ending "\MQL4" or "MQL4\" passes.
            If Dir(Me.tbMqlFolder.Text, FileAttribute.Directory) = "" Or InStr(Strings.Right(Me.tbMqlFolder.Text, 5), "MQL4") = 0 Then
                MessageBox.Show("【基本動作設定】「MQL4フォルダ」が存在する（間違っていないか）か確認をお願い致します。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Catch ex As Exception
            ' Dir throws on a malformed path, and that case gets this message instead of the
            ' not-found one.
            MessageBox.Show("【基本動作設定】「MQL4フォルダ」はフォルダパスではございません。確認をお願いします。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        ' The required-field check runs before the numeric checks below. It skips a disabled
        ' tbMartinCount, so an empty one counts as 0 there.
        Dim chkStr As String = Me.checkRequiredParam()
        If chkStr <> "" Then
            MessageBox.Show("以下のパラメータが入力（空白）されておりません。入力を確認後、再度、起動ボタンを押下してください" & vbCrLf & chkStr, "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        chkStr = Me.checkHourSettingUnit()
        If chkStr <> "" Then
            MessageBox.Show(chkStr, "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Val gives 0 for empty or non-numeric text, so only a positive martingale count combined
        ' with history retrieval turned off is rejected.
        If Val(Me.tbMartinCount.Text) > 0 And Me.rbGetHistory_OFF.Checked = True Then
            MessageBox.Show("マーチン回数を指定する場合、取引履歴の取得を「TRUE」にする必要があります。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Any LINE notify choice other than NONE also needs history retrieval turned on.
        If Not Me.cmbLineNotifyContent.SelectedIndex = ENUM_LINENOTIFY.NONE And Me.rbGetHistory_OFF.Checked = True Then
            MessageBox.Show("LINE通知を指定する場合、取引履歴の取得を「TRUE」にする必要があります。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 必須項目が入力されているかチェックを行います。
    ''' </summary>
    ''' <returns>エラー情報（チェクエラーが存在しない場合、戻り値は[""]となります。</returns>
    Private Function checkRequiredParam() As String
        'チェック対象項目を配列に格納する
        Dim tbChkArray() As TextBox = {Me.tbHighlowUserId, _
                                        Me.tbHighlowPassword, _
                                        Me.tbEntryMoney, _
                                        Me.tbRetryCount, _
                                        Me.tbRetryTime, _
                                        Me.tbGetHistoryTime, _
                                        Me.tbMartinCount, _
                                        Me.tbMartinMagnification, _
                                        Me.tbParlayCount, _
                                        Me.tbParlayMagnification, _
                                        Me.tbAutoEntryRestart, _
                                        Me.tbMT4EntryNum, _
                                        Me.tbJudgeMaxEntry, _
                                        Me.tbLineNotifyToken _
                                        }

        '空白の場合、エラーメッセージ表示用の項目名称を格納
        Dim lbChkArray() As Label = {Me.lHighlowUserId, _
                                        Me.lHighlowPassword, _
                                        Me.lEntryMoney, _
                                        Me.lRetryCount, _
                                        Me.lRetryTime, _
                                        Me.lGetHistoryTime, _
                                        Me.lMartinCount, _
                                        Me.lMartinMagnification, _
                                        Me.lParlayCount, _
                                        Me.lParlayMagnification, _
                                        Me.lAutoEntryRestart, _
                                        Me.lMT4EntryNum, _
                                        Me.lJudgeMaxEntry, _
                                        Me.lLineNotifyToken _
                                        }
        ' tbChkArray and lbChkArray are matched by index, so each text box and its label must sit
        ' at the same position in both arrays. Adding to only one array shifts the names in the
        ' messages or throws.
        Dim errString As String = ""
        For cnt As Integer = 0 To tbChkArray.Count() - 1
            ' Disabled boxes are skipped. Each empty enabled box adds a full-width bullet, its
            ' label text and CRLF, so two empty fields give a two-line list.
            If tbChkArray(cnt).Enabled And tbChkArray(cnt).Text = "" Then
                errString = errString & "　・　" & lbChkArray(cnt).Text & vbCrLf
            End If
        Next

        Return errString

    End Function

    ''' <summary>
    ''' 自動エントリー稼働設定(個別稼働)の各通貨毎に異なる稼働時間を設定した。
    ''' </summary>
    ''' <returns>エラー文言（不備がない場合""）</returns>
    Private Function checkHourSettingUnit() As String
        ' errStr_1 collects missing partner times and errStr_2 reversed ranges. Missing partners
        ' are returned first, so reversed ranges are reported only once every pair is complete.
        Dim errStr_1 As String = ""
        Dim errStr_2 As String = ""
        Const EmptyTime = ""

        Dim opTimeArray() As String
        Dim HourAry As New Hashtable()
        Dim SymbolAry As New Hashtable
        ' Collects every TextBox on the tab, keyed by control Name, with its current text.
        For Each ctl As Control In tabPageHourSetting_Unit.Controls()
            If TypeOf ctl Is TextBox Then
                HourAry.Add(ctl.Name, ctl.Text)
            End If
        Next
        ' Maps each CnvMT4_Symbol entry to the label text at the same index in LabelSymbolAry, for
        ' use in the messages.
        For cnt = 0 To AutoEntryConst.CnvMT4_Symbol.Length - 1
            SymbolAry.Add(AutoEntryConst.CnvMT4_Symbol(cnt), LabelSymbolAry(cnt).Text)
        Next

        For Each key As String In HourAry.Keys
            If HourAry.Item(key) <> "" Then
                'A列の場合、Bの時間と比較。●0が先なので
                Dim val_chk As String
                Dim iColNum As Integer
                ' The last character of the name is the column number, so only single-digit
                ' suffixes work. Odd n pairs with n+1 and even n with n-1; for example "a_S_3"
                ' pairs with "a_S_4", and "a_S_4" with "a_S_3".
                iColNum = CInt(Strings.Right(key, 1))
                Dim iColNum_Linked As Integer
                If iColNum Mod 2 = 1 Then
                    iColNum_Linked = iColNum + 1
                Else
                    iColNum_Linked = iColNum - 1
                End If
                val_chk = key.Substring(0, key.Length - 1) & CStr(iColNum_Linked)

                ' The second underscore-separated part of the partner name is the symbol key used
                ' to look up the currency label.
                opTimeArray = Split(val_chk, "_")
                ' When only one side of a pair is filled, only the filled side is visited here, so
                ' the pair gets one entry, numbered by its empty side.
                If HourAry.Item(val_chk) = EmptyTime Then
                    errStr_1 = errStr_1 & vbCrLf & "通貨：" & SymbolAry(opTimeArray(1)) & " の稼働時間[" & iColNum_Linked & "]番目"
                Else
                    ' Only the odd (start) side compares, so each complete pair is checked once.
                    ' The values are compared as text, and an equal start and end counts as
                    ' reversed.
                    If (iColNum Mod 2) = 1 AndAlso (HourAry.Item(key) >= HourAry.Item(val_chk)) Then
                        errStr_2 = errStr_2 & vbCrLf & "通貨：" & SymbolAry(opTimeArray(1)) & " の稼働時間[" & iColNum & "]番目"
                    End If
                End If
                opTimeArray = Nothing
            End If
        Next
        If errStr_1 <> "" Then
            errStr_1 = "以下の稼働設定（個別稼働）時間が未設定（空白）です。" & errStr_1
            Return errStr_1
        End If
        If errStr_2 <> "" Then
            errStr_2 = "以下の稼働設定（個別稼働）の開始時間、終了時間が逆転しています。" & errStr_2
            Return errStr_2
        End If

        Return ""
    End Function

    ''' <summary>
    ''' 時間入力のテキストボックスに数値チェック処理を行う。
    ''' </summary>
    Private Sub setTimeKeyEvent()
        ' Attaches the key and leave handlers to every TextBox on the tab; calling this a second
        ' time would attach them twice.
        For Each ctl As Control In tabPageHourSetting_Unit.Controls()
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.KeyPress, AddressOf tbTime_KeyPress
                AddHandler ctl.Leave, AddressOf tbTime_Leave
            End If
        Next
    End Sub

    ''' <summary>
    ''' Produces eight lines in a fixed order: text boxes, radio buttons, combos, entry conditions,
    ''' priorities, weekdays, unchecked hour cells and per-currency times. setWriteParamData relies
    ''' on this order.
    ''' </summary>
    Private Function getWriteParamData() As String
        '各項目のテキストと値をCSVファイルへの書き込み用に取得する
        Dim paramDataLine As String = ""
        Dim i As Integer

        For i = 0 To TbParamAry.Length - 1
            ' Commas are removed so that text like "1,000" is stored as "1000" and does not split
            ' into two fields. On load, tbNumber_Leave adds the grouping back.
            paramDataLine = paramDataLine & TbParamAry(i).Text.Replace(",", "") & ","
        Next
        ' TrimEnd strips every trailing comma, not just one. If the last text boxes are empty the
        ' line ends early, and on load those boxes keep their current text.
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        For i = 0 To RadioBtnParamAry.Length - 1
            ' Booleans are written as "True" or "False", which CBool reads back.
            paramDataLine = paramDataLine & RadioBtnParamAry(i).Checked & ","
        Next
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        For i = 0 To CmbParamAry.Length - 1
            paramDataLine = paramDataLine & CmbParamAry(i).SelectedIndex & ","
        Next
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        'エントリー条件関連情報の設定
        For i = 0 To CmbETimeAry.Length - 1
            ' Each entry-condition row is written as time-spread-direction indexes joined by
            ' hyphens. CmbSpreadAry and CmbEDirAry must be at least as long as CmbETimeAry.
            paramDataLine = paramDataLine & CmbETimeAry(i).SelectedIndex & "-"
            paramDataLine = paramDataLine & CmbSpreadAry(i).SelectedIndex & "-"
            paramDataLine = paramDataLine & CmbEDirAry(i).SelectedIndex & ","
        Next
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        'エントリー優先順位の設定
        For i = 0 To CmbEPriorityAry.Length - 1
            paramDataLine = paramDataLine & CmbEPriorityAry(i).SelectedIndex & ","
        Next
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        'エントリーする曜日
        For i = 0 To CheckBWeekAry.Length - 1
            paramDataLine = paramDataLine & CheckBWeekAry(i).Checked & ","
        Next
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        'エントリーする時間帯（時間）
        Dim isChecked As Boolean
        ' Only unchecked cells are written, as "row-col", so an all-checked grid gives an empty
        ' line. On load, the listed cells are set False and all other cells are left as they are.
        For rCnt As Integer = OpeHoursStartTimeNo To OpeHoursEndTimeRowNo
            For cCnt As Integer = OpeHoursTAllColumNo To OpeHoursTEndColumNo
                isChecked = CBool(dgvOperatingHours.Rows.Item(rCnt).Cells(cCnt).Value)
                If isChecked = False Then
                    paramDataLine = paramDataLine & rCnt & "-" & cCnt & ","
                End If
            Next
        Next
        paramDataLine = paramDataLine.TrimEnd(","c) & vbLf

        '自動エントリー稼働設定(個別稼働)の時間
        For Each ctl As Control In tabPageHourSetting_Unit.Controls()
            If TypeOf ctl Is TextBox And ctl.Text <> "" Then
                ' Written as name-text pairs. This last line has no trailing LF.
                paramDataLine = paramDataLine & ctl.Name & "-" & ctl.Text & ","
            End If
        Next
        paramDataLine = paramDataLine.TrimEnd(","c)

        Return paramDataLine
    End Function

    ''' <summary>
    ''' Any exception, such as a missing line, bad number or short array, returns False. Controls
    ''' assigned before the error keep their new values.
    ''' </summary>
    Private Function setWriteParamData(ByVal paramStr As String) As Boolean
        '読み込んだパラメーター文字列を各項目に設定する
        Dim dataValueAll() As String
        Try
            ' Indexes 0 to 7 of dataValueAll correspond to the eight lines of getWriteParamData.
            dataValueAll = Split(paramStr, vbLf)

            ' 基本動作設定の値を代入
            Dim dataValues() As String = Split(dataValueAll(0), ",")
            For i = 0 To dataValues.Length - 1
                Me.TbParamAry(i).Text = dataValues(i)
                ' Only values that are numeric and have no decimal point go through
                ' tbNumber_Leave, which is called directly with Nothing for its event arguments.
                If IsNumeric(Me.TbParamAry(i).Text) And Me.TbParamAry(i).Text.IndexOf(".") < 0 Then
                    '省略チェック(小数点を含まない場合、3桁区切り解除後数字の場合、カンマつけ書式にする）
                    tbNumber_Leave(TbParamAry(i), Nothing)
                End If
            Next
            dataValues = Nothing

            dataValues = Split(dataValueAll(1), ",")
            For i = 0 To dataValues.Length - 1
                Me.RadioBtnParamAry(i).Checked = CBool(dataValues(i))
            Next
            dataValues = Nothing

            dataValues = Split(dataValueAll(2), ",")
            ' The loop is bounded by CmbParamAry, not by the stored data, so a line with fewer
            ' values throws and the load returns False.
            For i = 0 To CmbParamAry.Length - 1
                Me.CmbParamAry(i).SelectedIndex = CInt(dataValues(i))
            Next
            ' Called directly, with Nothing for both arguments, once all combos have been set.
            Call cmbLineNotifyContent_SelectedIndexChanged(Nothing, Nothing)
            dataValues = Nothing

            dataValues = Split(dataValueAll(3), ",")
            For i = 0 To dataValues.Length - 1
                ' Entries equal to "5-0-0" are skipped, leaving those three combos unchanged.
                If dataValues(i) <> "5-0-0" Then
                    Dim entryValues As String() = Split(dataValues(i), "-")
                    Me.CmbETimeAry(i).SelectedIndex = CInt(entryValues(0))
                    Me.CmbSpreadAry(i).SelectedIndex = CInt(entryValues(1))
                    Me.CmbEDirAry(i).SelectedIndex = CInt(entryValues(2))
                    entryValues = Nothing
                End If
            Next
            dataValues = Nothing

            dataValues = Split(dataValueAll(4), ",")
            For i = 0 To dataValues.Length - 1
                ' A stored DEFAULT_ENTRY_PRIORITY_INDEX is skipped, leaving that priority combo unchanged.
                If CDbl(dataValues(i)) <> DEFAULT_ENTRY_PRIORITY_INDEX Then
                    Me.CmbEPriorityAry(i).SelectedIndex = CInt(dataValues(i))
                End If
            Next
            dataValues = Nothing

            dataValues = Split(dataValueAll(5), ",")
            For i = 0 To dataValues.Length - 1
                Me.CheckBWeekAry(i).Checked = CBool(dataValues(i))
            Next
            dataValues = Nothing

            dataValues = Split(dataValueAll(6), ",")
            For i = 0 To dataValues.Length - 1
                ' When no cells were saved, Split returns one empty element, so this test skips
                ' the loop body.
                If dataValues(0) <> "" Then
                    Dim cellValues As String() = Split(dataValues(i), "-")
                    Me.dgvOperatingHours.Rows(CInt(cellValues(0))).Cells(CInt(cellValues(1))).Value = False
                    cellValues = Nothing
                End If
            Next
            dataValues = Nothing

            dataValues = Split(dataValueAll(7), ",")
            For i = 0 To dataValues.Length - 1
                Dim opAry As String() = Split(dataValues(i), "-")
                ' Controls.Item returns Nothing for an unknown or empty name. Stale names in a
                ' file, and an empty line, are therefore ignored.
                Dim ctl As Control = tabPageHourSetting_Unit.Controls.Item(opAry(0))
                If ctl IsNot Nothing Then
                    CType(ctl, TextBox).Text = opAry(1)
                End If
                opAry = Nothing
            Next
            dataValues = Nothing

        Catch ex As Exception
            dataValueAll = Nothing
            Return False
        End Try
        dataValueAll = Nothing
        Return True

    End Function

#End Region

#Region "取引情報処理"

    ''' <summary>
    ''' Writes a header from the column headers TransView_No through TransView_TransInfo, then one
    ''' comma-separated line per grid row.
    ''' </summary>
    Private Function exportTransInfoData() As String
        Dim info As New System.Text.StringBuilder
        Dim rCnt, cCnt As Integer
        For cCnt = TransView_No To TransView_TransInfo
            info.Append(Me.dgvAutoEntryInfo.Columns(cCnt).HeaderText.Trim & ",")
        Next
        info.Append(vbLf)

        For rCnt = 0 To Me.dgvAutoEntryInfo.RowCount - 1
            For cCnt = TransView_No To TransView_TransInfo
                ' Empty cells, and cells with no value (compared late-bound with ""), become empty
                ' fields.
                If Me.dgvAutoEntryInfo.Rows.Item(rCnt).Cells(cCnt).Value = "" Then
                    info.Append(",")
                ElseIf cCnt = TransView_EntryMoney Or cCnt = TransView_Payout Then
                    ' Amount columns 9 and 10 have their commas removed so they do not split into
                    ' extra fields, and their "\" prefix so the import sees a number.
                    info.Append(Me.dgvAutoEntryInfo.Rows.Item(rCnt).Cells(cCnt).Value.Replace(",", "").Replace("\", "") & ",")
                Else
                    info.Append(Me.dgvAutoEntryInfo.Rows.Item(rCnt).Cells(cCnt).Value & ",")
                End If
            Next
            info.Append(vbLf)
        Next
        ' Removes the comma before each LF, so no line ends with a comma.
        Return info.ToString.Replace("," & vbLf, vbLf)

    End Function

    ''' <summary>
    ''' Index 0 is the header line and is skipped. Rows are collected first and added in one
    ''' AddRange, so a parse error leaves the grid unchanged and returns False.
    ''' </summary>
    Private Function importTransInfoData(ByVal tInfoStr As String) As Boolean
        '取引情報の文字列をデータグリッドへ読み込む
        Dim addDataRows As New System.Collections.Generic.List(Of DataGridViewRow)
        Dim allData() As String
        Try
            allData = Split(tInfoStr, vbLf)
            For i = 1 To allData.Length - 1
                ' Blank lines, such as the one after the final LF, are skipped.
                If allData(i) = "" Then
                    Continue For
                End If
                Dim rCells As New DataGridViewRow
                rCells.CreateCells(Me.dgvAutoEntryInfo)
                Dim cnvData() As String = Split(allData(i), ",")
                ' A line with too few fields still adds a row, with all its cells left empty.
                If cnvData.Length > TransView_TransInfo Then
                    For j = TransView_No To TransView_TransInfo
                        If j = TransView_EntryMoney Or j = TransView_Payout Then
                            If IsNumeric(cnvData(j)) Then
                                ' Numeric amounts get the "\" prefix and kanmaFormat grouping
                                ' back, which reverses what exportTransInfoData removed.
                                rCells.Cells(j).Value = "\" & CommonModule.kanmaFormat(cnvData(j))
                            Else
                                rCells.Cells(j).Value = cnvData(j)
                            End If
                        Else
                            rCells.Cells(j).Value = cnvData(j)
                        End If
                    Next
                End If
                cnvData = Nothing
                addDataRows.Add(rCells)
            Next
            Me.dgvAutoEntryInfo.Rows.AddRange(addDataRows.ToArray)
            allData = Nothing
        Catch ex As Exception
            allData = Nothing
            Return False
        End Try

        Return True

    End Function

#End Region

#Region "ファイル出力処理"

    '''<summary>
    '''文字列を指定された形式でファイルに書き込む関数です。
    '''書き込み成功でTrue返却。失敗でFalse返却。
    '''</summary>
    Private Function writeAutoEntryToolData(ByRef cnfData As String, ByVal filePath As String) As Boolean
        ' OpenTextFile is called with create set to True and ForWriting, so a missing file is
        ' created and an existing one is overwritten. Any COM or IO error returns False.
        Dim objFSO As Object
        Try
            'FileSystemObjectオブジェクトを生成            
            objFSO = CreateObject("Scripting.FileSystemObject")

            'ファイルを開く()
            Dim _fStream As Scripting.TextStream = objFSO.OpenTextFile(filePath, Scripting.IOMode.ForWriting, True)

            '文字列書き込み
            _fStream.Write(cnfData)
            _fStream.Close()
            _fStream = Nothing
            objFSO = Nothing

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    '''<summary>
    '''文字列を指定されたファイルから読み込み、文字列を返却する関数です。
    '''ファイルが見つからない場合（ファイルの更新、新規作成の場合）、長さ0の文字列を返却。
    '''読み込みエラーの場合も長さ0の文字列を返却。
    '''</summary>
    Private Function readAutoEntryToolData(ByVal filePath As String) As String
        ' A missing file and a read error both return "", so callers cannot tell them apart from
        ' an empty file.
        Dim objFSO As Object
        Dim returnStr As String = ""

        If Not System.IO.File.Exists(filePath) Then
            Return ""
        End If

        Dim _fStream As Scripting.TextStream = Nothing
        Try
            'FileSystemObjectオブジェクトを生成            
            objFSO = CreateObject("Scripting.FileSystemObject")

            'ファイルを開く()
            _fStream = objFSO.OpenTextFile(filePath, Scripting.IOMode.ForReading, False)

            '全ての文字列を読み込み
            returnStr = _fStream.ReadAll()
            _fStream.Close()
            _fStream = Nothing
            objFSO = Nothing

        Catch ex As Exception
            ' Closes the stream if it was opened before the error.
            If _fStream IsNot Nothing Then _fStream.Close()
            Return ""
        End Try
        Return returnStr

    End Function

#End Region

    ''' <summary>
    ''' Asks for confirmation, shows a save dialog and writes the output of getWriteParamData to the
    ''' chosen file, reporting success or failure.
    ''' </summary>
    Private Sub btnParamSave_Click(sender As Object, e As EventArgs) Handles btnParamSave.Click
        Dim yesOrNo = MessageBox.Show("現在のパラメーターをファイルへ保存することができます。" + vbNewLine + "パラメーターの保存を行いますか？", _
                                        "AutoEntry Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        If yesOrNo <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim savefile As New SaveFileDialog()
        ' The default file name carries today's date in yyyyMMdd form; the .cnf filter supplies
        ' the extension.
        savefile.FileName = "mi_autoentry_exe_" + DateTime.Now.ToString("yyyyMMdd")
        ' Starts in a ToolData folder under the process's current directory, which is not
        ' necessarily the executable's folder.
        savefile.InitialDirectory = System.Environment.CurrentDirectory & "\ToolData"
        savefile.Filter = _
        "cnfファイル(*.cnf)|*.cnf|すべてのファイル(*.*)|*.*"
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Not Me.writeAutoEntryToolData(Me.getWriteParamData(), savefile.FileName) Then
                MessageBox.Show("パラメーターファイルの保存に失敗しました。", "AutoEntry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            MessageBox.Show("パラメーターファイルを保存しました。", "AutoEntry Info", MessageBoxButtons.OK, MessageBoxIcon.None)

        End If

    End Sub

End Class
