' Wraps typed data rows in plain properties: 客戶Row sits over a Ds客戶.X11客戶資料Row, and 送貨Row sits
' over an untyped DataRow that must be a Ds客戶.X12送貨地點Row or a Ds選單.X12送貨Row. Getters read the
' wrapped row directly. Most string getters turn a database null into String.Empty, and setters
' write straight back into the same in-memory row, so nothing here sends data to the database.
' When a 客戶Row is built, it also opens its own DC客戶DataContext and loads the X11客戶資料 entity with
' the same 客戶代號, which C欄位 exposes. The shared GetRow factories turn a bound item, such as a
' DataRowView, into a wrapper and return Nothing when they cannot.
Imports Vic
Imports Vic.Func
Imports Vic.DataV

Namespace A12客戶

Public Class 客戶Row
    ''' <summary>
    ''' m_row backs every property except C欄位. m_dr is loaded once in the constructor and is never
    ''' refreshed, so edits made through the setters never reach it. m_dc is the DataContext that
    ''' loaded m_dr and is kept for the life of the wrapper.
    ''' </summary>
    Private m_row As Ds客戶.X11客戶資料Row, m_dr As X11客戶資料, m_dc As DC客戶DataContext
    ''' <summary>
    ''' Friend, so code outside the assembly gets instances only through GetRow. Each call opens a
    ''' new DataContext and runs one query, so building many wrappers means as many queries.
    ''' </summary>
    Friend Sub New(ByVal row As Ds客戶.X11客戶資料Row)
        m_row = row
        m_dc = New DC客戶DataContext(VFunction.ConnString)
        ' The key is copied into a local String, so the query compares against a plain value taken
        ' from the row at this moment.
        Dim gk As String = m_row.客戶代號
        ' SingleOrDefault gives Nothing when no entity has this key, and then C欄位 returns Nothing.
        ' It throws InvalidOperationException if more than one entity matches.
        m_dr = (From r In m_dc.X11客戶資料
                Where r.客戶代號 = gk).SingleOrDefault()
    End Sub
    ''' <summary>
    ''' A snapshot taken at construction. After 客戶簡稱 is set here, C欄位 still shows the value loaded
    ''' from the database, not the new one.
    ''' </summary>
    Public ReadOnly Property C欄位() As X11客戶資料
        Get
            Return m_dr
        End Get
    End Property
    ''' <summary>
    ''' Changing the key only changes the in-memory row. m_dr stays the entity found with the old
    ''' key.
    ''' </summary>
    Public Property 客戶代號() As String
        Get
            Return m_row.客戶代號
        End Get
        Set(ByVal Value As String)
            m_row.客戶代號 = Value
        End Set
    End Property
    Public Property 客戶簡稱() As String
        Get
            Return m_row.客戶簡稱
        End Get
        Set(ByVal Value As String)
            m_row.客戶簡稱 = Value
        End Set
    End Property
    Public Property 客戶寶號() As String
        Get
            ' The null-to-empty rule is one-way. A null 客戶寶號 reads as "", and writing that "" back
            ' through the setter stores an empty string instead of restoring the null.
            If m_row.Is客戶寶號Null Then Return String.Empty
            Return m_row.客戶寶號
        End Get
        Set(ByVal Value As String)
            m_row.客戶寶號 = Value
        End Set
    End Property
    Public Property 客戶分類() As String
        Get
            If m_row.Is客戶分類Null Then Return String.Empty
            Return m_row.客戶分類
        End Get
        Set(ByVal Value As String)
            m_row.客戶分類 = Value
        End Set
    End Property
    Public Property 發票抬頭() As String
        Get
            If m_row.Is發票抬頭Null Then Return String.Empty
            Return m_row.發票抬頭
        End Get
        Set(ByVal Value As String)
            m_row.發票抬頭 = Value
        End Set
    End Property
    Public Property 統一編號() As String
        Get
            If m_row.Is統一編號Null Then Return String.Empty
            Return m_row.統一編號
        End Get
        Set(ByVal Value As String)
            m_row.統一編號 = Value
        End Set
    End Property
    Public Property 負責人() As String
        Get
            If m_row.Is負責人Null Then Return String.Empty
            Return m_row.負責人
        End Get
        Set(ByVal Value As String)
            m_row.負責人 = Value
        End Set
    End Property
    Public Property 電話() As String
        Get
            If m_row.Is電話Null Then Return String.Empty
            Return m_row.電話
        End Get
        Set(ByVal Value As String)
            m_row.電話 = Value
        End Set
    End Property
    Public Property 傳真() As String
        Get
            If m_row.Is傳真Null Then Return String.Empty
            Return m_row.傳真
        End Get
        Set(ByVal Value As String)
            m_row.傳真 = Value
        End Set
    End Property
    Public Property 接洽人員() As String
        Get
            If m_row.Is接洽人員Null Then Return String.Empty
            Return m_row.接洽人員
        End Get
        Set(ByVal Value As String)
            m_row.接洽人員 = Value
        End Set
    End Property
    Public Property 郵遞區號() As String
        Get
            If m_row.Is郵遞區號Null Then Return String.Empty
            Return m_row.郵遞區號
        End Get
        Set(ByVal Value As String)
            m_row.郵遞區號 = Value
        End Set
    End Property
    Public Property 縣市鄉鎮() As String
        Get
            If m_row.Is縣市鄉鎮Null Then Return String.Empty
            Return m_row.縣市鄉鎮
        End Get
        Set(ByVal Value As String)
            m_row.縣市鄉鎮 = Value
        End Set
    End Property
    Public Property 公司地址() As String
        Get
            If m_row.Is公司地址Null Then Return String.Empty
            Return m_row.公司地址
        End Get
        Set(ByVal Value As String)
            m_row.公司地址 = Value
        End Set
    End Property
    Public Property 公司網址() As String
        Get
            If m_row.Is公司網址Null Then Return String.Empty
            Return m_row.公司網址
        End Get
        Set(ByVal Value As String)
            m_row.公司網址 = Value
        End Set
    End Property
    Public Property 電子信箱() As String
        Get
            If m_row.Is電子信箱Null Then Return String.Empty
            Return m_row.電子信箱
        End Get
        Set(ByVal Value As String)
            m_row.電子信箱 = Value
        End Set
    End Property
    Public Property 說明() As String
        Get
            If m_row.Is說明Null Then Return String.Empty
            Return m_row.說明
        End Get
        Set(ByVal Value As String)
            m_row.說明 = Value
        End Set
    End Property
    Public Property 備註() As String
        Get
            If m_row.Is備註Null Then Return String.Empty
            Return m_row.備註
        End Get
        Set(ByVal Value As String)
            m_row.備註 = Value
        End Set
    End Property
    Public Property 出貨備註() As String
        Get
            If m_row.Is出貨備註Null Then Return String.Empty
            Return m_row.出貨備註
        End Get
        Set(ByVal Value As String)
            m_row.出貨備註 = Value
        End Set
    End Property
    ''' <summary>
    ''' Read-only. The stored value is turned into E0_營業稅別 by EnumParse on every read, so this
    ''' column can only be changed through the underlying row, not through this wrapper.
    ''' </summary>
    Public ReadOnly Property 營業稅別() As E0_營業稅別
        Get
            Return EnumParse(Of E0_營業稅別)(m_row.營業稅別)
        End Get
    End Property
    ''' <summary>
    ''' From here on, many getters return the typed column as is, with no Is…Null test like the one
    ''' the string properties above use.
    ''' </summary>
    Public Property 營業稅率() As Decimal
        Get
            Return m_row.營業稅率
        End Get
        Set(ByVal Value As Decimal)
            m_row.營業稅率 = Value
        End Set
    End Property
    Public Property 業務歸屬() As Integer
        Get
            Return m_row.業務歸屬
        End Get
        Set(ByVal Value As Integer)
            m_row.業務歸屬 = Value
        End Set
    End Property
    Public Property 業務組別() As String
        Get
            Return m_row.業務組別
        End Get
        Set(ByVal Value As String)
            m_row.業務組別 = Value
        End Set
    End Property
    Public Property 開發業務() As Integer
        Get
            Return m_row.開發業務
        End Get
        Set(ByVal Value As Integer)
            m_row.開發業務 = Value
        End Set
    End Property
    Public Property 服務業務() As Integer
        Get
            Return m_row.服務業務
        End Get
        Set(ByVal Value As Integer)
            m_row.服務業務 = Value
        End Set
    End Property
    Public Property 助理業務() As Integer
        Get
            Return m_row.助理業務
        End Get
        Set(ByVal Value As Integer)
            m_row.助理業務 = Value
        End Set
    End Property
    Public Property 美工人員() As Integer
        Get
            Return m_row.美工人員
        End Get
        Set(ByVal Value As Integer)
            m_row.美工人員 = Value
        End Set
    End Property
    Public Property 大圖人員() As Integer
        Get
            Return m_row.大圖人員
        End Get
        Set(ByVal Value As Integer)
            m_row.大圖人員 = Value
        End Set
    End Property
    Public Property 結帳日() As Byte
        Get
            Return m_row.結帳日
        End Get
        Set(ByVal Value As Byte)
            m_row.結帳日 = Value
        End Set
    End Property
    Public Property 列印明細() As Boolean
        Get
            Return m_row.列印明細
        End Get
        Set(ByVal Value As Boolean)
            m_row.列印明細 = Value
        End Set
    End Property
    Public Property 不印單價() As Boolean
        Get
            Return m_row.不印單價
        End Get
        Set(ByVal Value As Boolean)
            m_row.不印單價 = Value
        End Set
    End Property
    Public Property 不印標籤() As Boolean
        Get
            Return m_row.不印標籤
        End Get
        Set(ByVal Value As Boolean)
            m_row.不印標籤 = Value
        End Set
    End Property
    Public Property 送貨方式() As Integer
        Get
            Return m_row.送貨方式
        End Get
        Set(ByVal Value As Integer)
            m_row.送貨方式 = Value
        End Set
    End Property
    Public Property 送貨簽單() As Byte
        Get
            Return m_row.送貨簽單
        End Get
        Set(ByVal Value As Byte)
            m_row.送貨簽單 = Value
        End Set
    End Property
    Public Property 客戶等級() As Byte
        Get
            Return m_row.客戶等級
        End Get
        Set(ByVal Value As Byte)
            m_row.客戶等級 = Value
        End Set
    End Property
    ''' <summary>
    ''' Like 營業稅別, this enum and the next ones come from frm.A1 and have no setter.
    ''' </summary>
    Public ReadOnly Property 帳款幣別() As frm.A1.E0_幣別
        Get
            Return EnumParse(Of frm.A1.E0_幣別)(m_row.帳款幣別)
        End Get
    End Property
    Public ReadOnly Property 結帳方式() As frm.A1.E0_結帳方式
        Get
            Return EnumParse(Of frm.A1.E0_結帳方式)(m_row.結帳方式)
        End Get
    End Property
    Public Property 支付方式() As String
        Get
            Return m_row.支付方式
        End Get
        Set(ByVal Value As String)
            m_row.支付方式 = Value
        End Set
    End Property
    Public ReadOnly Property 發票方式() As frm.A1.E0_發票方式
        Get
            Return EnumParse(Of frm.A1.E0_發票方式)(m_row.發票方式)
        End Get
    End Property
    Public Property 帳單備註() As String
        Get
            Return m_row.帳單備註
        End Get
        Set(ByVal Value As String)
            m_row.帳單備註 = Value
        End Set
    End Property
    Public Property 檔名前導() As String
        Get
            Return m_row.檔名前導
        End Get
        Set(ByVal Value As String)
            m_row.檔名前導 = Value
        End Set
    End Property
    ''' <summary>
    ''' The only nullable property. A database null reads as Nothing rather than a default Date.
    ''' </summary>
    Public Property 暫停交易() As Nullable(Of Date)
        Get
            If m_row.Is暫停交易Null Then Return Nothing
            Return m_row.暫停交易
        End Get
        Set(ByVal Value As Nullable(Of Date))
            ' Clearing the value with Nothing stores a database null through Set暫停交易Null instead
            ' of assigning an empty Date. A value that is present is written as the Date it holds.
            If Value.HasValue Then
                m_row.暫停交易 = Value
            Else
                m_row.Set暫停交易Null()
            End If
        End Set
    End Property
    Public Property 查貨密碼() As String
        Get
            Return m_row.查貨密碼
        End Get
        Set(ByVal Value As String)
            m_row.查貨密碼 = Value
        End Set
    End Property
    Public Property 傳檔網址() As String
        Get
            Return m_row.傳檔網址
        End Get
        Set(ByVal Value As String)
            m_row.傳檔網址 = Value
        End Set
    End Property
    Public Property 傳檔帳號() As String
        Get
            Return m_row.傳檔帳號
        End Get
        Set(ByVal Value As String)
            m_row.傳檔帳號 = Value
        End Set
    End Property
    Public Property 傳檔密碼() As String
        Get
            Return m_row.傳檔密碼
        End Get
        Set(ByVal Value As String)
            m_row.傳檔密碼 = Value
        End Set
    End Property
    Public ReadOnly Property 交易控制() As frm.A1.E1_交易控制
        Get
            Return EnumParse(Of frm.A1.E1_交易控制)(m_row.交易控制)
        End Get
    End Property
    Public Property 牌價等級() As String
        Get
            If m_row.Is牌價等級Null Then Return String.Empty
            Return m_row.牌價等級
        End Get
        Set(ByVal Value As String)
            m_row.牌價等級 = Value
        End Set
    End Property
    Public Property 不秀等級() As Boolean
        Get
            Return m_row.不秀等級
        End Get
        Set(ByVal Value As Boolean)
            m_row.不秀等級 = Value
        End Set
    End Property
    Public Property 不秀金額() As Boolean
        Get
            Return m_row.不秀金額
        End Get
        Set(ByVal Value As Boolean)
            m_row.不秀金額 = Value
        End Set
    End Property
    ''' <summary>
    ''' The only enum-typed property with a setter. Reads go through EnumParse, and writes store the
    ''' member's numeric value as a Byte.
    ''' </summary>
    Public Property 帳單排序() As E1_帳單排序
        Get
            Return EnumParse(Of E1_帳單排序)(m_row.帳單排序)
        End Get
        Set(ByVal Value As E1_帳單排序)
            ' CByte needs the member value to be between 0 and 255, or it raises
            ' OverflowException. For example, a member with value 2 is stored as byte 2 and parsed
            ' back to that same member on the next read.
            m_row.帳單排序 = CByte(Value)
        End Set
    End Property
    Public Property 帳單格式() As Byte
        Get
            Return m_row.帳單格式
        End Get
        Set(ByVal Value As Byte)
            m_row.帳單格式 = Value
        End Set
    End Property
    Public Property INVOICE() As Byte
        Get
            Return m_row.INVOICE
        End Get
        Set(ByVal Value As Byte)
            m_row.INVOICE = Value
        End Set
    End Property
    Public Property INVOICE首碼() As String
        Get
            Return m_row.INVOICE首碼
        End Get
        Set(ByVal Value As String)
            m_row.INVOICE首碼 = Value
        End Set
    End Property
    ''' <summary>
    ''' Takes an object such as BindingSource.Current. It returns Nothing when the object is not a
    ''' DataRowView or when its row is not an X11客戶資料Row, so callers must check for Nothing before
    ''' using the result.
    ''' </summary>
    Public Shared Shadows Function GetRow(ByVal row As Object) As 客戶Row
        Dim drv As DataRowView = TryCast(row, DataRowView)
        If drv IsNot Nothing Then
            Dim dr As Ds客戶.X11客戶資料Row = TryCast(drv.Row, Ds客戶.X11客戶資料Row)
            If dr IsNot Nothing Then Return New 客戶Row(dr)
        End If
        Return Nothing
    End Function
