' Column-name enums of the data tiers: each member is the name of a column of the DataSet table the
' tier indexes with it (table.Columns(field.ToString)), in the table's column order; and the tiers' table lists.
' Written from their callers and the typed DataSets of this project.

Namespace A12客戶
    ''' <summary>columns of Ds客戶.X11客戶資料</summary>
    Public Enum 客戶欄位
        客戶代號
        客戶簡稱
        客戶寶號
        客戶分類
        發票抬頭
        統一編號
        負責人
        電話
        傳真
        接洽人員
        郵遞區號
        縣市鄉鎮
        公司地址
        公司網址
        電子信箱
        說明
        備註
        營業稅別
        營業稅率
        業務歸屬
        開發業務
        服務業務
        助理業務
        美工人員
        大圖人員
        結帳日
        列印明細
        不印單價
        送貨方式
        送貨簽單
        客戶等級
        帳款幣別
        結帳方式
        發票方式
        支付方式
        帳單備註
        檔名前導
        暫停交易
        查貨密碼
        傳檔網址
        傳檔帳號
        傳檔密碼
        交易控制
        不印標籤
        出貨備註
        牌價等級
        業務組別
        不秀等級
        不秀金額
        帳單排序
        帳單格式
        ''' <summary>
        ''' Value 51 in 客戶欄位. Only INVOICE and INVOICE首碼 in this enum start with Latin letters.
        ''' Columns(field.ToString) passes the member name as written, so it must stay identical to
        ''' the column name of X11客戶資料.
        ''' </summary>
        INVOICE
        ''' <summary>
        ''' Value 52 and the last member, so 客戶欄位 has 53 members. A column added to X11客戶資料 after
        ''' this one goes below it, which keeps every member's value equal to its column's position.
        ''' </summary>
        INVOICE首碼
    End Enum
    ''' <summary>columns of Ds客戶.X12送貨地點</summary>
    Public Enum 送貨欄位
        序
        客戶代號
        稱呼
        簡稱
        電話
        接洽人
        郵遞區號
        縣市鄉鎮
        送貨地址
        備註
        順序
    End Enum
    ''' <summary>
    ''' Lists the tier's tables rather than columns, with 客戶 = 0 and 送貨地點 = 1. These names differ
    ''' from the table names X11客戶資料 and X12送貨地點 given above, so ToString of a member cannot look up
    ''' a table by name the way the column enums look up columns.
    ''' </summary>
    Public Enum 客戶表列
        客戶
        送貨地點
    End Enum
End Namespace

