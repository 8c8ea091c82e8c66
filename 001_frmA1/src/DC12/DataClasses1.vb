' Maps three SQL Server tables to LINQ to SQL entity classes: a customer record keyed by an
' 8-character code, a log of outgoing text messages, and bank accounts that belong to a customer.
' Each class keeps one private field per column. The column attributes tell the DataContext which
' field to read and write, the database type of each column and which member is the key. Each
' column setter compares the incoming value with the stored one. Only on a real difference does it
' raise PropertyChanging before the write and PropertyChanged with the property name after it,
' which is how the DataContext's change tracker learns what to update. The bank-account class also
' holds a reference to its parent customer object, and it keeps that reference, the parent's child
' collection and its own customer-code field in step whenever the reference is assigned.
Namespace DC12
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X11客戶資料")> _
    Partial Public Class X11客戶資料B
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared PropertyChangingEventArgs with an empty property name is reused for every
        ''' PropertyChanging raised by any instance of this class, so nothing is allocated per
        ''' change. Handlers of that event therefore cannot tell which property is about to change;
        ''' only PropertyChanged carries the name.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' LINQ to SQL reads and writes these backing fields directly through the Storage names in
        ''' the column attributes. Materializing a row from a query fills them without running the
        ''' setters or raising change events.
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
        ''' Byte fields map TinyInt columns, whose 0 to 255 range matches Byte exactly, so every
        ''' Byte value can be stored and every stored value read back.
        ''' </summary>
        Private _營業稅別 As Byte
        Private _業務姓名 As String
        Private _業務助理 As String
        Private _牌價等級 As String
        Private _結帳日 As Byte
        Private _列印明細 As Boolean
        Private _警示等級 As Byte
        Private _送貨方式 As Integer
        Private _送貨簽單 As Byte
        Private _交易控制 As Byte
        Private _帳款幣別 As Byte
        Private _結帳方式 As Byte
        ''' <summary>
        ''' Decimal(5,2) keeps two decimal places and at most three digits before the point, so the
        ''' column holds -999.99 to 999.99. The field accepts any Decimal, and no range check
        ''' happens here.
        ''' </summary>
        Private _營業稅率 As Decimal
        Private _客戶等級 As Byte

        ''' <summary>
        ''' A new instance starts with Nothing in every String field, zero in the numeric fields and
        ''' False in 列印明細. Inserting it unchanged would send Nothing for 客戶代號 and 客戶簡稱, whose
        ''' columns are NOT NULL.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' 客戶代號 is the primary key, so LINQ to SQL uses it as the object's identity in its cache.
        ''' It does not accept a change to that member on an object it already tracks, so set it
        ''' before the object is inserted or attached.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
                ' side. Setting "A001" over "a001" counts as a change and raises both events,
                ' Nothing over Nothing does not, and Nothing versus an empty string counts as a
                ' change.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' PropertyChanging must fire before the field is overwritten, because the
                    ' change tracker uses that moment to keep the original values. Writing the
                    ' field without it would leave the edit unnoticed by SubmitChanges.
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    ' The string passed must match the property name exactly, since binding code
                    ' uses it to decide which value to refresh.
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False tells LINQ to SQL the column rejects NULL, but the setter still accepts
        ''' Nothing without a check. A missing value only surfaces when the row reaches the
        ''' database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶寶號", DbType:="NVarChar(40)")> _
        Public Property 客戶寶號() As String
            Get
                Return Me._客戶寶號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶寶號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶寶號 = value
                    Me.SendPropertyChanged("客戶寶號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶分類", DbType:="NVarChar(8)")> _
        Public Property 客戶分類() As String
            Get
                Return Me._客戶分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶分類 = value
                    Me.SendPropertyChanged("客戶分類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)")> _
        Public Property 發票抬頭() As String
            Get
                Return Me._發票抬頭
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發票抬頭, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票抬頭 = value
                    Me.SendPropertyChanged("發票抬頭")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="NVarChar(20)")> _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._統一編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(8)")> _
        Public Property 負責人() As String
            Get
                Return Me._負責人
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._負責人, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._負責人 = value
                    Me.SendPropertyChanged("負責人")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)")> _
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
        ''' NVarChar(MAX) is not bounded by a character count like the other text columns. The
        ''' setters do not enforce those other limits either, so an over-long value is only refused
        ''' by the database at submit time.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)")> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._郵遞區號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(300)")> _
        Public Property 公司地址() As String
            Get
                Return Me._公司地址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._公司地址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._公司地址 = value
                    Me.SendPropertyChanged("公司地址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(60)")> _
        Public Property 公司網址() As String
            Get
                Return Me._公司網址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._公司網址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._公司網址 = value
                    Me.SendPropertyChanged("公司網址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")> _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電子信箱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")> _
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
        ''' Byte cannot hold Nothing, so no CanBeNull setting is needed here. A new object inserts 0
        ''' unless this is set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                ' Numeric and Boolean properties compare with = instead of String.Equals. For
                ' example, setting 3 when the field already holds 3 raises no events and leaves
                ' the row unmodified.
                If ((Me._營業稅別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(8)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務助理", DbType:="NVarChar(8)")> _
        Public Property 業務助理() As String
            Get
                Return Me._業務助理
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務助理, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務助理 = value
                    Me.SendPropertyChanged("業務助理")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8)")> _
        Public Property 牌價等級() As String
            Get
                Return Me._牌價等級
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._牌價等級, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._牌價等級 = value
                    Me.SendPropertyChanged("牌價等級")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳日", DbType:="TinyInt NOT NULL")> _
        Public Property 結帳日() As Byte
            Get
                Return Me._結帳日
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Bit column maps to Boolean, with True stored as 1 and False as 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列印明細", DbType:="Bit NOT NULL")> _
        Public Property 列印明細() As Boolean
            Get
                Return Me._列印明細
            End Get
            Set(ByVal value As Boolean)
                If ((Me._列印明細 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._列印明細 = value
                    Me.SendPropertyChanged("列印明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_警示等級", DbType:="TinyInt NOT NULL")> _
        Public Property 警示等級() As Byte
            Get
                Return Me._警示等級
            End Get
            Set(ByVal value As Byte)
                If ((Me._警示等級 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._警示等級 = value
                    Me.SendPropertyChanged("警示等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨方式 is the one Int column in this class, and Integer covers its full range.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set(ByVal value As Integer)
                If ((Me._送貨方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")> _
        Public Property 送貨簽單() As Byte
            Get
                Return Me._送貨簽單
            End Get
            Set(ByVal value As Byte)
                If ((Me._送貨簽單 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨簽單 = value
                    Me.SendPropertyChanged("送貨簽單")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易控制", DbType:="TinyInt NOT NULL")> _
        Public Property 交易控制() As Byte
            Get
                Return Me._交易控制
            End Get
            Set(ByVal value As Byte)
                If ((Me._交易控制 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._交易控制 = value
                    Me.SendPropertyChanged("交易控制")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality compares the numeric value, not the scale. So 5.0 and 5.00 are
                ' equal, and setting one over the other raises no events.
                If ((Me._營業稅率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶等級", DbType:="TinyInt NOT NULL")> _
        Public Property 客戶等級() As Byte
            Get
                Return Me._客戶等級
            End Get
            Set(ByVal value As Byte)
                If ((Me._客戶等級 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶等級 = value
                    Me.SendPropertyChanged("客戶等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' These events are required by the two interfaces. The DataContext subscribes to them for
        ''' change tracking, and binding code may subscribe as well.
        ''' </summary>
        Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a derived class can hook every setter at once. It tests the event's
        ''' backing delegate PropertyChangingEvent and raises only when at least one handler is
        ''' attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing event, this creates a new PropertyChangedEventArgs on each call,
        ''' because each one carries the property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X16發送簡訊")> _
    Partial Public Class X16發送簡訊
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class keeps its own shared empty-name arguments, separate from the one in the
        ''' customer class, with the same effect on PropertyChanging handlers.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _客戶代號 As String
        Private _發送時間 As Date
        Private _發送職稱 As String
        Private _發送姓名 As String
        Private _發送手機 As String
        Private _發送文字 As String
        Private _使用者 As String
        Private _狀態碼 As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' 序 is an identity column filled by the database. IsDbGenerated keeps LINQ to SQL from
        ''' sending it on insert, and AutoSync OnInsert reads the new value back into _序 afterwards,
        ''' so before SubmitChanges a new object shows 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Here 客戶代號 is a plain VarChar(8) column with no association attribute. Nothing in this
        ''' class links a message row to a customer object or verifies the code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發送時間", DbType:="DateTime NOT NULL")> _
        Public Property 發送時間() As Date
            Get
                Return Me._發送時間
            End Get
            Set(ByVal value As Date)
                ' Date equality compares only the tick count. Two values with the same ticks but
                ' different Kind count as equal and raise no events. A new object holds the
                ' default Date, which lies before the earliest value SQL DateTime accepts, so set
                ' it before insert.
                If ((Me._發送時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._發送時間 = value
                    Me.SendPropertyChanged("發送時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 發送職稱, 發送姓名 and 發送手機 are NOT NULL like 客戶代號, yet all start as Nothing on a new object.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發送職稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 發送職稱() As String
            Get
                Return Me._發送職稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發送職稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發送職稱 = value
                    Me.SendPropertyChanged("發送職稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發送姓名", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 發送姓名() As String
            Get
                Return Me._發送姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發送姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發送姓名 = value
                    Me.SendPropertyChanged("發送姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發送手機", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 發送手機() As String
            Get
                Return Me._發送手機
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發送手機, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發送手機 = value
                    Me.SendPropertyChanged("發送手機")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Up to 160 characters are allowed. Longer text is not cut here and is only refused by the
        ''' database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發送文字", DbType:="NVarChar(160)")> _
        Public Property 發送文字() As String
            Get
                Return Me._發送文字
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發送文字, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發送文字 = value
                    Me.SendPropertyChanged("發送文字")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_使用者", DbType:="NVarChar(20)")> _
        Public Property 使用者() As String
            Get
                Return Me._使用者
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._使用者, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._使用者 = value
                    Me.SendPropertyChanged("使用者")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 使用者 and 狀態碼 accept NULL, so a row can be inserted while they are still Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態碼", DbType:="NVarChar(10)")> _
        Public Property 狀態碼() As String
            Get
                Return Me._狀態碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._狀態碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._狀態碼 = value
                    Me.SendPropertyChanged("狀態碼")
                End If
            End Set
        End Property

        Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X15客戶銀行")> _
    Partial Public Class X15客戶銀行
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The bank-account class uses the same shared empty-name arguments pattern for
        ''' PropertyChanging.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer

        Private _客戶代號 As String

        Private _付款行 As String

        Private _帳號 As String

        ''' <summary>
        ''' A nullable Integer maps the Int column that allows NULL. Nothing here means no value and
        ''' is distinct from 0.
        ''' </summary>
        Private _順序 As System.Nullable(Of Integer)

        ''' <summary>
        ''' This EntityRef holds the parent customer object. It is filled either by assignment
        ''' through vX11客戶資料 or by loading through the DataContext. Its HasLoadedOrAssignedValue
        ''' flag is what the 客戶代號 setter checks.
        ''' </summary>
        Private _vX11客戶資料 As Global.System.Data.Linq.EntityRef(Of X11客戶資料)

        Public Sub New()
            MyBase.New()
            ' The EntityRef starts empty, so HasLoadedOrAssignedValue is False, and 客戶代號 can be
            ' set directly until a parent is loaded or assigned.
            Me._vX11客戶資料 = New Global.System.Data.Linq.EntityRef(Of X11客戶資料)
        End Sub

        ''' <summary>
        ''' Same identity handling as 序 in the message class: the value is 0 until the insert is
        ''' submitted, then refreshed from the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 客戶代號 is both a column and the ThisKey of the association below. It must equal the
        ''' parent's 客戶代號 while a parent is attached.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' Once the parent has been loaded or assigned, the key cannot be changed
                    ' directly, because it would disagree with the referenced parent; assign
                    ' vX11客戶資料 instead, which rewrites the field itself. For example, with parent
                    ' A001 loaded, setting B002 throws, while setting A001 again does nothing
                    ' because the equality test fails first.
                    If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
                        Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款行", DbType:="NVarChar(50)")> _
        Public Property 付款行() As String
            Get
                Return Me._付款行
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款行, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款行 = value
                    Me.SendPropertyChanged("付款行")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="NVarChar(50)")>
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals treats two Nothing values as equal and Nothing
                ' versus 0 as different. Going from Nothing to 0 raises both events, while Nothing
                ' over Nothing does not.
                If _順序.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsForeignKey marks this side as the child that holds 客戶代號. DeleteOnNull:=True makes LINQ
        ''' to SQL delete this row at SubmitChanges once the reference is set to Nothing.
        ''' DeleteRule:=CASCADE records the database rule for deleting the parent's rows and does no
        ''' deleting here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15客戶銀行", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property vX11客戶資料() As X11客戶資料
            Get
                ' If the reference has not been loaded or assigned yet, reading Entity can make
                ' the DataContext load the parent by 客戶代號.
                Return Me._vX11客戶資料.Entity
            End Get
            Set(ByVal value As X11客戶資料)
                Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
                ' The OrElse lets an assignment through even when the value equals the current
                ' Entity, as long as nothing has been loaded or assigned. Assigning Nothing to a
                ' fresh object still runs the body, marks the reference as assigned and clears
                ' 客戶代號.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The old parent is detached first. Entity is cleared before this row is
                    ' removed from the old parent's dbX15客戶銀行 collection, so if Remove leads back
                    ' into this setter, it finds no previous parent.
                    If (Not (previousValue) Is Nothing) Then
                        Me._vX11客戶資料.Entity = Nothing
                        previousValue.dbX15客戶銀行.Remove(Me)
                    End If
                    ' After this assignment HasLoadedOrAssignedValue is True, so from here on the
                    ' 客戶代號 property refuses direct changes.
                    Me._vX11客戶資料.Entity = value
                    If ((value) Is Nothing) = False Then
                        ' The new parent's collection gains this row, so navigation from the
                        ' parent sees it before any SubmitChanges.
                        value.dbX15客戶銀行.Add(Me)
                        ' The key field is written directly, not through the 客戶代號 property,
                        ' because that property would now throw. For that reason no separate
                        ' PropertyChanged for 客戶代號 is raised.
                        Me._客戶代號 = value.客戶代號
                    Else
                        ' With no parent, the key becomes Nothing although its column is NOT NULL.
                        ' Because of DeleteOnNull, the row is deleted at SubmitChanges rather than
                        ' saved with a NULL key.
                        Me._客戶代號 = Nothing
                    End If
                    ' Only one PropertyChanged is raised, named vX11客戶資料, even when 客戶代號 changed
                    ' too. Listeners bound to 客戶代號 are not told.
                    Me.SendPropertyChanged("vX11客戶資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overriding this in a derived class affects every setter here, including the association
        ''' setter, which calls it before detaching the old parent.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

End Namespace
