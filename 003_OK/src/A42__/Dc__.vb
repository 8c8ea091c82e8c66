' Gives the scheduling code two views of the same data: thin wrappers over typed DataSet rows, and
' LINQ to SQL entity classes with their DataContext. 待排Row and 已排Row each hold one Ds排班 row and
' pass every property through to it, so their only writes, 進度 and 開工時間, change the shared DataRow
' directly. Their shared GetRow functions turn a bound item, such as a grid's DataRowView, into a
' wrapper or Nothing. Dc排班DataContext exposes the mapped tables. PW1排程 and P02機台 keep foreign key
' columns and object references in step, and raise the change events that LINQ to SQL change
' tracking listens to.
Imports Vic

Namespace A42排班
''' <summary>
''' Wraps one P1待排Row so callers get typed members without touching the DataSet; every value is read
''' from the row when asked, so a wrapper shows later edits made to that row.
''' </summary>
Public Class 待排Row
    Dim m_row As Ds排班.P1待排Row
    ''' <summary>
    ''' Friend, so only this assembly builds wrappers; outside callers go through GetRow. The
    ''' wrapper keeps a reference to the row and does not hold copies of its values.
    ''' </summary>
    Friend Sub New(ByVal row As Ds排班.P1待排Row)
        m_row = row
    End Sub
#Region "有公開的屬性"
    Public ReadOnly Property 工單編號() As String
        Get
            Return m_row.工單編號
        End Get
    End Property
    Public ReadOnly Property 客戶() As String
        Get
            Return m_row.客戶
        End Get
    End Property
    Public ReadOnly Property 品名() As String
        Get
            Return m_row.品名
        End Get
    End Property
    Public ReadOnly Property 業務() As String
        Get
            Return m_row.業務
        End Get
    End Property
    Public ReadOnly Property 工務() As String
        Get
            Return m_row.工務
        End Get
    End Property
    Public ReadOnly Property 機號() As String
        Get
            Return m_row.機號
        End Get
    End Property
    Public ReadOnly Property 印刷摘要() As String
        Get
            Return m_row.印刷摘要
        End Get
    End Property
    Public ReadOnly Property 付印時間() As Date
        Get
            Return m_row.付印時間
        End Get
    End Property
    Public ReadOnly Property 版() As Integer
        Get
            Return m_row.版
        End Get
    End Property
    Public ReadOnly Property 紙() As Double
        Get
            Return m_row.紙
        End Get
    End Property
    Public ReadOnly Property 組別() As String
        Get
            Return m_row.組別
        End Get
    End Property
    Public ReadOnly Property 版數() As Integer
        Get
            Return m_row.版數
        End Get
    End Property
    Public ReadOnly Property 付印數量() As Integer
        Get
            Return m_row.付印數量
        End Get
    End Property
    Public ReadOnly Property 磅數紙名() As String
        Get
            Return m_row.磅數紙名
        End Get
    End Property
    Public ReadOnly Property 機台序號() As Integer
        Get
            Return m_row.機台序號
        End Get
    End Property
    Public ReadOnly Property 印刷序號() As Integer
        Get
            Return m_row.印刷序號
        End Get
    End Property
    ''' <summary>
    ''' The one writable member here: the value goes straight into the DataRow with no range check,
    ''' unlike 已排Row.進度, which drops values outside 0 to 2.
    ''' </summary>
    Public Property 進度() As Byte
        Get
            Return m_row.進度
        End Get
        Set(ByVal value As Byte)
            m_row.進度 = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Takes an untyped item, as bound controls hand out, and returns Nothing unless it is a
    ''' DataRowView whose Row is a P1待排Row; passing the P1待排Row itself rather than its view also
    ''' gives Nothing. Each call makes a new wrapper over the same row, so two wrappers can share
    ''' one row.
    ''' </summary>
    Public Shared Function [GetRow](ByVal row As Object) As 待排Row
        Dim dataRow = TryCast(row, System.Data.DataRowView)
        If dataRow IsNot Nothing Then
            Dim P1待排Row = TryCast(dataRow.Row, Ds排班.P1待排Row)
            If Not P1待排Row Is Nothing Then
                Return New 待排Row(P1待排Row)
            End If
        End If
        Return Nothing
    End Function
End Class
''' <summary>
''' Same pass-through pattern as 待排Row, over a P2排程Row, with more columns and two writable members,
''' 進度 and 開工時間.
''' </summary>
Public Class 已排Row
    Dim m_row As Ds排班.P2排程Row
    Friend Sub New(ByVal row As Ds排班.P2排程Row)
        m_row = row
    End Sub
