Partial Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'pTimeSymbol_BTCUSD_T4
        '
        Me.pTimeSymbol_BTCUSD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCUSD_T4.TabIndex = 133
        Me.pTimeSymbol_BTCUSD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCUSD_T3
        '
        Me.tbTimeSymbol_BTCUSD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCUSD_T3.Location = New System.Drawing.Point(712, 120)
        Me.tbTimeSymbol_BTCUSD_T3.MaxLength = 5
        Me.tbTimeSymbol_BTCUSD_T3.Name = "tbTimeSymbol_BTCUSD_T3"
        Me.tbTimeSymbol_BTCUSD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCUSD_T3.TabIndex = 129
        '
        'pTimeSymbol_BTCUSD_T3
        '
        Me.pTimeSymbol_BTCUSD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCUSD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCUSD_T3.Location = New System.Drawing.Point(705, 113)
        Me.pTimeSymbol_BTCUSD_T3.Name = "pTimeSymbol_BTCUSD_T3"
        Me.pTimeSymbol_BTCUSD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCUSD_T3.TabIndex = 130
        Me.pTimeSymbol_BTCUSD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCUSD_T2
        '
        Me.tbTimeSymbol_BTCUSD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCUSD_T2.Location = New System.Drawing.Point(657, 120)
        Me.tbTimeSymbol_BTCUSD_T2.MaxLength = 5
        Me.tbTimeSymbol_BTCUSD_T2.Name = "tbTimeSymbol_BTCUSD_T2"
        Me.tbTimeSymbol_BTCUSD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCUSD_T2.TabIndex = 127
        '
        'pTimeSymbol_BTCUSD_T2
        '
        Me.pTimeSymbol_BTCUSD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCUSD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCUSD_T2.Location = New System.Drawing.Point(650, 113)
        Me.pTimeSymbol_BTCUSD_T2.Name = "pTimeSymbol_BTCUSD_T2"
        Me.pTimeSymbol_BTCUSD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCUSD_T2.TabIndex = 128
        Me.pTimeSymbol_BTCUSD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCUSD_T1
        '
        Me.tbTimeSymbol_BTCUSD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCUSD_T1.Location = New System.Drawing.Point(592, 120)
        Me.tbTimeSymbol_BTCUSD_T1.MaxLength = 5
        Me.tbTimeSymbol_BTCUSD_T1.Name = "tbTimeSymbol_BTCUSD_T1"
        Me.tbTimeSymbol_BTCUSD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCUSD_T1.TabIndex = 124
        '
        'pTimeSymbol_BTCUSD_T1
        '
        Me.pTimeSymbol_BTCUSD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCUSD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCUSD_T1.Location = New System.Drawing.Point(585, 113)
        Me.pTimeSymbol_BTCUSD_T1.Name = "pTimeSymbol_BTCUSD_T1"
        Me.pTimeSymbol_BTCUSD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCUSD_T1.TabIndex = 125
        Me.pTimeSymbol_BTCUSD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CADJPY_T6
        '
        Me.tbTimeSymbol_CADJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CADJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CADJPY_T6.Location = New System.Drawing.Point(434, 120)
        Me.tbTimeSymbol_CADJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_CADJPY_T6.Name = "tbTimeSymbol_CADJPY_T6"
        Me.tbTimeSymbol_CADJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CADJPY_T6.TabIndex = 122
        '
        'pTimeSymbol_CADJPY_T6
        '
        Me.pTimeSymbol_CADJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CADJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CADJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CADJPY_T6.Location = New System.Drawing.Point(427, 113)
        Me.pTimeSymbol_CADJPY_T6.Name = "pTimeSymbol_CADJPY_T6"
        Me.pTimeSymbol_CADJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CADJPY_T6.TabIndex = 123
        Me.pTimeSymbol_CADJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CADJPY_T5
        '
        Me.tbTimeSymbol_CADJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CADJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CADJPY_T5.Location = New System.Drawing.Point(369, 120)
        Me.tbTimeSymbol_CADJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_CADJPY_T5.Name = "tbTimeSymbol_CADJPY_T5"
        Me.tbTimeSymbol_CADJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CADJPY_T5.TabIndex = 119
        '
        'pTimeSymbol_CADJPY_T5
        '
        Me.pTimeSymbol_CADJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CADJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CADJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CADJPY_T5.Location = New System.Drawing.Point(362, 113)
        Me.pTimeSymbol_CADJPY_T5.Name = "pTimeSymbol_CADJPY_T5"
        Me.pTimeSymbol_CADJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CADJPY_T5.TabIndex = 120
        Me.pTimeSymbol_CADJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CADJPY_T4
        '
        Me.tbTimeSymbol_CADJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CADJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CADJPY_T4.Location = New System.Drawing.Point(314, 120)
        Me.tbTimeSymbol_CADJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_CADJPY_T4.Name = "tbTimeSymbol_CADJPY_T4"
        Me.tbTimeSymbol_CADJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CADJPY_T4.TabIndex = 117
        '
        'pTimeSymbol_CADJPY_T4
        '
        Me.pTimeSymbol_CADJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CADJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CADJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CADJPY_T4.Location = New System.Drawing.Point(307, 113)
        Me.pTimeSymbol_CADJPY_T4.Name = "pTimeSymbol_CADJPY_T4"
        Me.pTimeSymbol_CADJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CADJPY_T4.TabIndex = 118
        Me.pTimeSymbol_CADJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CADJPY_T3
        '
        Me.tbTimeSymbol_CADJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CADJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CADJPY_T3.Location = New System.Drawing.Point(249, 120)
        Me.tbTimeSymbol_CADJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_CADJPY_T3.Name = "tbTimeSymbol_CADJPY_T3"
        Me.tbTimeSymbol_CADJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CADJPY_T3.TabIndex = 114
        '
        'pTimeSymbol_CADJPY_T3
        '
        Me.pTimeSymbol_CADJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CADJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CADJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CADJPY_T3.Location = New System.Drawing.Point(242, 113)
        Me.pTimeSymbol_CADJPY_T3.Name = "pTimeSymbol_CADJPY_T3"
        Me.pTimeSymbol_CADJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CADJPY_T3.TabIndex = 115
        Me.pTimeSymbol_CADJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CADJPY_T2
        '
        Me.tbTimeSymbol_CADJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CADJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CADJPY_T2.Location = New System.Drawing.Point(194, 120)
        Me.tbTimeSymbol_CADJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_CADJPY_T2.Name = "tbTimeSymbol_CADJPY_T2"
        Me.tbTimeSymbol_CADJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CADJPY_T2.TabIndex = 112
        '
        'pTimeSymbol_CADJPY_T2
        '
        Me.pTimeSymbol_CADJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CADJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CADJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CADJPY_T2.Location = New System.Drawing.Point(187, 113)
        Me.pTimeSymbol_CADJPY_T2.Name = "pTimeSymbol_CADJPY_T2"
        Me.pTimeSymbol_CADJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CADJPY_T2.TabIndex = 113
        Me.pTimeSymbol_CADJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CADJPY_T1
        '
        Me.tbTimeSymbol_CADJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CADJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CADJPY_T1.Location = New System.Drawing.Point(129, 120)
        Me.tbTimeSymbol_CADJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_CADJPY_T1.Name = "tbTimeSymbol_CADJPY_T1"
        Me.tbTimeSymbol_CADJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CADJPY_T1.TabIndex = 109
        '
        'pTimeSymbol_CADJPY_T1
        '
        Me.pTimeSymbol_CADJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CADJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CADJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CADJPY_T1.Location = New System.Drawing.Point(122, 113)
        Me.pTimeSymbol_CADJPY_T1.Name = "pTimeSymbol_CADJPY_T1"
        Me.pTimeSymbol_CADJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CADJPY_T1.TabIndex = 110
        Me.pTimeSymbol_CADJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_BTCUSD
        '
        Me.lTimeSymbol_BTCUSD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_BTCUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_BTCUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_BTCUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_BTCUSD.Location = New System.Drawing.Point(482, 113)
        Me.lTimeSymbol_BTCUSD.Name = "lTimeSymbol_BTCUSD"
        Me.lTimeSymbol_BTCUSD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_BTCUSD.TabIndex = 108
        Me.lTimeSymbol_BTCUSD.Text = "BTC/USD"
        Me.lTimeSymbol_BTCUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_CADJPY
        '
        Me.lTimeSymbol_CADJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_CADJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_CADJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_CADJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_CADJPY.Location = New System.Drawing.Point(20, 113)
        Me.lTimeSymbol_CADJPY.Name = "lTimeSymbol_CADJPY"
        Me.lTimeSymbol_CADJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_CADJPY.TabIndex = 107
        Me.lTimeSymbol_CADJPY.Text = "CAD/JPY"
        Me.lTimeSymbol_CADJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_BTCJPY_T6
        '
        Me.tbTimeSymbol_BTCJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCJPY_T6.Location = New System.Drawing.Point(897, 89)
        Me.tbTimeSymbol_BTCJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_BTCJPY_T6.Name = "tbTimeSymbol_BTCJPY_T6"
        Me.tbTimeSymbol_BTCJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCJPY_T6.TabIndex = 105
        '
        'pTimeSymbol_BTCJPY_T6
        '
        Me.pTimeSymbol_BTCJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCJPY_T6.Location = New System.Drawing.Point(890, 82)
        Me.pTimeSymbol_BTCJPY_T6.Name = "pTimeSymbol_BTCJPY_T6"
        Me.pTimeSymbol_BTCJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCJPY_T6.TabIndex = 106
        Me.pTimeSymbol_BTCJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCJPY_T5
        '
        Me.tbTimeSymbol_BTCJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCJPY_T5.Location = New System.Drawing.Point(832, 89)
        Me.tbTimeSymbol_BTCJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_BTCJPY_T5.Name = "tbTimeSymbol_BTCJPY_T5"
        Me.tbTimeSymbol_BTCJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCJPY_T5.TabIndex = 102
        '
        'pTimeSymbol_BTCJPY_T5
        '
        Me.pTimeSymbol_BTCJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCJPY_T5.Location = New System.Drawing.Point(825, 82)
        Me.pTimeSymbol_BTCJPY_T5.Name = "pTimeSymbol_BTCJPY_T5"
        Me.pTimeSymbol_BTCJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCJPY_T5.TabIndex = 103
        Me.pTimeSymbol_BTCJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCJPY_T4
        '
        Me.tbTimeSymbol_BTCJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCJPY_T4.Location = New System.Drawing.Point(777, 89)
        Me.tbTimeSymbol_BTCJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_BTCJPY_T4.Name = "tbTimeSymbol_BTCJPY_T4"
        Me.tbTimeSymbol_BTCJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCJPY_T4.TabIndex = 100
        '
        'pTimeSymbol_BTCJPY_T4
        '
        Me.pTimeSymbol_BTCJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCJPY_T4.Location = New System.Drawing.Point(770, 82)
        Me.pTimeSymbol_BTCJPY_T4.Name = "pTimeSymbol_BTCJPY_T4"
        Me.pTimeSymbol_BTCJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCJPY_T4.TabIndex = 101
        Me.pTimeSymbol_BTCJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCJPY_T3
        '
        Me.tbTimeSymbol_BTCJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCJPY_T3.Location = New System.Drawing.Point(712, 89)
        Me.tbTimeSymbol_BTCJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_BTCJPY_T3.Name = "tbTimeSymbol_BTCJPY_T3"
        Me.tbTimeSymbol_BTCJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCJPY_T3.TabIndex = 97
        '
        'pTimeSymbol_BTCJPY_T3
        '
        Me.pTimeSymbol_BTCJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCJPY_T3.Location = New System.Drawing.Point(705, 82)
        Me.pTimeSymbol_BTCJPY_T3.Name = "pTimeSymbol_BTCJPY_T3"
        Me.pTimeSymbol_BTCJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCJPY_T3.TabIndex = 98
        Me.pTimeSymbol_BTCJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCJPY_T2
        '
        Me.tbTimeSymbol_BTCJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCJPY_T2.Location = New System.Drawing.Point(657, 89)
        Me.tbTimeSymbol_BTCJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_BTCJPY_T2.Name = "tbTimeSymbol_BTCJPY_T2"
        Me.tbTimeSymbol_BTCJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCJPY_T2.TabIndex = 95
        '
        'pTimeSymbol_BTCJPY_T2
        '
        Me.pTimeSymbol_BTCJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCJPY_T2.Location = New System.Drawing.Point(650, 82)
        Me.pTimeSymbol_BTCJPY_T2.Name = "pTimeSymbol_BTCJPY_T2"
        Me.pTimeSymbol_BTCJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCJPY_T2.TabIndex = 96
        Me.pTimeSymbol_BTCJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCJPY_T1
        '
        Me.tbTimeSymbol_BTCJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCJPY_T1.Location = New System.Drawing.Point(592, 89)
        Me.tbTimeSymbol_BTCJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_BTCJPY_T1.Name = "tbTimeSymbol_BTCJPY_T1"
        Me.tbTimeSymbol_BTCJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCJPY_T1.TabIndex = 92
        '
        'pTimeSymbol_BTCJPY_T1
        '
        Me.pTimeSymbol_BTCJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCJPY_T1.Location = New System.Drawing.Point(585, 82)
        Me.pTimeSymbol_BTCJPY_T1.Name = "pTimeSymbol_BTCJPY_T1"
        Me.pTimeSymbol_BTCJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCJPY_T1.TabIndex = 93
        Me.pTimeSymbol_BTCJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDUSD_T6
        '
        Me.tbTimeSymbol_AUDUSD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDUSD_T6.Location = New System.Drawing.Point(434, 89)
        Me.tbTimeSymbol_AUDUSD_T6.MaxLength = 5
        Me.tbTimeSymbol_AUDUSD_T6.Name = "tbTimeSymbol_AUDUSD_T6"
        Me.tbTimeSymbol_AUDUSD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDUSD_T6.TabIndex = 90
        '
        'pTimeSymbol_AUDUSD_T6
        '
        Me.pTimeSymbol_AUDUSD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDUSD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDUSD_T6.Location = New System.Drawing.Point(427, 82)
        Me.pTimeSymbol_AUDUSD_T6.Name = "pTimeSymbol_AUDUSD_T6"
        Me.pTimeSymbol_AUDUSD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDUSD_T6.TabIndex = 91
        Me.pTimeSymbol_AUDUSD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDUSD_T5
        '
        Me.tbTimeSymbol_AUDUSD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDUSD_T5.Location = New System.Drawing.Point(369, 89)
        Me.tbTimeSymbol_AUDUSD_T5.MaxLength = 5
        Me.tbTimeSymbol_AUDUSD_T5.Name = "tbTimeSymbol_AUDUSD_T5"
        Me.tbTimeSymbol_AUDUSD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDUSD_T5.TabIndex = 87
        '
        'pTimeSymbol_AUDUSD_T5
        '
        Me.pTimeSymbol_AUDUSD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDUSD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDUSD_T5.Location = New System.Drawing.Point(362, 82)
        Me.pTimeSymbol_AUDUSD_T5.Name = "pTimeSymbol_AUDUSD_T5"
        Me.pTimeSymbol_AUDUSD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDUSD_T5.TabIndex = 88
        Me.pTimeSymbol_AUDUSD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDUSD_T4
        '
        Me.tbTimeSymbol_AUDUSD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDUSD_T4.Location = New System.Drawing.Point(314, 89)
        Me.tbTimeSymbol_AUDUSD_T4.MaxLength = 5
        Me.tbTimeSymbol_AUDUSD_T4.Name = "tbTimeSymbol_AUDUSD_T4"
        Me.tbTimeSymbol_AUDUSD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDUSD_T4.TabIndex = 85
        '
        'pTimeSymbol_AUDUSD_T4
        '
        Me.pTimeSymbol_AUDUSD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDUSD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDUSD_T4.Location = New System.Drawing.Point(307, 82)
        Me.pTimeSymbol_AUDUSD_T4.Name = "pTimeSymbol_AUDUSD_T4"
        Me.pTimeSymbol_AUDUSD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDUSD_T4.TabIndex = 86
        Me.pTimeSymbol_AUDUSD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDUSD_T3
        '
        Me.tbTimeSymbol_AUDUSD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDUSD_T3.Location = New System.Drawing.Point(249, 89)
        Me.tbTimeSymbol_AUDUSD_T3.MaxLength = 5
        Me.tbTimeSymbol_AUDUSD_T3.Name = "tbTimeSymbol_AUDUSD_T3"
        Me.tbTimeSymbol_AUDUSD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDUSD_T3.TabIndex = 82
        '
        'pTimeSymbol_AUDUSD_T3
        '
        Me.pTimeSymbol_AUDUSD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDUSD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDUSD_T3.Location = New System.Drawing.Point(242, 82)
        Me.pTimeSymbol_AUDUSD_T3.Name = "pTimeSymbol_AUDUSD_T3"
        Me.pTimeSymbol_AUDUSD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDUSD_T3.TabIndex = 83
        Me.pTimeSymbol_AUDUSD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDUSD_T2
        '
        Me.tbTimeSymbol_AUDUSD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDUSD_T2.Location = New System.Drawing.Point(194, 89)
        Me.tbTimeSymbol_AUDUSD_T2.MaxLength = 5
        Me.tbTimeSymbol_AUDUSD_T2.Name = "tbTimeSymbol_AUDUSD_T2"
        Me.tbTimeSymbol_AUDUSD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDUSD_T2.TabIndex = 80
        '
        'pTimeSymbol_AUDUSD_T2
        '
        Me.pTimeSymbol_AUDUSD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDUSD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDUSD_T2.Location = New System.Drawing.Point(187, 82)
        Me.pTimeSymbol_AUDUSD_T2.Name = "pTimeSymbol_AUDUSD_T2"
        Me.pTimeSymbol_AUDUSD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDUSD_T2.TabIndex = 81
        Me.pTimeSymbol_AUDUSD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDUSD_T1
        '
        Me.tbTimeSymbol_AUDUSD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDUSD_T1.Location = New System.Drawing.Point(129, 89)
        Me.tbTimeSymbol_AUDUSD_T1.MaxLength = 5
        Me.tbTimeSymbol_AUDUSD_T1.Name = "tbTimeSymbol_AUDUSD_T1"
        Me.tbTimeSymbol_AUDUSD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDUSD_T1.TabIndex = 77
        '
        'pTimeSymbol_AUDUSD_T1
        '
        Me.pTimeSymbol_AUDUSD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDUSD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDUSD_T1.Location = New System.Drawing.Point(122, 82)
        Me.pTimeSymbol_AUDUSD_T1.Name = "pTimeSymbol_AUDUSD_T1"
        Me.pTimeSymbol_AUDUSD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDUSD_T1.TabIndex = 78
        Me.pTimeSymbol_AUDUSD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_BTCJPY
        '
        Me.lTimeSymbol_BTCJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_BTCJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_BTCJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_BTCJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_BTCJPY.Location = New System.Drawing.Point(482, 82)
        Me.lTimeSymbol_BTCJPY.Name = "lTimeSymbol_BTCJPY"
        Me.lTimeSymbol_BTCJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_BTCJPY.TabIndex = 76
        Me.lTimeSymbol_BTCJPY.Text = "BTC/JPY"
        Me.lTimeSymbol_BTCJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_AUDUSD
        '
        Me.lTimeSymbol_AUDUSD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_AUDUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_AUDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_AUDUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_AUDUSD.Location = New System.Drawing.Point(20, 82)
        Me.lTimeSymbol_AUDUSD.Name = "lTimeSymbol_AUDUSD"
        Me.lTimeSymbol_AUDUSD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_AUDUSD.TabIndex = 75
        Me.lTimeSymbol_AUDUSD.Text = "AUD/USD"
        Me.lTimeSymbol_AUDUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol32_Time3
        '
        Me.lTimeSymbol32_Time3.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol32_Time3.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol32_Time3.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol32_Time3.Location = New System.Drawing.Point(825, 20)
        Me.lTimeSymbol32_Time3.Name = "lTimeSymbol32_Time3"
        Me.lTimeSymbol32_Time3.Size = New System.Drawing.Size(118, 30)
        Me.lTimeSymbol32_Time3.TabIndex = 74
        Me.lTimeSymbol32_Time3.Text = "稼働時間③"
        Me.lTimeSymbol32_Time3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_AUS200_T6
        '
        Me.tbTimeSymbol_AUS200_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUS200_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUS200_T6.Location = New System.Drawing.Point(897, 58)
        Me.tbTimeSymbol_AUS200_T6.MaxLength = 5
        Me.tbTimeSymbol_AUS200_T6.Name = "tbTimeSymbol_AUS200_T6"
        Me.tbTimeSymbol_AUS200_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUS200_T6.TabIndex = 72
        '
        'pTimeSymbol_AUS200_T6
        '
        Me.pTimeSymbol_AUS200_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUS200_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUS200_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUS200_T6.Location = New System.Drawing.Point(890, 51)
        Me.pTimeSymbol_AUS200_T6.Name = "pTimeSymbol_AUS200_T6"
        Me.pTimeSymbol_AUS200_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUS200_T6.TabIndex = 73
        Me.pTimeSymbol_AUS200_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUS200_T5
        '
        Me.tbTimeSymbol_AUS200_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUS200_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUS200_T5.Location = New System.Drawing.Point(832, 58)
        Me.tbTimeSymbol_AUS200_T5.MaxLength = 5
        Me.tbTimeSymbol_AUS200_T5.Name = "tbTimeSymbol_AUS200_T5"
        Me.tbTimeSymbol_AUS200_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUS200_T5.TabIndex = 69
        '
        'pTimeSymbol_AUS200_T5
        '
        Me.pTimeSymbol_AUS200_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUS200_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUS200_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUS200_T5.Location = New System.Drawing.Point(825, 51)
        Me.pTimeSymbol_AUS200_T5.Name = "pTimeSymbol_AUS200_T5"
        Me.pTimeSymbol_AUS200_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUS200_T5.TabIndex = 70
        Me.pTimeSymbol_AUS200_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol32_Time2
        '
        Me.lTimeSymbol32_Time2.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol32_Time2.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol32_Time2.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol32_Time2.Location = New System.Drawing.Point(705, 20)
        Me.lTimeSymbol32_Time2.Name = "lTimeSymbol32_Time2"
        Me.lTimeSymbol32_Time2.Size = New System.Drawing.Size(118, 30)
        Me.lTimeSymbol32_Time2.TabIndex = 68
        Me.lTimeSymbol32_Time2.Text = "稼働時間②"
        Me.lTimeSymbol32_Time2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_AUS200_T4
        '
        Me.tbTimeSymbol_AUS200_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUS200_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUS200_T4.Location = New System.Drawing.Point(777, 58)
        Me.tbTimeSymbol_AUS200_T4.MaxLength = 5
        Me.tbTimeSymbol_AUS200_T4.Name = "tbTimeSymbol_AUS200_T4"
        Me.tbTimeSymbol_AUS200_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUS200_T4.TabIndex = 66
        '
        'pTimeSymbol_AUS200_T4
        '
        Me.pTimeSymbol_AUS200_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUS200_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUS200_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUS200_T4.Location = New System.Drawing.Point(770, 51)
        Me.pTimeSymbol_AUS200_T4.Name = "pTimeSymbol_AUS200_T4"
        Me.pTimeSymbol_AUS200_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUS200_T4.TabIndex = 67
        Me.pTimeSymbol_AUS200_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUS200_T3
        '
        Me.tbTimeSymbol_AUS200_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUS200_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUS200_T3.Location = New System.Drawing.Point(712, 58)
        Me.tbTimeSymbol_AUS200_T3.MaxLength = 5
        Me.tbTimeSymbol_AUS200_T3.Name = "tbTimeSymbol_AUS200_T3"
        Me.tbTimeSymbol_AUS200_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUS200_T3.TabIndex = 63
        '
        'pTimeSymbol_AUS200_T3
        '
        Me.pTimeSymbol_AUS200_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUS200_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUS200_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUS200_T3.Location = New System.Drawing.Point(705, 51)
        Me.pTimeSymbol_AUS200_T3.Name = "pTimeSymbol_AUS200_T3"
        Me.pTimeSymbol_AUS200_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUS200_T3.TabIndex = 64
        Me.pTimeSymbol_AUS200_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol32_Time1
        '
        Me.lTimeSymbol32_Time1.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol32_Time1.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol32_Time1.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol32_Time1.Location = New System.Drawing.Point(585, 20)
        Me.lTimeSymbol32_Time1.Name = "lTimeSymbol32_Time1"
        Me.lTimeSymbol32_Time1.Size = New System.Drawing.Size(118, 30)
        Me.lTimeSymbol32_Time1.TabIndex = 62
        Me.lTimeSymbol32_Time1.Text = "稼働時間①"
        Me.lTimeSymbol32_Time1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_AUS200_T2
        '
        Me.tbTimeSymbol_AUS200_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUS200_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUS200_T2.Location = New System.Drawing.Point(657, 58)
        Me.tbTimeSymbol_AUS200_T2.MaxLength = 5
        Me.tbTimeSymbol_AUS200_T2.Name = "tbTimeSymbol_AUS200_T2"
        Me.tbTimeSymbol_AUS200_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUS200_T2.TabIndex = 60
        '
        'pTimeSymbol_AUS200_T2
        '
        Me.pTimeSymbol_AUS200_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUS200_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUS200_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUS200_T2.Location = New System.Drawing.Point(650, 51)
        Me.pTimeSymbol_AUS200_T2.Name = "pTimeSymbol_AUS200_T2"
        Me.pTimeSymbol_AUS200_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUS200_T2.TabIndex = 61
        Me.pTimeSymbol_AUS200_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUS200_T1
        '
        Me.tbTimeSymbol_AUS200_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUS200_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUS200_T1.Location = New System.Drawing.Point(592, 58)
        Me.tbTimeSymbol_AUS200_T1.MaxLength = 5
        Me.tbTimeSymbol_AUS200_T1.Name = "tbTimeSymbol_AUS200_T1"
        Me.tbTimeSymbol_AUS200_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUS200_T1.TabIndex = 57
        '
        'pTimeSymbol_AUS200_T1
        '
        Me.pTimeSymbol_AUS200_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUS200_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUS200_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUS200_T1.Location = New System.Drawing.Point(585, 51)
        Me.pTimeSymbol_AUS200_T1.Name = "pTimeSymbol_AUS200_T1"
        Me.pTimeSymbol_AUS200_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUS200_T1.TabIndex = 58
        Me.pTimeSymbol_AUS200_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol16_Time3
        '
        Me.lTimeSymbol16_Time3.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol16_Time3.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol16_Time3.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol16_Time3.Location = New System.Drawing.Point(362, 20)
        Me.lTimeSymbol16_Time3.Name = "lTimeSymbol16_Time3"
        Me.lTimeSymbol16_Time3.Size = New System.Drawing.Size(118, 30)
        Me.lTimeSymbol16_Time3.TabIndex = 56
        Me.lTimeSymbol16_Time3.Text = "稼働時間③"
        Me.lTimeSymbol16_Time3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_AUDJPY_T6
        '
        Me.tbTimeSymbol_AUDJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDJPY_T6.Location = New System.Drawing.Point(434, 58)
        Me.tbTimeSymbol_AUDJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_AUDJPY_T6.Name = "tbTimeSymbol_AUDJPY_T6"
        Me.tbTimeSymbol_AUDJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDJPY_T6.TabIndex = 54
        '
        'pTimeSymbol_AUDJPY_T6
        '
        Me.pTimeSymbol_AUDJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDJPY_T6.Location = New System.Drawing.Point(427, 51)
        Me.pTimeSymbol_AUDJPY_T6.Name = "pTimeSymbol_AUDJPY_T6"
        Me.pTimeSymbol_AUDJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDJPY_T6.TabIndex = 55
        Me.pTimeSymbol_AUDJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDJPY_T5
        '
        Me.tbTimeSymbol_AUDJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDJPY_T5.Location = New System.Drawing.Point(369, 58)
        Me.tbTimeSymbol_AUDJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_AUDJPY_T5.Name = "tbTimeSymbol_AUDJPY_T5"
        Me.tbTimeSymbol_AUDJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDJPY_T5.TabIndex = 51
        '
        'pTimeSymbol_AUDJPY_T5
        '
        Me.pTimeSymbol_AUDJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDJPY_T5.Location = New System.Drawing.Point(362, 51)
        Me.pTimeSymbol_AUDJPY_T5.Name = "pTimeSymbol_AUDJPY_T5"
        Me.pTimeSymbol_AUDJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDJPY_T5.TabIndex = 52
        Me.pTimeSymbol_AUDJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol16_Time2
        '
        Me.lTimeSymbol16_Time2.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol16_Time2.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol16_Time2.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol16_Time2.Location = New System.Drawing.Point(242, 20)
        Me.lTimeSymbol16_Time2.Name = "lTimeSymbol16_Time2"
        Me.lTimeSymbol16_Time2.Size = New System.Drawing.Size(118, 30)
        Me.lTimeSymbol16_Time2.TabIndex = 50
        Me.lTimeSymbol16_Time2.Text = "稼働時間②"
        Me.lTimeSymbol16_Time2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_AUDJPY_T4
        '
        Me.tbTimeSymbol_AUDJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDJPY_T4.Location = New System.Drawing.Point(314, 58)
        Me.tbTimeSymbol_AUDJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_AUDJPY_T4.Name = "tbTimeSymbol_AUDJPY_T4"
        Me.tbTimeSymbol_AUDJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDJPY_T4.TabIndex = 48
        '
        'pTimeSymbol_AUDJPY_T4
        '
        Me.pTimeSymbol_AUDJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDJPY_T4.Location = New System.Drawing.Point(307, 51)
        Me.pTimeSymbol_AUDJPY_T4.Name = "pTimeSymbol_AUDJPY_T4"
        Me.pTimeSymbol_AUDJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDJPY_T4.TabIndex = 49
        Me.pTimeSymbol_AUDJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDJPY_T3
        '
        Me.tbTimeSymbol_AUDJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDJPY_T3.Location = New System.Drawing.Point(249, 58)
        Me.tbTimeSymbol_AUDJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_AUDJPY_T3.Name = "tbTimeSymbol_AUDJPY_T3"
        Me.tbTimeSymbol_AUDJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDJPY_T3.TabIndex = 45
        '
        'pTimeSymbol_AUDJPY_T3
        '
        Me.pTimeSymbol_AUDJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDJPY_T3.Location = New System.Drawing.Point(242, 51)
        Me.pTimeSymbol_AUDJPY_T3.Name = "pTimeSymbol_AUDJPY_T3"
        Me.pTimeSymbol_AUDJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDJPY_T3.TabIndex = 46
        Me.pTimeSymbol_AUDJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol16_Time1
        '
        Me.lTimeSymbol16_Time1.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol16_Time1.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol16_Time1.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol16_Time1.Location = New System.Drawing.Point(122, 20)
        Me.lTimeSymbol16_Time1.Name = "lTimeSymbol16_Time1"
        Me.lTimeSymbol16_Time1.Size = New System.Drawing.Size(118, 30)
        Me.lTimeSymbol16_Time1.TabIndex = 44
        Me.lTimeSymbol16_Time1.Text = "稼働時間①"
        Me.lTimeSymbol16_Time1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_AUDJPY_T2
        '
        Me.tbTimeSymbol_AUDJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDJPY_T2.Location = New System.Drawing.Point(194, 58)
        Me.tbTimeSymbol_AUDJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_AUDJPY_T2.Name = "tbTimeSymbol_AUDJPY_T2"
        Me.tbTimeSymbol_AUDJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDJPY_T2.TabIndex = 42
        '
        'pTimeSymbol_AUDJPY_T2
        '
        Me.pTimeSymbol_AUDJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDJPY_T2.Location = New System.Drawing.Point(187, 51)
        Me.pTimeSymbol_AUDJPY_T2.Name = "pTimeSymbol_AUDJPY_T2"
        Me.pTimeSymbol_AUDJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDJPY_T2.TabIndex = 43
        Me.pTimeSymbol_AUDJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_AUDJPY_T1
        '
        Me.tbTimeSymbol_AUDJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_AUDJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_AUDJPY_T1.Location = New System.Drawing.Point(129, 58)
        Me.tbTimeSymbol_AUDJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_AUDJPY_T1.Name = "tbTimeSymbol_AUDJPY_T1"
        Me.tbTimeSymbol_AUDJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_AUDJPY_T1.TabIndex = 39
        '
        'pTimeSymbol_AUDJPY_T1
        '
        Me.pTimeSymbol_AUDJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_AUDJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_AUDJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_AUDJPY_T1.Location = New System.Drawing.Point(122, 51)
        Me.pTimeSymbol_AUDJPY_T1.Name = "pTimeSymbol_AUDJPY_T1"
        Me.pTimeSymbol_AUDJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_AUDJPY_T1.TabIndex = 40
        Me.pTimeSymbol_AUDJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_AUS200
        '
        Me.lTimeSymbol_AUS200.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_AUS200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_AUS200.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_AUS200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_AUS200.Location = New System.Drawing.Point(482, 51)
        Me.lTimeSymbol_AUS200.Name = "lTimeSymbol_AUS200"
        Me.lTimeSymbol_AUS200.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_AUS200.TabIndex = 14
        Me.lTimeSymbol_AUS200.Text = "AUS200"
        Me.lTimeSymbol_AUS200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol32
        '
        Me.lTimeSymbol32.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSymbol32.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol32.ForeColor = System.Drawing.Color.White
        Me.lTimeSymbol32.Location = New System.Drawing.Point(482, 20)
        Me.lTimeSymbol32.Name = "lTimeSymbol32"
        Me.lTimeSymbol32.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol32.TabIndex = 13
        Me.lTimeSymbol32.Text = "通貨"

    End Sub

End Class
