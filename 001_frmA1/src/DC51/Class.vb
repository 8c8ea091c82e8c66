' Maps one row of the Stock.LMO材料採購 table for LINQ to SQL and reports each change to its mapped
' columns through INotifyPropertyChanging and INotifyPropertyChanged. Every mapped property keeps
' a private backing field. Its setter compares the new value with the stored one and, only when
' they differ, raises PropertyChanging, writes the field, and then raises PropertyChanged with the
' property name. That order lets a change tracker capture the old state before it is overwritten.
' A custom region adds read-only display strings and enum views built on those columns, a Code128
' encoding of 料號, and a selection flag that is neither mapped nor announced.
Option Strict On
Option Explicit On
Imports System.Data.Linq.Mapping
Imports VicComponent
Imports Vic
Imports Vic.Func
Imports Vic.VFunction
Namespace DC51

    ''' <summary>
    ''' The Table attribute binds the class to the schema-qualified table, so a DataContext querying
    ''' this type reads and writes that table. Each Column attribute below names a Storage field,
    ''' which LINQ to SQL fills directly when it materializes rows, so loading a row bypasses the
    ''' setters and raises no events.
    ''' </summary>
    <Table(Name:="Stock.LMO材料採購")> _
    Public Class LMO材料採購
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared argument object is reused for every PropertyChanging raise, so a change
        ''' allocates nothing here. Its property name is empty, which tells listeners that something
        ''' is about to change without saying which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' The field types follow the nullability in each DbType. Value-typed columns without NOT
        ''' NULL use Nullable(Of T), and NOT NULL ones use plain value types, which start at 0,
        ''' False or the default Date on a new object and are written that way unless assigned.
        ''' </summary>
        Private _序號 As Integer
        Private _採購日期 As Date
        Private _採購人員 As Nullable(Of Integer)
        Private _代號 As String
        Private _姓名 As String
        Private _M1序號 As Integer
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _廠商寶號 As String
        Private _電話 As String
        Private _傳真 As String
        Private _接洽人員 As String
        Private _採購備註 As String
        Private _廠商表尾 As String
        Private _帳款幣別 As Nullable(Of Byte)
        Private _稅別 As Byte
        Private _稅率 As Decimal
        Private _單價1 As Decimal
        Private _單價2 As Decimal
        Private _單價3 As Decimal
        Private _數量 As Decimal
        Private _備註 As String
        Private _貨到日期 As Nullable(Of Date)
        Private _應付月份 As String
        Private _應付沖銷 As Boolean
        Private _料號 As String
        Private _品名規格 As String
        Private _分類 As String
        Private _分類2 As String
        Private _單位 As String
        Private _進位才數 As Nullable(Of Integer)
        Private _計價方法 As Byte
        Private _組件 As Boolean
        Private _給大圖 As Boolean
        Private _停售 As Boolean
        Private _上架 As Boolean
        Private _條碼標籤 As Boolean
        Private _廠商品名 As String
        Private _廠商料號 As String
        Private _單價 As Decimal
        Private _金額 As Nullable(Of Decimal)
        Private _採購狀態 As Byte
        Private _簽核人員 As Integer
        Private _簽核日期 As Nullable(Of Date)
        Private _簽核姓名 As String
        Private _報價姓名 As String
        Private _工作說明 As String
        Private _領料部門 As String
        Private _年月 As String
        Private _給合版 As Boolean
        Private _給雕刻 As Boolean
        Private _可採購 As Boolean
        Private _可銷售 As Boolean
        Private _可庫存 As Boolean

        ''' <summary>
        ''' 序號 is the only primary key column, so LINQ to SQL identifies the row by it for updates,
        ''' deletes and its identity cache. Changing it on an entity already tracked by a
        ''' DataContext is rejected by LINQ to SQL.
        ''' </summary>
        <Column(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' The equality guard makes assigning an unchanged value a no-op: no events fire
                ' and the change tracker does not see the entity as modified. Every setter in the
                ' class follows the same guard, changing-write-changed sequence.
                If ((Me._序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SQL Date holds no time of day, so any time part assigned here is lost once the row is
        ''' saved and reloaded. The setter still compares full Date values, so changing only the
        ''' time raises both events.
        ''' </summary>
        <Column(Storage:="_採購日期", DbType:="Date NOT NULL")> _
        Public Property 採購日期() As Date
            Get
                Return Me._採購日期
            End Get
            Set(ByVal value As Date)
                If ((Me._採購日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        <Column(Storage:="_採購人員", DbType:="Int")> _
        Public Property 採購人員() As Nullable(Of Integer)
            Get
                Return Me._採購人員
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Equals on Nullable(Of Integer) treats two Nothing values as equal and Nothing
                ' against any number as different. For example, Nothing to 5 raises both events, 5
                ' to 5 raises none, and Nothing to Nothing raises none.
                If (Me._採購人員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8) is non-Unicode and capped at eight characters, so a longer value fails with a
        ''' truncation error when the row is saved.
        ''' </summary>
        <Column(Storage:="_代號", DbType:="VarChar(8)")> _
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side and compares ordinally
                ' and case-sensitively. So "abc" to "ABC" counts as a change, and Nothing to an
                ' empty string also counts as a change because the two are not equal.
                If (String.Equals(Me._代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")> _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A plain Integer mapped to Int NOT NULL means a new object carries 0 here until it is
        ''' assigned, and 0 is what gets inserted.
        ''' </summary>
        <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False declares this string column non-nullable to LINQ to SQL, matching NOT
        ''' NULL. The field starts as Nothing on a new object, so it has to be assigned before the
        ''' row is inserted, or the save is rejected.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商寶號", DbType:="NVarChar(40)")> _
        Public Property 廠商寶號() As String
            Get
                Return Me._廠商寶號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商寶號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商寶號 = value
                    Me.SendPropertyChanged("廠商寶號")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX) lifts the length cap that the shorter text columns impose, so only this
        ''' group of free-text columns accepts arbitrarily long input.
        ''' </summary>
        <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._接洽人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property

        <Column(Storage:="_採購備註", DbType:="NVarChar(MAX)")> _
        Public Property 採購備註() As String
            Get
                Return Me._採購備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._採購備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購備註 = value
                    Me.SendPropertyChanged("採購備註")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")> _
        Public Property 廠商表尾() As String
            Get
                Return Me._廠商表尾
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商表尾, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商表尾 = value
                    Me.SendPropertyChanged("廠商表尾")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This nullable TinyInt is the value 單價S converts to E0_幣別 when CAN_Z1_幣別 is set. As a
        ''' Byte, any value from 0 to 255 can be stored, whether or not the enum defines it.
        ''' </summary>
        <Column(Storage:="_帳款幣別", DbType:="TinyInt")> _
        Public Property 帳款幣別() As Nullable(Of Byte)
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Nullable(Of Byte))
                ' Same Nullable Equals rule as 採購人員: Nothing to Nothing raises nothing, and
                ' Nothing to any byte raises both events.
                If (Me._帳款幣別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The raw byte behind 稅別E. The byte is stored as given, and only the enum view interprets
        ''' it.
        ''' </summary>
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) keeps two decimal places and at most three integer digits. For example, 5
        ''' is stored as 5.00, while 1000 overflows when saved.
        ''' </summary>
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._稅率 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅率 = value
                    Me.SendPropertyChanged("稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money keeps four decimal places, which matches the four optional digits in the display
        ''' formats of the custom region.
        ''' </summary>
        <Column(Storage:="_單價1", DbType:="Money NOT NULL")> _
        Public Property 單價1() As Decimal
            Get
                Return Me._單價1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價1 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價1 = value
                    Me.SendPropertyChanged("單價1")
                End If
            End Set
        End Property

        <Column(Storage:="_單價2", DbType:="Money NOT NULL")> _
        Public Property 單價2() As Decimal
            Get
                Return Me._單價2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價2 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價2 = value
                    Me.SendPropertyChanged("單價2")
                End If
            End Set
        End Property

        <Column(Storage:="_單價3", DbType:="Money NOT NULL")> _
        Public Property 單價3() As Decimal
            Get
                Return Me._單價3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價3 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價3 = value
                    Me.SendPropertyChanged("單價3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 數量 also uses the Money type, so quantities keep up to four decimal places, the same
        ''' precision 數量S can show.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(100)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Date combines both earlier rules: Equals decides whether events fire, and the
        ''' stored value loses any time of day.
        ''' </summary>
        <Column(Storage:="_貨到日期", DbType:="Date")> _
        Public Property 貨到日期() As Nullable(Of Date)
            Get
                Return Me._貨到日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._貨到日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._貨到日期 = value
                    Me.SendPropertyChanged("貨到日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed-length, so SQL Server pads shorter values with trailing spaces. A value
        ''' saved as "ab" reads back as "ab  ", and String.Equals then treats that as different from
        ''' "ab".
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to a plain Boolean, so a new object inserts False unless it is set.
        ''' </summary>
        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> _
        Public Property 應付沖銷() As Boolean
            Get
                Return Me._應付沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._應付沖銷 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 料號 is also the input Code128 encodes, so changing it changes that output on the next
        ''' read. Because Code128 raises no notification of its own, bound displays of it are not
        ''' told.
        ''' </summary>
        <Column(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._料號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._料號 = value
                    Me.SendPropertyChanged("料號")
                End If
            End Set
        End Property

        <Column(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名規格 = value
                    Me.SendPropertyChanged("品名規格")
                End If
            End Set
        End Property

        <Column(Storage:="_分類", DbType:="NVarChar(20)")> _
        Public Property 分類() As String
            Get
                Return Me._分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類 = value
                    Me.SendPropertyChanged("分類")
                End If
            End Set
        End Property

        <Column(Storage:="_分類2", DbType:="NVarChar(20)")> _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類2 = value
                    Me.SendPropertyChanged("分類2")
                End If
            End Set
        End Property

        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int guarded by Equals, with the same Nothing handling as the other Nullable(Of
        ''' Integer) column.
        ''' </summary>
        <Column(Storage:="_進位才數", DbType:="Int")> _
        Public Property 進位才數() As Nullable(Of Integer)
            Get
                Return Me._進位才數
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._進位才數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進位才數 = value
                    Me.SendPropertyChanged("進位才數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The raw byte read by 計價方法E. Bytes outside the enum are kept here unchanged.
        ''' </summary>
        <Column(Storage:="_計價方法", DbType:="TinyInt NOT NULL")> _
        Public Property 計價方法() As Byte
            Get
                Return Me._計價方法
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價方法 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價方法 = value
                    Me.SendPropertyChanged("計價方法")
                End If
            End Set
        End Property

        <Column(Storage:="_組件", DbType:="Bit NOT NULL")> _
        Public Property 組件() As Boolean
            Get
                Return Me._組件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._組件 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組件 = value
                    Me.SendPropertyChanged("組件")
                End If
            End Set
        End Property

        <Column(Storage:="_給大圖", DbType:="Bit NOT NULL")> _
        Public Property 給大圖() As Boolean
            Get
                Return Me._給大圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給大圖 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._給大圖 = value
                    Me.SendPropertyChanged("給大圖")
                End If
            End Set
        End Property

        <Column(Storage:="_停售", DbType:="Bit NOT NULL")> _
        Public Property 停售() As Boolean
            Get
                Return Me._停售
            End Get
            Set(ByVal value As Boolean)
                If ((Me._停售 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._停售 = value
                    Me.SendPropertyChanged("停售")
                End If
            End Set
        End Property

        <Column(Storage:="_上架", DbType:="Bit NOT NULL")> _
        Public Property 上架() As Boolean
            Get
                Return Me._上架
            End Get
            Set(ByVal value As Boolean)
                If ((Me._上架 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._上架 = value
                    Me.SendPropertyChanged("上架")
                End If
            End Set
        End Property

        <Column(Storage:="_條碼標籤", DbType:="Bit NOT NULL")> _
        Public Property 條碼標籤() As Boolean
            Get
                Return Me._條碼標籤
            End Get
            Set(ByVal value As Boolean)
                If ((Me._條碼標籤 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._條碼標籤 = value
                    Me.SendPropertyChanged("條碼標籤")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商品名", DbType:="NVarChar(60)")> _
        Public Property 廠商品名() As String
            Get
                Return Me._廠商品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商品名 = value
                    Me.SendPropertyChanged("廠商品名")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商料號", DbType:="NVarChar(20)")> _
        Public Property 廠商料號() As String
            Get
                Return Me._廠商料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商料號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商料號 = value
                    Me.SendPropertyChanged("廠商料號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價 is the value formatted by 單價S. Changing it raises PropertyChanged only for 單價, not
        ''' for 單價S.
        ''' </summary>
        <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 金額 is nullable, but 金額S reads .Value, so that display needs a value here.
        ''' </summary>
        <Column(Storage:="_金額", DbType:="Money")> _
        Public Property 金額() As Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_採購狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 採購狀態() As Byte
            Get
                Return Me._採購狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._採購狀態 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購狀態 = value
                    Me.SendPropertyChanged("採購狀態")
                End If
            End Set
        End Property

        <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._簽核人員 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime stores to the minute, so seconds are rounded when the row is saved. A
        ''' reloaded value can therefore differ from what was assigned even though the setter
        ''' compares full values.
        ''' </summary>
        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared non-nullable like 廠商代號, so this must hold a string before insert, even though
        ''' the field starts as Nothing.
        ''' </summary>
        <Column(Storage:="_簽核姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簽核姓名() As String
            Get
                Return Me._簽核姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簽核姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核姓名 = value
                    Me.SendPropertyChanged("簽核姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_報價姓名", DbType:="NVarChar(14)")> _
        Public Property 報價姓名() As String
            Get
                Return Me._報價姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._報價姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_工作說明", DbType:="NVarChar(100)")> _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        <Column(Storage:="_領料部門", DbType:="NVarChar(8)")> _
        Public Property 領料部門() As String
            Get
                Return Me._領料部門
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._領料部門, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._領料部門 = value
                    Me.SendPropertyChanged("領料部門")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) again, so the trailing-space padding described for 應付月份 also applies here.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="Char(4)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年月 = value
                    Me.SendPropertyChanged("年月")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL flag, False on new objects unless set.
        ''' </summary>
        <Column(Storage:="_給合版", DbType:="Bit NOT NULL")> _
        Public Property 給合版() As Boolean
            Get
                Return Me._給合版
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給合版 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._給合版 = value
                    Me.SendPropertyChanged("給合版")
                End If
            End Set
        End Property

        <Column(Storage:="_給雕刻", DbType:="Bit NOT NULL")> _
        Public Property 給雕刻() As Boolean
            Get
                Return Me._給雕刻
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給雕刻 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._給雕刻 = value
                    Me.SendPropertyChanged("給雕刻")
                End If
            End Set
        End Property

        <Column(Storage:="_可採購", DbType:="Bit NOT NULL")> _
        Public Property 可採購() As Boolean
            Get
                Return Me._可採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可採購 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可採購 = value
                    Me.SendPropertyChanged("可採購")
                End If
            End Set
        End Property

        <Column(Storage:="_可銷售", DbType:="Bit NOT NULL")> _
        Public Property 可銷售() As Boolean
            Get
                Return Me._可銷售
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可銷售 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可銷售 = value
                    Me.SendPropertyChanged("可銷售")
                End If
            End Set
        End Property

        <Column(Storage:="_可庫存", DbType:="Bit NOT NULL")> _
        Public Property 可庫存() As Boolean
            Get
                Return Me._可庫存
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可庫存 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可庫存 = value
                    Me.SendPropertyChanged("可庫存")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised with the shared empty-name argument before a field changes.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after a field changes, naming the property so bound controls can refresh just
        ''' that value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by each mapped setter before the write. It is Overridable so a subclass can
        ''' intercept or extend the notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Testing the hidden event delegate skips the raise when nothing has subscribed.
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called by each mapped setter after the write, with the property name as a literal.
        ''' Renaming a property therefore needs this string updated too, or listeners refresh the
        ''' wrong name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            ' The argument object is only built when a handler is attached, so an entity with no
            ' subscribers allocates nothing per change.
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

#Region "自訂程式"
        ''' <summary>
        ''' The display properties in this region are marked Bindable. They are computed on each
        ''' read, are not mapped to columns, and never raise PropertyChanged themselves.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 單價S() As String
            Get
                ' CAN_Z1_幣別 comes from the imported modules. When it is False the price is shown
                ' with no currency suffix at all.
                If CAN_Z1_幣別 Then
                    ' Converts the nullable 帳款幣別 byte into E0_幣別 before choosing the suffix.
                    Dim val_幣別 = EnumParse(Of E0_幣別)(帳款幣別)
                    Dim val_Name = ""
                    ' 人民幣 gets the fixed suffix 民 because taking the first character of its name
                    ' would give 人. Every other currency uses the first character of its enum
                    ' member name.
                    If val_幣別 = E0_幣別.人民幣 Then
                        val_Name = "民"
                    Else
                        val_Name = val_幣別.ToString.Substring(0, 1)
                    End If
                    ' The format "#0.####;;" shows up to four decimals without trailing zeros, and
                    ' its empty third section prints zero as nothing. For example, 1.23456 with
                    ' 人民幣 gives "1.2346 民", 12.5 gives "12.5 民", and 0 gives " 民".
                    Return Me.單價.ToString("#0.####;;") + " " + val_Name
                Else
                    ' With currency display off, the same format applies without a suffix, so a
                    ' zero price becomes an empty string.
                    Return Me.單價.ToString("#0.####;;")
                End If
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 金額S() As String
            Get
                ' Reading .Value requires 金額 to hold a value, and it throws
                ' InvalidOperationException when 金額 is Nothing. "#,0.####;;" adds group separators
                ' and hides zero. For example, 1234567.5 gives "1,234,567.5" under a culture whose
                ' group separator is a comma.
                Return Me.金額.Value.ToString("#,0.####;;")
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 數量S() As String
            Get
                ' The unit is passed through IsNull with an empty fallback before being appended.
                Dim val單位 = IsNull(單位, "")
                ' Quantity and unit are joined by one space. For example, 2.5 with unit 張 gives
                ' "2.5 張", and a zero quantity gives " 張" because the zero section of the format
                ' is empty.
                Return Me.數量.ToString("#0.####;;") + " " + val單位
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 稅別E() As E0_營業稅別
            Get
                ' Exposes the stored 稅別 byte as E0_營業稅別 through EnumParse, so bound controls get
                ' the enum rather than the number. It is recomputed on every read.
                Return EnumParse(Of E0_營業稅別)(稅別)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 計價方法E() As E4_計價方法
            Get
                ' Exposes 計價方法 as E4_計價方法 through EnumParse, in the same way 稅別E converts its
                ' byte.
                Return EnumParse(Of E4_計價方法)(計價方法)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property Code128() As String
            Get
                ' A new FontEncoder is created on every read, and nothing is cached. Each binding
                ' refresh re-encodes the current 料號.
                Dim Z0_Code128 As New VicComponent.FontEncoder
                ' The encoding always uses the fixed arguments 0 and False, so the result depends
                ' only on 料號 at the moment of reading.
                Return Z0_Code128.Code128(Me.料號, 0, False)
            End Get
        End Property
        ''' <summary>
        ''' 選 has no Column attribute, so LINQ to SQL neither loads nor saves it. Every new or
        ''' loaded instance starts at False.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return Me.m_選
            End Get
            Set(ByVal value As Boolean)
                ' The setter writes the field without raising PropertyChanging or PropertyChanged.
                ' A bound control is therefore not told when code changes 選, and the change
                ' tracker never sees it.
                Me.m_選 = value
            End Set
        End Property
        ''' <summary>
        ''' The backing field for 選 is initialized to False. Because it is not mapped, it exists
        ''' only for the life of this object and is lost when the row is queried again into a new
        ''' instance.
        ''' </summary>
        Private m_選 As Boolean = False
#End Region
    End Class
End Namespace
