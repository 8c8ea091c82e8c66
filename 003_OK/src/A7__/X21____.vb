' Maps one row of the dbo.X21廠商資料 table to a LINQ to SQL entity keyed by 廠商代號, and links it to its
' X23廠商帳務 and 付款明細 child rows through two EntitySet collections. Each mapped setter ignores an
' equal value, raises PropertyChanging, stores the value and then raises PropertyChanged. Because
' of this, a DataContext tracking the object can capture its original state before the first edit,
' and only real changes mark the row dirty. Adding a child to either collection, or removing one,
' runs the attach or detach callback wired in the constructor. That callback points the child's
' back reference at this row or clears it, so both sides of each relationship stay in step. Two
' extra properties, 選 and 金額, hold in-memory values only.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A7帳款
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X21廠商資料")> _
    Public Class X21廠商資料
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A single shared instance with an empty property name is reused for every
        ''' PropertyChanging event raised by any X21廠商資料 object. Listeners therefore learn that the
        ''' entity is about to change, but not which property, and no argument object is allocated
        ''' per setter call.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the primary key. The column's Storage names this field, so LINQ to SQL
        ''' writes it directly when materializing a row, bypassing the setter and its events.
        ''' </summary>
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

        ''' <summary>
        ''' Byte fields back TinyInt NOT NULL columns, so they hold 0 to 255 and a newly constructed
        ''' entity starts at 0 until assigned.
        ''' </summary>
        Private _營業稅別 As Byte

        Private _營業稅率 As Decimal

        Private _帳款幣別 As Byte

        Private _結帳日 As Byte

        Private _發包方式 As Byte

        ''' <summary>
        ''' Nullable because the Date column allows NULL; Nothing stands for a NULL column value.
        ''' </summary>
        Private _暫停交易 As System.Nullable(Of Date)

        Private _標示圖 As System.Data.Linq.Binary

        Private _採購備註 As String

        Private _廠商表尾 As String

        ''' <summary>
        ''' Child collections created once in the constructor. The association setters below only
        ''' Assign into them, so these fields never become Nothing afterwards.
        ''' </summary>
        Private _X23廠商帳務 As EntitySet(Of X23廠商帳務)

        Private _付款明細 As EntitySet(Of 付款明細)

        ''' <summary>
        ''' Builds the two child collections with callbacks so that every add or remove on them
        ''' updates the child's back reference.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' EntitySet calls attach_X23廠商帳務 when an entity is added and detach_X23廠商帳務 when one
            ' is removed.
            Me._X23廠商帳務 = New EntitySet(Of X23廠商帳務)(AddressOf Me.attach_X23廠商帳務, AddressOf Me.detach_X23廠商帳務)
            Me._付款明細 = New EntitySet(Of 付款明細)(AddressOf Me.attach_付款明細, AddressOf Me.detach_付款明細)
        End Sub

        ''' <summary>
        ''' Primary key, VarChar(8), so at most 8 non-Unicode characters. Both associations below
        ''' match children on their own 廠商代號 against this value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals overload compares ordinally and accepts Nothing on
                ' either side. Nothing versus "" counts as a change, and so does "a" versus "A".
                ' Assigning the current value raises no events.
                If (String.Equals(Me._廠商代號, value) = False) Then
                    ' PropertyChanging must come before the field is overwritten so that a change
                    ' tracker can still read the old value.
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL with CanBeNull False. The setter does not check length; the 12-character limit
        ''' is enforced only when the database receives the value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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

        ''' <summary>
        ''' Nullable NVarChar column. The NVarChar lengths on this and the following string columns
        ''' count characters, and none of the setters check them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商寶號", DbType:="NVarChar(40)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(200)")> _
        Public Property 廠商分類() As String
            Get
                Return Me._廠商分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商分類 = value
                    Me.SendPropertyChanged("廠商分類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支票抬頭", DbType:="NVarChar(40)")> _
        Public Property 支票抬頭() As String
            Get
                Return Me._支票抬頭
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支票抬頭, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支票抬頭 = value
                    Me.SendPropertyChanged("支票抬頭")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")> _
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
        ''' NVarChar(MAX) has no practical length limit here, unlike the fixed-length NVarChar
        ''' columns around it.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")> _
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
        ''' TinyInt NOT NULL has no CanBeNull setting, but a Byte can never be Nothing, so the
        ''' column always receives a value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                ' Value comparison on Byte. For example, setting 3 when the field already holds 3
                ' leaves the entity unchanged and raises nothing.
                If ((Me._營業稅別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) allows three digits before the point and two after, so values run from
        ''' -999.99 to 999.99. The setter itself does not enforce this range.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._營業稅率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發包方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")> _
        Public Property 暫停交易() As System.Nullable(Of Date)
            Get
                Return Me._暫停交易
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable(Of Date).Equals treats two Nothing values as equal, and Nothing against
                ' any date as different. Clearing an already empty value therefore raises no
                ' events.
                If (Me._暫停交易.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UpdateCheck.Never keeps this VarBinary(MAX) column out of the optimistic concurrency
        ''' comparison when an update is submitted, so a large image is never sent back just to
        ''' check it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_標示圖", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)> _
        Public Property 標示圖() As System.Data.Linq.Binary
            Get
                Return Me._標示圖
            End Get
            Set(ByVal value As System.Data.Linq.Binary)
                ' Object.Equals accepts Nothing on either side, so setting Nothing over Nothing is
                ' a no-op.
                If (Object.Equals(Me._標示圖, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._標示圖 = value
                    Me.SendPropertyChanged("標示圖")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購備註", DbType:="NVarChar(MAX)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")> _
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
        ''' One-to-many link: every X23廠商帳務 whose 廠商代號 equals this row's 廠商代號 belongs to this
        ''' collection. The name matches the foreign-key side declared in X23廠商帳務.v廠商資料.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X21廠商資料_X23廠商帳務", Storage:="_X23廠商帳務", ThisKey:="廠商代號", OtherKey:="廠商代號")> _
        Public Property db廠商帳務() As EntitySet(Of X23廠商帳務)
            Get
                Return Me._X23廠商帳務
            End Get
            Set(ByVal value As EntitySet(Of X23廠商帳務))
                ' Assign replaces the contents of the existing set rather than the field itself,
                ' so the attach and detach callbacks still run for each entity added or removed.
                Me._X23廠商帳務.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for 付款明細 rows, again matched on 廠商代號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X21廠商資料_付款明細", Storage:="_付款明細", ThisKey:="廠商代號", OtherKey:="廠商代號")> _
        Public Property 付款明細() As EntitySet(Of 付款明細)
            Get
                Return Me._付款明細
            End Get
            Set(ByVal value As EntitySet(Of 付款明細))
                Me._付款明細.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so that a derived class can change how notifications are raised. The event
        ''' always carries the shared empty-name arguments.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs is built per call because each one carries the changed
        ''' property's name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Invoked by the EntitySet when a child is added. Setting the child's v廠商資料 runs its
        ''' setter, which also copies this row's 廠商代號 into the child's key field. PropertyChanging
        ''' is raised first so the parent is seen as modified too.
        ''' </summary>
        Private Sub attach_X23廠商帳務(ByVal entity As X23廠商帳務)
            Me.SendPropertyChanging()
            entity.v廠商資料 = Me
        End Sub

        ''' <summary>
        ''' Invoked when a child is removed. Clearing v廠商資料 sets the child's 廠商代號 to Nothing.
        ''' Because that association has DeleteOnNull, the child is deleted rather than orphaned
        ''' when changes are submitted.
        ''' </summary>
        Private Sub detach_X23廠商帳務(ByVal entity As X23廠商帳務)
            Me.SendPropertyChanging()
            entity.v廠商資料 = Nothing
        End Sub

        ''' <summary>
        ''' Same as attach_X23廠商帳務, but through the child's X21廠商資料 property.
        ''' </summary>
        Private Sub attach_付款明細(ByVal entity As 付款明細)
            Me.SendPropertyChanging()
            entity.X21廠商資料 = Me
        End Sub

        ''' <summary>
        ''' Clears the child's X21廠商資料 back reference when the child leaves the collection.
        ''' </summary>
        Private Sub detach_付款明細(ByVal entity As 付款明細)
            Me.SendPropertyChanging()
            entity.X21廠商資料 = Nothing
        End Sub

        ''' <summary>
        ''' Has no Column attribute, so LINQ to SQL neither loads nor saves this flag. It lives only
        ''' in memory and starts as False.
        ''' </summary>
        Private m_select As Boolean
        <Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_select
            End Get
            Set(value As Boolean)
                m_select = value
            End Set
        End Property


        ''' <summary>
        ''' Also unmapped and in-memory only. It starts at 0 and is set without raising change
        ''' events.
        ''' </summary>
        Private m_Money As Decimal = 0
        <Bindable(True)> _
        Public Property 金額() As Decimal
            Get
                Return m_Money
            End Get
            Set(value As Decimal)
                m_Money = value
            End Set
        End Property


    End Class

End Namespace