End Class
''' <summary>
''' Gives one property set over delivery rows from two different typed datasets by reading columns
''' by name.
''' </summary>
Public Class 送貨Row
    ''' <summary>
    ''' Untyped, so any column name used below must exist in both accepted row types, or Item raises
    ''' an error at run time.
    ''' </summary>
    Private m_row As DataRow
    Friend Sub New(ByVal row As DataRow)
        ' Rejects any other row type at construction, so a mismatch surfaces here rather than at
        ' the first property access.
        If TypeOf row IsNot Ds客戶.X12送貨地點Row AndAlso _
           TypeOf row IsNot Ds選單.X12送貨Row Then
            Throw New Exception("不是[送貨地點]資料列，無法產生送貨Row")
        End If
        m_row = row
    End Sub
    Public Property 序() As Integer
        Get
            ' 序 and 客戶代號 have no IsNull test, so CInt or CStr on a DBNull value in these columns
            ' raises InvalidCastException.
            Return CInt(m_row.Item("序"))
        End Get
        Set(ByVal Value As Integer)
            m_row.Item("序") = Value
        End Set
    End Property
    Public Property 客戶代號() As String
        Get
            Return CStr(m_row.Item("客戶代號"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("客戶代號") = Value
        End Set
    End Property
    Public Property 稱呼() As String
        Get
            ' From here on, string columns read a null as String.Empty, the same one-way rule as
            ' in 客戶Row.
            If m_row.IsNull("稱呼") Then Return String.Empty
            Return CStr(m_row.Item("稱呼"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("稱呼") = Value
        End Set
    End Property
    Public Property 簡稱() As String
        Get
            If m_row.IsNull("簡稱") Then Return String.Empty
            Return CStr(m_row.Item("簡稱"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("簡稱") = Value
        End Set
    End Property
    Public Property 電話() As String
        Get
            If m_row.IsNull("電話") Then Return String.Empty
            Return CStr(m_row.Item("電話"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("電話") = Value
        End Set
    End Property
    Public Property 接洽人() As String
        Get
            If m_row.IsNull("接洽人") Then Return String.Empty
            Return CStr(m_row.Item("接洽人"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("接洽人") = Value
        End Set
    End Property
    Public Property 郵遞區號() As String
        Get
            If m_row.IsNull("郵遞區號") Then Return String.Empty
            Return CStr(m_row.Item("郵遞區號"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("郵遞區號") = Value
        End Set
    End Property
    Public Property 縣市鄉鎮() As String
        Get
            If m_row.IsNull("縣市鄉鎮") Then Return String.Empty
            Return CStr(m_row.Item("縣市鄉鎮"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("縣市鄉鎮") = Value
        End Set
    End Property
    Public Property 送貨地址() As String
        Get
            If m_row.IsNull("送貨地址") Then Return String.Empty
            Return CStr(m_row.Item("送貨地址"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("送貨地址") = Value
        End Set
    End Property
    Public Property 備註() As String
        Get
            If m_row.IsNull("備註") Then Return String.Empty
            Return CStr(m_row.Item("備註"))
        End Get
        Set(ByVal Value As String)
            m_row.Item("備註") = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike 客戶Row.GetRow, it does not test the row type first. A DataRowView from some other
    ''' table reaches the constructor and throws there instead of returning Nothing.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 送貨Row
        Dim drv As DataRowView = TryCast(row, DataRowView)
        If drv IsNot Nothing Then
            Return New 送貨Row(drv.Row)
        End If
        Return Nothing
    End Function
End Class
End Namespace
