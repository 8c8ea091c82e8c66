' Stand-in for the maker's library (Vic): its enums, written from their callers in this repository.
' Member values are not known from the callers; members that several eras of callers spell
' differently are aliases with one value (e.g. 內含 / 內含稅 / 稅內含). Within such a group the
' members are ordered so that the runtime's name lookup (a binary search over the values in
' declaration order) returns the usual spelling: ToString / GetName give 外加, 內含, 新增 ….

Namespace Vic
    Public Enum E0_操作模式
        無作用 = 0
        預設 = 0
        新增 = 1
        New1新增資料 = 1
        新增模式 = 1
        修改 = 2
        Edit修改資料 = 2
        刪除 = 3
        瀏覽 = 4
        Read1瀏覽資料 = 4
        檢視模式 = 5
        RO = 5
        檢視 = 5
        顯示 = 6
        Show顯示 = 6
        查詢瀏覽 = 7
        Read3搜尋資料 = 7
        查詢 = 7
        Read2刪除資料 = 8
        刪除瀏覽 = 8
        複製 = 9
        移動至 = 10
        急速新增 = 11
        Add跳行新增 = 11
        儲存結束 = 12
        更改密碼 = 13
    End Enum

    Public Enum E0_印刷方式
        單面 = 0
        雙面 = 1
        前後版 = 2
        單印 = 3
        對印 = 4
        數位 = 5
        B4C = 6
    End Enum

    ''' <summary>Digits kept by RoundTo (value = number of decimals).</summary>
    Public Enum E0_截取位數
        整數 = 0
        Z2_小數點1 = 1
        Z3_小數點2 = 2
        Z4_小數點3 = 3
        Z5_小數點4 = 4
    End Enum

    Public Enum E0_進位取捨
        X1_四捨五入 = 1
        四捨五入 = 1
        無條件進位 = 2
        無條件捨 = 3
    End Enum

    Public Enum E0_營業稅別
        免稅 = 0
        應稅 = 1
        加稅 = 1
        外加 = 1
        加成稅 = 1
        內含 = 2
        內含稅 = 2
        稅內含 = 2
    End Enum

    Public Enum E0_發包方式
        自製 = 0
        外包 = 1
    End Enum

    Public Enum E1_員工職務
        一般 = 0
        主管 = 1
    End Enum

    Public Enum E1_工單進度
        未排入 = 0
        進行中 = 1
        處理中 = 1
        完成 = 2
        暫停 = 3
        部份完工 = 4
    End Enum

    Public Enum E2_單價依據
        每令 = 0
        面積 = 1
    End Enum

    Public Enum E2_折數依據
        無 = 0
        數量 = 1
        金額 = 2
    End Enum

    Public Enum E2_紙張價別
        每令 = 0
        每張 = 1
        每磅 = 2
        塑膠 = 3
    End Enum

    Public Enum E2_紙張厚薄
        薄 = 0
        中 = 1
        厚 = 2
    End Enum

    Public Enum E2_裝訂紙類
        一般 = 0
        封面 = 1
        內頁 = 2
    End Enum

    Public Enum E2_製程大綱
        計價 = 0
        印刷 = 1
        裝訂 = 2
        加工 = 3
    End Enum

    Public Enum E2_計價公式
        不計價 = 0
        一般牌價 = 1
        _01一般牌價 = 1
        一般 = 1
        面積牌價 = 2
        _02面積牌價 = 2
        面積 = 2
        _03份數累計 = 3
        _04印刷牌價 = 4
        印刷 = 4
        印刷牌價 = 4
        _05裝訂牌價 = 5
        裝訂 = 5
        裝訂牌價 = 5
        紙張牌價 = 6
        紙張 = 6
        印刷製程 = 7
        裝訂製程 = 8
        單價加減 = 9
        看紙張計價 = 10
        看印刷面數 = 11
        B4印刷 = 12
    End Enum

    Public Enum E2_面積價別
        平方公分 = 0
        才數 = 1
    End Enum

    Public Enum EE_Vic日月年
        西元年月日 = 0
        民國年月日 = 1
        年月 = 2
    End Enum

    Public Enum EE_Vic管制鍵盤
        不管制 = 0
        數字 = 1
        只許英文和數字 = 2
        只能輸入英數組_與符號 = 3
    End Enum

    Public Enum EE_Vic遮罩模式
        開啟 = 0
        可編輯 = 0
        El = 0
        [ReadOnly] = 1
        只唯讀 = 1
        Mask = 2
        Left = 3
    End Enum

    Public Enum EI_訂單分帳
        X稅票 = 0
        T轉廠 = 1
        E貿易 = 2
        N三不 = 3
    End Enum

    Public Enum E_DataAction
        Add = 0
        新增 = 0
        修改 = 1
        刪除 = 2
    End Enum

    Public Enum E_FormatString
        無 = 0
        數量 = 1
        金額 = 2
        Price0_數字 = 3
        日期時間時秒 = 4
        YYYYMMDDHHMM000 = 5
    End Enum
End Namespace

Namespace Vic.DataV
    Public Enum E_登入驗證模式
        Windows驗證 = 0
        預設_整合 = 0
        WIN = 0
        Win驗證 = 0
        SQL = 1
        SQL驗證 = 1
        SQL_Mode = 1
        SQL_Server登入 = 1
    End Enum
End Namespace

Namespace Vic.MathV
    ''' <summary>Length unit of a VSize. zFit: taken from the text (mm/cm/吋), inches when the text names none.</summary>
    Public Enum LengthUnitType
        zFit = 0
        公厘 = 1
        公分 = 2
        吋 = 3
        台寸 = 4
        才 = 5
    End Enum
End Namespace

Namespace Vic.Schema.East
    Public Enum EI_計價順位
        樣品 = 0
        生管 = 1
        採購 = 2
        A版 = 3
        確認 = 4
        會議 = 5
        開會 = 5
    End Enum
End Namespace
