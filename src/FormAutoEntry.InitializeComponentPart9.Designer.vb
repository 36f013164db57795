Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    'メモ:
    '以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'tbTimeSymbol_SPX500_T6
        '
        Me.tbTimeSymbol_SPX500_T6.TabIndex = 425
        '
        'pTimeSymbol_SPX500_T6
        '
        Me.pTimeSymbol_SPX500_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_SPX500_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_SPX500_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_SPX500_T6.Location = New System.Drawing.Point(890, 392)
        Me.pTimeSymbol_SPX500_T6.Name = "pTimeSymbol_SPX500_T6"
        Me.pTimeSymbol_SPX500_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_SPX500_T6.TabIndex = 426
        Me.pTimeSymbol_SPX500_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_SPX500_T5
        '
        Me.tbTimeSymbol_SPX500_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_SPX500_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_SPX500_T5.Location = New System.Drawing.Point(832, 399)
        Me.tbTimeSymbol_SPX500_T5.MaxLength = 5
        Me.tbTimeSymbol_SPX500_T5.Name = "tbTimeSymbol_SPX500_T5"
        Me.tbTimeSymbol_SPX500_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_SPX500_T5.TabIndex = 422
        '
        'pTimeSymbol_SPX500_T5
        '
        Me.pTimeSymbol_SPX500_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_SPX500_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_SPX500_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_SPX500_T5.Location = New System.Drawing.Point(825, 392)
        Me.pTimeSymbol_SPX500_T5.Name = "pTimeSymbol_SPX500_T5"
        Me.pTimeSymbol_SPX500_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_SPX500_T5.TabIndex = 423
        Me.pTimeSymbol_SPX500_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_SPX500_T4
        '
        Me.tbTimeSymbol_SPX500_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_SPX500_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_SPX500_T4.Location = New System.Drawing.Point(777, 399)
        Me.tbTimeSymbol_SPX500_T4.MaxLength = 5
        Me.tbTimeSymbol_SPX500_T4.Name = "tbTimeSymbol_SPX500_T4"
        Me.tbTimeSymbol_SPX500_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_SPX500_T4.TabIndex = 420
        '
        'pTimeSymbol_SPX500_T4
        '
        Me.pTimeSymbol_SPX500_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_SPX500_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_SPX500_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_SPX500_T4.Location = New System.Drawing.Point(770, 392)
        Me.pTimeSymbol_SPX500_T4.Name = "pTimeSymbol_SPX500_T4"
        Me.pTimeSymbol_SPX500_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_SPX500_T4.TabIndex = 421
        Me.pTimeSymbol_SPX500_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_SPX500_T3
        '
        Me.tbTimeSymbol_SPX500_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_SPX500_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_SPX500_T3.Location = New System.Drawing.Point(712, 399)
        Me.tbTimeSymbol_SPX500_T3.MaxLength = 5
        Me.tbTimeSymbol_SPX500_T3.Name = "tbTimeSymbol_SPX500_T3"
        Me.tbTimeSymbol_SPX500_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_SPX500_T3.TabIndex = 417
        '
        'pTimeSymbol_SPX500_T3
        '
        Me.pTimeSymbol_SPX500_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_SPX500_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_SPX500_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_SPX500_T3.Location = New System.Drawing.Point(705, 392)
        Me.pTimeSymbol_SPX500_T3.Name = "pTimeSymbol_SPX500_T3"
        Me.pTimeSymbol_SPX500_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_SPX500_T3.TabIndex = 418
        Me.pTimeSymbol_SPX500_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_SPX500_T2
        '
        Me.tbTimeSymbol_SPX500_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_SPX500_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_SPX500_T2.Location = New System.Drawing.Point(657, 399)
        Me.tbTimeSymbol_SPX500_T2.MaxLength = 5
        Me.tbTimeSymbol_SPX500_T2.Name = "tbTimeSymbol_SPX500_T2"
        Me.tbTimeSymbol_SPX500_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_SPX500_T2.TabIndex = 415
        '
        'pTimeSymbol_SPX500_T2
        '
        Me.pTimeSymbol_SPX500_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_SPX500_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_SPX500_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_SPX500_T2.Location = New System.Drawing.Point(650, 392)
        Me.pTimeSymbol_SPX500_T2.Name = "pTimeSymbol_SPX500_T2"
        Me.pTimeSymbol_SPX500_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_SPX500_T2.TabIndex = 416
        Me.pTimeSymbol_SPX500_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_SPX500_T1
        '
        Me.tbTimeSymbol_SPX500_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_SPX500_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_SPX500_T1.Location = New System.Drawing.Point(592, 399)
        Me.tbTimeSymbol_SPX500_T1.MaxLength = 5
        Me.tbTimeSymbol_SPX500_T1.Name = "tbTimeSymbol_SPX500_T1"
        Me.tbTimeSymbol_SPX500_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_SPX500_T1.TabIndex = 412
        '
        'pTimeSymbol_SPX500_T1
        '
        Me.pTimeSymbol_SPX500_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_SPX500_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_SPX500_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_SPX500_T1.Location = New System.Drawing.Point(585, 392)
        Me.pTimeSymbol_SPX500_T1.Name = "pTimeSymbol_SPX500_T1"
        Me.pTimeSymbol_SPX500_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_SPX500_T1.TabIndex = 413
        Me.pTimeSymbol_SPX500_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDJPY_T6
        '
        Me.tbTimeSymbol_NZDJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDJPY_T6.Location = New System.Drawing.Point(434, 399)
        Me.tbTimeSymbol_NZDJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_NZDJPY_T6.Name = "tbTimeSymbol_NZDJPY_T6"
        Me.tbTimeSymbol_NZDJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDJPY_T6.TabIndex = 410
        '
        'pTimeSymbol_NZDJPY_T6
        '
        Me.pTimeSymbol_NZDJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDJPY_T6.Location = New System.Drawing.Point(427, 392)
        Me.pTimeSymbol_NZDJPY_T6.Name = "pTimeSymbol_NZDJPY_T6"
        Me.pTimeSymbol_NZDJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDJPY_T6.TabIndex = 411
        Me.pTimeSymbol_NZDJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDJPY_T5
        '
        Me.tbTimeSymbol_NZDJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDJPY_T5.Location = New System.Drawing.Point(369, 399)
        Me.tbTimeSymbol_NZDJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_NZDJPY_T5.Name = "tbTimeSymbol_NZDJPY_T5"
        Me.tbTimeSymbol_NZDJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDJPY_T5.TabIndex = 407
        '
        'pTimeSymbol_NZDJPY_T5
        '
        Me.pTimeSymbol_NZDJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDJPY_T5.Location = New System.Drawing.Point(362, 392)
        Me.pTimeSymbol_NZDJPY_T5.Name = "pTimeSymbol_NZDJPY_T5"
        Me.pTimeSymbol_NZDJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDJPY_T5.TabIndex = 408
        Me.pTimeSymbol_NZDJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDJPY_T4
        '
        Me.tbTimeSymbol_NZDJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDJPY_T4.Location = New System.Drawing.Point(314, 399)
        Me.tbTimeSymbol_NZDJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_NZDJPY_T4.Name = "tbTimeSymbol_NZDJPY_T4"
        Me.tbTimeSymbol_NZDJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDJPY_T4.TabIndex = 405
        '
        'pTimeSymbol_NZDJPY_T4
        '
        Me.pTimeSymbol_NZDJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDJPY_T4.Location = New System.Drawing.Point(307, 392)
        Me.pTimeSymbol_NZDJPY_T4.Name = "pTimeSymbol_NZDJPY_T4"
        Me.pTimeSymbol_NZDJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDJPY_T4.TabIndex = 406
        Me.pTimeSymbol_NZDJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDJPY_T3
        '
        Me.tbTimeSymbol_NZDJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDJPY_T3.Location = New System.Drawing.Point(249, 399)
        Me.tbTimeSymbol_NZDJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_NZDJPY_T3.Name = "tbTimeSymbol_NZDJPY_T3"
        Me.tbTimeSymbol_NZDJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDJPY_T3.TabIndex = 402
        '
        'pTimeSymbol_NZDJPY_T3
        '
        Me.pTimeSymbol_NZDJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDJPY_T3.Location = New System.Drawing.Point(242, 392)
        Me.pTimeSymbol_NZDJPY_T3.Name = "pTimeSymbol_NZDJPY_T3"
        Me.pTimeSymbol_NZDJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDJPY_T3.TabIndex = 403
        Me.pTimeSymbol_NZDJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDJPY_T2
        '
        Me.tbTimeSymbol_NZDJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDJPY_T2.Location = New System.Drawing.Point(194, 399)
        Me.tbTimeSymbol_NZDJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_NZDJPY_T2.Name = "tbTimeSymbol_NZDJPY_T2"
        Me.tbTimeSymbol_NZDJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDJPY_T2.TabIndex = 400
        '
        'pTimeSymbol_NZDJPY_T2
        '
        Me.pTimeSymbol_NZDJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDJPY_T2.Location = New System.Drawing.Point(187, 392)
        Me.pTimeSymbol_NZDJPY_T2.Name = "pTimeSymbol_NZDJPY_T2"
        Me.pTimeSymbol_NZDJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDJPY_T2.TabIndex = 401
        Me.pTimeSymbol_NZDJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDJPY_T1
        '
        Me.tbTimeSymbol_NZDJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDJPY_T1.Location = New System.Drawing.Point(129, 399)
        Me.tbTimeSymbol_NZDJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_NZDJPY_T1.Name = "tbTimeSymbol_NZDJPY_T1"
        Me.tbTimeSymbol_NZDJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDJPY_T1.TabIndex = 397
        '
        'pTimeSymbol_NZDJPY_T1
        '
        Me.pTimeSymbol_NZDJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDJPY_T1.Location = New System.Drawing.Point(122, 392)
        Me.pTimeSymbol_NZDJPY_T1.Name = "pTimeSymbol_NZDJPY_T1"
        Me.pTimeSymbol_NZDJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDJPY_T1.TabIndex = 398
        Me.pTimeSymbol_NZDJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_SPX500
        '
        Me.lTimeSymbol_SPX500.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_SPX500.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_SPX500.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_SPX500.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_SPX500.Location = New System.Drawing.Point(482, 392)
        Me.lTimeSymbol_SPX500.Name = "lTimeSymbol_SPX500"
        Me.lTimeSymbol_SPX500.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_SPX500.TabIndex = 396
        Me.lTimeSymbol_SPX500.Text = "SPX500"
        Me.lTimeSymbol_SPX500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_NZDJPY
        '
        Me.lTimeSymbol_NZDJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_NZDJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_NZDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_NZDJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_NZDJPY.Location = New System.Drawing.Point(20, 392)
        Me.lTimeSymbol_NZDJPY.Name = "lTimeSymbol_NZDJPY"
        Me.lTimeSymbol_NZDJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_NZDJPY.TabIndex = 395
        Me.lTimeSymbol_NZDJPY.Text = "NZD/JPY"
        Me.lTimeSymbol_NZDJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_NAS100_T6
        '
        Me.tbTimeSymbol_NAS100_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NAS100_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NAS100_T6.Location = New System.Drawing.Point(897, 368)
        Me.tbTimeSymbol_NAS100_T6.MaxLength = 5
        Me.tbTimeSymbol_NAS100_T6.Name = "tbTimeSymbol_NAS100_T6"
        Me.tbTimeSymbol_NAS100_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NAS100_T6.TabIndex = 393
        '
        'pTimeSymbol_NAS100_T6
        '
        Me.pTimeSymbol_NAS100_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NAS100_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NAS100_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NAS100_T6.Location = New System.Drawing.Point(890, 361)
        Me.pTimeSymbol_NAS100_T6.Name = "pTimeSymbol_NAS100_T6"
        Me.pTimeSymbol_NAS100_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NAS100_T6.TabIndex = 394
        Me.pTimeSymbol_NAS100_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NAS100_T5
        '
        Me.tbTimeSymbol_NAS100_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NAS100_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NAS100_T5.Location = New System.Drawing.Point(832, 368)
        Me.tbTimeSymbol_NAS100_T5.MaxLength = 5
        Me.tbTimeSymbol_NAS100_T5.Name = "tbTimeSymbol_NAS100_T5"
        Me.tbTimeSymbol_NAS100_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NAS100_T5.TabIndex = 390
        '
        'pTimeSymbol_NAS100_T5
        '
        Me.pTimeSymbol_NAS100_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NAS100_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NAS100_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NAS100_T5.Location = New System.Drawing.Point(825, 361)
        Me.pTimeSymbol_NAS100_T5.Name = "pTimeSymbol_NAS100_T5"
        Me.pTimeSymbol_NAS100_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NAS100_T5.TabIndex = 391
        Me.pTimeSymbol_NAS100_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NAS100_T4
        '
        Me.tbTimeSymbol_NAS100_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NAS100_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NAS100_T4.Location = New System.Drawing.Point(777, 368)
        Me.tbTimeSymbol_NAS100_T4.MaxLength = 5
        Me.tbTimeSymbol_NAS100_T4.Name = "tbTimeSymbol_NAS100_T4"
        Me.tbTimeSymbol_NAS100_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NAS100_T4.TabIndex = 388
        '
        'pTimeSymbol_NAS100_T4
        '
        Me.pTimeSymbol_NAS100_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NAS100_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NAS100_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NAS100_T4.Location = New System.Drawing.Point(770, 361)
        Me.pTimeSymbol_NAS100_T4.Name = "pTimeSymbol_NAS100_T4"
        Me.pTimeSymbol_NAS100_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NAS100_T4.TabIndex = 389
        Me.pTimeSymbol_NAS100_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NAS100_T3
        '
        Me.tbTimeSymbol_NAS100_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NAS100_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NAS100_T3.Location = New System.Drawing.Point(712, 368)
        Me.tbTimeSymbol_NAS100_T3.MaxLength = 5
        Me.tbTimeSymbol_NAS100_T3.Name = "tbTimeSymbol_NAS100_T3"
        Me.tbTimeSymbol_NAS100_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NAS100_T3.TabIndex = 385
        '
        'pTimeSymbol_NAS100_T3
        '
        Me.pTimeSymbol_NAS100_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NAS100_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NAS100_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NAS100_T3.Location = New System.Drawing.Point(705, 361)
        Me.pTimeSymbol_NAS100_T3.Name = "pTimeSymbol_NAS100_T3"
        Me.pTimeSymbol_NAS100_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NAS100_T3.TabIndex = 386
        Me.pTimeSymbol_NAS100_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NAS100_T2
        '
        Me.tbTimeSymbol_NAS100_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NAS100_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NAS100_T2.Location = New System.Drawing.Point(657, 368)
        Me.tbTimeSymbol_NAS100_T2.MaxLength = 5
        Me.tbTimeSymbol_NAS100_T2.Name = "tbTimeSymbol_NAS100_T2"
        Me.tbTimeSymbol_NAS100_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NAS100_T2.TabIndex = 383
        '
        'pTimeSymbol_NAS100_T2
        '
        Me.pTimeSymbol_NAS100_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NAS100_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NAS100_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NAS100_T2.Location = New System.Drawing.Point(650, 361)
        Me.pTimeSymbol_NAS100_T2.Name = "pTimeSymbol_NAS100_T2"
        Me.pTimeSymbol_NAS100_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NAS100_T2.TabIndex = 384
        Me.pTimeSymbol_NAS100_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NAS100_T1
        '
        Me.tbTimeSymbol_NAS100_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NAS100_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NAS100_T1.Location = New System.Drawing.Point(592, 368)
        Me.tbTimeSymbol_NAS100_T1.MaxLength = 5
        Me.tbTimeSymbol_NAS100_T1.Name = "tbTimeSymbol_NAS100_T1"
        Me.tbTimeSymbol_NAS100_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NAS100_T1.TabIndex = 380
        '
        'pTimeSymbol_NAS100_T1
        '
        Me.pTimeSymbol_NAS100_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NAS100_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NAS100_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NAS100_T1.Location = New System.Drawing.Point(585, 361)
        Me.pTimeSymbol_NAS100_T1.Name = "pTimeSymbol_NAS100_T1"
        Me.pTimeSymbol_NAS100_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NAS100_T1.TabIndex = 381
        Me.pTimeSymbol_NAS100_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPUSD_T6
        '
        Me.tbTimeSymbol_GBPUSD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPUSD_T6.Location = New System.Drawing.Point(434, 368)
        Me.tbTimeSymbol_GBPUSD_T6.MaxLength = 5
        Me.tbTimeSymbol_GBPUSD_T6.Name = "tbTimeSymbol_GBPUSD_T6"
        Me.tbTimeSymbol_GBPUSD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPUSD_T6.TabIndex = 378
        '
        'pTimeSymbol_GBPUSD_T6
        '
        Me.pTimeSymbol_GBPUSD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPUSD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPUSD_T6.Location = New System.Drawing.Point(427, 361)
        Me.pTimeSymbol_GBPUSD_T6.Name = "pTimeSymbol_GBPUSD_T6"
        Me.pTimeSymbol_GBPUSD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPUSD_T6.TabIndex = 379
        Me.pTimeSymbol_GBPUSD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPUSD_T5
        '
        Me.tbTimeSymbol_GBPUSD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPUSD_T5.Location = New System.Drawing.Point(369, 368)
        Me.tbTimeSymbol_GBPUSD_T5.MaxLength = 5
        Me.tbTimeSymbol_GBPUSD_T5.Name = "tbTimeSymbol_GBPUSD_T5"
        Me.tbTimeSymbol_GBPUSD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPUSD_T5.TabIndex = 375
        '
        'pTimeSymbol_GBPUSD_T5
        '
        Me.pTimeSymbol_GBPUSD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPUSD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPUSD_T5.Location = New System.Drawing.Point(362, 361)
        Me.pTimeSymbol_GBPUSD_T5.Name = "pTimeSymbol_GBPUSD_T5"
        Me.pTimeSymbol_GBPUSD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPUSD_T5.TabIndex = 376
        Me.pTimeSymbol_GBPUSD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPUSD_T4
        '
        Me.tbTimeSymbol_GBPUSD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPUSD_T4.Location = New System.Drawing.Point(314, 368)
        Me.tbTimeSymbol_GBPUSD_T4.MaxLength = 5
        Me.tbTimeSymbol_GBPUSD_T4.Name = "tbTimeSymbol_GBPUSD_T4"
        Me.tbTimeSymbol_GBPUSD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPUSD_T4.TabIndex = 373
        '
        'pTimeSymbol_GBPUSD_T4
        '
        Me.pTimeSymbol_GBPUSD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPUSD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPUSD_T4.Location = New System.Drawing.Point(307, 361)
        Me.pTimeSymbol_GBPUSD_T4.Name = "pTimeSymbol_GBPUSD_T4"
        Me.pTimeSymbol_GBPUSD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPUSD_T4.TabIndex = 374
        Me.pTimeSymbol_GBPUSD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPUSD_T3
        '
        Me.tbTimeSymbol_GBPUSD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPUSD_T3.Location = New System.Drawing.Point(249, 368)
        Me.tbTimeSymbol_GBPUSD_T3.MaxLength = 5
        Me.tbTimeSymbol_GBPUSD_T3.Name = "tbTimeSymbol_GBPUSD_T3"
        Me.tbTimeSymbol_GBPUSD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPUSD_T3.TabIndex = 370
        '
        'pTimeSymbol_GBPUSD_T3
        '
        Me.pTimeSymbol_GBPUSD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPUSD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPUSD_T3.Location = New System.Drawing.Point(242, 361)
        Me.pTimeSymbol_GBPUSD_T3.Name = "pTimeSymbol_GBPUSD_T3"
        Me.pTimeSymbol_GBPUSD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPUSD_T3.TabIndex = 371
        Me.pTimeSymbol_GBPUSD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPUSD_T2
        '
        Me.tbTimeSymbol_GBPUSD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPUSD_T2.Location = New System.Drawing.Point(194, 368)
        Me.tbTimeSymbol_GBPUSD_T2.MaxLength = 5
        Me.tbTimeSymbol_GBPUSD_T2.Name = "tbTimeSymbol_GBPUSD_T2"
        Me.tbTimeSymbol_GBPUSD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPUSD_T2.TabIndex = 368
        '
        'pTimeSymbol_GBPUSD_T2
        '
        Me.pTimeSymbol_GBPUSD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPUSD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPUSD_T2.Location = New System.Drawing.Point(187, 361)
        Me.pTimeSymbol_GBPUSD_T2.Name = "pTimeSymbol_GBPUSD_T2"
        Me.pTimeSymbol_GBPUSD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPUSD_T2.TabIndex = 369
        Me.pTimeSymbol_GBPUSD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPUSD_T1
        '
        Me.tbTimeSymbol_GBPUSD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPUSD_T1.Location = New System.Drawing.Point(129, 368)
        Me.tbTimeSymbol_GBPUSD_T1.MaxLength = 5
        Me.tbTimeSymbol_GBPUSD_T1.Name = "tbTimeSymbol_GBPUSD_T1"
        Me.tbTimeSymbol_GBPUSD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPUSD_T1.TabIndex = 365
        '
        'pTimeSymbol_GBPUSD_T1
        '
        Me.pTimeSymbol_GBPUSD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPUSD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPUSD_T1.Location = New System.Drawing.Point(122, 361)
        Me.pTimeSymbol_GBPUSD_T1.Name = "pTimeSymbol_GBPUSD_T1"
        Me.pTimeSymbol_GBPUSD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPUSD_T1.TabIndex = 366
        Me.pTimeSymbol_GBPUSD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_NAS100
        '
        Me.lTimeSymbol_NAS100.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_NAS100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_NAS100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_NAS100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_NAS100.Location = New System.Drawing.Point(482, 361)
        Me.lTimeSymbol_NAS100.Name = "lTimeSymbol_NAS100"
        Me.lTimeSymbol_NAS100.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_NAS100.TabIndex = 364
        Me.lTimeSymbol_NAS100.Text = "NAS100"
        Me.lTimeSymbol_NAS100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_GBPUSD
        '
        Me.lTimeSymbol_GBPUSD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_GBPUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_GBPUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_GBPUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_GBPUSD.Location = New System.Drawing.Point(20, 361)
        Me.lTimeSymbol_GBPUSD.Name = "lTimeSymbol_GBPUSD"
        Me.lTimeSymbol_GBPUSD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_GBPUSD.TabIndex = 363
        Me.lTimeSymbol_GBPUSD.Text = "GBP/USD"
        Me.lTimeSymbol_GBPUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_JPN225_T6
        '
        Me.tbTimeSymbol_JPN225_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_JPN225_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_JPN225_T6.Location = New System.Drawing.Point(897, 337)
        Me.tbTimeSymbol_JPN225_T6.MaxLength = 5
        Me.tbTimeSymbol_JPN225_T6.Name = "tbTimeSymbol_JPN225_T6"
        Me.tbTimeSymbol_JPN225_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_JPN225_T6.TabIndex = 361
        '
        'pTimeSymbol_JPN225_T6
        '
        Me.pTimeSymbol_JPN225_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_JPN225_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_JPN225_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_JPN225_T6.Location = New System.Drawing.Point(890, 330)
        Me.pTimeSymbol_JPN225_T6.Name = "pTimeSymbol_JPN225_T6"
        Me.pTimeSymbol_JPN225_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_JPN225_T6.TabIndex = 362
        Me.pTimeSymbol_JPN225_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_JPN225_T5
        '
        Me.tbTimeSymbol_JPN225_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_JPN225_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_JPN225_T5.Location = New System.Drawing.Point(832, 337)
        Me.tbTimeSymbol_JPN225_T5.MaxLength = 5
        Me.tbTimeSymbol_JPN225_T5.Name = "tbTimeSymbol_JPN225_T5"
        Me.tbTimeSymbol_JPN225_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_JPN225_T5.TabIndex = 358
        '
        'pTimeSymbol_JPN225_T5
        '
        Me.pTimeSymbol_JPN225_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_JPN225_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_JPN225_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_JPN225_T5.Location = New System.Drawing.Point(825, 330)
        Me.pTimeSymbol_JPN225_T5.Name = "pTimeSymbol_JPN225_T5"
        Me.pTimeSymbol_JPN225_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_JPN225_T5.TabIndex = 359
        Me.pTimeSymbol_JPN225_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_JPN225_T4
        '
        Me.tbTimeSymbol_JPN225_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_JPN225_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_JPN225_T4.Location = New System.Drawing.Point(777, 337)
        Me.tbTimeSymbol_JPN225_T4.MaxLength = 5
        Me.tbTimeSymbol_JPN225_T4.Name = "tbTimeSymbol_JPN225_T4"
        Me.tbTimeSymbol_JPN225_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_JPN225_T4.TabIndex = 356
        '
        'pTimeSymbol_JPN225_T4
        '
        Me.pTimeSymbol_JPN225_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_JPN225_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_JPN225_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_JPN225_T4.Location = New System.Drawing.Point(770, 330)
        Me.pTimeSymbol_JPN225_T4.Name = "pTimeSymbol_JPN225_T4"
        Me.pTimeSymbol_JPN225_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_JPN225_T4.TabIndex = 357
        Me.pTimeSymbol_JPN225_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_JPN225_T3
        '
        Me.tbTimeSymbol_JPN225_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_JPN225_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_JPN225_T3.Location = New System.Drawing.Point(712, 337)
        Me.tbTimeSymbol_JPN225_T3.MaxLength = 5
        Me.tbTimeSymbol_JPN225_T3.Name = "tbTimeSymbol_JPN225_T3"
        Me.tbTimeSymbol_JPN225_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_JPN225_T3.TabIndex = 353
        '
        'pTimeSymbol_JPN225_T3
        '
        Me.pTimeSymbol_JPN225_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_JPN225_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_JPN225_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_JPN225_T3.Location = New System.Drawing.Point(705, 330)
        Me.pTimeSymbol_JPN225_T3.Name = "pTimeSymbol_JPN225_T3"
        Me.pTimeSymbol_JPN225_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_JPN225_T3.TabIndex = 354
        Me.pTimeSymbol_JPN225_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_JPN225_T2
        '
        Me.tbTimeSymbol_JPN225_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_JPN225_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_JPN225_T2.Location = New System.Drawing.Point(657, 337)
        Me.tbTimeSymbol_JPN225_T2.MaxLength = 5
        Me.tbTimeSymbol_JPN225_T2.Name = "tbTimeSymbol_JPN225_T2"
        Me.tbTimeSymbol_JPN225_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_JPN225_T2.TabIndex = 351
        '
        'pTimeSymbol_JPN225_T2
        '
        Me.pTimeSymbol_JPN225_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_JPN225_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_JPN225_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_JPN225_T2.Location = New System.Drawing.Point(650, 330)
        Me.pTimeSymbol_JPN225_T2.Name = "pTimeSymbol_JPN225_T2"
        Me.pTimeSymbol_JPN225_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_JPN225_T2.TabIndex = 352
        Me.pTimeSymbol_JPN225_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_JPN225_T1
        '
        Me.tbTimeSymbol_JPN225_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_JPN225_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_JPN225_T1.Location = New System.Drawing.Point(592, 337)
        Me.tbTimeSymbol_JPN225_T1.MaxLength = 5
        Me.tbTimeSymbol_JPN225_T1.Name = "tbTimeSymbol_JPN225_T1"
        Me.tbTimeSymbol_JPN225_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_JPN225_T1.TabIndex = 348
        '
        'pTimeSymbol_JPN225_T1
        '
        Me.pTimeSymbol_JPN225_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_JPN225_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_JPN225_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_JPN225_T1.Location = New System.Drawing.Point(585, 330)
        Me.pTimeSymbol_JPN225_T1.Name = "pTimeSymbol_JPN225_T1"
        Me.pTimeSymbol_JPN225_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_JPN225_T1.TabIndex = 349
        Me.pTimeSymbol_JPN225_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPJPY_T6
        '
        Me.tbTimeSymbol_GBPJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPJPY_T6.Location = New System.Drawing.Point(434, 337)
        Me.tbTimeSymbol_GBPJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_GBPJPY_T6.Name = "tbTimeSymbol_GBPJPY_T6"
        Me.tbTimeSymbol_GBPJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPJPY_T6.TabIndex = 346
        '
        'pTimeSymbol_GBPJPY_T6
        '
        Me.pTimeSymbol_GBPJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPJPY_T6.Location = New System.Drawing.Point(427, 330)
        Me.pTimeSymbol_GBPJPY_T6.Name = "pTimeSymbol_GBPJPY_T6"
        Me.pTimeSymbol_GBPJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPJPY_T6.TabIndex = 347
        Me.pTimeSymbol_GBPJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPJPY_T5
        '
        Me.tbTimeSymbol_GBPJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPJPY_T5.Location = New System.Drawing.Point(369, 337)
        Me.tbTimeSymbol_GBPJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_GBPJPY_T5.Name = "tbTimeSymbol_GBPJPY_T5"
        Me.tbTimeSymbol_GBPJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPJPY_T5.TabIndex = 343
        '
        'pTimeSymbol_GBPJPY_T5
        '
        Me.pTimeSymbol_GBPJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPJPY_T5.Location = New System.Drawing.Point(362, 330)
        Me.pTimeSymbol_GBPJPY_T5.Name = "pTimeSymbol_GBPJPY_T5"
        Me.pTimeSymbol_GBPJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPJPY_T5.TabIndex = 344
        Me.pTimeSymbol_GBPJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPJPY_T4
        '
        Me.tbTimeSymbol_GBPJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPJPY_T4.Location = New System.Drawing.Point(314, 337)
        Me.tbTimeSymbol_GBPJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_GBPJPY_T4.Name = "tbTimeSymbol_GBPJPY_T4"
        Me.tbTimeSymbol_GBPJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPJPY_T4.TabIndex = 341
        '
        'pTimeSymbol_GBPJPY_T4
        '
        Me.pTimeSymbol_GBPJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPJPY_T4.Location = New System.Drawing.Point(307, 330)
        Me.pTimeSymbol_GBPJPY_T4.Name = "pTimeSymbol_GBPJPY_T4"
        Me.pTimeSymbol_GBPJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPJPY_T4.TabIndex = 342
        Me.pTimeSymbol_GBPJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPJPY_T3
        '
        Me.tbTimeSymbol_GBPJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPJPY_T3.Location = New System.Drawing.Point(249, 337)
        Me.tbTimeSymbol_GBPJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_GBPJPY_T3.Name = "tbTimeSymbol_GBPJPY_T3"
        Me.tbTimeSymbol_GBPJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPJPY_T3.TabIndex = 338
        '
        'pTimeSymbol_GBPJPY_T3
        '
        Me.pTimeSymbol_GBPJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPJPY_T3.Location = New System.Drawing.Point(242, 330)
        Me.pTimeSymbol_GBPJPY_T3.Name = "pTimeSymbol_GBPJPY_T3"
        Me.pTimeSymbol_GBPJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPJPY_T3.TabIndex = 339
        Me.pTimeSymbol_GBPJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPJPY_T2
        '
        Me.tbTimeSymbol_GBPJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPJPY_T2.Location = New System.Drawing.Point(194, 337)
        Me.tbTimeSymbol_GBPJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_GBPJPY_T2.Name = "tbTimeSymbol_GBPJPY_T2"
        Me.tbTimeSymbol_GBPJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPJPY_T2.TabIndex = 336
        '
        'pTimeSymbol_GBPJPY_T2
        '
        Me.pTimeSymbol_GBPJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPJPY_T2.Location = New System.Drawing.Point(187, 330)
        Me.pTimeSymbol_GBPJPY_T2.Name = "pTimeSymbol_GBPJPY_T2"
        Me.pTimeSymbol_GBPJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPJPY_T2.TabIndex = 337
        Me.pTimeSymbol_GBPJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_GBPJPY_T1
        '
        Me.tbTimeSymbol_GBPJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_GBPJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_GBPJPY_T1.Location = New System.Drawing.Point(129, 337)
        Me.tbTimeSymbol_GBPJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_GBPJPY_T1.Name = "tbTimeSymbol_GBPJPY_T1"
        Me.tbTimeSymbol_GBPJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_GBPJPY_T1.TabIndex = 333
        '
        'pTimeSymbol_GBPJPY_T1
        '
        Me.pTimeSymbol_GBPJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_GBPJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_GBPJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_GBPJPY_T1.Location = New System.Drawing.Point(122, 330)
        Me.pTimeSymbol_GBPJPY_T1.Name = "pTimeSymbol_GBPJPY_T1"
        Me.pTimeSymbol_GBPJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_GBPJPY_T1.TabIndex = 334
        Me.pTimeSymbol_GBPJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_JPN225
        '
        Me.lTimeSymbol_JPN225.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_JPN225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_JPN225.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_JPN225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_JPN225.Location = New System.Drawing.Point(482, 330)
        Me.lTimeSymbol_JPN225.Name = "lTimeSymbol_JPN225"
        Me.lTimeSymbol_JPN225.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_JPN225.TabIndex = 332
        Me.lTimeSymbol_JPN225.Text = "JPN225"
        Me.lTimeSymbol_JPN225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_GBPJPY
        '
        Me.lTimeSymbol_GBPJPY.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_GBPJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_GBPJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_GBPJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_GBPJPY.Location = New System.Drawing.Point(20, 330)
        Me.lTimeSymbol_GBPJPY.Name = "lTimeSymbol_GBPJPY"
        Me.lTimeSymbol_GBPJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_GBPJPY.TabIndex = 331
        Me.lTimeSymbol_GBPJPY.Text = "GBP/JPY"
        Me.lTimeSymbol_GBPJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_HKG33_T6
        '
        Me.tbTimeSymbol_HKG33_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_HKG33_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_HKG33_T6.Location = New System.Drawing.Point(897, 306)
        Me.tbTimeSymbol_HKG33_T6.MaxLength = 5
        Me.tbTimeSymbol_HKG33_T6.Name = "tbTimeSymbol_HKG33_T6"
        Me.tbTimeSymbol_HKG33_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_HKG33_T6.TabIndex = 329
        '
        'pTimeSymbol_HKG33_T6
        '
        Me.pTimeSymbol_HKG33_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_HKG33_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_HKG33_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_HKG33_T6.Location = New System.Drawing.Point(890, 299)
        Me.pTimeSymbol_HKG33_T6.Name = "pTimeSymbol_HKG33_T6"
        Me.pTimeSymbol_HKG33_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_HKG33_T6.TabIndex = 330
        Me.pTimeSymbol_HKG33_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_HKG33_T5
        '
        Me.tbTimeSymbol_HKG33_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_HKG33_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
