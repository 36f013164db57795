Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Net.Mail
Imports System.IO.Compression
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.Marshal
Imports OpenQA.Selenium.Support.UI

Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 画面情報の定義及び初期化（構成要素の配置）
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'cmbETime_EURAUD
        '
        Me.cmbETime_EURAUD.Location = New System.Drawing.Point(135, 179)
        Me.cmbETime_EURAUD.Name = "cmbETime_EURAUD"
        Me.cmbETime_EURAUD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_EURAUD.TabIndex = 42
        '
        'lSymbol_EURGBP
        '
        Me.lSymbol_EURGBP.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_EURGBP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_EURGBP.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_EURGBP.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_EURGBP.Location = New System.Drawing.Point(20, 206)
        Me.lSymbol_EURGBP.Name = "lSymbol_EURGBP"
        Me.lSymbol_EURGBP.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_EURGBP.TabIndex = 44
        Me.lSymbol_EURGBP.Text = "EUR/GBP"
        Me.lSymbol_EURGBP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_BTCUSD
        '
        Me.lSymbol_BTCUSD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_BTCUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_BTCUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_BTCUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_BTCUSD.Location = New System.Drawing.Point(481, 113)
        Me.lSymbol_BTCUSD.Name = "lSymbol_BTCUSD"
        Me.lSymbol_BTCUSD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_BTCUSD.TabIndex = 40
        Me.lSymbol_BTCUSD.Text = "BTC/USD"
        Me.lSymbol_BTCUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_ETHJPY
        '
        Me.lSymbol_ETHJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_ETHJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_ETHJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_ETHJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_ETHJPY.Location = New System.Drawing.Point(481, 144)
        Me.lSymbol_ETHJPY.Name = "lSymbol_ETHJPY"
        Me.lSymbol_ETHJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_ETHJPY.TabIndex = 41
        Me.lSymbol_ETHJPY.Text = "ETH/JPY"
        Me.lSymbol_ETHJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_ETHJPY
        '
        Me.cmbSpread_ETHJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_ETHJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_ETHJPY.FormattingEnabled = True
        Me.cmbSpread_ETHJPY.Location = New System.Drawing.Point(712, 148)
        Me.cmbSpread_ETHJPY.Name = "cmbSpread_ETHJPY"
        Me.cmbSpread_ETHJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_ETHJPY.TabIndex = 39
        '
        'cmbEntryDir_ETHJPY
        '
        Me.cmbEntryDir_ETHJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_ETHJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_ETHJPY.FormattingEnabled = True
        Me.cmbEntryDir_ETHJPY.Location = New System.Drawing.Point(827, 148)
        Me.cmbEntryDir_ETHJPY.Name = "cmbEntryDir_ETHJPY"
        Me.cmbEntryDir_ETHJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_ETHJPY.TabIndex = 38
        '
        'cmbETime_ETHJPY
        '
        Me.cmbETime_ETHJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_ETHJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_ETHJPY.FormattingEnabled = True
        Me.cmbETime_ETHJPY.Location = New System.Drawing.Point(596, 148)
        Me.cmbETime_ETHJPY.Name = "cmbETime_ETHJPY"
        Me.cmbETime_ETHJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_ETHJPY.TabIndex = 37
        '
        'cmbEntryDir_BTCUSD
        '
        Me.cmbEntryDir_BTCUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_BTCUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_BTCUSD.FormattingEnabled = True
        Me.cmbEntryDir_BTCUSD.Location = New System.Drawing.Point(827, 117)
        Me.cmbEntryDir_BTCUSD.Name = "cmbEntryDir_BTCUSD"
        Me.cmbEntryDir_BTCUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_BTCUSD.TabIndex = 36
        '
        'cmbSpread_BTCUSD
        '
        Me.cmbSpread_BTCUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_BTCUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_BTCUSD.FormattingEnabled = True
        Me.cmbSpread_BTCUSD.Location = New System.Drawing.Point(712, 117)
        Me.cmbSpread_BTCUSD.Name = "cmbSpread_BTCUSD"
        Me.cmbSpread_BTCUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_BTCUSD.TabIndex = 35
        '
        'cmbETime_BTCUSD
        '
        Me.cmbETime_BTCUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_BTCUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_BTCUSD.FormattingEnabled = True
        Me.cmbETime_BTCUSD.Location = New System.Drawing.Point(596, 117)
        Me.cmbETime_BTCUSD.Name = "cmbETime_BTCUSD"
        Me.cmbETime_BTCUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_BTCUSD.TabIndex = 34
        '
        'cmbEntryDir_CADJPY
        '
        Me.cmbEntryDir_CADJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_CADJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_CADJPY.FormattingEnabled = True
        Me.cmbEntryDir_CADJPY.Location = New System.Drawing.Point(366, 117)
        Me.cmbEntryDir_CADJPY.Name = "cmbEntryDir_CADJPY"
        Me.cmbEntryDir_CADJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_CADJPY.TabIndex = 33
        '
        'cmbSpread_CHFJPY
        '
        Me.cmbSpread_CHFJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_CHFJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_CHFJPY.FormattingEnabled = True
        Me.cmbSpread_CHFJPY.Location = New System.Drawing.Point(251, 148)
        Me.cmbSpread_CHFJPY.Name = "cmbSpread_CHFJPY"
        Me.cmbSpread_CHFJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_CHFJPY.TabIndex = 32
        '
        'cmbSpread_CADJPY
        '
        Me.cmbSpread_CADJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_CADJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_CADJPY.FormattingEnabled = True
        Me.cmbSpread_CADJPY.Location = New System.Drawing.Point(251, 117)
        Me.cmbSpread_CADJPY.Name = "cmbSpread_CADJPY"
        Me.cmbSpread_CADJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_CADJPY.TabIndex = 31
        '
        'cmbEntryDir_CHFJPY
        '
        Me.cmbEntryDir_CHFJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_CHFJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_CHFJPY.FormattingEnabled = True
        Me.cmbEntryDir_CHFJPY.Location = New System.Drawing.Point(366, 148)
        Me.cmbEntryDir_CHFJPY.Name = "cmbEntryDir_CHFJPY"
        Me.cmbEntryDir_CHFJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_CHFJPY.TabIndex = 30
        '
        'cmbETime_CHFJPY
        '
        Me.cmbETime_CHFJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_CHFJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_CHFJPY.FormattingEnabled = True
        Me.cmbETime_CHFJPY.Location = New System.Drawing.Point(135, 148)
        Me.cmbETime_CHFJPY.Name = "cmbETime_CHFJPY"
        Me.cmbETime_CHFJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_CHFJPY.TabIndex = 29
        '
        'lSymbol_CADJPY
        '
        Me.lSymbol_CADJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_CADJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_CADJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_CADJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_CADJPY.Location = New System.Drawing.Point(20, 113)
        Me.lSymbol_CADJPY.Name = "lSymbol_CADJPY"
        Me.lSymbol_CADJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_CADJPY.TabIndex = 27
        Me.lSymbol_CADJPY.Text = "CAD/JPY"
        Me.lSymbol_CADJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_CADJPY
        '
        Me.cmbETime_CADJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_CADJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_CADJPY.FormattingEnabled = True
        Me.cmbETime_CADJPY.Location = New System.Drawing.Point(135, 117)
        Me.cmbETime_CADJPY.Name = "cmbETime_CADJPY"
        Me.cmbETime_CADJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_CADJPY.TabIndex = 26
        '
        'lSymbol_CHFJPY
        '
        Me.lSymbol_CHFJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_CHFJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_CHFJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_CHFJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_CHFJPY.Location = New System.Drawing.Point(20, 144)
        Me.lSymbol_CHFJPY.Name = "lSymbol_CHFJPY"
        Me.lSymbol_CHFJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_CHFJPY.TabIndex = 28
        Me.lSymbol_CHFJPY.Text = "CHF/JPY"
        Me.lSymbol_CHFJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_AUS200
        '
        Me.lSymbol_AUS200.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_AUS200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_AUS200.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_AUS200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_AUS200.Location = New System.Drawing.Point(481, 51)
        Me.lSymbol_AUS200.Name = "lSymbol_AUS200"
        Me.lSymbol_AUS200.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_AUS200.TabIndex = 24
        Me.lSymbol_AUS200.Text = "AUS200"
        Me.lSymbol_AUS200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol_BTCJPY
        '
        Me.lSymbol_BTCJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_BTCJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_BTCJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_BTCJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_BTCJPY.Location = New System.Drawing.Point(481, 82)
        Me.lSymbol_BTCJPY.Name = "lSymbol_BTCJPY"
        Me.lSymbol_BTCJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_BTCJPY.TabIndex = 25
        Me.lSymbol_BTCJPY.Text = "BTC/JPY"
        Me.lSymbol_BTCJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpread_BTCJPY
        '
        Me.cmbSpread_BTCJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_BTCJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_BTCJPY.FormattingEnabled = True
        Me.cmbSpread_BTCJPY.Location = New System.Drawing.Point(712, 86)
        Me.cmbSpread_BTCJPY.Name = "cmbSpread_BTCJPY"
        Me.cmbSpread_BTCJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_BTCJPY.TabIndex = 23
        '
        'cmbEntryDir_BTCJPY
        '
        Me.cmbEntryDir_BTCJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_BTCJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_BTCJPY.FormattingEnabled = True
        Me.cmbEntryDir_BTCJPY.Location = New System.Drawing.Point(827, 86)
        Me.cmbEntryDir_BTCJPY.Name = "cmbEntryDir_BTCJPY"
        Me.cmbEntryDir_BTCJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_BTCJPY.TabIndex = 22
        '
        'cmbETime_BTCJPY
        '
        Me.cmbETime_BTCJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_BTCJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_BTCJPY.FormattingEnabled = True
        Me.cmbETime_BTCJPY.Location = New System.Drawing.Point(596, 86)
        Me.cmbETime_BTCJPY.Name = "cmbETime_BTCJPY"
        Me.cmbETime_BTCJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_BTCJPY.TabIndex = 21
        '
        'cmbEntryDir_AUS200
        '
        Me.cmbEntryDir_AUS200.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_AUS200.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_AUS200.FormattingEnabled = True
        Me.cmbEntryDir_AUS200.Location = New System.Drawing.Point(827, 55)
        Me.cmbEntryDir_AUS200.Name = "cmbEntryDir_AUS200"
        Me.cmbEntryDir_AUS200.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_AUS200.TabIndex = 20
        '
        'cmbSpread_AUS200
        '
        Me.cmbSpread_AUS200.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_AUS200.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_AUS200.FormattingEnabled = True
        Me.cmbSpread_AUS200.Location = New System.Drawing.Point(712, 55)
        Me.cmbSpread_AUS200.Name = "cmbSpread_AUS200"
        Me.cmbSpread_AUS200.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_AUS200.TabIndex = 19
        '
        'cmbETime_AUS200
        '
        Me.cmbETime_AUS200.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_AUS200.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_AUS200.FormattingEnabled = True
        Me.cmbETime_AUS200.Location = New System.Drawing.Point(596, 55)
        Me.cmbETime_AUS200.Name = "cmbETime_AUS200"
        Me.cmbETime_AUS200.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_AUS200.TabIndex = 18
        '
        'cmbEntryDir_AUDJPY
        '
        Me.cmbEntryDir_AUDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_AUDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_AUDJPY.FormattingEnabled = True
        Me.cmbEntryDir_AUDJPY.Location = New System.Drawing.Point(366, 55)
        Me.cmbEntryDir_AUDJPY.Name = "cmbEntryDir_AUDJPY"
        Me.cmbEntryDir_AUDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_AUDJPY.TabIndex = 17
        '
        'cmbSpread_AUDUSD
        '
        Me.cmbSpread_AUDUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_AUDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_AUDUSD.FormattingEnabled = True
        Me.cmbSpread_AUDUSD.Location = New System.Drawing.Point(251, 86)
        Me.cmbSpread_AUDUSD.Name = "cmbSpread_AUDUSD"
        Me.cmbSpread_AUDUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_AUDUSD.TabIndex = 16
        '
        'cmbSpread_AUDJPY
        '
        Me.cmbSpread_AUDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpread_AUDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSpread_AUDJPY.FormattingEnabled = True
        Me.cmbSpread_AUDJPY.Location = New System.Drawing.Point(251, 55)
        Me.cmbSpread_AUDJPY.Name = "cmbSpread_AUDJPY"
        Me.cmbSpread_AUDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbSpread_AUDJPY.TabIndex = 15
        '
        'cmbEntryDir_AUDUSD
        '
        Me.cmbEntryDir_AUDUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntryDir_AUDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntryDir_AUDUSD.FormattingEnabled = True
        Me.cmbEntryDir_AUDUSD.Location = New System.Drawing.Point(366, 86)
        Me.cmbEntryDir_AUDUSD.Name = "cmbEntryDir_AUDUSD"
        Me.cmbEntryDir_AUDUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbEntryDir_AUDUSD.TabIndex = 14
        '
        'cmbETime_AUDUSD
        '
        Me.cmbETime_AUDUSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_AUDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_AUDUSD.FormattingEnabled = True
        Me.cmbETime_AUDUSD.Location = New System.Drawing.Point(135, 86)
        Me.cmbETime_AUDUSD.Name = "cmbETime_AUDUSD"
        Me.cmbETime_AUDUSD.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_AUDUSD.TabIndex = 13
        '
        'lSymbol_AUDJPY
        '
        Me.lSymbol_AUDJPY.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_AUDJPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_AUDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_AUDJPY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_AUDJPY.Location = New System.Drawing.Point(20, 51)
        Me.lSymbol_AUDJPY.Name = "lSymbol_AUDJPY"
        Me.lSymbol_AUDJPY.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_AUDJPY.TabIndex = 10
        Me.lSymbol_AUDJPY.Text = "AUD/JPY"
        Me.lSymbol_AUDJPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntryDir32
        '
        Me.lEntryDir32.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntryDir32.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntryDir32.ForeColor = System.Drawing.Color.White
        Me.lEntryDir32.Location = New System.Drawing.Point(827, 20)
        Me.lEntryDir32.Name = "lEntryDir32"
        Me.lEntryDir32.Size = New System.Drawing.Size(114, 30)
        Me.lEntryDir32.TabIndex = 9
        Me.lEntryDir32.Text = "エントリーサイン(H/L)"
        Me.lEntryDir32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSpread32
        '
        Me.lSpread32.BackColor = System.Drawing.Color.MediumBlue
        Me.lSpread32.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSpread32.ForeColor = System.Drawing.Color.White
        Me.lSpread32.Location = New System.Drawing.Point(712, 20)
        Me.lSpread32.Name = "lSpread32"
        Me.lSpread32.Size = New System.Drawing.Size(114, 30)
        Me.lSpread32.TabIndex = 8
        Me.lSpread32.Text = "       スプレッド          （あり／なし）"
        Me.lSpread32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntryTime32
        '
        Me.lEntryTime32.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntryTime32.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntryTime32.ForeColor = System.Drawing.Color.White
        Me.lEntryTime32.Location = New System.Drawing.Point(596, 20)
        Me.lEntryTime32.Name = "lEntryTime32"
        Me.lEntryTime32.Size = New System.Drawing.Size(114, 30)
        Me.lEntryTime32.TabIndex = 7
        Me.lEntryTime32.Text = "取引時間"
        Me.lEntryTime32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol32
        '
        Me.lSymbol32.BackColor = System.Drawing.Color.MediumBlue
        Me.lSymbol32.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol32.ForeColor = System.Drawing.Color.White
        Me.lSymbol32.Location = New System.Drawing.Point(481, 20)
        Me.lSymbol32.Name = "lSymbol32"
        Me.lSymbol32.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol32.TabIndex = 6
        Me.lSymbol32.Text = "通貨"
        Me.lSymbol32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntryDir16
        '
        Me.lEntryDir16.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntryDir16.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntryDir16.ForeColor = System.Drawing.Color.White
        Me.lEntryDir16.Location = New System.Drawing.Point(366, 20)
        Me.lEntryDir16.Name = "lEntryDir16"
        Me.lEntryDir16.Size = New System.Drawing.Size(114, 30)
        Me.lEntryDir16.TabIndex = 5
        Me.lEntryDir16.Text = "エントリーサイン(H/L)"
        Me.lEntryDir16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSpread16
        '
        Me.lSpread16.BackColor = System.Drawing.Color.MediumBlue
        Me.lSpread16.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSpread16.ForeColor = System.Drawing.Color.White
        Me.lSpread16.Location = New System.Drawing.Point(251, 20)
        Me.lSpread16.Name = "lSpread16"
        Me.lSpread16.Size = New System.Drawing.Size(114, 30)
        Me.lSpread16.TabIndex = 4
        Me.lSpread16.Text = "       スプレッド          （あり／なし）"
        Me.lSpread16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEntryTime16
        '
        Me.lEntryTime16.BackColor = System.Drawing.Color.MediumBlue
        Me.lEntryTime16.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lEntryTime16.ForeColor = System.Drawing.Color.White
        Me.lEntryTime16.Location = New System.Drawing.Point(135, 20)
        Me.lEntryTime16.Name = "lEntryTime16"
        Me.lEntryTime16.Size = New System.Drawing.Size(114, 30)
        Me.lEntryTime16.TabIndex = 3
        Me.lEntryTime16.Text = "取引時間"
        Me.lEntryTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSymbol16
        '
        Me.lSymbol16.BackColor = System.Drawing.Color.MediumBlue
        Me.lSymbol16.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol16.ForeColor = System.Drawing.Color.White
        Me.lSymbol16.Location = New System.Drawing.Point(20, 20)
        Me.lSymbol16.Name = "lSymbol16"
        Me.lSymbol16.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol16.TabIndex = 2
        Me.lSymbol16.Text = "通貨"
        Me.lSymbol16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbETime_AUDJPY
        '
        Me.cmbETime_AUDJPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbETime_AUDJPY.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbETime_AUDJPY.FormattingEnabled = True
        Me.cmbETime_AUDJPY.Location = New System.Drawing.Point(135, 55)
        Me.cmbETime_AUDJPY.Name = "cmbETime_AUDJPY"
        Me.cmbETime_AUDJPY.Size = New System.Drawing.Size(114, 22)
        Me.cmbETime_AUDJPY.TabIndex = 0
        '
        'lSymbol_AUDUSD
        '
        Me.lSymbol_AUDUSD.BackColor = System.Drawing.Color.Azure
        Me.lSymbol_AUDUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lSymbol_AUDUSD.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lSymbol_AUDUSD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lSymbol_AUDUSD.Location = New System.Drawing.Point(20, 82)
        Me.lSymbol_AUDUSD.Name = "lSymbol_AUDUSD"
        Me.lSymbol_AUDUSD.Size = New System.Drawing.Size(114, 30)
        Me.lSymbol_AUDUSD.TabIndex = 12
        Me.lSymbol_AUDUSD.Text = "AUD/USD"
        Me.lSymbol_AUDUSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabPageHourSetting
        '
        Me.tabPageHourSetting.Controls.Add(Me.cbTimeSaturdayAndSunday)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeSaturdayAndSunday)
        Me.tabPageHourSetting.Controls.Add(Me.cbTimeFriday)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeFriday)
        Me.tabPageHourSetting.Controls.Add(Me.cbTimeThursday)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeThursday)
        Me.tabPageHourSetting.Controls.Add(Me.cbTimeWednesday)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeWednesday)
        Me.tabPageHourSetting.Controls.Add(Me.cbTimeTuesday)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeTuesday)
        Me.tabPageHourSetting.Controls.Add(Me.cbTimeMonday)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeMonday)
        Me.tabPageHourSetting.Controls.Add(Me.lSpecifyDay)
        Me.tabPageHourSetting.Controls.Add(Me.lTimeSpecification)
        Me.tabPageHourSetting.Controls.Add(Me.dgvOperatingHours)
        Me.tabPageHourSetting.Location = New System.Drawing.Point(4, 23)
        Me.tabPageHourSetting.Name = "tabPageHourSetting"
        Me.tabPageHourSetting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageHourSetting.Size = New System.Drawing.Size(971, 634)
        Me.tabPageHourSetting.TabIndex = 2
        Me.tabPageHourSetting.Text = "　時間設定（通貨共通）　"
        Me.tabPageHourSetting.UseVisualStyleBackColor = True
        '
        'cbTimeSaturdayAndSunday
        '
        Me.cbTimeSaturdayAndSunday.AutoSize = True
        Me.cbTimeSaturdayAndSunday.Checked = True
        Me.cbTimeSaturdayAndSunday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTimeSaturdayAndSunday.Location = New System.Drawing.Point(905, 29)
        Me.cbTimeSaturdayAndSunday.Name = "cbTimeSaturdayAndSunday"
        Me.cbTimeSaturdayAndSunday.Size = New System.Drawing.Size(15, 14)
        Me.cbTimeSaturdayAndSunday.TabIndex = 17
        Me.cbTimeSaturdayAndSunday.UseVisualStyleBackColor = True
        '
        'lTimeSaturdayAndSunday
        '
        Me.lTimeSaturdayAndSunday.BackColor = System.Drawing.Color.Azure
        Me.lTimeSaturdayAndSunday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeSaturdayAndSunday.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeSaturdayAndSunday.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeSaturdayAndSunday.Location = New System.Drawing.Point(840, 20)
        Me.lTimeSaturdayAndSunday.Name = "lTimeSaturdayAndSunday"
        Me.lTimeSaturdayAndSunday.Size = New System.Drawing.Size(50, 30)
        Me.lTimeSaturdayAndSunday.TabIndex = 16
        Me.lTimeSaturdayAndSunday.Text = "土日"
        Me.lTimeSaturdayAndSunday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTimeFriday
        '
        Me.cbTimeFriday.AutoSize = True
        Me.cbTimeFriday.Checked = True
        Me.cbTimeFriday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTimeFriday.Location = New System.Drawing.Point(805, 29)
        Me.cbTimeFriday.Name = "cbTimeFriday"
        Me.cbTimeFriday.Size = New System.Drawing.Size(15, 14)
        Me.cbTimeFriday.TabIndex = 15
        Me.cbTimeFriday.UseVisualStyleBackColor = True
        '
        'lTimeFriday
        '
        Me.lTimeFriday.BackColor = System.Drawing.Color.Azure
        Me.lTimeFriday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeFriday.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeFriday.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeFriday.Location = New System.Drawing.Point(740, 20)
        Me.lTimeFriday.Name = "lTimeFriday"
        Me.lTimeFriday.Size = New System.Drawing.Size(50, 30)
        Me.lTimeFriday.TabIndex = 14
        Me.lTimeFriday.Text = "金"
        Me.lTimeFriday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTimeThursday
        '
        Me.cbTimeThursday.AutoSize = True
        Me.cbTimeThursday.Checked = True
        Me.cbTimeThursday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTimeThursday.Location = New System.Drawing.Point(705, 29)
        Me.cbTimeThursday.Name = "cbTimeThursday"
        Me.cbTimeThursday.Size = New System.Drawing.Size(15, 14)
        Me.cbTimeThursday.TabIndex = 13
        Me.cbTimeThursday.UseVisualStyleBackColor = True
        '
        'lTimeThursday
        '
        Me.lTimeThursday.BackColor = System.Drawing.Color.Azure
        Me.lTimeThursday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeThursday.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeThursday.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeThursday.Location = New System.Drawing.Point(640, 20)
        Me.lTimeThursday.Name = "lTimeThursday"
        Me.lTimeThursday.Size = New System.Drawing.Size(50, 30)
        Me.lTimeThursday.TabIndex = 12
        Me.lTimeThursday.Text = "木"
        Me.lTimeThursday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTimeWednesday
        '
        Me.cbTimeWednesday.AutoSize = True
        Me.cbTimeWednesday.Checked = True
        Me.cbTimeWednesday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTimeWednesday.Location = New System.Drawing.Point(605, 29)
        Me.cbTimeWednesday.Name = "cbTimeWednesday"
        Me.cbTimeWednesday.Size = New System.Drawing.Size(15, 14)
        Me.cbTimeWednesday.TabIndex = 11
        Me.cbTimeWednesday.UseVisualStyleBackColor = True
        '
        'lTimeWednesday
        '
        Me.lTimeWednesday.BackColor = System.Drawing.Color.Azure
        Me.lTimeWednesday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeWednesday.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeWednesday.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeWednesday.Location = New System.Drawing.Point(540, 20)
        Me.lTimeWednesday.Name = "lTimeWednesday"
        Me.lTimeWednesday.Size = New System.Drawing.Size(50, 30)
        Me.lTimeWednesday.TabIndex = 10
        Me.lTimeWednesday.Text = "水"
        Me.lTimeWednesday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTimeTuesday
        '
        Me.cbTimeTuesday.AutoSize = True
        Me.cbTimeTuesday.Checked = True
        Me.cbTimeTuesday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTimeTuesday.Location = New System.Drawing.Point(505, 29)
        Me.cbTimeTuesday.Name = "cbTimeTuesday"
        Me.cbTimeTuesday.Size = New System.Drawing.Size(15, 14)
        Me.cbTimeTuesday.TabIndex = 9
        Me.cbTimeTuesday.UseVisualStyleBackColor = True
        '
        'lTimeTuesday
        '
        Me.lTimeTuesday.BackColor = System.Drawing.Color.Azure
        Me.lTimeTuesday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeTuesday.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeTuesday.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeTuesday.Location = New System.Drawing.Point(440, 20)
        Me.lTimeTuesday.Name = "lTimeTuesday"
        Me.lTimeTuesday.Size = New System.Drawing.Size(50, 30)
        Me.lTimeTuesday.TabIndex = 8
        Me.lTimeTuesday.Text = "火"
        Me.lTimeTuesday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTimeMonday
        '
        Me.cbTimeMonday.AutoSize = True
        Me.cbTimeMonday.Checked = True
        Me.cbTimeMonday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTimeMonday.Location = New System.Drawing.Point(405, 29)
        Me.cbTimeMonday.Name = "cbTimeMonday"
        Me.cbTimeMonday.Size = New System.Drawing.Size(15, 14)
        Me.cbTimeMonday.TabIndex = 7
        Me.cbTimeMonday.UseVisualStyleBackColor = True
        '
        'lTimeMonday
        '
        Me.lTimeMonday.BackColor = System.Drawing.Color.Azure
        Me.lTimeMonday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lTimeMonday.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lTimeMonday.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lTimeMonday.Location = New System.Drawing.Point(340, 20)
        Me.lTimeMonday.Name = "lTimeMonday"
        Me.lTimeMonday.Size = New System.Drawing.Size(50, 30)
        Me.lTimeMonday.TabIndex = 6
        Me.lTimeMonday.Text = "月"
        Me.lTimeMonday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSpecifyDay
        '
        Me.lSpecifyDay.BackColor = System.Drawing.Color.MediumBlue
        Me.lSpecifyDay.ForeColor = System.Drawing.Color.White
        Me.lSpecifyDay.Location = New System.Drawing.Point(20, 20)
        Me.lSpecifyDay.Name = "lSpecifyDay"
        Me.lSpecifyDay.Size = New System.Drawing.Size(320, 30)
        Me.lSpecifyDay.TabIndex = 3
        Me.lSpecifyDay.Text = "曜日指定（全通貨共通）"
        Me.lSpecifyDay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTimeSpecification
        '
        Me.lTimeSpecification.BackColor = System.Drawing.Color.MediumBlue
        Me.lTimeSpecification.ForeColor = System.Drawing.Color.White
        Me.lTimeSpecification.Location = New System.Drawing.Point(20, 57)
        Me.lTimeSpecification.Name = "lTimeSpecification"
        Me.lTimeSpecification.Size = New System.Drawing.Size(920, 30)
        Me.lTimeSpecification.TabIndex = 2
        Me.lTimeSpecification.Text = "稼働時間設定（全通貨共通）　※５分単位で指定可能"
        Me.lTimeSpecification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvOperatingHours
        '
        Me.dgvOperatingHours.AllowUserToAddRows = False
        Me.dgvOperatingHours.AllowUserToDeleteRows = False
        Me.dgvOperatingHours.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOperatingHours.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.hHour_00, Me.hCB_All, Me.hCB_00, Me.hCB_05, Me.hCB_10, Me.hCB_15, Me.hCB_20, Me.hCB_25, Me.hCB_30, Me.hCB_35, Me.hCB_40, Me.hCB_45, Me.hCB_50, Me.hCB_55})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOperatingHours.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvOperatingHours.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvOperatingHours.Location = New System.Drawing.Point(20, 90)
        Me.dgvOperatingHours.Name = "dgvOperatingHours"
        Me.dgvOperatingHours.RowHeadersWidth = 4
        Me.dgvOperatingHours.RowTemplate.Height = 21
        Me.dgvOperatingHours.Size = New System.Drawing.Size(920, 530)
        Me.dgvOperatingHours.TabIndex = 0
        '
        'hHour_00
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle2.Font = New System.Drawing.Font("UD デジタル 教科書体 NK-R", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hHour_00.DefaultCellStyle = DataGridViewCellStyle2
        Me.hHour_00.HeaderText = "時間"
        Me.hHour_00.Name = "hHour_00"
        Me.hHour_00.ReadOnly = True
        Me.hHour_00.Width = 122
        '
        'hCB_All
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.NullValue = False
        Me.hCB_All.DefaultCellStyle = DataGridViewCellStyle3
        Me.hCB_All.HeaderText = "ALL"
        Me.hCB_All.Name = "hCB_All"
        Me.hCB_All.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.hCB_All.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.hCB_All.Width = 70
        '
        'hCB_00
        '
        Me.hCB_00.HeaderText = "00"
        Me.hCB_00.Name = "hCB_00"
        Me.hCB_00.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.hCB_00.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.hCB_00.Width = 60
        '
        'hCB_05
        '
        Me.hCB_05.HeaderText = "05"
        Me.hCB_05.Name = "hCB_05"
        Me.hCB_05.Width = 60
        '
        'hCB_10
        '
        Me.hCB_10.HeaderText = "10"
        Me.hCB_10.Name = "hCB_10"
        Me.hCB_10.Width = 60
        '
        'hCB_15
        '
        Me.hCB_15.HeaderText = "15"
        Me.hCB_15.Name = "hCB_15"
        Me.hCB_15.Width = 60
        '
        'hCB_20
        '
        Me.hCB_20.HeaderText = "20"
        Me.hCB_20.Name = "hCB_20"
        Me.hCB_20.Width = 60
        '
        'hCB_25
        '
        Me.hCB_25.HeaderText = "25"
        Me.hCB_25.Name = "hCB_25"
        Me.hCB_25.Width = 60
        '
        'hCB_30
        '
        Me.hCB_30.HeaderText = "30"
        Me.hCB_30.Name = "hCB_30"
        Me.hCB_30.Width = 60
        '
        'hCB_35
        '
        Me.hCB_35.HeaderText = "35"
        Me.hCB_35.Name = "hCB_35"
        Me.hCB_35.Width = 60
        '
        'hCB_40
        '
        Me.hCB_40.HeaderText = "40"
        Me.hCB_40.Name = "hCB_40"
        Me.hCB_40.Width = 60
        '
        'hCB_45
        '
        Me.hCB_45.HeaderText = "45"
        Me.hCB_45.Name = "hCB_45"
        Me.hCB_45.Width = 60
        '
        'hCB_50
        '
        Me.hCB_50.HeaderText = "50"
        Me.hCB_50.Name = "hCB_50"
        Me.hCB_50.Width = 60
        '
        'hCB_55
        '
        Me.hCB_55.HeaderText = "55"
        Me.hCB_55.Name = "hCB_55"
        Me.hCB_55.Width = 60
        '
        'tabPageHourSetting_Unit
        '
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USOIL_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_US30_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UKOIL_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UK100_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_SPX500_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NAS100_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_JPN225_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_HKG33_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GOLD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GER30_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_FRA40_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHUSD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCUSD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUS200_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USOIL_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_US30_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UKOIL_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UK100_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_SPX500_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NAS100_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_JPN225_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_HKG33_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GOLD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GER30_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_FRA40_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHUSD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHJPY_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCUSD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCJPY_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUS200_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USOIL_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_US30_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UKOIL_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UK100_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_SPX500_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NAS100_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_JPN225_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_HKG33_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GOLD_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GER30_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_FRA40_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHUSD_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHJPY_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCUSD_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCJPY_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUS200_H1)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCHF_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCAD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDUSD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPUSD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPAUD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURUSD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURGBP_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURAUD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CHFJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CADJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDUSD_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDJPY_H3)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDJPY_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCHF_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCAD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDUSD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDJPY_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPUSD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPJPY_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPAUD_H2)
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURUSD_H2)
    End Sub

End Class