#Region "釋出屬性"
    Public ReadOnly Property 序() As Integer
        Get
            Return m_row.序
        End Get
    End Property
    Public ReadOnly Property 機台序號() As Integer
        Get
            Return m_row.機台序號
        End Get
    End Property
    Public ReadOnly Property 機台() As String
        Get
            Return m_row.機台
        End Get
    End Property
    Public ReadOnly Property 順序() As Integer
        Get
            Return m_row.順序
        End Get
    End Property
    Public ReadOnly Property 日期() As Date
        Get
            Return m_row.日期
        End Get
    End Property
    Public ReadOnly Property 工時() As Integer
        Get
            Return m_row.工時
        End Get
    End Property
    Public ReadOnly Property 工單編號() As String
        Get
            Return m_row.工單編號
        End Get
    End Property
    Public ReadOnly Property 客戶() As String
        Get
            Return m_row.客戶
        End Get
    End Property
    Public ReadOnly Property 工單名稱() As String
        Get
            Return m_row.工單名稱
        End Get
    End Property
    Public ReadOnly Property 印刷序號() As Integer
        Get
            Return m_row.印刷序號
        End Get
    End Property
    Public ReadOnly Property 印刷摘要() As String
        Get
            Return m_row.印刷摘要
        End Get
    End Property
    Public ReadOnly Property 版() As Integer
        Get
            Return m_row.版
        End Get
    End Property
    Public ReadOnly Property 紙() As Double
        Get
            Return m_row.紙
        End Get
    End Property
    Public ReadOnly Property 組別() As String
        Get
            Return m_row.組別
        End Get
    End Property
    Public ReadOnly Property 付印版數() As Integer
        Get
            Return m_row.付印版數
        End Get
    End Property
    Public ReadOnly Property 付印尺寸() As String
        Get
            Return m_row.付印尺寸
        End Get
    End Property
    Public ReadOnly Property 印刷正數() As Integer
        Get
            Return m_row.印刷正數
        End Get
    End Property
    Public ReadOnly Property 加工放損() As Integer
        Get
            Return m_row.加工放損
        End Get
    End Property
    Public ReadOnly Property 印刷放損() As Integer
        Get
            Return m_row.印刷放損
        End Get
    End Property
    Public ReadOnly Property 付印數量() As Integer
        Get
            Return m_row.付印數量
        End Get
    End Property
    Public ReadOnly Property 磅數() As String
        Get
            Return m_row.磅數
        End Get
    End Property
    Public ReadOnly Property 紙名() As String
        Get
            Return m_row.紙名
        End Get
    End Property
    Public ReadOnly Property 色樣() As Boolean
        Get
            Return m_row.色樣
        End Get
    End Property
    Public ReadOnly Property 看印() As String
        Get
            Return m_row.看印
        End Get
    End Property
    Public ReadOnly Property 留版() As Boolean
        Get
            Return m_row.留版
        End Get
    End Property
    Public Property 進度() As Byte
        Get
            Return m_row.進度
        End Get
        Set(ByVal value As Byte)
            ' A Byte is never below zero, so the test only admits 0, 1 and 2; any other value,
            ' e.g. 3 or 200, is dropped silently and the previous value stays.
            If value > -1 AndAlso value < 3 Then m_row.進度 = value
        End Set
    End Property
    Public ReadOnly Property 付印時間() As Date
        Get
            Return m_row.付印時間
        End Get
    End Property
    Public ReadOnly Property 項目() As String
        Get
            Return m_row.項目
        End Get
    End Property
    Public ReadOnly Property 完成數量() As Integer
        Get
            Return m_row.完成數量
        End Get
    End Property
    Public ReadOnly Property 完成版數() As Integer
        Get
            Return m_row.完成版數
        End Get
    End Property
    Public ReadOnly Property 完工() As Boolean
        Get
            Return m_row.完工
        End Get
    End Property
    Public Property 開工時間() As Date?
        Get
            ' Turns a database null into an empty Date? so callers need not call Is開工時間Null
            ' themselves.
            If m_row.Is開工時間Null Then Return Nothing Else Return m_row.開工時間
        End Get
        Set(ByVal value As Date?)
            ' With no value the VB Nothing is assigned, which for a Date converts to the Date
            ' default value.
            If value.HasValue Then m_row.開工時間 = value.Value Else m_row.開工時間 = Nothing
        End Set
    End Property
    Public ReadOnly Property 客戶代號() As String
        Get
            Return m_row.客戶代號
        End Get
    End Property
    Public ReadOnly Property B3C進度() As Byte
        Get
            Return m_row.B3C進度
        End Get
    End Property
    Public ReadOnly Property B3C已裁() As Boolean
        Get
            Return m_row.B3C已裁
        End Get
    End Property
    Public ReadOnly Property 扣午休() As Integer
        Get
            Return m_row.扣午休
        End Get
    End Property
