' LINQ to SQL entity classes that DC帳款DataContext maps (Table(Of …)) but no file held, written as the O/R designer
' writes them, on the columns of their tables in db/schema.sql; associations only where callers use them.
Imports System.Data.Linq

Namespace A7帳款

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X11客戶資料")>  _
    Partial Public Class X11客戶資料
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared argument object is raised for every change, so a change makes no new
        ''' allocation. Its empty property name tells listeners only that something is about to
        ''' change. LINQ to SQL's change tracker snapshots the whole entity on the first
        ''' PropertyChanging, so it does not need the name.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Each backing field is named in the Storage of its ColumnAttribute. When LINQ to SQL
        ''' loads a row, it writes these fields directly, skipping the setters, so loading raises no
        ''' change events and does not mark the entity dirty.
        ''' </summary>
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _客戶寶號 As String
        Private _客戶分類 As String
        Private _發票抬頭 As String
        Private _統一編號 As String
        Private _負責人 As String
        Private _電話 As String
        Private _傳真 As String
        Private _接洽人員 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _公司地址 As String
        Private _公司網址 As String
        Private _電子信箱 As String
        Private _備註 As String
        ''' <summary>
        ''' Byte fields back TinyInt columns, and both hold 0 to 255. Converting a wider number such
        ''' as an Integer 256 into one of these properties fails in Visual Basic's conversion with
        ''' an OverflowException before the setter runs.
        ''' </summary>
        Private _營業稅別 As Byte
        Private _業務姓名 As String
        Private _業務助理 As String
        Private _牌價等級 As String
        Private _結帳日 As Byte
        ''' <summary>
        ''' Boolean fields back Bit NOT NULL columns and start as False on a new instance. That is
        ''' the value an insert sends unless a caller sets them.
        ''' </summary>
        Private _列印明細 As Boolean
        Private _警示等級 As Byte
        Private _送貨方式 As Integer
        Private _送貨簽單 As Byte
        Private _交易控制 As Byte
        Private _帳款幣別 As Byte
        Private _結帳方式 As Byte
        ''' <summary>
        ''' Decimal field for a Decimal(5,2) column, which holds at most 999.99 with two places
        ''' after the point.
        ''' </summary>
        Private _營業稅率 As Decimal
        Private _客戶等級 As Byte
        Private _說明 As String
        Private _出貨備註 As String
        Private _業務歸屬 As Integer
        Private _開發業務 As Integer
        Private _服務業務 As Integer
        Private _助理業務 As Integer
        Private _美工人員 As Integer
        ''' <summary>
        ''' Nullable because its Int column allows NULL, unlike the other Integer members. Nothing
        ''' here means a database NULL, while 0 is a real value.
        ''' </summary>
        Private _大圖人員 As System.Nullable(Of Integer)
        Private _不印單價 As Boolean
        Private _發票方式 As Byte
        Private _支付方式 As String
        Private _帳單備註 As String
        Private _檔名前導 As String
        ''' <summary>
        ''' Nullable Date for a nullable Date column. Nothing stands for NULL, and a value carries a
        ''' time part that the Date column does not store.
        ''' </summary>
        Private _暫停交易 As System.Nullable(Of Date)
        Private _查貨密碼 As String
        Private _傳檔網址 As String
        Private _傳檔帳號 As String
        Private _傳檔密碼 As String
        Private _不印標籤 As Boolean
        Private _業務組別 As String
        Private _不秀等級 As Boolean
        Private _不秀金額 As Boolean
        Private _帳單排序 As Byte
        Private _帳單格式 As Byte
        Private _INVOICE As Byte
        Private _INVOICE首碼 As String
        Private _稅列金額 As Boolean
        Private _郵遞區號2 As String
        Private _縣市鄉鎮2 As String
        Private _公司地址2 As String

        ''' <summary>
        ''' Creates an empty entity. Strings start as Nothing, numbers as 0 and Booleans as False.
        ''' The NOT NULL string columns (客戶代號, 客戶簡稱, 支付方式, 業務組別) must be given values before the row
        ''' is inserted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The primary key that LINQ to SQL uses for the entity's identity and as ThisKey of the
        ''' db客戶帳務 association. The ColumnAttribute has no Name, so the column name is the property
        ''' name, and renaming the property changes the mapped column. UpdateCheck.Never on every
        ''' column means an update's WHERE clause uses only this key, so a concurrent edit by
        ''' another user is overwritten without a conflict.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", IsPrimaryKey:=True, CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶代號() As String
            Get
                ' Returns the field as loaded or last set, with no database round trip.
                Return Me._客戶代號
            End Get
            Set
                ' Object.Equals handles Nothing on either side and compares strings ordinally and
                ' case-sensitively. Changing "ab" to "AB" therefore counts as a change and leads
                ' to an UPDATE even if the database collation treats the two as equal. Assigning
                ' the current value raises nothing and leaves the entity unmodified.
                If Object.Equals(Me._客戶代號, value) = False Then
                    ' The changing notice must come before the assignment so the tracker's
                    ' snapshot holds the old value. If the two lines were swapped, the snapshot
                    ' would already contain the new value, the comparison at submit would find no
                    ' difference, and the edit would not be saved.
                    Me.SendPropertyChanging
                    ' The setter does not check the value: length, NULL and format are all left to
                    ' the database at submit time.
                    Me._客戶代號 = value
                    ' The name passed here must match the property name exactly. A rename that
                    ' misses this string leaves bound listeners waiting for a name that no longer
                    ' fires.
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL with CanBeNull:=False and at most 12 characters. The setter accepts a
        ''' 13-character string or Nothing, and only the database rejects it when changes are
        ''' submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If Object.Equals(Me._客戶簡稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable NVarChar(40), so Nothing is stored as NULL, which differs from an empty
        ''' string. Setting "" over a loaded NULL counts as a change because Object.Equals(Nothing,
        ''' "") is False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶寶號", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶寶號() As String
            Get
                Return Me._客戶寶號
            End Get
            Set
                If Object.Equals(Me._客戶寶號, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶寶號 = value
                    Me.SendPropertyChanged("客戶寶號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶分類", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶分類() As String
            Get
                Return Me._客戶分類
            End Get
            Set
                If Object.Equals(Me._客戶分類, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶分類 = value
                    Me.SendPropertyChanged("客戶分類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發票抬頭() As String
            Get
                Return Me._發票抬頭
            End Get
            Set
                If Object.Equals(Me._發票抬頭, value) = False Then
                    Me.SendPropertyChanging
                    Me._發票抬頭 = value
                    Me.SendPropertyChanged("發票抬頭")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set
                If Object.Equals(Me._統一編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 負責人() As String
            Get
                Return Me._負責人
            End Get
            Set
                If Object.Equals(Me._負責人, value) = False Then
                    Me.SendPropertyChanging
                    Me._負責人 = value
                    Me.SendPropertyChanged("負責人")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set
                If Object.Equals(Me._電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set
                If Object.Equals(Me._傳真, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An NVarChar(MAX) column, so the database sets no practical length limit on this text.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set
                If Object.Equals(Me._接洽人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This address column allows 300 characters, while 公司地址2 further down allows only 60. Text
        ''' copied from this one to that one can be too long for it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(300)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 公司地址() As String
            Get
                Return Me._公司地址
            End Get
            Set
                If Object.Equals(Me._公司地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._公司地址 = value
                    Me.SendPropertyChanged("公司地址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 公司網址() As String
            Get
                Return Me._公司網址
            End Get
            Set
                If Object.Equals(Me._公司網址, value) = False Then
                    Me.SendPropertyChanging
                    Me._公司網址 = value
                    Me.SendPropertyChanged("公司網址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set
                If Object.Equals(Me._電子信箱, value) = False Then
                    Me.SendPropertyChanging
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If Object.Equals(Me._備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Value-type setters compare with = rather than Object.Equals because a Byte cannot be
        ''' Nothing. The DbType says NOT NULL without CanBeNull:=False, but the Byte type already
        ''' rules out a null from this side.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set
                ' Example: the field holds 5 and 5 is assigned, so the comparison is True, the If
                ' is skipped and no events fire. Assigning 6 raises Changing, stores 6, then
                ' raises Changed.
                If (Me._營業稅別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set
                If Object.Equals(Me._業務姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務助理", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務助理() As String
            Get
                Return Me._業務助理
            End Get
            Set
                If Object.Equals(Me._業務助理, value) = False Then
                    Me.SendPropertyChanging
                    Me._業務助理 = value
                    Me.SendPropertyChanged("業務助理")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 牌價等級() As String
            Get
                Return Me._牌價等級
            End Get
            Set
                If Object.Equals(Me._牌價等級, value) = False Then
                    Me.SendPropertyChanging
                    Me._牌價等級 = value
                    Me.SendPropertyChanged("牌價等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A TinyInt NOT NULL. A new instance carries 0 here unless a caller sets it, and 0 is what
        ''' an insert would send.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳日", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 結帳日() As Byte
            Get
                Return Me._結帳日
            End Get
            Set
                If (Me._結帳日 = value) = False Then
                    Me.SendPropertyChanging
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' For a Bit column the comparison is a plain Boolean equality, so only a real flip from
        ''' False to True or back raises events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列印明細", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 列印明細() As Boolean
            Get
                Return Me._列印明細
            End Get
            Set
                If (Me._列印明細 = value) = False Then
                    Me.SendPropertyChanging
                    Me._列印明細 = value
                    Me.SendPropertyChanged("列印明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_警示等級", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 警示等級() As Byte
            Get
                Return Me._警示等級
            End Get
            Set
                If (Me._警示等級 = value) = False Then
                    Me.SendPropertyChanging
                    Me._警示等級 = value
                    Me.SendPropertyChanged("警示等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL rather than TinyInt, so this member takes the full Integer range, unlike
        ''' the Byte-typed code columns around it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set
                If (Me._送貨方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨簽單() As Byte
            Get
                Return Me._送貨簽單
            End Get
            Set
                If (Me._送貨簽單 = value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨簽單 = value
                    Me.SendPropertyChanged("送貨簽單")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易控制", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 交易控制() As Byte
            Get
                Return Me._交易控制
            End Get
            Set
                If (Me._交易控制 = value) = False Then
                    Me.SendPropertyChanging
                    Me._交易控制 = value
                    Me.SendPropertyChanged("交易控制")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set
                If (Me._帳款幣別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set
                If (Me._結帳方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) holds values up to 999.99. The setter keeps every digit it is given, so
        ''' 5.125 stays 5.125 in memory even though the column holds two decimal places. A value of
        ''' 1000 passes the setter but does not fit the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                ' Decimal equality ignores trailing zeros, so replacing 5.0 with 5.00 is not a
                ' change and raises no events.
                If (Me._營業稅率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶等級", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶等級() As Byte
            Get
                Return Me._客戶等級
            End Get
            Set
                If (Me._客戶等級 = value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶等級 = value
                    Me.SendPropertyChanged("客戶等級")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set
                If Object.Equals(Me._說明, value) = False Then
                    Me.SendPropertyChanging
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(200)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨備註() As String
            Get
                Return Me._出貨備註
            End Get
            Set
                If Object.Equals(Me._出貨備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨備註 = value
                    Me.SendPropertyChanged("出貨備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務歸屬", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務歸屬() As Integer
            Get
                Return Me._業務歸屬
            End Get
            Set
                If (Me._業務歸屬 = value) = False Then
                    Me.SendPropertyChanging
                    Me._業務歸屬 = value
                    Me.SendPropertyChanged("業務歸屬")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開發業務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開發業務() As Integer
            Get
                Return Me._開發業務
            End Get
            Set
                If (Me._開發業務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開發業務 = value
                    Me.SendPropertyChanged("開發業務")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set
                If (Me._服務業務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 助理業務() As Integer
            Get
                Return Me._助理業務
            End Get
            Set
                If (Me._助理業務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._助理業務 = value
                    Me.SendPropertyChanged("助理業務")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_美工人員", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 美工人員() As Integer
            Get
                Return Me._美工人員
            End Get
            Set
                If (Me._美工人員 = value) = False Then
                    Me.SendPropertyChanging
                    Me._美工人員 = value
                    Me.SendPropertyChanged("美工人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Object.Equals on nullable values treats two Nothing values as equal but Nothing and 0 as
        ''' different. Going from NULL to 0 therefore raises both events and leads to an UPDATE,
        ''' while assigning Nothing over Nothing does nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖人員", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 大圖人員() As System.Nullable(Of Integer)
            Get
                Return Me._大圖人員
            End Get
            Set
                ' This setter and the 暫停交易 setter are the only value-type setters here that use
                ' Object.Equals, which they need because a plain = on two nullables can give
                ' Nothing rather than True or False.
                If Object.Equals(Me._大圖人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._大圖人員 = value
                    Me.SendPropertyChanged("大圖人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set
                If (Me._不印單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發票方式() As Byte
            Get
                Return Me._發票方式
            End Get
            Set
                If (Me._發票方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._發票方式 = value
                    Me.SendPropertyChanged("發票方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One of the four NOT NULL string columns. Like 客戶代號 it must not be left as Nothing on a
        ''' new row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set
                If Object.Equals(Me._支付方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳單備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳單備註() As String
            Get
                Return Me._帳單備註
            End Get
            Set
                If Object.Equals(Me._帳單備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._帳單備註 = value
                    Me.SendPropertyChanged("帳單備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An NVarChar(2), so at most two characters fit. A longer string is accepted here and
        ''' fails only at submit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名前導", DbType:="NVarChar(2)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 檔名前導() As String
            Get
                Return Me._檔名前導
            End Get
            Set
                If Object.Equals(Me._檔名前導, value) = False Then
                    Me.SendPropertyChanging
                    Me._檔名前導 = value
                    Me.SendPropertyChanged("檔名前導")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The SQL Date column drops the time of day. Two values on the same day but at different
        ''' times still compare unequal in the setter, so they raise a change even though the stored
        ''' value would not differ.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 暫停交易() As System.Nullable(Of Date)
            Get
                Return Me._暫停交易
            End Get
            Set
                ' Object.Equals keeps a set to Nothing from being treated as unchanged when the
                ' field holds a date, and the reverse, so clearing and setting both record a
                ' change.
                If Object.Equals(Me._暫停交易, value) = False Then
                    Me.SendPropertyChanging
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar, not NVarChar: text is kept in the column's non-Unicode code page, so characters
        ''' outside it cannot be stored as they are. This also applies to 傳檔帳號, 傳檔密碼 and 郵遞區號2.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_查貨密碼", DbType:="VarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 查貨密碼() As String
            Get
                Return Me._查貨密碼
            End Get
            Set
                If Object.Equals(Me._查貨密碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._查貨密碼 = value
                    Me.SendPropertyChanged("查貨密碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔網址", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳檔網址() As String
            Get
                Return Me._傳檔網址
            End Get
            Set
                If Object.Equals(Me._傳檔網址, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳檔網址 = value
                    Me.SendPropertyChanged("傳檔網址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔帳號", DbType:="VarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳檔帳號() As String
            Get
                Return Me._傳檔帳號
            End Get
            Set
                If Object.Equals(Me._傳檔帳號, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳檔帳號 = value
                    Me.SendPropertyChanged("傳檔帳號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔密碼", DbType:="VarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳檔密碼() As String
            Get
                Return Me._傳檔密碼
            End Get
            Set
                If Object.Equals(Me._傳檔密碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳檔密碼 = value
                    Me.SendPropertyChanged("傳檔密碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印標籤", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 不印標籤() As Boolean
            Get
                Return Me._不印標籤
            End Get
            Set
                If (Me._不印標籤 = value) = False Then
                    Me.SendPropertyChanging
                    Me._不印標籤 = value
                    Me.SendPropertyChanged("不印標籤")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An NChar(1) pads to one character. If an empty string is stored, it reads back as " ".
        ''' Setting "" again later compares unequal to " " and raises a change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務組別", DbType:="NChar(1) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務組別() As String
            Get
                Return Me._業務組別
            End Get
            Set
                ' Because the column is fixed-length, a value of two or more characters passes
                ' this comparison and the assignment, and is refused only by the database.
                If Object.Equals(Me._業務組別, value) = False Then
                    Me.SendPropertyChanging
                    Me._業務組別 = value
                    Me.SendPropertyChanged("業務組別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不秀等級", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 不秀等級() As Boolean
            Get
                Return Me._不秀等級
            End Get
            Set
                If (Me._不秀等級 = value) = False Then
                    Me.SendPropertyChanging
                    Me._不秀等級 = value
                    Me.SendPropertyChanged("不秀等級")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不秀金額", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 不秀金額() As Boolean
            Get
                Return Me._不秀金額
            End Get
            Set
                If (Me._不秀金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._不秀金額 = value
                    Me.SendPropertyChanged("不秀金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳單排序", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳單排序() As Byte
            Get
                Return Me._帳單排序
            End Get
            Set
                If (Me._帳單排序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._帳單排序 = value
                    Me.SendPropertyChanged("帳單排序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳單格式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳單格式() As Byte
            Get
                Return Me._帳單格式
            End Get
            Set
                If (Me._帳單格式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._帳單格式 = value
                    Me.SendPropertyChanged("帳單格式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only member here whose name is all Latin capitals. It is a TinyInt code like the
        ''' other Byte members, not text.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INVOICE", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property INVOICE() As Byte
            Get
                Return Me._INVOICE
            End Get
            Set
                If (Me._INVOICE = value) = False Then
                    Me.SendPropertyChanging
                    Me._INVOICE = value
                    Me.SendPropertyChanged("INVOICE")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable NVarChar(8) kept apart from the Byte column INVOICE above. Setting one does
        ''' not touch the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INVOICE首碼", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property INVOICE首碼() As String
            Get
                Return Me._INVOICE首碼
            End Get
            Set
                If Object.Equals(Me._INVOICE首碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._INVOICE首碼 = value
                    Me.SendPropertyChanged("INVOICE首碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅列金額", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 稅列金額() As Boolean
            Get
                Return Me._稅列金額
            End Get
            Set
                If (Me._稅列金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._稅列金額 = value
                    Me.SendPropertyChanged("稅列金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(6), while 郵遞區號 is NVarChar(6). Both take six characters, but only the first
        ''' keeps characters outside the non-Unicode code page.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號2", DbType:="VarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號2() As String
            Get
                Return Me._郵遞區號2
            End Get
            Set
                If Object.Equals(Me._郵遞區號2, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號2 = value
                    Me.SendPropertyChanged("郵遞區號2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮2", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮2() As String
            Get
                Return Me._縣市鄉鎮2
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮2, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮2 = value
                    Me.SendPropertyChanged("縣市鄉鎮2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The last mapped column. The setter pattern here matches the other strings, and the
        ''' 60-character limit is checked only by the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址2", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 公司地址2() As String
            Get
                Return Me._公司地址2
            End Get
            Set
                If Object.Equals(Me._公司地址2, value) = False Then
                    Me.SendPropertyChanging
                    Me._公司地址2 = value
                    Me.SendPropertyChanged("公司地址2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' LINQ to SQL's change tracker subscribes to this event. Because the class implements
        ''' INotifyPropertyChanging, the tracker snapshots the entity only when this event first
        ''' fires, instead of keeping a copy of every loaded entity.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after the field has changed, with the property's name, for data binding and other
        ''' listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so a derived class can add work around every change. An override that does
        ''' not call the base method keeps the tracker from seeing edits.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Raising an event with no subscribers does nothing in Visual Basic, so an entity not
            ' attached to a DataContext can be edited freely.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' The name is passed through unchecked. A mistyped name reaches listeners exactly as
        ''' written.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' Unlike the changing notice, this builds fresh arguments each time because each one
            ' carries its own property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ' the other side of associations that the existing entity classes of this namespace name
    Partial Public Class X11客戶資料

        ''' <summary>
        ''' Created as the field initializes, so the set is never Nothing even on a new, unattached
        ''' entity. No add or remove callbacks are passed to the EntitySet, so adding an item here
        ''' does nothing to the added item's own members.
        ''' </summary>
        Private _db客戶帳務 As New System.Data.Linq.EntitySet(Of X13客戶帳務)

        ''' <summary>
        ''' A one-to-many association from this row's 客戶代號 to the 客戶代號 member of X13客戶帳務. Without
        ''' IsForeignKey this is the parent side. LINQ to SQL fills the set from the child rows
        ''' whose key matches, and by default it loads them on first access rather than with the
        ''' parent.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X13客戶帳務", Storage:="_db客戶帳務", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db客戶帳務() As System.Data.Linq.EntitySet(Of X13客戶帳務)
            Get
                ' Returns the same set instance every time. Reading it on an attached entity can
                ' trigger the deferred query for the matching X13客戶帳務 rows.
                Return Me._db客戶帳務
            End Get
            Set
                ' Assign copies the given items into the existing set instead of replacing the
                ' field. The instance the DataContext tracks therefore stays the same, and any
                ' earlier reference to db客戶帳務 sees the new contents.
                Me._db客戶帳務.Assign(value)
            End Set
        End Property
    End Class
End Namespace
