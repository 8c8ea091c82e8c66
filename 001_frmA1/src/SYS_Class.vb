' Holds the program's settings as public instance fields on one partial class, grouped by name
' prefix, plus six events that other code can subscribe to. Nothing here loads, checks or saves
' the values. Every field starts at its type's default (False, 0, Nothing or Date.MinValue) until
' a caller assigns it, and any holder of the instance can read or overwrite it at any time. Option
' Strict Off lets assignments into these fields convert between types without a cast, so
' mismatches surface only at run time.
Option Strict Off
Imports A1VB.A1.ModFunctionString
Imports A1VB.MathV

Partial Public Class SYS_Class
    Public 客戶初值_客戶等級 As Integer
    Public 客戶初值_付款方式 As String
    Public 客戶初值_結帳方式 As E0_結帳方式
    Public 客戶初值_發票方式 As E0_發票方式
    Public 客戶初值_營業稅別 As Vic.E0_營業稅別
    ''' <summary>
    ''' This rate is an Integer while 參數_B2營業稅率 is a Decimal. Assigning the Decimal into this field
    ''' under Option Strict Off rounds to the nearest even integer, so 4.5 becomes 4 and 5.5 becomes
    ''' 6.
    ''' </summary>
    Public 客戶初值_營業稅率 As Integer
    Public 客戶初值_傳檔網址 As String
    Public 客戶初值_送貨簽單 As Integer
    Public 客戶初值_送貨方式 As Integer
    Public 客戶_廣播文字 As String
    Public 客戶初值_新增代號 As String
    Public 客戶888_出貨結帳 As Boolean
    Public 客戶初值_帳單排序 As Integer
    Public 客戶_鎖定訂單稅別 As Boolean
    Public 客戶初值_貨運公司 As Integer
    Public 客戶初值_帳款幣別 As E0_幣別
    Public 員工_查詢預設全部 As Boolean
    Public 員工_允許共用帳號 As Boolean

    ''' <summary>
    ''' In VB.NET every name in a comma list before one As clause gets that type, so all four of
    ''' these are Strings that start as Nothing. The same holds for each multi-name line below.
    ''' </summary>
    Public 發送簡訊_帳號, 發送簡訊_密碼, 發送簡訊_首行, 發送簡訊_通知密碼 As String

    Public 發送郵件_1寄件人 As String
    Public 發送郵件_2SMTP As String
    ''' <summary>
    ''' Unlike 東莞_FTP圖庫_Port further down, this port is an Integer, and it reads as 0 until
    ''' assigned.
    ''' </summary>
    Public 發送郵件_3PORT As Integer
    Public 發送郵件_4密碼 As String
    Public 發送郵件_5SSL As Boolean
    Public 發送郵件_6標題 As String
    Public 發送郵件_7副件 As String


    Public 廠商初值_發包方式 As Vic.E0_發包方式
    Public 廠商初值_營業稅別 As Vic.E0_營業稅別
    Public 廠商初值_營業稅率 As Integer
    Public 廠商初值_付款方式, 廠商_付款銀行, 廠商_支票簽收備註 As String
    Public 廠商初值_帳款幣別 As E0_幣別

    Public 估價初值_估價方式 As Integer
    Public 估價初值_改變方式 As Boolean
    Public 估價初值_改變稅別 As Boolean
    Public 估價初值_有效期限 As String
    Public 估價_啟用簽核機制 As Boolean
    Public 估價_直接報價模組 As Integer
    Public 其他_排班已使用中 As Boolean
    ''' <summary>
    ''' An unset Date holds Date.MinValue, which is also what Nothing converts to for a Date, so
    ''' comparing this field with = Nothing tells whether it was ever assigned.
    ''' </summary>
    Public 其他_印刷完工明細 As Date
    Public 其他_訂單查詢參數 As String
    Public 其他_簽核特定廠商 As String
    ''' <summary>
    ''' Held as a String. Using it in arithmetic converts it at run time under Option Strict Off,
    ''' and that conversion throws InvalidCastException when the text is not numeric.
    ''' </summary>
    Public 其他_每人小時工資 As String
    Public 其他_訂單排序參數 As String
    Public 其他_報表檔資料夾 As String
    Public 其他_開啟帳款幣別 As Boolean

    ''' <summary>
    ''' These six 印出 example fields are separate fields rather than an array, as are the matching 名稱
    ''' and 順序 series below. Code that needs all six must name each one.
    ''' </summary>
    Public 其他_訂單排序_印出_範例1 As String
    Public 其他_訂單排序_印出_範例2 As String
    Public 其他_訂單排序_印出_範例3 As String
    Public 其他_訂單排序_印出_範例4 As String
    Public 其他_訂單排序_印出_範例5 As String
    Public 其他_訂單排序_印出_範例6 As String
    Public 其他_出貨預設數量, 其他_資料預載筆數 As Integer
    Public 其他_改訂單數量連動出貨數量, 其他_改訂單單價連動出貨單價 As Boolean
    Public 其他_出貨金額_要保留小數 As Boolean
    Public 合版_加工群組寬度, 合版_加工群組高度 As Integer
    Public 合版_選單資料寬度 As String
    Public 合版_串接品名階數 As Integer
    Public 轉發_製程序號, 轉發_價格序號 As Integer
    Public 轉發_等級倍率s As String
    Public 工單_發內未發採購允許完工 As Boolean
    Public 工單_發外未發採購允許完工 As Boolean
    Public 工單_紙張未發採購允許送達 As Boolean
    Public 工單_付印初值 As Boolean
    Public 工單_業績分組 As Integer
    Public 工單_編號下月 As Integer
    Public 工單_編號分組 As Integer
    Public 工單_編號編碼 As Integer
    Public 工單_流程完工自動入庫 As Boolean
    Public 工單_流程未完允許入庫 As Boolean
    Public 工單_庫存不足允許出貨, 工單_入庫工單新增流程 As Boolean
    ''' <summary>
    ''' This is a separate String whose name differs from the Boolean 工單_入庫工單新增流程 above only by the
    ''' trailing s. 工單_入庫工單修改流程 and 工單_入庫工單修改流程s pair up the same way.
    ''' </summary>
    Public 工單_入庫工單新增流程s As String
    Public 工單_入庫工單修改流程, 工單_入庫工單修改訂單 As Boolean
    Public 工單_入庫工單修改流程s As String
    Public 工單_印刷完工一律現場, 工單_紙張送達修改規格, 工單_完成可大於開單量, 工單_紙張完工一律送達, 工單_庫存紙不足允許扣庫存紙 As Boolean
    Public 工單_庫存材料不足允許扣庫存材料 As Boolean
    Public 工單_報表裝訂邊 As Integer
    Public 工單_紙張轉採購自動送達 As Boolean
    Public 工單_紙張預設自動轉採購, 工單_啟用成本寬鬆政策 As Boolean
    Public 工單_成本表裝訂邊 As Integer
    Public 工單_印刷預設紙張厚薄 As Vic.E2_紙張厚薄
    Public 工單_刀模價目參數 As String
    Public 工單_業務姓名允許空白 As Boolean
    ''' <summary>
    ''' Shares its type with 參數_B1尺寸單位, so a value can be copied between the two fields directly.
    ''' </summary>
    Public 工單_成品尺寸預設單位 As Vic.MathV.LengthUnitType
    Public 工單_製程聯結_材料, 工單_預設啟始製程名稱 As String
    Public 工單_訂單出庫自動開工單, 工單_出庫存0模帶入未製量, 工單_浪紙1自動縮減2台分, 工單_浪紙2自動縮減2台分 As Boolean
    Public 工單_製程聯結_報表 As String
    Public 工單_面積成本_每張單價, 工單_印刷模數_需要小數 As Boolean
    Public 公版圖_取用分類, 公版圖_階層要分, 公版圖_階層資料 As Integer
    Public 公版圖_的附檔名, 公版圖_內部網址 As String
    Public 公版圖_內部網址秀出 As Boolean

    Public 專用_代工工單只許民幣 As Boolean
    Public 專用_禁止訂單產品建檔 As Boolean
    Public 專用_複製崇源產品資料 As Boolean
    Public 專用_崇源主機網路位址 As String


    Public 自動完成_客戶簡稱, 自動完成_廠商簡稱 As Boolean


    Public 預設取用_訂單號碼_今天日期 As Boolean
    Public 預設取用_訂單號碼_日期序號 As Integer
    Public 預設取用_開立出貨_訂單資料 As Boolean
    Public 預設取用_訂單產品_自動建立 As Boolean
    Public 預設取用_訂單數量_強制單位 As Boolean

    Public 材料_庫存_位置 As Integer
    Public 材料_庫存_分類1, 材料_庫存_分類2 As String
    Public 材料_庫存_啟用分類管理 As Boolean

    Public 大批訂單_客戶, 大批訂單_分類, 大批訂單_訂單, 大批訂單_業務 As String
    Public 出庫工單_材料_製程名稱, 出庫工單_材料_廠商代號 As String
    Public 產品尺寸_單位_是否公分 As Boolean
    Public 產品品名_鎖定_出貨關帳 As Boolean
    Public 產品分類_客戶類別_不許空白, 產品分類_分類業助_不許空白 As Boolean
    Public 產品資料_製程名稱_上光類別, 產品資料_製程名稱_浪紙類別 As String
    Public 產品選單_套用客戶_888 As Boolean
    Public 產品優先_取用_預設製程 As Boolean


    Public 價目_紙張參數1, 價目_紙張參數2 As String
    Public 其他_訂單排序_印出_名稱1 As String
    Public 其他_訂單排序_印出_名稱2 As String
    Public 其他_訂單排序_印出_名稱3 As String
    Public 其他_訂單排序_印出_名稱4 As String
    Public 其他_訂單排序_印出_名稱5 As String
    Public 其他_訂單排序_印出_名稱6 As String
    Public 其他_訂單排序_順序_範例1 As String
    Public 其他_訂單排序_順序_範例2 As String
    Public 其他_訂單排序_順序_範例3 As String
    Public 其他_訂單排序_順序_範例4 As String
    Public 其他_訂單排序_順序_範例5 As String
    Public 其他_訂單排序_順序_範例6 As String

    Public 其他_訂單排序_順序_名稱1 As String
    Public 其他_訂單排序_順序_名稱2 As String
    Public 其他_訂單排序_順序_名稱3 As String
    Public 其他_訂單排序_順序_名稱4 As String
    Public 其他_訂單排序_順序_名稱5 As String
    Public 其他_訂單排序_順序_名稱6 As String

    Public 其他_產品排序_印出_範例1 As String
    Public 其他_產品排序_印出_範例2 As String
    Public 其他_產品排序_印出_範例3 As String
    Public 其他_產品排序_印出_範例4 As String
    Public 其他_產品排序_印出_範例5 As String
    Public 其他_產品排序_印出_範例6 As String
    Public 其他_產品排序_印出_名稱1 As String
    Public 其他_產品排序_印出_名稱2 As String
    Public 其他_產品排序_印出_名稱3 As String
    Public 其他_產品排序_印出_名稱4 As String
    Public 其他_產品排序_印出_名稱5 As String
    Public 其他_產品排序_印出_名稱6 As String

    Public 其他_產品排序_順序_範例1 As String
    Public 其他_產品排序_順序_範例2 As String
    Public 其他_產品排序_順序_範例3 As String
    Public 其他_產品排序_順序_範例4 As String
    Public 其他_產品排序_順序_範例5 As String
    Public 其他_產品排序_順序_範例6 As String

    Public 其他_產品排序_順序_名稱1 As String
    Public 其他_產品排序_順序_名稱2 As String
    Public 其他_產品排序_順序_名稱3 As String
    Public 其他_產品排序_順序_名稱4 As String
    Public 其他_產品排序_順序_名稱5 As String
    Public 其他_產品排序_順序_名稱6 As String


    Public 報表_工單格式, 報表_請款格式, 報表_出貨格式 As Integer
    Public 報表_請款中一刀, 報表_請款預留上裝訂邊 As Boolean
    Public 報表_付款排序 As Integer
    Public 報表_請款稅額0不印合計, 報表_排除已沖銷 As Boolean

    Public 印工_紙張_記帳, 印工_紙張_代紙, 印工_紙張_扣庫存, 印工_印刷數量_車數, 印工_複製工單_最近工單填入_規格描述 As Boolean
    Public 印工_複製工單_最近工單填入_工單備註 As Boolean
    Public 印工_複製工單_包括_訂單號碼 As Boolean
    Public 印工_紙張_寬鬆扣庫存 As Boolean
    Public 印工_本機_裁刀專用 As String
    Public 印工_連動尺寸_成品付印來紙 As Boolean
    Public 印工_工單_允許直接紙齊, 印工_現場_允許調別台, 印工_現場_允許改數量, 印工_工單_啟用墨到標記 As Boolean
    Public 印工_估價單_字體 As String
    Public 印工_工單_啟用客戶工號 As Boolean
    Public 印工_工單_出貨時提醒未完工, 印工_紙張數量_張數 As Boolean
    ''' <summary>
    ''' These four Strings pair an Adr field with a Tel field for each of two name prefixes. The Jap
    ''' and Eng lines below repeat the same four-field pattern.
    ''' </summary>
    Public 印工_估價單_哲興_DerAdr, 印工_估價單_哲興_DerTel, 印工_估價單_耘碩_DerAdr, 印工_估價單_耘碩_DerTel As String
    Public 印工_現場_使用畫面2 As Boolean
    Public 印工_工單_簡化印刷完工 As Boolean
    Public 印工_工單_搜尋筆數 As Integer
    Public 印工_估價單_哲興_JapAdr, 印工_估價單_哲興_JapTel, 印工_估價單_耘碩_JapAdr, 印工_估價單_耘碩_JapTel As String
    Public 印工_不記帳的製程 As String
    Public 印工_估價單_哲興_EngAdr, 印工_估價單_哲興_EngTel, 印工_估價單_耘碩_EngAdr, 印工_估價單_耘碩_EngTel As String
    Public 印工_複製工單_跳過_留版記錄, 印工_開立工單_鎖定_稅別 As Boolean
    Public 印工_本機_製版專用 As String

    Public 東莞_運行_啟用連續記錄修改 As Boolean
    Public 東莞_運行_啟用安全模式 As Boolean
    Public 東莞_運行_啟用訂單總額 As Boolean
    Public 東莞_需排程_製程, 東莞_需排程_班別 As String
    Public 東莞_運行_啟用現場完工 As Boolean
    Public 東莞_制程01_面紙, 東莞_制程02_底紙, 東莞_制程03_膠片, 東莞_制程04_坑紙, 東莞_制程05_正面印刷, 東莞_制程06_背面印刷 As String
    Public 東莞_制程07_正面上光, 東莞_制程08_背面上光, 東莞_制程09_裱紙, 東莞_制程10_軋盒 As String
    Public 東莞_制程11_外發, 東莞_制程12_腹膜, 東莞_制程13_燙印, 東莞_制程14_擊凸 As String
    ''' <summary>
    ''' Five Decimal rates, one per currency suffix, each 0 until assigned. Decimal division by zero
    ''' throws DivideByZeroException, so dividing by one of these before it is set fails rather than
    ''' yielding infinity.
    ''' </summary>
    Public 東莞_中心匯率0_RMB, 東莞_中心匯率1_USD, 東莞_中心匯率2_HKD, 東莞_中心匯率3_TWD, 東莞_中心匯率4_VND As Decimal
    ''' <summary>
    ''' The port here is a String, unlike the Integer 發送郵件_3PORT. Using it as a number relies on the
    ''' implicit conversion Option Strict Off allows, which throws on non-numeric text.
    ''' </summary>
    Public 東莞_FTP圖庫_1FTP, 東莞_FTP圖庫_2Acc, 東莞_FTP圖庫_Pass, 東莞_FTP圖庫_Port As String
    Public 東莞_帶出01_面紙, 東莞_帶出02_底紙, 東莞_帶出03_膠片, 東莞_帶出04_坑紙, 東莞_帶出05_正印, 東莞_帶出06_背印 As String
    Public 東莞_帶出07_正光, 東莞_帶出08_背光, 東莞_帶出09_裱紙, 東莞_帶出10_軋盒, 東莞_帶出11_外發, 東莞_帶出12_腹膜 As String
    Public 東莞_帶出13_燙印, 東莞_帶出14_擊凸 As String

    Public 東莞_視窗01_產品, 東莞_視窗02_配件, 東莞_視窗03_訂單, 東莞_視窗04_待購, 東莞_視窗05_待審, 東莞_視窗06_待發, 東莞_視窗07_已發 As String

    Public 東莞_出貨標籤_格式1, 東莞_出貨標籤_格式2, 東莞_出貨標籤_格式3, 東莞_出貨標籤_格式4, 東莞_出貨標籤_格式5 As String
    Public 東莞_工單_打印份數 As Integer
    Public 東莞_製程備註_採購, 東莞_製程備註_組裝, 東莞_滾班遺漏_通知 As String
    Public 東莞_現場完工_D49序號 As Integer
    Public 東莞_現場完工_自動入庫, 東莞_付款明細_同價改色 As Boolean


    ''' <summary>
    ''' The B-numbered window fields come in three runs of fifteen (B111 to B125, B141 to B155, B171
    ''' to B185), each repeating the same process suffixes in the same order. Numbers thirty apart
    ''' line up, so B113, B143 and B173 all end in 印刷.
    ''' </summary>
    Public 東莞_視窗B111待排製版 As String
    Public 東莞_視窗B112待排裁纸 As String
    Public 東莞_視窗B113待排印刷 As String
    Public 東莞_視窗B114待排上光 As String
    Public 東莞_視窗B115待排燙金 As String
    Public 東莞_視窗B116待排轧盒 As String
    Public 東莞_視窗B117待排裱紙 As String
    Public 東莞_視窗B118待排裁工 As String
    Public 東莞_視窗B119待排腹膜 As String
    Public 東莞_視窗B120待排击凸 As String
    Public 東莞_視窗B121待排压纹 As String
    Public 東莞_視窗B122待排打纸 As String
    Public 東莞_視窗B123待排全检 As String
    Public 東莞_視窗B124待排组装 As String
    Public 東莞_視窗B125待排其他 As String

    Public 東莞_視窗B141已排製版 As String
    Public 東莞_視窗B142已排裁纸 As String
    Public 東莞_視窗B143已排印刷 As String
    Public 東莞_視窗B144已排上光 As String
    Public 東莞_視窗B145已排燙金 As String
    Public 東莞_視窗B146已排轧盒 As String
    Public 東莞_視窗B147已排裱紙 As String
    Public 東莞_視窗B148已排裁工 As String
    Public 東莞_視窗B149已排腹膜 As String
    Public 東莞_視窗B150已排击凸 As String
    Public 東莞_視窗B151已排压纹 As String
    Public 東莞_視窗B152已排打纸 As String
    Public 東莞_視窗B153已排全检 As String
    Public 東莞_視窗B154已排组装 As String
    Public 東莞_視窗B155已排其他 As String

    Public 東莞_視窗B171現場製版 As String
    Public 東莞_視窗B172現場裁纸 As String
    Public 東莞_視窗B173現場印刷 As String
    Public 東莞_視窗B174現場上光 As String
    Public 東莞_視窗B175現場燙金 As String
    Public 東莞_視窗B176現場轧盒 As String
    Public 東莞_視窗B177現場裱紙 As String
    Public 東莞_視窗B178現場裁工 As String
    Public 東莞_視窗B179現場腹膜 As String
    Public 東莞_視窗B180現場击凸 As String
    Public 東莞_視窗B181現場压纹 As String
    Public 東莞_視窗B182現場打纸 As String
    Public 東莞_視窗B183現場全检 As String
    Public 東莞_視窗B184現場组装 As String
    Public 東莞_視窗B185現場其他 As String

    Public 紙箱_尺寸單位 As E0_紙箱尺寸單位
    Public 紙箱_面積係數, 紙箱_數量係數 As String
    ''' <summary>
    ''' Declared with empty parentheses, so the array reference is Nothing until it is assigned or
    ''' ReDim'd. Reading Length or an element before then throws NullReferenceException.
    ''' </summary>
    Public 紙箱_客戶貴賓() As String
    Public 紙箱_長大於寬 As Boolean

    '參數 設定
    Public 參數_A0公司代號 As String
    Public 參數_A1公司統編 As String
    Public 參數_A1公司名稱 As String
    Public 參數_A1第二名稱 As String
    Public 參數_A2公司電話 As String
    Public 參數_A3傳真電話 As String
    Public 參數_A4郵遞區號 As String
    Public 參數_A5公司地址 As String
    Public 參數_A6電子信箱 As String
    Public 參數_A7公司網址 As String
    ''' <summary>
    ''' Both coordinates are Double and start at 0.0, which is also a valid coordinate. An unset
    ''' location therefore cannot be told apart by value from one at 0,0.
    ''' </summary>
    Public 參數_A8公司x經度 As Double
    Public 參數_A8公司y緯度 As Double
    Public 參數_A9出貨編碼 As Integer

    Public 參數_B1尺寸單位 As Vic.MathV.LengthUnitType
    Public 參數_B2營業稅率 As Decimal
    Public 參數_B3標準規格 As String
    Public 參數_B4變更單位 As Boolean
    Public 參數_B5裝訂紙類 As Boolean
    Public 參數_B6帳單格式 As Integer
    ''' <summary>
    ''' Shares the B6 code with 參數_B6帳單格式 on the line above, but is a Boolean rather than an
    ''' Integer.
    ''' </summary>
    Public 參數_B6帳單前帳 As Boolean
    Public 參數_B7帳單備註 As String
    Public 參數_B8臨時牌價 As String
    Public 參數_B9圖檔路徑 As String
    Public 參數_C1基本數量 As Integer
    Public 參數_C2加工放損, 參數_C3單面放損, 參數_C4雙面放損 As Integer
    Public 參數_C5續放比率 As Decimal
    Public 參數_C6捨個位數 As Boolean
    ''' <summary>
    ''' Both start at Date.MinValue, so a span computed as 參數_C8午休結束 minus 參數_C7午休時間 is zero until
    ''' both are assigned.
    ''' </summary>
    Public 參數_C7午休時間, 參數_C8午休結束 As Date
    Public 參數_D1啟用權限 As Integer
    Public 參數_D2隱藏功能 As Boolean
    Public 參數_D3單一密碼 As String
    Public 參數_D4密碼長度 As Integer
    Public 參數_D5密碼原則 As Boolean

    Public 參數A_E1決算幣別 As E0_幣別
    Public 參數A_E2合版幣別 As E0_幣別
    Public 參數A_E3業務分組 As Boolean
    Public 參數A_E4免運費金額 As Integer
    Public 參數A_E5免運費大圖 As Integer

    Public 參數A_F1待開資料夾 As String
    Public 參數A_F2已開資料夾, 參數A_F3問題資料夾, 參數A_F4待開Excel資料夾, 參數A_F5已開Excel資料夾, 參數A_F6檔案客戶代號 As String

    Public 參數A_G1產品自定1, 參數A_G2產品自定2, 參數A_G3產品自定3, 參數A_G4產品自定4 As String
    Public 參數A_G5產品自定5, 參數A_G6產品自定6, 參數A_G7產品自定7, 參數A_G8產品自定8, 參數A_G9產品自定9 As String
    ''' <summary>
    ''' The code letter and the trailing number are offset by one here: H1 ends in 2 and H5 ends in
    ''' 6.
    ''' </summary>
    Public 參數A_H1合版倍率2, 參數A_H2合版倍率3, 參數A_H3合版倍率4, 參數A_H4合版倍率5, 參數A_H5合版倍率6 As Decimal
    Public 參數A_I1採購備註, 參數A_I2估價備註, 參數A_I3公版URL As String

    Public 參數_C2加工放損列入計價 As Boolean
    Public 參數_C3印刷放損列入計價 As Boolean

    Public 參數B_客戶自訂01 As String
    Public 參數B_客戶自訂02 As String
    Public 參數B_客戶自訂03 As String
    Public 參數B_客戶自訂04 As String
    Public 發票_三收_印表機 As String
    Public 發票_三收_上邊界 As Decimal

    Public 發票_套表_印表機 As String
    Public 發票_套表_上邊界 As Decimal

    ''' <summary>
    ''' These 百率 fields are Decimal. The type does not fix whether a value is stored as a percentage
    ''' such as 5 or as a fraction such as 0.05.
    ''' </summary>
    Public 薪資_百率_勞退提撥比率 As Decimal
    Public 薪資_百率_普通保險費率 As Decimal
    Public 薪資_百率_就業保險費率 As Decimal
    Public 薪資_百率_職災保險費率 As Decimal
    Public 薪資_百率_健康保險費率 As Decimal
    Public 薪資_百率_平均眷口人數 As Decimal
    Public 薪資_刷卡_晶片卡碼數 As Integer
    Public 薪資_刷卡_全勤獎策略 As String
    Public 薪資_刷卡_取用上班別 As Integer
    Public 薪資_遲到_分鐘開扣 As Integer
    Public 薪資_遲到_扣薪方法 As Integer
    ''' <summary>
    ''' The lateness deduction has a Decimal multiplier here and an Integer amount on the next line.
    ''' A fractional value assigned to the amount is rounded to the nearest even integer.
    ''' </summary>
    Public 薪資_遲到_扣薪倍率 As Decimal
    Public 薪資_遲到_扣薪金額 As Integer
    Public 薪資_每月_第1天日期 As Integer
    Public 薪資_特休_年資算法 As Integer
    Public 薪資_自動_員工代號 As String
    Public 薪資_不給全勤_員工代號 As String
    Public 薪資_加班_分鐘開計 As Integer
    Public 薪資_加班_時薪金額 As Decimal
    Public 薪資_例假_例假定義 As E36_例假定義
    Public 薪資_加班_倍率1 As Decimal
    Public 薪資_加班_倍率2 As Decimal
    Public 薪資_加班_倍率3 As Decimal
    Public 薪資_欄位_津貼1, 薪資_欄位_津貼2, 薪資_欄位_津貼3, 薪資_欄位_津貼4, 薪資_欄位_津貼5 As String
    Public 薪資_欄位_津貼6, 薪資_欄位_津貼7, 薪資_欄位_扣繳5, 薪資_欄位_扣繳6, 薪資_欄位_扣繳7 As String
    Public 薪資_欄位_津貼8, 薪資_欄位_扣繳8 As String
    ''' <summary>
    ''' Only 津貼1 through 津貼4 have a 計入加班費 flag, while the 欄位 names above run to 津貼8. There is no
    ''' flag field for allowances 5 through 8.
    ''' </summary>
    Public 薪資_計入加班費_全勤, 薪資_計入加班費_津貼1, 薪資_計入加班費_津貼2, 薪資_計入加班費_津貼3, 薪資_計入加班費_津貼4 As Boolean

    Public 合版_A1待傳出資料夾 As String
    Public 合版_A2已傳出資料夾, 合版_A3擱置資料夾 As String
    ''' <summary>
    ''' Integer, so a fractional ratio assigned here under Option Strict Off is rounded to the
    ''' nearest even whole number, with 2.5 becoming 2.
    ''' </summary>
    Public 合版_A4急件比率 As Integer
    Public 合版_A5急件配件 As Boolean
    Public 合版_A6急件加工 As Boolean
    Public 合版_A7託運資料夾, 合版_A8排除送貨方式 As String

    Public 合版_B1訂單畫面1, 合版_B2訂單畫面2, 合版_B3待出畫面3 As String

    ''' <summary>
    ''' Each event uses a named delegate type, and only code inside this class can raise it with
    ''' RaiseEvent. Raising with no subscribers does nothing, so a listener must attach through
    ''' AddHandler or WithEvents and Handles before the event fires.
    ''' </summary>
    Public Event Go列印工單Event As Go列印工單EventEventHandler
    Public Event Go工單Event As Go工單EventEventHandler
    Public Event Go製程Event As Go製程EventEventHandler
    Public Event Go配方Event As Go配方EventEventHandler
    ''' <summary>
    ''' Unlike its five siblings, this event's name ends in EventITEM rather than Event, and its
    ''' delegate type follows the same spelling. Handlers must match that name exactly.
    ''' </summary>
    Public Event Go產品EventITEM As Go產品EventITEMEventHandler
    Public Event Go訂單Event As Go訂單EventEventHandler

End Class
