' Small types of OK that its callers (OK itself and TELRAREL) name but no file held:
' enums, event delegates and price rows. Written from their callers.

''' <summary>state of an uploaded file (POrder.OT傳檔.狀態, a byte)</summary>
Public Enum E1_傳檔狀態
    未排入行事曆 = 0
    已排入行事曆 = 1
End Enum

Namespace A22價目

    ''' <summary>
    ''' Level of the gang-run category tree: the index into 合版DataTier's list of BindingSources
    ''' (0 = the root groups, rows with 階層數 = 1; each next level the PP_PP children of the one above).
    ''' </summary>
    Public Enum E_分類
        群組 = 0
        發佈 = 0
        大分類 = 1
        分類1 = 2
        分類2 = 3
        印機 = 4
    End Enum

    Public Delegate Sub PA2尾階EventHandler(ByVal e As PA2尾階EventArgs)
    Public Delegate Sub 牌價表ChangedEventHandler(ByVal sender As Object, ByVal e As 牌價表ChangedEventArgs)
    Public Delegate Sub 單價依據ChangedEventHandler(ByVal sender As Object, ByVal e As 單價依據ChangedEventArgs)
    Public Delegate Sub RowChangedEventHandler(ByVal sender As Object, ByVal e As RowChangedEventArgs)

    ''' <summary>one quantity tier of a gang-run price table (PA3價格) at one price level</summary>
    Public Class PricePA3
        Public Property 數量 As Integer
        Public Property 價格 As Decimal?
        Public Property 基本價 As Decimal?
    End Class

    ''' <summary>one quantity tier of an area price table (PA4價格) at one price level</summary>
    Public Class PricePA4
        Public Property 數量 As Integer
        Public Property 單價 As Decimal?
        Public Property 基本價 As Decimal?
        Public Property 總基本價 As Decimal?
    End Class
End Namespace

Namespace A3訂單
    ''' <summary>an extra charge of an uploaded gang-run order (PP合版): item, whether it maps to PB2, PB 序號</summary>
    Public Structure OT另計
        Public 項目 As String
        Public 對應PB As Boolean
        Public PB序號 As Integer
    End Structure
End Namespace

Namespace A4工單
    ''' <summary>
    ''' Bit flags of a work order's 狀態 (工單狀態 packs them). 附色樣 is bit &H1000, as the SQL of
    ''' 印刷DataTier sets it (狀態 | 0x1000 ^ 0x1000 + @色樣); &H10000000 is the 'being edited' bit of
    ''' 作廢DataTier; 作廢 is the highest flag (工單狀態 refuses any value not below it). Other bits in the
    ''' order 工單狀態 lists them.
    ''' </summary>
    <Flags()> Public Enum E1_工單狀態
        列帳 = &H1
        再版 = &H2
        補版 = &H4
        重做 = &H8
        全樣 = &H10
        打樣 = &H20
        改版 = &H40
        舊刀模 = &H80
        急件 = &H100
        印單價 = &H200
        附色樣 = &H1000
        留版 = &H400
        版材打掉 = &H800
        印金額 = &H2000
        應收沖銷 = &H4000
        鎖定 = &H8000
        採購 = &H10000
        台北 = &H20000
        看印 = &H40000
        結案 = &H80000
        完成對帳 = &H100000
        不用版 = &H200000
        不用刀模 = &H400000
        作廢 = &H40000000
    End Enum
    ''' <summary>bit flags of B9C工單明細.狀態 (DC工單 sets 狀態 | 2 for a printed purchase order)</summary>
    <Flags()> Public Enum B1_工單狀態
        採購 = 2
    End Enum
    Public Enum E1_工單類別
        未定義 = 0
    End Enum
    Public Enum E1_版模期限
        未定義 = 0
    End Enum
End Namespace

Namespace A41印工
    Public Enum E1_留版狀態
        未定義 = 0
    End Enum
End Namespace

Namespace A12客戶
    Public Enum E1_帳單排序
        未定義 = 0
    End Enum
End Namespace

Namespace A3訂單
    Public Enum E4_加工類型
        未定義 = 0
    End Enum
    Public Enum E4_計價方式施工
        未定義 = 0
    End Enum
End Namespace

''' <summary>OK's name for the maker's barcode-font encoder (TELRAREL creates it as OK.FontEncoder).</summary>
Public Class FontEncoder
    Inherits VicComponent.FontEncoder
End Class
