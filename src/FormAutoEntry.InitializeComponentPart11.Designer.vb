Partial Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        'tbTimeSymbol_FRA40_T4
        '
        Me.tbTimeSymbol_FRA40_T4.Location = New System.Drawing.Point(777, 213)
        Me.tbTimeSymbol_FRA40_T4.MaxLength = 5
        Me.tbTimeSymbol_FRA40_T4.Name = "tbTimeSymbol_FRA40_T4"
        Me.tbTimeSymbol_FRA40_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_FRA40_T4.TabIndex = 228
        '
        'pTimeSymbol_FRA40_T4
        '
        Me.pTimeSymbol_FRA40_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_FRA40_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_FRA40_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_FRA40_T4.Location = New System.Drawing.Point(770, 206)
        Me.pTimeSymbol_FRA40_T4.Name = "pTimeSymbol_FRA40_T4"
        Me.pTimeSymbol_FRA40_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_FRA40_T4.TabIndex = 229
        Me.pTimeSymbol_FRA40_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_FRA40_T3
        '
        Me.tbTimeSymbol_FRA40_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_FRA40_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_FRA40_T3.Location = New System.Drawing.Point(712, 213)
        Me.tbTimeSymbol_FRA40_T3.MaxLength = 5
        Me.tbTimeSymbol_FRA40_T3.Name = "tbTimeSymbol_FRA40_T3"
        Me.tbTimeSymbol_FRA40_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_FRA40_T3.TabIndex = 225
        '
        'pTimeSymbol_FRA40_T3
        '
        Me.pTimeSymbol_FRA40_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_FRA40_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_FRA40_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_FRA40_T3.Location = New System.Drawing.Point(705, 206)
        Me.pTimeSymbol_FRA40_T3.Name = "pTimeSymbol_FRA40_T3"
        Me.pTimeSymbol_FRA40_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_FRA40_T3.TabIndex = 226
        Me.pTimeSymbol_FRA40_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_FRA40_T2
        '
        Me.tbTimeSymbol_FRA40_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_FRA40_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_FRA40_T2.Location = New System.Drawing.Point(657, 213)
        Me.tbTimeSymbol_FRA40_T2.MaxLength = 5
        Me.tbTimeSymbol_FRA40_T2.Name = "tbTimeSymbol_FRA40_T2"
        Me.tbTimeSymbol_FRA40_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_FRA40_T2.TabIndex = 223
        '
        'pTimeSymbol_FRA40_T2
        '
        Me.pTimeSymbol_FRA40_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_FRA40_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_FRA40_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_FRA40_T2.Location = New System.Drawing.Point(650, 206)
        Me.pTimeSymbol_FRA40_T2.Name = "pTimeSymbol_FRA40_T2"
        Me.pTimeSymbol_FRA40_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_FRA40_T2.TabIndex = 224
        Me.pTimeSymbol_FRA40_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_FRA40_T1
        '
        Me.tbTimeSymbol_FRA40_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_FRA40_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_FRA40_T1.Location = New System.Drawing.Point(592, 213)
        Me.tbTimeSymbol_FRA40_T1.MaxLength = 5
        Me.tbTimeSymbol_FRA40_T1.Name = "tbTimeSymbol_FRA40_T1"
        Me.tbTimeSymbol_FRA40_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_FRA40_T1.TabIndex = 220
        '
        'pTimeSymbol_FRA40_T1
        '
        Me.pTimeSymbol_FRA40_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_FRA40_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_FRA40_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_FRA40_T1.Location = New System.Drawing.Point(585, 206)
        Me.pTimeSymbol_FRA40_T1.Name = "pTimeSymbol_FRA40_T1"
        Me.pTimeSymbol_FRA40_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_FRA40_T1.TabIndex = 221
        Me.pTimeSymbol_FRA40_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURGBP_T6
        '
        Me.tbTimeSymbol_EURGBP_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURGBP_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURGBP_T6.Location = New System.Drawing.Point(434, 213)
        Me.tbTimeSymbol_EURGBP_T6.MaxLength = 5
        Me.tbTimeSymbol_EURGBP_T6.Name = "tbTimeSymbol_EURGBP_T6"
        Me.tbTimeSymbol_EURGBP_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURGBP_T6.TabIndex = 218
        '
        'pTimeSymbol_EURGBP_T6
        '
        Me.pTimeSymbol_EURGBP_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURGBP_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURGBP_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURGBP_T6.Location = New System.Drawing.Point(427, 206)
        Me.pTimeSymbol_EURGBP_T6.Name = "pTimeSymbol_EURGBP_T6"
        Me.pTimeSymbol_EURGBP_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURGBP_T6.TabIndex = 219
        Me.pTimeSymbol_EURGBP_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURGBP_T5
        '
        Me.tbTimeSymbol_EURGBP_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURGBP_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURGBP_T5.Location = New System.Drawing.Point(369, 213)
        Me.tbTimeSymbol_EURGBP_T5.MaxLength = 5
        Me.tbTimeSymbol_EURGBP_T5.Name = "tbTimeSymbol_EURGBP_T5"
        Me.tbTimeSymbol_EURGBP_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURGBP_T5.TabIndex = 215
        '
        'pTimeSymbol_EURGBP_T5
        '
        Me.pTimeSymbol_EURGBP_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURGBP_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURGBP_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURGBP_T5.Location = New System.Drawing.Point(362, 206)
        Me.pTimeSymbol_EURGBP_T5.Name = "pTimeSymbol_EURGBP_T5"
        Me.pTimeSymbol_EURGBP_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURGBP_T5.TabIndex = 216
        Me.pTimeSymbol_EURGBP_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURGBP_T4
        '
        Me.tbTimeSymbol_EURGBP_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURGBP_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURGBP_T4.Location = New System.Drawing.Point(314, 213)
        Me.tbTimeSymbol_EURGBP_T4.MaxLength = 5
        Me.tbTimeSymbol_EURGBP_T4.Name = "tbTimeSymbol_EURGBP_T4"
        Me.tbTimeSymbol_EURGBP_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURGBP_T4.TabIndex = 213
        '
        'pTimeSymbol_EURGBP_T4
        '
        Me.pTimeSymbol_EURGBP_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURGBP_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURGBP_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURGBP_T4.Location = New System.Drawing.Point(307, 206)
        Me.pTimeSymbol_EURGBP_T4.Name = "pTimeSymbol_EURGBP_T4"
        Me.pTimeSymbol_EURGBP_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURGBP_T4.TabIndex = 214
        Me.pTimeSymbol_EURGBP_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURGBP_T3
        '
        Me.tbTimeSymbol_EURGBP_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURGBP_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURGBP_T3.Location = New System.Drawing.Point(249, 213)
        Me.tbTimeSymbol_EURGBP_T3.MaxLength = 5
        Me.tbTimeSymbol_EURGBP_T3.Name = "tbTimeSymbol_EURGBP_T3"
        Me.tbTimeSymbol_EURGBP_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURGBP_T3.TabIndex = 210
        '
        'pTimeSymbol_EURGBP_T3
        '
        Me.pTimeSymbol_EURGBP_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURGBP_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURGBP_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURGBP_T3.Location = New System.Drawing.Point(242, 206)
        Me.pTimeSymbol_EURGBP_T3.Name = "pTimeSymbol_EURGBP_T3"
        Me.pTimeSymbol_EURGBP_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURGBP_T3.TabIndex = 211
        Me.pTimeSymbol_EURGBP_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURGBP_T2
        '
        Me.tbTimeSymbol_EURGBP_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURGBP_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURGBP_T2.Location = New System.Drawing.Point(194, 213)
        Me.tbTimeSymbol_EURGBP_T2.MaxLength = 5
        Me.tbTimeSymbol_EURGBP_T2.Name = "tbTimeSymbol_EURGBP_T2"
        Me.tbTimeSymbol_EURGBP_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURGBP_T2.TabIndex = 208
        '
        'pTimeSymbol_EURGBP_T2
        '
        Me.pTimeSymbol_EURGBP_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURGBP_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURGBP_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURGBP_T2.Location = New System.Drawing.Point(187, 206)
        Me.pTimeSymbol_EURGBP_T2.Name = "pTimeSymbol_EURGBP_T2"
        Me.pTimeSymbol_EURGBP_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURGBP_T2.TabIndex = 209
        Me.pTimeSymbol_EURGBP_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURGBP_T1
        '
        Me.tbTimeSymbol_EURGBP_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURGBP_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURGBP_T1.Location = New System.Drawing.Point(129, 213)
        Me.tbTimeSymbol_EURGBP_T1.MaxLength = 5
        Me.tbTimeSymbol_EURGBP_T1.Name = "tbTimeSymbol_EURGBP_T1"
        Me.tbTimeSymbol_EURGBP_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURGBP_T1.TabIndex = 205
        '
        'pTimeSymbol_EURGBP_T1
        '
        Me.pTimeSymbol_EURGBP_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURGBP_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURGBP_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURGBP_T1.Location = New System.Drawing.Point(122, 206)
        Me.pTimeSymbol_EURGBP_T1.Name = "pTimeSymbol_EURGBP_T1"
        Me.pTimeSymbol_EURGBP_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURGBP_T1.TabIndex = 206
        Me.pTimeSymbol_EURGBP_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_FRA40
        '
        Me.lTimeSymbol_FRA40.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_FRA40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_FRA40.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_FRA40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_FRA40.Location = New System.Drawing.Point(482, 206)
        Me.lTimeSymbol_FRA40.Name = "lTimeSymbol_FRA40"
        Me.lTimeSymbol_FRA40.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_FRA40.TabIndex = 204
        Me.lTimeSymbol_FRA40.Text = "FRA40"
        Me.lTimeSymbol_FRA40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_EURGBP
        '
        Me.lTimeSymbol_EURGBP.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_EURGBP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_EURGBP.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_EURGBP.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_EURGBP.Location = New System.Drawing.Point(20, 206)
        Me.lTimeSymbol_EURGBP.Name = "lTimeSymbol_EURGBP"
        Me.lTimeSymbol_EURGBP.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_EURGBP.TabIndex = 203
        Me.lTimeSymbol_EURGBP.Text = "EUR/GBP"
        Me.lTimeSymbol_EURGBP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_ETHUSD_T6
        '
        Me.tbTimeSymbol_ETHUSD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHUSD_T6.Location = New System.Drawing.Point(897, 182)
        Me.tbTimeSymbol_ETHUSD_T6.MaxLength = 5
        Me.tbTimeSymbol_ETHUSD_T6.Name = "tbTimeSymbol_ETHUSD_T6"
        Me.tbTimeSymbol_ETHUSD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHUSD_T6.TabIndex = 201
        '
        'pTimeSymbol_ETHUSD_T6
        '
        Me.pTimeSymbol_ETHUSD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHUSD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHUSD_T6.Location = New System.Drawing.Point(890, 175)
        Me.pTimeSymbol_ETHUSD_T6.Name = "pTimeSymbol_ETHUSD_T6"
        Me.pTimeSymbol_ETHUSD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHUSD_T6.TabIndex = 202
        Me.pTimeSymbol_ETHUSD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHUSD_T5
        '
        Me.tbTimeSymbol_ETHUSD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHUSD_T5.Location = New System.Drawing.Point(832, 182)
        Me.tbTimeSymbol_ETHUSD_T5.MaxLength = 5
        Me.tbTimeSymbol_ETHUSD_T5.Name = "tbTimeSymbol_ETHUSD_T5"
        Me.tbTimeSymbol_ETHUSD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHUSD_T5.TabIndex = 198
        '
        'pTimeSymbol_ETHUSD_T5
        '
        Me.pTimeSymbol_ETHUSD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHUSD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHUSD_T5.Location = New System.Drawing.Point(825, 175)
        Me.pTimeSymbol_ETHUSD_T5.Name = "pTimeSymbol_ETHUSD_T5"
        Me.pTimeSymbol_ETHUSD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHUSD_T5.TabIndex = 199
        Me.pTimeSymbol_ETHUSD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHUSD_T4
        '
        Me.tbTimeSymbol_ETHUSD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHUSD_T4.Location = New System.Drawing.Point(777, 182)
        Me.tbTimeSymbol_ETHUSD_T4.MaxLength = 5
        Me.tbTimeSymbol_ETHUSD_T4.Name = "tbTimeSymbol_ETHUSD_T4"
        Me.tbTimeSymbol_ETHUSD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHUSD_T4.TabIndex = 196
        '
        'pTimeSymbol_ETHUSD_T4
        '
        Me.pTimeSymbol_ETHUSD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHUSD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHUSD_T4.Location = New System.Drawing.Point(770, 175)
        Me.pTimeSymbol_ETHUSD_T4.Name = "pTimeSymbol_ETHUSD_T4"
        Me.pTimeSymbol_ETHUSD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHUSD_T4.TabIndex = 197
        Me.pTimeSymbol_ETHUSD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHUSD_T3
        '
        Me.tbTimeSymbol_ETHUSD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHUSD_T3.Location = New System.Drawing.Point(712, 182)
        Me.tbTimeSymbol_ETHUSD_T3.MaxLength = 5
        Me.tbTimeSymbol_ETHUSD_T3.Name = "tbTimeSymbol_ETHUSD_T3"
        Me.tbTimeSymbol_ETHUSD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHUSD_T3.TabIndex = 193
        '
        'pTimeSymbol_ETHUSD_T3
        '
        Me.pTimeSymbol_ETHUSD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHUSD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHUSD_T3.Location = New System.Drawing.Point(705, 175)
        Me.pTimeSymbol_ETHUSD_T3.Name = "pTimeSymbol_ETHUSD_T3"
        Me.pTimeSymbol_ETHUSD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHUSD_T3.TabIndex = 194
        Me.pTimeSymbol_ETHUSD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHUSD_T2
        '
        Me.tbTimeSymbol_ETHUSD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHUSD_T2.Location = New System.Drawing.Point(657, 182)
        Me.tbTimeSymbol_ETHUSD_T2.MaxLength = 5
        Me.tbTimeSymbol_ETHUSD_T2.Name = "tbTimeSymbol_ETHUSD_T2"
        Me.tbTimeSymbol_ETHUSD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHUSD_T2.TabIndex = 191
        '
        'pTimeSymbol_ETHUSD_T2
        '
        Me.pTimeSymbol_ETHUSD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHUSD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHUSD_T2.Location = New System.Drawing.Point(650, 175)
        Me.pTimeSymbol_ETHUSD_T2.Name = "pTimeSymbol_ETHUSD_T2"
        Me.pTimeSymbol_ETHUSD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHUSD_T2.TabIndex = 192
        Me.pTimeSymbol_ETHUSD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHUSD_T1
        '
        Me.tbTimeSymbol_ETHUSD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHUSD_T1.Location = New System.Drawing.Point(592, 182)
        Me.tbTimeSymbol_ETHUSD_T1.MaxLength = 5
        Me.tbTimeSymbol_ETHUSD_T1.Name = "tbTimeSymbol_ETHUSD_T1"
        Me.tbTimeSymbol_ETHUSD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHUSD_T1.TabIndex = 188
        '
        'pTimeSymbol_ETHUSD_T1
        '
        Me.pTimeSymbol_ETHUSD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHUSD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHUSD_T1.Location = New System.Drawing.Point(585, 175)
        Me.pTimeSymbol_ETHUSD_T1.Name = "pTimeSymbol_ETHUSD_T1"
        Me.pTimeSymbol_ETHUSD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHUSD_T1.TabIndex = 189
        Me.pTimeSymbol_ETHUSD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURAUD_T6
        '
        Me.tbTimeSymbol_EURAUD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURAUD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURAUD_T6.Location = New System.Drawing.Point(434, 182)
        Me.tbTimeSymbol_EURAUD_T6.MaxLength = 5
        Me.tbTimeSymbol_EURAUD_T6.Name = "tbTimeSymbol_EURAUD_T6"
        Me.tbTimeSymbol_EURAUD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURAUD_T6.TabIndex = 186
        '
        'pTimeSymbol_EURAUD_T6
        '
        Me.pTimeSymbol_EURAUD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURAUD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURAUD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURAUD_T6.Location = New System.Drawing.Point(427, 175)
        Me.pTimeSymbol_EURAUD_T6.Name = "pTimeSymbol_EURAUD_T6"
        Me.pTimeSymbol_EURAUD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURAUD_T6.TabIndex = 187
        Me.pTimeSymbol_EURAUD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURAUD_T5
        '
        Me.tbTimeSymbol_EURAUD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURAUD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURAUD_T5.Location = New System.Drawing.Point(369, 182)
        Me.tbTimeSymbol_EURAUD_T5.MaxLength = 5
        Me.tbTimeSymbol_EURAUD_T5.Name = "tbTimeSymbol_EURAUD_T5"
        Me.tbTimeSymbol_EURAUD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURAUD_T5.TabIndex = 183
        '
        'pTimeSymbol_EURAUD_T5
        '
        Me.pTimeSymbol_EURAUD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURAUD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURAUD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURAUD_T5.Location = New System.Drawing.Point(362, 175)
        Me.pTimeSymbol_EURAUD_T5.Name = "pTimeSymbol_EURAUD_T5"
        Me.pTimeSymbol_EURAUD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURAUD_T5.TabIndex = 184
        Me.pTimeSymbol_EURAUD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURAUD_T4
        '
        Me.tbTimeSymbol_EURAUD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURAUD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURAUD_T4.Location = New System.Drawing.Point(314, 182)
        Me.tbTimeSymbol_EURAUD_T4.MaxLength = 5
        Me.tbTimeSymbol_EURAUD_T4.Name = "tbTimeSymbol_EURAUD_T4"
        Me.tbTimeSymbol_EURAUD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURAUD_T4.TabIndex = 181
        '
        'pTimeSymbol_EURAUD_T4
        '
        Me.pTimeSymbol_EURAUD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURAUD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURAUD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURAUD_T4.Location = New System.Drawing.Point(307, 175)
        Me.pTimeSymbol_EURAUD_T4.Name = "pTimeSymbol_EURAUD_T4"
        Me.pTimeSymbol_EURAUD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURAUD_T4.TabIndex = 182
        Me.pTimeSymbol_EURAUD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURAUD_T3
        '
        Me.tbTimeSymbol_EURAUD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURAUD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURAUD_T3.Location = New System.Drawing.Point(249, 182)
        Me.tbTimeSymbol_EURAUD_T3.MaxLength = 5
        Me.tbTimeSymbol_EURAUD_T3.Name = "tbTimeSymbol_EURAUD_T3"
        Me.tbTimeSymbol_EURAUD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURAUD_T3.TabIndex = 178
        '
        'pTimeSymbol_EURAUD_T3
        '
        Me.pTimeSymbol_EURAUD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURAUD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURAUD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURAUD_T3.Location = New System.Drawing.Point(242, 175)
        Me.pTimeSymbol_EURAUD_T3.Name = "pTimeSymbol_EURAUD_T3"
        Me.pTimeSymbol_EURAUD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURAUD_T3.TabIndex = 179
        Me.pTimeSymbol_EURAUD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURAUD_T2
        '
        Me.tbTimeSymbol_EURAUD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURAUD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURAUD_T2.Location = New System.Drawing.Point(194, 182)
        Me.tbTimeSymbol_EURAUD_T2.MaxLength = 5
        Me.tbTimeSymbol_EURAUD_T2.Name = "tbTimeSymbol_EURAUD_T2"
        Me.tbTimeSymbol_EURAUD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURAUD_T2.TabIndex = 176
        '
        'pTimeSymbol_EURAUD_T2
        '
        Me.pTimeSymbol_EURAUD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURAUD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURAUD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURAUD_T2.Location = New System.Drawing.Point(187, 175)
        Me.pTimeSymbol_EURAUD_T2.Name = "pTimeSymbol_EURAUD_T2"
        Me.pTimeSymbol_EURAUD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURAUD_T2.TabIndex = 177
        Me.pTimeSymbol_EURAUD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_EURAUD_T1
        '
        Me.tbTimeSymbol_EURAUD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_EURAUD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_EURAUD_T1.Location = New System.Drawing.Point(129, 182)
        Me.tbTimeSymbol_EURAUD_T1.MaxLength = 5
        Me.tbTimeSymbol_EURAUD_T1.Name = "tbTimeSymbol_EURAUD_T1"
        Me.tbTimeSymbol_EURAUD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_EURAUD_T1.TabIndex = 173
        '
        'pTimeSymbol_EURAUD_T1
        '
        Me.pTimeSymbol_EURAUD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_EURAUD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_EURAUD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_EURAUD_T1.Location = New System.Drawing.Point(122, 175)
        Me.pTimeSymbol_EURAUD_T1.Name = "pTimeSymbol_EURAUD_T1"
        Me.pTimeSymbol_EURAUD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_EURAUD_T1.TabIndex = 174
        Me.pTimeSymbol_EURAUD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_ETHUSD
        '
        Me.lTimeSymbol_ETHUSD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_ETHUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_ETHUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_ETHUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_ETHUSD.Location = New System.Drawing.Point(482, 175)
        Me.lTimeSymbol_ETHUSD.Name = "lTimeSymbol_ETHUSD"
        Me.lTimeSymbol_ETHUSD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_ETHUSD.TabIndex = 172
        Me.lTimeSymbol_ETHUSD.Text = "ETH/USD"
        Me.lTimeSymbol_ETHUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_EURAUD
        '
        Me.lTimeSymbol_EURAUD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_EURAUD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_EURAUD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_EURAUD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_EURAUD.Location = New System.Drawing.Point(20, 175)
        Me.lTimeSymbol_EURAUD.Name = "lTimeSymbol_EURAUD"
        Me.lTimeSymbol_EURAUD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_EURAUD.TabIndex = 171
        Me.lTimeSymbol_EURAUD.Text = "EUR/AUD"
        Me.lTimeSymbol_EURAUD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_ETHJPY_T6
        '
        Me.tbTimeSymbol_ETHJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHJPY_T6.Location = New System.Drawing.Point(897, 151)
        Me.tbTimeSymbol_ETHJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_ETHJPY_T6.Name = "tbTimeSymbol_ETHJPY_T6"
        Me.tbTimeSymbol_ETHJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHJPY_T6.TabIndex = 169
        '
        'pTimeSymbol_ETHJPY_T6
        '
        Me.pTimeSymbol_ETHJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHJPY_T6.Location = New System.Drawing.Point(890, 144)
        Me.pTimeSymbol_ETHJPY_T6.Name = "pTimeSymbol_ETHJPY_T6"
        Me.pTimeSymbol_ETHJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHJPY_T6.TabIndex = 170
        Me.pTimeSymbol_ETHJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHJPY_T5
        '
        Me.tbTimeSymbol_ETHJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHJPY_T5.Location = New System.Drawing.Point(832, 151)
        Me.tbTimeSymbol_ETHJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_ETHJPY_T5.Name = "tbTimeSymbol_ETHJPY_T5"
        Me.tbTimeSymbol_ETHJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHJPY_T5.TabIndex = 166
        '
        'pTimeSymbol_ETHJPY_T5
        '
        Me.pTimeSymbol_ETHJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHJPY_T5.Location = New System.Drawing.Point(825, 144)
        Me.pTimeSymbol_ETHJPY_T5.Name = "pTimeSymbol_ETHJPY_T5"
        Me.pTimeSymbol_ETHJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHJPY_T5.TabIndex = 167
        Me.pTimeSymbol_ETHJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHJPY_T4
        '
        Me.tbTimeSymbol_ETHJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHJPY_T4.Location = New System.Drawing.Point(777, 151)
        Me.tbTimeSymbol_ETHJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_ETHJPY_T4.Name = "tbTimeSymbol_ETHJPY_T4"
        Me.tbTimeSymbol_ETHJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHJPY_T4.TabIndex = 164
        '
        'pTimeSymbol_ETHJPY_T4
        '
        Me.pTimeSymbol_ETHJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHJPY_T4.Location = New System.Drawing.Point(770, 144)
        Me.pTimeSymbol_ETHJPY_T4.Name = "pTimeSymbol_ETHJPY_T4"
        Me.pTimeSymbol_ETHJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHJPY_T4.TabIndex = 165
        Me.pTimeSymbol_ETHJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHJPY_T3
        '
        Me.tbTimeSymbol_ETHJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHJPY_T3.Location = New System.Drawing.Point(712, 151)
        Me.tbTimeSymbol_ETHJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_ETHJPY_T3.Name = "tbTimeSymbol_ETHJPY_T3"
        Me.tbTimeSymbol_ETHJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHJPY_T3.TabIndex = 161
        '
        'pTimeSymbol_ETHJPY_T3
        '
        Me.pTimeSymbol_ETHJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHJPY_T3.Location = New System.Drawing.Point(705, 144)
        Me.pTimeSymbol_ETHJPY_T3.Name = "pTimeSymbol_ETHJPY_T3"
        Me.pTimeSymbol_ETHJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHJPY_T3.TabIndex = 162
        Me.pTimeSymbol_ETHJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHJPY_T2
        '
        Me.tbTimeSymbol_ETHJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHJPY_T2.Location = New System.Drawing.Point(657, 151)
        Me.tbTimeSymbol_ETHJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_ETHJPY_T2.Name = "tbTimeSymbol_ETHJPY_T2"
        Me.tbTimeSymbol_ETHJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHJPY_T2.TabIndex = 159
        '
        'pTimeSymbol_ETHJPY_T2
        '
        Me.pTimeSymbol_ETHJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHJPY_T2.Location = New System.Drawing.Point(650, 144)
        Me.pTimeSymbol_ETHJPY_T2.Name = "pTimeSymbol_ETHJPY_T2"
        Me.pTimeSymbol_ETHJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHJPY_T2.TabIndex = 160
        Me.pTimeSymbol_ETHJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_ETHJPY_T1
        '
        Me.tbTimeSymbol_ETHJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_ETHJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_ETHJPY_T1.Location = New System.Drawing.Point(592, 151)
        Me.tbTimeSymbol_ETHJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_ETHJPY_T1.Name = "tbTimeSymbol_ETHJPY_T1"
        Me.tbTimeSymbol_ETHJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_ETHJPY_T1.TabIndex = 156
        '
        'pTimeSymbol_ETHJPY_T1
        '
        Me.pTimeSymbol_ETHJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_ETHJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_ETHJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_ETHJPY_T1.Location = New System.Drawing.Point(585, 144)
        Me.pTimeSymbol_ETHJPY_T1.Name = "pTimeSymbol_ETHJPY_T1"
        Me.pTimeSymbol_ETHJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_ETHJPY_T1.TabIndex = 157
        Me.pTimeSymbol_ETHJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CHFJPY_T6
        '
        Me.tbTimeSymbol_CHFJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CHFJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CHFJPY_T6.Location = New System.Drawing.Point(434, 151)
        Me.tbTimeSymbol_CHFJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_CHFJPY_T6.Name = "tbTimeSymbol_CHFJPY_T6"
        Me.tbTimeSymbol_CHFJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CHFJPY_T6.TabIndex = 154
        '
        'pTimeSymbol_CHFJPY_T6
        '
        Me.pTimeSymbol_CHFJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CHFJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CHFJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CHFJPY_T6.Location = New System.Drawing.Point(427, 144)
        Me.pTimeSymbol_CHFJPY_T6.Name = "pTimeSymbol_CHFJPY_T6"
        Me.pTimeSymbol_CHFJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CHFJPY_T6.TabIndex = 155
        Me.pTimeSymbol_CHFJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CHFJPY_T5
        '
        Me.tbTimeSymbol_CHFJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CHFJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CHFJPY_T5.Location = New System.Drawing.Point(369, 151)
        Me.tbTimeSymbol_CHFJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_CHFJPY_T5.Name = "tbTimeSymbol_CHFJPY_T5"
        Me.tbTimeSymbol_CHFJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CHFJPY_T5.TabIndex = 151
        '
        'pTimeSymbol_CHFJPY_T5
        '
        Me.pTimeSymbol_CHFJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CHFJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CHFJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CHFJPY_T5.Location = New System.Drawing.Point(362, 144)
        Me.pTimeSymbol_CHFJPY_T5.Name = "pTimeSymbol_CHFJPY_T5"
        Me.pTimeSymbol_CHFJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CHFJPY_T5.TabIndex = 152
        Me.pTimeSymbol_CHFJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CHFJPY_T4
        '
        Me.tbTimeSymbol_CHFJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CHFJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CHFJPY_T4.Location = New System.Drawing.Point(314, 151)
        Me.tbTimeSymbol_CHFJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_CHFJPY_T4.Name = "tbTimeSymbol_CHFJPY_T4"
        Me.tbTimeSymbol_CHFJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CHFJPY_T4.TabIndex = 149
        '
        'pTimeSymbol_CHFJPY_T4
        '
        Me.pTimeSymbol_CHFJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CHFJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CHFJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CHFJPY_T4.Location = New System.Drawing.Point(307, 144)
        Me.pTimeSymbol_CHFJPY_T4.Name = "pTimeSymbol_CHFJPY_T4"
        Me.pTimeSymbol_CHFJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CHFJPY_T4.TabIndex = 150
        Me.pTimeSymbol_CHFJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CHFJPY_T3
        '
        Me.tbTimeSymbol_CHFJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CHFJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CHFJPY_T3.Location = New System.Drawing.Point(249, 151)
        Me.tbTimeSymbol_CHFJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_CHFJPY_T3.Name = "tbTimeSymbol_CHFJPY_T3"
        Me.tbTimeSymbol_CHFJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CHFJPY_T3.TabIndex = 146
        '
        'pTimeSymbol_CHFJPY_T3
        '
        Me.pTimeSymbol_CHFJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CHFJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CHFJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CHFJPY_T3.Location = New System.Drawing.Point(242, 144)
        Me.pTimeSymbol_CHFJPY_T3.Name = "pTimeSymbol_CHFJPY_T3"
        Me.pTimeSymbol_CHFJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CHFJPY_T3.TabIndex = 147
        Me.pTimeSymbol_CHFJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CHFJPY_T2
        '
        Me.tbTimeSymbol_CHFJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CHFJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CHFJPY_T2.Location = New System.Drawing.Point(194, 151)
        Me.tbTimeSymbol_CHFJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_CHFJPY_T2.Name = "tbTimeSymbol_CHFJPY_T2"
        Me.tbTimeSymbol_CHFJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CHFJPY_T2.TabIndex = 144
        '
        'pTimeSymbol_CHFJPY_T2
        '
        Me.pTimeSymbol_CHFJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CHFJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CHFJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CHFJPY_T2.Location = New System.Drawing.Point(187, 144)
        Me.pTimeSymbol_CHFJPY_T2.Name = "pTimeSymbol_CHFJPY_T2"
        Me.pTimeSymbol_CHFJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CHFJPY_T2.TabIndex = 145
        Me.pTimeSymbol_CHFJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_CHFJPY_T1
        '
        Me.tbTimeSymbol_CHFJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_CHFJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_CHFJPY_T1.Location = New System.Drawing.Point(129, 151)
        Me.tbTimeSymbol_CHFJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_CHFJPY_T1.Name = "tbTimeSymbol_CHFJPY_T1"
        Me.tbTimeSymbol_CHFJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_CHFJPY_T1.TabIndex = 141
        '
        'pTimeSymbol_CHFJPY_T1
        '
        Me.pTimeSymbol_CHFJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_CHFJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_CHFJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_CHFJPY_T1.Location = New System.Drawing.Point(122, 144)
        Me.pTimeSymbol_CHFJPY_T1.Name = "pTimeSymbol_CHFJPY_T1"
        Me.pTimeSymbol_CHFJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_CHFJPY_T1.TabIndex = 142
        Me.pTimeSymbol_CHFJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_ETHJPY
        '
        Me.lTimeSymbol_ETHJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_ETHJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_ETHJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_ETHJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_ETHJPY.Location = New System.Drawing.Point(482, 144)
        Me.lTimeSymbol_ETHJPY.Name = "lTimeSymbol_ETHJPY"
        Me.lTimeSymbol_ETHJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_ETHJPY.TabIndex = 140
        Me.lTimeSymbol_ETHJPY.Text = "ETH/JPY"
        Me.lTimeSymbol_ETHJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_CHFJPY
        '
        Me.lTimeSymbol_CHFJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_CHFJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_CHFJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_CHFJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_CHFJPY.Location = New System.Drawing.Point(20, 144)
        Me.lTimeSymbol_CHFJPY.Name = "lTimeSymbol_CHFJPY"
        Me.lTimeSymbol_CHFJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_CHFJPY.TabIndex = 139
        Me.lTimeSymbol_CHFJPY.Text = "CHF/JPY"
        Me.lTimeSymbol_CHFJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_BTCUSD_T6
        '
        Me.tbTimeSymbol_BTCUSD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCUSD_T6.Location = New System.Drawing.Point(897, 120)
        Me.tbTimeSymbol_BTCUSD_T6.MaxLength = 5
        Me.tbTimeSymbol_BTCUSD_T6.Name = "tbTimeSymbol_BTCUSD_T6"
        Me.tbTimeSymbol_BTCUSD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCUSD_T6.TabIndex = 137
        '
        'pTimeSymbol_BTCUSD_T6
        '
        Me.pTimeSymbol_BTCUSD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCUSD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCUSD_T6.Location = New System.Drawing.Point(890, 113)
        Me.pTimeSymbol_BTCUSD_T6.Name = "pTimeSymbol_BTCUSD_T6"
        Me.pTimeSymbol_BTCUSD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCUSD_T6.TabIndex = 138
        Me.pTimeSymbol_BTCUSD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCUSD_T5
        '
        Me.tbTimeSymbol_BTCUSD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCUSD_T5.Location = New System.Drawing.Point(832, 120)
        Me.tbTimeSymbol_BTCUSD_T5.MaxLength = 5
        Me.tbTimeSymbol_BTCUSD_T5.Name = "tbTimeSymbol_BTCUSD_T5"
        Me.tbTimeSymbol_BTCUSD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCUSD_T5.TabIndex = 134
        '
        'pTimeSymbol_BTCUSD_T5
        '
        Me.pTimeSymbol_BTCUSD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCUSD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCUSD_T5.Location = New System.Drawing.Point(825, 113)
        Me.pTimeSymbol_BTCUSD_T5.Name = "pTimeSymbol_BTCUSD_T5"
        Me.pTimeSymbol_BTCUSD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_BTCUSD_T5.TabIndex = 135
        Me.pTimeSymbol_BTCUSD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_BTCUSD_T4
        '
        Me.tbTimeSymbol_BTCUSD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_BTCUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_BTCUSD_T4.Location = New System.Drawing.Point(777, 120)
        Me.tbTimeSymbol_BTCUSD_T4.MaxLength = 5
        Me.tbTimeSymbol_BTCUSD_T4.Name = "tbTimeSymbol_BTCUSD_T4"
        Me.tbTimeSymbol_BTCUSD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_BTCUSD_T4.TabIndex = 132
        '
        'pTimeSymbol_BTCUSD_T4
        '
        Me.pTimeSymbol_BTCUSD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_BTCUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_BTCUSD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_BTCUSD_T4.Location = New System.Drawing.Point(770, 113)
        Me.pTimeSymbol_BTCUSD_T4.Name = "pTimeSymbol_BTCUSD_T4"
    End Sub

End Class
