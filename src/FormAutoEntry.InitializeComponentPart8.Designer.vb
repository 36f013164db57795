Partial Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'lTimeSymbol_USDJPY
        '
        Me.lTimeSymbol_USDJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_USDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_USDJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_USDJPY.Location = New System.Drawing.Point(20, 516)
        Me.lTimeSymbol_USDJPY.Name = "lTimeSymbol_USDJPY"
        Me.lTimeSymbol_USDJPY.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_USDJPY.TabIndex = 523
        Me.lTimeSymbol_USDJPY.Text = "USD/JPY"
        Me.lTimeSymbol_USDJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_US30_T6
        '
        Me.tbTimeSymbol_US30_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_US30_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_US30_T6.Location = New System.Drawing.Point(897, 492)
        Me.tbTimeSymbol_US30_T6.MaxLength = 5
        Me.tbTimeSymbol_US30_T6.Name = "tbTimeSymbol_US30_T6"
        Me.tbTimeSymbol_US30_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_US30_T6.TabIndex = 521
        '
        'pTimeSymbol_US30_T6
        '
        Me.pTimeSymbol_US30_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_US30_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_US30_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_US30_T6.Location = New System.Drawing.Point(890, 485)
        Me.pTimeSymbol_US30_T6.Name = "pTimeSymbol_US30_T6"
        Me.pTimeSymbol_US30_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_US30_T6.TabIndex = 522
        Me.pTimeSymbol_US30_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_US30_T5
        '
        Me.tbTimeSymbol_US30_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_US30_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_US30_T5.Location = New System.Drawing.Point(832, 492)
        Me.tbTimeSymbol_US30_T5.MaxLength = 5
        Me.tbTimeSymbol_US30_T5.Name = "tbTimeSymbol_US30_T5"
        Me.tbTimeSymbol_US30_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_US30_T5.TabIndex = 518
        '
        'pTimeSymbol_US30_T5
        '
        Me.pTimeSymbol_US30_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_US30_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_US30_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_US30_T5.Location = New System.Drawing.Point(825, 485)
        Me.pTimeSymbol_US30_T5.Name = "pTimeSymbol_US30_T5"
        Me.pTimeSymbol_US30_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_US30_T5.TabIndex = 519
        Me.pTimeSymbol_US30_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_US30_T4
        '
        Me.tbTimeSymbol_US30_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_US30_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_US30_T4.Location = New System.Drawing.Point(777, 492)
        Me.tbTimeSymbol_US30_T4.MaxLength = 5
        Me.tbTimeSymbol_US30_T4.Name = "tbTimeSymbol_US30_T4"
        Me.tbTimeSymbol_US30_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_US30_T4.TabIndex = 516
        '
        'pTimeSymbol_US30_T4
        '
        Me.pTimeSymbol_US30_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_US30_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_US30_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_US30_T4.Location = New System.Drawing.Point(770, 485)
        Me.pTimeSymbol_US30_T4.Name = "pTimeSymbol_US30_T4"
        Me.pTimeSymbol_US30_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_US30_T4.TabIndex = 517
        Me.pTimeSymbol_US30_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_US30_T3
        '
        Me.tbTimeSymbol_US30_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_US30_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_US30_T3.Location = New System.Drawing.Point(712, 492)
        Me.tbTimeSymbol_US30_T3.MaxLength = 5
        Me.tbTimeSymbol_US30_T3.Name = "tbTimeSymbol_US30_T3"
        Me.tbTimeSymbol_US30_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_US30_T3.TabIndex = 513
        '
        'pTimeSymbol_US30_T3
        '
        Me.pTimeSymbol_US30_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_US30_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_US30_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_US30_T3.Location = New System.Drawing.Point(705, 485)
        Me.pTimeSymbol_US30_T3.Name = "pTimeSymbol_US30_T3"
        Me.pTimeSymbol_US30_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_US30_T3.TabIndex = 514
        Me.pTimeSymbol_US30_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_US30_T2
        '
        Me.tbTimeSymbol_US30_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_US30_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_US30_T2.Location = New System.Drawing.Point(657, 492)
        Me.tbTimeSymbol_US30_T2.MaxLength = 5
        Me.tbTimeSymbol_US30_T2.Name = "tbTimeSymbol_US30_T2"
        Me.tbTimeSymbol_US30_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_US30_T2.TabIndex = 511
        '
        'pTimeSymbol_US30_T2
        '
        Me.pTimeSymbol_US30_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_US30_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_US30_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_US30_T2.Location = New System.Drawing.Point(650, 485)
        Me.pTimeSymbol_US30_T2.Name = "pTimeSymbol_US30_T2"
        Me.pTimeSymbol_US30_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_US30_T2.TabIndex = 512
        Me.pTimeSymbol_US30_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_US30_T1
        '
        Me.tbTimeSymbol_US30_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_US30_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_US30_T1.Location = New System.Drawing.Point(592, 492)
        Me.tbTimeSymbol_US30_T1.MaxLength = 5
        Me.tbTimeSymbol_US30_T1.Name = "tbTimeSymbol_US30_T1"
        Me.tbTimeSymbol_US30_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_US30_T1.TabIndex = 508
        '
        'pTimeSymbol_US30_T1
        '
        Me.pTimeSymbol_US30_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_US30_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_US30_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_US30_T1.Location = New System.Drawing.Point(585, 485)
        Me.pTimeSymbol_US30_T1.Name = "pTimeSymbol_US30_T1"
        Me.pTimeSymbol_US30_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_US30_T1.TabIndex = 509
        Me.pTimeSymbol_US30_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCHF_T6
        '
        Me.tbTimeSymbol_USDCHF_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCHF_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCHF_T6.Location = New System.Drawing.Point(434, 492)
        Me.tbTimeSymbol_USDCHF_T6.MaxLength = 5
        Me.tbTimeSymbol_USDCHF_T6.Name = "tbTimeSymbol_USDCHF_T6"
        Me.tbTimeSymbol_USDCHF_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCHF_T6.TabIndex = 506
        '
        'pTimeSymbol_USDCHF_T6
        '
        Me.pTimeSymbol_USDCHF_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCHF_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCHF_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCHF_T6.Location = New System.Drawing.Point(427, 485)
        Me.pTimeSymbol_USDCHF_T6.Name = "pTimeSymbol_USDCHF_T6"
        Me.pTimeSymbol_USDCHF_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCHF_T6.TabIndex = 507
        Me.pTimeSymbol_USDCHF_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCHF_T5
        '
        Me.tbTimeSymbol_USDCHF_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCHF_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCHF_T5.Location = New System.Drawing.Point(369, 492)
        Me.tbTimeSymbol_USDCHF_T5.MaxLength = 5
        Me.tbTimeSymbol_USDCHF_T5.Name = "tbTimeSymbol_USDCHF_T5"
        Me.tbTimeSymbol_USDCHF_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCHF_T5.TabIndex = 503
        '
        'pTimeSymbol_USDCHF_T5
        '
        Me.pTimeSymbol_USDCHF_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCHF_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCHF_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCHF_T5.Location = New System.Drawing.Point(362, 485)
        Me.pTimeSymbol_USDCHF_T5.Name = "pTimeSymbol_USDCHF_T5"
        Me.pTimeSymbol_USDCHF_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCHF_T5.TabIndex = 504
        Me.pTimeSymbol_USDCHF_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCHF_T4
        '
        Me.tbTimeSymbol_USDCHF_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCHF_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCHF_T4.Location = New System.Drawing.Point(314, 492)
        Me.tbTimeSymbol_USDCHF_T4.MaxLength = 5
        Me.tbTimeSymbol_USDCHF_T4.Name = "tbTimeSymbol_USDCHF_T4"
        Me.tbTimeSymbol_USDCHF_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCHF_T4.TabIndex = 501
        '
        'pTimeSymbol_USDCHF_T4
        '
        Me.pTimeSymbol_USDCHF_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCHF_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCHF_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCHF_T4.Location = New System.Drawing.Point(307, 485)
        Me.pTimeSymbol_USDCHF_T4.Name = "pTimeSymbol_USDCHF_T4"
        Me.pTimeSymbol_USDCHF_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCHF_T4.TabIndex = 502
        Me.pTimeSymbol_USDCHF_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCHF_T3
        '
        Me.tbTimeSymbol_USDCHF_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCHF_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCHF_T3.Location = New System.Drawing.Point(249, 492)
        Me.tbTimeSymbol_USDCHF_T3.MaxLength = 5
        Me.tbTimeSymbol_USDCHF_T3.Name = "tbTimeSymbol_USDCHF_T3"
        Me.tbTimeSymbol_USDCHF_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCHF_T3.TabIndex = 498
        '
        'pTimeSymbol_USDCHF_T3
        '
        Me.pTimeSymbol_USDCHF_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCHF_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCHF_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCHF_T3.Location = New System.Drawing.Point(242, 485)
        Me.pTimeSymbol_USDCHF_T3.Name = "pTimeSymbol_USDCHF_T3"
        Me.pTimeSymbol_USDCHF_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCHF_T3.TabIndex = 499
        Me.pTimeSymbol_USDCHF_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCHF_T2
        '
        Me.tbTimeSymbol_USDCHF_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCHF_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCHF_T2.Location = New System.Drawing.Point(194, 492)
        Me.tbTimeSymbol_USDCHF_T2.MaxLength = 5
        Me.tbTimeSymbol_USDCHF_T2.Name = "tbTimeSymbol_USDCHF_T2"
        Me.tbTimeSymbol_USDCHF_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCHF_T2.TabIndex = 496
        '
        'pTimeSymbol_USDCHF_T2
        '
        Me.pTimeSymbol_USDCHF_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCHF_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCHF_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCHF_T2.Location = New System.Drawing.Point(187, 485)
        Me.pTimeSymbol_USDCHF_T2.Name = "pTimeSymbol_USDCHF_T2"
        Me.pTimeSymbol_USDCHF_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCHF_T2.TabIndex = 497
        Me.pTimeSymbol_USDCHF_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCHF_T1
        '
        Me.tbTimeSymbol_USDCHF_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCHF_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCHF_T1.Location = New System.Drawing.Point(129, 492)
        Me.tbTimeSymbol_USDCHF_T1.MaxLength = 5
        Me.tbTimeSymbol_USDCHF_T1.Name = "tbTimeSymbol_USDCHF_T1"
        Me.tbTimeSymbol_USDCHF_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCHF_T1.TabIndex = 493
        '
        'pTimeSymbol_USDCHF_T1
        '
        Me.pTimeSymbol_USDCHF_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCHF_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCHF_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCHF_T1.Location = New System.Drawing.Point(122, 485)
        Me.pTimeSymbol_USDCHF_T1.Name = "pTimeSymbol_USDCHF_T1"
        Me.pTimeSymbol_USDCHF_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCHF_T1.TabIndex = 494
        Me.pTimeSymbol_USDCHF_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_US30
        '
        Me.lTimeSymbol_US30.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_US30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_US30.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_US30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_US30.Location = New System.Drawing.Point(482, 485)
        Me.lTimeSymbol_US30.Name = "lTimeSymbol_US30"
        Me.lTimeSymbol_US30.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_US30.TabIndex = 492
        Me.lTimeSymbol_US30.Text = "US30"
        Me.lTimeSymbol_US30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_USDCHF
        '
        Me.lTimeSymbol_USDCHF.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_USDCHF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_USDCHF.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_USDCHF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_USDCHF.Location = New System.Drawing.Point(20, 485)
        Me.lTimeSymbol_USDCHF.Name = "lTimeSymbol_USDCHF"
        Me.lTimeSymbol_USDCHF.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_USDCHF.TabIndex = 491
        Me.lTimeSymbol_USDCHF.Text = "USD/CHF"
        Me.lTimeSymbol_USDCHF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_UKOIL_T6
        '
        Me.tbTimeSymbol_UKOIL_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UKOIL_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UKOIL_T6.Location = New System.Drawing.Point(897, 461)
        Me.tbTimeSymbol_UKOIL_T6.MaxLength = 5
        Me.tbTimeSymbol_UKOIL_T6.Name = "tbTimeSymbol_UKOIL_T6"
        Me.tbTimeSymbol_UKOIL_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UKOIL_T6.TabIndex = 489
        '
        'pTimeSymbol_UKOIL_T6
        '
        Me.pTimeSymbol_UKOIL_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UKOIL_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UKOIL_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UKOIL_T6.Location = New System.Drawing.Point(890, 454)
        Me.pTimeSymbol_UKOIL_T6.Name = "pTimeSymbol_UKOIL_T6"
        Me.pTimeSymbol_UKOIL_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UKOIL_T6.TabIndex = 490
        Me.pTimeSymbol_UKOIL_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UKOIL_T5
        '
        Me.tbTimeSymbol_UKOIL_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UKOIL_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UKOIL_T5.Location = New System.Drawing.Point(832, 461)
        Me.tbTimeSymbol_UKOIL_T5.MaxLength = 5
        Me.tbTimeSymbol_UKOIL_T5.Name = "tbTimeSymbol_UKOIL_T5"
        Me.tbTimeSymbol_UKOIL_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UKOIL_T5.TabIndex = 486
        '
        'pTimeSymbol_UKOIL_T5
        '
        Me.pTimeSymbol_UKOIL_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UKOIL_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UKOIL_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UKOIL_T5.Location = New System.Drawing.Point(825, 454)
        Me.pTimeSymbol_UKOIL_T5.Name = "pTimeSymbol_UKOIL_T5"
        Me.pTimeSymbol_UKOIL_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UKOIL_T5.TabIndex = 487
        Me.pTimeSymbol_UKOIL_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UKOIL_T4
        '
        Me.tbTimeSymbol_UKOIL_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UKOIL_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UKOIL_T4.Location = New System.Drawing.Point(777, 461)
        Me.tbTimeSymbol_UKOIL_T4.MaxLength = 5
        Me.tbTimeSymbol_UKOIL_T4.Name = "tbTimeSymbol_UKOIL_T4"
        Me.tbTimeSymbol_UKOIL_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UKOIL_T4.TabIndex = 484
        '
        'pTimeSymbol_UKOIL_T4
        '
        Me.pTimeSymbol_UKOIL_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UKOIL_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UKOIL_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UKOIL_T4.Location = New System.Drawing.Point(770, 454)
        Me.pTimeSymbol_UKOIL_T4.Name = "pTimeSymbol_UKOIL_T4"
        Me.pTimeSymbol_UKOIL_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UKOIL_T4.TabIndex = 485
        Me.pTimeSymbol_UKOIL_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UKOIL_T3
        '
        Me.tbTimeSymbol_UKOIL_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UKOIL_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UKOIL_T3.Location = New System.Drawing.Point(712, 461)
        Me.tbTimeSymbol_UKOIL_T3.MaxLength = 5
        Me.tbTimeSymbol_UKOIL_T3.Name = "tbTimeSymbol_UKOIL_T3"
        Me.tbTimeSymbol_UKOIL_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UKOIL_T3.TabIndex = 481
        '
        'pTimeSymbol_UKOIL_T3
        '
        Me.pTimeSymbol_UKOIL_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UKOIL_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UKOIL_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UKOIL_T3.Location = New System.Drawing.Point(705, 454)
        Me.pTimeSymbol_UKOIL_T3.Name = "pTimeSymbol_UKOIL_T3"
        Me.pTimeSymbol_UKOIL_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UKOIL_T3.TabIndex = 482
        Me.pTimeSymbol_UKOIL_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UKOIL_T2
        '
        Me.tbTimeSymbol_UKOIL_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UKOIL_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UKOIL_T2.Location = New System.Drawing.Point(657, 461)
        Me.tbTimeSymbol_UKOIL_T2.MaxLength = 5
        Me.tbTimeSymbol_UKOIL_T2.Name = "tbTimeSymbol_UKOIL_T2"
        Me.tbTimeSymbol_UKOIL_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UKOIL_T2.TabIndex = 479
        '
        'pTimeSymbol_UKOIL_T2
        '
        Me.pTimeSymbol_UKOIL_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UKOIL_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UKOIL_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UKOIL_T2.Location = New System.Drawing.Point(650, 454)
        Me.pTimeSymbol_UKOIL_T2.Name = "pTimeSymbol_UKOIL_T2"
        Me.pTimeSymbol_UKOIL_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UKOIL_T2.TabIndex = 480
        Me.pTimeSymbol_UKOIL_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UKOIL_T1
        '
        Me.tbTimeSymbol_UKOIL_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UKOIL_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UKOIL_T1.Location = New System.Drawing.Point(592, 461)
        Me.tbTimeSymbol_UKOIL_T1.MaxLength = 5
        Me.tbTimeSymbol_UKOIL_T1.Name = "tbTimeSymbol_UKOIL_T1"
        Me.tbTimeSymbol_UKOIL_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UKOIL_T1.TabIndex = 476
        '
        'pTimeSymbol_UKOIL_T1
        '
        Me.pTimeSymbol_UKOIL_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UKOIL_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UKOIL_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UKOIL_T1.Location = New System.Drawing.Point(585, 454)
        Me.pTimeSymbol_UKOIL_T1.Name = "pTimeSymbol_UKOIL_T1"
        Me.pTimeSymbol_UKOIL_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UKOIL_T1.TabIndex = 477
        Me.pTimeSymbol_UKOIL_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCAD_T6
        '
        Me.tbTimeSymbol_USDCAD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCAD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCAD_T6.Location = New System.Drawing.Point(434, 461)
        Me.tbTimeSymbol_USDCAD_T6.MaxLength = 5
        Me.tbTimeSymbol_USDCAD_T6.Name = "tbTimeSymbol_USDCAD_T6"
        Me.tbTimeSymbol_USDCAD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCAD_T6.TabIndex = 474
        '
        'pTimeSymbol_USDCAD_T6
        '
        Me.pTimeSymbol_USDCAD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCAD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCAD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCAD_T6.Location = New System.Drawing.Point(427, 454)
        Me.pTimeSymbol_USDCAD_T6.Name = "pTimeSymbol_USDCAD_T6"
        Me.pTimeSymbol_USDCAD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCAD_T6.TabIndex = 475
        Me.pTimeSymbol_USDCAD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCAD_T5
        '
        Me.tbTimeSymbol_USDCAD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCAD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCAD_T5.Location = New System.Drawing.Point(369, 461)
        Me.tbTimeSymbol_USDCAD_T5.MaxLength = 5
        Me.tbTimeSymbol_USDCAD_T5.Name = "tbTimeSymbol_USDCAD_T5"
        Me.tbTimeSymbol_USDCAD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCAD_T5.TabIndex = 471
        '
        'pTimeSymbol_USDCAD_T5
        '
        Me.pTimeSymbol_USDCAD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCAD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCAD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCAD_T5.Location = New System.Drawing.Point(362, 454)
        Me.pTimeSymbol_USDCAD_T5.Name = "pTimeSymbol_USDCAD_T5"
        Me.pTimeSymbol_USDCAD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCAD_T5.TabIndex = 472
        Me.pTimeSymbol_USDCAD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCAD_T4
        '
        Me.tbTimeSymbol_USDCAD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCAD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCAD_T4.Location = New System.Drawing.Point(314, 461)
        Me.tbTimeSymbol_USDCAD_T4.MaxLength = 5
        Me.tbTimeSymbol_USDCAD_T4.Name = "tbTimeSymbol_USDCAD_T4"
        Me.tbTimeSymbol_USDCAD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCAD_T4.TabIndex = 469
        '
        'pTimeSymbol_USDCAD_T4
        '
        Me.pTimeSymbol_USDCAD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCAD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCAD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCAD_T4.Location = New System.Drawing.Point(307, 454)
        Me.pTimeSymbol_USDCAD_T4.Name = "pTimeSymbol_USDCAD_T4"
        Me.pTimeSymbol_USDCAD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCAD_T4.TabIndex = 470
        Me.pTimeSymbol_USDCAD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCAD_T3
        '
        Me.tbTimeSymbol_USDCAD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCAD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCAD_T3.Location = New System.Drawing.Point(249, 461)
        Me.tbTimeSymbol_USDCAD_T3.MaxLength = 5
        Me.tbTimeSymbol_USDCAD_T3.Name = "tbTimeSymbol_USDCAD_T3"
        Me.tbTimeSymbol_USDCAD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCAD_T3.TabIndex = 466
        '
        'pTimeSymbol_USDCAD_T3
        '
        Me.pTimeSymbol_USDCAD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCAD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCAD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCAD_T3.Location = New System.Drawing.Point(242, 454)
        Me.pTimeSymbol_USDCAD_T3.Name = "pTimeSymbol_USDCAD_T3"
        Me.pTimeSymbol_USDCAD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCAD_T3.TabIndex = 467
        Me.pTimeSymbol_USDCAD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCAD_T2
        '
        Me.tbTimeSymbol_USDCAD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCAD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCAD_T2.Location = New System.Drawing.Point(194, 461)
        Me.tbTimeSymbol_USDCAD_T2.MaxLength = 5
        Me.tbTimeSymbol_USDCAD_T2.Name = "tbTimeSymbol_USDCAD_T2"
        Me.tbTimeSymbol_USDCAD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCAD_T2.TabIndex = 464
        '
        'pTimeSymbol_USDCAD_T2
        '
        Me.pTimeSymbol_USDCAD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCAD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCAD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCAD_T2.Location = New System.Drawing.Point(187, 454)
        Me.pTimeSymbol_USDCAD_T2.Name = "pTimeSymbol_USDCAD_T2"
        Me.pTimeSymbol_USDCAD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCAD_T2.TabIndex = 465
        Me.pTimeSymbol_USDCAD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDCAD_T1
        '
        Me.tbTimeSymbol_USDCAD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDCAD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDCAD_T1.Location = New System.Drawing.Point(129, 461)
        Me.tbTimeSymbol_USDCAD_T1.MaxLength = 5
        Me.tbTimeSymbol_USDCAD_T1.Name = "tbTimeSymbol_USDCAD_T1"
        Me.tbTimeSymbol_USDCAD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDCAD_T1.TabIndex = 461
        '
        'pTimeSymbol_USDCAD_T1
        '
        Me.pTimeSymbol_USDCAD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDCAD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDCAD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDCAD_T1.Location = New System.Drawing.Point(122, 454)
        Me.pTimeSymbol_USDCAD_T1.Name = "pTimeSymbol_USDCAD_T1"
        Me.pTimeSymbol_USDCAD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDCAD_T1.TabIndex = 462
        Me.pTimeSymbol_USDCAD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_UKOIL
        '
        Me.lTimeSymbol_UKOIL.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_UKOIL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_UKOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_UKOIL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_UKOIL.Location = New System.Drawing.Point(482, 454)
        Me.lTimeSymbol_UKOIL.Name = "lTimeSymbol_UKOIL"
        Me.lTimeSymbol_UKOIL.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_UKOIL.TabIndex = 460
        Me.lTimeSymbol_UKOIL.Text = "UKOIL"
        Me.lTimeSymbol_UKOIL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_USDCAD
        '
        Me.lTimeSymbol_USDCAD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_USDCAD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_USDCAD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_USDCAD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_USDCAD.Location = New System.Drawing.Point(20, 454)
        Me.lTimeSymbol_USDCAD.Name = "lTimeSymbol_USDCAD"
        Me.lTimeSymbol_USDCAD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_USDCAD.TabIndex = 459
        Me.lTimeSymbol_USDCAD.Text = "USD/CAD"
        Me.lTimeSymbol_USDCAD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_UK100_T6
        '
        Me.tbTimeSymbol_UK100_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UK100_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UK100_T6.Location = New System.Drawing.Point(897, 430)
        Me.tbTimeSymbol_UK100_T6.MaxLength = 5
        Me.tbTimeSymbol_UK100_T6.Name = "tbTimeSymbol_UK100_T6"
        Me.tbTimeSymbol_UK100_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UK100_T6.TabIndex = 457
        '
        'pTimeSymbol_UK100_T6
        '
        Me.pTimeSymbol_UK100_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UK100_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UK100_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UK100_T6.Location = New System.Drawing.Point(890, 423)
        Me.pTimeSymbol_UK100_T6.Name = "pTimeSymbol_UK100_T6"
        Me.pTimeSymbol_UK100_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UK100_T6.TabIndex = 458
        Me.pTimeSymbol_UK100_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UK100_T5
        '
        Me.tbTimeSymbol_UK100_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UK100_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UK100_T5.Location = New System.Drawing.Point(832, 430)
        Me.tbTimeSymbol_UK100_T5.MaxLength = 5
        Me.tbTimeSymbol_UK100_T5.Name = "tbTimeSymbol_UK100_T5"
        Me.tbTimeSymbol_UK100_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UK100_T5.TabIndex = 454
        '
        'pTimeSymbol_UK100_T5
        '
        Me.pTimeSymbol_UK100_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UK100_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UK100_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UK100_T5.Location = New System.Drawing.Point(825, 423)
        Me.pTimeSymbol_UK100_T5.Name = "pTimeSymbol_UK100_T5"
        Me.pTimeSymbol_UK100_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UK100_T5.TabIndex = 455
        Me.pTimeSymbol_UK100_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UK100_T4
        '
        Me.tbTimeSymbol_UK100_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UK100_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UK100_T4.Location = New System.Drawing.Point(777, 430)
        Me.tbTimeSymbol_UK100_T4.MaxLength = 5
        Me.tbTimeSymbol_UK100_T4.Name = "tbTimeSymbol_UK100_T4"
        Me.tbTimeSymbol_UK100_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UK100_T4.TabIndex = 452
        '
        'pTimeSymbol_UK100_T4
        '
        Me.pTimeSymbol_UK100_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UK100_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UK100_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UK100_T4.Location = New System.Drawing.Point(770, 423)
        Me.pTimeSymbol_UK100_T4.Name = "pTimeSymbol_UK100_T4"
        Me.pTimeSymbol_UK100_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UK100_T4.TabIndex = 453
        Me.pTimeSymbol_UK100_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UK100_T3
        '
        Me.tbTimeSymbol_UK100_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UK100_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UK100_T3.Location = New System.Drawing.Point(712, 430)
        Me.tbTimeSymbol_UK100_T3.MaxLength = 5
        Me.tbTimeSymbol_UK100_T3.Name = "tbTimeSymbol_UK100_T3"
        Me.tbTimeSymbol_UK100_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UK100_T3.TabIndex = 449
        '
        'pTimeSymbol_UK100_T3
        '
        Me.pTimeSymbol_UK100_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UK100_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UK100_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UK100_T3.Location = New System.Drawing.Point(705, 423)
        Me.pTimeSymbol_UK100_T3.Name = "pTimeSymbol_UK100_T3"
        Me.pTimeSymbol_UK100_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UK100_T3.TabIndex = 450
        Me.pTimeSymbol_UK100_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UK100_T2
        '
        Me.tbTimeSymbol_UK100_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UK100_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UK100_T2.Location = New System.Drawing.Point(657, 430)
        Me.tbTimeSymbol_UK100_T2.MaxLength = 5
        Me.tbTimeSymbol_UK100_T2.Name = "tbTimeSymbol_UK100_T2"
        Me.tbTimeSymbol_UK100_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UK100_T2.TabIndex = 447
        '
        'pTimeSymbol_UK100_T2
        '
        Me.pTimeSymbol_UK100_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UK100_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UK100_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UK100_T2.Location = New System.Drawing.Point(650, 423)
        Me.pTimeSymbol_UK100_T2.Name = "pTimeSymbol_UK100_T2"
        Me.pTimeSymbol_UK100_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UK100_T2.TabIndex = 448
        Me.pTimeSymbol_UK100_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_UK100_T1
        '
        Me.tbTimeSymbol_UK100_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_UK100_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_UK100_T1.Location = New System.Drawing.Point(592, 430)
        Me.tbTimeSymbol_UK100_T1.MaxLength = 5
        Me.tbTimeSymbol_UK100_T1.Name = "tbTimeSymbol_UK100_T1"
        Me.tbTimeSymbol_UK100_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_UK100_T1.TabIndex = 444
        '
        'pTimeSymbol_UK100_T1
        '
        Me.pTimeSymbol_UK100_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_UK100_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_UK100_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_UK100_T1.Location = New System.Drawing.Point(585, 423)
        Me.pTimeSymbol_UK100_T1.Name = "pTimeSymbol_UK100_T1"
        Me.pTimeSymbol_UK100_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_UK100_T1.TabIndex = 445
        Me.pTimeSymbol_UK100_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDUSD_T6
        '
        Me.tbTimeSymbol_NZDUSD_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDUSD_T6.Location = New System.Drawing.Point(434, 430)
        Me.tbTimeSymbol_NZDUSD_T6.MaxLength = 5
        Me.tbTimeSymbol_NZDUSD_T6.Name = "tbTimeSymbol_NZDUSD_T6"
        Me.tbTimeSymbol_NZDUSD_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDUSD_T6.TabIndex = 442
        '
        'pTimeSymbol_NZDUSD_T6
        '
        Me.pTimeSymbol_NZDUSD_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDUSD_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDUSD_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDUSD_T6.Location = New System.Drawing.Point(427, 423)
        Me.pTimeSymbol_NZDUSD_T6.Name = "pTimeSymbol_NZDUSD_T6"
        Me.pTimeSymbol_NZDUSD_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDUSD_T6.TabIndex = 443
        Me.pTimeSymbol_NZDUSD_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDUSD_T5
        '
        Me.tbTimeSymbol_NZDUSD_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDUSD_T5.Location = New System.Drawing.Point(369, 430)
        Me.tbTimeSymbol_NZDUSD_T5.MaxLength = 5
        Me.tbTimeSymbol_NZDUSD_T5.Name = "tbTimeSymbol_NZDUSD_T5"
        Me.tbTimeSymbol_NZDUSD_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDUSD_T5.TabIndex = 439
        '
        'pTimeSymbol_NZDUSD_T5
        '
        Me.pTimeSymbol_NZDUSD_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDUSD_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDUSD_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDUSD_T5.Location = New System.Drawing.Point(362, 423)
        Me.pTimeSymbol_NZDUSD_T5.Name = "pTimeSymbol_NZDUSD_T5"
        Me.pTimeSymbol_NZDUSD_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDUSD_T5.TabIndex = 440
        Me.pTimeSymbol_NZDUSD_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDUSD_T4
        '
        Me.tbTimeSymbol_NZDUSD_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDUSD_T4.Location = New System.Drawing.Point(314, 430)
        Me.tbTimeSymbol_NZDUSD_T4.MaxLength = 5
        Me.tbTimeSymbol_NZDUSD_T4.Name = "tbTimeSymbol_NZDUSD_T4"
        Me.tbTimeSymbol_NZDUSD_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDUSD_T4.TabIndex = 437
        '
        'pTimeSymbol_NZDUSD_T4
        '
        Me.pTimeSymbol_NZDUSD_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDUSD_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDUSD_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDUSD_T4.Location = New System.Drawing.Point(307, 423)
        Me.pTimeSymbol_NZDUSD_T4.Name = "pTimeSymbol_NZDUSD_T4"
        Me.pTimeSymbol_NZDUSD_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDUSD_T4.TabIndex = 438
        Me.pTimeSymbol_NZDUSD_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDUSD_T3
        '
        Me.tbTimeSymbol_NZDUSD_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDUSD_T3.Location = New System.Drawing.Point(249, 430)
        Me.tbTimeSymbol_NZDUSD_T3.MaxLength = 5
        Me.tbTimeSymbol_NZDUSD_T3.Name = "tbTimeSymbol_NZDUSD_T3"
        Me.tbTimeSymbol_NZDUSD_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDUSD_T3.TabIndex = 434
        '
        'pTimeSymbol_NZDUSD_T3
        '
        Me.pTimeSymbol_NZDUSD_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDUSD_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDUSD_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDUSD_T3.Location = New System.Drawing.Point(242, 423)
        Me.pTimeSymbol_NZDUSD_T3.Name = "pTimeSymbol_NZDUSD_T3"
        Me.pTimeSymbol_NZDUSD_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDUSD_T3.TabIndex = 435
        Me.pTimeSymbol_NZDUSD_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDUSD_T2
        '
        Me.tbTimeSymbol_NZDUSD_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDUSD_T2.Location = New System.Drawing.Point(194, 430)
        Me.tbTimeSymbol_NZDUSD_T2.MaxLength = 5
        Me.tbTimeSymbol_NZDUSD_T2.Name = "tbTimeSymbol_NZDUSD_T2"
        Me.tbTimeSymbol_NZDUSD_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDUSD_T2.TabIndex = 432
        '
        'pTimeSymbol_NZDUSD_T2
        '
        Me.pTimeSymbol_NZDUSD_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDUSD_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDUSD_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDUSD_T2.Location = New System.Drawing.Point(187, 423)
        Me.pTimeSymbol_NZDUSD_T2.Name = "pTimeSymbol_NZDUSD_T2"
        Me.pTimeSymbol_NZDUSD_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDUSD_T2.TabIndex = 433
        Me.pTimeSymbol_NZDUSD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_NZDUSD_T1
        '
        Me.tbTimeSymbol_NZDUSD_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_NZDUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_NZDUSD_T1.Location = New System.Drawing.Point(129, 430)
        Me.tbTimeSymbol_NZDUSD_T1.MaxLength = 5
        Me.tbTimeSymbol_NZDUSD_T1.Name = "tbTimeSymbol_NZDUSD_T1"
        Me.tbTimeSymbol_NZDUSD_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_NZDUSD_T1.TabIndex = 429
        '
        'pTimeSymbol_NZDUSD_T1
        '
        Me.pTimeSymbol_NZDUSD_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_NZDUSD_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_NZDUSD_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_NZDUSD_T1.Location = New System.Drawing.Point(122, 423)
        Me.pTimeSymbol_NZDUSD_T1.Name = "pTimeSymbol_NZDUSD_T1"
        Me.pTimeSymbol_NZDUSD_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_NZDUSD_T1.TabIndex = 430
        Me.pTimeSymbol_NZDUSD_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_UK100
        '
        Me.lTimeSymbol_UK100.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_UK100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_UK100.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_UK100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_UK100.Location = New System.Drawing.Point(482, 423)
        Me.lTimeSymbol_UK100.Name = "lTimeSymbol_UK100"
        Me.lTimeSymbol_UK100.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_UK100.TabIndex = 428
        Me.lTimeSymbol_UK100.Text = "UK100"
        Me.lTimeSymbol_UK100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_NZDUSD
        '
        Me.lTimeSymbol_NZDUSD.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_NZDUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_NZDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_NZDUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_NZDUSD.Location = New System.Drawing.Point(20, 423)
        Me.lTimeSymbol_NZDUSD.Name = "lTimeSymbol_NZDUSD"
        Me.lTimeSymbol_NZDUSD.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_NZDUSD.TabIndex = 427
        Me.lTimeSymbol_NZDUSD.Text = "NZD/USD"
        Me.lTimeSymbol_NZDUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTimeSymbol_SPX500_T6
        '
        Me.tbTimeSymbol_SPX500_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_SPX500_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_SPX500_T6.Location = New System.Drawing.Point(897, 399)
        Me.tbTimeSymbol_SPX500_T6.MaxLength = 5
        Me.tbTimeSymbol_SPX500_T6.Name = "tbTimeSymbol_SPX500_T6"
        Me.tbTimeSymbol_SPX500_T6.Size = New System.Drawing.Size(35, 14)
    End Sub

End Class
