' Maps four LINQ to SQL entity classes onto SQL Server tables keyed by 廠商代號, with column
' attributes that give each property's database type, nullability and primary-key role. Every
' property setter compares the new value with the stored one and, only on a real change, raises
' PropertyChanging, writes the field and then raises PropertyChanged, which is how a DataContext
' change tracker learns what to update. X23廠商帳務, X25廠商合版 and X25其他資料 each hold an EntityRef to an
' X21廠商資料 parent, and their association setters keep the parent's back-reference and the child's
' 廠商代號 in step. X21廠商資料B maps the X21 table as flat columns with no associations.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace DC13
    ''' <summary>
    ''' Row of dbo.X23廠商帳務 keyed by the pair 廠商代號 plus 月份, so one parent may own many rows that
    ''' differ by 月份. The parent keeps them in its dbX23廠商帳務 collection.
    ''' </summary>
    <Table(Name:="dbo.X23廠商帳務")> _
    Public Class X23廠商帳務
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance is reused for every PropertyChanging raise in this class, so no
        ''' allocation happens per change; the empty property name tells listeners only that some
        ''' property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String

        Private _月份 As String

        Private _備註 As String

        Private _關帳 As Boolean

        Private _沖銷 As Boolean

        ''' <summary>
        ''' Holds the parent X21廠商資料 and remembers whether it has been loaded or assigned; that flag
        ''' drives both the key guard and the association setter below.
        ''' </summary>
        Private _vX21廠商資料 As EntityRef(Of X21廠商資料)

        Public Sub New()
            ' Created here so the reference is never Nothing; every property that reads
            ' HasLoadedOrAssignedValue or Entity depends on this.
            Me._vX21廠商資料 = New EntityRef(Of X21廠商資料)()
        End Sub

        ''' <summary>
        ''' First part of the composite primary key and also the foreign key of the parent
        ''' association.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' String.Equals with two arguments treats Nothing and Nothing as equal, but
                ' Nothing and an empty string as different, so swapping one for the other still
                ' raises both events.
                If (String.Equals(Me._廠商代號, value) = False) Then
                    ' Once a parent is loaded or assigned the key must follow it, so a direct key
                    ' change throws; change the parent through vX21廠商資料 instead, which rewrites
                    ' the key itself.
                    If Me._vX21廠商資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    ' Changing is raised before the field is written so a listener can still read
                    ' the old value; raising it afterwards would hand the tracker the new value as
                    ' the original.
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second part of the composite key, stored as fixed-length Char(4). It has no foreign-key
        ''' guard because it takes no part in the association.
        ''' </summary>
        <Column(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 月份() As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._月份 = value
                    Me.SendPropertyChanged("月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable NVarChar(MAX), so Nothing is a legal value here.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")> _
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
        ''' A Boolean cannot hold Nothing, so no CanBeNull setting is needed for this Bit NOT NULL
        ''' column.
        ''' </summary>
        <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return Me._關帳
            End Get
            Set(ByVal value As Boolean)
                ' Value comparison for a value type; assigning the same Boolean raises no events.
                If ((Me._關帳 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return Me._沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._沖銷 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷 = value
                    Me.SendPropertyChanged("沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ThisKey and OtherKey join on 廠商代號 and IsForeignKey puts the key on this side.
        ''' DeleteOnNull makes LINQ to SQL delete this row on submit once the parent is set to
        ''' Nothing, so the row is not left without a parent.
        ''' </summary>
        <Association(Name:="X21廠商資料_X23廠商帳務", Storage:="_vX21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property vX21廠商資料() As X21廠商資料
            Get
                Return Me._vX21廠商資料.Entity
            End Get
            Set(ByVal value As X21廠商資料)
                ' The old parent is read before anything changes, because it must be detached
                ' below.
                Dim previousValue As X21廠商資料 = Me._vX21廠商資料.Entity
                ' The body runs when the parent really changes, or when the reference has never
                ' been loaded or assigned. For example, assigning Nothing to a fresh record still
                ' runs once and marks the reference as assigned.
                If ((Not Object.Equals(previousValue, value) _
                            OrElse (Me._vX21廠商資料.HasLoadedOrAssignedValue = False))) Then
                    Me.SendPropertyChanging()
                    ' The reference is cleared before the Remove call. If Remove leads back into
                    ' this setter with Nothing, that call finds Nothing equal to Nothing on an
                    ' assigned reference and stops, so it cannot loop.
                    If (Not previousValue Is Nothing) Then
                        Me._vX21廠商資料.Entity = Nothing
                        previousValue.dbX23廠商帳務.Remove(Me)
                    End If
                    ' Assignment comes before the Add so that the parent's collection sees this
                    ' record already pointing at it.
                    Me._vX21廠商資料.Entity = value
                    If (Not value Is Nothing) Then
                        value.dbX23廠商帳務.Add(Me)
                        ' The key field is written directly, not through 廠商代號, whose guard would
                        ' now throw because the reference holds a value; no 廠商代號 change event is
                        ' raised for it.
                        Me._廠商代號 = value.廠商代號
                    Else
                        ' With no parent the key becomes Nothing, which the NOT NULL key column
                        ' will not accept on submit unless the row is deleted, as DeleteOnNull
                        ' arranges.
                        Me._廠商代號 = Nothing
                    End If
                    ' Only the association name is reported as changed, even though the key field
                    ' changed too.
                    Me.SendPropertyChanged("vX21廠商資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a subclass can intercept every change notification in one place.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Flat mapping of dbo.X21廠商資料 with no EntityRef or EntitySet, so loading or editing it never
    ''' touches any child rows.
    ''' </summary>
    <Table(Name:="dbo.X21廠商資料")> _
    Public Class X21廠商資料B
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Same shared empty-name arguments as in the other classes, reused for each
        ''' PropertyChanging raise.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _廠商寶號 As String

        Private _廠商分類 As String

        Private _支票抬頭 As String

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

        Private _營業稅別 As Byte

        Private _結帳日 As Byte

        Private _發包方式 As Byte

        Private _帳款幣別 As Byte

        ''' <summary>
        ''' Sole primary key; its setter has no foreign-key guard because this class holds no
        ''' association.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' Not String.Equals behaves like String.Equals(...) = False in the other classes:
                ' Nothing equals Nothing, and Nothing differs from an empty string.
                If (Not (String.Equals(Me._廠商代號, value))) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Marked NOT NULL, but the setter does not reject Nothing, so such a value is only refused
        ''' when the row is submitted.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._廠商簡稱, value))) Then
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
                If (Not (String.Equals(Me._廠商寶號, value))) Then
                    Me.SendPropertyChanging()
                    Me._廠商寶號 = value
                    Me.SendPropertyChanged("廠商寶號")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商分類", DbType:="NVarChar(60)")> _
        Public Property 廠商分類() As String
            Get
                Return Me._廠商分類
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._廠商分類, value))) Then
                    Me.SendPropertyChanging()
                    Me._廠商分類 = value
                    Me.SendPropertyChanged("廠商分類")
                End If
            End Set
        End Property

        <Column(Storage:="_支票抬頭", DbType:="NVarChar(40)")> _
        Public Property 支票抬頭() As String
            Get
                Return Me._支票抬頭
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._支票抬頭, value))) Then
                    Me.SendPropertyChanging()
                    Me._支票抬頭 = value
                    Me.SendPropertyChanged("支票抬頭")
                End If
            End Set
        End Property

        <Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")> _
        Public Property 發票抬頭() As String
            Get
                Return Me._發票抬頭
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._發票抬頭, value))) Then
                    Me.SendPropertyChanging()
                    Me._發票抬頭 = value
                    Me.SendPropertyChanged("發票抬頭")
                End If
            End Set
        End Property

        <Column(Storage:="_統一編號", DbType:="NVarChar(20)")> _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._統一編號, value))) Then
                    Me.SendPropertyChanging()
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        <Column(Storage:="_負責人", DbType:="NVarChar(8)")> _
        Public Property 負責人() As String
            Get
                Return Me._負責人
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._負責人, value))) Then
                    Me.SendPropertyChanging()
                    Me._負責人 = value
                    Me.SendPropertyChanged("負責人")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._電話, value))) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(24)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._傳真, value))) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX), so this column has no length limit, unlike the sized columns around it.
        ''' </summary>
        <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._接洽人員, value))) Then
                    Me.SendPropertyChanging()
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property

        <Column(Storage:="_郵遞區號", DbType:="NVarChar(6)")> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._郵遞區號, value))) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._縣市鄉鎮, value))) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Column(Storage:="_公司地址", DbType:="NVarChar(60)")> _
        Public Property 公司地址() As String
            Get
                Return Me._公司地址
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._公司地址, value))) Then
                    Me.SendPropertyChanging()
                    Me._公司地址 = value
                    Me.SendPropertyChanged("公司地址")
                End If
            End Set
        End Property

        <Column(Storage:="_公司網址", DbType:="NVarChar(60)")> _
        Public Property 公司網址() As String
            Get
                Return Me._公司網址
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._公司網址, value))) Then
                    Me.SendPropertyChanging()
                    Me._公司網址 = value
                    Me.SendPropertyChanged("公司網址")
                End If
            End Set
        End Property

        <Column(Storage:="_電子信箱", DbType:="NVarChar(60)")> _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._電子信箱, value))) Then
                    Me.SendPropertyChanging()
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (Not (String.Equals(Me._備註, value))) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so the values 0 to 255 fit and no conversion is done here.
        ''' </summary>
        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._營業稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Column(Storage:="_結帳日", DbType:="TinyInt NOT NULL")> _
        Public Property 結帳日() As Byte
            Get
                Return Me._結帳日
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳日 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發包方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same notification pair as the other classes; any binding or tracker listens through
        ''' these two events.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Row of dbo.X25廠商合版 whose only key is 廠商代號, so each parent has at most one such row, held by
    ''' the parent as the single reference dbX25廠商合版.
    ''' </summary>
    <Table(Name:="dbo.X25廠商合版")> _
    Public Class X25廠商合版
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String

        ''' <summary>
        ''' TinyInt NOT NULL read as a Byte; this class gives no meaning to its values.
        ''' </summary>
        Private _生產方式 As Byte

        Private _生產網址 As String

        Private _生產帳號 As String

        Private _生產密碼 As String

        ''' <summary>
        ''' Int NOT NULL; any Integer is accepted and no range check is made.
        ''' </summary>
        Private _生產埠號 As Integer

        Private _共用資料夾 As String

        Private _更名參數 As String

        Private _vX21廠商資料 As EntityRef(Of X21廠商資料)

        Public Sub New()
            Me._vX21廠商資料 = New EntityRef(Of X21廠商資料)()
        End Sub

        ''' <summary>
        ''' Primary key and foreign key at once, guarded as in X23廠商帳務: it can be set directly only
        ''' while no parent is loaded or assigned.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    If Me._vX21廠商資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_生產方式", DbType:="TinyInt NOT NULL")> _
        Public Property 生產方式() As Byte
            Get
                Return Me._生產方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._生產方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產方式 = value
                    Me.SendPropertyChanged("生產方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' These three NOT NULL string columns are stored as given; the setter neither checks nor
        ''' changes the text.
        ''' </summary>
        <Column(Storage:="_生產網址", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
        Public Property 生產網址() As String
            Get
                Return Me._生產網址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產網址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產網址 = value
                    Me.SendPropertyChanged("生產網址")
                End If
            End Set
        End Property

        <Column(Storage:="_生產帳號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 生產帳號() As String
            Get
                Return Me._生產帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產帳號 = value
                    Me.SendPropertyChanged("生產帳號")
                End If
            End Set
        End Property

        <Column(Storage:="_生產密碼", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 生產密碼() As String
            Get
                Return Me._生產密碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產密碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產密碼 = value
                    Me.SendPropertyChanged("生產密碼")
                End If
            End Set
        End Property

        <Column(Storage:="_生產埠號", DbType:="Int NOT NULL")> _
        Public Property 生產埠號() As Integer
            Get
                Return Me._生產埠號
            End Get
            Set(ByVal value As Integer)
                If ((Me._生產埠號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產埠號 = value
                    Me.SendPropertyChanged("生產埠號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable path text of up to 300 characters.
        ''' </summary>
        <Column(Storage:="_共用資料夾", DbType:="NVarChar(300)")> _
        Public Property 共用資料夾() As String
            Get
                Return Me._共用資料夾
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._共用資料夾, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._共用資料夾 = value
                    Me.SendPropertyChanged("共用資料夾")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable, up to 50 characters; its contents are not read anywhere in this class.
        ''' </summary>
        <Column(Storage:="_更名參數", DbType:="NVarChar(50)")> _
        Public Property 更名參數() As String
            Get
                Return Me._更名參數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._更名參數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._更名參數 = value
                    Me.SendPropertyChanged("更名參數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same join and delete rules as the X23 association. The parent side here is a single
        ''' reference rather than a collection, which makes the link one to one.
        ''' </summary>
        <Association(Name:="X21廠商資料_X25廠商合版", Storage:="_vX21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property vX21廠商資料() As X21廠商資料
            Get
                Return Me._vX21廠商資料.Entity
            End Get
            Set(ByVal value As X21廠商資料)
                ' Equality plus the loaded-or-assigned flag decide whether anything happens, as in
                ' the X23 setter.
                Dim previousValue As X21廠商資料 = Me._vX21廠商資料.Entity
                If ((Not Object.Equals(previousValue, value) _
                            OrElse (Me._vX21廠商資料.HasLoadedOrAssignedValue = False))) Then
                    Me.SendPropertyChanging()
                    If (Not previousValue Is Nothing) Then
                        ' Clearing this side first means that if the parent's setter leads back
                        ' here with Nothing, the equality check ends it.
                        Me._vX21廠商資料.Entity = Nothing
                        ' The old parent's single reference is cleared, where the X23 class
                        ' removes from a collection instead.
                        previousValue.dbX25廠商合版 = Nothing
                    End If
                    Me._vX21廠商資料.Entity = value
                    If (Not value Is Nothing) Then
                        ' The new parent's single reference now points to this record; what
                        ' happens to a record it held before is left to that parent's setter.
                        value.dbX25廠商合版 = Me
                        ' The key is copied from the parent without the guarded setter, so a
                        ' record attached this way always carries its parent's key.
                        Me._廠商代號 = value.廠商代號
                    Else
                        Me._廠商代號 = Nothing
                    End If
                    Me.SendPropertyChanged("vX21廠商資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Row of dbo.X25其他資料, one per parent, keyed and linked by 廠商代號 just as X25廠商合版 is, and holding
    ''' one Boolean flag.
    ''' </summary>
    <Table(Name:="dbo.X25其他資料")> _
    Public Class X25其他資料
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String

        Private _第二名稱 As Boolean

        ''' <summary>
        ''' Starts empty; the constructor creates it so it is never Nothing.
        ''' </summary>
        Private _vX21廠商資料 As EntityRef(Of X21廠商資料)

        Public Sub New()
            Me._vX21廠商資料 = New EntityRef(Of X21廠商資料)()
        End Sub

        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' Changing the key throws once a parent is loaded or assigned. Before that, for
                ' example on a record filled in by hand, it can be set freely.
                If (String.Equals(Me._廠商代號, value) = False) Then
                    If Me._vX21廠商資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL as a Boolean; a new record starts with False until it is set.
        ''' </summary>
        <Column(Storage:="_第二名稱", DbType:="Bit NOT NULL")> _
        Public Property 第二名稱() As Boolean
            Get
                Return Me._第二名稱
            End Get
            Set(ByVal value As Boolean)
                If ((Me._第二名稱 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._第二名稱 = value
                    Me.SendPropertyChanged("第二名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-one link to the parent, with the delete rules of the other two associations.
        ''' </summary>
        <Association(Name:="X21廠商資料_X25其他資料", Storage:="_vX21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property vX21廠商資料() As X21廠商資料
            Get
                Return Me._vX21廠商資料.Entity
            End Get
            Set(ByVal value As X21廠商資料)
                Dim previousValue As X21廠商資料 = Me._vX21廠商資料.Entity
                ' Re-assigning the parent it already has does nothing once the reference is loaded
                ' or assigned.
                If ((Not Object.Equals(previousValue, value) _
                            OrElse (Me._vX21廠商資料.HasLoadedOrAssignedValue = False))) Then
                    Me.SendPropertyChanging()
                    If (Not previousValue Is Nothing) Then
                        Me._vX21廠商資料.Entity = Nothing
                        ' Unhooks the old parent's single reference after this side is already
                        ' cleared, so any callback ends at the equality check.
                        previousValue.dbX25其他資料 = Nothing
                    End If
                    Me._vX21廠商資料.Entity = value
                    If (Not value Is Nothing) Then
                        ' Hooks the new parent's single reference to this record before the key is
                        ' copied.
                        value.dbX25其他資料 = Me
                        Me._廠商代號 = value.廠商代號
                    Else
                        ' Clearing the parent clears the key too, and DeleteOnNull then makes
                        ' submit delete this row.
                        Me._廠商代號 = Nothing
                    End If
                    Me.SendPropertyChanged("vX21廠商資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised before each field write; see the shared arguments above.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' A new arguments object is made for each change because it carries the property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
