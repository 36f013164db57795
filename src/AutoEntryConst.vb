''' <summary>
''' Holds the program's shared settings in one module: the list of MT4 symbols, the column indexes
''' of the transaction view, and the option tables and codes for entry time, spread, entry
''' direction, martingale, parlay and LINE notification. It also holds the defaults that pick a row
''' or code from each of these. The codes are plain integers, so the values chosen here must match
''' the rows of the tables and any settings stored with these codes.
''' </summary>
Module AutoEntryConst

    ''' <summary>
    ''' The array has 32 entries. Indexes 0 to 15 are currency pairs, and indexes 16 to 31 are
    ''' indices, crypto pairs, gold and oil.
    ''' </summary>
    Public CnvMT4_Symbol() As String = {"AUDJPY", "AUDUSD", "CADJPY", "CHFJPY", "EURAUD", "EURGBP", "EURJPY", "EURUSD", "GBPAUD", "GBPJPY", "GBPUSD", "NZDJPY", "NZDUSD", "USDCAD", "USDCHF", "USDJPY", "AUS200", "BTCJPY", "BTCUSD", "ETHJPY", "ETHUSD", "FRA40", "GER30", "GOLD", "HKG33", "JPN225", "NAS100", "SPX500", "UK100", "UKOIL", "US30", "USOIL"}
    '情報分奴の定数
    Public Const TransView_No As Integer = 0
    ''' <summary>
    ''' These are column indexes 0 to 19 of the transaction view. They must stay unique and
    ''' gap-free.
    ''' </summary>
    Public Const TransView_MT4Info As Integer = 1
    Public Const TransView_Symbol As Integer = 2
    Public Const TransView_EntryTime As Integer = 3
    Public Const TransView_Spread As Integer = 4
    Public Const TransView_EntryDir As Integer = 5
    Public Const TransView_MT4Price As Integer = 6
    Public Const TransView_PurchasePrice As Integer = 7
    Public Const TransView_JudgePrice As Integer = 8
    Public Const TransView_EntryMoney As Integer = 9
    Public Const TransView_Payout As Integer = 10
    Public Const TransView_StartTime As Integer = 11
    Public Const TransView_EndTime As Integer = 12
    Public Const TransView_TransNo As Integer = 13
    Public Const TransView_MPPrevNo As Integer = 14
    Public Const TransView_TransInfo As Integer = 15
    Public Const TransView_MartinCount As Integer = 16
    Public Const TransView_ParlayCount As Integer = 17
    Public Const TransView_HLStartTime As Integer = 18
    ''' <summary>
    ''' The highest column index is 19, so the view has 20 columns.
    ''' </summary>
    Public Const TransView_HLEndTime As Integer = 19

    ''' <summary>
    ''' These status labels are compared as exact strings, so a changed value no longer matches text
    ''' written under the old one.
    ''' </summary>
    Public Const SUCCESS_END As String = "正常終了"
    Public Const RESTART_END As String = "定期再起動"


    'エントリー時間設定データ配列
    Public RowEntryTimeDataArray(,) As String = New String(EntryTime_01D, 1) {{"0", "15秒-Turbo"}, {"1", "30秒-Turbo"}, {"2", "1分-Turbo"}, {"3", "3分-Turbo"}, {"4", "5分-Turbo"}, {"5", "5分"}, {"6", "10分"}, {"7", "15分"}, {"8", "1時間"}, {"9", "1日"}}
    'スプレッド設定データ配列
    'ONの場合には、買い:約定レート+Spread 売り:約定レート-SpreadでMT4約定レートを求めて、ジャッジする。
    Public RowSpreadDataArray(,) As String = New String(1, 1) {{"0", "なし"}, {"1", "あり"}}

    ''' <summary>
    ''' These values are row indexes into RowEntryTimeDataArray and must match the code in its first
    ''' column. For example, EntryTime_05M = 5 selects {"5", "5分"}.
    ''' </summary>
    Public Const EntryTime_15ST As Integer = 0
    Public Const EntryTime_30ST As Integer = 1
    Public Const EntryTime_01MT As Integer = 2
    Public Const EntryTime_03MT As Integer = 3
    Public Const EntryTime_05MT As Integer = 4
    Public Const EntryTime_05M As Integer = 5
    Public Const EntryTime_10M As Integer = 6
    Public Const EntryTime_15M As Integer = 7
    Public Const EntryTime_01H As Integer = 8
    Public Const EntryTime_01D As Integer = 9

    ''' <summary>
    ''' This is row 5, the non-Turbo 5-minute entry, not EntryTime_05MT (row 4).
    ''' </summary>
    Public Const DEFAULT_ENTRY_TIME As Integer = EntryTime_05M


    ''' <summary>
    ''' These are declared as variables, not constants, so any code can reassign them at run time.
    ''' </summary>
    Public EntryKindHighLow As Integer = 0
    Public EntryKindSpread As Integer = 1

    'スプレッド
    Public Const DEFAULT_SPREAD As Integer = 0 'OFF
    'エントリー方向
    Public Const EntrySignKind_ALL As Integer = 0
    Public Const EntrySignKind_HIGH As Integer = 1
    Public Const EntrySignKind_LOW As Integer = 2
    Public Const EntrySignKind_NONE As Integer = 3
    ''' <summary>
    ''' The default direction is ALL (0), not HIGH or LOW alone.
    ''' </summary>
    Public Const DEFAULT_ENTRY_DIR As Integer = EntrySignKind_ALL
    'マーチン時のEntryKind
    Public Const MARTIN_KIND_NEXT As Integer = 0
    ''' <summary>
    ''' The martingale codes run from 0 to 2, where 0 (NEXT) has no matching parlay code.
    ''' </summary>
    Public Const MARTIN_KIND_NEXTSIGN_ONE As Integer = 1
    Public Const MARTIN_KIND_NEXTSIGN_ALL As Integer = 2
    'パーレー時のEntryKind
    Public Const PARLEY_KIND_NEXTSIGN_ONE As Integer = 1
    ''' <summary>
    ''' The parlay codes start at 1 and reuse the martingale numbering for the NEXTSIGN kinds, so no
    ''' parlay code 0 is defined.
    ''' </summary>
    Public Const PARLEY_KIND_NEXTSIGN_ALL As Integer = 2
    'NextTiming
    Public Const DEFAULT_NEXTTIMING As Integer = 0

    'LineSendContent
    Public Const LINE_SEND_CONTENT_None As Integer = 0
    Public Const LINE_SEND_CONTENT_Simple As Integer = 1
    Public Const LINE_SEND_CONTENT_Detail As Integer = 2
    Public Const LINE_SEND_CONTENT_ReStart As Integer = 3
    ''' <summary>
    ''' The default is None (0), so no LINE message is sent unless a setting is chosen.
    ''' </summary>
    Public Const DEFAULT_LINE_SEND_CONTENT As Integer = LINE_SEND_CONTENT_None
    'LINE通知内容（RowLineNotifyDataArrayの行）
    Public Enum ENUM_LINENOTIFY
        ''' <summary>
        ''' Each member takes its value from a LINE_SEND_CONTENT constant, so casting works both
        ''' ways: CInt(ENUM_LINENOTIFY.DETAIL) gives 2, and 2 converts back to DETAIL.
        ''' </summary>
        NONE = LINE_SEND_CONTENT_None
        SIMPLE = LINE_SEND_CONTENT_Simple
        DETAIL = LINE_SEND_CONTENT_Detail
        RESTART = LINE_SEND_CONTENT_ReStart
    End Enum

    'エントリー優先時間
    Public Const DEFAULT_ENTRY_PRIORITY_STR As String = "指定なし"
    Public Const DEFAULT_ENTRY_PRIORITY_INDEX As Integer = 32


End Module