Namespace A13廠商
    ''' <summary>columns of Ds廠商.X21廠商資料</summary>
    Public Enum 廠商欄位
        廠商代號
        廠商簡稱
        廠商寶號
        廠商分類
        支票抬頭
        發票抬頭
        統一編號
        負責人
        電話
        傳真
        接洽人員
        郵遞區號
        縣市鄉鎮
        公司地址
        公司網址
        電子信箱
        備註
        營業稅別
        營業稅率
        帳款幣別
        結帳日
        發包方式
        暫停交易
        標示圖
        採購備註
        廠商表尾
    End Enum
End Namespace

Namespace A22價目
    ''' <summary>columns of Ds價目.B0A製程科目</summary>
    Public Enum 製程科目欄位
        製程序號
        製程順序
        製程大綱
        製程名稱
        計價公式
        發包方式
        廠商分類
        進度管理
        折數依據
        工作說明
        請款備註
        指送地點
    End Enum
    ''' <summary>columns of Ds價目.B1A一般牌價</summary>
    Public Enum 一般牌價欄位
        一般序號
        製程序號
        工作類別
        單價依據
        銷售單價
        基本量
        基本價
        順序
        成本價
    End Enum
    ''' <summary>columns of Ds價目.B2A面積牌價</summary>
    Public Enum 面積牌價欄位
        面積序號
        製程序號
        工作類別
        價別
        單價依據
        銷售基價
        基本價
        基本面積
        順序
        成本價
    End Enum
    ''' <summary>columns of Ds價目.B3A紙張牌價</summary>
    Public Enum 紙張牌價欄位
        紙張序號
        製程序號
        磅數
        紙別名稱
        來紙規格
        來紙尺寸
        裝訂紙類
        條數
        基重
        令重
        價別
        單價
        牌價
        折扣比
        成本單價
        成本折扣
        成本備註
    End Enum
    ''' <summary>columns of Ds價目.B4A印刷牌價</summary>
    Public Enum 印刷牌價欄位
        印刷序號
        製程序號
        紙張厚薄
        付印規格
        計價基數
        每令售價
        基本量
        自訂牌價
        成本價
    End Enum
    ''' <summary>columns of Ds價目.B5A裝訂牌價</summary>
    Public Enum 裝訂牌價欄位
        裝訂序號
        製程序號
        裝訂方式
        裝訂紙類
        每台售價
        基本價
        順序
        成本價
    End Enum
    ''' <summary>columns of Ds價目.BXC成本級數</summary>
    Public Enum 成本級數欄位
        價目序號
        廠商代號
        起始數量
        成本價
        異動日期
    End Enum
    ''' <summary>columns of Ds價目.BXD紙張成本</summary>
    Public Enum 紙張成本欄位
        紙張序號
        廠商代號
        單價
        牌價
        折扣比
        備註
        異動日期
    End Enum
    ''' <summary>columns of Ds價目.BYC牌價級數</summary>
    Public Enum 牌價級數欄位
        價目序號
        牌價等級
        起始數量
        金額
    End Enum
    ''' <summary>columns of Ds加工.PAB對應</summary>
    Public Enum PAB欄位
        序
        ''' <summary>
        ''' Value 1 in PAB欄位, right after 序 = 0. The same name PP序號 is value 0 in PA2欄位 and PA3欄位,
        ''' so a bare PP序號 must be qualified with its enum.
        ''' </summary>
        PP序號
        ''' <summary>
        ''' Value 2. Moving this member or PP序號 above it would swap their values, so they would no
        ''' longer match the column order of PAB對應.
        ''' </summary>
        PB序號
        項目
        對應PB
        順序
        品名
        階層數
        加工群組
        加工項目
        規格限制
        磅數限制
        計價方式
        分組
    End Enum
    ''' <summary>columns of Ds合版價目.PP印品</summary>
    Public Enum PP欄位
        序號
        項目
        資料型態
        階層S
        父階層S
        階層數
        Order
        檔名代號
        公版
        大圖
        順序
        筆數
    End Enum
    ''' <summary>columns of Ds合版價目.PA2尾階</summary>
    Public Enum PA2欄位
        ''' <summary>
        ''' Value 0, the first column of PA2尾階. It shares this name with PAB欄位.PP序號, which is value
        ''' 1.
        ''' </summary>
        PP序號
        品名
        檔名代號
        計價參考
        參考序號
        倍率金額
        說明
        額外選單
        耗材費
        列印寬度
        損耗寬度
        ''' <summary>
        ''' Value 11, the twelfth column: PP序號 is 0 and each member above adds one. Inserting a
        ''' member before it would shift it and the two members after it.
        ''' </summary>
        M1序號
        免運費金額
        預設廠商
    End Enum
    ''' <summary>columns of Ds合版價目.PA3價格</summary>
    Public Enum PA3欄位
        ''' <summary>
        ''' Value 0 here, followed by 數量 = 1, so the 48 price members below start at 2.
        ''' </summary>
        PP序號
        數量
        ''' <summary>
        ''' The Pa run holds values 2 to 17, so Pa n is n + 1. For example, Pa10 is 11.
        ''' </summary>
        Pa1
        Pa2
        Pa3
        Pa4
        Pa5
        Pa6
        Pa7
        Pa8
        Pa9
        Pa10
        Pa11
        Pa12
        Pa13
        Pa14
        Pa15
        Pa16
        ''' <summary>
        ''' The Pb run starts right after Pa16 = 17, so Pb n is n + 17. For example, Pb5 is 22 and
        ''' Pb16 is 33.
        ''' </summary>
        Pb1
        Pb2
        Pb3
        Pb4
        Pb5
        Pb6
        Pb7
        Pb8
        Pb9
        Pb10
        Pb11
        Pb12
        Pb13
        Pb14
        Pb15
        Pb16
        ''' <summary>
        ''' The Pc run holds values 34 to 49, so Pc n is n + 33. For example, Pc7 is 40.
        ''' </summary>
        Pc1
        Pc2
        Pc3
        Pc4
        Pc5
        Pc6
        Pc7
        Pc8
        Pc9
        Pc10
        Pc11
        Pc12
        Pc13
        Pc14
        Pc15
        Pc16
        ''' <summary>
        ''' Value 50. The P members alternate plain and A forms: P1 = 50, P1A = 51, P2 = 52, P2A =
        ''' 53, P3 = 54.
        ''' </summary>
        P1
        P1A
        P2
        P2A
        P3
        ''' <summary>
        ''' Value 55 and the last member, so PA3欄位 names 56 columns of PA3價格 in order.
        ''' </summary>
        P3A
    End Enum
    ''' <summary>
    ''' Eleven table entries, valued 0 to 10 in the order shown, with 製程科目 = 0 and 成本廠商 = 10. These
    ''' are short names rather than DataSet table names such as B0A製程科目, and the order does not
    ''' match the column enums above; 牌價級數 is 9 here.
    ''' </summary>
    Public Enum 價目表列
        製程科目
        一般牌價
        面積牌價
        紙張牌價
        印刷牌價
        裝訂牌價
        成本級數
        紙張成本
        科目折數
        牌價級數
        成本廠商
    End Enum
End Namespace

Namespace A4工單
    ''' <summary>columns of Ds印刷.V4G印刷統計</summary>
    Public Enum 印刷工單
        工單編號
        客戶代號
        客戶簡稱
        業務姓名
        版總組數
        印版來源
        工單名稱
    End Enum
    ''' <summary>columns of Ds印刷.V0印刷明細</summary>
    Public Enum 印刷明細
        序號
        工單編號
        客戶代號
        客戶簡稱
        工單名稱
        項目
        印刷摘要
        付印數量
        磅數
        紙別名稱
        來紙規格
        來紙尺寸
        紙張厚薄
        印版來源
        版到
        色樣
        付印時間
    End Enum
    ''' <summary>columns of Ds印刷.B0C版紙付印</summary>
    Public Enum 印刷付印
        工單編號
        客戶代號
        客戶簡稱
        業務姓名
        付印時間
        印版來源
        狀態
        版總組數
        版到組數
        工單名稱
    End Enum
