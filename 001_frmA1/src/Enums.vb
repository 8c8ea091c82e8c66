' frm.A1's own enums (TELRAREL and OK name them as frm.A1.E*). Written from their callers: only the
' members some caller names; names that callers spell several ways are aliases of one value.
' Values: where a member name carries its number (X1_…, 0_RMB …) that number; else the order in which
' the callers' Select Case lists them. An enum that no caller names a member of holds 未定義 = 0 only.

' 台幣 = 0: TELRAREL shows the name of value 0 (Rep_SYTAREX.TOP_合版幣別 before the settings are read)
' where its Simplified screens say 台币, and T_Module starts with "台幣".
Public Enum E0_幣別
    台幣 = 0
    TWD = 0
    日圓 = 1
    日幣 = 1
    人民幣 = 2
    美金 = 3
    美元 = 3
    英鎊 = 4
    港幣 = 5
    歐元 = 6
End Enum

Public Enum E0_結帳方式
    月結 = 0
    現結 = 1
    餘額管理 = 2
End Enum

Public Enum E0_發票方式
    月結一次開 = 0
End Enum

Public Enum E0_發票格式代號
    二聯銷項 = 0
    二收進項 = 1
End Enum

Public Enum E0_學歷
    未定義 = 0
End Enum

Public Enum E0_紙張單位
    未定義 = 0
End Enum

Public Enum E0_紙箱尺寸單位
    台分 = 0
End Enum

Public Enum E0_單雙
    單 = 0
    雙 = 1
End Enum

Public Enum E0_編輯中
    未定義 = 0
End Enum

''' <summary>Names of the enums a combo can be filled from (DC21 AddEnumToItem dispatcher).</summary>
Public Enum E0_系統列舉
    E0幣別
    E0營業稅別
    E0發票方式
    E0印刷方式
    E0發包方式
    E0結帳方式
    E0學歷
    E0紙張單位
    E0尺寸單位
    E0紙箱尺寸單位
    E2折數依據
    E2計價公式
    E2面積價別
    E2紙張厚薄
    E2紙張價別
    E2單價依據
    E2裝訂紙類
    E2製程大綱
    EB報價種類
    EB收付方式
    EH合版價別
    EH計價控制
    EH訂單控制
    EI訂單分帳
    EI結帳政策
    EI配件型別
    EI中心幣別
    EI付款政策
End Enum

Public Enum E1_交易控制
    未定義 = 0
End Enum

Public Enum E1_出貨進度
    已出貨 = 1
    已開帳 = 2
    已沖銷 = 3
End Enum

Public Enum E1_沖銷類別
    未定義 = 0
End Enum

Public Enum E1_資料權限
    全部 = 0
End Enum

Public Enum E1_送貨地點
    郵寄 = 0
    他寄 = 0
    標準地址 = 0
    依客戶資料 = 0
    客戶 = 0
    原廠出貨 = 0
    客戶自取 = 1
    自取 = 1
    X1_顧客自取 = 1
    同客戶代號 = 1
    依送客戶 = 1
    指定地址 = 2
    宅寄 = 2
    X2_指定 = 2
    同工單代號 = 2
    依他地 = 2
    貨品寄艙 = 2
    公司地址 = 3
    自送 = 3
    印刷廠 = 3
    其他 = 3
    依其他 = 3
    客戶廠商 = 3
End Enum

Public Enum E1_採購狀態
    未定義 = 0
End Enum

Public Enum E1_異動狀態
    期初 = 0
End Enum

Public Enum E2_東莞厚薄
    普 = 0
    薄 = 1
    厚 = 2
End Enum

Public Enum E3_價格區分
    未定唷 = -1
    MIN = -1
    X0_單面 = 0
    印刷 = 0
    X1_雙面 = 1
    X2_單雙面 = 2
    X3_數量 = 3
    印單 = 3
    無印刷 = 4
    p包裝 = 5
End Enum

Public Enum E3_價格表
    XA_單價 = 0
    p單價 = 0
    XB_隻價 = 1
    XC_面積 = 2
    XD_才數 = 3
    XE_公式_價比 = 4
    單面印刷面數 = 5
    等級2 = 6
    等級2V = 7
End Enum

Public Enum E3_計價方式
    X0_常數1位 = 0
    自訂 = 0
    X1_規格 = 1
    規格 = 1
    X2_單樣 = 2
    數量 = 2
    X3_磅數 = 3
    磅數 = 3
    X4_規格磅數 = 4
    以數量磅數 = 4
    X5_規格數量 = 5
    規格數量 = 5
    X6_才數 = 6
    規格面積 = 6
    X7_規格才數 = 7
    其他 = 8
End Enum

Public Enum E3_計價參考
    X0_本身 = 0
    X1_Refer1 = 1
    X2_Refer2 = 2
End Enum

Public Enum E3_資料型態
    X1_規格 = 1
    X2_磅數 = 2
End Enum

Public Enum E3_選單類型
    樣式 = 0
    模大 = 1
End Enum

Public Enum E4_大圖另計
    未定義 = 0
    按基數 = 1
    按數量 = 2
End Enum

Public Enum E4_裱褙方式
    未定義 = 0
End Enum

Public Enum E4_計價方法
    未定義 = 0
End Enum

Public Enum E36_例假定義
    週休二日 = 0
    週末半日 = 1
    週休一日 = 2
    隔週休 = 3
    輪休 = 4
End Enum

Public Enum E36_計薪別
    未定義 = 0
End Enum

Public Enum E37_取用上班別
    員工 = 0
End Enum

Public Enum EB_報價種類
    未定義 = 0
End Enum

Public Enum EB_收付方式
    未定義 = 0
End Enum

Public Enum EE_刪除的Form面積
    小 = 0
    大 = 1
End Enum

Public Enum EH_合圖雕
    未定義 = 0
End Enum

Public Enum EH_合版價別
    總價 = 0
End Enum

Public Enum EH_擱置
    未定義 = 0
End Enum

Public Enum EH_生產方式
    不傳檔 = 0
End Enum

Public Enum EH_訂單控制
    正常訂單 = 0
End Enum

Public Enum EH_計價控制
    未定義 = 0
End Enum

Public Enum EH_計價方法
    未定義 = 0
End Enum

Public Enum EI_IPQC
    未定義 = 0
End Enum

Public Enum EI_中心幣別
    RMB = 0
    USD = 1
    HKD = 2
    TWD = 3
    VND = 4
End Enum

Public Enum EI_付款政策
    未定義 = 0
End Enum

Public Enum EI_單據類別
    未定義 = 0
End Enum

Public Enum EI_稅別
    未定義 = 0
End Enum

Public Enum EI_結帳政策
    月結 = 0
End Enum

Public Enum EI_計價公式
    組裝 = 0
End Enum

Public Enum EI_配件型別
    組裝 = 0
    生產 = 1
End Enum

Public Enum EI_不良原因
    未定義 = 0
End Enum

Public Enum EI_識別頁面
    未定義 = 0
End Enum

''' <summary>Action of a change-log row (VPublic.異動紀錄.動作), same numbers as Vic.E_DataAction.</summary>
Public Enum emT異動紀錄動作
    _新增 = 0
    _修改 = 1
    _刪除 = 2
End Enum
