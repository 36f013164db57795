Imports OpenQA.Selenium
Imports OpenQA.Selenium.Support.UI
Imports System
Imports System.Drawing
Imports System.Media

Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()


        '各通貨プロパティへの追加
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURJPY_H2)               'EURJPY_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURGBP_H2)               'EURGBP_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURAUD_H2)               'EURAUD_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CHFJPY_H2)               'CHFJPY_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CADJPY_H2)               'CADJPY_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDUSD_H2)               'AUDUSD_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDJPY_H2)               'AUDJPY_H2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDJPY_H1)               'USDJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCHF_H1)               'USDCHF_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCAD_H1)               'USDCAD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDUSD_H1)               'NZDUSD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDJPY_H1)               'NZDJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPUSD_H1)               'GBPUSD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPJPY_H1)               'GBPJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPAUD_H1)               'GBPAUD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURUSD_H1)               'EURUSD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURJPY_H1)               'EURJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURGBP_H1)               'EURGBP_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURAUD_H1)               'EURAUD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CHFJPY_H1)               'CHFJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CADJPY_H1)               'CADJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDUSD_H1)               'AUDUSD_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDJPY_H1)               'AUDJPY_H1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USOIL_T6)               'USOIL_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USOIL_T6)                'USOIL_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USOIL_T5)               'USOIL_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USOIL_T5)                'USOIL_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USOIL_T4)               'USOIL_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USOIL_T4)                'USOIL_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USOIL_T3)               'USOIL_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USOIL_T3)                'USOIL_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USOIL_T2)               'USOIL_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USOIL_T2)                'USOIL_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USOIL_T1)               'USOIL_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USOIL_T1)                'USOIL_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDJPY_T6)              'USDJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDJPY_T6)               'USDJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDJPY_T5)              'USDJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDJPY_T5)               'USDJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDJPY_T4)              'USDJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDJPY_T4)               'USDJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDJPY_T3)              'USDJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDJPY_T3)               'USDJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDJPY_T2)              'USDJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDJPY_T2)               'USDJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDJPY_T1)              'USDJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDJPY_T1)               'USDJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USOIL)                   'USOIL
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDJPY)                  'USDJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_US30_T6)                'US30_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_US30_T6)                 'US30_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_US30_T5)                'US30_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_US30_T5)                 'US30_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_US30_T4)                'US30_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_US30_T4)                 'US30_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_US30_T3)                'US30_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_US30_T3)                 'US30_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_US30_T2)                'US30_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_US30_T2)                 'US30_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_US30_T1)                'US30_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_US30_T1)                 'US30_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCHF_T6)              'USDCHF_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCHF_T6)               'USDCHF_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCHF_T5)              'USDCHF_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCHF_T5)               'USDCHF_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCHF_T4)              'USDCHF_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCHF_T4)               'USDCHF_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCHF_T3)              'USDCHF_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCHF_T3)               'USDCHF_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCHF_T2)              'USDCHF_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCHF_T2)               'USDCHF_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCHF_T1)              'USDCHF_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCHF_T1)               'USDCHF_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_US30)                    'US30
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCHF)                  'USDCHF
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UKOIL_T6)               'UKOIL_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UKOIL_T6)                'UKOIL_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UKOIL_T5)               'UKOIL_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UKOIL_T5)                'UKOIL_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UKOIL_T4)               'UKOIL_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UKOIL_T4)                'UKOIL_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UKOIL_T3)               'UKOIL_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UKOIL_T3)                'UKOIL_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UKOIL_T2)               'UKOIL_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UKOIL_T2)                'UKOIL_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UKOIL_T1)               'UKOIL_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UKOIL_T1)                'UKOIL_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCAD_T6)              'USDCAD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCAD_T6)               'USDCAD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCAD_T5)              'USDCAD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCAD_T5)               'USDCAD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCAD_T4)              'USDCAD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCAD_T4)               'USDCAD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCAD_T3)              'USDCAD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCAD_T3)               'USDCAD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCAD_T2)              'USDCAD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCAD_T2)               'USDCAD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_USDCAD_T1)              'USDCAD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_USDCAD_T1)               'USDCAD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UKOIL)                   'UKOIL
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_USDCAD)                  'USDCAD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UK100_T6)               'UK100_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UK100_T6)                'UK100_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UK100_T5)               'UK100_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UK100_T5)                'UK100_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UK100_T4)               'UK100_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UK100_T4)                'UK100_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UK100_T3)               'UK100_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UK100_T3)                'UK100_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UK100_T2)               'UK100_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UK100_T2)                'UK100_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_UK100_T1)               'UK100_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_UK100_T1)                'UK100_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDUSD_T6)              'NZDUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDUSD_T6)               'NZDUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDUSD_T5)              'NZDUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDUSD_T5)               'NZDUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDUSD_T4)              'NZDUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDUSD_T4)               'NZDUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDUSD_T3)              'NZDUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDUSD_T3)               'NZDUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDUSD_T2)              'NZDUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDUSD_T2)               'NZDUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDUSD_T1)              'NZDUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDUSD_T1)               'NZDUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_UK100)                   'UK100
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDUSD)                  'NZDUSD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_SPX500_T6)              'SPX500_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_SPX500_T6)               'SPX500_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_SPX500_T5)              'SPX500_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_SPX500_T5)               'SPX500_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_SPX500_T4)              'SPX500_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_SPX500_T4)               'SPX500_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_SPX500_T3)              'SPX500_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_SPX500_T3)               'SPX500_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_SPX500_T2)              'SPX500_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_SPX500_T2)               'SPX500_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_SPX500_T1)              'SPX500_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_SPX500_T1)               'SPX500_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDJPY_T6)              'NZDJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDJPY_T6)               'NZDJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDJPY_T5)              'NZDJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDJPY_T5)               'NZDJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDJPY_T4)              'NZDJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDJPY_T4)               'NZDJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDJPY_T3)              'NZDJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDJPY_T3)               'NZDJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDJPY_T2)              'NZDJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDJPY_T2)               'NZDJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NZDJPY_T1)              'NZDJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NZDJPY_T1)               'NZDJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_SPX500)                  'SPX500
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NZDJPY)                  'NZDJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NAS100_T6)              'NAS100_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NAS100_T6)               'NAS100_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NAS100_T5)              'NAS100_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NAS100_T5)               'NAS100_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NAS100_T4)              'NAS100_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NAS100_T4)               'NAS100_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NAS100_T3)              'NAS100_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NAS100_T3)               'NAS100_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NAS100_T2)              'NAS100_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NAS100_T2)               'NAS100_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_NAS100_T1)              'NAS100_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_NAS100_T1)               'NAS100_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPUSD_T6)              'GBPUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPUSD_T6)               'GBPUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPUSD_T5)              'GBPUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPUSD_T5)               'GBPUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPUSD_T4)              'GBPUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPUSD_T4)               'GBPUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPUSD_T3)              'GBPUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPUSD_T3)               'GBPUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPUSD_T2)              'GBPUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPUSD_T2)               'GBPUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPUSD_T1)              'GBPUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPUSD_T1)               'GBPUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_NAS100)                  'NAS100
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPUSD)                  'GBPUSD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_JPN225_T6)              'JPN225_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_JPN225_T6)               'JPN225_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_JPN225_T5)              'JPN225_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_JPN225_T5)               'JPN225_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_JPN225_T4)              'JPN225_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_JPN225_T4)               'JPN225_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_JPN225_T3)              'JPN225_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_JPN225_T3)               'JPN225_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_JPN225_T2)              'JPN225_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_JPN225_T2)               'JPN225_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_JPN225_T1)              'JPN225_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_JPN225_T1)               'JPN225_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPJPY_T6)              'GBPJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPJPY_T6)               'GBPJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPJPY_T5)              'GBPJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPJPY_T5)               'GBPJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPJPY_T4)              'GBPJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPJPY_T4)               'GBPJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPJPY_T3)              'GBPJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPJPY_T3)               'GBPJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPJPY_T2)              'GBPJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPJPY_T2)               'GBPJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPJPY_T1)              'GBPJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPJPY_T1)               'GBPJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_JPN225)                  'JPN225
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPJPY)                  'GBPJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_HKG33_T6)               'HKG33_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_HKG33_T6)                'HKG33_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_HKG33_T5)               'HKG33_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_HKG33_T5)                'HKG33_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_HKG33_T4)               'HKG33_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_HKG33_T4)                'HKG33_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_HKG33_T3)               'HKG33_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_HKG33_T3)                'HKG33_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_HKG33_T2)               'HKG33_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_HKG33_T2)                'HKG33_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_HKG33_T1)               'HKG33_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_HKG33_T1)                'HKG33_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPAUD_T6)              'GBPAUD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPAUD_T6)               'GBPAUD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPAUD_T5)              'GBPAUD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPAUD_T5)               'GBPAUD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPAUD_T4)              'GBPAUD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPAUD_T4)               'GBPAUD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPAUD_T3)              'GBPAUD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPAUD_T3)               'GBPAUD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPAUD_T2)              'GBPAUD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPAUD_T2)               'GBPAUD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GBPAUD_T1)              'GBPAUD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GBPAUD_T1)               'GBPAUD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_HKG33)                   'HKG33
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GBPAUD)                  'GBPAUD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GOLD_T6)                'GOLD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GOLD_T6)                 'GOLD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GOLD_T5)                'GOLD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GOLD_T5)                 'GOLD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GOLD_T4)                'GOLD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GOLD_T4)                 'GOLD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GOLD_T3)                'GOLD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GOLD_T3)                 'GOLD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GOLD_T2)                'GOLD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GOLD_T2)                 'GOLD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GOLD_T1)                'GOLD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GOLD_T1)                 'GOLD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURUSD_T6)              'EURUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURUSD_T6)               'EURUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURUSD_T5)              'EURUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURUSD_T5)               'EURUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURUSD_T4)              'EURUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURUSD_T4)               'EURUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURUSD_T3)              'EURUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURUSD_T3)               'EURUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURUSD_T2)              'EURUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURUSD_T2)               'EURUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURUSD_T1)              'EURUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURUSD_T1)               'EURUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GOLD)                    'GOLD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURUSD)                  'EURUSD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GER30_T6)               'GER30_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GER30_T6)                'GER30_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GER30_T5)               'GER30_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GER30_T5)                'GER30_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GER30_T4)               'GER30_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GER30_T4)                'GER30_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GER30_T3)               'GER30_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GER30_T3)                'GER30_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GER30_T2)               'GER30_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GER30_T2)                'GER30_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_GER30_T1)               'GER30_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_GER30_T1)                'GER30_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURJPY_T6)              'EURJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURJPY_T6)               'EURJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURJPY_T5)              'EURJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURJPY_T5)               'EURJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURJPY_T4)              'EURJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURJPY_T4)               'EURJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURJPY_T3)              'EURJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURJPY_T3)               'EURJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURJPY_T2)              'EURJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURJPY_T2)               'EURJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURJPY_T1)              'EURJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURJPY_T1)               'EURJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_GER30)                   'GER30
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURJPY)                  'EURJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_FRA40_T6)               'FRA40_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_FRA40_T6)                'FRA40_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_FRA40_T5)               'FRA40_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_FRA40_T5)                'FRA40_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_FRA40_T4)               'FRA40_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_FRA40_T4)                'FRA40_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_FRA40_T3)               'FRA40_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_FRA40_T3)                'FRA40_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_FRA40_T2)               'FRA40_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_FRA40_T2)                'FRA40_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_FRA40_T1)               'FRA40_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_FRA40_T1)                'FRA40_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURGBP_T6)              'EURGBP_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURGBP_T6)               'EURGBP_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURGBP_T5)              'EURGBP_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURGBP_T5)               'EURGBP_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURGBP_T4)              'EURGBP_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURGBP_T4)               'EURGBP_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURGBP_T3)              'EURGBP_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURGBP_T3)               'EURGBP_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURGBP_T2)              'EURGBP_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURGBP_T2)               'EURGBP_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURGBP_T1)              'EURGBP_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURGBP_T1)               'EURGBP_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_FRA40)                   'FRA40
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURGBP)                  'EURGBP
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHUSD_T6)              'ETHUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHUSD_T6)               'ETHUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHUSD_T5)              'ETHUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHUSD_T5)               'ETHUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHUSD_T4)              'ETHUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHUSD_T4)               'ETHUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHUSD_T3)              'ETHUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHUSD_T3)               'ETHUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHUSD_T2)              'ETHUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHUSD_T2)               'ETHUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHUSD_T1)              'ETHUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHUSD_T1)               'ETHUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURAUD_T6)              'EURAUD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURAUD_T6)               'EURAUD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURAUD_T5)              'EURAUD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURAUD_T5)               'EURAUD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURAUD_T4)              'EURAUD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURAUD_T4)               'EURAUD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURAUD_T3)              'EURAUD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURAUD_T3)               'EURAUD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURAUD_T2)              'EURAUD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURAUD_T2)               'EURAUD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_EURAUD_T1)              'EURAUD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_EURAUD_T1)               'EURAUD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHUSD)                  'ETHUSD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_EURAUD)                  'EURAUD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHJPY_T6)              'ETHJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHJPY_T6)               'ETHJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHJPY_T5)              'ETHJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHJPY_T5)               'ETHJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHJPY_T4)              'ETHJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHJPY_T4)               'ETHJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHJPY_T3)              'ETHJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHJPY_T3)               'ETHJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHJPY_T2)              'ETHJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHJPY_T2)               'ETHJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_ETHJPY_T1)              'ETHJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_ETHJPY_T1)               'ETHJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CHFJPY_T6)              'CHFJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CHFJPY_T6)               'CHFJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CHFJPY_T5)              'CHFJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CHFJPY_T5)               'CHFJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CHFJPY_T4)              'CHFJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CHFJPY_T4)               'CHFJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CHFJPY_T3)              'CHFJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CHFJPY_T3)               'CHFJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CHFJPY_T2)              'CHFJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CHFJPY_T2)               'CHFJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CHFJPY_T1)              'CHFJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CHFJPY_T1)               'CHFJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_ETHJPY)                  'ETHJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CHFJPY)                  'CHFJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCUSD_T6)              'BTCUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCUSD_T6)               'BTCUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCUSD_T5)              'BTCUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCUSD_T5)               'BTCUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCUSD_T4)              'BTCUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCUSD_T4)               'BTCUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCUSD_T3)              'BTCUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCUSD_T3)               'BTCUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCUSD_T2)              'BTCUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCUSD_T2)               'BTCUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCUSD_T1)              'BTCUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCUSD_T1)               'BTCUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CADJPY_T6)              'CADJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CADJPY_T6)               'CADJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CADJPY_T5)              'CADJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CADJPY_T5)               'CADJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CADJPY_T4)              'CADJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CADJPY_T4)               'CADJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CADJPY_T3)              'CADJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CADJPY_T3)               'CADJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CADJPY_T2)              'CADJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CADJPY_T2)               'CADJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_CADJPY_T1)              'CADJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_CADJPY_T1)               'CADJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCUSD)                  'BTCUSD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_CADJPY)                  'CADJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCJPY_T6)              'BTCJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCJPY_T6)               'BTCJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCJPY_T5)              'BTCJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCJPY_T5)               'BTCJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCJPY_T4)              'BTCJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCJPY_T4)               'BTCJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCJPY_T3)              'BTCJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCJPY_T3)               'BTCJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCJPY_T2)              'BTCJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCJPY_T2)               'BTCJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_BTCJPY_T1)              'BTCJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_BTCJPY_T1)               'BTCJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDUSD_T6)              'AUDUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDUSD_T6)               'AUDUSD_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDUSD_T5)              'AUDUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDUSD_T5)               'AUDUSD_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDUSD_T4)              'AUDUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDUSD_T4)               'AUDUSD_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDUSD_T3)              'AUDUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDUSD_T3)               'AUDUSD_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDUSD_T2)              'AUDUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDUSD_T2)               'AUDUSD_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDUSD_T1)              'AUDUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDUSD_T1)               'AUDUSD_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_BTCJPY)                  'BTCJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDUSD)                  'AUDUSD
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol32_Time3)                 'Time3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUS200_T6)              'AUS200_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUS200_T6)               'AUS200_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUS200_T5)              'AUS200_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUS200_T5)               'AUS200_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol32_Time2)                 'Time2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUS200_T4)              'AUS200_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUS200_T4)               'AUS200_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUS200_T3)              'AUS200_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUS200_T3)               'AUS200_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol32_Time1)                 'Time1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUS200_T2)              'AUS200_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUS200_T2)               'AUS200_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUS200_T1)              'AUS200_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUS200_T1)               'AUS200_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol16_Time3)                 'Time3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDJPY_T6)              'AUDJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDJPY_T6)               'AUDJPY_T6
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDJPY_T5)              'AUDJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDJPY_T5)               'AUDJPY_T5
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol16_Time2)                 'Time2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDJPY_T4)              'AUDJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDJPY_T4)               'AUDJPY_T4
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDJPY_T3)              'AUDJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDJPY_T3)               'AUDJPY_T3
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol16_Time1)                 'Time1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDJPY_T2)              'AUDJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDJPY_T2)               'AUDJPY_T2
        Me.tabPageHourSetting_Unit.Controls.Add(Me.tbTimeSymbol_AUDJPY_T1)              'AUDJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.pTimeSymbol_AUDJPY_T1)               'AUDJPY_T1
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUS200)                  'AUS200
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol32)                       'Symbol
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol_AUDJPY)                  'AUDJPY
        Me.tabPageHourSetting_Unit.Controls.Add(Me.lTimeSymbol16)                       'Symbol
        Me.tabPageHourSetting_Unit.Location = New System.Drawing.Point(4, 23)
        Me.tabPageHourSetting_Unit.Name = "tabPageHourSetting_Unit"
        Me.tabPageHourSetting_Unit.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageHourSetting_Unit.Size = New System.Drawing.Size(971, 634)
        Me.tabPageHourSetting_Unit.TabIndex = 4
        Me.tabPageHourSetting_Unit.Text = "　時間設定（個別稼働）　"
        Me.tabPageHourSetting_Unit.UseVisualStyleBackColor = True
        '
        'lTimeSymbol_USOIL_H3
        '
        Me.lTimeSymbol_USOIL_H3.AutoSize = True
        Me.lTimeSymbol_USOIL_H3.Location = New System.Drawing.Point(873, 523)
        Me.lTimeSymbol_USOIL_H3.Name = "lTimeSymbol_USOIL_H3"
        Me.lTimeSymbol_USOIL_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USOIL_H3.TabIndex = 650
        Me.lTimeSymbol_USOIL_H3.Text = "～"
        '
        'lTimeSymbol_US30_H3
        '
        Me.lTimeSymbol_US30_H3.AutoSize = True
        Me.lTimeSymbol_US30_H3.Location = New System.Drawing.Point(873, 492)
        Me.lTimeSymbol_US30_H3.Name = "lTimeSymbol_US30_H3"
        Me.lTimeSymbol_US30_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_US30_H3.TabIndex = 649
        Me.lTimeSymbol_US30_H3.Text = "～"
        '
        'lTimeSymbol_UKOIL_H3
        '
        Me.lTimeSymbol_UKOIL_H3.AutoSize = True
        Me.lTimeSymbol_UKOIL_H3.Location = New System.Drawing.Point(873, 461)
        Me.lTimeSymbol_UKOIL_H3.Name = "lTimeSymbol_UKOIL_H3"
        Me.lTimeSymbol_UKOIL_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_UKOIL_H3.TabIndex = 648
        Me.lTimeSymbol_UKOIL_H3.Text = "～"
        '
        'lTimeSymbol_UK100_H3
        '
        Me.lTimeSymbol_UK100_H3.AutoSize = True
        Me.lTimeSymbol_UK100_H3.Location = New System.Drawing.Point(873, 430)
        Me.lTimeSymbol_UK100_H3.Name = "lTimeSymbol_UK100_H3"
        Me.lTimeSymbol_UK100_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_UK100_H3.TabIndex = 647
        Me.lTimeSymbol_UK100_H3.Text = "～"
        '
        'lTimeSymbol_SPX500_H3
        '
        Me.lTimeSymbol_SPX500_H3.AutoSize = True
        Me.lTimeSymbol_SPX500_H3.Location = New System.Drawing.Point(873, 399)
        Me.lTimeSymbol_SPX500_H3.Name = "lTimeSymbol_SPX500_H3"
        Me.lTimeSymbol_SPX500_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_SPX500_H3.TabIndex = 646
        Me.lTimeSymbol_SPX500_H3.Text = "～"
        '
        'lTimeSymbol_NAS100_H3
        '
        Me.lTimeSymbol_NAS100_H3.AutoSize = True
        Me.lTimeSymbol_NAS100_H3.Location = New System.Drawing.Point(873, 368)
        Me.lTimeSymbol_NAS100_H3.Name = "lTimeSymbol_NAS100_H3"
        Me.lTimeSymbol_NAS100_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_NAS100_H3.TabIndex = 645
        Me.lTimeSymbol_NAS100_H3.Text = "～"
        '
        'lTimeSymbol_JPN225_H3
        '
        Me.lTimeSymbol_JPN225_H3.AutoSize = True
        Me.lTimeSymbol_JPN225_H3.Location = New System.Drawing.Point(873, 337)
        Me.lTimeSymbol_JPN225_H3.Name = "lTimeSymbol_JPN225_H3"
        Me.lTimeSymbol_JPN225_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_JPN225_H3.TabIndex = 644
        Me.lTimeSymbol_JPN225_H3.Text = "～"
        '
        'lTimeSymbol_HKG33_H3
        '
        Me.lTimeSymbol_HKG33_H3.AutoSize = True
        Me.lTimeSymbol_HKG33_H3.Location = New System.Drawing.Point(873, 306)
        Me.lTimeSymbol_HKG33_H3.Name = "lTimeSymbol_HKG33_H3"
        Me.lTimeSymbol_HKG33_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_HKG33_H3.TabIndex = 643
        Me.lTimeSymbol_HKG33_H3.Text = "～"
        '
        'lTimeSymbol_GOLD_H3
        '
        Me.lTimeSymbol_GOLD_H3.AutoSize = True
        Me.lTimeSymbol_GOLD_H3.Location = New System.Drawing.Point(873, 275)
        Me.lTimeSymbol_GOLD_H3.Name = "lTimeSymbol_GOLD_H3"
        Me.lTimeSymbol_GOLD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GOLD_H3.TabIndex = 642
        Me.lTimeSymbol_GOLD_H3.Text = "～"
        '
        'lTimeSymbol_GER30_H3
        '
        Me.lTimeSymbol_GER30_H3.AutoSize = True
        Me.lTimeSymbol_GER30_H3.Location = New System.Drawing.Point(873, 244)
        Me.lTimeSymbol_GER30_H3.Name = "lTimeSymbol_GER30_H3"
        Me.lTimeSymbol_GER30_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_GER30_H3.TabIndex = 641
        Me.lTimeSymbol_GER30_H3.Text = "～"
        '
        'lTimeSymbol_FRA40_H3
        '
        Me.lTimeSymbol_FRA40_H3.AutoSize = True
        Me.lTimeSymbol_FRA40_H3.Location = New System.Drawing.Point(873, 213)
        Me.lTimeSymbol_FRA40_H3.Name = "lTimeSymbol_FRA40_H3"
        Me.lTimeSymbol_FRA40_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_FRA40_H3.TabIndex = 640
        Me.lTimeSymbol_FRA40_H3.Text = "～"
        '
        'lTimeSymbol_ETHUSD_H3
        '
        Me.lTimeSymbol_ETHUSD_H3.AutoSize = True
        Me.lTimeSymbol_ETHUSD_H3.Location = New System.Drawing.Point(873, 182)
        Me.lTimeSymbol_ETHUSD_H3.Name = "lTimeSymbol_ETHUSD_H3"
        Me.lTimeSymbol_ETHUSD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_ETHUSD_H3.TabIndex = 639
        Me.lTimeSymbol_ETHUSD_H3.Text = "～"
        '
        'lTimeSymbol_ETHJPY_H3
        '
        Me.lTimeSymbol_ETHJPY_H3.AutoSize = True
        Me.lTimeSymbol_ETHJPY_H3.Location = New System.Drawing.Point(873, 151)
        Me.lTimeSymbol_ETHJPY_H3.Name = "lTimeSymbol_ETHJPY_H3"
        Me.lTimeSymbol_ETHJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_ETHJPY_H3.TabIndex = 638
        Me.lTimeSymbol_ETHJPY_H3.Text = "～"
        '
        'lTimeSymbol_BTCUSD_H3
        '
        Me.lTimeSymbol_BTCUSD_H3.AutoSize = True
        Me.lTimeSymbol_BTCUSD_H3.Location = New System.Drawing.Point(873, 120)
        Me.lTimeSymbol_BTCUSD_H3.Name = "lTimeSymbol_BTCUSD_H3"
        Me.lTimeSymbol_BTCUSD_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_BTCUSD_H3.TabIndex = 637
        Me.lTimeSymbol_BTCUSD_H3.Text = "～"
        '
        'lTimeSymbol_BTCJPY_H3
        '
        Me.lTimeSymbol_BTCJPY_H3.AutoSize = True
        Me.lTimeSymbol_BTCJPY_H3.Location = New System.Drawing.Point(873, 89)
        Me.lTimeSymbol_BTCJPY_H3.Name = "lTimeSymbol_BTCJPY_H3"
        Me.lTimeSymbol_BTCJPY_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_BTCJPY_H3.TabIndex = 636
        Me.lTimeSymbol_BTCJPY_H3.Text = "～"
        '
        'lTimeSymbol_AUS200_H3
        '
        Me.lTimeSymbol_AUS200_H3.AutoSize = True
        Me.lTimeSymbol_AUS200_H3.Location = New System.Drawing.Point(873, 58)
        Me.lTimeSymbol_AUS200_H3.Name = "lTimeSymbol_AUS200_H3"
        Me.lTimeSymbol_AUS200_H3.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_AUS200_H3.TabIndex = 635
        Me.lTimeSymbol_AUS200_H3.Text = "～"
        '
        'lTimeSymbol_USOIL_H2
        '
        Me.lTimeSymbol_USOIL_H2.AutoSize = True
        Me.lTimeSymbol_USOIL_H2.Location = New System.Drawing.Point(753, 523)
        Me.lTimeSymbol_USOIL_H2.Name = "lTimeSymbol_USOIL_H2"
        Me.lTimeSymbol_USOIL_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_USOIL_H2.TabIndex = 634
        Me.lTimeSymbol_USOIL_H2.Text = "～"
        '
        'lTimeSymbol_US30_H2
        '
        Me.lTimeSymbol_US30_H2.AutoSize = True
        Me.lTimeSymbol_US30_H2.Location = New System.Drawing.Point(753, 492)
        Me.lTimeSymbol_US30_H2.Name = "lTimeSymbol_US30_H2"
        Me.lTimeSymbol_US30_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_US30_H2.TabIndex = 633
        Me.lTimeSymbol_US30_H2.Text = "～"
        '
        'lTimeSymbol_UKOIL_H2
        '
        Me.lTimeSymbol_UKOIL_H2.AutoSize = True
        Me.lTimeSymbol_UKOIL_H2.Location = New System.Drawing.Point(753, 461)
        Me.lTimeSymbol_UKOIL_H2.Name = "lTimeSymbol_UKOIL_H2"
        Me.lTimeSymbol_UKOIL_H2.Size = New System.Drawing.Size(17, 14)
        Me.lTimeSymbol_UKOIL_H2.TabIndex = 632
    End Sub
End Class
