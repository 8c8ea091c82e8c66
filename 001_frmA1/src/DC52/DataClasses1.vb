' Maps the database objects Gra.D15傳出V and Gra.D16配件V to LINQ to SQL entity classes, so a query
' returns one object per row. Each column lives in a private field named by
' ColumnAttribute.Storage, and LINQ to SQL writes that field directly when it loads a row, so
' loading raises no events. A public setter acts only when the value really changes: it raises
' PropertyChanging, writes the field, then raises PropertyChanged with the property's name. This
' lets a DataContext snapshot original values before the first edit and lets bound controls
' refresh. A few read-only properties have no column mapping and derive values from the stored
' fields: a file-existence check, barcode text, a completion flag and a pricing-method enum.
Namespace DC52
    ''' <summary>
    ''' One row of Gra.D15傳出V, identified by D15序號; D11序號 is an ordinary integer column here, and a
    ''' column of the same name appears in D16配件V and as the key of D14擱置.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D15傳出V")> _
    Public Class D15傳出V
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Shared by every instance and every setter: PropertyChanging is always raised with an
        ''' empty property name, so one args object serves every change, and listeners learn only
        ''' that this entity is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing fields, one per mapped column; LINQ to SQL finds them through the Storage names
        ''' in the ColumnAttributes, so renaming a field without updating its attribute breaks
        ''' loading.
        ''' </summary>
        Private _D15序號 As Integer
        Private _D11序號 As Integer
        Private _生產網址 As String
        Private _生產帳號 As String
        Private _生產密碼 As String
        Private _生產埠號 As Integer
        ''' <summary>
        ''' Value-type fields for NOT NULL columns (Integer, Date, Byte, Boolean) hold their type
        ''' defaults, such as 0 or False, in a freshly constructed instance until set.
        ''' </summary>
        Private _傳檔日期 As Date
        Private _本地檔名 As String
        Private _遠端檔名 As String
        Private _檔案大小 As String
        Private _生產備註 As String
        Private _傳送程度 As Byte
        Private _作廢 As Boolean
        Private _新檔名 As String
        Private _生產方式 As Byte
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _品名 As String
        Private _摘要 As String
        Private _說明 As String
        Private _訂單備註 As String
        Private _進度出貨 As Byte
        Private _預交日期 As Date
        Private _訂單控制 As Byte
        Private _急件 As Boolean
        Private _早班車 As Boolean
        Private _審稿人員 As Integer
        Private _審稿姓名 As String

        ''' <summary>
        ''' Leaves every field at its type default; LINQ to SQL needs a parameterless constructor to
        ''' create instances while reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsPrimaryKey makes D15序號 the identity that LINQ to SQL uses to track this object in a
        ''' DataContext and to find its row on update or delete.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D15序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D15序號() As Integer
            Get
                Return Me._D15序號
            End Get
            Set(ByVal value As Integer)
                ' An equal value returns without raising either event, so assigning 5 over 5
                ' leaves change tracking and bound controls untouched.
                If ((Me._D15序號 = value) = False) Then
                    ' PropertyChanging is raised before the field is written so a listener can
                    ' still read the old value; writing first would let a change tracker record
                    ' the new value as the original.
                    Me.SendPropertyChanging()
                    Me._D15序號 = value
                    ' The name passed must match the property name exactly, because binding
                    ' listeners compare against it to decide what to refresh.
                    Me.SendPropertyChanged("D15序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產網址", DbType:="NVarChar(100)")> _
        Public Property 生產網址() As String
            Get
                Return Me._生產網址
            End Get
            Set(ByVal value As String)
                ' String.Equals compares ordinally and case-sensitively: "ABC" over "abc" counts
                ' as a change, two Nothing values count as equal, and Nothing against an empty
                ' string counts as a change.
                If (String.Equals(Me._生產網址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產網址 = value
                    Me.SendPropertyChanged("生產網址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產帳號", DbType:="NVarChar(50)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產密碼", DbType:="NVarChar(50)")> _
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

        ''' <summary>
        ''' Integer column declared NOT NULL, so it holds 0 rather than Nothing until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產埠號", DbType:="Int NOT NULL")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔日期", DbType:="DateTime NOT NULL")> _
        Public Property 傳檔日期() As Date
            Get
                Return Me._傳檔日期
            End Get
            Set(ByVal value As Date)
                ' Date equality compares ticks only, so a new value that differs only in
                ' DateTimeKind counts as unchanged and raises no events.
                If ((Me._傳檔日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳檔日期 = value
                    Me.SendPropertyChanged("傳檔日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This stored path is the one 是否存在 checks on disk; the setter does not check whether the
        ''' file exists.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_本地檔名", DbType:="NVarChar(300)")> _
        Public Property 本地檔名() As String
            Get
                Return Me._本地檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._本地檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._本地檔名 = value
                    Me.SendPropertyChanged("本地檔名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_遠端檔名", DbType:="NVarChar(300)")> _
        Public Property 遠端檔名() As String
            Get
                Return Me._遠端檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._遠端檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._遠端檔名 = value
                    Me.SendPropertyChanged("遠端檔名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as text of up to 20 characters, not as a number, so arithmetic on it needs
        ''' parsing first.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔案大小", DbType:="NVarChar(20)")> _
        Public Property 檔案大小() As String
            Get
                Return Me._檔案大小
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檔案大小, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檔案大小 = value
                    Me.SendPropertyChanged("檔案大小")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產備註", DbType:="NVarChar(100)")> _
        Public Property 生產備註() As String
            Get
                Return Me._生產備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產備註 = value
                    Me.SendPropertyChanged("生產備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt covers 0 to 255, the same range as Byte, so every Byte value fits the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳送程度", DbType:="TinyInt NOT NULL")> _
        Public Property 傳送程度() As Byte
            Get
                Return Me._傳送程度
            End Get
            Set(ByVal value As Byte)
                If ((Me._傳送程度 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳送程度 = value
                    Me.SendPropertyChanged("傳送程度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_作廢", DbType:="Bit NOT NULL")> _
        Public Property 作廢() As Boolean
            Get
                Return Me._作廢
            End Get
            Set(ByVal value As Boolean)
                If ((Me._作廢 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._作廢 = value
                    Me.SendPropertyChanged("作廢")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A separate column from 本地檔名 and 遠端檔名; setting any one of the three does not touch the
        ''' others.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_新檔名", DbType:="NVarChar(250)")> _
        Public Property 新檔名() As String
            Get
                Return Me._新檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._新檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._新檔名 = value
                    Me.SendPropertyChanged("新檔名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產方式", DbType:="TinyInt NOT NULL")> _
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
        ''' CanBeNull:=False marks the column as not taking Nothing, but the setter does not check
        ''' for Nothing itself. VarChar is a non-Unicode type, unlike the NVarChar columns around
        ''' it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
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

        ''' <summary>
        ''' Unlike 廠商簡稱, this short name is declared NOT NULL and CanBeNull:=False.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(200)")> _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")> _
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單備註", DbType:="NVarChar(200)")> _
        Public Property 訂單備註() As String
            Get
                Return Me._訂單備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._訂單備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單備註 = value
                    Me.SendPropertyChanged("訂單備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Kept as a raw byte with no enum view, unlike 計價方法 in D16配件V.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
        Public Property 進度出貨() As Byte
            Get
                Return Me._進度出貨
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度出貨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度出貨 = value
                    Me.SendPropertyChanged("進度出貨")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Mapped to SQL Date, which holds no time of day, while 傳檔日期 is DateTime; a time part set
        ''' here does not survive a round trip.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")> _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As Date)
                If ((Me._預交日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")> _
        Public Property 訂單控制() As Byte
            Get
                Return Me._訂單控制
            End Get
            Set(ByVal value As Byte)
                If ((Me._訂單控制 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單控制 = value
                    Me.SendPropertyChanged("訂單控制")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件", DbType:="Bit NOT NULL")> _
        Public Property 急件() As Boolean
            Get
                Return Me._急件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._急件 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._急件 = value
                    Me.SendPropertyChanged("急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit NOT NULL")> _
        Public Property 早班車() As Boolean
            Get
                Return Me._早班車
            End Get
            Set(ByVal value As Boolean)
                If ((Me._早班車 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._早班車 = value
                    Me.SendPropertyChanged("早班車")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored separately from 審稿姓名; changing one does not update the other, so callers keep the
        ''' pair consistent.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審稿人員", DbType:="Int NOT NULL")> _
        Public Property 審稿人員() As Integer
            Get
                Return Me._審稿人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._審稿人員 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._審稿人員 = value
                    Me.SendPropertyChanged("審稿人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審稿姓名", DbType:="NVarChar(12)")> _
        Public Property 審稿姓名() As String
            Get
                Return Me._審稿姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._審稿姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._審稿姓名 = value
                    Me.SendPropertyChanged("審稿姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A DataContext that tracks this entity listens for PropertyChanging to copy original
        ''' values on the first change; PropertyChanged serves data binding.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field that VB generates for the event;
            ' when it is Nothing no handler is attached and nothing is raised.
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Overridable, so a subclass can observe every change; each setter calls it after writing
        ''' the field.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                ' A new args object is made on each call because, unlike the changing args, it
                ' carries the property name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Has no ColumnAttribute, so LINQ to SQL does not map it. Each read checks the disk again
        ''' for the path in _本地檔名, so the result can change between reads without any
        ''' PropertyChanged being raised.
        ''' </summary>
        Public ReadOnly Property 是否存在() As Boolean
            Get
                Return My.Computer.FileSystem.FileExists(_本地檔名)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One row of Gra.D16配件V, identified by D16序號, with D11序號 and M1序號 as further integer columns.
    ''' Beyond the mapped columns, it derives barcode text from the key, a completion flag from
    ''' 完工日期, and the pricing method as an enum.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D16配件V")> _
    Public Class D16配件V
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same role as in D15傳出V: one empty-name args object reused for every PropertyChanging.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _D16序號 As Integer
        Private _D11序號 As Integer
        Private _M1序號 As Integer
        Private _數量 As Integer
        Private _單位 As String
        Private _順序 As Integer
        Private _備註 As String
        Private _料號 As String
        Private _品名規格 As String
        Private _分類 As String
        Private _分類2 As String
        ''' <summary>
        ''' The only Nullable value-type field in this class; Nothing means no completion date is
        ''' stored and makes 完工 return False.
        ''' </summary>
        Private _完工日期 As System.Nullable(Of Date)
        ''' <summary>
        ''' Plain Integer, so it cannot be Nothing; 完工 ignores it and ignores 完工姓名.
        ''' </summary>
        Private _完工員工 As Integer
        Private _完工姓名 As String
        ''' <summary>
        ''' Money columns keep four decimal places; nothing in this class computes 金額 or 成本金額 from
        ''' 數量 and the unit prices, so they hold whatever was assigned.
        ''' </summary>
        Private _單價 As Decimal
        Private _金額 As Decimal
        ''' <summary>
        ''' SmallMoney has a far narrower range than Decimal, roughly plus or minus 214,748 with
        ''' four decimal places, so a value can fit this property and still be too large for the
        ''' column.
        ''' </summary>
        Private _長 As Decimal
        Private _寬 As Decimal
        ''' <summary>
        ''' A stored Integer, not computed here from 長 and 寬.
        ''' </summary>
        Private _才數 As Integer
        Private _成本單價 As Decimal
        Private _成本金額 As Decimal
        ''' <summary>
        ''' The raw stored pricing-method byte; 計價方法S and 計價方法E are views over this field.
        ''' </summary>
        Private _計價方法 As Byte
        Private _可庫存 As Boolean

        ''' <summary>
        ''' A fresh instance has 完工日期 Nothing, so 完工 is False, and D16序號 0, so Code128數字 returns
        ''' "300000000".
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Primary key for identity tracking, and the only input to Code128 and Code128數字.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D16序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D16序號() As Integer
            Get
                Return Me._D16序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D16序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D16序號 = value
                    Me.SendPropertyChanged("D16序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A plain integer column; no relation to another entity is declared here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' At most 4 characters in the column; the setter does not check length.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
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
        ''' Stored as given; nothing here renumbers other rows when it changes.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._順序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工日期", DbType:="Date")> _
        Public Property 完工日期() As System.Nullable(Of Date)
            Get
                Return Me._完工日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable.Equals treats two Nothing values as equal and Nothing against any date
                ' as different. Clearing a set date raises both events, while clearing an already
                ' empty one raises none.
                If (Me._完工日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完工日期 = value
                    Me.SendPropertyChanged("完工日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工員工", DbType:="Int NOT NULL")> _
        Public Property 完工員工() As Integer
            Get
                Return Me._完工員工
            End Get
            Set(ByVal value As Integer)
                If ((Me._完工員工 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完工員工 = value
                    Me.SendPropertyChanged("完工員工")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工姓名", DbType:="NVarChar(12)")> _
        Public Property 完工姓名() As String
            Get
                Return Me._完工姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._完工姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完工姓名 = value
                    Me.SendPropertyChanged("完工姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale, so setting 1.00 over 1.0 counts as no change and
                ' raises no events.
                If ((Me._單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_長", DbType:="SmallMoney NOT NULL")> _
        Public Property 長() As Decimal
            Get
                Return Me._長
            End Get
            Set(ByVal value As Decimal)
                If ((Me._長 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._長 = value
                    Me.SendPropertyChanged("長")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_寬", DbType:="SmallMoney NOT NULL")> _
        Public Property 寬() As Decimal
            Get
                Return Me._寬
            End Get
            Set(ByVal value As Decimal)
                If ((Me._寬 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._寬 = value
                    Me.SendPropertyChanged("寬")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_才數", DbType:="Int NOT NULL")> _
        Public Property 才數() As Integer
            Get
                Return Me._才數
            End Get
            Set(ByVal value As Integer)
                If ((Me._才數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._才數 = value
                    Me.SendPropertyChanged("才數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Money NOT NULL")> _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")> _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter raises PropertyChanged only under the name "計價方法", not under 計價方法S or 計價方法E,
        ''' though both derive from this value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價方法", DbType:="TinyInt NOT NULL")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可庫存", DbType:="Bit NOT NULL")> _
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

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Builds barcode text from the key and passes the digit string, 0 and False to
        ''' FontEncoder.Code128, returning its result. Keys above 100000 are used as they are;
        ''' others first have 300000000 added. For example, 42 gives "300000042" and 100001 gives
        ''' "100001". A new FontEncoder is created on every read.
        ''' </summary>
        ReadOnly Property Code128() As String
            Get
                Dim ff As New FontEncoder
                ' The test is strict: exactly 100000 takes the offset branch and gives
                ' "300100000". Zero and negative keys also take the offset branch, for example -5
                ' gives "299999995", and for keys up to 100000 the sum stays well inside Integer
                ' range.
                If D16序號 > 100000 Then
                    Dim mm As String = CStr(D16序號)
                    Return ff.Code128(mm, 0, False)
                Else
                    Dim mm As String = CStr(300000000 + D16序號)
                    Return ff.Code128(mm, 0, False)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Returns the same digit string that Code128 hands to the encoder, by the same branch
        ''' rule; the two rules must change together or this text will no longer match the encoded
        ''' value.
        ''' </summary>
        ReadOnly Property Code128數字() As String
            Get
                If D16序號 > 100000 Then
                    Dim mm As String = CStr(D16序號)
                    Return mm
                Else
                    Dim mm As String = CStr(300000000 + D16序號)
                    Return mm
                End If
            End Get
        End Property
        ''' <summary>
        ''' True exactly when a completion date is stored. No PropertyChanged is raised under "完工",
        ''' so bound controls refresh only if they also watch 完工日期.
        ''' </summary>
        Public ReadOnly Property 完工() As Boolean
            Get
                Return _完工日期.HasValue
            End Get
        End Property

        ''' <summary>
        ''' Bindable and RefreshProperties.Repaint are component-model hints for designers and
        ''' property grids; Repaint asks the grid to redraw when this value changes.
        ''' </summary>
        <ComponentModel.Bindable(True)> _
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 計價方法S() As String
            Get
                ' Casts the stored byte to EH_計價方法 and returns its member name; a byte that no
                ' member defines comes out as its digits instead.
                Return CType(_計價方法, EH_計價方法).ToString
            End Get
        End Property
        <ComponentModel.Bindable(True)> _
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 計價方法E() As EH_計價方法
            Get
                ' The cast does not check that a member exists, so any stored byte from 0 to 255
                ' is returned as an EH_計價方法 value.
                Return CType(_計價方法, EH_計價方法)
            End Get
        End Property
    End Class
End Namespace
