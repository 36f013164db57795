Partial Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'lTimeSymbol_UKOIL_H2
        '
        Me.lTimeSymbol_UKOIL_H2.Text = "～"
        '
        'lTimeSymbol_UK100_H2
        '
        Me.lTimeSymbol_UK100_H2.AutoSize = True
        Me.lTimeSymbol_UK100_H2.Location = New System.Drawing.Point(753, 430)
        Me.lTimeSymbol_UK100_H2.Name = "lTimeSymbol_UK100_H2"
        Me.lTimeSymbol_UK100_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_UK100_H2.TabIndex = 631
        Me.lTimeSymbol_UK100_H2.Text = "～"
        '
        'lTimeSymbol_SPX500_H2
        '
        Me.lTimeSymbol_SPX500_H2.AutoSize = True
        Me.lTimeSymbol_SPX500_H2.Location = New System.Drawing.Point(753, 399)
        Me.lTimeSymbol_SPX500_H2.Name = "lTimeSymbol_SPX500_H2"
        Me.lTimeSymbol_SPX500_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_SPX500_H2.TabIndex = 630
        Me.lTimeSymbol_SPX500_H2.Text = "～"
        '
        'lTimeSymbol_NAS100_H2
        '
        Me.lTimeSymbol_NAS100_H2.AutoSize = True
        Me.lTimeSymbol_NAS100_H2.Location = New System.Drawing.Point(753, 368)
        Me.lTimeSymbol_NAS100_H2.Name = "lTimeSymbol_NAS100_H2"
        Me.lTimeSymbol_NAS100_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NAS100_H2.TabIndex = 629
        Me.lTimeSymbol_NAS100_H2.Text = "～"
        '
        'lTimeSymbol_JPN225_H2
        '
        Me.lTimeSymbol_JPN225_H2.AutoSize = True
        Me.lTimeSymbol_JPN225_H2.Location = New System.Drawing.Point(753, 337)
        Me.lTimeSymbol_JPN225_H2.Name = "lTimeSymbol_JPN225_H2"
        Me.lTimeSymbol_JPN225_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_JPN225_H2.TabIndex = 628
        Me.lTimeSymbol_JPN225_H2.Text = "～"
        '
        'lTimeSymbol_HKG33_H2
        '
        Me.lTimeSymbol_HKG33_H2.AutoSize = True
        Me.lTimeSymbol_HKG33_H2.Location = New System.Drawing.Point(753, 306)
        Me.lTimeSymbol_HKG33_H2.Name = "lTimeSymbol_HKG33_H2"
        Me.lTimeSymbol_HKG33_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_HKG33_H2.TabIndex = 627
        Me.lTimeSymbol_HKG33_H2.Text = "～"
        '
        'lTimeSymbol_GOLD_H2
        '
        Me.lTimeSymbol_GOLD_H2.AutoSize = True
        Me.lTimeSymbol_GOLD_H2.Location = New System.Drawing.Point(753, 275)
        Me.lTimeSymbol_GOLD_H2.Name = "lTimeSymbol_GOLD_H2"
        Me.lTimeSymbol_GOLD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GOLD_H2.TabIndex = 626
        Me.lTimeSymbol_GOLD_H2.Text = "～"
        '
        'lTimeSymbol_GER30_H2
        '
        Me.lTimeSymbol_GER30_H2.AutoSize = True
        Me.lTimeSymbol_GER30_H2.Location = New System.Drawing.Point(753, 244)
        Me.lTimeSymbol_GER30_H2.Name = "lTimeSymbol_GER30_H2"
        Me.lTimeSymbol_GER30_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GER30_H2.TabIndex = 625
        Me.lTimeSymbol_GER30_H2.Text = "～"
        '
        'lTimeSymbol_FRA40_H2
        '
        Me.lTimeSymbol_FRA40_H2.AutoSize = True
        Me.lTimeSymbol_FRA40_H2.Location = New System.Drawing.Point(753, 213)
        Me.lTimeSymbol_FRA40_H2.Name = "lTimeSymbol_FRA40_H2"
        Me.lTimeSymbol_FRA40_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_FRA40_H2.TabIndex = 624
        Me.lTimeSymbol_FRA40_H2.Text = "～"
        '
        'lTimeSymbol_ETHUSD_H2
        '
        Me.lTimeSymbol_ETHUSD_H2.AutoSize = True
        Me.lTimeSymbol_ETHUSD_H2.Location = New System.Drawing.Point(753, 182)
        Me.lTimeSymbol_ETHUSD_H2.Name = "lTimeSymbol_ETHUSD_H2"
        Me.lTimeSymbol_ETHUSD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_ETHUSD_H2.TabIndex = 623
        Me.lTimeSymbol_ETHUSD_H2.Text = "～"
        '
        'lTimeSymbol_ETHJPY_H2
        '
        Me.lTimeSymbol_ETHJPY_H2.AutoSize = True
        Me.lTimeSymbol_ETHJPY_H2.Location = New System.Drawing.Point(753, 151)
        Me.lTimeSymbol_ETHJPY_H2.Name = "lTimeSymbol_ETHJPY_H2"
        Me.lTimeSymbol_ETHJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_ETHJPY_H2.TabIndex = 622
        Me.lTimeSymbol_ETHJPY_H2.Text = "～"
        '
        'lTimeSymbol_BTCUSD_H2
        '
        Me.lTimeSymbol_BTCUSD_H2.AutoSize = True
        Me.lTimeSymbol_BTCUSD_H2.Location = New System.Drawing.Point(753, 120)
        Me.lTimeSymbol_BTCUSD_H2.Name = "lTimeSymbol_BTCUSD_H2"
        Me.lTimeSymbol_BTCUSD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_BTCUSD_H2.TabIndex = 621
        Me.lTimeSymbol_BTCUSD_H2.Text = "～"
        '
        'lTimeSymbol_BTCJPY_H2
        '
        Me.lTimeSymbol_BTCJPY_H2.AutoSize = True
        Me.lTimeSymbol_BTCJPY_H2.Location = New System.Drawing.Point(753, 89)
        Me.lTimeSymbol_BTCJPY_H2.Name = "lTimeSymbol_BTCJPY_H2"
        Me.lTimeSymbol_BTCJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_BTCJPY_H2.TabIndex = 620
        Me.lTimeSymbol_BTCJPY_H2.Text = "～"
        '
        'lTimeSymbol_AUS200_H2
        '
        Me.lTimeSymbol_AUS200_H2.AutoSize = True
        Me.lTimeSymbol_AUS200_H2.Location = New System.Drawing.Point(753, 58)
        Me.lTimeSymbol_AUS200_H2.Name = "lTimeSymbol_AUS200_H2"
        Me.lTimeSymbol_AUS200_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUS200_H2.TabIndex = 619
        Me.lTimeSymbol_AUS200_H2.Text = "～"
        '
        'lTimeSymbol_USOIL_H1
        '
        Me.lTimeSymbol_USOIL_H1.AutoSize = True
        Me.lTimeSymbol_USOIL_H1.Location = New System.Drawing.Point(633, 523)
        Me.lTimeSymbol_USOIL_H1.Name = "lTimeSymbol_USOIL_H1"
        Me.lTimeSymbol_USOIL_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USOIL_H1.TabIndex = 618
        Me.lTimeSymbol_USOIL_H1.Text = "～"
        '
        'lTimeSymbol_US30_H1
        '
        Me.lTimeSymbol_US30_H1.AutoSize = True
        Me.lTimeSymbol_US30_H1.Location = New System.Drawing.Point(633, 492)
        Me.lTimeSymbol_US30_H1.Name = "lTimeSymbol_US30_H1"
        Me.lTimeSymbol_US30_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_US30_H1.TabIndex = 617
        Me.lTimeSymbol_US30_H1.Text = "～"
        '
        'lTimeSymbol_UKOIL_H1
        '
        Me.lTimeSymbol_UKOIL_H1.AutoSize = True
        Me.lTimeSymbol_UKOIL_H1.Location = New System.Drawing.Point(633, 461)
        Me.lTimeSymbol_UKOIL_H1.Name = "lTimeSymbol_UKOIL_H1"
        Me.lTimeSymbol_UKOIL_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_UKOIL_H1.TabIndex = 616
        Me.lTimeSymbol_UKOIL_H1.Text = "～"
        '
        'lTimeSymbol_UK100_H1
        '
        Me.lTimeSymbol_UK100_H1.AutoSize = True
        Me.lTimeSymbol_UK100_H1.Location = New System.Drawing.Point(633, 430)
        Me.lTimeSymbol_UK100_H1.Name = "lTimeSymbol_UK100_H1"
        Me.lTimeSymbol_UK100_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_UK100_H1.TabIndex = 615
        Me.lTimeSymbol_UK100_H1.Text = "～"
        '
        'lTimeSymbol_SPX500_H1
        '
        Me.lTimeSymbol_SPX500_H1.AutoSize = True
        Me.lTimeSymbol_SPX500_H1.Location = New System.Drawing.Point(633, 399)
        Me.lTimeSymbol_SPX500_H1.Name = "lTimeSymbol_SPX500_H1"
        Me.lTimeSymbol_SPX500_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_SPX500_H1.TabIndex = 614
        Me.lTimeSymbol_SPX500_H1.Text = "～"
        '
        'lTimeSymbol_NAS100_H1
        '
        Me.lTimeSymbol_NAS100_H1.AutoSize = True
        Me.lTimeSymbol_NAS100_H1.Location = New System.Drawing.Point(633, 368)
        Me.lTimeSymbol_NAS100_H1.Name = "lTimeSymbol_NAS100_H1"
        Me.lTimeSymbol_NAS100_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NAS100_H1.TabIndex = 613
        Me.lTimeSymbol_NAS100_H1.Text = "～"
        '
        'lTimeSymbol_JPN225_H1
        '
        Me.lTimeSymbol_JPN225_H1.AutoSize = True
        Me.lTimeSymbol_JPN225_H1.Location = New System.Drawing.Point(633, 337)
        Me.lTimeSymbol_JPN225_H1.Name = "lTimeSymbol_JPN225_H1"
        Me.lTimeSymbol_JPN225_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_JPN225_H1.TabIndex = 612
        Me.lTimeSymbol_JPN225_H1.Text = "～"
        '
        'lTimeSymbol_HKG33_H1
        '
        Me.lTimeSymbol_HKG33_H1.AutoSize = True
        Me.lTimeSymbol_HKG33_H1.Location = New System.Drawing.Point(633, 306)
        Me.lTimeSymbol_HKG33_H1.Name = "lTimeSymbol_HKG33_H1"
        Me.lTimeSymbol_HKG33_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_HKG33_H1.TabIndex = 611
        Me.lTimeSymbol_HKG33_H1.Text = "～"
        '
        'lTimeSymbol_GOLD_H1
        '
        Me.lTimeSymbol_GOLD_H1.AutoSize = True
        Me.lTimeSymbol_GOLD_H1.Location = New System.Drawing.Point(633, 275)
        Me.lTimeSymbol_GOLD_H1.Name = "lTimeSymbol_GOLD_H1"
        Me.lTimeSymbol_GOLD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GOLD_H1.TabIndex = 610
        Me.lTimeSymbol_GOLD_H1.Text = "～"
        '
        'lTimeSymbol_GER30_H1
        '
        Me.lTimeSymbol_GER30_H1.AutoSize = True
        Me.lTimeSymbol_GER30_H1.Location = New System.Drawing.Point(633, 244)
        Me.lTimeSymbol_GER30_H1.Name = "lTimeSymbol_GER30_H1"
        Me.lTimeSymbol_GER30_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GER30_H1.TabIndex = 609
        Me.lTimeSymbol_GER30_H1.Text = "～"
        '
        'lTimeSymbol_FRA40_H1
        '
        Me.lTimeSymbol_FRA40_H1.AutoSize = True
        Me.lTimeSymbol_FRA40_H1.Location = New System.Drawing.Point(633, 213)
        Me.lTimeSymbol_FRA40_H1.Name = "lTimeSymbol_FRA40_H1"
        Me.lTimeSymbol_FRA40_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_FRA40_H1.TabIndex = 608
        Me.lTimeSymbol_FRA40_H1.Text = "～"
        '
        'lTimeSymbol_ETHUSD_H1
        '
        Me.lTimeSymbol_ETHUSD_H1.AutoSize = True
        Me.lTimeSymbol_ETHUSD_H1.Location = New System.Drawing.Point(633, 182)
        Me.lTimeSymbol_ETHUSD_H1.Name = "lTimeSymbol_ETHUSD_H1"
        Me.lTimeSymbol_ETHUSD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_ETHUSD_H1.TabIndex = 607
        Me.lTimeSymbol_ETHUSD_H1.Text = "～"
        '
        'lTimeSymbol_ETHJPY_H1
        '
        Me.lTimeSymbol_ETHJPY_H1.AutoSize = True
        Me.lTimeSymbol_ETHJPY_H1.Location = New System.Drawing.Point(633, 151)
        Me.lTimeSymbol_ETHJPY_H1.Name = "lTimeSymbol_ETHJPY_H1"
        Me.lTimeSymbol_ETHJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_ETHJPY_H1.TabIndex = 606
        Me.lTimeSymbol_ETHJPY_H1.Text = "～"
        '
        'lTimeSymbol_BTCUSD_H1
        '
        Me.lTimeSymbol_BTCUSD_H1.AutoSize = True
        Me.lTimeSymbol_BTCUSD_H1.Location = New System.Drawing.Point(633, 120)
        Me.lTimeSymbol_BTCUSD_H1.Name = "lTimeSymbol_BTCUSD_H1"
        Me.lTimeSymbol_BTCUSD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_BTCUSD_H1.TabIndex = 605
        Me.lTimeSymbol_BTCUSD_H1.Text = "～"
        '
        'lTimeSymbol_BTCJPY_H1
        '
        Me.lTimeSymbol_BTCJPY_H1.AutoSize = True
        Me.lTimeSymbol_BTCJPY_H1.Location = New System.Drawing.Point(633, 89)
        Me.lTimeSymbol_BTCJPY_H1.Name = "lTimeSymbol_BTCJPY_H1"
        Me.lTimeSymbol_BTCJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_BTCJPY_H1.TabIndex = 604
        Me.lTimeSymbol_BTCJPY_H1.Text = "～"
        '
        'lTimeSymbol_AUS200_H1
        '
        Me.lTimeSymbol_AUS200_H1.AutoSize = True
        Me.lTimeSymbol_AUS200_H1.Location = New System.Drawing.Point(633, 58)
        Me.lTimeSymbol_AUS200_H1.Name = "lTimeSymbol_AUS200_H1"
        Me.lTimeSymbol_AUS200_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUS200_H1.TabIndex = 603
        Me.lTimeSymbol_AUS200_H1.Text = "～"
        '
        'lTimeSymbol_USDJPY_H3
        '
        Me.lTimeSymbol_USDJPY_H3.AutoSize = True
        Me.lTimeSymbol_USDJPY_H3.Location = New System.Drawing.Point(410, 523)
        Me.lTimeSymbol_USDJPY_H3.Name = "lTimeSymbol_USDJPY_H3"
        Me.lTimeSymbol_USDJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDJPY_H3.TabIndex = 602
        Me.lTimeSymbol_USDJPY_H3.Text = "～"
        '
        'lTimeSymbol_USDCHF_H3
        '
        Me.lTimeSymbol_USDCHF_H3.AutoSize = True
        Me.lTimeSymbol_USDCHF_H3.Location = New System.Drawing.Point(410, 492)
        Me.lTimeSymbol_USDCHF_H3.Name = "lTimeSymbol_USDCHF_H3"
        Me.lTimeSymbol_USDCHF_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDCHF_H3.TabIndex = 601
        Me.lTimeSymbol_USDCHF_H3.Text = "～"
        '
        'lTimeSymbol_USDCAD_H3
        '
        Me.lTimeSymbol_USDCAD_H3.AutoSize = True
        Me.lTimeSymbol_USDCAD_H3.Location = New System.Drawing.Point(410, 461)
        Me.lTimeSymbol_USDCAD_H3.Name = "lTimeSymbol_USDCAD_H3"
        Me.lTimeSymbol_USDCAD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDCAD_H3.TabIndex = 600
        Me.lTimeSymbol_USDCAD_H3.Text = "～"
        '
        'lTimeSymbol_NZDUSD_H3
        '
        Me.lTimeSymbol_NZDUSD_H3.AutoSize = True
        Me.lTimeSymbol_NZDUSD_H3.Location = New System.Drawing.Point(410, 430)
        Me.lTimeSymbol_NZDUSD_H3.Name = "lTimeSymbol_NZDUSD_H3"
        Me.lTimeSymbol_NZDUSD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NZDUSD_H3.TabIndex = 599
        Me.lTimeSymbol_NZDUSD_H3.Text = "～"
        '
        'lTimeSymbol_NZDJPY_H3
        '
        Me.lTimeSymbol_NZDJPY_H3.AutoSize = True
        Me.lTimeSymbol_NZDJPY_H3.Location = New System.Drawing.Point(410, 399)
        Me.lTimeSymbol_NZDJPY_H3.Name = "lTimeSymbol_NZDJPY_H3"
        Me.lTimeSymbol_NZDJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NZDJPY_H3.TabIndex = 598
        Me.lTimeSymbol_NZDJPY_H3.Text = "～"
        '
        'lTimeSymbol_GBPUSD_H3
        '
        Me.lTimeSymbol_GBPUSD_H3.AutoSize = True
        Me.lTimeSymbol_GBPUSD_H3.Location = New System.Drawing.Point(410, 368)
        Me.lTimeSymbol_GBPUSD_H3.Name = "lTimeSymbol_GBPUSD_H3"
        Me.lTimeSymbol_GBPUSD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPUSD_H3.TabIndex = 597
        Me.lTimeSymbol_GBPUSD_H3.Text = "～"
        '
        'lTimeSymbol_GBPJPY_H3
        '
        Me.lTimeSymbol_GBPJPY_H3.AutoSize = True
        Me.lTimeSymbol_GBPJPY_H3.Location = New System.Drawing.Point(410, 337)
        Me.lTimeSymbol_GBPJPY_H3.Name = "lTimeSymbol_GBPJPY_H3"
        Me.lTimeSymbol_GBPJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPJPY_H3.TabIndex = 596
        Me.lTimeSymbol_GBPJPY_H3.Text = "～"
        '
        'lTimeSymbol_GBPAUD_H3
        '
        Me.lTimeSymbol_GBPAUD_H3.AutoSize = True
        Me.lTimeSymbol_GBPAUD_H3.Location = New System.Drawing.Point(410, 306)
        Me.lTimeSymbol_GBPAUD_H3.Name = "lTimeSymbol_GBPAUD_H3"
        Me.lTimeSymbol_GBPAUD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPAUD_H3.TabIndex = 595
        Me.lTimeSymbol_GBPAUD_H3.Text = "～"
        '
        'lTimeSymbol_EURUSD_H3
        '
        Me.lTimeSymbol_EURUSD_H3.AutoSize = True
        Me.lTimeSymbol_EURUSD_H3.Location = New System.Drawing.Point(410, 275)
        Me.lTimeSymbol_EURUSD_H3.Name = "lTimeSymbol_EURUSD_H3"
        Me.lTimeSymbol_EURUSD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURUSD_H3.TabIndex = 594
        Me.lTimeSymbol_EURUSD_H3.Text = "～"
        '
        'lTimeSymbol_EURJPY_H3
        '
        Me.lTimeSymbol_EURJPY_H3.AutoSize = True
        Me.lTimeSymbol_EURJPY_H3.Location = New System.Drawing.Point(410, 244)
        Me.lTimeSymbol_EURJPY_H3.Name = "lTimeSymbol_EURJPY_H3"
        Me.lTimeSymbol_EURJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURJPY_H3.TabIndex = 593
        Me.lTimeSymbol_EURJPY_H3.Text = "～"
        '
        'lTimeSymbol_EURGBP_H3
        '
        Me.lTimeSymbol_EURGBP_H3.AutoSize = True
        Me.lTimeSymbol_EURGBP_H3.Location = New System.Drawing.Point(410, 213)
        Me.lTimeSymbol_EURGBP_H3.Name = "lTimeSymbol_EURGBP_H3"
        Me.lTimeSymbol_EURGBP_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURGBP_H3.TabIndex = 592
        Me.lTimeSymbol_EURGBP_H3.Text = "～"
        '
        'lTimeSymbol_EURAUD_H3
        '
        Me.lTimeSymbol_EURAUD_H3.AutoSize = True
        Me.lTimeSymbol_EURAUD_H3.Location = New System.Drawing.Point(410, 182)
        Me.lTimeSymbol_EURAUD_H3.Name = "lTimeSymbol_EURAUD_H3"
        Me.lTimeSymbol_EURAUD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURAUD_H3.TabIndex = 591
        Me.lTimeSymbol_EURAUD_H3.Text = "～"
        '
        'lTimeSymbol_CHFJPY_H3
        '
        Me.lTimeSymbol_CHFJPY_H3.AutoSize = True
        Me.lTimeSymbol_CHFJPY_H3.Location = New System.Drawing.Point(410, 151)
        Me.lTimeSymbol_CHFJPY_H3.Name = "lTimeSymbol_CHFJPY_H3"
        Me.lTimeSymbol_CHFJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_CHFJPY_H3.TabIndex = 590
        Me.lTimeSymbol_CHFJPY_H3.Text = "～"
        '
        'lTimeSymbol_CADJPY_H3
        '
        Me.lTimeSymbol_CADJPY_H3.AutoSize = True
        Me.lTimeSymbol_CADJPY_H3.Location = New System.Drawing.Point(410, 120)
        Me.lTimeSymbol_CADJPY_H3.Name = "lTimeSymbol_CADJPY_H3"
        Me.lTimeSymbol_CADJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_CADJPY_H3.TabIndex = 589
        Me.lTimeSymbol_CADJPY_H3.Text = "～"
        '
        'lTimeSymbol_AUDUSD_H3
        '
        Me.lTimeSymbol_AUDUSD_H3.AutoSize = True
        Me.lTimeSymbol_AUDUSD_H3.Location = New System.Drawing.Point(410, 89)
        Me.lTimeSymbol_AUDUSD_H3.Name = "lTimeSymbol_AUDUSD_H3"
        Me.lTimeSymbol_AUDUSD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUDUSD_H3.TabIndex = 588
        Me.lTimeSymbol_AUDUSD_H3.Text = "～"
        '
        'lTimeSymbol_AUDJPY_H3
        '
        Me.lTimeSymbol_AUDJPY_H3.AutoSize = True
        Me.lTimeSymbol_AUDJPY_H3.Location = New System.Drawing.Point(410, 58)
        Me.lTimeSymbol_AUDJPY_H3.Name = "lTimeSymbol_AUDJPY_H3"
        Me.lTimeSymbol_AUDJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUDJPY_H3.TabIndex = 587
        Me.lTimeSymbol_AUDJPY_H3.Text = "～"
        '
        'lTimeSymbol_USDJPY_H2
        '
        Me.lTimeSymbol_USDJPY_H2.AutoSize = True
        Me.lTimeSymbol_USDJPY_H2.Location = New System.Drawing.Point(290, 523)
        Me.lTimeSymbol_USDJPY_H2.Name = "lTimeSymbol_USDJPY_H2"
        Me.lTimeSymbol_USDJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDJPY_H2.TabIndex = 586
        Me.lTimeSymbol_USDJPY_H2.Text = "～"
        '
        'lTimeSymbol_USDCHF_H2
        '
        Me.lTimeSymbol_USDCHF_H2.AutoSize = True
        Me.lTimeSymbol_USDCHF_H2.Location = New System.Drawing.Point(290, 492)
        Me.lTimeSymbol_USDCHF_H2.Name = "lTimeSymbol_USDCHF_H2"
        Me.lTimeSymbol_USDCHF_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDCHF_H2.TabIndex = 585
        Me.lTimeSymbol_USDCHF_H2.Text = "～"
        '
        'lTimeSymbol_USDCAD_H2
        '
        Me.lTimeSymbol_USDCAD_H2.AutoSize = True
        Me.lTimeSymbol_USDCAD_H2.Location = New System.Drawing.Point(290, 461)
        Me.lTimeSymbol_USDCAD_H2.Name = "lTimeSymbol_USDCAD_H2"
        Me.lTimeSymbol_USDCAD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDCAD_H2.TabIndex = 584
        Me.lTimeSymbol_USDCAD_H2.Text = "～"
        '
        'lTimeSymbol_NZDUSD_H2
        '
        Me.lTimeSymbol_NZDUSD_H2.AutoSize = True
        Me.lTimeSymbol_NZDUSD_H2.Location = New System.Drawing.Point(290, 430)
        Me.lTimeSymbol_NZDUSD_H2.Name = "lTimeSymbol_NZDUSD_H2"
        Me.lTimeSymbol_NZDUSD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NZDUSD_H2.TabIndex = 583
        Me.lTimeSymbol_NZDUSD_H2.Text = "～"
        '
        'lTimeSymbol_NZDJPY_H2
        '
        Me.lTimeSymbol_NZDJPY_H2.AutoSize = True
        Me.lTimeSymbol_NZDJPY_H2.Location = New System.Drawing.Point(290, 399)
        Me.lTimeSymbol_NZDJPY_H2.Name = "lTimeSymbol_NZDJPY_H2"
        Me.lTimeSymbol_NZDJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NZDJPY_H2.TabIndex = 582
        Me.lTimeSymbol_NZDJPY_H2.Text = "～"
        '
        'lTimeSymbol_GBPUSD_H2
        '
        Me.lTimeSymbol_GBPUSD_H2.AutoSize = True
        Me.lTimeSymbol_GBPUSD_H2.Location = New System.Drawing.Point(290, 368)
        Me.lTimeSymbol_GBPUSD_H2.Name = "lTimeSymbol_GBPUSD_H2"
        Me.lTimeSymbol_GBPUSD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPUSD_H2.TabIndex = 581
        Me.lTimeSymbol_GBPUSD_H2.Text = "～"
        '
        'lTimeSymbol_GBPJPY_H2
        '
        Me.lTimeSymbol_GBPJPY_H2.AutoSize = True
        Me.lTimeSymbol_GBPJPY_H2.Location = New System.Drawing.Point(290, 337)
        Me.lTimeSymbol_GBPJPY_H2.Name = "lTimeSymbol_GBPJPY_H2"
        Me.lTimeSymbol_GBPJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPJPY_H2.TabIndex = 580
        Me.lTimeSymbol_GBPJPY_H2.Text = "～"
        '
        'lTimeSymbol_GBPAUD_H2
        '
        Me.lTimeSymbol_GBPAUD_H2.AutoSize = True
        Me.lTimeSymbol_GBPAUD_H2.Location = New System.Drawing.Point(290, 306)
        Me.lTimeSymbol_GBPAUD_H2.Name = "lTimeSymbol_GBPAUD_H2"
        Me.lTimeSymbol_GBPAUD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPAUD_H2.TabIndex = 579
        Me.lTimeSymbol_GBPAUD_H2.Text = "～"
        '
        'lTimeSymbol_EURUSD_H2
        '
        Me.lTimeSymbol_EURUSD_H2.AutoSize = True
        Me.lTimeSymbol_EURUSD_H2.Location = New System.Drawing.Point(290, 275)
        Me.lTimeSymbol_EURUSD_H2.Name = "lTimeSymbol_EURUSD_H2"
        Me.lTimeSymbol_EURUSD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURUSD_H2.TabIndex = 578
        Me.lTimeSymbol_EURUSD_H2.Text = "～"
        '
        'lTimeSymbol_EURJPY_H2
        '
        Me.lTimeSymbol_EURJPY_H2.AutoSize = True
        Me.lTimeSymbol_EURJPY_H2.Location = New System.Drawing.Point(290, 244)
        Me.lTimeSymbol_EURJPY_H2.Name = "lTimeSymbol_EURJPY_H2"
        Me.lTimeSymbol_EURJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURJPY_H2.TabIndex = 577
        Me.lTimeSymbol_EURJPY_H2.Text = "～"
        '
        'lTimeSymbol_EURGBP_H2
        '
        Me.lTimeSymbol_EURGBP_H2.AutoSize = True
        Me.lTimeSymbol_EURGBP_H2.Location = New System.Drawing.Point(290, 213)
        Me.lTimeSymbol_EURGBP_H2.Name = "lTimeSymbol_EURGBP_H2"
        Me.lTimeSymbol_EURGBP_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURGBP_H2.TabIndex = 576
        Me.lTimeSymbol_EURGBP_H2.Text = "～"
        '
        'lTimeSymbol_EURAUD_H2
        '
        Me.lTimeSymbol_EURAUD_H2.AutoSize = True
        Me.lTimeSymbol_EURAUD_H2.Location = New System.Drawing.Point(290, 182)
        Me.lTimeSymbol_EURAUD_H2.Name = "lTimeSymbol_EURAUD_H2"
        Me.lTimeSymbol_EURAUD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURAUD_H2.TabIndex = 575
        Me.lTimeSymbol_EURAUD_H2.Text = "～"
        '
        'lTimeSymbol_CHFJPY_H2
        '
        Me.lTimeSymbol_CHFJPY_H2.AutoSize = True
        Me.lTimeSymbol_CHFJPY_H2.Location = New System.Drawing.Point(290, 151)
        Me.lTimeSymbol_CHFJPY_H2.Name = "lTimeSymbol_CHFJPY_H2"
        Me.lTimeSymbol_CHFJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_CHFJPY_H2.TabIndex = 574
        Me.lTimeSymbol_CHFJPY_H2.Text = "～"
        '
        'lTimeSymbol_CADJPY_H2
        '
        Me.lTimeSymbol_CADJPY_H2.AutoSize = True
        Me.lTimeSymbol_CADJPY_H2.Location = New System.Drawing.Point(290, 120)
        Me.lTimeSymbol_CADJPY_H2.Name = "lTimeSymbol_CADJPY_H2"
        Me.lTimeSymbol_CADJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_CADJPY_H2.TabIndex = 573
        Me.lTimeSymbol_CADJPY_H2.Text = "～"
        '
        'lTimeSymbol_AUDUSD_H2
        '
        Me.lTimeSymbol_AUDUSD_H2.AutoSize = True
        Me.lTimeSymbol_AUDUSD_H2.Location = New System.Drawing.Point(290, 89)
        Me.lTimeSymbol_AUDUSD_H2.Name = "lTimeSymbol_AUDUSD_H2"
        Me.lTimeSymbol_AUDUSD_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUDUSD_H2.TabIndex = 572
        Me.lTimeSymbol_AUDUSD_H2.Text = "～"
        '
        'lTimeSymbol_AUDJPY_H2
        '
        Me.lTimeSymbol_AUDJPY_H2.AutoSize = True
        Me.lTimeSymbol_AUDJPY_H2.Location = New System.Drawing.Point(290, 58)
        Me.lTimeSymbol_AUDJPY_H2.Name = "lTimeSymbol_AUDJPY_H2"
        Me.lTimeSymbol_AUDJPY_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUDJPY_H2.TabIndex = 571
        Me.lTimeSymbol_AUDJPY_H2.Text = "～"
        '
        'lTimeSymbol_USDJPY_H1
        '
        Me.lTimeSymbol_USDJPY_H1.AutoSize = True
        Me.lTimeSymbol_USDJPY_H1.Location = New System.Drawing.Point(170, 523)
        Me.lTimeSymbol_USDJPY_H1.Name = "lTimeSymbol_USDJPY_H1"
        Me.lTimeSymbol_USDJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDJPY_H1.TabIndex = 570
        Me.lTimeSymbol_USDJPY_H1.Text = "～"
        '
        'lTimeSymbol_USDCHF_H1
        '
        Me.lTimeSymbol_USDCHF_H1.AutoSize = True
        Me.lTimeSymbol_USDCHF_H1.Location = New System.Drawing.Point(170, 492)
        Me.lTimeSymbol_USDCHF_H1.Name = "lTimeSymbol_USDCHF_H1"
        Me.lTimeSymbol_USDCHF_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDCHF_H1.TabIndex = 569
        Me.lTimeSymbol_USDCHF_H1.Text = "～"
        '
        'lTimeSymbol_USDCAD_H1
        '
        Me.lTimeSymbol_USDCAD_H1.AutoSize = True
        Me.lTimeSymbol_USDCAD_H1.Location = New System.Drawing.Point(170, 461)
        Me.lTimeSymbol_USDCAD_H1.Name = "lTimeSymbol_USDCAD_H1"
        Me.lTimeSymbol_USDCAD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USDCAD_H1.TabIndex = 568
        Me.lTimeSymbol_USDCAD_H1.Text = "～"
        '
        'lTimeSymbol_NZDUSD_H1
        '
        Me.lTimeSymbol_NZDUSD_H1.AutoSize = True
        Me.lTimeSymbol_NZDUSD_H1.Location = New System.Drawing.Point(170, 430)
        Me.lTimeSymbol_NZDUSD_H1.Name = "lTimeSymbol_NZDUSD_H1"
        Me.lTimeSymbol_NZDUSD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NZDUSD_H1.TabIndex = 567
        Me.lTimeSymbol_NZDUSD_H1.Text = "～"
        '
        'lTimeSymbol_NZDJPY_H1
        '
        Me.lTimeSymbol_NZDJPY_H1.AutoSize = True
        Me.lTimeSymbol_NZDJPY_H1.Location = New System.Drawing.Point(170, 399)
        Me.lTimeSymbol_NZDJPY_H1.Name = "lTimeSymbol_NZDJPY_H1"
        Me.lTimeSymbol_NZDJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NZDJPY_H1.TabIndex = 566
        Me.lTimeSymbol_NZDJPY_H1.Text = "～"
        '
        'lTimeSymbol_GBPUSD_H1
        '
        Me.lTimeSymbol_GBPUSD_H1.AutoSize = True
        Me.lTimeSymbol_GBPUSD_H1.Location = New System.Drawing.Point(170, 368)
        Me.lTimeSymbol_GBPUSD_H1.Name = "lTimeSymbol_GBPUSD_H1"
        Me.lTimeSymbol_GBPUSD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPUSD_H1.TabIndex = 565
        Me.lTimeSymbol_GBPUSD_H1.Text = "～"
        '
        'lTimeSymbol_GBPJPY_H1
        '
        Me.lTimeSymbol_GBPJPY_H1.AutoSize = True
        Me.lTimeSymbol_GBPJPY_H1.Location = New System.Drawing.Point(170, 337)
        Me.lTimeSymbol_GBPJPY_H1.Name = "lTimeSymbol_GBPJPY_H1"
        Me.lTimeSymbol_GBPJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPJPY_H1.TabIndex = 564
        Me.lTimeSymbol_GBPJPY_H1.Text = "～"
        '
        'lTimeSymbol_GBPAUD_H1
        '
        Me.lTimeSymbol_GBPAUD_H1.AutoSize = True
        Me.lTimeSymbol_GBPAUD_H1.Location = New System.Drawing.Point(170, 306)
        Me.lTimeSymbol_GBPAUD_H1.Name = "lTimeSymbol_GBPAUD_H1"
        Me.lTimeSymbol_GBPAUD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GBPAUD_H1.TabIndex = 563
        Me.lTimeSymbol_GBPAUD_H1.Text = "～"
        '
        'lTimeSymbol_EURUSD_H1
        '
        Me.lTimeSymbol_EURUSD_H1.AutoSize = True
        Me.lTimeSymbol_EURUSD_H1.Location = New System.Drawing.Point(170, 275)
        Me.lTimeSymbol_EURUSD_H1.Name = "lTimeSymbol_EURUSD_H1"
        Me.lTimeSymbol_EURUSD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURUSD_H1.TabIndex = 562
        Me.lTimeSymbol_EURUSD_H1.Text = "～"
        '
        'lTimeSymbol_EURJPY_H1
        '
        Me.lTimeSymbol_EURJPY_H1.AutoSize = True
        Me.lTimeSymbol_EURJPY_H1.Location = New System.Drawing.Point(170, 244)
        Me.lTimeSymbol_EURJPY_H1.Name = "lTimeSymbol_EURJPY_H1"
        Me.lTimeSymbol_EURJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURJPY_H1.TabIndex = 561
        Me.lTimeSymbol_EURJPY_H1.Text = "～"
        '
        'lTimeSymbol_EURGBP_H1
        '
        Me.lTimeSymbol_EURGBP_H1.AutoSize = True
        Me.lTimeSymbol_EURGBP_H1.Location = New System.Drawing.Point(170, 213)
        Me.lTimeSymbol_EURGBP_H1.Name = "lTimeSymbol_EURGBP_H1"
        Me.lTimeSymbol_EURGBP_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURGBP_H1.TabIndex = 560
        Me.lTimeSymbol_EURGBP_H1.Text = "～"
        '
        'lTimeSymbol_EURAUD_H1
        '
        Me.lTimeSymbol_EURAUD_H1.AutoSize = True
        Me.lTimeSymbol_EURAUD_H1.Location = New System.Drawing.Point(170, 182)
        Me.lTimeSymbol_EURAUD_H1.Name = "lTimeSymbol_EURAUD_H1"
        Me.lTimeSymbol_EURAUD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_EURAUD_H1.TabIndex = 559
        Me.lTimeSymbol_EURAUD_H1.Text = "～"
        '
        'lTimeSymbol_CHFJPY_H1
        '
        Me.lTimeSymbol_CHFJPY_H1.AutoSize = True
        Me.lTimeSymbol_CHFJPY_H1.Location = New System.Drawing.Point(170, 151)
        Me.lTimeSymbol_CHFJPY_H1.Name = "lTimeSymbol_CHFJPY_H1"
        Me.lTimeSymbol_CHFJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_CHFJPY_H1.TabIndex = 558
        Me.lTimeSymbol_CHFJPY_H1.Text = "～"
        '
        'lTimeSymbol_CADJPY_H1
        '
        Me.lTimeSymbol_CADJPY_H1.AutoSize = True
        Me.lTimeSymbol_CADJPY_H1.Location = New System.Drawing.Point(170, 120)
        Me.lTimeSymbol_CADJPY_H1.Name = "lTimeSymbol_CADJPY_H1"
        Me.lTimeSymbol_CADJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_CADJPY_H1.TabIndex = 557
        Me.lTimeSymbol_CADJPY_H1.Text = "～"
        '
        'lTimeSymbol_AUDUSD_H1
        '
        Me.lTimeSymbol_AUDUSD_H1.AutoSize = True
        Me.lTimeSymbol_AUDUSD_H1.Location = New System.Drawing.Point(170, 89)
        Me.lTimeSymbol_AUDUSD_H1.Name = "lTimeSymbol_AUDUSD_H1"
        Me.lTimeSymbol_AUDUSD_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUDUSD_H1.TabIndex = 556
        Me.lTimeSymbol_AUDUSD_H1.Text = "～"
        '
        'lTimeSymbol_AUDJPY_H1
        '
        Me.lTimeSymbol_AUDJPY_H1.AutoSize = True
        Me.lTimeSymbol_AUDJPY_H1.Location = New System.Drawing.Point(170, 58)
        Me.lTimeSymbol_AUDJPY_H1.Name = "lTimeSymbol_AUDJPY_H1"
        Me.lTimeSymbol_AUDJPY_H1.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUDJPY_H1.TabIndex = 555
        Me.lTimeSymbol_AUDJPY_H1.Text = "～"
        '
        'tbTimeSymbol_USOIL_T6
        '
        Me.tbTimeSymbol_USOIL_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USOIL_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USOIL_T6.Location = New System.Drawing.Point(897, 523)
        Me.tbTimeSymbol_USOIL_T6.MaxLength = 5
        Me.tbTimeSymbol_USOIL_T6.Name = "tbTimeSymbol_USOIL_T6"
        Me.tbTimeSymbol_USOIL_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USOIL_T6.TabIndex = 553
        '
        'pTimeSymbol_USOIL_T6
        '
        Me.pTimeSymbol_USOIL_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USOIL_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USOIL_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USOIL_T6.Location = New System.Drawing.Point(890, 516)
        Me.pTimeSymbol_USOIL_T6.Name = "pTimeSymbol_USOIL_T6"
        Me.pTimeSymbol_USOIL_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USOIL_T6.TabIndex = 554
        Me.pTimeSymbol_USOIL_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USOIL_T5
        '
        Me.tbTimeSymbol_USOIL_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USOIL_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USOIL_T5.Location = New System.Drawing.Point(832, 523)
        Me.tbTimeSymbol_USOIL_T5.MaxLength = 5
        Me.tbTimeSymbol_USOIL_T5.Name = "tbTimeSymbol_USOIL_T5"
        Me.tbTimeSymbol_USOIL_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USOIL_T5.TabIndex = 550
        '
        'pTimeSymbol_USOIL_T5
        '
        Me.pTimeSymbol_USOIL_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USOIL_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USOIL_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USOIL_T5.Location = New System.Drawing.Point(825, 516)
        Me.pTimeSymbol_USOIL_T5.Name = "pTimeSymbol_USOIL_T5"
        Me.pTimeSymbol_USOIL_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USOIL_T5.TabIndex = 551
        Me.pTimeSymbol_USOIL_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USOIL_T4
        '
        Me.tbTimeSymbol_USOIL_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USOIL_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USOIL_T4.Location = New System.Drawing.Point(777, 523)
        Me.tbTimeSymbol_USOIL_T4.MaxLength = 5
        Me.tbTimeSymbol_USOIL_T4.Name = "tbTimeSymbol_USOIL_T4"
        Me.tbTimeSymbol_USOIL_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USOIL_T4.TabIndex = 548
        '
        'pTimeSymbol_USOIL_T4
        '
        Me.pTimeSymbol_USOIL_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USOIL_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USOIL_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USOIL_T4.Location = New System.Drawing.Point(770, 516)
        Me.pTimeSymbol_USOIL_T4.Name = "pTimeSymbol_USOIL_T4"
        Me.pTimeSymbol_USOIL_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USOIL_T4.TabIndex = 549
        Me.pTimeSymbol_USOIL_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USOIL_T3
        '
        Me.tbTimeSymbol_USOIL_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USOIL_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USOIL_T3.Location = New System.Drawing.Point(712, 523)
        Me.tbTimeSymbol_USOIL_T3.MaxLength = 5
        Me.tbTimeSymbol_USOIL_T3.Name = "tbTimeSymbol_USOIL_T3"
        Me.tbTimeSymbol_USOIL_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USOIL_T3.TabIndex = 545
        '
        'pTimeSymbol_USOIL_T3
        '
        Me.pTimeSymbol_USOIL_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USOIL_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USOIL_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USOIL_T3.Location = New System.Drawing.Point(705, 516)
        Me.pTimeSymbol_USOIL_T3.Name = "pTimeSymbol_USOIL_T3"
        Me.pTimeSymbol_USOIL_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USOIL_T3.TabIndex = 546
        Me.pTimeSymbol_USOIL_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USOIL_T2
        '
        Me.tbTimeSymbol_USOIL_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USOIL_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USOIL_T2.Location = New System.Drawing.Point(657, 523)
        Me.tbTimeSymbol_USOIL_T2.MaxLength = 5
        Me.tbTimeSymbol_USOIL_T2.Name = "tbTimeSymbol_USOIL_T2"
        Me.tbTimeSymbol_USOIL_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USOIL_T2.TabIndex = 543
        '
        'pTimeSymbol_USOIL_T2
        '
        Me.pTimeSymbol_USOIL_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USOIL_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USOIL_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USOIL_T2.Location = New System.Drawing.Point(650, 516)
        Me.pTimeSymbol_USOIL_T2.Name = "pTimeSymbol_USOIL_T2"
        Me.pTimeSymbol_USOIL_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USOIL_T2.TabIndex = 544
        Me.pTimeSymbol_USOIL_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USOIL_T1
        '
        Me.tbTimeSymbol_USOIL_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USOIL_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USOIL_T1.Location = New System.Drawing.Point(592, 523)
        Me.tbTimeSymbol_USOIL_T1.MaxLength = 5
        Me.tbTimeSymbol_USOIL_T1.Name = "tbTimeSymbol_USOIL_T1"
        Me.tbTimeSymbol_USOIL_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USOIL_T1.TabIndex = 540
        '
        'pTimeSymbol_USOIL_T1
        '
        Me.pTimeSymbol_USOIL_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USOIL_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USOIL_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USOIL_T1.Location = New System.Drawing.Point(585, 516)
        Me.pTimeSymbol_USOIL_T1.Name = "pTimeSymbol_USOIL_T1"
        Me.pTimeSymbol_USOIL_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USOIL_T1.TabIndex = 541
        Me.pTimeSymbol_USOIL_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDJPY_T6
        '
        Me.tbTimeSymbol_USDJPY_T6.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDJPY_T6.Location = New System.Drawing.Point(434, 523)
        Me.tbTimeSymbol_USDJPY_T6.MaxLength = 5
        Me.tbTimeSymbol_USDJPY_T6.Name = "tbTimeSymbol_USDJPY_T6"
        Me.tbTimeSymbol_USDJPY_T6.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDJPY_T6.TabIndex = 538
        '
        'pTimeSymbol_USDJPY_T6
        '
        Me.pTimeSymbol_USDJPY_T6.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDJPY_T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDJPY_T6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDJPY_T6.Location = New System.Drawing.Point(427, 516)
        Me.pTimeSymbol_USDJPY_T6.Name = "pTimeSymbol_USDJPY_T6"
        Me.pTimeSymbol_USDJPY_T6.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDJPY_T6.TabIndex = 539
        Me.pTimeSymbol_USDJPY_T6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDJPY_T5
        '
        Me.tbTimeSymbol_USDJPY_T5.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDJPY_T5.Location = New System.Drawing.Point(369, 523)
        Me.tbTimeSymbol_USDJPY_T5.MaxLength = 5
        Me.tbTimeSymbol_USDJPY_T5.Name = "tbTimeSymbol_USDJPY_T5"
        Me.tbTimeSymbol_USDJPY_T5.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDJPY_T5.TabIndex = 535
        '
        'pTimeSymbol_USDJPY_T5
        '
        Me.pTimeSymbol_USDJPY_T5.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDJPY_T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDJPY_T5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDJPY_T5.Location = New System.Drawing.Point(362, 516)
        Me.pTimeSymbol_USDJPY_T5.Name = "pTimeSymbol_USDJPY_T5"
        Me.pTimeSymbol_USDJPY_T5.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDJPY_T5.TabIndex = 536
        Me.pTimeSymbol_USDJPY_T5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDJPY_T4
        '
        Me.tbTimeSymbol_USDJPY_T4.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDJPY_T4.Location = New System.Drawing.Point(314, 523)
        Me.tbTimeSymbol_USDJPY_T4.MaxLength = 5
        Me.tbTimeSymbol_USDJPY_T4.Name = "tbTimeSymbol_USDJPY_T4"
        Me.tbTimeSymbol_USDJPY_T4.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDJPY_T4.TabIndex = 533
        '
        'pTimeSymbol_USDJPY_T4
        '
        Me.pTimeSymbol_USDJPY_T4.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDJPY_T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDJPY_T4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDJPY_T4.Location = New System.Drawing.Point(307, 516)
        Me.pTimeSymbol_USDJPY_T4.Name = "pTimeSymbol_USDJPY_T4"
        Me.pTimeSymbol_USDJPY_T4.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDJPY_T4.TabIndex = 534
        Me.pTimeSymbol_USDJPY_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDJPY_T3
        '
        Me.tbTimeSymbol_USDJPY_T3.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDJPY_T3.Location = New System.Drawing.Point(249, 523)
        Me.tbTimeSymbol_USDJPY_T3.MaxLength = 5
        Me.tbTimeSymbol_USDJPY_T3.Name = "tbTimeSymbol_USDJPY_T3"
        Me.tbTimeSymbol_USDJPY_T3.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDJPY_T3.TabIndex = 530
        '
        'pTimeSymbol_USDJPY_T3
        '
        Me.pTimeSymbol_USDJPY_T3.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDJPY_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDJPY_T3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDJPY_T3.Location = New System.Drawing.Point(242, 516)
        Me.pTimeSymbol_USDJPY_T3.Name = "pTimeSymbol_USDJPY_T3"
        Me.pTimeSymbol_USDJPY_T3.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDJPY_T3.TabIndex = 531
        Me.pTimeSymbol_USDJPY_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDJPY_T2
        '
        Me.tbTimeSymbol_USDJPY_T2.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDJPY_T2.Location = New System.Drawing.Point(194, 523)
        Me.tbTimeSymbol_USDJPY_T2.MaxLength = 5
        Me.tbTimeSymbol_USDJPY_T2.Name = "tbTimeSymbol_USDJPY_T2"
        Me.tbTimeSymbol_USDJPY_T2.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDJPY_T2.TabIndex = 528
        '
        'pTimeSymbol_USDJPY_T2
        '
        Me.pTimeSymbol_USDJPY_T2.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDJPY_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDJPY_T2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDJPY_T2.Location = New System.Drawing.Point(187, 516)
        Me.pTimeSymbol_USDJPY_T2.Name = "pTimeSymbol_USDJPY_T2"
        Me.pTimeSymbol_USDJPY_T2.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDJPY_T2.TabIndex = 529
        Me.pTimeSymbol_USDJPY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTimeSymbol_USDJPY_T1
        '
        Me.tbTimeSymbol_USDJPY_T1.BackColor = System.Drawing.Color.White
        Me.tbTimeSymbol_USDJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeSymbol_USDJPY_T1.Location = New System.Drawing.Point(129, 523)
        Me.tbTimeSymbol_USDJPY_T1.MaxLength = 5
        Me.tbTimeSymbol_USDJPY_T1.Name = "tbTimeSymbol_USDJPY_T1"
        Me.tbTimeSymbol_USDJPY_T1.Size = New System.Drawing.Size(35, 14)
        Me.tbTimeSymbol_USDJPY_T1.TabIndex = 525
        '
        'pTimeSymbol_USDJPY_T1
        '
        Me.pTimeSymbol_USDJPY_T1.BackColor = System.Drawing.Color.White
        Me.pTimeSymbol_USDJPY_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pTimeSymbol_USDJPY_T1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pTimeSymbol_USDJPY_T1.Location = New System.Drawing.Point(122, 516)
        Me.pTimeSymbol_USDJPY_T1.Name = "pTimeSymbol_USDJPY_T1"
        Me.pTimeSymbol_USDJPY_T1.Size = New System.Drawing.Size(50, 30)
        Me.pTimeSymbol_USDJPY_T1.TabIndex = 526
        Me.pTimeSymbol_USDJPY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSymbol_USOIL
        '
        Me.lTimeSymbol_USOIL.BackColor = System.Drawing.Color.Azure
        Me.lTimeSymbol_USOIL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSymbol_USOIL.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSymbol_USOIL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSymbol_USOIL.Location = New System.Drawing.Point(482, 516)
        Me.lTimeSymbol_USOIL.Name = "lTimeSymbol_USOIL"
        Me.lTimeSymbol_USOIL.Size = New System.Drawing.Size(100, 30)
        Me.lTimeSymbol_USOIL.TabIndex = 524
        Me.lTimeSymbol_USOIL.Text = "USOIL"
        Me.lTimeSymbol_USOIL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTimeSymbol_USDJPY
        '
        Me.lTimeSymbol_USDJPY.BackColor = System.Drawing.Color.Azure
    End Sub

End Class
