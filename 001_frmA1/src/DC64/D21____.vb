' Maps each row of table East.D21工單編號 to one LINQ to SQL entity, keyed by the VarChar(12) 工單編號.
' Every column property keeps its value in a private backing field. Its setter does nothing when
' the new value equals the old one. Otherwise it raises PropertyChanging, writes the field, then
' raises PropertyChanged with the property name, so a DataContext tracking the object can record
' it as modified. Two EntitySet collections hold the child rows of D22工單製作 and D39工單明細 that share
' this 工單編號. Their attach and detach callbacks set or clear each child's back-reference to this
' order.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC64
''' <summary>
''' 工單 資料表
''' </summary>
''' <remarks></remarks>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D21工單編號")> _
Public Class D21工單編號
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging notification. It carries an empty
    ''' property name, so listeners learn only that the entity is about to change, not which
    ''' property, and no new arguments object is allocated per setter call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Primary key value. Both associations below use it as ThisKey, so child rows belong to this
    ''' order when their own 工單編號 equals it.
    ''' </summary>
    Private _工單編號 As String
    
    Private _工單名稱 As String
    
    ''' <summary>
    ''' A non-nullable Date, so a new instance holds Date.MinValue until a value is assigned, and
    ''' that value is what gets written to the Date NOT NULL column.
    ''' </summary>
    Private _工單日期 As Date
    
    Private _客戶代號 As String
    
    ''' <summary>
    ''' 業務 and 工務 are plain integers here; this class does not check them against any other table.
    ''' </summary>
    Private _業務 As Integer
    
    Private _工務 As Integer

    ''' <summary>
    ''' The 未稅 group and the 金額 group each hold a total, a cost, a margin and a rate. This class
    ''' stores all eight exactly as assigned and computes none of them from the others.
    ''' </summary>
    Private _未稅總額 As Decimal
    
    Private _未稅成本 As Decimal
    
    Private _未稅毛利 As Decimal
    
    Private _未稅利率 As Decimal
    
    Private _金額總額 As Decimal
    
    Private _金額成本 As Decimal
    
    Private _金額毛利 As Decimal
    
    Private _金額利率 As Decimal
    
    Private _工單備註 As String
    
    ''' <summary>
    ''' Boolean flags mapped to Bit NOT NULL columns. They default to False on a new instance.
    ''' </summary>
    Private _特徵重做 As Boolean
    
    Private _特徵打樣 As Boolean
    
    Private _特徵急件 As Boolean
    
    Private _簽核人員 As Integer

    ''' <summary>
    ''' Nullable(Of Date): Nothing is stored as NULL in the SmallDateTime column, while the other
    ''' date field above cannot be empty.
    ''' </summary>
    Private _簽核日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' The integer 付印數量 and the string 付印數量s are separate columns. Neither setter updates the
    ''' other, so any agreement between them is up to the caller.
    ''' </summary>
    Private _付印數量 As Integer

    Private _付印數量s As String
    
    Private _製表日期 As Global.System.Nullable(Of Date)
    
    Private _製表姓名 As String

    Private _組數 As Integer
    
    Private _圖數 As Integer
    
    Private _BOM開立 As Boolean

    Private _特徵特采 As Boolean

    Private _特徵代工 As Boolean
    
    ''' <summary>
    ''' Child collections, created once in the constructor and never replaced. The property setters
    ''' below only change their contents.
    ''' </summary>
    Private _dbD22工單製作 As EntitySet(Of D22工單製作)
    
    Private _dbD39工單明細 As EntitySet(Of D39工單明細)
    
    ''' <summary>
    ''' Each EntitySet is built with this instance's attach and detach methods, so adding a child to
    ''' either collection points that child back at this order, and removing it clears the link.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._dbD22工單製作 = New EntitySet(Of D22工單製作)(AddressOf Me.attach_dbD22工單製作, AddressOf Me.detach_dbD22工單製作)
        Me._dbD39工單明細 = New EntitySet(Of D39工單明細)(AddressOf Me.attach_dbD39工單明細, AddressOf Me.detach_dbD39工單明細)
    End Sub
    
    '''<summary>工單編號 (名稱 工單編號)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(value As String)
            ' The shared String.Equals handles Nothing on either side, and two Nothing values
            ' count as equal. The comparison is ordinal, so "a1" versus "A1" counts as a change
            ' and raises both events.
            If (String.Equals(Me._工單編號,  value) = false) Then
                ' PropertyChanging must fire before the field is written, so a listener can still
                ' read the old value. Moving it after the assignment would lose the original
                ' value.
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    '''<summary>工單名稱 (名稱 工單名稱)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(value As String)
            If (String.Equals(Me._工單名稱,  value) = false) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property
    
    '''<summary>工單日期 (名稱 工單日期)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")> _
    Public Property 工單日期() As Date
        Get
            Return Me._工單日期
        End Get
        Set(value As Date)
            ' Equal dates skip both events, so reassigning the current value does not mark the
            ' entity as changed.
            If ((Me._工單日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單日期 = value
                Me.SendPropertyChanged("工單日期")
            End If
        End Set
    End Property
    
    '''<summary>客戶代號 (名稱 客戶代號)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶代號,  value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    '''<summary>業務 (名稱 業務)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")> _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(value As Integer)
            ' The same guard pattern is used for integer columns. For example, assigning 5 when
            ' the field already holds 5 raises nothing.
            If ((Me._業務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property
    
    '''<summary>工務 (名稱 工務)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int NOT NULL")> _
    Public Property 工務() As Integer
        Get
            Return Me._工務
        End Get
        Set(value As Integer)
            If ((Me._工務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工務 = value
                Me.SendPropertyChanged("工務")
            End If
        End Set
    End Property
    
    '''<summary>未稅總額 (名稱 總額)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL")> _
    Public Property 未稅總額() As Decimal
        Get
            Return Me._未稅總額
        End Get
        Set(value As Decimal)
            ' Decimal equality is numeric. If the field holds 100.0 and 100.00 is assigned, the
            ' values are equal, so no event fires and the field keeps its old scale.
            If ((Me._未稅總額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._未稅總額 = value
                Me.SendPropertyChanged("未稅總額")
            End If
        End Set
    End Property
    
    '''<summary>未稅成本 (名稱 成本)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money NOT NULL")> _
    Public Property 未稅成本() As Decimal
        Get
            Return Me._未稅成本
        End Get
        Set(value As Decimal)
            If ((Me._未稅成本 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._未稅成本 = value
                Me.SendPropertyChanged("未稅成本")
            End If
        End Set
    End Property
    
    '''<summary>未稅毛利 (名稱 毛利)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money NOT NULL")> _
    Public Property 未稅毛利() As Decimal
        Get
            Return Me._未稅毛利
        End Get
        Set(value As Decimal)
            If ((Me._未稅毛利 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._未稅毛利 = value
                Me.SendPropertyChanged("未稅毛利")
            End If
        End Set
    End Property
    
    '''<summary>未稅利率 (名稱 利率)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 未稅利率() As Decimal
        Get
            Return Me._未稅利率
        End Get
        Set(value As Decimal)
            ' The rate maps to Decimal(5,2), which holds at most three integer digits and two
            ' decimals on the database side. The setter itself does not restrict the range.
            If ((Me._未稅利率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._未稅利率 = value
                Me.SendPropertyChanged("未稅利率")
            End If
        End Set
    End Property
    
    '''<summary>金額總額 (名稱 總額)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額總額", DbType:="Money NOT NULL")> _
    Public Property 金額總額() As Decimal
        Get
            Return Me._金額總額
        End Get
        Set(value As Decimal)
            If ((Me._金額總額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額總額 = value
                Me.SendPropertyChanged("金額總額")
            End If
        End Set
    End Property
    
    '''<summary>金額成本 (名稱 成本)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額成本", DbType:="Money NOT NULL")> _
    Public Property 金額成本() As Decimal
        Get
            Return Me._金額成本
        End Get
        Set(value As Decimal)
            If ((Me._金額成本 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額成本 = value
                Me.SendPropertyChanged("金額成本")
            End If
        End Set
    End Property
    
    '''<summary>金額毛利 (名稱 毛利)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額毛利", DbType:="Money NOT NULL")> _
    Public Property 金額毛利() As Decimal
        Get
            Return Me._金額毛利
        End Get
        Set(value As Decimal)
            If ((Me._金額毛利 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額毛利 = value
                Me.SendPropertyChanged("金額毛利")
            End If
        End Set
    End Property
    
    '''<summary>金額利率 (名稱 利率)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 金額利率() As Decimal
        Get
            Return Me._金額利率
        End Get
        Set(value As Decimal)
            ' The same guard applies to the 金額 rate as to the 未稅 rate above.
            If ((Me._金額利率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額利率 = value
                Me.SendPropertyChanged("金額利率")
            End If
        End Set
    End Property
    
    '''<summary>工單備註 (名稱 工單備註)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(1000)")> _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set(value As String)
            ' The note is NVarChar(1000) with no length check here. Nothing and an empty string
            ' count as different values, so switching between them raises events.
            If (String.Equals(Me._工單備註,  value) = false) Then
                Me.SendPropertyChanging
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property
    
    '''<summary>特徵重做 (名稱 特徵重做)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(value As Boolean)
            If ((Me._特徵重做 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property
    
    '''<summary>特徵打樣 (名稱 特徵打樣)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> _
    Public Property 特徵打樣() As Boolean
        Get
            Return Me._特徵打樣
        End Get
        Set(value As Boolean)
            If ((Me._特徵打樣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵打樣 = value
                Me.SendPropertyChanged("特徵打樣")
            End If
        End Set
    End Property
    
    '''<summary>特徵急件 (名稱 特徵急件)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")> _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set(value As Boolean)
            If ((Me._特徵急件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property
    
    '''<summary>簽核人員 (名稱 簽核人員)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(value As Integer)
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    
    '''<summary>簽核日期 (名稱 簽核日期)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Nullable.Equals treats Nothing and Nothing as equal, Nothing and any date as
            ' unequal, and otherwise compares the dates. Clearing a set date therefore raises both
            ' events.
            If (Me._簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property
    
    '''<summary>付印數量 (名稱 付印數量)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int NOT NULL")> _
    Public Property 付印數量() As Integer
        Get
            Return Me._付印數量
        End Get
        Set(value As Integer)
            If ((Me._付印數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._付印數量 = value
                Me.SendPropertyChanged("付印數量")
            End If
        End Set
    End Property

    '''<summary>付印數量s (名稱 付印數量)</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量s", DbType:="NVarChar(200) NOT NULL", CanBeNull:=False)> _
    Public Property 付印數量s() As String
        Get
            Return Me._付印數量s
        End Get
        Set(value As String)
            ' This is the same ordinal string guard as 工單編號.
            If (String.Equals(Me._付印數量s, value) = False) Then
                Me.SendPropertyChanging()
                Me._付印數量s = value
                Me.SendPropertyChanged("付印數量s")
            End If
        End Set
    End Property

    '''<summary>製表日期 (名稱 製表日期)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製表日期", DbType:="SmallDateTime")> _
    Public Property 製表日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._製表日期
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Same nullable comparison as 簽核日期.
            If (Me._製表日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._製表日期 = value
                Me.SendPropertyChanged("製表日期")
            End If
        End Set
    End Property
    
    '''<summary>製表姓名 (名稱 製表姓名)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製表姓名", DbType:="NVarChar(20)")> _
    Public Property 製表姓名() As String
        Get
            Return Me._製表姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._製表姓名,  value) = false) Then
                Me.SendPropertyChanging
                Me._製表姓名 = value
                Me.SendPropertyChanged("製表姓名")
            End If
        End Set
    End Property
    
    '''<summary>組數 (名稱 組數)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Int NOT NULL")> _
    Public Property 組數() As Integer
        Get
            Return Me._組數
        End Get
        Set(value As Integer)
            ' 組數 and 圖數 are independent integer columns and are not derived from the child
            ' collections.
            If ((Me._組數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._組數 = value
                Me.SendPropertyChanged("組數")
            End If
        End Set
    End Property
    
    '''<summary>圖數 (名稱 圖數)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖數", DbType:="Int NOT NULL")> _
    Public Property 圖數() As Integer
        Get
            Return Me._圖數
        End Get
        Set(value As Integer)
            If ((Me._圖數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._圖數 = value
                Me.SendPropertyChanged("圖數")
            End If
        End Set
    End Property
    
    '''<summary>BOM開立 (名稱 BOM開立)</summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BOM開立", DbType:="Bit NOT NULL")> _
    Public Property BOM開立() As Boolean
        Get
            Return Me._BOM開立
        End Get
        Set(value As Boolean)
            ' BOM開立 is a plain flag. Setting it here does not create or change any child rows.
            If ((Me._BOM開立 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BOM開立 = value
                Me.SendPropertyChanged("BOM開立")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property has no summary like the earlier ones, but follows the same Bit NOT NULL
    ''' mapping and change guard.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
    Public Property 特徵特采() As Boolean
        Get
            Return Me._特徵特采
        End Get
        Set(value As Boolean)
            If ((Me._特徵特采 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵特采 = value
                Me.SendPropertyChanged("特徵特采")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as 特徵特采.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
    Public Property 特徵代工() As Boolean
        Get
            Return Me._特徵代工
        End Get
        Set(value As Boolean)
            If ((Me._特徵代工 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Association to D22工單製作 rows whose 工單編號 equals this order's key. The collection is filled
    ''' through the EntitySet created in the constructor.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D21工單編號_D22工單製作", Storage:="_dbD22工單製作", ThisKey:="工單編號", OtherKey:="工單編號")> _
    Public Property dbD22工單製作() As EntitySet(Of D22工單製作)
        Get
            Return Me._dbD22工單製作
        End Get
        Set(value As EntitySet(Of D22工單製作))
            ' Assign copies the given entities into the existing EntitySet instead of replacing
            ' the field. The attach and detach callbacks bound in the constructor therefore stay
            ' in effect for both the items removed and the items added.
            Me._dbD22工單製作.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Association to D39工單明細 rows, keyed the same way as the D22 association.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D21工單編號_D39工單明細", Storage:="_dbD39工單明細", ThisKey:="工單編號", OtherKey:="工單編號")> _
    Public Property dbD39工單明細() As EntitySet(Of D39工單明細)
        Get
            Return Me._dbD39工單明細
        End Get
        Set(value As EntitySet(Of D39工單明細))
            ' Same Assign behaviour as the D22 collection: the field keeps its instance and the
            ' callbacks still fire.
            Me._dbD39工單明細.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Raised before any column value changes. Listeners receive the shared empty-name arguments.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a column value changes, carrying the property name.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field Visual Basic generates for the event. The
    ''' check skips raising when no handler is attached. The method is Overridable, so a derived
    ''' class can change how changes are announced.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing notification, each call allocates new arguments so that the changed
    ''' property's name reaches the listener.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a D22 child is added. The parent announces a change first, then
    ''' sets the child's vD21工單編號 reference to this order.
    ''' </summary>
    Private Sub attach_dbD22工單製作(ByVal entity As D22工單製作)
        Me.SendPropertyChanging
        entity.vD21工單編號 = Me
    End Sub
    
    ''' <summary>
    ''' Called when a D22 child is removed. It announces the change and clears the child's reference
    ''' to this order.
    ''' </summary>
    Private Sub detach_dbD22工單製作(ByVal entity As D22工單製作)
        Me.SendPropertyChanging
        entity.vD21工單編號 = Nothing
    End Sub
    
    ''' <summary>
    ''' Same as the D22 attach, for D39工單明細 children added to the collection.
    ''' </summary>
    Private Sub attach_dbD39工單明細(ByVal entity As D39工單明細)
        Me.SendPropertyChanging
        entity.vD21工單編號 = Me
    End Sub
    
    ''' <summary>
    ''' Same as the D22 detach, for D39工單明細 children removed from the collection.
    ''' </summary>
    Private Sub detach_dbD39工單明細(ByVal entity As D39工單明細)
        Me.SendPropertyChanging
        entity.vD21工單編號 = Nothing
    End Sub
End Class
End Namespace
