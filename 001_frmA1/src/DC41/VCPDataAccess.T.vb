' Maps one row of the PWork.VCP工單付印 table to a LINQ to SQL entity, with one property per column
' and a foreign-key association to P02印刷機台 through 機台序號. Each column setter runs the same
' sequence: compare old and new value, raise PropertyChanging, store into the backing field, then
' raise PropertyChanged with the property name. Because of this, a DataContext change tracker sees
' the row as modified only when a value really differs. LINQ to SQL fills the fields named in each
' Storage argument directly when it reads rows, so loading raises no events. The association
' setter keeps 機台序號, the EntityRef and the parent's dbVCP工單付印 collection in step with each other.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC41
    ''' <summary>
    ''' The Table attribute binds this class to PWork.VCP工單付印. Implementing INotifyPropertyChanging
    ''' lets the DataContext snapshot the original values on the first change, instead of keeping a
    ''' copy of every loaded row.
    ''' </summary>
    <Table(Name:="PWork.VCP工單付印")>  _
    Public Class VCP工單付印
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        ''' <summary>
        ''' One shared instance is passed on every PropertyChanging event, so no allocation happens
        ''' per change. The cost is that listeners get an empty property name and cannot tell which
        ''' column is about to change; only PropertyChanged carries the name.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        ''' <summary>
        ''' Column backing fields are named by Storage in the column attributes. LINQ to SQL writes
        ''' them directly on materialization, which skips the setters and their events.
        ''' </summary>
        Private _工單編號 As String
        
        Private _客戶 As String
        
        Private _品名 As String
        
        Private _業務姓名 As String
        
        Private _工務姓名 As String
        
        ''' <summary>
        ''' This nullable key is both a mapped column and the ThisKey side of the vP02印刷機台
        ''' association. Once the association holds an entity, the two must stay in agreement, which
        ''' the two setters enforce.
        ''' </summary>
        Private _機台序號 As System.Nullable(Of Integer)
        
        Private _印刷摘要 As String
        
        Private _付印時間 As System.Nullable(Of Date)
        
        Private _版到 As Boolean
        
        ''' <summary>
        ''' Declared Double to match the SQL Float column, so values compare exactly in its setter.
        ''' </summary>
        Private _紙到 As Double
        
        Private _付印數量 As System.Nullable(Of Integer)
        
        Private _磅數 As String
        
        Private _紙名 As String
        
        Private _進度 As Byte
        
        Private _起始台號 As Integer
        
        Private _台號編台 As String
        
        Private _印刷序號 As Integer
        
        Private _印刷方式 As Byte
        
        Private _印刷名稱 As String
        
        Private _前版數 As Integer
        
        Private _後版數 As Integer
        
        Private _版數 As Integer
        
        Private _組數 As Integer
        
        Private _模數 As System.Nullable(Of Boolean)
        
        Private _抽離 As System.Nullable(Of Boolean)
        
        Private _出貨日期 As System.Nullable(Of Date)
        
        Private _項目 As String
        
        Private _付印規格 As String
        
        Private _付印尺寸 As String
        
        ''' <summary>
        ''' Nullable(Of Char) holds the single character of an NVarChar(1) column; Nothing stands
        ''' for SQL NULL.
        ''' </summary>
        Private _板 As System.Nullable(Of Char)
        
        Private _看印人員 As String
        
        Private _墨客 As Integer
        
        ''' <summary>
        ''' Holds the related P02印刷機台 row. It stays unloaded until it is either fetched by the
        ''' DataContext or assigned through vP02印刷機台.
        ''' </summary>
        Private _vP02印刷機台 As EntityRef(Of P02印刷機台)
        
        Public Sub New()
            MyBase.New
            ' Resets the EntityRef to its default state, in which HasLoadedOrAssignedValue is
            ' False. This lets 機台序號 be set freely on a fresh object until an entity is attached.
            Me._vP02印刷機台 = CType(Nothing,EntityRef(Of P02印刷機台))
        End Sub
        
        ''' <summary>
        ''' CanBeNull False mirrors NOT NULL; LINQ to SQL uses it when validating and generating SQL
        ''' for this column. The setter itself still accepts Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' The shared String.Equals accepts Nothing on either side, so going from Nothing
                ' to "" counts as a change, while Nothing to Nothing does not. Raising
                ' PropertyChanging before the assignment is what lets the tracker capture the old
                ' value.
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶() As String
            Get
                Return Me._客戶
            End Get
            Set
                If (String.Equals(Me._客戶, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶 = value
                    Me.SendPropertyChanged("客戶")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(60)")>  _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set
                If (String.Equals(Me._品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(8)")>  _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set
                If (String.Equals(Me._業務姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(8)")>  _
        Public Property 工務姓名() As String
            Get
                Return Me._工務姓名
            End Get
            Set
                If (String.Equals(Me._工務姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工務姓名 = value
                    Me.SendPropertyChanged("工務姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台序號", DbType:="Int")>  _
        Public Property 機台序號() As System.Nullable(Of Integer)
            Get
                Return Me._機台序號
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal and Nothing against a number
                ' as different. For example, 5 to 5 raises nothing, but Nothing to 5 proceeds to
                ' the guard below.
                If (Me._機台序號.Equals(value) = false) Then
                    ' Once a P02印刷機台 has been loaded or assigned, the key may only change through
                    ' vP02印刷機台. Writing the raw key here would let it disagree with the referenced
                    ' entity, so the setter throws ForeignKeyReferenceAlreadyHasValueException
                    ' before any event fires.
                    If Me._vP02印刷機台.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging
                    Me._機台序號 = value
                    Me.SendPropertyChanged("機台序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷摘要", DbType:="NVarChar(60)")>  _
        Public Property 印刷摘要() As String
            Get
                Return Me._印刷摘要
            End Get
            Set
                If (String.Equals(Me._印刷摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷摘要 = value
                    Me.SendPropertyChanged("印刷摘要")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' SmallDateTime is stored by SQL Server to the minute, so seconds set here do not survive
        ''' a round trip to the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印時間", DbType:="SmallDateTime")>  _
        Public Property 付印時間() As System.Nullable(Of Date)
            Get
                Return Me._付印時間
            End Get
            Set
                If (Me._付印時間.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版到", DbType:="Bit NOT NULL")>  _
        Public Property 版到() As Boolean
            Get
                Return Me._版到
            End Get
            Set
                ' Value-type columns compare with = rather than String.Equals, because they cannot
                ' hold Nothing.
                If ((Me._版到 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙到", DbType:="Float NOT NULL")>  _
        Public Property 紙到() As Double
            Get
                Return Me._紙到
            End Get
            Set
                ' Double equality is exact. A value that differs only in the last bit still raises
                ' both events, and NaN never equals itself, so assigning NaN always counts as a
                ' change.
                If ((Me._紙到 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._紙到 = value
                    Me.SendPropertyChanged("紙到")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int")>  _
        Public Property 付印數量() As System.Nullable(Of Integer)
            Get
                Return Me._付印數量
            End Get
            Set
                If (Me._付印數量.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印數量 = value
                    Me.SendPropertyChanged("付印數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set
                If (String.Equals(Me._磅數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙名", DbType:="NVarChar(14)")>  _
        Public Property 紙名() As String
            Get
                Return Me._紙名
            End Get
            Set
                If (String.Equals(Me._紙名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙名 = value
                    Me.SendPropertyChanged("紙名")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TinyInt maps to Byte, limiting the value to 0 through 255; assigning a larger Integer
        ''' from outside fails at the conversion, before this setter runs.
        ''' </summary>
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始台號", DbType:="Int NOT NULL")>  _
        Public Property 起始台號() As Integer
            Get
                Return Me._起始台號
            End Get
            Set
                If ((Me._起始台號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._起始台號 = value
                    Me.SendPropertyChanged("起始台號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
        Public Property 台號編台() As String
            Get
                Return Me._台號編台
            End Get
            Set
                If (String.Equals(Me._台號編台, value) = false) Then
                    Me.SendPropertyChanging
                    Me._台號編台 = value
                    Me.SendPropertyChanged("台號編台")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsPrimaryKey makes 印刷序號 the identity the DataContext uses to track this object. The
        ''' setter does not block a change, but changing the key of an attached entity is rejected
        ''' by the change tracker.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set
                If ((Me._印刷方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set
                If (String.Equals(Me._印刷名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL")>  _
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set
                If ((Me._前版數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL")>  _
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set
                If ((Me._後版數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版數", DbType:="Int NOT NULL")>  _
        Public Property 版數() As Integer
            Get
                Return Me._版數
            End Get
            Set
                If ((Me._版數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._版數 = value
                    Me.SendPropertyChanged("版數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Int NOT NULL")>  _
        Public Property 組數() As Integer
            Get
                Return Me._組數
            End Get
            Set
                If ((Me._組數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Three states are possible: True, False and Nothing. Equals treats Nothing and False as
        ''' different, so switching between them raises events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Bit")>  _
        Public Property 模數() As System.Nullable(Of Boolean)
            Get
                Return Me._模數
            End Get
            Set
                If (Me._模數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_抽離", DbType:="Bit")>  _
        Public Property 抽離() As System.Nullable(Of Boolean)
            Get
                Return Me._抽離
            End Get
            Set
                If (Me._抽離.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._抽離 = value
                    Me.SendPropertyChanged("抽離")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="SmallDateTime")>  _
        Public Property 出貨日期() As System.Nullable(Of Date)
            Get
                Return Me._出貨日期
            End Get
            Set
                If (Me._出貨日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")>  _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set
                If (String.Equals(Me._付印規格, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set
                If (String.Equals(Me._付印尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Char? Equals compares the character code, so case differences such as "a" versus "A"
        ''' count as a change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_板", DbType:="NVarChar(1)")>  _
        Public Property 板() As System.Nullable(Of Char)
            Get
                Return Me._板
            End Get
            Set
                If (Me._板.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._板 = value
                    Me.SendPropertyChanged("板")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NVarChar(MAX) has no length limit on the mapped column, unlike the other string columns
        ''' here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印人員", DbType:="NVarChar(MAX)")>  _
        Public Property 看印人員() As String
            Get
                Return Me._看印人員
            End Get
            Set
                If (String.Equals(Me._看印人員, value) = false) Then
                    Me.SendPropertyChanging
                    Me._看印人員 = value
                    Me.SendPropertyChanged("看印人員")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_墨客", DbType:="Int NOT NULL")>  _
        Public Property 墨客() As Integer
            Get
                Return Me._墨客
            End Get
            Set
                If ((Me._墨客 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._墨客 = value
                    Me.SendPropertyChanged("墨客")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ThisKey 機台序號 on this class matches OtherKey 序 on P02印刷機台. IsForeignKey marks this side
        ''' as holding the key, and the association Name ties it to the dbVCP工單付印 collection on the
        ''' other class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02印刷機台_VCP工單付印", Storage:="_vP02印刷機台", ThisKey:="機台序號", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property vP02印刷機台() As P02印刷機台
            Get
                Return Me._vP02印刷機台.Entity
            End Get
            Set
                ' The old parent is captured before anything changes, so it can be detached
                ' afterwards.
                Dim previousValue As P02印刷機台 = Me._vP02印刷機台.Entity
                ' Proceeds when the value differs, or when nothing has been loaded yet. The second
                ' case makes even assigning Nothing to an unloaded reference mark it as assigned,
                ' which then locks 機台序號 against direct edits.
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._vP02印刷機台.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If ((Not (previousValue) Is Nothing) _
                                AndAlso (Not (previousValue) Is Nothing)) Then
                        ' The EntityRef is cleared before the old parent's collection drops this
                        ' object. Both sides are then consistent before the new parent is
                        ' attached.
                        Me._vP02印刷機台.Entity = Nothing
                        previousValue.dbVCP工單付印.Remove(Me)
                    End If
                    ' After this assignment HasLoadedOrAssignedValue is True. Writing the key
                    ' through the 機台序號 property from here on would throw, which is why the field
                    ' is set directly below.
                    Me._vP02印刷機台.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Adding to the new parent's dbVCP工單付印 collection keeps the one-to-many
                        ' side in sync. For example, moving from a parent whose 序 is 3 to one
                        ' whose 序 is 7 removes this object from the first list, adds it to the
                        ' second, and sets _機台序號 to 7.
                        value.dbVCP工單付印.Add(Me)
                        Me._機台序號 = value.序
                    Else
                        ' Detaching from any parent also clears the foreign key to Nothing, so the
                        ' row is saved with a NULL 機台序號.
                        Me._機台序號 = CType(Nothing,Integer?)
                    End If
                    ' Only the association name is announced. The key change made alongside it
                    ' raises no separate 機台序號 notification.
                    Me.SendPropertyChanged("vP02印刷機台")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' PropertyChangingEvent is the hidden field Visual Basic creates for the PropertyChanging
        ''' event. Testing it first skips raising the event when nothing subscribes, including
        ''' objects not attached to a DataContext.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        ''' <summary>
        ''' A new PropertyChangedEventArgs is built on each call so that it carries the name of the
        ''' property that changed, unlike the shared empty arguments used for PropertyChanging.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
