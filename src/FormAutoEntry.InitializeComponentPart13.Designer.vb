Partial Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAutoEntry))
        Me.lTimeSymbol32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lTimeSymbol_AUDJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_AUDJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_AUDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_AUDJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_AUDJPY.Location = New System.Drawing.Point(20, 51)
        Me.lTimeSymbol_AUDJPY.Name = "lTimeSymbol_AUDJPY"
        Me.lTimeSymbol_AUDJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_AUDJPY.TabIndex = 12
        Me.lTimeSymbol_AUDJPY.Text = "AUD/JPY"
        Me.lTimeSymbol_AUDJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lTimeSymbol16.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol16.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol16.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol16.Location = New System.Drawing.Point(20, 20)
        Me.lTimeSymbol16.Name = "lTimeSymbol16"
        Me.lTimeSymbol16.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol16.TabIndex = 11
        Me.lTimeSymbol16.Text = "通貨"
        Me.lTimeSymbol16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabPageAutoEntryExe
        '
        Me.tabPageAutoEntryExe.Controls.Add(Me.pLoginMode)
        Me.tabPageAutoEntryExe.Controls.Add(Me.dgvAutoEntryInfo)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lBalanceShow)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lLoseCount)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lWinCount)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lWinRateShow)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lBalance)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lWinRate)
        Me.tabPageAutoEntryExe.Controls.Add(Me.btnToolStart)
        Me.tabPageAutoEntryExe.Controls.Add(Me.pBalance)
        Me.tabPageAutoEntryExe.Controls.Add(Me.pWinRate)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lEntryMoneyExe)
        Me.tabPageAutoEntryExe.Controls.Add(Me.cbLineNotifyExe)
        Me.tabPageAutoEntryExe.Controls.Add(Me.cbParleyExe)
        Me.tabPageAutoEntryExe.Controls.Add(Me.cbMartinExe)
        Me.tabPageAutoEntryExe.Controls.Add(Me.cbRetryExe)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lBaseSettingInfo)
        Me.tabPageAutoEntryExe.Controls.Add(Me.tbMT4ReceptStatus)
        Me.tabPageAutoEntryExe.Controls.Add(Me.pMT4ReceptStatus)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lMT4ReceptStatus)
        Me.tabPageAutoEntryExe.Controls.Add(Me.tbProcessStatus)
        Me.tabPageAutoEntryExe.Controls.Add(Me.pProcessStatus)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lProcessStatus)
        Me.tabPageAutoEntryExe.Controls.Add(Me.lAccountKind)
        Me.tabPageAutoEntryExe.Location = New System.Drawing.Point(4, 23)
        Me.tabPageAutoEntryExe.Name = "tabPageAutoEntryExe"
        Me.tabPageAutoEntryExe.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageAutoEntryExe.Size = New System.Drawing.Size(971, 634)
        Me.tabPageAutoEntryExe.TabIndex = 3
        Me.tabPageAutoEntryExe.Text = "　ツール　起動／停止　"
        Me.tabPageAutoEntryExe.UseVisualStyleBackColor = True
        '
        'pLoginMode
        '
        Me.pLoginMode.Controls.Add(Me.rbLoginReal)
        Me.pLoginMode.Controls.Add(Me.rbLoginDemo)
        Me.pLoginMode.Location = New System.Drawing.Point(583, 24)
        Me.pLoginMode.Name = "pLoginMode"
        Me.pLoginMode.Size = New System.Drawing.Size(183, 29)
        Me.pLoginMode.TabIndex = 90
        '
        'rbLoginReal
        '
        Me.rbLoginReal.AutoSize = True
        Me.rbLoginReal.Location = New System.Drawing.Point(97, 4)
        Me.rbLoginReal.Name = "rbLoginReal"
        Me.rbLoginReal.Size = New System.Drawing.Size(80, 18)
        Me.rbLoginReal.TabIndex = 88
        Me.rbLoginReal.Text = "リアル口座"
        Me.rbLoginReal.UseVisualStyleBackColor = True
        '
        'rbLoginDemo
        '
        Me.rbLoginDemo.AutoSize = True
        Me.rbLoginDemo.Checked = True
        Me.rbLoginDemo.Location = New System.Drawing.Point(6, 4)
        Me.rbLoginDemo.Name = "rbLoginDemo"
        Me.rbLoginDemo.Size = New System.Drawing.Size(72, 18)
        Me.rbLoginDemo.TabIndex = 0
        Me.rbLoginDemo.TabStop = True
        Me.rbLoginDemo.Text = "デモ口座"
        Me.rbLoginDemo.UseVisualStyleBackColor = True
        '
        'dgvAutoEntryInfo
        '
        Me.dgvAutoEntryInfo.AllowUserToAddRows = False
        Me.dgvAutoEntryInfo.AllowUserToDeleteRows = False
        Me.dgvAutoEntryInfo.AllowUserToResizeColumns = False
        Me.dgvAutoEntryInfo.AllowUserToResizeRows = False
        Me.dgvAutoEntryInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvAutoEntryInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.hEntryNo, Me.hMT4CooperationInfo, Me.hEntrySymbol, Me.hEntryKind, Me.hEntrySpread, Me.hEntryHighLow, Me.hEntryMT4Price, Me.hEntryPurchasePrice, Me.hEntryJudgePrice, Me.hEntryMoney, Me.hEntryPayout, Me.hEntryStartTime, Me.hEntryEndTime, Me.hEntryTransNumber, Me.hMartinParlayPrevNo, Me.hEntryTransInfo, Me.hMartinCount, Me.hParlayCount, Me.hHLStartTime, Me.hHLEndTime})
        Me.dgvAutoEntryInfo.Location = New System.Drawing.Point(20, 165)
        Me.dgvAutoEntryInfo.Name = "dgvAutoEntryInfo"
        Me.dgvAutoEntryInfo.ReadOnly = True
        Me.dgvAutoEntryInfo.RowHeadersWidth = 4
        Me.dgvAutoEntryInfo.RowTemplate.Height = 21
        Me.dgvAutoEntryInfo.Size = New System.Drawing.Size(935, 460)
        Me.dgvAutoEntryInfo.TabIndex = 61
        '
        'hEntryNo
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryNo.DefaultCellStyle = DataGridViewCellStyle1
        Me.hEntryNo.HeaderText = "No"
        Me.hEntryNo.Name = "hEntryNo"
        Me.hEntryNo.ReadOnly = True
        Me.hEntryNo.Width = 40
        '
        'hMT4CooperationInfo
        '
        Me.hMT4CooperationInfo.HeaderText = "MT4連携情報"
        Me.hMT4CooperationInfo.Name = "hMT4CooperationInfo"
        Me.hMT4CooperationInfo.ReadOnly = True
        Me.hMT4CooperationInfo.Visible = False
        '
        'hEntrySymbol
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntrySymbol.DefaultCellStyle = DataGridViewCellStyle2
        Me.hEntrySymbol.HeaderText = "通貨ペア"
        Me.hEntrySymbol.Name = "hEntrySymbol"
        Me.hEntrySymbol.ReadOnly = True
        Me.hEntrySymbol.Width = 62
        '
        'hEntryKind
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryKind.DefaultCellStyle = DataGridViewCellStyle3
        Me.hEntryKind.HeaderText = "    取引"
        Me.hEntryKind.Name = "hEntryKind"
        Me.hEntryKind.ReadOnly = True
        Me.hEntryKind.Width = 75
        '
        'hEntrySpread
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntrySpread.DefaultCellStyle = DataGridViewCellStyle4
        Me.hEntrySpread.HeaderText = "SP"
        Me.hEntrySpread.Name = "hEntrySpread"
        Me.hEntrySpread.ReadOnly = True
        Me.hEntrySpread.Width = 30
        '
        'hEntryHighLow
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryHighLow.DefaultCellStyle = DataGridViewCellStyle5
        Me.hEntryHighLow.HeaderText = "H/L"
        Me.hEntryHighLow.Name = "hEntryHighLow"
        Me.hEntryHighLow.ReadOnly = True
        Me.hEntryHighLow.Width = 40
        '
        'hEntryMT4Price
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryMT4Price.DefaultCellStyle = DataGridViewCellStyle6
        Me.hEntryMT4Price.HeaderText = "MT4価格"
        Me.hEntryMT4Price.Name = "hEntryMT4Price"
        Me.hEntryMT4Price.ReadOnly = True
        Me.hEntryMT4Price.Width = 65
        '
        'hEntryPurchasePrice
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryPurchasePrice.DefaultCellStyle = DataGridViewCellStyle7
        Me.hEntryPurchasePrice.HeaderText = "購入価格"
        Me.hEntryPurchasePrice.Name = "hEntryPurchasePrice"
        Me.hEntryPurchasePrice.ReadOnly = True
        Me.hEntryPurchasePrice.Width = 65
        '
        'hEntryJudgePrice
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryJudgePrice.DefaultCellStyle = DataGridViewCellStyle10
        Me.hEntryJudgePrice.HeaderText = "判定価格"
        Me.hEntryJudgePrice.Name = "hEntryJudgePrice"
        Me.hEntryJudgePrice.ReadOnly = True
        Me.hEntryJudgePrice.Width = 65
        '
        'hEntryMoney
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryMoney.DefaultCellStyle = DataGridViewCellStyle8
        Me.hEntryMoney.HeaderText = "  E金額"
        Me.hEntryMoney.Name = "hEntryMoney"
        Me.hEntryMoney.ReadOnly = True
        Me.hEntryMoney.Width = 65
        '
        'hEntryPayout
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryPayout.DefaultCellStyle = DataGridViewCellStyle9
        Me.hEntryPayout.HeaderText = "PAYOUT"
        Me.hEntryPayout.Name = "hEntryPayout"
        Me.hEntryPayout.ReadOnly = True
        Me.hEntryPayout.Width = 65
        '
        'hEntryStartTime
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryStartTime.DefaultCellStyle = DataGridViewCellStyle11
        Me.hEntryStartTime.HeaderText = "開始時刻"
        Me.hEntryStartTime.Name = "hEntryStartTime"
        Me.hEntryStartTime.ReadOnly = True
        Me.hEntryStartTime.Width = 65
        '
        'hEntryEndTime
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryEndTime.DefaultCellStyle = DataGridViewCellStyle12
        Me.hEntryEndTime.HeaderText = "終了時刻"
        Me.hEntryEndTime.Name = "hEntryEndTime"
        Me.hEntryEndTime.ReadOnly = True
        Me.hEntryEndTime.Width = 65
        '
        'hEntryTransNumber
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryTransNumber.DefaultCellStyle = DataGridViewCellStyle13
        Me.hEntryTransNumber.HeaderText = "  取引番号"
        Me.hEntryTransNumber.Name = "hEntryTransNumber"
        Me.hEntryTransNumber.ReadOnly = True
        Me.hEntryTransNumber.Width = 80
        '
        'hMartinParlayPrevNo
        '
        Me.hMartinParlayPrevNo.HeaderText = "マーチン/パーレー元番号"
        Me.hMartinParlayPrevNo.Name = "hMartinParlayPrevNo"
        Me.hMartinParlayPrevNo.ReadOnly = True
        Me.hMartinParlayPrevNo.Visible = False
        '
        'hEntryTransInfo
        '
        DataGridViewCellStyle14.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hEntryTransInfo.DefaultCellStyle = DataGridViewCellStyle14
        Me.hEntryTransInfo.HeaderText = "        取引情報"
        Me.hEntryTransInfo.Name = "hEntryTransInfo"
        Me.hEntryTransInfo.ReadOnly = True
        Me.hEntryTransInfo.Width = 130
        '
        'hMartinCount
        '
        Me.hMartinCount.HeaderText = "マーチン回数"
        Me.hMartinCount.Name = "hMartinCount"
        Me.hMartinCount.ReadOnly = True
        Me.hMartinCount.Visible = False
        '
        'hParlayCount
        '
        Me.hParlayCount.HeaderText = "パーレー回数"
        Me.hParlayCount.Name = "hParlayCount"
        Me.hParlayCount.ReadOnly = True
        Me.hParlayCount.Visible = False
        '
        'hHLStartTime
        '
        Me.hHLStartTime.HeaderText = "ハイロー開始時刻"
        Me.hHLStartTime.Name = "hHLStartTime"
        Me.hHLStartTime.ReadOnly = True
        Me.hHLStartTime.Visible = False
        '
        'hHLEndTime
        '
        Me.hHLEndTime.HeaderText = "ハイロー終了時刻"
        Me.hHLEndTime.Name = "hHLEndTime"
        Me.hHLEndTime.ReadOnly = True
        Me.hHLEndTime.Visible = False
        '
        'lBalanceShow
        '
        Me.lBalanceShow.BackColor = System.Drawing.Color.MediumBlue
        Me.lBalanceShow.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lBalanceShow.ForeColor = System.Drawing.Color.White
        Me.lBalanceShow.Location = New System.Drawing.Point(770, 101)
        Me.lBalanceShow.Name = "lBalanceShow"
        Me.lBalanceShow.Size = New System.Drawing.Size(183, 36)
        Me.lBalanceShow.TabIndex = 59
        Me.lBalanceShow.Text = "0 円"
        Me.lBalanceShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lLoseCount
        '
        Me.lLoseCount.BackColor = System.Drawing.Color.MediumBlue
        Me.lLoseCount.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lLoseCount.ForeColor = System.Drawing.Color.White
        Me.lLoseCount.Location = New System.Drawing.Point(694, 115)
        Me.lLoseCount.Name = "lLoseCount"
        Me.lLoseCount.Size = New System.Drawing.Size(70, 23)
        Me.lLoseCount.TabIndex = 58
        Me.lLoseCount.Text = "0 敗"
        Me.lLoseCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lWinCount
        '
        Me.lWinCount.BackColor = System.Drawing.Color.MediumBlue
        Me.lWinCount.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lWinCount.ForeColor = System.Drawing.Color.White
        Me.lWinCount.Location = New System.Drawing.Point(694, 97)
        Me.lWinCount.Name = "lWinCount"
        Me.lWinCount.Size = New System.Drawing.Size(70, 23)
        Me.lWinCount.TabIndex = 57
        Me.lWinCount.Text = "0 戦"
        Me.lWinCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lWinRateShow
        '
        Me.lWinRateShow.BackColor = System.Drawing.Color.MediumBlue
        Me.lWinRateShow.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lWinRateShow.ForeColor = System.Drawing.Color.White
        Me.lWinRateShow.Location = New System.Drawing.Point(583, 100)
        Me.lWinRateShow.Name = "lWinRateShow"
        Me.lWinRateShow.Size = New System.Drawing.Size(114, 36)
        Me.lWinRateShow.TabIndex = 56
        Me.lWinRateShow.Text = "0%"
        Me.lWinRateShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lBalance
        '
        Me.lBalance.BackColor = System.Drawing.Color.MediumBlue
        Me.lBalance.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lBalance.ForeColor = System.Drawing.Color.White
        Me.lBalance.Location = New System.Drawing.Point(776, 61)
        Me.lBalance.Name = "lBalance"
        Me.lBalance.Size = New System.Drawing.Size(100, 30)
        Me.lBalance.TabIndex = 55
        Me.lBalance.Text = "収支（速報）"
        Me.lBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lWinRate
        '
        Me.lWinRate.BackColor = System.Drawing.Color.MediumBlue
        Me.lWinRate.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lWinRate.ForeColor = System.Drawing.Color.White
        Me.lWinRate.Location = New System.Drawing.Point(588, 61)
        Me.lWinRate.Name = "lWinRate"
        Me.lWinRate.Size = New System.Drawing.Size(100, 30)
        Me.lWinRate.TabIndex = 54
        Me.lWinRate.Text = "勝率（速報）"
        Me.lWinRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnToolStart
        '
        Me.btnToolStart.BackColor = System.Drawing.Color.Green
        Me.btnToolStart.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnToolStart.ForeColor = System.Drawing.Color.White
        Me.btnToolStart.Location = New System.Drawing.Point(770, 20)
        Me.btnToolStart.Name = "btnToolStart"
        Me.btnToolStart.Size = New System.Drawing.Size(185, 30)
        Me.btnToolStart.TabIndex = 53
        Me.btnToolStart.Text = "起動"
        Me.btnToolStart.UseVisualStyleBackColor = False
        '
        'pBalance
        '
        Me.pBalance.BackColor = System.Drawing.Color.MediumBlue
        Me.pBalance.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pBalance.ForeColor = System.Drawing.Color.White
        Me.pBalance.Location = New System.Drawing.Point(770, 61)
        Me.pBalance.Name = "pBalance"
        Me.pBalance.Size = New System.Drawing.Size(185, 91)
        Me.pBalance.TabIndex = 52
        Me.pBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pWinRate
        '
        Me.pWinRate.BackColor = System.Drawing.Color.MediumBlue
        Me.pWinRate.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pWinRate.ForeColor = System.Drawing.Color.White
        Me.pWinRate.Location = New System.Drawing.Point(582, 61)
        Me.pWinRate.Name = "pWinRate"
        Me.pWinRate.Size = New System.Drawing.Size(185, 91)
        Me.pWinRate.TabIndex = 51
        Me.pWinRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntryMoneyExe
        '
        Me.lEntryMoneyExe.BackColor = System.Drawing.Color.White
        Me.lEntryMoneyExe.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lEntryMoneyExe.Location = New System.Drawing.Point(423, 123)
        Me.lEntryMoneyExe.Name = "lEntryMoneyExe"
        Me.lEntryMoneyExe.Size = New System.Drawing.Size(147, 30)
        Me.lEntryMoneyExe.TabIndex = 50
        Me.lEntryMoneyExe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbLineNotifyExe
        '
        Me.cbLineNotifyExe.AutoSize = True
        Me.cbLineNotifyExe.Enabled = False
        Me.cbLineNotifyExe.Location = New System.Drawing.Point(346, 130)
        Me.cbLineNotifyExe.Name = "cbLineNotifyExe"
        Me.cbLineNotifyExe.Size = New System.Drawing.Size(79, 18)
        Me.cbLineNotifyExe.TabIndex = 49
        Me.cbLineNotifyExe.Text = "LINE通知"
        Me.cbLineNotifyExe.UseVisualStyleBackColor = True
        '
        'cbParleyExe
        '
        Me.cbParleyExe.AutoSize = True
        Me.cbParleyExe.Enabled = False
        Me.cbParleyExe.Location = New System.Drawing.Point(261, 130)
        Me.cbParleyExe.Name = "cbParleyExe"
        Me.cbParleyExe.Size = New System.Drawing.Size(81, 18)
        Me.cbParleyExe.TabIndex = 48
        Me.cbParleyExe.Text = "パーレー法"
        Me.cbParleyExe.UseVisualStyleBackColor = True
        '
        'cbMartinExe
        '
        Me.cbMartinExe.AutoSize = True
        Me.cbMartinExe.Enabled = False
        Me.cbMartinExe.Location = New System.Drawing.Point(191, 130)
        Me.cbMartinExe.Name = "cbMartinExe"
        Me.cbMartinExe.Size = New System.Drawing.Size(69, 18)
        Me.cbMartinExe.TabIndex = 47
        Me.cbMartinExe.Text = "マーチン"
        Me.cbMartinExe.UseVisualStyleBackColor = True
        '
        'cbRetryExe
        '
        Me.cbRetryExe.AutoSize = True
        Me.cbRetryExe.Enabled = False
        Me.cbRetryExe.Location = New System.Drawing.Point(126, 130)
        Me.cbRetryExe.Name = "cbRetryExe"
        Me.cbRetryExe.Size = New System.Drawing.Size(62, 18)
        Me.cbRetryExe.TabIndex = 46
        Me.cbRetryExe.Text = "リトライ"
        Me.cbRetryExe.UseVisualStyleBackColor = True
        '
        'lBaseSettingInfo
        '
        Me.lBaseSettingInfo.BackColor = System.Drawing.Color.Azure
        Me.lBaseSettingInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lBaseSettingInfo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lBaseSettingInfo.Location = New System.Drawing.Point(20, 123)
        Me.lBaseSettingInfo.Name = "lBaseSettingInfo"
        Me.lBaseSettingInfo.Size = New System.Drawing.Size(100, 30)
        Me.lBaseSettingInfo.TabIndex = 45
        Me.lBaseSettingInfo.Text = "動作設定内容"
        Me.lBaseSettingInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMT4ReceptStatus
        '
        Me.tbMT4ReceptStatus.AcceptsReturn = True
        Me.tbMT4ReceptStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbMT4ReceptStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbMT4ReceptStatus.Enabled = False
        Me.tbMT4ReceptStatus.Location = New System.Drawing.Point(135, 100)
        Me.tbMT4ReceptStatus.Name = "tbMT4ReceptStatus"
        Me.tbMT4ReceptStatus.Size = New System.Drawing.Size(430, 14)
        Me.tbMT4ReceptStatus.TabIndex = 43
        Me.tbMT4ReceptStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pMT4ReceptStatus
        '
        Me.pMT4ReceptStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pMT4ReceptStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMT4ReceptStatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pMT4ReceptStatus.Location = New System.Drawing.Point(125, 92)
        Me.pMT4ReceptStatus.Name = "pMT4ReceptStatus"
        Me.pMT4ReceptStatus.Size = New System.Drawing.Size(445, 30)
        Me.pMT4ReceptStatus.TabIndex = 44
        Me.pMT4ReceptStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMT4ReceptStatus
        '
        Me.lMT4ReceptStatus.BackColor = System.Drawing.Color.Azure
        Me.lMT4ReceptStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lMT4ReceptStatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lMT4ReceptStatus.Location = New System.Drawing.Point(20, 92)
        Me.lMT4ReceptStatus.Name = "lMT4ReceptStatus"
        Me.lMT4ReceptStatus.Size = New System.Drawing.Size(100, 30)
        Me.lMT4ReceptStatus.TabIndex = 42
        Me.lMT4ReceptStatus.Text = "MT4受信内容"
        Me.lMT4ReceptStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbProcessStatus
        '
        Me.tbProcessStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbProcessStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbProcessStatus.Enabled = False
        Me.tbProcessStatus.Location = New System.Drawing.Point(135, 69)
        Me.tbProcessStatus.Name = "tbProcessStatus"
        Me.tbProcessStatus.Size = New System.Drawing.Size(430, 14)
        Me.tbProcessStatus.TabIndex = 40
        Me.tbProcessStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pProcessStatus
        '
        Me.pProcessStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pProcessStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pProcessStatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pProcessStatus.Location = New System.Drawing.Point(125, 61)
        Me.pProcessStatus.Name = "pProcessStatus"
        Me.pProcessStatus.Size = New System.Drawing.Size(445, 30)
        Me.pProcessStatus.TabIndex = 41
        Me.pProcessStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lProcessStatus
        '
        Me.lProcessStatus.BackColor = System.Drawing.Color.Azure
        Me.lProcessStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lProcessStatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lProcessStatus.Location = New System.Drawing.Point(20, 61)
        Me.lProcessStatus.Name = "lProcessStatus"
        Me.lProcessStatus.Size = New System.Drawing.Size(100, 30)
        Me.lProcessStatus.TabIndex = 39
        Me.lProcessStatus.Text = "処理状況"
        Me.lProcessStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lAccountKind
        '
        Me.lAccountKind.BackColor = System.Drawing.Color.MediumBlue
        Me.lAccountKind.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lAccountKind.ForeColor = System.Drawing.Color.White
        Me.lAccountKind.Location = New System.Drawing.Point(20, 20)
        Me.lAccountKind.Name = "lAccountKind"
        Me.lAccountKind.Size = New System.Drawing.Size(550, 30)
        Me.lAccountKind.TabIndex = 2
        Me.lAccountKind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAutoEntryExit
        '
        Me.btnAutoEntryExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnAutoEntryExit.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAutoEntryExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAutoEntryExit.Location = New System.Drawing.Point(872, 677)
        Me.btnAutoEntryExit.Name = "btnAutoEntryExit"
        Me.btnAutoEntryExit.Size = New System.Drawing.Size(90, 30)
        Me.btnAutoEntryExit.TabIndex = 54
        Me.btnAutoEntryExit.Text = "終了"
        Me.btnAutoEntryExit.UseVisualStyleBackColor = False
        '
        'btnParamReset
        '
        Me.btnParamReset.BackColor = System.Drawing.SystemColors.Control
        Me.btnParamReset.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnParamReset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnParamReset.Location = New System.Drawing.Point(374, 677)
        Me.btnParamReset.Name = "btnParamReset"
        Me.btnParamReset.Size = New System.Drawing.Size(110, 30)
        Me.btnParamReset.TabIndex = 55
        Me.btnParamReset.Text = "設定リセット"
        Me.btnParamReset.UseVisualStyleBackColor = False
        '
        'btnParamSave
        '
        Me.btnParamSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnParamSave.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnParamSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnParamSave.Location = New System.Drawing.Point(142, 677)
        Me.btnParamSave.Name = "btnParamSave"
        Me.btnParamSave.Size = New System.Drawing.Size(110, 30)
        Me.btnParamSave.TabIndex = 57
        Me.btnParamSave.Text = "設定保存"
        Me.btnParamSave.UseVisualStyleBackColor = False
        '
        'btnParamRead
        '
        Me.btnParamRead.BackColor = System.Drawing.SystemColors.Control
        Me.btnParamRead.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnParamRead.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnParamRead.Location = New System.Drawing.Point(258, 677)
        Me.btnParamRead.Name = "btnParamRead"
        Me.btnParamRead.Size = New System.Drawing.Size(110, 30)
        Me.btnParamRead.TabIndex = 58
        Me.btnParamRead.Text = "設定読込"
        Me.btnParamRead.UseVisualStyleBackColor = False
        '
        'btnTransInfoSave
        '
        Me.btnTransInfoSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransInfoSave.Enabled = False
        Me.btnTransInfoSave.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTransInfoSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTransInfoSave.Location = New System.Drawing.Point(495, 677)
        Me.btnTransInfoSave.Name = "btnTransInfoSave"
        Me.btnTransInfoSave.Size = New System.Drawing.Size(110, 30)
        Me.btnTransInfoSave.TabIndex = 59
        Me.btnTransInfoSave.Text = "取引履歴保存"
        Me.btnTransInfoSave.UseVisualStyleBackColor = False
        '
        'btnTransInfoRead
        '
        Me.btnTransInfoRead.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransInfoRead.Enabled = False
        Me.btnTransInfoRead.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTransInfoRead.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTransInfoRead.Location = New System.Drawing.Point(611, 677)
        Me.btnTransInfoRead.Name = "btnTransInfoRead"
        Me.btnTransInfoRead.Size = New System.Drawing.Size(110, 30)
        Me.btnTransInfoRead.TabIndex = 60
        Me.btnTransInfoRead.Text = "取引履歴読込"
        Me.btnTransInfoRead.UseVisualStyleBackColor = False
        '
        'btnTransInfoClear
        '
        Me.btnTransInfoClear.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransInfoClear.Enabled = False
        Me.btnTransInfoClear.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTransInfoClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTransInfoClear.Location = New System.Drawing.Point(727, 677)
        Me.btnTransInfoClear.Name = "btnTransInfoClear"
        Me.btnTransInfoClear.Size = New System.Drawing.Size(110, 30)
        Me.btnTransInfoClear.TabIndex = 61
        Me.btnTransInfoClear.Text = "取引履歴クリアー"
        Me.btnTransInfoClear.UseVisualStyleBackColor = False
        '
        'btnVerCheck
        '
        Me.btnVerCheck.BackColor = System.Drawing.SystemColors.Control
        Me.btnVerCheck.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnVerCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVerCheck.Location = New System.Drawing.Point(26, 677)
        Me.btnVerCheck.Name = "btnVerCheck"
        Me.btnVerCheck.Size = New System.Drawing.Size(110, 30)
        Me.btnVerCheck.TabIndex = 62
        Me.btnVerCheck.Text = "バージョンチェック"
        Me.btnVerCheck.UseVisualStyleBackColor = False
        '
        'FormAutoEntry
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(984, 716)
        Me.Controls.Add(Me.btnVerCheck)
        Me.Controls.Add(Me.btnTransInfoClear)
        Me.Controls.Add(Me.btnTransInfoRead)
        Me.Controls.Add(Me.btnTransInfoSave)
        Me.Controls.Add(Me.btnParamRead)
        Me.Controls.Add(Me.btnParamSave)
        Me.Controls.Add(Me.btnParamReset)
        Me.Controls.Add(Me.btnAutoEntryExit)
        Me.Controls.Add(Me.tabControlAutoEntry)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormAutoEntry"
        Me.Text = "dalneDex"
        Me.tabControlAutoEntry.ResumeLayout(False)
        Me.tabPageBaseSetting.ResumeLayout(False)
        Me.tabPageBaseSetting.PerformLayout()
        Me.pMartinPriority.ResumeLayout(False)
        Me.pMartinPriority.PerformLayout()
        Me.pEntryTimeout.ResumeLayout(False)
        Me.pEntryTimeout.PerformLayout()
        Me.pGetHistory.ResumeLayout(False)
        Me.pGetHistory.PerformLayout()
        Me.pChartShow.ResumeLayout(False)
        Me.pChartShow.PerformLayout()
        Me.pHighlowShow.ResumeLayout(False)
        Me.pHighlowShow.PerformLayout()
        Me.tabPageEntryInfo.ResumeLayout(False)
        Me.tabPageHourSetting.ResumeLayout(False)
        Me.tabPageHourSetting.PerformLayout()
        CType(Me.dgvOperatingHours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageHourSetting_Unit.ResumeLayout(False)
        Me.tabPageHourSetting_Unit.PerformLayout()
        Me.tabPageAutoEntryExe.ResumeLayout(False)
        Me.tabPageAutoEntryExe.PerformLayout()
        Me.pLoginMode.ResumeLayout(False)
        Me.pLoginMode.PerformLayout()
        CType(Me.dgvAutoEntryInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