End Namespace

Namespace A41印工
    ''' <summary>columns of Ds印工.W2印工班別</summary>
    Public Enum 印工班別
        印工序號
        機台序號
        班別序號
        上班時間
        下班時間
        領機
        二手
        三手
        人數
        機台
        班別
        領機姓名
        二手姓名
        三手姓名
        明細
        工時
        上班日期
    End Enum
    ''' <summary>columns of Ds印工.W3印工明細</summary>
    Public Enum 印工明細
        序
        印工序號
        印刷序號
        組別
        開工時間
        完工時間
        完成數量
        完成版數
        金額比率
        留版狀態
        異常原因
        完工
        工單編號
        客戶
        工單名稱
        印版來源
        項目
        印刷正數
        付印數量
        工作說明
        印刷金額
        分批生產
        班別
        排班序號
        工時
    End Enum
End Namespace

Namespace A42排班
    ''' <summary>columns of Ds排班.P2排程</summary>
    Public Enum 印刷排班
        序
        機台序號
        機台
        順序
        日期
        工時
        工單編號
        客戶
        工單名稱
        印刷序號
        印刷摘要
        版
        紙
        組別
        付印版數
        付印尺寸
        印刷正數
        加工放損
        印刷放損
        付印數量
        磅數
        紙名
        色樣
        看印
        留版
        進度
        付印時間
        簡表序號
        項目
        完成數量
        完成版數
        完工
        開工時間
        客戶代號
        ''' <summary>
        ''' Value 34. This is a separate column from 進度, which is value 25 in the same enum. The two
        ''' members index different columns of P2排程.
        ''' </summary>
        B3C進度
        ''' <summary>
        ''' Value 35. Only 扣午休 = 36 follows it, so 印刷排班 ends with 37 members.
        ''' </summary>
        B3C已裁
        扣午休
    End Enum
End Namespace

Namespace A43進度
    ''' <summary>columns of Ds進度.V1工單</summary>
    Public Enum 工單欄位
        工單編號
        客戶簡稱
        業務姓名
        工務姓名
        工單名稱
        加工備註
        客戶代號
        業務
        工務
        預交日期
        業務歸屬
        筆數
        工單備註
    End Enum
End Namespace

Namespace A91人事
    ''' <summary>columns of Ds人事.X01人事</summary>
    Public Enum 人事欄位
        序
        代號
        姓名
        暱稱
        檔名前導
        身分證號
        出生日期
        性別
        學歷
        婚姻
        住家電話
        行動電話
        郵遞區號
        縣市鄉鎮
        通訊地址
        電子信箱
        連絡人
        連絡人關係
        連絡人電話
        部門
        分機號碼
        職稱
        帳號
        密碼
        權限
        權限等級
        權限描述
        到職日期
        離職日期
        備註
        相片
        資料權限
    End Enum
    ''' <summary>columns of Ds人事.Z01權限等級</summary>
    Public Enum 權限欄位
        代號
        等級
        描述
        跨區
    End Enum
End Namespace
Namespace L01
    ''' <summary>columns of L01_Ds規格尺寸.規格尺寸</summary>
    Public Enum 規格欄位
        規格
        尺寸
        順序
        備註
    End Enum
End Namespace
