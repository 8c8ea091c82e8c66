''' <summary>
''' Holds the program's shared state as Module fields, which VB makes global and single-instance, so
''' every form reads and writes the same values. It groups permission flags (all False until set),
''' database connection settings and data contexts, file-location paths with existence flags, local
''' company and warehouse numbers, empty lookup arrays and lists, exact-match keyword strings, dates
''' and UI colors. The data contexts and `TopH_商品` start as Nothing and must be assigned before use.
''' The arrays and lists start empty, not Nothing.
''' </summary>
Public Module Dim_Module


    '權限--  *如果有新的權限,要新增給 【A0 系統】權限 [USER_Class.vb]

    Public CAN_Z1_幣別 As Boolean = False
    Public CAN_Z2_外來紙 As Boolean = False
    Public CAN_Z3_Excel入單 As Boolean = False


    Public CAN_Z4_合版係數 As Boolean = False
    Public CAN_Z5_合版公圖 As Boolean = False
    Public CAN_Z6_合版產品 As Boolean = False

    Public CAN_Z7_大圖輸出 As Boolean = False
    Public CAN_D0_材料管理 As Boolean = False
    Public CAN_Z8_INVOICE As Boolean = False

    Public CAN_D2_採購簽核 As Boolean = False

    '---------- 如果有新的權限,要新增給 【A0 系統】權限 [USER_Class.vb]--

    '更新目前版本:20090304.1
    '連線資料庫服務-------------
    Public TOP_使用者C As USER_Class      '使用者

    ''' <summary>
    ''' Declared without `New`, so it is Nothing until code elsewhere assigns a
    ''' `DC21常駐資料DataContext`.
    ''' </summary>
    Public TOP_DC常駐 As DC21常駐資料DataContext


    ''' <summary>
    ''' The connection pieces start as empty strings and stay empty until assigned.
    ''' </summary>
    Public TOP_In資料庫伺服器 As String = ""           '連線字串---
    Public TOP_In資料庫名稱 As String = ""
    Public TOP_In資料庫LoginName As String = ""
    Public TOP_In資料庫PassWord As String = ""
    Public TOP_軟體版本 As String = "20080515.9"     '升級版本說明

    Public TOP_公司名稱 As String = String.Empty


    ''' <summary>
    ''' Each Path field is paired with a Boolean that starts False; both start unset, so the flag
    ''' tells whether the path has been filled in.
    ''' </summary>
    Public TOP_圖檔位置Exists As Boolean = False
    Public TOP_圖檔位置Path As String = String.Empty

    Public TOP_報表位置Exists As Boolean = False      '報表是從資料庫維護來的
    Public TOP_報表位置Path As String = String.Empty


    Public TOP_系統安裝位置Path As String = String.Empty       '存FTP與 一般][在 檔案系統

    ''' <summary>
    ''' Declared without `New`, so it is Nothing until it is assigned.
    ''' </summary>
    Public TOP_ConnectionBuilder As Vic.DataV.VConnStringBuilder
    Public TOP_是否分公司 As Boolean = False   '這邊為了 上圖檔所改的參數. 原本('來顯示 只有總公司才有的按鈕，方便維護
    Public TOP_是否網際網路 As Boolean = False


    ''' <summary>
    ''' Unlike the data contexts, `SYS` is created when the module is first used, so it is never
    ''' Nothing at startup.
    ''' </summary>
    Public SYS As New SYS_Class


    ''' <summary>
    ''' Defaults used until overwritten: company 0, and warehouse 1 for both general stock and
    ''' paper.
    ''' </summary>
    Public TOP_本機_公司序號 As Integer = 0
    Public TOP_本機_倉庫序號 As Integer = 1   '在 庫存管理, 是正常用到 1倉庫
    '如果 * [粉箱後加工] * 就切換到 4倉庫與 1003 廠商
    Public TOP_本機_紙倉序號 As Integer = 1 '在外採單, 自動辨識  庫存量, 使用的多個倉庫功能.
    '--------------連線資料庫服務--
    '--------------資訊設定----------
    Public TOP_X11INVO格式() As String = {"預設格式", ""}
    ''' <summary>
    ''' Fixed-size defaults: the first entry holds a format name and the rest start empty.
    ''' </summary>
    Public TOP_X11帳單格式() As String = {"預設格式", ""}
    Public TOP_X11送貨簽單() As String = {"A4規格", "三聯單", "", ""}

    Public TOP_X11工務標題 As String = "工務人員:"                 '標題
    ''' <summary>
    ''' Empty arrays rather than Nothing, so `.Length` is 0 and For Each loops run zero times before
    ''' the arrays are filled.
    ''' </summary>
    Public TOP_X11客戶代號() As String = New String() {}
    Public TOP_X11客戶簡稱() As String = New String() {}

    Public TOP_X21廠商簡稱() As String = New String() {}


    ''' <summary>
    ''' Created empty when the module loads; callers fill and clear them in place.
    ''' </summary>
    Public TOP_發內_1機台序號 As New System.Collections.Generic.List(Of String)
    Public TOP_發內_2廠商代號 As New System.Collections.Generic.List(Of String)
    Public TOP_發內_3廠商幣別 As New System.Collections.Generic.List(Of E0_幣別)


    Public Const T_員工起號 As Long = 80000000
    '--------------------資訊設定-----


    '可能用到的數值 ------[階層價目表 依下訂類-分類-型號去 找 規格   ]--------------------------
    Public TopH_商品DC As DC17階層價目DataContext

    ''' <summary>
    ''' Declared without `New`, like `TopH_商品DC`, so it is Nothing until assigned.
    ''' </summary>
    Public TopH_配方DC As DC52合版訂單DataContext

    ''' <summary>
    ''' Explicitly Nothing, so callers can test `Is Nothing` to tell whether the form has been
    ''' created yet.
    ''' </summary>
    Public TopH_商品 As A10系統46商品選單FormH2 = Nothing
    ''' <summary>
    ''' The three lists start empty and are filled at run time.
    ''' </summary>
    Public TopH_LstQ1 As New List(Of DC17.PP印品1分類1)
    Public TopH_LstQ2 As New List(Of DC17.PP印品2分類2)
    Public TopH_LstQ3 As New List(Of DC17.PP印品3分類3)

    Public TopH_傳送FTP As Boolean = False  '傳給外部網站資料.
    '可能用到的數值 ------[階層價目表 依下訂類-分類-型號去 找 規格   ]--------------------------

    '----系統共用的關鍵用字----
    '#代號888
    Public Const STR_代號888 As String = "888"
    '#付印規格 5開
    Public Const STR_付印規格5開 As String = "5開"
    '#警告:
    Public Const STR_警告 As String = "警告:" '140因為這後面會變色是很容易找到的, 作好要把這些關鍵字定義出來, 大小寫要完全一樣比較好.
    '#提示:
    Public Const STR_提示 As String = "提示:" '140因為這後面會變色是很容易找到的, 作好要把這些關鍵字定義出來, 大小寫要完全一樣比較好.
    '#標示記號出庫
    Public Const STR_標示圓 As String = "◎"
    '#進行記號入庫
    Public Const STR_進行角 As String = "△"
    '#註記記號退庫
    Public Const STR_註記方 As String = "◇"
    '#檔名排入記號
    Public Const STR_排入 As String = "排"
    '#檔名改版記號
    Public Const STR_改版 As String = "改"
    '#查詢關鍵字
    Public Const STR_查無資料 As String = "查 無 資 料 ..."

    '#標示特別
    Public Const STR_特殊規格 As String = "特"
    '#禁止操作:
    Public Const STR_禁止操作 As String = "禁止操作:" '140因為這後面會變色是很容易找到的, 作好要把這些關鍵字定義出來, 大小寫要完全一樣比較好.
    ''' <summary>
    ''' These constants are compared as exact text, so the spaces between the characters belong to
    ''' the value.
    ''' </summary>
    Public Const STR_連線失敗 As String = "連 線 失 敗 ..." '140 SQL 連線失敗
    ''' <summary>
    ''' The separator includes a space on each side, so joining "A" and "B" gives "A x B".
    ''' </summary>
    Public Const STR_模數分隔符號 As String = " x "

#Region "Const: GridView"

    ''' <summary>
    ''' The value uses the character 纸 as written here, so exact comparisons must use that same
    ''' character.
    ''' </summary>
    Public Const STR_製程坑紙 As String = "坑纸"


#End Region

#Region "Const: 日期"
    ''' <summary>
    ''' `#1/1/0001#` equals `Date.MinValue`, the value of an unassigned Date, so it can be compared
    ''' against to spot a date that was never set.
    ''' </summary>
    Public Const C_Date初值 As Date = #1/1/0001#
    Public Const STR_yyMM As String = "yyMM"
    ''' <summary>
    ''' An SQL condition with a leading and a trailing space, so it can be joined into a WHERE
    ''' clause without gluing onto nearby words.
    ''' </summary>
    Public Const STR_在職員工 As String = " 離職日期 IS NULL "
    Public Const STR_出貨_1送公司 As String = "送公司"
    Public Const STR_出貨_2自取 As String = "自取"
    Public Const STR_出貨_3宅配到府 As String = "宅配到府"

#End Region


#Region "Const: 顏色系統設定"

    ''' <summary>
    ''' Colors are Public fields, not Const, because `Color` cannot be a VB constant; assigning a
    ''' new value changes it for every form that reads it later.
    ''' </summary>
    Public Cor_唯讀 As System.Drawing.Color = System.Drawing.SystemColors.Control '系統多數的顏色---
    Public Cor_瀏覽 As System.Drawing.Color = System.Drawing.Color.PowderBlue  '剛進入視窗
    Public Cor_標示 As System.Drawing.Color = System.Drawing.Color.Aquamarine  '暫選中要動作的
    Public Cor_編輯 As System.Drawing.Color = System.Drawing.Color.Lime      '點了版動的項目 140408

    Public Cor_大藍色 As System.Drawing.Color = System.Drawing.Color.MediumBlue  '1.網際網路2.寫到資料庫 3.最後更新時間..
    Public Cor_系統藍 As System.Drawing.Color = System.Drawing.SystemColors.Highlight   '一般選擇

    Public Cor_修改 As System.Drawing.Color = System.Drawing.Color.Khaki    '選中要修改的物件
    Public Cor_大桃紅 As System.Drawing.Color = System.Drawing.Color.HotPink '表示修改.增加.刪除
    Public Cor_大橘色 As System.Drawing.Color = System.Drawing.Color.DarkOrange
    Public Cor_大綠色 As System.Drawing.Color = System.Drawing.Color.OliveDrab
    ''' <summary>
    ''' `FromArgb(r, g, b)` with full opacity; for example, (255, 128, 255) is a light magenta.
    ''' </summary>
    Public Cor_進行紅 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 128, 255) '進行中的 物件
    Public Cor_淺桃紅 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 208, 255) '換色用
    Public Cor_待命紫 As System.Drawing.Color = System.Drawing.Color.FromArgb(192, 192, 255) 'C0C0FF 系統的未 get focus  '選過 按了完成= 可前後移動正式資料在儲存時候會換色,所以不再使用這色
    Public Cor_系統紫 As System.Drawing.Color = System.Drawing.Color.FromArgb(128, 128, 255)  'tlp群組

    Public Cor_提醒 As System.Drawing.Color = System.Drawing.Color.Pink    '設定 各視窗 顯示的訊息提醒. 換色 'FFC0CB'粉紅的15%

    Public Cor_黃金滿 As System.Drawing.Color = System.Drawing.Color.Gold  '表單
    Public Cor_註解 As System.Drawing.Color = System.Drawing.Color.LemonChiffon
    Public Cor_古董白 As System.Drawing.Color = System.Drawing.Color.AntiqueWhite
    Public Cor_亮燈 As System.Drawing.Color = System.Drawing.Color.GreenYellow

#End Region


End Module
