Partial Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'cmbEntryDir_UKOIL
        '
        Me.cmbEntryDir_UKOIL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_UKOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_UKOIL.FormattingEnabled = True
        Me.cmbEntryDir_UKOIL.Location = New System.Drawing.Point(827, 458)
        Me.cmbEntryDir_UKOIL.Name = "cmbEntryDir_UKOIL"
        Me.cmbEntryDir_UKOIL.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_UKOIL.TabIndex = 118
        '
        'cmbETime_UKOIL
        '
        Me.cmbETime_UKOIL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_UKOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_UKOIL.FormattingEnabled = True
        Me.cmbETime_UKOIL.Location = New System.Drawing.Point(596, 458)
        Me.cmbETime_UKOIL.Name = "cmbETime_UKOIL"
        Me.cmbETime_UKOIL.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_UKOIL.TabIndex = 117
        '
        'cmbEntryDir_UK100
        '
        Me.cmbEntryDir_UK100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_UK100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_UK100.FormattingEnabled = True
        Me.cmbEntryDir_UK100.Location = New System.Drawing.Point(827, 427)
        Me.cmbEntryDir_UK100.Name = "cmbEntryDir_UK100"
        Me.cmbEntryDir_UK100.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_UK100.TabIndex = 116
        '
        'cmbSpread_UK100
        '
        Me.cmbSpread_UK100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_UK100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_UK100.FormattingEnabled = True
        Me.cmbSpread_UK100.Location = New System.Drawing.Point(712, 427)
        Me.cmbSpread_UK100.Name = "cmbSpread_UK100"
        Me.cmbSpread_UK100.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_UK100.TabIndex = 115
        '
        'cmbETime_UK100
        '
        Me.cmbETime_UK100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_UK100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_UK100.FormattingEnabled = True
        Me.cmbETime_UK100.Location = New System.Drawing.Point(596, 427)
        Me.cmbETime_UK100.Name = "cmbETime_UK100"
        Me.cmbETime_UK100.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_UK100.TabIndex = 114
        '
        'cmbEntryDir_NZDUSD
        '
        Me.cmbEntryDir_NZDUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_NZDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_NZDUSD.FormattingEnabled = True
        Me.cmbEntryDir_NZDUSD.Location = New System.Drawing.Point(366, 427)
        Me.cmbEntryDir_NZDUSD.Name = "cmbEntryDir_NZDUSD"
        Me.cmbEntryDir_NZDUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_NZDUSD.TabIndex = 113
        '
        'cmbSpread_USDCAD
        '
        Me.cmbSpread_USDCAD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_USDCAD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_USDCAD.FormattingEnabled = True
        Me.cmbSpread_USDCAD.Location = New System.Drawing.Point(251, 458)
        Me.cmbSpread_USDCAD.Name = "cmbSpread_USDCAD"
        Me.cmbSpread_USDCAD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_USDCAD.TabIndex = 112
        '
        'cmbSpread_NZDUSD
        '
        Me.cmbSpread_NZDUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_NZDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_NZDUSD.FormattingEnabled = True
        Me.cmbSpread_NZDUSD.Location = New System.Drawing.Point(251, 427)
        Me.cmbSpread_NZDUSD.Name = "cmbSpread_NZDUSD"
        Me.cmbSpread_NZDUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_NZDUSD.TabIndex = 111
        '
        'cmbEntryDir_USDCAD
        '
        Me.cmbEntryDir_USDCAD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_USDCAD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_USDCAD.FormattingEnabled = True
        Me.cmbEntryDir_USDCAD.Location = New System.Drawing.Point(366, 458)
        Me.cmbEntryDir_USDCAD.Name = "cmbEntryDir_USDCAD"
        Me.cmbEntryDir_USDCAD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_USDCAD.TabIndex = 110
        '
        'cmbETime_USDCAD
        '
        Me.cmbETime_USDCAD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_USDCAD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_USDCAD.FormattingEnabled = True
        Me.cmbETime_USDCAD.Location = New System.Drawing.Point(135, 458)
        Me.cmbETime_USDCAD.Name = "cmbETime_USDCAD"
        Me.cmbETime_USDCAD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_USDCAD.TabIndex = 109
        '
        'lSymbol_NZDUSD
        '
        Me.lSymbol_NZDUSD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_NZDUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_NZDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_NZDUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_NZDUSD.Location = New System.Drawing.Point(20, 423)
        Me.lSymbol_NZDUSD.Name = "lSymbol_NZDUSD"
        Me.lSymbol_NZDUSD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_NZDUSD.TabIndex = 107
        Me.lSymbol_NZDUSD.Text = "NZD/USD"
        Me.lSymbol_NZDUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_NZDUSD
        '
        Me.cmbETime_NZDUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_NZDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_NZDUSD.FormattingEnabled = True
        Me.cmbETime_NZDUSD.Location = New System.Drawing.Point(135, 427)
        Me.cmbETime_NZDUSD.Name = "cmbETime_NZDUSD"
        Me.cmbETime_NZDUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_NZDUSD.TabIndex = 106
        '
        'lSymbol_USDCAD
        '
        Me.lSymbol_USDCAD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_USDCAD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_USDCAD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_USDCAD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_USDCAD.Location = New System.Drawing.Point(20, 454)
        Me.lSymbol_USDCAD.Name = "lSymbol_USDCAD"
        Me.lSymbol_USDCAD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_USDCAD.TabIndex = 108
        Me.lSymbol_USDCAD.Text = "USD/CAD"
        Me.lSymbol_USDCAD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_NAS100
        '
        Me.lSymbol_NAS100.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_NAS100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_NAS100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_NAS100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_NAS100.Location = New System.Drawing.Point(481, 361)
        Me.lSymbol_NAS100.Name = "lSymbol_NAS100"
        Me.lSymbol_NAS100.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_NAS100.TabIndex = 104
        Me.lSymbol_NAS100.Text = "NAS100"
        Me.lSymbol_NAS100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_SPX500
        '
        Me.lSymbol_SPX500.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_SPX500.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_SPX500.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_SPX500.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_SPX500.Location = New System.Drawing.Point(481, 392)
        Me.lSymbol_SPX500.Name = "lSymbol_SPX500"
        Me.lSymbol_SPX500.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_SPX500.TabIndex = 105
        Me.lSymbol_SPX500.Text = "SPX500"
        Me.lSymbol_SPX500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_SPX500
        '
        Me.cmbSpread_SPX500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_SPX500.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_SPX500.FormattingEnabled = True
        Me.cmbSpread_SPX500.Location = New System.Drawing.Point(712, 396)
        Me.cmbSpread_SPX500.Name = "cmbSpread_SPX500"
        Me.cmbSpread_SPX500.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_SPX500.TabIndex = 103
        '
        'cmbEntryDir_SPX500
        '
        Me.cmbEntryDir_SPX500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_SPX500.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_SPX500.FormattingEnabled = True
        Me.cmbEntryDir_SPX500.Location = New System.Drawing.Point(827, 396)
        Me.cmbEntryDir_SPX500.Name = "cmbEntryDir_SPX500"
        Me.cmbEntryDir_SPX500.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_SPX500.TabIndex = 102
        '
        'cmbETime_SPX500
        '
        Me.cmbETime_SPX500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_SPX500.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_SPX500.FormattingEnabled = True
        Me.cmbETime_SPX500.Location = New System.Drawing.Point(596, 396)
        Me.cmbETime_SPX500.Name = "cmbETime_SPX500"
        Me.cmbETime_SPX500.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_SPX500.TabIndex = 101
        '
        'cmbEntryDir_NAS100
        '
        Me.cmbEntryDir_NAS100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_NAS100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_NAS100.FormattingEnabled = True
        Me.cmbEntryDir_NAS100.Location = New System.Drawing.Point(827, 365)
        Me.cmbEntryDir_NAS100.Name = "cmbEntryDir_NAS100"
        Me.cmbEntryDir_NAS100.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_NAS100.TabIndex = 100
        '
        'cmbSpread_NAS100
        '
        Me.cmbSpread_NAS100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_NAS100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_NAS100.FormattingEnabled = True
        Me.cmbSpread_NAS100.Location = New System.Drawing.Point(712, 365)
        Me.cmbSpread_NAS100.Name = "cmbSpread_NAS100"
        Me.cmbSpread_NAS100.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_NAS100.TabIndex = 99
        '
        'cmbETime_NAS100
        '
        Me.cmbETime_NAS100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_NAS100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_NAS100.FormattingEnabled = True
        Me.cmbETime_NAS100.Location = New System.Drawing.Point(596, 365)
        Me.cmbETime_NAS100.Name = "cmbETime_NAS100"
        Me.cmbETime_NAS100.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_NAS100.TabIndex = 98
        '
        'cmbEntryDir_GBPUSD
        '
        Me.cmbEntryDir_GBPUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_GBPUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_GBPUSD.FormattingEnabled = True
        Me.cmbEntryDir_GBPUSD.Location = New System.Drawing.Point(366, 365)
        Me.cmbEntryDir_GBPUSD.Name = "cmbEntryDir_GBPUSD"
        Me.cmbEntryDir_GBPUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_GBPUSD.TabIndex = 97
        '
        'cmbSpread_NZDJPY
        '
        Me.cmbSpread_NZDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_NZDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_NZDJPY.FormattingEnabled = True
        Me.cmbSpread_NZDJPY.Location = New System.Drawing.Point(251, 396)
        Me.cmbSpread_NZDJPY.Name = "cmbSpread_NZDJPY"
        Me.cmbSpread_NZDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_NZDJPY.TabIndex = 96
        '
        'cmbSpread_GBPUSD
        '
        Me.cmbSpread_GBPUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_GBPUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_GBPUSD.FormattingEnabled = True
        Me.cmbSpread_GBPUSD.Location = New System.Drawing.Point(251, 365)
        Me.cmbSpread_GBPUSD.Name = "cmbSpread_GBPUSD"
        Me.cmbSpread_GBPUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_GBPUSD.TabIndex = 95
        '
        'cmbEntryDir_NZDJPY
        '
        Me.cmbEntryDir_NZDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_NZDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_NZDJPY.FormattingEnabled = True
        Me.cmbEntryDir_NZDJPY.Location = New System.Drawing.Point(366, 396)
        Me.cmbEntryDir_NZDJPY.Name = "cmbEntryDir_NZDJPY"
        Me.cmbEntryDir_NZDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_NZDJPY.TabIndex = 94
        '
        'cmbETime_NZDJPY
        '
        Me.cmbETime_NZDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_NZDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_NZDJPY.FormattingEnabled = True
        Me.cmbETime_NZDJPY.Location = New System.Drawing.Point(135, 396)
        Me.cmbETime_NZDJPY.Name = "cmbETime_NZDJPY"
        Me.cmbETime_NZDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_NZDJPY.TabIndex = 93
        '
        'lSymbol_GBPUSD
        '
        Me.lSymbol_GBPUSD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_GBPUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_GBPUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_GBPUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_GBPUSD.Location = New System.Drawing.Point(20, 361)
        Me.lSymbol_GBPUSD.Name = "lSymbol_GBPUSD"
        Me.lSymbol_GBPUSD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_GBPUSD.TabIndex = 91
        Me.lSymbol_GBPUSD.Text = "GBP/USD"
        Me.lSymbol_GBPUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_GBPUSD
        '
        Me.cmbETime_GBPUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_GBPUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_GBPUSD.FormattingEnabled = True
        Me.cmbETime_GBPUSD.Location = New System.Drawing.Point(135, 365)
        Me.cmbETime_GBPUSD.Name = "cmbETime_GBPUSD"
        Me.cmbETime_GBPUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_GBPUSD.TabIndex = 90
        '
        'lSymbol_NZDJPY
        '
        Me.lSymbol_NZDJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_NZDJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_NZDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_NZDJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_NZDJPY.Location = New System.Drawing.Point(20, 392)
        Me.lSymbol_NZDJPY.Name = "lSymbol_NZDJPY"
        Me.lSymbol_NZDJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_NZDJPY.TabIndex = 92
        Me.lSymbol_NZDJPY.Text = "NZD/JPY"
        Me.lSymbol_NZDJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_HKG33
        '
        Me.lSymbol_HKG33.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_HKG33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_HKG33.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_HKG33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_HKG33.Location = New System.Drawing.Point(481, 299)
        Me.lSymbol_HKG33.Name = "lSymbol_HKG33"
        Me.lSymbol_HKG33.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_HKG33.TabIndex = 88
        Me.lSymbol_HKG33.Text = "HKG33"
        Me.lSymbol_HKG33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_JPN225
        '
        Me.lSymbol_JPN225.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_JPN225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_JPN225.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_JPN225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_JPN225.Location = New System.Drawing.Point(481, 330)
        Me.lSymbol_JPN225.Name = "lSymbol_JPN225"
        Me.lSymbol_JPN225.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_JPN225.TabIndex = 89
        Me.lSymbol_JPN225.Text = "JPN225"
        Me.lSymbol_JPN225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_JPN225
        '
        Me.cmbSpread_JPN225.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_JPN225.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_JPN225.FormattingEnabled = True
        Me.cmbSpread_JPN225.Location = New System.Drawing.Point(712, 334)
        Me.cmbSpread_JPN225.Name = "cmbSpread_JPN225"
        Me.cmbSpread_JPN225.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_JPN225.TabIndex = 87
        '
        'cmbEntryDir_JPN225
        '
        Me.cmbEntryDir_JPN225.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_JPN225.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_JPN225.FormattingEnabled = True
        Me.cmbEntryDir_JPN225.Location = New System.Drawing.Point(827, 334)
        Me.cmbEntryDir_JPN225.Name = "cmbEntryDir_JPN225"
        Me.cmbEntryDir_JPN225.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_JPN225.TabIndex = 86
        '
        'cmbETime_JPN225
        '
        Me.cmbETime_JPN225.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_JPN225.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_JPN225.FormattingEnabled = True
        Me.cmbETime_JPN225.Location = New System.Drawing.Point(596, 334)
        Me.cmbETime_JPN225.Name = "cmbETime_JPN225"
        Me.cmbETime_JPN225.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_JPN225.TabIndex = 85
        '
        'cmbEntryDir_HKG33
        '
        Me.cmbEntryDir_HKG33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_HKG33.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_HKG33.FormattingEnabled = True
        Me.cmbEntryDir_HKG33.Location = New System.Drawing.Point(827, 303)
        Me.cmbEntryDir_HKG33.Name = "cmbEntryDir_HKG33"
        Me.cmbEntryDir_HKG33.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_HKG33.TabIndex = 84
        '
        'cmbSpread_HKG33
        '
        Me.cmbSpread_HKG33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_HKG33.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_HKG33.FormattingEnabled = True
        Me.cmbSpread_HKG33.Location = New System.Drawing.Point(712, 303)
        Me.cmbSpread_HKG33.Name = "cmbSpread_HKG33"
        Me.cmbSpread_HKG33.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_HKG33.TabIndex = 83
        '
        'cmbETime_HKG33
        '
        Me.cmbETime_HKG33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_HKG33.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_HKG33.FormattingEnabled = True
        Me.cmbETime_HKG33.Location = New System.Drawing.Point(596, 303)
        Me.cmbETime_HKG33.Name = "cmbETime_HKG33"
        Me.cmbETime_HKG33.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_HKG33.TabIndex = 82
        '
        'cmbEntryDir_GBPAUD
        '
        Me.cmbEntryDir_GBPAUD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_GBPAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_GBPAUD.FormattingEnabled = True
        Me.cmbEntryDir_GBPAUD.Location = New System.Drawing.Point(366, 303)
        Me.cmbEntryDir_GBPAUD.Name = "cmbEntryDir_GBPAUD"
        Me.cmbEntryDir_GBPAUD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_GBPAUD.TabIndex = 81
        '
        'cmbSpread_GBPJPY
        '
        Me.cmbSpread_GBPJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_GBPJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_GBPJPY.FormattingEnabled = True
        Me.cmbSpread_GBPJPY.Location = New System.Drawing.Point(251, 334)
        Me.cmbSpread_GBPJPY.Name = "cmbSpread_GBPJPY"
        Me.cmbSpread_GBPJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_GBPJPY.TabIndex = 80
        '
        'cmbSpread_GBPAUD
        '
        Me.cmbSpread_GBPAUD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_GBPAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_GBPAUD.FormattingEnabled = True
        Me.cmbSpread_GBPAUD.Location = New System.Drawing.Point(251, 303)
        Me.cmbSpread_GBPAUD.Name = "cmbSpread_GBPAUD"
        Me.cmbSpread_GBPAUD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_GBPAUD.TabIndex = 79
        '
        'cmbEntryDir_GBPJPY
        '
        Me.cmbEntryDir_GBPJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_GBPJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_GBPJPY.FormattingEnabled = True
        Me.cmbEntryDir_GBPJPY.Location = New System.Drawing.Point(366, 334)
        Me.cmbEntryDir_GBPJPY.Name = "cmbEntryDir_GBPJPY"
        Me.cmbEntryDir_GBPJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_GBPJPY.TabIndex = 78
        '
        'cmbETime_GBPJPY
        '
        Me.cmbETime_GBPJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_GBPJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_GBPJPY.FormattingEnabled = True
        Me.cmbETime_GBPJPY.Location = New System.Drawing.Point(135, 334)
        Me.cmbETime_GBPJPY.Name = "cmbETime_GBPJPY"
        Me.cmbETime_GBPJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_GBPJPY.TabIndex = 77
        '
        'lSymbol_GBPAUD
        '
        Me.lSymbol_GBPAUD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_GBPAUD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_GBPAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_GBPAUD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_GBPAUD.Location = New System.Drawing.Point(20, 299)
        Me.lSymbol_GBPAUD.Name = "lSymbol_GBPAUD"
        Me.lSymbol_GBPAUD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_GBPAUD.TabIndex = 75
        Me.lSymbol_GBPAUD.Text = "GBP/AUD"
        Me.lSymbol_GBPAUD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_GBPAUD
        '
        Me.cmbETime_GBPAUD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_GBPAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_GBPAUD.FormattingEnabled = True
        Me.cmbETime_GBPAUD.Location = New System.Drawing.Point(135, 303)
        Me.cmbETime_GBPAUD.Name = "cmbETime_GBPAUD"
        Me.cmbETime_GBPAUD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_GBPAUD.TabIndex = 74
        '
        'lSymbol_GBPJPY
        '
        Me.lSymbol_GBPJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_GBPJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_GBPJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_GBPJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_GBPJPY.Location = New System.Drawing.Point(20, 330)
        Me.lSymbol_GBPJPY.Name = "lSymbol_GBPJPY"
        Me.lSymbol_GBPJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_GBPJPY.TabIndex = 76
        Me.lSymbol_GBPJPY.Text = "GBP/JPY"
        Me.lSymbol_GBPJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_GER30
        '
        Me.lSymbol_GER30.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_GER30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_GER30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_GER30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_GER30.Location = New System.Drawing.Point(481, 237)
        Me.lSymbol_GER30.Name = "lSymbol_GER30"
        Me.lSymbol_GER30.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_GER30.TabIndex = 72
        Me.lSymbol_GER30.Text = "GER30"
        Me.lSymbol_GER30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_GOLD
        '
        Me.lSymbol_GOLD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_GOLD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_GOLD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_GOLD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_GOLD.Location = New System.Drawing.Point(481, 268)
        Me.lSymbol_GOLD.Name = "lSymbol_GOLD"
        Me.lSymbol_GOLD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_GOLD.TabIndex = 73
        Me.lSymbol_GOLD.Text = "GOLD"
        Me.lSymbol_GOLD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_GOLD
        '
        Me.cmbSpread_GOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_GOLD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_GOLD.FormattingEnabled = True
        Me.cmbSpread_GOLD.Location = New System.Drawing.Point(712, 272)
        Me.cmbSpread_GOLD.Name = "cmbSpread_GOLD"
        Me.cmbSpread_GOLD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_GOLD.TabIndex = 71
        '
        'cmbEntryDir_GOLD
        '
        Me.cmbEntryDir_GOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_GOLD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_GOLD.FormattingEnabled = True
        Me.cmbEntryDir_GOLD.Location = New System.Drawing.Point(827, 272)
        Me.cmbEntryDir_GOLD.Name = "cmbEntryDir_GOLD"
        Me.cmbEntryDir_GOLD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_GOLD.TabIndex = 70
        '
        'cmbETime_GOLD
        '
        Me.cmbETime_GOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_GOLD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_GOLD.FormattingEnabled = True
        Me.cmbETime_GOLD.Location = New System.Drawing.Point(596, 272)
        Me.cmbETime_GOLD.Name = "cmbETime_GOLD"
        Me.cmbETime_GOLD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_GOLD.TabIndex = 69
        '
        'cmbEntryDir_GER30
        '
        Me.cmbEntryDir_GER30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_GER30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_GER30.FormattingEnabled = True
        Me.cmbEntryDir_GER30.Location = New System.Drawing.Point(827, 241)
        Me.cmbEntryDir_GER30.Name = "cmbEntryDir_GER30"
        Me.cmbEntryDir_GER30.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_GER30.TabIndex = 68
        '
        'cmbSpread_GER30
        '
        Me.cmbSpread_GER30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_GER30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_GER30.FormattingEnabled = True
        Me.cmbSpread_GER30.Location = New System.Drawing.Point(712, 241)
        Me.cmbSpread_GER30.Name = "cmbSpread_GER30"
        Me.cmbSpread_GER30.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_GER30.TabIndex = 67
        '
        'cmbETime_GER30
        '
        Me.cmbETime_GER30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_GER30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_GER30.FormattingEnabled = True
        Me.cmbETime_GER30.Location = New System.Drawing.Point(596, 241)
        Me.cmbETime_GER30.Name = "cmbETime_GER30"
        Me.cmbETime_GER30.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_GER30.TabIndex = 66
        '
        'cmbEntryDir_EURJPY
        '
        Me.cmbEntryDir_EURJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_EURJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_EURJPY.FormattingEnabled = True
        Me.cmbEntryDir_EURJPY.Location = New System.Drawing.Point(366, 241)
        Me.cmbEntryDir_EURJPY.Name = "cmbEntryDir_EURJPY"
        Me.cmbEntryDir_EURJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_EURJPY.TabIndex = 65
        '
        'cmbSpread_EURUSD
        '
        Me.cmbSpread_EURUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_EURUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_EURUSD.FormattingEnabled = True
        Me.cmbSpread_EURUSD.Location = New System.Drawing.Point(251, 272)
        Me.cmbSpread_EURUSD.Name = "cmbSpread_EURUSD"
        Me.cmbSpread_EURUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_EURUSD.TabIndex = 64
        '
        'cmbSpread_EURJPY
        '
        Me.cmbSpread_EURJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_EURJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_EURJPY.FormattingEnabled = True
        Me.cmbSpread_EURJPY.Location = New System.Drawing.Point(251, 241)
        Me.cmbSpread_EURJPY.Name = "cmbSpread_EURJPY"
        Me.cmbSpread_EURJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_EURJPY.TabIndex = 63
        '
        'cmbEntryDir_EURUSD
        '
        Me.cmbEntryDir_EURUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_EURUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_EURUSD.FormattingEnabled = True
        Me.cmbEntryDir_EURUSD.Location = New System.Drawing.Point(366, 272)
        Me.cmbEntryDir_EURUSD.Name = "cmbEntryDir_EURUSD"
        Me.cmbEntryDir_EURUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_EURUSD.TabIndex = 62
        '
        'cmbETime_EURUSD
        '
        Me.cmbETime_EURUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_EURUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_EURUSD.FormattingEnabled = True
        Me.cmbETime_EURUSD.Location = New System.Drawing.Point(135, 272)
        Me.cmbETime_EURUSD.Name = "cmbETime_EURUSD"
        Me.cmbETime_EURUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_EURUSD.TabIndex = 61
        '
        'lSymbol_EURJPY
        '
        Me.lSymbol_EURJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_EURJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_EURJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_EURJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_EURJPY.Location = New System.Drawing.Point(20, 237)
        Me.lSymbol_EURJPY.Name = "lSymbol_EURJPY"
        Me.lSymbol_EURJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_EURJPY.TabIndex = 59
        Me.lSymbol_EURJPY.Text = "EUR/JPY"
        Me.lSymbol_EURJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_EURJPY
        '
        Me.cmbETime_EURJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_EURJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_EURJPY.FormattingEnabled = True
        Me.cmbETime_EURJPY.Location = New System.Drawing.Point(135, 241)
        Me.cmbETime_EURJPY.Name = "cmbETime_EURJPY"
        Me.cmbETime_EURJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_EURJPY.TabIndex = 58
        '
        'lSymbol_EURUSD
        '
        Me.lSymbol_EURUSD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_EURUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_EURUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_EURUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_EURUSD.Location = New System.Drawing.Point(20, 268)
        Me.lSymbol_EURUSD.Name = "lSymbol_EURUSD"
        Me.lSymbol_EURUSD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_EURUSD.TabIndex = 60
        Me.lSymbol_EURUSD.Text = "EUR/USD"
        Me.lSymbol_EURUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_ETHUSD
        '
        Me.lSymbol_ETHUSD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_ETHUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_ETHUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_ETHUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_ETHUSD.Location = New System.Drawing.Point(481, 175)
        Me.lSymbol_ETHUSD.Name = "lSymbol_ETHUSD"
        Me.lSymbol_ETHUSD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_ETHUSD.TabIndex = 56
        Me.lSymbol_ETHUSD.Text = "ETH/USD"
        Me.lSymbol_ETHUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_FRA40
        '
        Me.lSymbol_FRA40.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_FRA40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_FRA40.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_FRA40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_FRA40.Location = New System.Drawing.Point(481, 206)
        Me.lSymbol_FRA40.Name = "lSymbol_FRA40"
        Me.lSymbol_FRA40.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_FRA40.TabIndex = 57
        Me.lSymbol_FRA40.Text = "FRA40"
        Me.lSymbol_FRA40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_FRA40
        '
        Me.cmbSpread_FRA40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_FRA40.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_FRA40.FormattingEnabled = True
        Me.cmbSpread_FRA40.Location = New System.Drawing.Point(712, 210)
        Me.cmbSpread_FRA40.Name = "cmbSpread_FRA40"
        Me.cmbSpread_FRA40.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_FRA40.TabIndex = 55
        '
        'cmbEntryDir_FRA40
        '
        Me.cmbEntryDir_FRA40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_FRA40.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_FRA40.FormattingEnabled = True
        Me.cmbEntryDir_FRA40.Location = New System.Drawing.Point(827, 210)
        Me.cmbEntryDir_FRA40.Name = "cmbEntryDir_FRA40"
        Me.cmbEntryDir_FRA40.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_FRA40.TabIndex = 54
        '
        'cmbETime_FRA40
        '
        Me.cmbETime_FRA40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_FRA40.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_FRA40.FormattingEnabled = True
        Me.cmbETime_FRA40.Location = New System.Drawing.Point(596, 210)
        Me.cmbETime_FRA40.Name = "cmbETime_FRA40"
        Me.cmbETime_FRA40.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_FRA40.TabIndex = 53
        '
        'cmbEntryDir_ETHUSD
        '
        Me.cmbEntryDir_ETHUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_ETHUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_ETHUSD.FormattingEnabled = True
        Me.cmbEntryDir_ETHUSD.Location = New System.Drawing.Point(827, 179)
        Me.cmbEntryDir_ETHUSD.Name = "cmbEntryDir_ETHUSD"
        Me.cmbEntryDir_ETHUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_ETHUSD.TabIndex = 52
        '
        'cmbSpread_ETHUSD
        '
        Me.cmbSpread_ETHUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_ETHUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_ETHUSD.FormattingEnabled = True
        Me.cmbSpread_ETHUSD.Location = New System.Drawing.Point(712, 179)
        Me.cmbSpread_ETHUSD.Name = "cmbSpread_ETHUSD"
        Me.cmbSpread_ETHUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_ETHUSD.TabIndex = 51
        '
        'cmbETime_ETHUSD
        '
        Me.cmbETime_ETHUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_ETHUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_ETHUSD.FormattingEnabled = True
        Me.cmbETime_ETHUSD.Location = New System.Drawing.Point(596, 179)
        Me.cmbETime_ETHUSD.Name = "cmbETime_ETHUSD"
        Me.cmbETime_ETHUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_ETHUSD.TabIndex = 50
        '
        'cmbEntryDir_EURAUD
        '
        Me.cmbEntryDir_EURAUD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_EURAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_EURAUD.FormattingEnabled = True
        Me.cmbEntryDir_EURAUD.Location = New System.Drawing.Point(366, 179)
        Me.cmbEntryDir_EURAUD.Name = "cmbEntryDir_EURAUD"
        Me.cmbEntryDir_EURAUD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_EURAUD.TabIndex = 49
        '
        'cmbSpread_EURGBP
        '
        Me.cmbSpread_EURGBP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_EURGBP.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_EURGBP.FormattingEnabled = True
        Me.cmbSpread_EURGBP.Location = New System.Drawing.Point(251, 210)
        Me.cmbSpread_EURGBP.Name = "cmbSpread_EURGBP"
        Me.cmbSpread_EURGBP.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_EURGBP.TabIndex = 48
        '
        'cmbSpread_EURAUD
        '
        Me.cmbSpread_EURAUD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_EURAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_EURAUD.FormattingEnabled = True
        Me.cmbSpread_EURAUD.Location = New System.Drawing.Point(251, 179)
        Me.cmbSpread_EURAUD.Name = "cmbSpread_EURAUD"
        Me.cmbSpread_EURAUD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_EURAUD.TabIndex = 47
        '
        'cmbEntryDir_EURGBP
        '
        Me.cmbEntryDir_EURGBP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_EURGBP.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_EURGBP.FormattingEnabled = True
        Me.cmbEntryDir_EURGBP.Location = New System.Drawing.Point(366, 210)
        Me.cmbEntryDir_EURGBP.Name = "cmbEntryDir_EURGBP"
        Me.cmbEntryDir_EURGBP.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_EURGBP.TabIndex = 46
        '
        'cmbETime_EURGBP
        '
        Me.cmbETime_EURGBP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_EURGBP.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_EURGBP.FormattingEnabled = True
        Me.cmbETime_EURGBP.Location = New System.Drawing.Point(135, 210)
        Me.cmbETime_EURGBP.Name = "cmbETime_EURGBP"
        Me.cmbETime_EURGBP.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_EURGBP.TabIndex = 45
        '
        'lSymbol_EURAUD
        '
        Me.lSymbol_EURAUD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_EURAUD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_EURAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_EURAUD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_EURAUD.Location = New System.Drawing.Point(20, 175)
        Me.lSymbol_EURAUD.Name = "lSymbol_EURAUD"
        Me.lSymbol_EURAUD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_EURAUD.TabIndex = 43
        Me.lSymbol_EURAUD.Text = "EUR/AUD"
        Me.lSymbol_EURAUD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_EURAUD
        '
        Me.cmbETime_EURAUD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_EURAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_EURAUD.FormattingEnabled = True

    End Sub

End Class
