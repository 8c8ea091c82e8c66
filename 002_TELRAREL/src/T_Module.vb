' Holds process-wide shared state: display and calculation flags, XML file paths in the user's
' application data folder, and customer and transfer fields. Sub_取得_傳檔簡稱 fills these fields, and
' Sub_客戶目前餘額 reads them.
Imports OK

Public Module T_Module
    Public T_X11客戶傳檔 As LSX11客戶傳檔     'T_X11客戶傳檔 是資料庫表格
    Public T_是否_計算加工費 As Boolean = True
    Public T_是否_開啟簡体字 As Boolean = False
    Public T_是否_秀出網址 As Boolean = True
    Public T_公版圖字樣 As String = "華山圖案"
    Public T_合版幣別 As String = "台幣"

    ''' <summary>
    ''' Members are numbered 0 to 5 in declaration order.
    ''' </summary>
    Public Enum E_傳檔欄位
        傳檔日期
        本地檔名
        遠端檔名
        檔案大小
        狀態
        指標
    End Enum

    ''' <summary>
    ''' Each path is built once, when the module is first used.
    ''' </summary>
    Public T_最新消息檔 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\TempNews.xml"
    Public T_傳檔紀錄檔 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\TempSent.xml"
    Public T_操作位置檔 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\TempOpst.xml"

    '=== 客戶群資料 
    Public T_客戶代號 As String = ""
    Public T_美工序號 As Integer = 0
    ''' <summary>
    ''' Starts as True, so amounts stay hidden until a customer lookup sets this field.
    ''' </summary>
    Public T_不秀金額 As Boolean = True
    Public T_結帳方式 As frm.A1.E0_結帳方式 = 0
    Public T_特別注意 As String = ""
    Public T_聯絡電話 As String = ""
    Public T_郵遞區號 As String = ""
    Public T_縣市鄉鎮 As String = ""
    Public T_公司地址 As String = ""
    Public T_營業稅別 As Vic.E0_營業稅別 = 0
    ''' <summary>
    ''' Matches the rate that the failed-lookup reset branch restores.
    ''' </summary>
    Public T_營業稅率 As Decimal = 0.05
    Public T_客戶前導 As String = ""
    Public T_美工前導 As String = ""
    Public T_客戶簡稱 As String = ""
    Public T_價格序號 As Integer = 0
    Public T_等級名稱 As String = ""
    Public T_送貨方式 As Integer = 0
    Public T_送貨代寄 As Integer = 0

    '=== 傳檔工具 
    Public T_傳檔網址 As String = ""
    Public T_傳檔帳號 As String = ""
    Public T_傳檔密碼 As String = ""

End Module