#End Region
    ''' <summary>
    ''' Same contract as 待排Row.GetRow, but unwrapping the bound item is left to
    ''' Vic.DataTierBase.GetRow; when that returns Nothing, so does this.
    ''' </summary>
    Public Shared Function [GetRow](ByVal row As Object) As 已排Row
        Dim P2排程Row = Vic.DataTierBase.GetRow(Of Ds排班.P2排程Row)(row)
        If Not P2排程Row Is Nothing Then
            Return New 已排Row(P2排程Row)
        End If
        Return Nothing
    End Function
End Class

''' <summary>
''' LINQ to SQL context for the scheduling tables; entities loaded through one instance are tracked
''' by it until changes are submitted, so related objects should come from the same context.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="welnotra")>  _
Public Class Dc排班DataContext
    Inherits System.Data.Linq.DataContext

	''' <summary>
	''' Shared so the attribute mapping is built once for every context; AttributeMappingSource
	''' reads the Table, Column and Association attributes on the entity classes below.
	''' </summary>
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource
    ''' <summary>
    ''' Takes the connection string from the project settings; the other overloads take an explicit
    ''' connection string or connection, and optionally a different mapping.
    ''' </summary>
    Public Sub New()
		MyBase.New(My.MySettings.Default.旭利印刷ConnectionString, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	''' <summary>
	''' GetTable returns this context's table for the entity type, the root for queries, inserts and
	''' deletes on it.
	''' </summary>
	Public ReadOnly Property PW1排程() As System.Data.Linq.Table(Of PW1排程)
		Get
			Return Me.GetTable(Of PW1排程)
		End Get
	End Property
	
	Public ReadOnly Property P02機台() As System.Data.Linq.Table(Of P02機台)
		Get
			Return Me.GetTable(Of P02機台)
		End Get
	End Property
	
	Public ReadOnly Property VCP工單付印() As System.Data.Linq.Table(Of VCP工單付印)
		Get
			Return Me.GetTable(Of VCP工單付印)
		End Get
	End Property
	
	Public ReadOnly Property PW3印刷組別() As System.Data.Linq.Table(Of PW3印刷組別)
		Get
			Return Me.GetTable(Of PW3印刷組別)
		End Get
	End Property

End Class

''' <summary>
''' Entity for one row of PWork.PW1印刷排程. Each column setter keeps one order: skip when unchanged,
''' raise PropertyChanging before the field changes so the context can keep the old values, then
''' store and raise PropertyChanged with the property name.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.PW1印刷排程")>  _
Public Class PW1排程
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
    ''' <summary>
    ''' One shared argument with an empty name serves every PropertyChanging event, so no object is
    ''' created per change; handlers cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _序 As Integer
	
	Private _機台序號 As Integer
	
	Private _印刷序號 As Integer
	
	Private _組別 As String
	
	Private _日期 As Date
	
	Private _工時 As Integer
	
	Private _順序 As Integer
	
	Private _付印版數 As Integer
	
	Private _進度 As Byte
	
	Private _扣午休 As Integer
	
	''' <summary>
	''' Child PW3印刷組別 rows whose 排班序號 equals this 序; the attach and detach callbacks keep each
	''' child's back reference in step.
	''' </summary>
	Private _dbPW3印刷組別 As System.Data.Linq.EntitySet(Of PW3印刷組別)
	
	''' <summary>
	''' Reference to the owning machine, matched by 機台序號; it starts unloaded.
	''' </summary>
	Private _P02機台 As System.Data.Linq.EntityRef(Of P02機台)
	
    Public Sub New()
		MyBase.New
		Me._dbPW3印刷組別 = New System.Data.Linq.EntitySet(Of PW3印刷組別)(AddressOf Me.attach_dbPW3印刷組別, AddressOf Me.detach_dbPW3印刷組別)
		' The default EntityRef has HasLoadedOrAssignedValue False, which the 機台序號 and P02機台
		' setters test.
		Me._P02機台 = CType(Nothing,System.Data.Linq.EntityRef(Of P02機台))
	End Sub
	
	''' <summary>
	''' Identity key made by the database: with AutoSync OnInsert the generated number is read back
	''' into _序 after the insert is submitted, so a new entity shows 0 until then.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序() As Integer
		Get
			Return Me._序
		End Get
		Set
			If ((Me._序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._序 = value
				Me.SendPropertyChanged("序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台序號", DbType:="Int NOT NULL")>  _
	Public Property 機台序號() As Integer
		Get
			Return Me._機台序號
		End Get
		Set
			If ((Me._機台序號 = value)  _
						= false) Then
				' Once the machine reference is loaded or assigned, the key may not change
				' directly, or it would disagree with that machine; change it through P02機台, which
				' writes the key itself. Setting the same value passes, since equality is tested
				' first.
				If Me._P02機台.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._機台序號 = value
				Me.SendPropertyChanged("機台序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", DbType:="Int NOT NULL")>  _
	Public Property 印刷序號() As Integer
		Get
			Return Me._印刷序號
		End Get
		Set
			If ((Me._印刷序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._印刷序號 = value
				Me.SendPropertyChanged("印刷序號")
			End If
		End Set
	End Property
	
	''' <summary>
	''' String.Equals accepts Nothing on either side, so going between Nothing and a string counts
	''' as a change.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 組別() As String
		Get
			Return Me._組別
		End Get
		Set
			If (String.Equals(Me._組別, value) = false) Then
				Me.SendPropertyChanging
				Me._組別 = value
				Me.SendPropertyChanged("組別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="SmallDateTime NOT NULL")>  _
	Public Property 日期() As Date
		Get
			Return Me._日期
		End Get
		Set
			If ((Me._日期 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._日期 = value
				Me.SendPropertyChanged("日期")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工時", DbType:="Int NOT NULL")>  _
	Public Property 工時() As Integer
		Get
			Return Me._工時
		End Get
		Set
			If ((Me._工時 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._工時 = value
				Me.SendPropertyChanged("工時")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
	Public Property 順序() As Integer
		Get
			Return Me._順序
		End Get
		Set
			If ((Me._順序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._順序 = value
				Me.SendPropertyChanged("順序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印版數", DbType:="Int NOT NULL")>  _
	Public Property 付印版數() As Integer
		Get
			Return Me._付印版數
		End Get
		Set
			If ((Me._付印版數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._付印版數 = value
				Me.SendPropertyChanged("付印版數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
	Public Property 進度() As Byte
		Get
			Return Me._進度
		End Get
		Set
			If ((Me._進度 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._進度 = value
				Me.SendPropertyChanged("進度")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣午休", DbType:="Int NOT NULL")>  _
	Public Property 扣午休() As Integer
		Get
			Return Me._扣午休
		End Get
		Set
			If ((Me._扣午休 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._扣午休 = value
				Me.SendPropertyChanged("扣午休")
			End If
		End Set
	End Property
	
	''' <summary>
	''' One-to-many link from 序 to PW3印刷組別.排班序號; assigning a collection replaces the contents of the
	''' existing set through Assign instead of swapping the set object.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PW1排程_PW3印刷組別", Storage:="_dbPW3印刷組別", ThisKey:="序", OtherKey:="排班序號")>  _
	Public Property dbPW3印刷組別() As System.Data.Linq.EntitySet(Of PW3印刷組別)
		Get
			Return Me._dbPW3印刷組別
		End Get
		Set
			Me._dbPW3印刷組別.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Many-to-one side of the link whose other side is P02機台.PW1排程; IsForeignKey marks 機台序號 as the
	''' column that stores it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02機台_PW1排程", Storage:="_P02機台", ThisKey:="機台序號", OtherKey:="序", IsForeignKey:=true)>  _
	Public Property P02機台() As P02機台
		Get
			Return Me._P02機台.Entity
		End Get
		Set
			Dim previousValue As P02機台 = Me._P02機台.Entity
			' Goes on when the machine differs, or when the reference was never loaded or
			' assigned, so even assigning Nothing to a new entity marks the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._P02機台.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' Entity is cleared before Remove because Remove runs the old machine's
					' detach_PW1排程, which assigns Nothing to this property again; as Entity is
					' already Nothing and assigned, that nested call finds no change and returns
					' instead of recursing.
					Me._P02機台.Entity = Nothing
					previousValue.PW1排程.Remove(Me)
				End If
				Me._P02機台.Entity = value
				If (Not (value) Is Nothing) Then
					' Likewise Entity already holds value when Add runs attach_PW1排程, so its
					' nested assignment of the same machine changes nothing.
					value.PW1排程.Add(Me)
					' The key field is written directly, past the 機台序號 setter that would now
					' throw, and no PropertyChanged is raised for 機台序號. Example: assigning a
					' machine whose 序 is 4 sets 機台序號 to 4; assigning Nothing sets it to 0.
					Me._機台序號 = value.序
				Else
					Me._機台序號 = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("P02機台")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable, so a subclass can see every change notification; all column and reference
	''' setters route through here and SendPropertyChanged.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Run by the EntitySet when a child is added: the child's vPW1排程 is pointed at this entity so
	''' both directions of the link agree. Only this parent's PropertyChanging is raised.
	''' </summary>
	Private Sub attach_dbPW3印刷組別(ByVal entity As PW3印刷組別)
		Me.SendPropertyChanging
		entity.vPW1排程 = Me
	End Sub
	
	''' <summary>
	''' Counterpart for removal from the set: the child's back reference is cleared.
	''' </summary>
	Private Sub detach_dbPW3印刷組別(ByVal entity As PW3印刷組別)
		Me.SendPropertyChanging
		entity.vPW1排程 = Nothing
	End Sub
End Class

''' <summary>
''' Entity for a machine row of PWork.P02印刷機台, the one side of two links: PW1排程 rows and VCP工單付印
''' rows, each matched on its 機台序號 against this 序.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.P02印刷機台")>  _
Public Class P02機台
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _序 As Integer
	
	Private _名稱 As String
	
	Private _順序 As Integer
	
	Private _PW1排程 As System.Data.Linq.EntitySet(Of PW1排程)
	
	Private _VCP工單付印 As System.Data.Linq.EntitySet(Of VCP工單付印)
	
	Public Sub New()
		MyBase.New
		' Both sets get callbacks, so adding or removing a child through them also updates that
		' child's P02機台 reference.
		Me._PW1排程 = New System.Data.Linq.EntitySet(Of PW1排程)(AddressOf Me.attach_PW1排程, AddressOf Me.detach_PW1排程)
		Me._VCP工單付印 = New System.Data.Linq.EntitySet(Of VCP工單付印)(AddressOf Me.attach_VCP工單付印, AddressOf Me.detach_VCP工單付印)
	End Sub
	
	''' <summary>
	''' Database-made key read back after insert, as in PW1排程.序; child rows refer to it through
	''' their 機台序號.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序() As Integer
		Get
			Return Me._序
		End Get
		Set
			If ((Me._序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._序 = value
				Me.SendPropertyChanged("序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 名稱() As String
		Get
			Return Me._名稱
		End Get
		Set
			If (String.Equals(Me._名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._名稱 = value
				Me.SendPropertyChanged("名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
	Public Property 順序() As Integer
		Get
			Return Me._順序
		End Get
		Set
			If ((Me._順序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._順序 = value
				Me.SendPropertyChanged("順序")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Assigning replaces the set's contents; each schedule row added or removed goes through
	''' attach_PW1排程 or detach_PW1排程.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02機台_PW1排程", Storage:="_PW1排程", ThisKey:="序", OtherKey:="機台序號")>  _
	Public Property PW1排程() As System.Data.Linq.EntitySet(Of PW1排程)
		Get
			Return Me._PW1排程
		End Get
		Set
			Me._PW1排程.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02機台_VCP工單付印", Storage:="_VCP工單付印", ThisKey:="序", OtherKey:="機台序號")>  _
	Public Property VCP工單付印() As System.Data.Linq.EntitySet(Of VCP工單付印)
		Get
			Return Me._VCP工單付印
		End Get
		Set
			Me._VCP工單付印.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_PW1排程(ByVal entity As PW1排程)
		Me.SendPropertyChanging
		' Goes through the child's P02機台 setter, so the child leaves any earlier machine's set and
		' its 機台序號 takes this 序.
		entity.P02機台 = Me
	End Sub
	
	Private Sub detach_PW1排程(ByVal entity As PW1排程)
		Me.SendPropertyChanging
		' Clearing through the setter also sets the child's 機台序號 to 0.
		entity.P02機台 = Nothing
	End Sub
	
	Private Sub attach_VCP工單付印(ByVal entity As VCP工單付印)
		Me.SendPropertyChanging
		' Same as attach_PW1排程, for VCP工單付印 rows.
		entity.P02機台 = Me
	End Sub
	
	Private Sub detach_VCP工單付印(ByVal entity As VCP工單付印)
		Me.SendPropertyChanging
		entity.P02機台 = Nothing
	End Sub
End Class

End Namespace
