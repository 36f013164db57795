Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'hEntryStartTime
        '
        Me.hEntryStartTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hEntryEndTime
        '
        Me.hEntryEndTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hEntryTransNumber
        '
        Me.hEntryTransNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hMartinParlayPrevNo
        '
        Me.hMartinParlayPrevNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hEntryTransInfo
        '
        Me.hEntryTransInfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hMartinCount
        '
        Me.hMartinCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hParlayCount
        '
        Me.hParlayCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hHLStartTime
        '
        Me.hHLStartTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'hHLEndTime
        '
        Me.hHLEndTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'lBalanceShow
        '
        Me.lBalanceShow = New System.Windows.Forms.Label()
        '
        'lLoseCount
        '
        Me.lLoseCount = New System.Windows.Forms.Label()
        '
        'lWinCount
        '
        Me.lWinCount = New System.Windows.Forms.Label()
        '
        'lWinRateShow
        '
        Me.lWinRateShow = New System.Windows.Forms.Label()
        '
        'lBalance
        '
        Me.lBalance = New System.Windows.Forms.Label()
        '
        'lWinRate
        '
        Me.lWinRate = New System.Windows.Forms.Label()
        '
        'btnToolStart
        '
        Me.btnToolStart = New System.Windows.Forms.Button()
        '
        'pBalance
        '
        Me.pBalance = New System.Windows.Forms.Label()
        '
        'pWinRate
        '
        Me.pWinRate = New System.Windows.Forms.Label()
        '
        'lEntryMoneyExe
        '
        Me.lEntryMoneyExe = New System.Windows.Forms.Label()
        '
        'cbLineNotifyExe
        '
        Me.cbLineNotifyExe = New System.Windows.Forms.CheckBox()
        '
        'cbParleyExe
        '
        Me.cbParleyExe = New System.Windows.Forms.CheckBox()
        '
        'cbMartinExe
        '
        Me.cbMartinExe = New System.Windows.Forms.CheckBox()
        '
        'cbRetryExe
        '
        Me.cbRetryExe = New System.Windows.Forms.CheckBox()
        '
        'lBaseSettingInfo
        '
        Me.lBaseSettingInfo = New System.Windows.Forms.Label()
        '
        'tbMT4ReceptStatus
        '
        Me.tbMT4ReceptStatus = New System.Windows.Forms.TextBox()
        '
        'pMT4ReceptStatus
        '
        Me.pMT4ReceptStatus = New System.Windows.Forms.Label()
        '
        'lMT4ReceptStatus
        '
        Me.lMT4ReceptStatus = New System.Windows.Forms.Label()
        '
        'tbProcessStatus
        '
        Me.tbProcessStatus = New System.Windows.Forms.TextBox()
        '
        'pProcessStatus
        '
        Me.pProcessStatus = New System.Windows.Forms.Label()
        '
        'lProcessStatus
        '
        Me.lProcessStatus = New System.Windows.Forms.Label()
        '
        'lAccountKind
        '
        Me.lAccountKind = New System.Windows.Forms.Label()
        '
        'btnAutoEntryExit
        '
        Me.btnAutoEntryExit = New System.Windows.Forms.Button()
        '
        'btnParamReset
        '
        Me.btnParamReset = New System.Windows.Forms.Button()
        '
        'btnParamSave
        '
        Me.btnParamSave = New System.Windows.Forms.Button()
        '
        'btnParamRead
        '
        Me.btnParamRead = New System.Windows.Forms.Button()
        '
        'btnTransInfoSave
        '
        Me.btnTransInfoSave = New System.Windows.Forms.Button()
        '
        'btnTransInfoRead
        '
        Me.btnTransInfoRead = New System.Windows.Forms.Button()
        '
        'btnTransInfoClear
        '
        Me.btnTransInfoClear = New System.Windows.Forms.Button()
        '
        'btnVerCheck
        '
        Me.btnVerCheck = New System.Windows.Forms.Button()
        Me.tabControlAutoEntry.SuspendLayout()
        Me.tabPageBaseSetting.SuspendLayout()
        Me.pMartinPriority.SuspendLayout()
        Me.pEntryTimeout.SuspendLayout()
        Me.pGetHistory.SuspendLayout()
        Me.pChartShow.SuspendLayout()
        Me.pHighlowShow.SuspendLayout()
        Me.tabPageEntryInfo.SuspendLayout()
        Me.tabPageHourSetting.SuspendLayout()
        CType(Me.dgvOperatingHours, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageHourSetting_Unit.SuspendLayout()
        Me.tabPageAutoEntryExe.SuspendLayout()
        Me.pLoginMode.SuspendLayout()
        CType(Me.dgvAutoEntryInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabControlAutoEntry
        '
        Me.tabControlAutoEntry.Controls.Add(Me.tabPageBaseSetting)
        Me.tabControlAutoEntry.Controls.Add(Me.tabPageEntryInfo)
        Me.tabControlAutoEntry.Controls.Add(Me.tabPageHourSetting)
        Me.tabControlAutoEntry.Controls.Add(Me.tabPageHourSetting_Unit)
        Me.tabControlAutoEntry.Controls.Add(Me.tabPageAutoEntryExe)
        Me.tabControlAutoEntry.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabControlAutoEntry.Location = New System.Drawing.Point(2, 10)
        Me.tabControlAutoEntry.Name = "tabControlAutoEntry"
        Me.tabControlAutoEntry.SelectedIndex = 0
        Me.tabControlAutoEntry.Size = New System.Drawing.Size(979, 661)
        Me.tabControlAutoEntry.TabIndex = 1
        '
        'tabPageBaseSetting
        '
        Me.tabPageBaseSetting.Controls.Add(Me.cmbLineNotifyContent)
        Me.tabPageBaseSetting.Controls.Add(Me.cmbParlayTiming)
        Me.tabPageBaseSetting.Controls.Add(Me.cmbMartinTiming)
        Me.tabPageBaseSetting.Controls.Add(Me.pMartinPriority)
        Me.tabPageBaseSetting.Controls.Add(Me.pEntryTimeout)
        Me.tabPageBaseSetting.Controls.Add(Me.pGetHistory)
        Me.tabPageBaseSetting.Controls.Add(Me.pChartShow)
        Me.tabPageBaseSetting.Controls.Add(Me.pHighlowShow)
        Me.tabPageBaseSetting.Controls.Add(Me.tbJudgeMaxEntry)
        Me.tabPageBaseSetting.Controls.Add(Me.pJudgeMaxEntry)
        Me.tabPageBaseSetting.Controls.Add(Me.tbMT4EntryNum)
        Me.tabPageBaseSetting.Controls.Add(Me.pMT4EntryNum)
        Me.tabPageBaseSetting.Controls.Add(Me.tbLineNotifyToken)
        Me.tabPageBaseSetting.Controls.Add(Me.pLineNotifyToken)
        Me.tabPageBaseSetting.Controls.Add(Me.pLineNotifyContent)
        Me.tabPageBaseSetting.Controls.Add(Me.tbAutoEntryRestart)
        Me.tabPageBaseSetting.Controls.Add(Me.pAutoEntryRestart)
        Me.tabPageBaseSetting.Controls.Add(Me.pParlayTiming)
        Me.tabPageBaseSetting.Controls.Add(Me.tbParlayMagnification)
        Me.tabPageBaseSetting.Controls.Add(Me.pParlayMagnification)
        Me.tabPageBaseSetting.Controls.Add(Me.tbParlayCount)
        Me.tabPageBaseSetting.Controls.Add(Me.pParlayCount)
        Me.tabPageBaseSetting.Controls.Add(Me.pMartinTiming)
        Me.tabPageBaseSetting.Controls.Add(Me.tbMartinMagnification)
        Me.tabPageBaseSetting.Controls.Add(Me.pMartinMagnification)
        Me.tabPageBaseSetting.Controls.Add(Me.tbMartinCount)
        Me.tabPageBaseSetting.Controls.Add(Me.pMartinCount)
        Me.tabPageBaseSetting.Controls.Add(Me.tbGetHistoryTime)
        Me.tabPageBaseSetting.Controls.Add(Me.pGetHistoryTime)
        Me.tabPageBaseSetting.Controls.Add(Me.tbRetryTime)
        Me.tabPageBaseSetting.Controls.Add(Me.pRetryTime)
        Me.tabPageBaseSetting.Controls.Add(Me.tbRetryCount)
        Me.tabPageBaseSetting.Controls.Add(Me.pRetryCount)
        Me.tabPageBaseSetting.Controls.Add(Me.tbExpiryDate)
        Me.tabPageBaseSetting.Controls.Add(Me.pExpiryDate)
        Me.tabPageBaseSetting.Controls.Add(Me.tbEntryStopMaxMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.pEntryStopMaxMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.tbEntryStopMinMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.pEntryStopMinMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.tbEntryMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.pEntryMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.tbHighlowPassword)
        Me.tabPageBaseSetting.Controls.Add(Me.pHighlowPassword)
        Me.tabPageBaseSetting.Controls.Add(Me.tbHighlowUserId)
        Me.tabPageBaseSetting.Controls.Add(Me.pHighlowUserId)
        Me.tabPageBaseSetting.Controls.Add(Me.tbMqlFolder)
        Me.tabPageBaseSetting.Controls.Add(Me.pMqlFolder)
        Me.tabPageBaseSetting.Controls.Add(Me.lJudgeMaxEntry)
        Me.tabPageBaseSetting.Controls.Add(Me.lMT4EntryNum)
        Me.tabPageBaseSetting.Controls.Add(Me.lLineNotifyToken)
        Me.tabPageBaseSetting.Controls.Add(Me.lLineNotifyContent)
        Me.tabPageBaseSetting.Controls.Add(Me.lEntryPrevention)
        Me.tabPageBaseSetting.Controls.Add(Me.lLineNotification)
        Me.tabPageBaseSetting.Controls.Add(Me.lPerformance)
        Me.tabPageBaseSetting.Controls.Add(Me.lHighlowShow)
        Me.tabPageBaseSetting.Controls.Add(Me.lAutoEntryRestart)
        Me.tabPageBaseSetting.Controls.Add(Me.lChartShow)
        Me.tabPageBaseSetting.Controls.Add(Me.lParlayTiming)
        Me.tabPageBaseSetting.Controls.Add(Me.lParlayMagnification)
        Me.tabPageBaseSetting.Controls.Add(Me.lParlayCount)
        Me.tabPageBaseSetting.Controls.Add(Me.lMartinPriority)
        Me.tabPageBaseSetting.Controls.Add(Me.lMartinTiming)
        Me.tabPageBaseSetting.Controls.Add(Me.lMartinMagnification)
        Me.tabPageBaseSetting.Controls.Add(Me.lMartinCount)
        Me.tabPageBaseSetting.Controls.Add(Me.lEntryTimeout)
        Me.tabPageBaseSetting.Controls.Add(Me.lGetHistoryTime)
        Me.tabPageBaseSetting.Controls.Add(Me.lRetryTime)
        Me.tabPageBaseSetting.Controls.Add(Me.lRetryCount)
        Me.tabPageBaseSetting.Controls.Add(Me.lGetHistory)
        Me.tabPageBaseSetting.Controls.Add(Me.lExpiryDate)
        Me.tabPageBaseSetting.Controls.Add(Me.lEntryStopMaxMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.lEntryStopMinMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.lEntryMoney)
        Me.tabPageBaseSetting.Controls.Add(Me.lHighlowPassword)
        Me.tabPageBaseSetting.Controls.Add(Me.lHighlowUserId)
        Me.tabPageBaseSetting.Controls.Add(Me.lMartinParlay)
        Me.tabPageBaseSetting.Controls.Add(Me.lBaseSetting)
        Me.tabPageBaseSetting.Controls.Add(Me.lMqlFolder)
        Me.tabPageBaseSetting.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabPageBaseSetting.Location = New System.Drawing.Point(4, 23)
        Me.tabPageBaseSetting.Name = "tabPageBaseSetting"
        Me.tabPageBaseSetting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageBaseSetting.Size = New System.Drawing.Size(971, 634)
        Me.tabPageBaseSetting.TabIndex = 0
        Me.tabPageBaseSetting.Text = "　基本動作設定　"
        Me.tabPageBaseSetting.UseVisualStyleBackColor = True
        '
        'cmbLineNotifyContent
        '
        Me.cmbLineNotifyContent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineNotifyContent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbLineNotifyContent.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbLineNotifyContent.FormattingEnabled = True
        Me.cmbLineNotifyContent.Location = New System.Drawing.Point(162, 546)
        Me.cmbLineNotifyContent.Name = "cmbLineNotifyContent"
        Me.cmbLineNotifyContent.Size = New System.Drawing.Size(308, 22)
        Me.cmbLineNotifyContent.TabIndex = 94
        '
        'cmbParlayTiming
        '
        Me.cmbParlayTiming.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParlayTiming.Enabled = False
        Me.cmbParlayTiming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParlayTiming.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbParlayTiming.FormattingEnabled = True
        Me.cmbParlayTiming.Location = New System.Drawing.Point(771, 331)
        Me.cmbParlayTiming.Name = "cmbParlayTiming"
        Me.cmbParlayTiming.Size = New System.Drawing.Size(168, 22)
        Me.cmbParlayTiming.TabIndex = 93
        '
        'cmbMartinTiming
        '
        Me.cmbMartinTiming.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMartinTiming.Enabled = False
        Me.cmbMartinTiming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMartinTiming.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMartinTiming.FormattingEnabled = True
        Me.cmbMartinTiming.Location = New System.Drawing.Point(771, 204)
        Me.cmbMartinTiming.Name = "cmbMartinTiming"
        Me.cmbMartinTiming.Size = New System.Drawing.Size(168, 22)
        Me.cmbMartinTiming.TabIndex = 92
        '
        'pMartinPriority
        '
        Me.pMartinPriority.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMartinPriority.Controls.Add(Me.rbMartinPriority_OFF)
        Me.pMartinPriority.Controls.Add(Me.rbMartinPriority_ON)
        Me.pMartinPriority.Enabled = False
        Me.pMartinPriority.Location = New System.Drawing.Point(770, 231)
        Me.pMartinPriority.Name = "pMartinPriority"
        Me.pMartinPriority.Size = New System.Drawing.Size(170, 30)
        Me.pMartinPriority.TabIndex = 91
        '
        'rbMartinPriority_OFF
        '
        Me.rbMartinPriority_OFF.AutoSize = True
        Me.rbMartinPriority_OFF.Location = New System.Drawing.Point(91, 4)
        Me.rbMartinPriority_OFF.Name = "rbMartinPriority_OFF"
        Me.rbMartinPriority_OFF.Size = New System.Drawing.Size(56, 18)
        Me.rbMartinPriority_OFF.TabIndex = 88
        Me.rbMartinPriority_OFF.Text = "しない"
        Me.rbMartinPriority_OFF.UseVisualStyleBackColor = True
        '
        'rbMartinPriority_ON
        '
        Me.rbMartinPriority_ON.AutoSize = True
        Me.rbMartinPriority_ON.Checked = True
        Me.rbMartinPriority_ON.Location = New System.Drawing.Point(22, 4)
        Me.rbMartinPriority_ON.Name = "rbMartinPriority_ON"
        Me.rbMartinPriority_ON.Size = New System.Drawing.Size(46, 18)
        Me.rbMartinPriority_ON.TabIndex = 0
        Me.rbMartinPriority_ON.TabStop = True
        Me.rbMartinPriority_ON.Text = "する"
        Me.rbMartinPriority_ON.UseVisualStyleBackColor = True
        '
        'pEntryTimeout
        '
        Me.pEntryTimeout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEntryTimeout.Controls.Add(Me.rbEntryTimeout_OFF)
        Me.pEntryTimeout.Controls.Add(Me.rbEntryTimeout_ON)
        Me.pEntryTimeout.Location = New System.Drawing.Point(300, 454)
        Me.pEntryTimeout.Name = "pEntryTimeout"
        Me.pEntryTimeout.Size = New System.Drawing.Size(170, 30)
        Me.pEntryTimeout.TabIndex = 90
        '
        'rbEntryTimeout_OFF
        '
        Me.rbEntryTimeout_OFF.AutoSize = True
        Me.rbEntryTimeout_OFF.Location = New System.Drawing.Point(91, 4)
        Me.rbEntryTimeout_OFF.Name = "rbEntryTimeout_OFF"
        Me.rbEntryTimeout_OFF.Size = New System.Drawing.Size(56, 18)
        Me.rbEntryTimeout_OFF.TabIndex = 88
        Me.rbEntryTimeout_OFF.Text = "しない"
        Me.rbEntryTimeout_OFF.UseVisualStyleBackColor = True
        '
        'rbEntryTimeout_ON
        '
        Me.rbEntryTimeout_ON.AutoSize = True
        Me.rbEntryTimeout_ON.Checked = True
        Me.rbEntryTimeout_ON.Location = New System.Drawing.Point(22, 4)
        Me.rbEntryTimeout_ON.Name = "rbEntryTimeout_ON"
        Me.rbEntryTimeout_ON.Size = New System.Drawing.Size(46, 18)
        Me.rbEntryTimeout_ON.TabIndex = 0
        Me.rbEntryTimeout_ON.TabStop = True
        Me.rbEntryTimeout_ON.Text = "する"
        Me.rbEntryTimeout_ON.UseVisualStyleBackColor = True
        '
        'pGetHistory
        '
        Me.pGetHistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pGetHistory.Controls.Add(Me.rbGetHistory_OFF)
        Me.pGetHistory.Controls.Add(Me.rbGetHistory_ON)
        Me.pGetHistory.Location = New System.Drawing.Point(300, 327)
        Me.pGetHistory.Name = "pGetHistory"
        Me.pGetHistory.Size = New System.Drawing.Size(170, 30)
        Me.pGetHistory.TabIndex = 89
        '
        'rbGetHistory_OFF
        '
        Me.rbGetHistory_OFF.AutoSize = True
        Me.rbGetHistory_OFF.Location = New System.Drawing.Point(91, 4)
        Me.rbGetHistory_OFF.Name = "rbGetHistory_OFF"
        Me.rbGetHistory_OFF.Size = New System.Drawing.Size(56, 18)
        Me.rbGetHistory_OFF.TabIndex = 88
        Me.rbGetHistory_OFF.Text = "しない"
        Me.rbGetHistory_OFF.UseVisualStyleBackColor = True
        '
        'rbGetHistory_ON
        '
        Me.rbGetHistory_ON.AutoSize = True
        Me.rbGetHistory_ON.Checked = True
        Me.rbGetHistory_ON.Location = New System.Drawing.Point(22, 4)
        Me.rbGetHistory_ON.Name = "rbGetHistory_ON"
        Me.rbGetHistory_ON.Size = New System.Drawing.Size(46, 18)
        Me.rbGetHistory_ON.TabIndex = 0
        Me.rbGetHistory_ON.TabStop = True
        Me.rbGetHistory_ON.Text = "する"
        Me.rbGetHistory_ON.UseVisualStyleBackColor = True
        '
        'pChartShow
        '
        Me.pChartShow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pChartShow.Controls.Add(Me.rbChartShow_OFF)
        Me.pChartShow.Controls.Add(Me.rbChartShow_ON)
        Me.pChartShow.Location = New System.Drawing.Point(770, 390)
        Me.pChartShow.Name = "pChartShow"
        Me.pChartShow.Size = New System.Drawing.Size(170, 30)
        Me.pChartShow.TabIndex = 88
        '
        'rbChartShow_OFF
        '
        Me.rbChartShow_OFF.AutoSize = True
        Me.rbChartShow_OFF.Checked = True
        Me.rbChartShow_OFF.Location = New System.Drawing.Point(91, 4)
        Me.rbChartShow_OFF.Name = "rbChartShow_OFF"
        Me.rbChartShow_OFF.Size = New System.Drawing.Size(56, 18)
        Me.rbChartShow_OFF.TabIndex = 88
        Me.rbChartShow_OFF.TabStop = True
        Me.rbChartShow_OFF.Text = "しない"
        Me.rbChartShow_OFF.UseVisualStyleBackColor = True
        '
        'rbChartShow_ON
        '
        Me.rbChartShow_ON.AutoSize = True
        Me.rbChartShow_ON.Location = New System.Drawing.Point(22, 4)
        Me.rbChartShow_ON.Name = "rbChartShow_ON"
        Me.rbChartShow_ON.Size = New System.Drawing.Size(46, 18)
        Me.rbChartShow_ON.TabIndex = 0
        Me.rbChartShow_ON.Text = "する"
        Me.rbChartShow_ON.UseVisualStyleBackColor = True
        '
        'pHighlowShow
        '
        Me.pHighlowShow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pHighlowShow.Controls.Add(Me.rblHighlowShow_OFF)
        Me.pHighlowShow.Controls.Add(Me.rblHighlowShow_ON)
        Me.pHighlowShow.Location = New System.Drawing.Point(770, 454)
        Me.pHighlowShow.Name = "pHighlowShow"
        Me.pHighlowShow.Size = New System.Drawing.Size(170, 30)
        Me.pHighlowShow.TabIndex = 87
        '
        'rblHighlowShow_OFF
        '
        Me.rblHighlowShow_OFF.AutoSize = True
        Me.rblHighlowShow_OFF.Location = New System.Drawing.Point(91, 4)
        Me.rblHighlowShow_OFF.Name = "rblHighlowShow_OFF"
        Me.rblHighlowShow_OFF.Size = New System.Drawing.Size(56, 18)
        Me.rblHighlowShow_OFF.TabIndex = 88
        Me.rblHighlowShow_OFF.Text = "しない"
        Me.rblHighlowShow_OFF.UseVisualStyleBackColor = True
        '
        'rblHighlowShow_ON
        '
        Me.rblHighlowShow_ON.AutoSize = True
        Me.rblHighlowShow_ON.Checked = True
        Me.rblHighlowShow_ON.Location = New System.Drawing.Point(22, 4)
        Me.rblHighlowShow_ON.Name = "rblHighlowShow_ON"
        Me.rblHighlowShow_ON.Size = New System.Drawing.Size(46, 18)
        Me.rblHighlowShow_ON.TabIndex = 0
        Me.rblHighlowShow_ON.TabStop = True
        Me.rblHighlowShow_ON.Text = "する"
        Me.rblHighlowShow_ON.UseVisualStyleBackColor = True
        '
        'tbJudgeMaxEntry
        '
        Me.tbJudgeMaxEntry.BackColor = System.Drawing.Color.White
        Me.tbJudgeMaxEntry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbJudgeMaxEntry.Location = New System.Drawing.Point(781, 580)
        Me.tbJudgeMaxEntry.MaxLength = 2
        Me.tbJudgeMaxEntry.Name = "tbJudgeMaxEntry"
        Me.tbJudgeMaxEntry.Size = New System.Drawing.Size(160, 14)
        Me.tbJudgeMaxEntry.TabIndex = 85
        Me.tbJudgeMaxEntry.Text = "30"
        '
        'pJudgeMaxEntry
        '
        Me.pJudgeMaxEntry.BackColor = System.Drawing.Color.White
        Me.pJudgeMaxEntry.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pJudgeMaxEntry.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pJudgeMaxEntry.Location = New System.Drawing.Point(771, 573)
        Me.pJudgeMaxEntry.Name = "pJudgeMaxEntry"
        Me.pJudgeMaxEntry.Size = New System.Drawing.Size(170, 30)
        Me.pJudgeMaxEntry.TabIndex = 86
        Me.pJudgeMaxEntry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMT4EntryNum
        '
        Me.tbMT4EntryNum.BackColor = System.Drawing.Color.White
        Me.tbMT4EntryNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbMT4EntryNum.Location = New System.Drawing.Point(781, 548)
        Me.tbMT4EntryNum.MaxLength = 2
        Me.tbMT4EntryNum.Name = "tbMT4EntryNum"
        Me.tbMT4EntryNum.Size = New System.Drawing.Size(160, 14)
        Me.tbMT4EntryNum.TabIndex = 83
        Me.tbMT4EntryNum.Text = "0"
        '
        'pMT4EntryNum
        '
        Me.pMT4EntryNum.BackColor = System.Drawing.Color.White
        Me.pMT4EntryNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMT4EntryNum.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pMT4EntryNum.Location = New System.Drawing.Point(771, 541)
        Me.pMT4EntryNum.Name = "pMT4EntryNum"
        Me.pMT4EntryNum.Size = New System.Drawing.Size(170, 30)
        Me.pMT4EntryNum.TabIndex = 84
        Me.pMT4EntryNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLineNotifyToken
        '
        Me.tbLineNotifyToken.BackColor = System.Drawing.Color.White
        Me.tbLineNotifyToken.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbLineNotifyToken.Enabled = False
        Me.tbLineNotifyToken.Location = New System.Drawing.Point(171, 580)
        Me.tbLineNotifyToken.Name = "tbLineNotifyToken"
        Me.tbLineNotifyToken.Size = New System.Drawing.Size(300, 14)
        Me.tbLineNotifyToken.TabIndex = 81
        '
        'pLineNotifyToken
        '
        Me.pLineNotifyToken.BackColor = System.Drawing.Color.White
        Me.pLineNotifyToken.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pLineNotifyToken.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pLineNotifyToken.Location = New System.Drawing.Point(161, 573)
        Me.pLineNotifyToken.Name = "pLineNotifyToken"
        Me.pLineNotifyToken.Size = New System.Drawing.Size(310, 30)
        Me.pLineNotifyToken.TabIndex = 82
        Me.pLineNotifyToken.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLineNotifyContent
        '
        Me.pLineNotifyContent.BackColor = System.Drawing.Color.White
        Me.pLineNotifyContent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pLineNotifyContent.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pLineNotifyContent.Location = New System.Drawing.Point(161, 541)
        Me.pLineNotifyContent.Name = "pLineNotifyContent"
        Me.pLineNotifyContent.Size = New System.Drawing.Size(310, 30)
        Me.pLineNotifyContent.TabIndex = 80
        Me.pLineNotifyContent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbAutoEntryRestart
        '
        Me.tbAutoEntryRestart.BackColor = System.Drawing.Color.White
        Me.tbAutoEntryRestart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbAutoEntryRestart.Location = New System.Drawing.Point(780, 429)
        Me.tbAutoEntryRestart.MaxLength = 3
        Me.tbAutoEntryRestart.Name = "tbAutoEntryRestart"
        Me.tbAutoEntryRestart.Size = New System.Drawing.Size(160, 14)
        Me.tbAutoEntryRestart.TabIndex = 75
        Me.tbAutoEntryRestart.Text = "50"
        '
        'pAutoEntryRestart
        '
        Me.pAutoEntryRestart.BackColor = System.Drawing.Color.White
        Me.pAutoEntryRestart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pAutoEntryRestart.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pAutoEntryRestart.Location = New System.Drawing.Point(770, 422)
        Me.pAutoEntryRestart.Name = "pAutoEntryRestart"
        Me.pAutoEntryRestart.Size = New System.Drawing.Size(170, 30)
        Me.pAutoEntryRestart.TabIndex = 76
        Me.pAutoEntryRestart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pParlayTiming
        '
        Me.pParlayTiming.BackColor = System.Drawing.Color.White
        Me.pParlayTiming.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pParlayTiming.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pParlayTiming.Location = New System.Drawing.Point(770, 326)
        Me.pParlayTiming.Name = "pParlayTiming"
        Me.pParlayTiming.Size = New System.Drawing.Size(170, 30)
        Me.pParlayTiming.TabIndex = 72
        Me.pParlayTiming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbParlayMagnification
        '
        Me.tbParlayMagnification.BackColor = System.Drawing.Color.White
        Me.tbParlayMagnification.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbParlayMagnification.Enabled = False
        Me.tbParlayMagnification.Location = New System.Drawing.Point(780, 301)
        Me.tbParlayMagnification.MaxLength = 3
        Me.tbParlayMagnification.Name = "tbParlayMagnification"
        Me.tbParlayMagnification.Size = New System.Drawing.Size(160, 14)
        Me.tbParlayMagnification.TabIndex = 69
        Me.tbParlayMagnification.Text = "1.8"
        '
        'pParlayMagnification
        '
        Me.pParlayMagnification.BackColor = System.Drawing.Color.White
        Me.pParlayMagnification.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pParlayMagnification.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pParlayMagnification.Location = New System.Drawing.Point(770, 294)
        Me.pParlayMagnification.Name = "pParlayMagnification"
        Me.pParlayMagnification.Size = New System.Drawing.Size(170, 30)
        Me.pParlayMagnification.TabIndex = 70
        Me.pParlayMagnification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbParlayCount
        '
        Me.tbParlayCount.BackColor = System.Drawing.Color.White
        Me.tbParlayCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbParlayCount.Location = New System.Drawing.Point(780, 270)
        Me.tbParlayCount.MaxLength = 2
        Me.tbParlayCount.Name = "tbParlayCount"
        Me.tbParlayCount.Size = New System.Drawing.Size(160, 14)
        Me.tbParlayCount.TabIndex = 67
        Me.tbParlayCount.Text = "0"
        '
        'pParlayCount
        '
        Me.pParlayCount.BackColor = System.Drawing.Color.White
        Me.pParlayCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pParlayCount.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pParlayCount.Location = New System.Drawing.Point(770, 263)
        Me.pParlayCount.Name = "pParlayCount"
        Me.pParlayCount.Size = New System.Drawing.Size(170, 30)
        Me.pParlayCount.TabIndex = 68
        Me.pParlayCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pMartinTiming
        '
        Me.pMartinTiming.BackColor = System.Drawing.Color.White
        Me.pMartinTiming.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMartinTiming.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pMartinTiming.Location = New System.Drawing.Point(770, 199)
        Me.pMartinTiming.Name = "pMartinTiming"
        Me.pMartinTiming.Size = New System.Drawing.Size(170, 30)
        Me.pMartinTiming.TabIndex = 64
        Me.pMartinTiming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMartinMagnification
        '
        Me.tbMartinMagnification.BackColor = System.Drawing.Color.White
        Me.tbMartinMagnification.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbMartinMagnification.Enabled = False
        Me.tbMartinMagnification.Location = New System.Drawing.Point(780, 174)
        Me.tbMartinMagnification.MaxLength = 3
        Me.tbMartinMagnification.Name = "tbMartinMagnification"
        Me.tbMartinMagnification.Size = New System.Drawing.Size(160, 14)
        Me.tbMartinMagnification.TabIndex = 61
        Me.tbMartinMagnification.Text = "2.2"
        '
        'pMartinMagnification
        '
        Me.pMartinMagnification.BackColor = System.Drawing.Color.White
        Me.pMartinMagnification.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMartinMagnification.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pMartinMagnification.Location = New System.Drawing.Point(770, 167)
        Me.pMartinMagnification.Name = "pMartinMagnification"
        Me.pMartinMagnification.Size = New System.Drawing.Size(170, 30)
        Me.pMartinMagnification.TabIndex = 62
        Me.pMartinMagnification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMartinCount
        '
        Me.tbMartinCount.BackColor = System.Drawing.Color.White
        Me.tbMartinCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbMartinCount.Location = New System.Drawing.Point(780, 143)
        Me.tbMartinCount.MaxLength = 2
        Me.tbMartinCount.Name = "tbMartinCount"
        Me.tbMartinCount.Size = New System.Drawing.Size(160, 14)
        Me.tbMartinCount.TabIndex = 59
        Me.tbMartinCount.Text = "0"
        '
        'pMartinCount
        '
        Me.pMartinCount.BackColor = System.Drawing.Color.White
        Me.pMartinCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMartinCount.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pMartinCount.Location = New System.Drawing.Point(770, 136)
        Me.pMartinCount.Name = "pMartinCount"
        Me.pMartinCount.Size = New System.Drawing.Size(170, 30)
        Me.pMartinCount.TabIndex = 60
        Me.pMartinCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbGetHistoryTime
        '
        Me.tbGetHistoryTime.BackColor = System.Drawing.Color.White
        Me.tbGetHistoryTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbGetHistoryTime.Location = New System.Drawing.Point(310, 429)
        Me.tbGetHistoryTime.MaxLength = 4
        Me.tbGetHistoryTime.Name = "tbGetHistoryTime"
        Me.tbGetHistoryTime.Size = New System.Drawing.Size(160, 14)
        Me.tbGetHistoryTime.TabIndex = 55
        Me.tbGetHistoryTime.Text = "1,000"
        '
        'pGetHistoryTime
        '
        Me.pGetHistoryTime.BackColor = System.Drawing.Color.White
        Me.pGetHistoryTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pGetHistoryTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pGetHistoryTime.Location = New System.Drawing.Point(300, 422)
        Me.pGetHistoryTime.Name = "pGetHistoryTime"
        Me.pGetHistoryTime.Size = New System.Drawing.Size(170, 30)
        Me.pGetHistoryTime.TabIndex = 56
        Me.pGetHistoryTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbRetryTime
        '
        Me.tbRetryTime.BackColor = System.Drawing.Color.White
        Me.tbRetryTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbRetryTime.Location = New System.Drawing.Point(310, 397)
        Me.tbRetryTime.MaxLength = 4
        Me.tbRetryTime.Name = "tbRetryTime"
        Me.tbRetryTime.Size = New System.Drawing.Size(160, 14)
        Me.tbRetryTime.TabIndex = 53
        Me.tbRetryTime.Text = "500"
        '
        'pRetryTime
        '
        Me.pRetryTime.BackColor = System.Drawing.Color.White
        Me.pRetryTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pRetryTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pRetryTime.Location = New System.Drawing.Point(300, 390)
        Me.pRetryTime.Name = "pRetryTime"
        Me.pRetryTime.Size = New System.Drawing.Size(170, 30)
        Me.pRetryTime.TabIndex = 54
        Me.pRetryTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbRetryCount
        '
        Me.tbRetryCount.BackColor = System.Drawing.Color.White
        Me.tbRetryCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbRetryCount.Location = New System.Drawing.Point(310, 365)
        Me.tbRetryCount.MaxLength = 2
        Me.tbRetryCount.Name = "tbRetryCount"
        Me.tbRetryCount.Size = New System.Drawing.Size(160, 14)
        Me.tbRetryCount.TabIndex = 51
        Me.tbRetryCount.Text = "2"
        '
        'pRetryCount
        '
        Me.pRetryCount.BackColor = System.Drawing.Color.White
        Me.pRetryCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pRetryCount.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pRetryCount.Location = New System.Drawing.Point(300, 358)
        Me.pRetryCount.Name = "pRetryCount"
        Me.pRetryCount.Size = New System.Drawing.Size(170, 30)
        Me.pRetryCount.TabIndex = 52
        Me.pRetryCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbExpiryDate
        '
        Me.tbExpiryDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbExpiryDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbExpiryDate.Enabled = False
        Me.tbExpiryDate.Location = New System.Drawing.Point(310, 302)
        Me.tbExpiryDate.Name = "tbExpiryDate"
        Me.tbExpiryDate.Size = New System.Drawing.Size(155, 14)
        Me.tbExpiryDate.TabIndex = 46
        Me.tbExpiryDate.Text = "1900/01/01"
        '
        'pExpiryDate
        '
        Me.pExpiryDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pExpiryDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pExpiryDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pExpiryDate.Location = New System.Drawing.Point(300, 295)
        Me.pExpiryDate.Name = "pExpiryDate"
        Me.pExpiryDate.Size = New System.Drawing.Size(170, 30)
        Me.pExpiryDate.TabIndex = 47
        Me.pExpiryDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbEntryStopMaxMoney
        '
        Me.tbEntryStopMaxMoney.BackColor = System.Drawing.Color.White
        Me.tbEntryStopMaxMoney.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEntryStopMaxMoney.Location = New System.Drawing.Point(310, 270)
        Me.tbEntryStopMaxMoney.MaxLength = 9
        Me.tbEntryStopMaxMoney.Name = "tbEntryStopMaxMoney"
        Me.tbEntryStopMaxMoney.Size = New System.Drawing.Size(160, 14)
        Me.tbEntryStopMaxMoney.TabIndex = 44
        '
        'pEntryStopMaxMoney
        '
        Me.pEntryStopMaxMoney.BackColor = System.Drawing.Color.White
        Me.pEntryStopMaxMoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEntryStopMaxMoney.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pEntryStopMaxMoney.Location = New System.Drawing.Point(300, 263)
        Me.pEntryStopMaxMoney.Name = "pEntryStopMaxMoney"
        Me.pEntryStopMaxMoney.Size = New System.Drawing.Size(170, 30)
        Me.pEntryStopMaxMoney.TabIndex = 45
        Me.pEntryStopMaxMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbEntryStopMinMoney
        '
        Me.tbEntryStopMinMoney.BackColor = System.Drawing.Color.White
        Me.tbEntryStopMinMoney.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEntryStopMinMoney.Location = New System.Drawing.Point(310, 238)
        Me.tbEntryStopMinMoney.MaxLength = 9
        Me.tbEntryStopMinMoney.Name = "tbEntryStopMinMoney"
        Me.tbEntryStopMinMoney.Size = New System.Drawing.Size(160, 14)
        Me.tbEntryStopMinMoney.TabIndex = 41
        '
        'pEntryStopMinMoney
        '
        Me.pEntryStopMinMoney.BackColor = System.Drawing.Color.White
        Me.pEntryStopMinMoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEntryStopMinMoney.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pEntryStopMinMoney.Location = New System.Drawing.Point(300, 231)
        Me.pEntryStopMinMoney.Name = "pEntryStopMinMoney"
        Me.pEntryStopMinMoney.Size = New System.Drawing.Size(170, 30)
        Me.pEntryStopMinMoney.TabIndex = 42
        Me.pEntryStopMinMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbEntryMoney
        '
        Me.tbEntryMoney.BackColor = System.Drawing.Color.White
        Me.tbEntryMoney.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEntryMoney.Location = New System.Drawing.Point(310, 206)
        Me.tbEntryMoney.MaxLength = 6
        Me.tbEntryMoney.Name = "tbEntryMoney"
        Me.tbEntryMoney.Size = New System.Drawing.Size(160, 14)
        Me.tbEntryMoney.TabIndex = 39
        Me.tbEntryMoney.Text = "1,000"
        '
        'pEntryMoney
        '
        Me.pEntryMoney.BackColor = System.Drawing.Color.White
        Me.pEntryMoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEntryMoney.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pEntryMoney.Location = New System.Drawing.Point(300, 199)
        Me.pEntryMoney.Name = "pEntryMoney"
        Me.pEntryMoney.Size = New System.Drawing.Size(170, 30)
        Me.pEntryMoney.TabIndex = 40
        Me.pEntryMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbHighlowPassword
        '
        Me.tbHighlowPassword.BackColor = System.Drawing.Color.White
        Me.tbHighlowPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbHighlowPassword.Location = New System.Drawing.Point(310, 174)
        Me.tbHighlowPassword.Name = "tbHighlowPassword"
        Me.tbHighlowPassword.Size = New System.Drawing.Size(160, 14)
        Me.tbHighlowPassword.TabIndex = 37
        Me.tbHighlowPassword.Text = "XXX"
        '
        'pHighlowPassword
        '
        Me.pHighlowPassword.BackColor = System.Drawing.Color.White
        Me.pHighlowPassword.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pHighlowPassword.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pHighlowPassword.Location = New System.Drawing.Point(300, 167)
        Me.pHighlowPassword.Name = "pHighlowPassword"
        Me.pHighlowPassword.Size = New System.Drawing.Size(170, 30)
        Me.pHighlowPassword.TabIndex = 38
        Me.pHighlowPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbHighlowUserId
        '
        Me.tbHighlowUserId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbHighlowUserId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbHighlowUserId.Location = New System.Drawing.Point(310, 143)
        Me.tbHighlowUserId.Name = "tbHighlowUserId"
        Me.tbHighlowUserId.Size = New System.Drawing.Size(155, 14)
        Me.tbHighlowUserId.TabIndex = 35
        Me.tbHighlowUserId.Text = "XXX"
        '
        'pHighlowUserId
        '
        Me.pHighlowUserId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pHighlowUserId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pHighlowUserId.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pHighlowUserId.Location = New System.Drawing.Point(300, 136)
        Me.pHighlowUserId.Name = "pHighlowUserId"
        Me.pHighlowUserId.Size = New System.Drawing.Size(170, 30)
        Me.pHighlowUserId.TabIndex = 36
        Me.pHighlowUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMqlFolder
        '
        Me.tbMqlFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbMqlFolder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbMqlFolder.Location = New System.Drawing.Point(30, 58)
        Me.tbMqlFolder.Name = "tbMqlFolder"
        Me.tbMqlFolder.Size = New System.Drawing.Size(910, 14)
        Me.tbMqlFolder.TabIndex = 2
        Me.tbMqlFolder.Text = "C:\Users\XXX\AppData\Roaming\MetaQuotes\Terminal\XXX\MQL4\"
        '
        'pMqlFolder
        '
        Me.pMqlFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pMqlFolder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMqlFolder.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pMqlFolder.Location = New System.Drawing.Point(20, 51)
        Me.pMqlFolder.Name = "pMqlFolder"
        Me.pMqlFolder.Size = New System.Drawing.Size(920, 30)
        Me.pMqlFolder.TabIndex = 34
        Me.pMqlFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lJudgeMaxEntry
        '
        Me.lJudgeMaxEntry.BackColor = System.Drawing.Color.Azure
        Me.lJudgeMaxEntry.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lJudgeMaxEntry.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lJudgeMaxEntry.Location = New System.Drawing.Point(491, 573)
        Me.lJudgeMaxEntry.Name = "lJudgeMaxEntry"
        Me.lJudgeMaxEntry.Size = New System.Drawing.Size(280, 30)
        Me.lJudgeMaxEntry.TabIndex = 33
        Me.lJudgeMaxEntry.Text = "判定待ちの最大エントリー数 （1～30）"
        Me.lJudgeMaxEntry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMT4EntryNum
        '
        Me.lMT4EntryNum.BackColor = System.Drawing.Color.Azure
        Me.lMT4EntryNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lMT4EntryNum.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lMT4EntryNum.Location = New System.Drawing.Point(491, 541)
        Me.lMT4EntryNum.Name = "lMT4EntryNum"
        Me.lMT4EntryNum.Size = New System.Drawing.Size(280, 30)
        Me.lMT4EntryNum.TabIndex = 32
        Me.lMT4EntryNum.Text = "MT4連携1回のエントリー数 0:制限なし"
        Me.lMT4EntryNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLineNotifyToken
        '
        Me.lLineNotifyToken.BackColor = System.Drawing.Color.Azure
        Me.lLineNotifyToken.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lLineNotifyToken.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lLineNotifyToken.Location = New System.Drawing.Point(21, 573)
        Me.lLineNotifyToken.Name = "lLineNotifyToken"
        Me.lLineNotifyToken.Size = New System.Drawing.Size(140, 30)
        Me.lLineNotifyToken.TabIndex = 31
        Me.lLineNotifyToken.Text = "LINE-Notify トークン"
        Me.lLineNotifyToken.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLineNotifyContent
        '
        Me.lLineNotifyContent.BackColor = System.Drawing.Color.Azure
        Me.lLineNotifyContent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lLineNotifyContent.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lLineNotifyContent.Location = New System.Drawing.Point(21, 541)
        Me.lLineNotifyContent.Name = "lLineNotifyContent"
        Me.lLineNotifyContent.Size = New System.Drawing.Size(140, 30)
        Me.lLineNotifyContent.TabIndex = 30
        Me.lLineNotifyContent.Text = "LINE通知内容"
        Me.lLineNotifyContent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEntryPrevention
        '
        Me.lEntryPrevention.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntryPrevention.ForeColor = System.Drawing.Color.White
        Me.lEntryPrevention.Location = New System.Drawing.Point(490, 510)
        Me.lEntryPrevention.Name = "lEntryPrevention"
        Me.lEntryPrevention.Size = New System.Drawing.Size(450, 30)
        Me.lEntryPrevention.TabIndex = 29
        Me.lEntryPrevention.Text = "■　連続／大量エントリー防止機能"
        Me.lEntryPrevention.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLineNotification
        '
        Me.lLineNotification.BackColor = System.Drawing.Color.MediumBlue
        Me.lLineNotification.ForeColor = System.Drawing.Color.White
        Me.lLineNotification.Location = New System.Drawing.Point(20, 510)
        Me.lLineNotification.Name = "lLineNotification"
        Me.lLineNotification.Size = New System.Drawing.Size(450, 30)
        Me.lLineNotification.TabIndex = 28
        Me.lLineNotification.Text = "■　LINE通知"
        Me.lLineNotification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPerformance
        '
        Me.lPerformance.BackColor = System.Drawing.Color.MediumBlue
        Me.lPerformance.ForeColor = System.Drawing.Color.White
        Me.lPerformance.Location = New System.Drawing.Point(490, 359)
        Me.lPerformance.Name = "lPerformance"
        Me.lPerformance.Size = New System.Drawing.Size(450, 30)
        Me.lPerformance.TabIndex = 27
        Me.lPerformance.Text = "■　パフォーマンス"
        Me.lPerformance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lHighlowShow
        '
        Me.lHighlowShow.BackColor = System.Drawing.Color.Azure
        Me.lHighlowShow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lHighlowShow.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lHighlowShow.Location = New System.Drawing.Point(490, 454)
        Me.lHighlowShow.Name = "lHighlowShow"
        Me.lHighlowShow.Size = New System.Drawing.Size(280, 30)
        Me.lHighlowShow.TabIndex = 26
        Me.lHighlowShow.Text = "ハイロ―画面を起動する （FALSE：非表示）"
        Me.lHighlowShow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lAutoEntryRestart
        '
        Me.lAutoEntryRestart.BackColor = System.Drawing.Color.Azure
        Me.lAutoEntryRestart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lAutoEntryRestart.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lAutoEntryRestart.Location = New System.Drawing.Point(490, 422)
        Me.lAutoEntryRestart.Name = "lAutoEntryRestart"
        Me.lAutoEntryRestart.Size = New System.Drawing.Size(280, 30)
        Me.lAutoEntryRestart.TabIndex = 25
        Me.lAutoEntryRestart.Text = "指定エントリー数毎に再起動（20～100）基本：50"
        Me.lAutoEntryRestart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lChartShow
        '
        Me.lChartShow.BackColor = System.Drawing.Color.Azure
        Me.lChartShow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lChartShow.ForeColor = System.Drawing.Color.MidnightBlue
    End Sub
End Class
