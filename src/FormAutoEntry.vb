Imports System.Data.OleDb
Imports System.Security.Cryptography

Imports OpenQA.Selenium

Imports OpenQA.Selenium.Support.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means a method in this class can hook this label's events with a Handles clause,
    ''' and assigning a new control to the field moves those handlers to it. Together with
    ''' lTimeSymbol16, lTimeSymbol16_Time1 to Time3 and lTimeSymbol32_Time1 to Time3, these are the
    ''' only time labels whose names carry a number instead of a symbol.
    ''' </summary>
    Friend WithEvents lTimeSymbol32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Names follow fixed patterns: lTimeSymbol_ plus the symbol for the row label, tb and p plus
    ''' _T1 to _T6 for the time fields, and _H1 to _H3 for the H labels. Code that builds a name
    ''' string and looks the control up with Controls.Find matches it against each control's Name
    ''' property, not the field name, and searches nested containers only when searchAllChildren is
    ''' True.
    ''' </summary>
    Friend WithEvents lTimeSymbol_AUDJPY As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each symbol gets six time text boxes, T1 to T6, each with its own p label, plus three H
    ''' labels. For 32 symbols that is 192 text boxes and 96 H labels.
    ''' </summary>
    Friend WithEvents tbTimeSymbol_AUDJPY_T1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The p label and the tb text box share the same suffix, so one index from 1 to 6 selects
    ''' both. A name built as "tbTimeSymbol_AUDJPY_T" &amp; i reaches the matching label once "tb"
    ''' is swapped for "p".
    ''' </summary>
    Friend WithEvents pTimeSymbol_AUDJPY_T1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol32_Time3 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is never Nothing; a cleared box gives an empty string. A time typed here must
    ''' be parsed before use, and TryParse returns False instead of throwing on an empty or
    ''' malformed entry.
    ''' </summary>
    Friend WithEvents tbTimeSymbol_AUS200_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUS200_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUS200_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUS200_T5 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol32_Time2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUS200_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUS200_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUS200_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUS200_T3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol32_Time1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUS200_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUS200_T2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Within each symbol, T1 is declared after T6 to T2. Declaration order has no effect on tab
    ''' order or placement, which come from each control's TabIndex and Location.
    ''' </summary>
    Friend WithEvents tbTimeSymbol_AUS200_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUS200_T1 As System.Windows.Forms.Label
    ''' <summary>
    ''' lTimeSymbol16_Time1 to Time3 are declared beside the AUDJPY fields, and lTimeSymbol32_Time1
    ''' to Time3 beside the AUS200 fields. AUDJPY and AUS200 are the last symbols in the two groups
    ''' of sixteen listed in the H3 blocks.
    ''' </summary>
    Friend WithEvents lTimeSymbol16_Time3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUDJPY_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUDJPY_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUDJPY_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUDJPY_T5 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol16_Time2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUDJPY_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUDJPY_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUDJPY_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUDJPY_T3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol16_Time1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_AUDJPY_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_AUDJPY_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USOIL_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USOIL_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USOIL_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USOIL_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USOIL_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USOIL_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USOIL_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USOIL_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USOIL_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USOIL_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USOIL_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USOIL_T1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDJPY_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDJPY_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDJPY_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDJPY_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDJPY_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDJPY_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDJPY_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDJPY_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDJPY_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDJPY_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDJPY_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDJPY_T1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row labels are declared in pairs, one symbol from each group of sixteen, for example USOIL
    ''' with USDJPY, US30 with USDCHF, UKOIL with USDCAD, UK100 with NZDUSD, SPX500 with NZDJPY and
    ''' BTCJPY with AUDUSD. In each pair the first symbol is from the USOIL to AUS200 group and the
    ''' second is from the USDJPY to AUDJPY group.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USOIL As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDJPY As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_US30_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_US30_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_US30_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_US30_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_US30_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_US30_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_US30_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_US30_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_US30_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_US30_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_US30_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_US30_T1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCHF_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCHF_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCHF_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCHF_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCHF_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCHF_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCHF_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCHF_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCHF_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCHF_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCHF_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCHF_T1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The US30 row follows the same six-field layout as the other symbols. Any loop that walks T1
    ''' to T6 for all symbols must find six tb and six p controls under this name or it fails on
    ''' this row.
    ''' </summary>
    Friend WithEvents lTimeSymbol_US30 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCHF As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UKOIL_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UKOIL_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UKOIL_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UKOIL_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UKOIL_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UKOIL_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UKOIL_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UKOIL_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UKOIL_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UKOIL_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UKOIL_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UKOIL_T1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCAD_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCAD_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCAD_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCAD_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCAD_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCAD_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCAD_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCAD_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCAD_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCAD_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_USDCAD_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_USDCAD_T1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UKOIL As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCAD As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UK100_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UK100_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UK100_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UK100_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UK100_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UK100_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UK100_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UK100_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UK100_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UK100_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_UK100_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_UK100_T1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDUSD_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDUSD_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDUSD_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDUSD_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDUSD_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDUSD_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDUSD_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDUSD_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDUSD_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDUSD_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDUSD_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDUSD_T1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A change to a symbol's name must be made in the row label, in all twelve tb and p fields and
    ''' in all three H labels. Any string that builds these names must change as well, or the lookup
    ''' finds nothing at run time.
    ''' </summary>
    Friend WithEvents lTimeSymbol_UK100 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDUSD As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_SPX500_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_SPX500_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_SPX500_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_SPX500_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_SPX500_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_SPX500_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_SPX500_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_SPX500_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_SPX500_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_SPX500_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_SPX500_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_SPX500_T1 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDJPY_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDJPY_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDJPY_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDJPY_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDJPY_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDJPY_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDJPY_T3 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDJPY_T3 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDJPY_T2 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDJPY_T2 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NZDJPY_T1 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NZDJPY_T1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_SPX500 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDJPY As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NAS100_T6 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NAS100_T6 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NAS100_T5 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NAS100_T5 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NAS100_T4 As System.Windows.Forms.TextBox
    Friend WithEvents pTimeSymbol_NAS100_T4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeSymbol_NAS100_T3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BTCJPY and AUDUSD are each the fifteenth symbol of their group in the H3 lists, and here
    ''' they form one more cross-group pair.
    ''' </summary>
    Friend WithEvents lTimeSymbol_BTCJPY As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUDUSD As System.Windows.Forms.Label
    ''' <summary>
    ''' Real and demo login form a radio pair declared with pLoginMode. Both must stay in that one
    ''' panel for the choice to be exclusive.
    ''' </summary>
    Friend WithEvents pLoginMode As System.Windows.Forms.Panel
    ''' <summary>
    ''' Changing the selection raises CheckedChanged on both radio buttons, on the one turned on and
    ''' on the one turned off. A shared handler therefore runs twice per click and should act only
    ''' when its sender's Checked is True.
    ''' </summary>
    Friend WithEvents rbLoginReal As System.Windows.Forms.RadioButton
    Friend WithEvents rbLoginDemo As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is chosen, so code reading this setting must check for -1
    ''' before it uses SelectedItem or SelectedValue.
    ''' </summary>
    Friend WithEvents cmbMartinTiming As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Although it has the p prefix, pMartinTiming is a Label, as are the pTimeSymbol fields. Of
    ''' the p-prefixed fields, only pLoginMode is a Panel.
    ''' </summary>
    Friend WithEvents pMartinTiming As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndexChanged also fires when code sets SelectedIndex. Restoring saved settings into
    ''' this box therefore runs any handler exactly as a user's choice would.
    ''' </summary>
    Friend WithEvents cmbParlayTiming As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLineNotifyContent As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is the only group-B H1 label declared outside the H1 block below, which holds the other
    ''' fifteen. Code that collects labels by name still finds it, but a list copied from that block
    ''' by hand would leave out AUDJPY.
    ''' </summary>
    Friend WithEvents lTimeSymbol_AUDJPY_H1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This H3 block has sixteen labels, from USOIL to AUS200. The H2 and H1 blocks after it list
    ''' the same sixteen symbols in the same order, so one list of symbol names covers all three.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USOIL_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_US30_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UKOIL_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UK100_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_SPX500_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NAS100_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_JPN225_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_HKG33_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GOLD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GER30_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_FRA40_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_ETHUSD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_ETHJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_BTCUSD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_BTCJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUS200_H3 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are the H2 labels for the same sixteen symbols, from USOIL to AUS200.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USOIL_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_US30_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UKOIL_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UK100_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_SPX500_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NAS100_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_JPN225_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_HKG33_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GOLD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GER30_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_FRA40_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_ETHUSD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_ETHJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_BTCUSD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_BTCJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUS200_H2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The H1 block for this group ends with AUS200, as the H3 and H2 blocks do.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USOIL_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_US30_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UKOIL_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_UK100_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_SPX500_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NAS100_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_JPN225_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_HKG33_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GOLD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GER30_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_FRA40_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_ETHUSD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_ETHJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_BTCUSD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_BTCJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUS200_H1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This second group of sixteen runs from USDJPY to AUDJPY and shares no symbol with the first
    ''' group. Together they make 32 symbols, with 32 H3 labels across the two blocks.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USDJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCHF_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCAD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDUSD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPUSD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPAUD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURUSD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURGBP_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURAUD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_CHFJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_CADJPY_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUDUSD_H3 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUDJPY_H3 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are the H2 labels for the USDJPY to AUDJPY group, in the same order as its H3 block.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USDJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCHF_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCAD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDUSD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPUSD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPAUD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURUSD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURGBP_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURAUD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_CHFJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_CADJPY_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUDUSD_H2 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUDJPY_H2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are the H1 labels for the USDJPY to AUDJPY group. Only fifteen are declared here,
    ''' because AUDJPY's H1 label is declared further up.
    ''' </summary>
    Friend WithEvents lTimeSymbol_USDJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCHF_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_USDCAD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDUSD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_NZDJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPUSD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_GBPAUD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURUSD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURGBP_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_EURAUD_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_CHFJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_CADJPY_H1 As System.Windows.Forms.Label
    Friend WithEvents lTimeSymbol_AUDUSD_H1 As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriorityRemarks As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriority As System.Windows.Forms.Label
    ''' <summary>
    ''' There are six priority combo boxes, numbered 1 to 6, each matched by number to a label from
    ''' lEntrySymbolPriority_1 to _6. Only _1 is declared here; _2 to _6 follow below in reverse
    ''' order.
    ''' </summary>
    Friend WithEvents cmbEntrySymbolPriority_1 As System.Windows.Forms.ComboBox
    Friend WithEvents lEntrySymbolPriority_6 As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriority_5 As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriority_4 As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriority_3 As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriority_2 As System.Windows.Forms.Label
    Friend WithEvents lEntrySymbolPriority_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the combo boxes are declared from 6 down to 2, an array filled in priority order
    ''' must list them 1 to 6 explicitly and not copy this sequence.
    ''' </summary>
    Friend WithEvents cmbEntrySymbolPriority_6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEntrySymbolPriority_5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEntrySymbolPriority_4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEntrySymbolPriority_3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEntrySymbolPriority_2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The operating-hours grid has a text column, then hCB_All, then twelve check box columns in
    ''' five-minute steps from hCB_00 to hCB_55. These twelve are the column range 2 to 13 set by
    ''' the constants further down.
    ''' </summary>
    Friend WithEvents hHour_00 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' In an unbound grid a new check box cell's Value is Nothing, not False. Reading it with a
    ''' plain cast can fail, so the value needs a Nothing check first, or CBool, which turns Nothing
    ''' into False.
    ''' </summary>
    Friend WithEvents hCB_All As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A click in a check box cell is only committed when the cell leaves edit mode, and
    ''' CellValueChanged fires only after that. Code that must react at once has to call CommitEdit
    ''' from CurrentCellDirtyStateChanged.
    ''' </summary>
    Friend WithEvents hCB_00 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_05 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_30 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_35 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_40 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_45 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents hCB_50 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' With the columns in the order given above, minute m maps to column OpeHoursTStartColumNo + m
    ''' \ 5. For example, minute 35 gives 2 + 7 = 9, and minute 55 gives 13, which equals
    ''' OpeHoursTEndColumNo.
    ''' </summary>
    Friend WithEvents hCB_55 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' These buttons and the TransInfo buttons below are WithEvents, so their work is done in
    ''' methods marked with Handles clauses such as btnParamSave.Click. If a field is renamed
    ''' without updating its Handles clause, the build fails.
    ''' </summary>
    Friend WithEvents btnParamSave As System.Windows.Forms.Button
    Friend WithEvents btnParamRead As System.Windows.Forms.Button
    Friend WithEvents btnTransInfoSave As System.Windows.Forms.Button
    Friend WithEvents btnTransInfoRead As System.Windows.Forms.Button
    ''' <summary>
    ''' btnTransInfoClear is declared with btnTransInfoSave and btnTransInfoRead. Like them, it acts
    ''' only through whatever method handles its Click event.
    ''' </summary>
    Friend WithEvents btnTransInfoClear As System.Windows.Forms.Button
    ''' <summary>
    ''' The entry grid has 20 columns. Code that reads cells by index depends on the columns' order
    ''' in the grid, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents hEntryNo As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DataGridViewRow.Cells also accepts a column name. A name lookup keeps working after columns
    ''' are reordered, as long as the string matches the column's Name property exactly.
    ''' </summary>
    Friend WithEvents hMT4CooperationInfo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntrySymbol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryKind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntrySpread As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryHighLow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryMT4Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryPurchasePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryJudgePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryMoney As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryPayout As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A text box column can hold any object as a cell value. A time stored as a String must be
    ''' parsed back before it is compared, while a Date is shown using the column's format.
    ''' </summary>
    Friend WithEvents hEntryStartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryEndTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryTransNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hMartinParlayPrevNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hEntryTransInfo As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Values read from these count cells are Object. CInt turns Nothing into 0, but throws on
    ''' DBNull.Value or an empty string, so an unset cell needs a check before the conversion.
    ''' </summary>
    Friend WithEvents hMartinCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hParlayCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hHLStartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hHLEndTime As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Version.Parse reads each part as a whole number. "1.00" and "1.0" therefore compare as
    ''' equal, and "1.10" has Minor 10, which ranks it above "1.9" with Minor 9.
    ''' </summary>
    Friend WithEvents btnVerCheck As System.Windows.Forms.Button

    ''' <summary>
    ''' ToolVersion is text, so compared as a string "1.10" sorts before "1.9". Parse it before any
    ''' ordering check.
    ''' </summary>
    Const ToolVersion As String = "1.00"

    'セキュリティプロトコルの設定
    Const Tls11 As NET.SecurityProtocolType = NET.SecurityProtocolType.Tls11
    ''' <summary>
    ''' SecurityProtocolType values are bit flags, so Tls11 Or Tls12 enables both at once.
    ''' </summary>
    Const Tls12 As NET.SecurityProtocolType = NET.SecurityProtocolType.Tls12

    '運用時間設定_行定数定義
    Const OpeHoursStartTimeNo = &H0
    ''' <summary>
    ''' &amp;H17 is 23, so the rows run from 0 to 23 inclusive, 24 in all. A loop written as For i =
    ''' OpeHoursStartTimeNo To OpeHoursEndTimeRowNo covers every row, while one that stops before
    ''' the end value skips the last row.
    ''' </summary>
    Const OpeHoursEndTimeRowNo = &H17

    '運用時間設定_列定義
    Const OpeHoursTAllColumNo = &H1
    ''' <summary>
    ''' Column 1 is OpeHoursTAllColumNo above. The per-slot columns run from &amp;H2 to &amp;HD,
    ''' which is 2 to 13 inclusive, 12 columns, the same count as the check box columns hCB_00 to
    ''' hCB_55.
    ''' </summary>
    Const OpeHoursTStartColumNo = &H2
    ''' <summary>
    ''' Column 0 lies outside both ranges. If the grid's columns are reordered or one is added in
    ''' front, all three column numbers must move with them.
    ''' </summary>
    Const OpeHoursTEndColumNo = &HD

    ' コンボボックスの定数
    Const CMB_COL_NAME = "name"
    ''' <summary>
    ''' Combo box data is keyed by these two strings. A misspelt or changed name is only found when
    ''' the lookup runs, not when the project builds.
    ''' </summary>
    Const CMB_COL_VALUE = "value"

    'DB手入力_登録内容

    '各通貨ごとのオブジェクト定義配列作成
    Public LabelSymbolAry() As Label
    ''' <summary>
    ''' These arrays are also declared without bounds and stay Nothing until assigned. An element
    ''' holds a reference, so setting a property through the array changes the control on the form
    ''' itself.
    ''' </summary>
    Public CmbETimeAry() As ComboBox
    ''' <summary>
    ''' An array declared with empty parentheses gets its size from ReDim or an array literal. ReDim
    ''' without Preserve throws away any references already stored in it.
    ''' </summary>
    Public CmbSpreadAry() As ComboBox
    ''' <summary>
    ''' Code that uses these arrays must test them for Nothing first. For Each over Nothing throws
    ''' NullReferenceException, and UBound on Nothing throws ArgumentNullException.
    ''' </summary>
    Public CmbEDirAry() As ComboBox
    ''' <summary>
    ''' The bound in ReDim is the last index, not the count. ReDim CmbEPriorityAry(5) gives six
    ''' elements, indexed 0 to 5, which is enough for the six priority combo boxes.
    ''' </summary>
    Public CmbEPriorityAry() As ComboBox

    ' パラメーター引継ぎ用配列
    Public TbParamAry() As TextBox
    ''' <summary>
    ''' These are Public so other code in the project can read and fill them. Like the arrays above,
    ''' each is Nothing until assigned.
    ''' </summary>
    Public CmbParamAry() As ComboBox
    ''' <summary>
    ''' Setting Checked to True on a radio button clears the others in its container, but setting
    ''' one to False does not check its partner. Restoring saved radio states therefore works by
    ''' setting the True one.
    ''' </summary>
    Public RadioBtnParamAry() As RadioButton
    ''' <summary>
    ''' The day check boxes number six, with Saturday and Sunday sharing one, so an array holding
    ''' all of them has six elements, not seven.
    ''' </summary>
    Public CheckBWeekAry() As CheckBox

    ''' <summary>
    ''' Both file names start as Nothing. System.IO calls given Nothing as a path throw
    ''' ArgumentNullException.
    ''' </summary>
    Private ConfigFileName As String
    ''' <summary>
    ''' Both names are Private instance fields, so only this class assigns them and each open
    ''' FormAutoEntry keeps its own pair.
    ''' </summary>
    Private TransInfoFileName As String

    ''' <summary>
    ''' This is Nothing until assigned, so every use must come after it is created.
    ''' </summary>
    Private HighLowOpe As ChromeHighLowOpe

End Class
