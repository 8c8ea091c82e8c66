' Gives one settings object its starting values and lets other code ask a host to open or print
' records through events. The constructor fills a long list of settings members, grouped by name
' prefix, with defaults for customers, vendors, quotes, work orders, reports, payroll, carton
' pricing and other options. The constructor must run before any of these are read, and a value
' assigned later replaces its default. The write-only Go… properties store nothing. Assigning one
' raises a matching event that carries this instance and the value, so a subscribed host decides
' what opens.
Imports Vic

Partial Public Class SYS_Class
    ''' <summary>
    ''' Most defaults here are literals, but two are read when the constructor runs: 其他_印刷完工明細 comes
    ''' from Mai_現在時間() and 東莞_FTP圖庫_1FTP from My.Settings, so those two can differ between
    ''' instances. Tax rates use two scales: 客戶初值_營業稅率 and 廠商初值_營業稅率 are 5, while 參數_B2營業稅率 is 0.05,
    ''' so 5% of 1000 is 1000*5/100 in one case and 1000*0.05 in the other. Several settings are
    ''' text lists that readers must split: 其他_訂單查詢參數 holds "name,number" pairs joined by "=", and
    ''' the 紙箱 coefficients and 全勤獎策略 are comma-separated numbers.
    ''' </summary>
    Public Sub New()
        客戶初值_客戶等級 = 17
        客戶初值_付款方式 = ""
        客戶初值_結帳方式 = E0_結帳方式.月結
        客戶初值_發票方式 = E0_發票方式.月結一次開
        客戶初值_營業稅別 = 0
        客戶初值_營業稅率 = 5
        客戶初值_傳檔網址 = ""
        客戶初值_送貨簽單 = 0
        客戶初值_送貨方式 = 1
        客戶_廣播文字 = ""
        客戶初值_新增代號 = ""
        客戶888_出貨結帳 = False
        客戶初值_帳單排序 = 0
        客戶_鎖定訂單稅別 = False
        客戶初值_貨運公司 = 0
        客戶初值_帳款幣別 = E0_幣別.台幣
        員工_查詢預設全部 = False
        員工_允許共用帳號 = True
        發送簡訊_帳號 = ""
        發送簡訊_密碼 = ""
        發送簡訊_首行 = ""
        發送簡訊_通知密碼 = "範例公司 簡訊服務" & vbLf & "您的帳號: {0}" & vbLf & "您的密碼: {1}"
        發送郵件_1寄件人 = "@"
        發送郵件_2SMTP = ""
        發送郵件_3PORT = 25
        發送郵件_4密碼 = ""
        發送郵件_5SSL = False
        發送郵件_6標題 = ""
        發送郵件_7副件 = ""

        廠商初值_發包方式 = 1
        廠商初值_營業稅別 = 0
        廠商初值_營業稅率 = 5
        廠商初值_付款方式 = "支票"
        廠商_付款銀行 = ""
        廠商_支票簽收備註 = "＊收到貨款無誤後,請－簽章寄回或傳真02-5555-0101 回本公司。謝謝！＊" & vbLf & "(1)請附回郵信封。   (2)  月份帳款請於  月  日前送達,逾期入下月帳。" & vbLf
        廠商初值_帳款幣別 = E0_幣別.台幣

        估價初值_估價方式 = 0
        估價初值_改變方式 = False
        估價初值_改變稅別 = False
        估價初值_有效期限 = "30天"
        估價_啟用簽核機制 = False
        估價_直接報價模組 = 0

        其他_排班已使用中 = False
        其他_印刷完工明細 = Mai_現在時間()
        其他_訂單查詢參數 = "產品編號DataGridViewTextBoxColumn,289=客戶代號DataGridViewTextBoxColumn,87=客戶簡稱DataGridViewTextBoxColumn,115=訂單號碼DataGridViewTextBoxColumn,137=單價DataGridViewTextBoxColumn,87=數量DataGridViewTextBoxColumn,96=O2金額DataGridViewTextBoxColumn,101=O3金額DataGridViewTextBoxColumn,90=小計DataGridViewTextBoxColumn,120=產品分類DataGridViewTextBoxColumn,120=產品型式DataGridViewTextBoxColumn,120=磅數DataGridViewTextBoxColumn,120=顏色1DataGridViewTextBoxColumn,120=稅別EDataGridViewTextBoxColumn,120=結帳方式EDataGridViewTextBoxColumn,120=發票方式EDataGridViewTextBoxColumn,120=訂單類別EDataGridViewTextBoxColumn,120=收件人DataGridViewTextBoxColumn,120=出貨筆數DataGridViewTextBoxColumn,120=出貨單號DataGridViewTextBoxColumn,120=工單筆數DataGridViewTextBoxColumn,120=出貨日期DataGridViewTextBoxColumn,120=工單編號DataGridViewTextBoxColumn,120=幣別EDataGridViewTextBoxColumn,120=來源檔名DataGridViewTextBoxColumn,120=入單公司DataGridViewTextBoxColumn,120=業務姓名DataGridViewTextBoxColumn,120=助理姓名DataGridViewTextBoxColumn,120=O2序號DataGridViewTextBoxColumn,120=品名DataGridViewTextBoxColumn,120=訂單日期DataGridViewTextBoxColumn,120=預交日期DataGridViewTextBoxColumn,120=O2說明DataGridViewTextBoxColumn,120=O2備註DataGridViewTextBoxColumn,120=美工姓名DataGridViewTextBoxColumn,120=B樣式DataGridViewTextBoxColumn,120=摘要DataGridViewTextBoxColumn,120=A批號DataGridViewTextBoxColumn,120"
        其他_簽核特定廠商 = ""
        其他_每人小時工資 = "15"
        其他_訂單排序參數 = ""
        其他_報表檔資料夾 = ""
        其他_開啟帳款幣別 = True

        其他_訂單排序_印出_範例1 = ""
        其他_訂單排序_印出_範例2 = ""
        其他_訂單排序_印出_範例3 = ""
        其他_訂單排序_印出_範例4 = ""
        其他_訂單排序_印出_範例5 = ""
        其他_訂單排序_印出_範例6 = ""

        其他_出貨預設數量 = 0
        其他_資料預載筆數 = 100
        其他_改訂單數量連動出貨數量 = False
        其他_改訂單單價連動出貨單價 = True
        其他_出貨金額_要保留小數 = False

        合版_加工群組寬度 = 244
        合版_加工群組高度 = 268
        合版_選單資料寬度 = ""
        合版_串接品名階數 = 4

        轉發_製程序號 = 33
        轉發_價格序號 = 1
        轉發_等級倍率s = ""

        工單_發內未發採購允許完工 = True
        工單_發外未發採購允許完工 = True
        工單_紙張未發採購允許送達 = False
        工單_付印初值 = True
        工單_業績分組 = 0
        工單_編號下月 = 1
        工單_編號分組 = 0
        工單_編號編碼 = 0
        工單_流程完工自動入庫 = False
        工單_流程未完允許入庫 = False
        工單_庫存不足允許出貨 = False
        工單_入庫工單新增流程 = False
        工單_入庫工單新增流程s = ""
        工單_入庫工單修改流程 = False
        工單_入庫工單修改流程s = ""
        工單_入庫工單修改訂單 = False
        工單_印刷完工一律現場 = False
        工單_紙張送達修改規格 = False
        工單_完成可大於開單量 = False
        工單_紙張完工一律送達 = True
        工單_庫存紙不足允許扣庫存紙 = False
        工單_庫存材料不足允許扣庫存材料 = False
        工單_報表裝訂邊 = 0
        工單_紙張轉採購自動送達 = False
        工單_紙張預設自動轉採購 = False
        工單_啟用成本寬鬆政策 = False
        工單_成本表裝訂邊 = 0
        工單_印刷預設紙張厚薄 = 1
        工單_刀模價目參數 = ",,,,,,,,,,,,,,"
        工單_業務姓名允許空白 = False
        工單_成品尺寸預設單位 = 0
        工單_製程聯結_材料 = ""
        工單_預設啟始製程名稱 = "印刷"
        工單_訂單出庫自動開工單 = True
        工單_出庫存0模帶入未製量 = True
        工單_浪紙1自動縮減2台分 = False
        工單_浪紙2自動縮減2台分 = False
        工單_製程聯結_報表 = ""
        工單_面積成本_每張單價 = False

        工單_印刷模數_需要小數 = False

        公版圖_取用分類 = 3
        公版圖_階層要分 = 0
        公版圖_階層資料 = 0
        公版圖_的附檔名 = "jpg"
        公版圖_內部網址 = ""
        公版圖_內部網址秀出 = False

        專用_代工工單只許民幣 = False
        專用_禁止訂單產品建檔 = False
        專用_複製崇源產品資料 = False
        專用_崇源主機網路位址 = ""

        自動完成_客戶簡稱 = False
        自動完成_廠商簡稱 = False

        預設取用_訂單號碼_今天日期 = False
        預設取用_訂單號碼_日期序號 = 0
        預設取用_開立出貨_訂單資料 = False
        預設取用_訂單產品_自動建立 = True
        預設取用_訂單數量_強制單位 = False

        材料_庫存_位置 = 0
        材料_庫存_分類1 = ""
        材料_庫存_分類2 = ""
        材料_庫存_啟用分類管理 = False

        大批訂單_客戶 = ""
        大批訂單_分類 = ""
        大批訂單_訂單 = ""
        大批訂單_業務 = "0"

        出庫工單_材料_製程名稱 = ""
        出庫工單_材料_廠商代號 = ""

        產品尺寸_單位_是否公分 = False
        產品品名_鎖定_出貨關帳 = False
        產品分類_客戶類別_不許空白 = False
        產品分類_分類業助_不許空白 = False

        產品資料_製程名稱_上光類別 = "上光"
        產品資料_製程名稱_浪紙類別 = "浪紙"
        產品選單_套用客戶_888 = False

        產品優先_取用_預設製程 = True

        價目_紙張參數1 = ""
        價目_紙張參數2 = ""

        其他_訂單排序_印出_名稱1 = "範例(1)"
        其他_訂單排序_印出_名稱2 = "範例(2)"
        其他_訂單排序_印出_名稱3 = "範例(3)"
        其他_訂單排序_印出_名稱4 = "範例(4)"
        其他_訂單排序_印出_名稱5 = "範例(5)"
        其他_訂單排序_印出_名稱6 = "範例(6)"
        其他_訂單排序_順序_範例1 = ""
        其他_訂單排序_順序_範例2 = ""
        其他_訂單排序_順序_範例3 = ""
        其他_訂單排序_順序_範例4 = ""
        其他_訂單排序_順序_範例5 = ""
        其他_訂單排序_順序_範例6 = ""
        其他_訂單排序_順序_名稱1 = "排序(1)"
        其他_訂單排序_順序_名稱2 = "排序(2)"
        其他_訂單排序_順序_名稱3 = "排序(3)"
        其他_訂單排序_順序_名稱4 = "排序(4)"
        其他_訂單排序_順序_名稱5 = "排序(5)"
        其他_訂單排序_順序_名稱6 = "排序(6)"
        其他_產品排序_印出_範例1 = ""
        其他_產品排序_印出_範例2 = ""
        其他_產品排序_印出_範例3 = ""
        其他_產品排序_印出_範例4 = ""
        其他_產品排序_印出_範例5 = ""
        其他_產品排序_印出_範例6 = ""
        其他_產品排序_印出_名稱1 = "範例(1)"
        其他_產品排序_印出_名稱2 = "範例(2)"
        其他_產品排序_印出_名稱3 = "範例(3)"
        其他_產品排序_印出_名稱4 = "範例(4)"
        其他_產品排序_印出_名稱5 = "範例(5)"
        其他_產品排序_印出_名稱6 = "範例(6)"
        其他_產品排序_順序_範例1 = ""
        其他_產品排序_順序_範例2 = ""
        其他_產品排序_順序_範例3 = ""
        其他_產品排序_順序_範例4 = ""
        其他_產品排序_順序_範例5 = ""
        其他_產品排序_順序_範例6 = ""
        其他_產品排序_順序_名稱1 = "排序(1)"
        其他_產品排序_順序_名稱2 = "排序(2)"
        其他_產品排序_順序_名稱3 = "排序(3)"
        其他_產品排序_順序_名稱4 = "排序(4)"
        其他_產品排序_順序_名稱5 = "排序(5)"
        其他_產品排序_順序_名稱6 = "排序(6)"
        報表_工單格式 = 0
        報表_請款格式 = 0
        報表_出貨格式 = 0
        報表_請款中一刀 = False
        報表_請款預留上裝訂邊 = True
        報表_付款排序 = 0
        報表_請款稅額0不印合計 = False
        報表_排除已沖銷 = False
        印工_紙張_記帳 = False
        印工_紙張_代紙 = False
        印工_紙張_扣庫存 = False
        印工_印刷數量_車數 = False
        印工_複製工單_最近工單填入_規格描述 = False
        印工_複製工單_最近工單填入_工單備註 = True
        印工_複製工單_包括_訂單號碼 = False
        印工_紙張_寬鬆扣庫存 = False
        印工_本機_裁刀專用 = ""
        印工_連動尺寸_成品付印來紙 = False
        印工_工單_允許直接紙齊 = True
        印工_現場_允許調別台 = True
        印工_現場_允許改數量 = True
        印工_工單_啟用墨到標記 = True
        印工_估價單_字體 = "微軟正黑體,14,粗體"
        印工_工單_啟用客戶工號 = False
        印工_工單_出貨時提醒未完工 = True
        印工_紙張數量_張數 = False
        印工_估價單_哲興_DerAdr = "No.1 Example Rd., Example District, Example City 000-00, Taiwan"
        印工_估價單_哲興_DerTel = "Tel:886-2-5555-0100     Fax:886-2-5555-0101      WEB:www.company.example"
        印工_估價單_耘碩_DerAdr = "No.1 Example Rd., Example District, Example City 000-00, Taiwan"
        印工_估價單_耘碩_DerTel = "Tel:886-2-5555-0100     Fax:886-2-5555-0101      WEB:www.company.example"
        印工_現場_使用畫面2 = False
        印工_工單_簡化印刷完工 = False
        印工_工單_搜尋筆數 = 50
        印工_估價單_哲興_JapAdr = "No.1 Example Rd., Example District, Example City 000-00, Taiwan"
        印工_估價單_哲興_JapTel = "Tel:886-2-5555-0100     Fax:886-2-5555-0101      WEB:www.company.example"
        印工_估價單_耘碩_JapAdr = "No.1 Example Rd., Example District, Example City 000-00, Taiwan"
        印工_估價單_耘碩_JapTel = "Tel:886-2-5555-0100     Fax:886-2-5555-0101      WEB:www.company.example"
        印工_不記帳的製程 = "業績"
        印工_估價單_哲興_EngAdr = "No.1 Example Rd., Example District, Example City 000-00, Taiwan"
        印工_估價單_哲興_EngTel = "Tel:886-2-5555-0100     Fax:886-2-5555-0101      WEB:www.company.example"
        印工_估價單_耘碩_EngAdr = "No.1 Example Rd., Example District, Example City 000-00, Taiwan"
        印工_估價單_耘碩_EngTel = "Tel:886-2-5555-0100     Fax:886-2-5555-0101      WEB:www.company.example"
        印工_複製工單_跳過_留版記錄 = False
        印工_開立工單_鎖定_稅別 = False
        印工_本機_製版專用 = ""
        東莞_運行_啟用連續記錄修改 = False
        東莞_運行_啟用安全模式 = False
        東莞_運行_啟用訂單總額 = False
        東莞_需排程_製程 = ""
        東莞_需排程_班別 = ""
        東莞_運行_啟用現場完工 = False
        東莞_制程01_面紙 = ""
        東莞_制程02_底紙 = ""
        東莞_制程03_膠片 = ""
        東莞_制程04_坑紙 = ""
        東莞_制程05_正面印刷 = ""
        東莞_制程06_背面印刷 = ""
        東莞_制程07_正面上光 = ""
        東莞_制程08_背面上光 = ""
        東莞_制程09_裱紙 = ""
        東莞_制程10_軋盒 = ""
        東莞_制程11_外發 = ""
        東莞_制程12_腹膜 = ""
        東莞_制程13_燙印 = ""
        東莞_制程14_擊凸 = ""
        東莞_中心匯率0_RMB = 1
        東莞_中心匯率1_USD = 6.05
        東莞_中心匯率2_HKD = 0.79
        東莞_中心匯率3_TWD = 0.21
        東莞_中心匯率4_VND = 0.0002986
        東莞_FTP圖庫_1FTP = My.Settings.東莞FTP圖庫主機
        東莞_FTP圖庫_2Acc = "<FTP_USER>"
        東莞_FTP圖庫_Pass = "<FTP_PASSWORD>"
        東莞_FTP圖庫_Port = "21"
        東莞_帶出01_面紙 = ""
        東莞_帶出02_底紙 = ""
        東莞_帶出03_膠片 = ""
        東莞_帶出04_坑紙 = ""
        東莞_帶出05_正印 = ""
        東莞_帶出06_背印 = ""
        東莞_帶出07_正光 = ""
        東莞_帶出08_背光 = ""
        東莞_帶出09_裱紙 = ""
        東莞_帶出10_軋盒 = ""
        東莞_帶出11_外發 = ""
        東莞_帶出12_腹膜 = ""
        東莞_帶出13_燙印 = ""
        東莞_帶出14_擊凸 = ""
        東莞_視窗01_產品 = ""
        東莞_視窗02_配件 = ""
        東莞_視窗03_訂單 = ""
        東莞_視窗04_待購 = ""
        東莞_視窗05_待審 = ""
        東莞_視窗06_待發 = ""
        東莞_視窗07_已發 = ""
        東莞_出貨標籤_格式1 = ""
        東莞_出貨標籤_格式2 = ""
        東莞_出貨標籤_格式3 = ""
        東莞_出貨標籤_格式4 = ""
        東莞_出貨標籤_格式5 = ""
        東莞_工單_打印份數 = 1
        東莞_製程備註_採購 = ""
        東莞_製程備註_組裝 = ""
        東莞_滾班遺漏_通知 = ""
        東莞_現場完工_D49序號 = 0
        東莞_現場完工_自動入庫 = False
        東莞_付款明細_同價改色 = False
        東莞_視窗B111待排製版 = ""
        東莞_視窗B112待排裁纸 = ""
        東莞_視窗B113待排印刷 = ""
        東莞_視窗B114待排上光 = ""
        東莞_視窗B115待排燙金 = ""
        東莞_視窗B116待排轧盒 = ""
        東莞_視窗B117待排裱紙 = ""
        東莞_視窗B118待排裁工 = ""
        東莞_視窗B119待排腹膜 = ""
        東莞_視窗B120待排击凸 = ""
        東莞_視窗B121待排压纹 = ""
        東莞_視窗B122待排打纸 = ""
        東莞_視窗B123待排全检 = ""
        東莞_視窗B124待排组装 = ""
        東莞_視窗B125待排其他 = ""
        東莞_視窗B141已排製版 = ""
        東莞_視窗B142已排裁纸 = ""
        東莞_視窗B143已排印刷 = ""
        東莞_視窗B144已排上光 = ""
        東莞_視窗B145已排燙金 = ""
        東莞_視窗B146已排轧盒 = ""
        東莞_視窗B147已排裱紙 = ""
        東莞_視窗B148已排裁工 = ""
        東莞_視窗B149已排腹膜 = ""
        東莞_視窗B150已排击凸 = ""
        東莞_視窗B151已排压纹 = ""
        東莞_視窗B152已排打纸 = ""
        東莞_視窗B153已排全检 = ""
        東莞_視窗B154已排组装 = ""
        東莞_視窗B155已排其他 = ""
        東莞_視窗B171現場製版 = ""
        東莞_視窗B172現場裁纸 = ""
        東莞_視窗B173現場印刷 = ""
        東莞_視窗B174現場上光 = ""
        東莞_視窗B175現場燙金 = ""
        東莞_視窗B176現場轧盒 = ""
        東莞_視窗B177現場裱紙 = ""
        東莞_視窗B178現場裁工 = ""
        東莞_視窗B179現場腹膜 = ""
        東莞_視窗B180現場击凸 = ""
        東莞_視窗B181現場压纹 = ""
        東莞_視窗B182現場打纸 = ""
        東莞_視窗B183現場全检 = ""
        東莞_視窗B184現場组装 = ""
        東莞_視窗B185現場其他 = ""
        紙箱_尺寸單位 = E0_紙箱尺寸單位.台分
        紙箱_面積係數 = "0.5,0.4,0.3,0.25"
        紙箱_數量係數 = "0.9,0.8"
        ' ReDim with an upper bound of -1 creates an array with zero elements rather than leaving
        ' the member Nothing, so Length reads 0 and a For Each over it runs no iterations instead
        ' of throwing.
        ReDim 紙箱_客戶貴賓(-1)
        紙箱_長大於寬 = True
        參數_A0公司代號 = "888"
        參數_A1公司統編 = ""
        參數_A1公司名稱 = "範例資訊有限公司"
        參數_A1第二名稱 = ""
        參數_A2公司電話 = "02-5555-0100"
        參數_A3傳真電話 = "02-5555-0101"
        參數_A4郵遞區號 = "00000"
        參數_A5公司地址 = "範例市範例區範例路1號"
        參數_A6電子信箱 = "service@company.example"
        參數_A7公司網址 = "http://www.company.example"
        參數_A8公司x經度 = 0
        參數_A8公司y緯度 = 0
        參數_A9出貨編碼 = 0
        參數_B1尺寸單位 = 4
        參數_B2營業稅率 = 0.05
        參數_B3標準規格 = "四六版"
        參數_B4變更單位 = True
        參數_B5裝訂紙類 = False
        參數_B6帳單格式 = 1
        參數_B6帳單前帳 = False
        參數_B7帳單備註 = "1.帳單若有問題,請先告知對帳,以確無誤。" & vbLf & "2.請於收到帳單當月之月底前,務必將帳款寄出,以利會計完帳。"
        參數_B8臨時牌價 = ""
        參數_B9圖檔路徑 = ""
        參數_C1基本數量 = 3000
        參數_C2加工放損 = 50
        參數_C3單面放損 = 50
        參數_C4雙面放損 = 70
        參數_C5續放比率 = 1.0
        參數_C6捨個位數 = True
        參數_C7午休時間 = #12:00:00 PM#
        參數_C8午休結束 = #1:00:00 PM#
        參數_D1啟用權限 = 0
        參數_D2隱藏功能 = False
        參數_D3單一密碼 = ""
        參數_D4密碼長度 = 0
        參數_D5密碼原則 = False
        參數A_E1決算幣別 = E0_幣別.台幣
        參數A_E2合版幣別 = E0_幣別.台幣
        參數A_E3業務分組 = False
        參數A_E4免運費金額 = 500
        參數A_E5免運費大圖 = 1000
        參數A_F1待開資料夾 = ""
        參數A_F2已開資料夾 = ""
        參數A_F3問題資料夾 = ""
        參數A_F4待開Excel資料夾 = ""
        參數A_F5已開Excel資料夾 = ""
        參數A_F6檔案客戶代號 = ""
        參數A_G1產品自定1 = "模位"
        參數A_G2產品自定2 = "規格"
        參數A_G3產品自定3 = "幣別"
        參數A_G4產品自定4 = "年分"
        參數A_G5產品自定5 = "上光"
        參數A_G6產品自定6 = "糊工"
        參數A_G7產品自定7 = "刀模"
        參數A_G8產品自定8 = "系列"
        參數A_G9產品自定9 = "自9"
        參數A_H1合版倍率2 = 1
        參數A_H2合版倍率3 = 1
        參數A_H3合版倍率4 = 1
        參數A_H4合版倍率5 = 1
        參數A_H5合版倍率6 = 1
        參數A_I1採購備註 = "PS:訂單確認後,請簽名回傳,謝謝!買賣約定:(1)所交貨品依賣方品質規範驗收,如因品質不良,買方有權退貨。(2)請款時,請依驗收合格數量開立全額統一發票。"
        參數A_I2估價備註 = "說明要項：確認報價內容無誤，確認後請簽名回傳，方成立合作訂單。(1)以上報價單一律以實際檔案為主,如產品與估價單條件不符合則另重估。(2)因反應成本,以上報價單有限期限報價日當日起30日內有效,如未30日內印刷則逾時自動無效,需重新報價。(3)客戶保證其委託本公司承攬之印件,其有合法權源而絕無侵害他人之智慧財產權或其他任何權利。"
        參數A_I3公版URL = ""
        參數_C2加工放損列入計價 = False
        參數_C3印刷放損列入計價 = False
        參數B_客戶自訂01 = "人數"
        參數B_客戶自訂02 = "年齡層"
        參數B_客戶自訂03 = "自訂03"
        參數B_客戶自訂04 = "自訂04"
        發票_三收_印表機 = ""
        發票_三收_上邊界 = 0.0
        發票_套表_印表機 = ""
        發票_套表_上邊界 = 0.0
        薪資_百率_勞退提撥比率 = 6
        薪資_百率_普通保險費率 = 10.5
        薪資_百率_就業保險費率 = 1.0
        薪資_百率_職災保險費率 = 0.1
        薪資_百率_健康保險費率 = 5.17
        薪資_百率_平均眷口人數 = 0.58
        薪資_刷卡_晶片卡碼數 = 8
        薪資_刷卡_全勤獎策略 = "1500,5,3,4,300,5,800,6"
        薪資_刷卡_取用上班別 = 0
        薪資_遲到_分鐘開扣 = 5
        薪資_遲到_扣薪方法 = 0
        薪資_遲到_扣薪倍率 = 1.3333
        薪資_遲到_扣薪金額 = 5
        薪資_每月_第1天日期 = 1
        薪資_特休_年資算法 = 0
        薪資_自動_員工代號 = ""
        薪資_不給全勤_員工代號 = ""
        薪資_加班_分鐘開計 = 60
        薪資_加班_時薪金額 = 121
        薪資_例假_例假定義 = E36_例假定義.週休二日
        薪資_加班_倍率1 = 1.3333
        薪資_加班_倍率2 = 1.6667
        薪資_加班_倍率3 = 2
        薪資_欄位_津貼1 = "津貼1"
        薪資_欄位_津貼2 = "津貼2"
        薪資_欄位_津貼3 = "津貼3"
        薪資_欄位_津貼4 = "津貼4"
        薪資_欄位_津貼5 = "津貼5"
        薪資_欄位_津貼6 = "津貼6"
        薪資_欄位_津貼7 = "津貼7"
        薪資_欄位_扣繳5 = "扣繳5"
        薪資_欄位_扣繳6 = "扣繳6"
        薪資_欄位_扣繳7 = "扣繳7"
        薪資_欄位_津貼8 = "津貼8"
        薪資_欄位_扣繳8 = "扣繳8"
        薪資_計入加班費_全勤 = False
        薪資_計入加班費_津貼1 = False
        薪資_計入加班費_津貼2 = False
        薪資_計入加班費_津貼3 = False
        薪資_計入加班費_津貼4 = False
        合版_A1待傳出資料夾 = ""
        合版_A2已傳出資料夾 = ""
        合版_A3擱置資料夾 = ""
        合版_A4急件比率 = 100
        合版_A5急件配件 = False
        合版_A6急件加工 = False
        合版_A7託運資料夾 = ""
        合版_A8排除送貨方式 = "自取,代送"
        合版_B1訂單畫面1 = ""
        合版_B2訂單畫面2 = ""
        合版_B3待出畫面3 = ""

    End Sub


    '===============================Go 列印工單===============================
    ''' <summary>
    ''' Write-only on purpose: the setter stores nothing and only forwards the value to Go列印工單Event,
    ''' so there is nothing to read back. Assigning the same value twice raises the event twice.
    ''' </summary>
    Public WriteOnly Property Go列印工單() As String  '列印工單
        Set(value As String)
            ' RaiseEvent does nothing when no handler is attached, so assigning Go列印工單 before the
            ' host subscribes is silently lost. When handlers are attached, they run synchronously
            ' before the setter returns, and an exception in a handler propagates to the code that
            ' made the assignment.
            RaiseEvent Go列印工單Event(Me, value) '回傳事件
        End Set
    End Property

    '===============================Go 工單===============================
    ''' <summary>
    ''' Same pattern as Go列印工單: assigning a value only raises Go工單Event and keeps no state, so
    ''' repeated assignments each raise the event.
    ''' </summary>
    Public WriteOnly Property Go工單編號() As String  '開啟工單
        Set(value As String)
            ' Me is sent as the sender so a handler attached to more than one SYS_Class instance
            ' can tell which one asked. The String is passed on as given, so an empty string or
            ' Nothing reaches the handlers too.
            RaiseEvent Go工單Event(Me, value) '回傳事件
        End Set
    End Property


    '===============================Go 製程===============================
    ''' <summary>
    ''' Setter-only trigger for Go製程Event. The Integer is forwarded unchanged, so 0 or a negative
    ''' number is passed through, and assigning the same number again raises the event again.
    ''' </summary>
    Public WriteOnly Property Go製程B9C序號() As Integer  '開啟製程
        Set(value As Integer)
            ' Handlers run in the order they were attached and all complete before this setter
            ' returns. Any work they do, such as opening a screen, happens inside the assignment
            ' statement itself.
            RaiseEvent Go製程Event(Me, value) '回傳事件
        End Set
    End Property

    '===============================Go 配方===============================
    ''' <summary>
    ''' Setter-only trigger for Go配方Event. Nothing is stored and the number is not range-checked
    ''' here.
    ''' </summary>
    Public WriteOnly Property Go配方M1序號() As Integer  '開啟配方
        Set(value As Integer)
            ' As with the other triggers, this has no effect without a subscriber. The caller gets
            ' no return value and cannot tell whether any handler acted on the number.
            RaiseEvent Go配方Event(Me, value) '回傳事件
        End Set
    End Property

    '===============================Go 產品===============================
    ''' <summary>
    ''' The property name and the event name follow a different pattern from the others: hosts must
    ''' subscribe to Go產品EventITEM, not a Go產品Event.
    ''' </summary>
    Public WriteOnly Property Go產品繼續ITEM() As String  '開啟產品
        Set(value As String)
            ' The String value reaches the handler unchanged, including Nothing or an empty
            ' string. The handler has to deal with those cases, because this setter does not
            ' filter them.
            RaiseEvent Go產品EventITEM(Me, value) '回傳事件
        End Set
    End Property

    '===============================Go 訂單===============================
    ''' <summary>
    ''' Setter-only trigger for Go訂單Event. Each assignment raises the event once, even when the
    ''' number is the same as before.
    ''' </summary>
    Public WriteOnly Property Go訂單O2序號() As Integer  '開啟訂單
        Set(value As Integer)
            ' Because the property is write-only, code cannot read back the last O2序號 it sent. A
            ' caller that needs that number later must keep it itself, since nothing here stores
            ' it.
            RaiseEvent Go訂單Event(Me, value) '回傳事件
        End Set
    End Property


End Class
