Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'lChartShow
        '
        Me.lChartShow.Location = New System.Drawing.Point(490, 390)
        Me.lChartShow.Name = "lChartShow"
        Me.lChartShow.Size = New System.Drawing.Size(280, 30)
        Me.lChartShow.TabIndex = 24
        Me.lChartShow.Text = "ハイローチャート表示"
        Me.lChartShow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lParlayTiming
        '
        Me.lParlayTiming.BackColor = System.Drawing.Color.Azure
        Me.lParlayTiming.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lParlayTiming.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lParlayTiming.Location = New System.Drawing.Point(490, 326)
        Me.lParlayTiming.Name = "lParlayTiming"
        Me.lParlayTiming.Size = New System.Drawing.Size(280, 30)
        Me.lParlayTiming.TabIndex = 22
        Me.lParlayTiming.Text = "パーレー法タイミング　次のサイン（同通貨、全通貨）"
        Me.lParlayTiming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lParlayMagnification
        '
        Me.lParlayMagnification.BackColor = System.Drawing.Color.Azure
        Me.lParlayMagnification.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lParlayMagnification.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lParlayMagnification.Location = New System.Drawing.Point(490, 294)
        Me.lParlayMagnification.Name = "lParlayMagnification"
        Me.lParlayMagnification.Size = New System.Drawing.Size(280, 30)
        Me.lParlayMagnification.TabIndex = 21
        Me.lParlayMagnification.Text = "パーレー法倍率 （エントリー金額×回数×倍率）>1.0"
        Me.lParlayMagnification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lParlayCount
        '
        Me.lParlayCount.BackColor = System.Drawing.Color.Azure
        Me.lParlayCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lParlayCount.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lParlayCount.Location = New System.Drawing.Point(490, 263)
        Me.lParlayCount.Name = "lParlayCount"
        Me.lParlayCount.Size = New System.Drawing.Size(280, 30)
        Me.lParlayCount.TabIndex = 20
        Me.lParlayCount.Text = "パーレー法回数  0:なし　>1 上限回数なし"
        Me.lParlayCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMartinPriority
        '
        Me.lMartinPriority.BackColor = System.Drawing.Color.Azure
        Me.lMartinPriority.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lMartinPriority.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lMartinPriority.Location = New System.Drawing.Point(490, 231)
        Me.lMartinPriority.Name = "lMartinPriority"
        Me.lMartinPriority.Size = New System.Drawing.Size(280, 30)
        Me.lMartinPriority.TabIndex = 19
        Me.lMartinPriority.Text = "新規エントリーより次足マーチンを優先"
        Me.lMartinPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMartinTiming
        '
        Me.lMartinTiming.BackColor = System.Drawing.Color.Azure
        Me.lMartinTiming.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lMartinTiming.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lMartinTiming.Location = New System.Drawing.Point(490, 199)
        Me.lMartinTiming.Name = "lMartinTiming"
        Me.lMartinTiming.Size = New System.Drawing.Size(280, 30)
        Me.lMartinTiming.TabIndex = 18
        Me.lMartinTiming.Text = "マーチンタイミング　次足 or 次のサイン"
        Me.lMartinTiming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMartinMagnification
        '
        Me.lMartinMagnification.BackColor = System.Drawing.Color.Azure
        Me.lMartinMagnification.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lMartinMagnification.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lMartinMagnification.Location = New System.Drawing.Point(490, 167)
        Me.lMartinMagnification.Name = "lMartinMagnification"
        Me.lMartinMagnification.Size = New System.Drawing.Size(280, 30)
        Me.lMartinMagnification.TabIndex = 17
        Me.lMartinMagnification.Text = "マーチン倍率 （エントリー金額×回数×倍率） > 1.0"
        Me.lMartinMagnification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMartinCount
        '
        Me.lMartinCount.BackColor = System.Drawing.Color.Azure
        Me.lMartinCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lMartinCount.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lMartinCount.Location = New System.Drawing.Point(490, 136)
        Me.lMartinCount.Name = "lMartinCount"
        Me.lMartinCount.Size = New System.Drawing.Size(280, 30)
        Me.lMartinCount.TabIndex = 16
        Me.lMartinCount.Text = "マーチン回数  0:なし　>1 上限回数なし"
        Me.lMartinCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEntryTimeout
        '
        Me.lEntryTimeout.BackColor = System.Drawing.Color.Azure
        Me.lEntryTimeout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lEntryTimeout.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lEntryTimeout.Location = New System.Drawing.Point(20, 454)
        Me.lEntryTimeout.Name = "lEntryTimeout"
        Me.lEntryTimeout.Size = New System.Drawing.Size(280, 30)
        Me.lEntryTimeout.TabIndex = 15
        Me.lEntryTimeout.Text = "時間切れ(1分未満)10分枠シフト 対象：5分/15分"
        Me.lEntryTimeout.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lGetHistoryTime
        '
        Me.lGetHistoryTime.BackColor = System.Drawing.Color.Azure
        Me.lGetHistoryTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lGetHistoryTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lGetHistoryTime.Location = New System.Drawing.Point(20, 422)
        Me.lGetHistoryTime.Name = "lGetHistoryTime"
        Me.lGetHistoryTime.Size = New System.Drawing.Size(280, 30)
        Me.lGetHistoryTime.TabIndex = 14
        Me.lGetHistoryTime.Text = "取引情報取得 待ち時間 基本：1,000ms"
        Me.lGetHistoryTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lRetryTime
        '
        Me.lRetryTime.BackColor = System.Drawing.Color.Azure
        Me.lRetryTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lRetryTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lRetryTime.Location = New System.Drawing.Point(20, 390)
        Me.lRetryTime.Name = "lRetryTime"
        Me.lRetryTime.Size = New System.Drawing.Size(280, 30)
        Me.lRetryTime.TabIndex = 13
        Me.lRetryTime.Text = "リトライ：約定拒否判断時間（ms） 基本：500ms"
        Me.lRetryTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lRetryCount
        '
        Me.lRetryCount.BackColor = System.Drawing.Color.Azure
        Me.lRetryCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lRetryCount.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lRetryCount.Location = New System.Drawing.Point(20, 358)
        Me.lRetryCount.Name = "lRetryCount"
        Me.lRetryCount.Size = New System.Drawing.Size(280, 30)
        Me.lRetryCount.TabIndex = 12
        Me.lRetryCount.Text = "リトライ：回数  0:なし　>1 上限回数なし"
        Me.lRetryCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lGetHistory
        '
        Me.lGetHistory.BackColor = System.Drawing.Color.Azure
        Me.lGetHistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lGetHistory.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lGetHistory.Location = New System.Drawing.Point(20, 326)
        Me.lGetHistory.Name = "lGetHistory"
        Me.lGetHistory.Size = New System.Drawing.Size(280, 30)
        Me.lGetHistory.TabIndex = 11
        Me.lGetHistory.Text = "取引履歴の取得 （FALSE：なし、TRUE：あり）"
        Me.lGetHistory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lExpiryDate
        '
        Me.lExpiryDate.BackColor = System.Drawing.Color.Azure
        Me.lExpiryDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lExpiryDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lExpiryDate.Location = New System.Drawing.Point(20, 294)
        Me.lExpiryDate.Name = "lExpiryDate"
        Me.lExpiryDate.Size = New System.Drawing.Size(280, 30)
        Me.lExpiryDate.TabIndex = 10
        Me.lExpiryDate.Text = "使用期限 （自動エントリー起動不可）"
        Me.lExpiryDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEntryStopMaxMoney
        '
        Me.lEntryStopMaxMoney.BackColor = System.Drawing.Color.Azure
        Me.lEntryStopMaxMoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lEntryStopMaxMoney.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lEntryStopMaxMoney.Location = New System.Drawing.Point(20, 263)
        Me.lEntryStopMaxMoney.Name = "lEntryStopMaxMoney"
        Me.lEntryStopMaxMoney.Size = New System.Drawing.Size(280, 30)
        Me.lEntryStopMaxMoney.TabIndex = 9
        Me.lEntryStopMaxMoney.Text = "エントリー停止金額 （上限） 空白:指定なし"
        Me.lEntryStopMaxMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEntryStopMinMoney
        '
        Me.lEntryStopMinMoney.BackColor = System.Drawing.Color.Azure
        Me.lEntryStopMinMoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lEntryStopMinMoney.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lEntryStopMinMoney.Location = New System.Drawing.Point(20, 231)
        Me.lEntryStopMinMoney.Name = "lEntryStopMinMoney"
        Me.lEntryStopMinMoney.Size = New System.Drawing.Size(280, 30)
        Me.lEntryStopMinMoney.TabIndex = 8
        Me.lEntryStopMinMoney.Text = "エントリー停止金額 （下限） 空白:指定なし"
        Me.lEntryStopMinMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEntryMoney
        '
        Me.lEntryMoney.BackColor = System.Drawing.Color.Azure
        Me.lEntryMoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lEntryMoney.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lEntryMoney.Location = New System.Drawing.Point(20, 199)
        Me.lEntryMoney.Name = "lEntryMoney"
        Me.lEntryMoney.Size = New System.Drawing.Size(280, 30)
        Me.lEntryMoney.TabIndex = 7
        Me.lEntryMoney.Text = "エントリー金額 （\1,000～\200,000）"
        Me.lEntryMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lHighlowPassword
        '
        Me.lHighlowPassword.BackColor = System.Drawing.Color.Azure
        Me.lHighlowPassword.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lHighlowPassword.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lHighlowPassword.Location = New System.Drawing.Point(20, 167)
        Me.lHighlowPassword.Name = "lHighlowPassword"
        Me.lHighlowPassword.Size = New System.Drawing.Size(280, 30)
        Me.lHighlowPassword.TabIndex = 6
        Me.lHighlowPassword.Text = "ハイロー：パスワード"
        Me.lHighlowPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lHighlowUserId
        '
        Me.lHighlowUserId.BackColor = System.Drawing.Color.Azure
        Me.lHighlowUserId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lHighlowUserId.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lHighlowUserId.Location = New System.Drawing.Point(20, 136)
        Me.lHighlowUserId.Name = "lHighlowUserId"
        Me.lHighlowUserId.Size = New System.Drawing.Size(280, 30)
        Me.lHighlowUserId.TabIndex = 5
        Me.lHighlowUserId.Text = "ハイロー：ログイン"
        Me.lHighlowUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMartinParlay
        '
        Me.lMartinParlay.BackColor = System.Drawing.Color.MediumBlue
        Me.lMartinParlay.ForeColor = System.Drawing.Color.White
        Me.lMartinParlay.Location = New System.Drawing.Point(490, 105)
        Me.lMartinParlay.Name = "lMartinParlay"
        Me.lMartinParlay.Size = New System.Drawing.Size(450, 30)
        Me.lMartinParlay.TabIndex = 4
        Me.lMartinParlay.Text = "■　マーチン／パーレー法（逆マーチン）設定"
        Me.lMartinParlay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lBaseSetting
        '
        Me.lBaseSetting.BackColor = System.Drawing.Color.MediumBlue
        Me.lBaseSetting.ForeColor = System.Drawing.Color.White
        Me.lBaseSetting.Location = New System.Drawing.Point(20, 105)
        Me.lBaseSetting.Name = "lBaseSetting"
        Me.lBaseSetting.Size = New System.Drawing.Size(450, 30)
        Me.lBaseSetting.TabIndex = 3
        Me.lBaseSetting.Text = "■　基本設定"
        Me.lBaseSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMqlFolder
        '
        Me.lMqlFolder.BackColor = System.Drawing.Color.MediumBlue
        Me.lMqlFolder.ForeColor = System.Drawing.Color.White
        Me.lMqlFolder.Location = New System.Drawing.Point(20, 20)
        Me.lMqlFolder.Name = "lMqlFolder"
        Me.lMqlFolder.Size = New System.Drawing.Size(920, 30)
        Me.lMqlFolder.TabIndex = 1
        Me.lMqlFolder.Text = "■　MQL4 フォルダー ※ネットワークドライブ（例：Z:\）指定も可能"
        Me.lMqlFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabPageEntryInfo
        '
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntrySymbolPriority_6)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntrySymbolPriority_5)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntrySymbolPriority_4)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntrySymbolPriority_3)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntrySymbolPriority_2)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriorityRemarks)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntrySymbolPriority_1)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority_6)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority_5)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority_4)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority_3)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority_2)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntrySymbolPriority_1)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_US30)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_USOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_USOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_USOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_USOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_US30)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_US30)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_US30)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_USDCHF)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_USDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_USDCHF)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_USDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_USDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_USDCHF)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_USDCHF)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_USDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_UK100)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_UKOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_UKOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_UKOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_UKOIL)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_UK100)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_UK100)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_UK100)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_NZDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_USDCAD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_NZDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_USDCAD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_USDCAD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_NZDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_NZDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_USDCAD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_NAS100)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_SPX500)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_SPX500)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_SPX500)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_SPX500)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_NAS100)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_NAS100)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_NAS100)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_GBPUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_NZDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_GBPUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_NZDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_NZDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_GBPUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_GBPUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_NZDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_HKG33)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_JPN225)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_JPN225)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_JPN225)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_JPN225)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_HKG33)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_HKG33)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_HKG33)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_GBPAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_GBPJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_GBPAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_GBPJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_GBPJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_GBPAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_GBPAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_GBPJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_GER30)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_GOLD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_GOLD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_GOLD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_GOLD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_GER30)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_GER30)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_GER30)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_EURJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_EURUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_EURJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_EURUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_EURUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_EURJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_EURJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_EURUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_ETHUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_FRA40)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_FRA40)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_FRA40)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_FRA40)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_ETHUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_ETHUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_ETHUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_EURAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_EURGBP)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_EURAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_EURGBP)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_EURGBP)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_EURAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_EURAUD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_EURGBP)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_BTCUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_ETHJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_ETHJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_ETHJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_ETHJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_BTCUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_BTCUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_BTCUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_CADJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_CHFJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_CADJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_CHFJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_CHFJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_CADJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_CADJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_CHFJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_AUS200)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_BTCJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_BTCJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_BTCJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_BTCJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_AUS200)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_AUS200)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_AUS200)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_AUDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_AUDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbSpread_AUDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbEntryDir_AUDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_AUDUSD)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_AUDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntryDir32)
        Me.tabPageEntryInfo.Controls.Add(Me.lSpread32)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntryTime32)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol32)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntryDir16)
        Me.tabPageEntryInfo.Controls.Add(Me.lSpread16)
        Me.tabPageEntryInfo.Controls.Add(Me.lEntryTime16)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol16)
        Me.tabPageEntryInfo.Controls.Add(Me.cmbETime_AUDJPY)
        Me.tabPageEntryInfo.Controls.Add(Me.lSymbol_AUDUSD)
        Me.tabPageEntryInfo.Location = New System.Drawing.Point(4, 23)
        Me.tabPageEntryInfo.Name = "tabPageEntryInfo"
        Me.tabPageEntryInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageEntryInfo.Size = New System.Drawing.Size(971, 634)
        Me.tabPageEntryInfo.TabIndex = 1
        Me.tabPageEntryInfo.Text = "　エントリー設定　"
        Me.tabPageEntryInfo.UseVisualStyleBackColor = True
        '
        'cmbEntrySymbolPriority_6
        '
        Me.cmbEntrySymbolPriority_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntrySymbolPriority_6.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntrySymbolPriority_6.FormattingEnabled = True
        Me.cmbEntrySymbolPriority_6.Location = New System.Drawing.Point(827, 588)
        Me.cmbEntrySymbolPriority_6.Name = "cmbEntrySymbolPriority_6"
        Me.cmbEntrySymbolPriority_6.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntrySymbolPriority_6.TabIndex = 151
        '
        'cmbEntrySymbolPriority_5
        '
        Me.cmbEntrySymbolPriority_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntrySymbolPriority_5.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntrySymbolPriority_5.FormattingEnabled = True
        Me.cmbEntrySymbolPriority_5.Location = New System.Drawing.Point(712, 588)
        Me.cmbEntrySymbolPriority_5.Name = "cmbEntrySymbolPriority_5"
        Me.cmbEntrySymbolPriority_5.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntrySymbolPriority_5.TabIndex = 150
        '
        'cmbEntrySymbolPriority_4
        '
        Me.cmbEntrySymbolPriority_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntrySymbolPriority_4.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntrySymbolPriority_4.FormattingEnabled = True
        Me.cmbEntrySymbolPriority_4.Location = New System.Drawing.Point(596, 588)
        Me.cmbEntrySymbolPriority_4.Name = "cmbEntrySymbolPriority_4"
        Me.cmbEntrySymbolPriority_4.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntrySymbolPriority_4.TabIndex = 149
        '
        'cmbEntrySymbolPriority_3
        '
        Me.cmbEntrySymbolPriority_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntrySymbolPriority_3.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntrySymbolPriority_3.FormattingEnabled = True
        Me.cmbEntrySymbolPriority_3.Location = New System.Drawing.Point(481, 588)
        Me.cmbEntrySymbolPriority_3.Name = "cmbEntrySymbolPriority_3"
        Me.cmbEntrySymbolPriority_3.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntrySymbolPriority_3.TabIndex = 148
        '
        'cmbEntrySymbolPriority_2
        '
        Me.cmbEntrySymbolPriority_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntrySymbolPriority_2.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntrySymbolPriority_2.FormattingEnabled = True
        Me.cmbEntrySymbolPriority_2.Location = New System.Drawing.Point(366, 588)
        Me.cmbEntrySymbolPriority_2.Name = "cmbEntrySymbolPriority_2"
        Me.cmbEntrySymbolPriority_2.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntrySymbolPriority_2.TabIndex = 147
        '
        'lEntrySymbolPriorityRemarks
        '
        Me.lEntrySymbolPriorityRemarks.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriorityRemarks.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriorityRemarks.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriorityRemarks.Location = New System.Drawing.Point(20, 585)
        Me.lEntrySymbolPriorityRemarks.Name = "lEntrySymbolPriorityRemarks"
        Me.lEntrySymbolPriorityRemarks.Size = New System.Drawing.Size(229, 30)
        Me.lEntrySymbolPriorityRemarks.TabIndex = 146
        Me.lEntrySymbolPriorityRemarks.Text = "（通貨指定）優先度① > 優先度⑥"
        Me.lEntrySymbolPriorityRemarks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntrySymbolPriority
        '
        Me.lEntrySymbolPriority.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority.Location = New System.Drawing.Point(20, 555)
        Me.lEntrySymbolPriority.Name = "lEntrySymbolPriority"
        Me.lEntrySymbolPriority.Size = New System.Drawing.Size(229, 30)
        Me.lEntrySymbolPriority.TabIndex = 145
        Me.lEntrySymbolPriority.Text = "同時エントリー時の優先順位"
        Me.lEntrySymbolPriority.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbEntrySymbolPriority_1
        '
        Me.cmbEntrySymbolPriority_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntrySymbolPriority_1.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntrySymbolPriority_1.FormattingEnabled = True
        Me.cmbEntrySymbolPriority_1.Location = New System.Drawing.Point(251, 588)
        Me.cmbEntrySymbolPriority_1.Name = "cmbEntrySymbolPriority_1"
        Me.cmbEntrySymbolPriority_1.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntrySymbolPriority_1.TabIndex = 144
        '
        'lEntrySymbolPriority_6
        '
        Me.lEntrySymbolPriority_6.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority_6.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority_6.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority_6.Location = New System.Drawing.Point(827, 555)
        Me.lEntrySymbolPriority_6.Name = "lEntrySymbolPriority_6"
        Me.lEntrySymbolPriority_6.Size = New System.Drawing.Size(114, 30)
        Me.lEntrySymbolPriority_6.TabIndex = 143
        Me.lEntrySymbolPriority_6.Text = "優先度⑥"
        Me.lEntrySymbolPriority_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntrySymbolPriority_5
        '
        Me.lEntrySymbolPriority_5.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority_5.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority_5.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority_5.Location = New System.Drawing.Point(712, 555)
        Me.lEntrySymbolPriority_5.Name = "lEntrySymbolPriority_5"
        Me.lEntrySymbolPriority_5.Size = New System.Drawing.Size(114, 30)
        Me.lEntrySymbolPriority_5.TabIndex = 142
        Me.lEntrySymbolPriority_5.Text = "優先度⑤"
        Me.lEntrySymbolPriority_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntrySymbolPriority_4
        '
        Me.lEntrySymbolPriority_4.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority_4.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority_4.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority_4.Location = New System.Drawing.Point(596, 555)
        Me.lEntrySymbolPriority_4.Name = "lEntrySymbolPriority_4"
        Me.lEntrySymbolPriority_4.Size = New System.Drawing.Size(114, 30)
        Me.lEntrySymbolPriority_4.TabIndex = 141
        Me.lEntrySymbolPriority_4.Text = "優先度④"
        Me.lEntrySymbolPriority_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntrySymbolPriority_3
        '
        Me.lEntrySymbolPriority_3.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority_3.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority_3.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority_3.Location = New System.Drawing.Point(481, 555)
        Me.lEntrySymbolPriority_3.Name = "lEntrySymbolPriority_3"
        Me.lEntrySymbolPriority_3.Size = New System.Drawing.Size(114, 30)
        Me.lEntrySymbolPriority_3.TabIndex = 140
        Me.lEntrySymbolPriority_3.Text = "優先度③"
        Me.lEntrySymbolPriority_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntrySymbolPriority_2
        '
        Me.lEntrySymbolPriority_2.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority_2.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority_2.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority_2.Location = New System.Drawing.Point(366, 555)
        Me.lEntrySymbolPriority_2.Name = "lEntrySymbolPriority_2"
        Me.lEntrySymbolPriority_2.Size = New System.Drawing.Size(114, 30)
        Me.lEntrySymbolPriority_2.TabIndex = 139
        Me.lEntrySymbolPriority_2.Text = "優先度②"
        Me.lEntrySymbolPriority_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntrySymbolPriority_1
        '
        Me.lEntrySymbolPriority_1.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntrySymbolPriority_1.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntrySymbolPriority_1.ForeColor = System.Drawing.Color.White
        Me.lEntrySymbolPriority_1.Location = New System.Drawing.Point(251, 555)
        Me.lEntrySymbolPriority_1.Name = "lEntrySymbolPriority_1"
        Me.lEntrySymbolPriority_1.Size = New System.Drawing.Size(114, 30)
        Me.lEntrySymbolPriority_1.TabIndex = 138
        Me.lEntrySymbolPriority_1.Text = "優先度①"
        Me.lEntrySymbolPriority_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_US30
        '
        Me.lSymbol_US30.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_US30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_US30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_US30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_US30.Location = New System.Drawing.Point(481, 485)
        Me.lSymbol_US30.Name = "lSymbol_US30"
        Me.lSymbol_US30.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_US30.TabIndex = 136
        Me.lSymbol_US30.Text = "US30"
        Me.lSymbol_US30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_USOIL
        '
        Me.lSymbol_USOIL.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_USOIL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_USOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_USOIL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_USOIL.Location = New System.Drawing.Point(481, 516)
        Me.lSymbol_USOIL.Name = "lSymbol_USOIL"
        Me.lSymbol_USOIL.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_USOIL.TabIndex = 137
        Me.lSymbol_USOIL.Text = "USOIL"
        Me.lSymbol_USOIL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_USOIL
        '
        Me.cmbSpread_USOIL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_USOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_USOIL.FormattingEnabled = True
        Me.cmbSpread_USOIL.Location = New System.Drawing.Point(712, 520)
        Me.cmbSpread_USOIL.Name = "cmbSpread_USOIL"
        Me.cmbSpread_USOIL.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_USOIL.TabIndex = 135
        '
        'cmbEntryDir_USOIL
        '
        Me.cmbEntryDir_USOIL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_USOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_USOIL.FormattingEnabled = True
        Me.cmbEntryDir_USOIL.Location = New System.Drawing.Point(827, 520)
        Me.cmbEntryDir_USOIL.Name = "cmbEntryDir_USOIL"
        Me.cmbEntryDir_USOIL.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_USOIL.TabIndex = 134
        '
        'cmbETime_USOIL
        '
        Me.cmbETime_USOIL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_USOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_USOIL.FormattingEnabled = True
        Me.cmbETime_USOIL.Location = New System.Drawing.Point(596, 520)
        Me.cmbETime_USOIL.Name = "cmbETime_USOIL"
        Me.cmbETime_USOIL.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_USOIL.TabIndex = 133
        '
        'cmbEntryDir_US30
        '
        Me.cmbEntryDir_US30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_US30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_US30.FormattingEnabled = True
        Me.cmbEntryDir_US30.Location = New System.Drawing.Point(827, 489)
        Me.cmbEntryDir_US30.Name = "cmbEntryDir_US30"
        Me.cmbEntryDir_US30.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_US30.TabIndex = 132
        '
        'cmbSpread_US30
        '
        Me.cmbSpread_US30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_US30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_US30.FormattingEnabled = True
        Me.cmbSpread_US30.Location = New System.Drawing.Point(712, 489)
        Me.cmbSpread_US30.Name = "cmbSpread_US30"
        Me.cmbSpread_US30.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_US30.TabIndex = 131
        '
        'cmbETime_US30
        '
        Me.cmbETime_US30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_US30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_US30.FormattingEnabled = True
        Me.cmbETime_US30.Location = New System.Drawing.Point(596, 489)
        Me.cmbETime_US30.Name = "cmbETime_US30"
        Me.cmbETime_US30.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_US30.TabIndex = 130
        '
        'cmbEntryDir_USDCHF
        '
        Me.cmbEntryDir_USDCHF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_USDCHF.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_USDCHF.FormattingEnabled = True
        Me.cmbEntryDir_USDCHF.Location = New System.Drawing.Point(366, 489)
        Me.cmbEntryDir_USDCHF.Name = "cmbEntryDir_USDCHF"
        Me.cmbEntryDir_USDCHF.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_USDCHF.TabIndex = 129
        '
        'cmbSpread_USDJPY
        '
        Me.cmbSpread_USDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_USDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_USDJPY.FormattingEnabled = True
        Me.cmbSpread_USDJPY.Location = New System.Drawing.Point(251, 520)
        Me.cmbSpread_USDJPY.Name = "cmbSpread_USDJPY"
        Me.cmbSpread_USDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_USDJPY.TabIndex = 128
        '
        'cmbSpread_USDCHF
        '
        Me.cmbSpread_USDCHF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_USDCHF.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_USDCHF.FormattingEnabled = True
        Me.cmbSpread_USDCHF.Location = New System.Drawing.Point(251, 489)
        Me.cmbSpread_USDCHF.Name = "cmbSpread_USDCHF"
        Me.cmbSpread_USDCHF.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_USDCHF.TabIndex = 127
        '
        'cmbEntryDir_USDJPY
        '
        Me.cmbEntryDir_USDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_USDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_USDJPY.FormattingEnabled = True
        Me.cmbEntryDir_USDJPY.Location = New System.Drawing.Point(366, 520)
        Me.cmbEntryDir_USDJPY.Name = "cmbEntryDir_USDJPY"
        Me.cmbEntryDir_USDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_USDJPY.TabIndex = 126
        '
        'cmbETime_USDJPY
        '
        Me.cmbETime_USDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_USDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_USDJPY.FormattingEnabled = True
        Me.cmbETime_USDJPY.Location = New System.Drawing.Point(135, 520)
        Me.cmbETime_USDJPY.Name = "cmbETime_USDJPY"
        Me.cmbETime_USDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_USDJPY.TabIndex = 125
        '
        'lSymbol_USDCHF
        '
        Me.lSymbol_USDCHF.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_USDCHF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_USDCHF.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_USDCHF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_USDCHF.Location = New System.Drawing.Point(20, 485)
        Me.lSymbol_USDCHF.Name = "lSymbol_USDCHF"
        Me.lSymbol_USDCHF.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_USDCHF.TabIndex = 123
        Me.lSymbol_USDCHF.Text = "USD/CHF"
        Me.lSymbol_USDCHF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_USDCHF
        '
        Me.cmbETime_USDCHF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_USDCHF.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_USDCHF.FormattingEnabled = True
        Me.cmbETime_USDCHF.Location = New System.Drawing.Point(135, 489)
        Me.cmbETime_USDCHF.Name = "cmbETime_USDCHF"
        Me.cmbETime_USDCHF.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_USDCHF.TabIndex = 122
        '
        'lSymbol_USDJPY
        '
        Me.lSymbol_USDJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_USDJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_USDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_USDJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_USDJPY.Location = New System.Drawing.Point(20, 516)
        Me.lSymbol_USDJPY.Name = "lSymbol_USDJPY"
        Me.lSymbol_USDJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_USDJPY.TabIndex = 124
        Me.lSymbol_USDJPY.Text = "USD/JPY"
        Me.lSymbol_USDJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_UK100
        '
        Me.lSymbol_UK100.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_UK100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_UK100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_UK100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_UK100.Location = New System.Drawing.Point(481, 423)
        Me.lSymbol_UK100.Name = "lSymbol_UK100"
        Me.lSymbol_UK100.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_UK100.TabIndex = 120
        Me.lSymbol_UK100.Text = "UK100"
        Me.lSymbol_UK100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_UKOIL
        '
        Me.lSymbol_UKOIL.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_UKOIL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_UKOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_UKOIL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_UKOIL.Location = New System.Drawing.Point(481, 454)
        Me.lSymbol_UKOIL.Name = "lSymbol_UKOIL"
        Me.lSymbol_UKOIL.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_UKOIL.TabIndex = 121
        Me.lSymbol_UKOIL.Text = "UKOIL"
        Me.lSymbol_UKOIL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_UKOIL
        '
        Me.cmbSpread_UKOIL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_UKOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_UKOIL.FormattingEnabled = True
        Me.cmbSpread_UKOIL.Location = New System.Drawing.Point(712, 458)
        Me.cmbSpread_UKOIL.Name = "cmbSpread_UKOIL"
        Me.cmbSpread_UKOIL.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_UKOIL.TabIndex = 119
    End Sub

End Class
