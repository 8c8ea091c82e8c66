' Maps one row of the table Gra.PP展開PA2 to an object that LINQ to SQL can query, track and write
' back. Each column pairs a private backing field with a public property whose ColumnAttribute
' points at that field through Storage, so the DataContext loads values straight into the fields
' without running the setters. Every setter compares the incoming value with the stored one and
' acts only when they differ. It raises PropertyChanging before the assignment and PropertyChanged
' after it, so the change-tracking layer can capture the original state before it is overwritten.
Imports System.Data.Linq.Mapping

Namespace DC17
    ''' <summary>
    ''' The TableAttribute names the schema-qualified table that the DataContext builds its SQL
    ''' against, so this string must match the database object exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.PP展開PA2")>  _
    Public Class PP展開PA2
        Implements System.ComponentModel.INotifyPropertyChanging
        Implements System.ComponentModel.INotifyPropertyChanged


        ''' <summary>
        ''' Backing field of the primary key column; LINQ to SQL identifies the row through this
        ''' value when it caches the object and when it issues updates or deletes.
        ''' </summary>
        Private _PA2序號 As Integer

        Private _P1PP As Integer

        Private _P2PP As Integer

        Private _P3PP As Integer

        ''' <summary>
        ''' Byte fields map to TinyInt columns, so they hold only 0 to 255; a larger Integer
        ''' assigned to the property overflows at conversion instead of reaching the database.
        ''' </summary>
        Private _合圖雕 As Byte

        ''' <summary>
        ''' String fields start as Nothing, including those whose mapping declares NOT NULL with
        ''' CanBeNull false, so a new instance has no usable value for those columns until they are
        ''' assigned.
        ''' </summary>
        Private _分類1 As String

        Private _分類2 As String

        Private _分類3 As String

        ''' <summary>
        ''' Nullable because the SmallInt column allows NULL; Nothing here round-trips as NULL,
        ''' which is distinct from 0.
        ''' </summary>
        Private _階層數 As System.Nullable(Of Short)

        Private _檔名代號 As String

        Private _廠商代號 As String

        Private _M1序號 As Integer

        Private _免運費金額 As Integer

        Private _單位 As String

        Private _數量級距 As String

        Private _計算價別 As Byte

        Private _計算模數 As Byte

        Private _計算數量 As Byte

        Private _交貨天數 As Integer

        Private _開版日 As String

        Private _轉換名稱 As String

        Private _停用 As Boolean

        Private _雙面 As Boolean

        Private _商品備註 As String

        ''' <summary>
        ''' Held as a nullable Char because the column is NVarChar(1), so the value is exactly one
        ''' character or NULL.
        ''' </summary>
        Private _VW As System.Nullable(Of Char)

        Private _轉換序號 As Integer

        Private _只能1模 As Boolean

        ''' <summary>
        ''' Adds nothing beyond the base constructor, so every field keeps its language default: 0
        ''' for numbers, False for Booleans and Nothing for strings and nullables.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsPrimaryKey makes this the object's identity for the DataContext; LINQ to SQL does not
        ''' accept a change to the key of an object it is already tracking, so a different key means
        ''' a different row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PA2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property PA2序號() As Integer
            Get
                Return Me._PA2序號
            End Get
            Set
                ' The equality guard keeps a no-op assignment from raising events and marking the
                ' entity as modified. For example, setting P1PP from 5 to 5 raises nothing, while
                ' setting it from 5 to 6 raises both events in order.
                If ((Me._PA2序號 = value)  _
                            = False) Then
                    ' Raised before the field changes so that any listener still sees the old
                    ' value at this moment; swapping this call with the assignment would expose
                    ' only the new value.
                    Me.SendPropertyChanging
                    Me._PA2序號 = value
                    Me.SendPropertyChanged("PA2序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P1PP", DbType:="Int NOT NULL")>  _
        Public Property P1PP() As Integer
            Get
                Return Me._P1PP
            End Get
            Set
                ' Same compare-then-notify pattern as the key property; every non-key property
                ' below repeats it with only the field, the type and the event name changing.
                If ((Me._P1PP = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._P1PP = value
                    Me.SendPropertyChanged("P1PP")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P2PP", DbType:="Int NOT NULL")>  _
        Public Property P2PP() As Integer
            Get
                Return Me._P2PP
            End Get
            Set
                If ((Me._P2PP = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._P2PP = value
                    Me.SendPropertyChanged("P2PP")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P3PP", DbType:="Int NOT NULL")>  _
        Public Property P3PP() As Integer
            Get
                Return Me._P3PP
            End Get
            Set
                If ((Me._P3PP = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._P3PP = value
                    Me.SendPropertyChanged("P3PP")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")>  _
        Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set
                If ((Me._合圖雕 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._合圖雕 = value
                    Me.SendPropertyChanged("合圖雕")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The NVarChar(100) limit is not enforced by the setter; a longer string is accepted in
        ''' memory and only meets the column limit when the row is submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類1", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
        Public Property 分類1() As String
            Get
                Return Me._分類1
            End Get
            Set
                ' The shared String.Equals overload tolerates Nothing on either side and compares
                ' ordinally and case-sensitively. Nothing against Nothing counts as equal, but
                ' Nothing against an empty string does not, and neither does "a" against "A", so
                ' both of those assignments raise events.
                If (String.Equals(Me._分類1, value) = false) Then
                    Me.SendPropertyChanging
                    Me._分類1 = value
                    Me.SendPropertyChanged("分類1")
                End If
            End Set

        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(100)")>  _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set
                If (String.Equals(Me._分類2, value) = false) Then
                    Me.SendPropertyChanging
                    Me._分類2 = value
                    Me.SendPropertyChanged("分類2")
                End If
            End Set

        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類3", DbType:="NVarChar(100)")>  _
        Public Property 分類3() As String
            Get
                Return Me._分類3
            End Get
            Set
                If (String.Equals(Me._分類3, value) = false) Then
                    Me.SendPropertyChanging
                    Me._分類3 = value
                    Me.SendPropertyChanged("分類3")
                End If
            End Set

        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_階層數", DbType:="SmallInt")>  _
        Public Property 階層數() As Global.System.Nullable(Of Short)
            Get
                Return Me._階層數
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing against any
                ' number as unequal, so moving 階層數 from Nothing to 0 counts as a change.
                If (Me._階層數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._階層數 = value
                    Me.SendPropertyChanged("階層數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名代號", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
        Public Property 檔名代號() As String
            Get
                Return Me._檔名代號
            End Get
            Set
                If (String.Equals(Me._檔名代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._檔名代號 = value
                    Me.SendPropertyChanged("檔名代號")
                End If
            End Set

        End Property

        ''' <summary>
        ''' Mapped to VarChar rather than NVarChar, so this column is non-Unicode and is limited to
        ''' eight characters in the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set

        End Property

        ''' <summary>
        ''' An Integer column declared NOT NULL, so the field's default of 0 is what gets written if
        ''' no value is assigned before insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set
                If ((Me._M1序號 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免運費金額", DbType:="Int NOT NULL")>  _
        Public Property 免運費金額() As Integer
            Get
                Return Me._免運費金額
            End Get
            Set
                If ((Me._免運費金額 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._免運費金額 = value
                    Me.SendPropertyChanged("免運費金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(10)")>  _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set
                If (String.Equals(Me._單位, value) = false) Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set

        End Property

        ''' <summary>
        ''' Kept as plain text up to 300 characters; nothing in this class splits or validates its
        ''' contents.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量級距", DbType:="NVarChar(300)")>  _
        Public Property 數量級距() As String
            Get
                Return Me._數量級距
            End Get
            Set
                If (String.Equals(Me._數量級距, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量級距 = value
                    Me.SendPropertyChanged("數量級距")
                End If
            End Set

        End Property

        ''' <summary>
        ''' This TinyInt value and the two that follow are plain bytes here; the class attaches no
        ''' meaning to particular numbers.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算價別", DbType:="TinyInt NOT NULL")>  _
        Public Property 計算價別() As Byte
            Get
                Return Me._計算價別
            End Get
            Set
                If ((Me._計算價別 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._計算價別 = value
                    Me.SendPropertyChanged("計算價別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算模數", DbType:="TinyInt NOT NULL")>  _
        Public Property 計算模數() As Byte
            Get
                Return Me._計算模數
            End Get
            Set
                If ((Me._計算模數 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._計算模數 = value
                    Me.SendPropertyChanged("計算模數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算數量", DbType:="TinyInt NOT NULL")>  _
        Public Property 計算數量() As Byte
            Get
                Return Me._計算數量
            End Get
            Set
                If ((Me._計算數量 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._計算數量 = value
                    Me.SendPropertyChanged("計算數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交貨天數", DbType:="Int NOT NULL")>  _
        Public Property 交貨天數() As Integer
            Get
                Return Me._交貨天數
            End Get
            Set
                If ((Me._交貨天數 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._交貨天數 = value
                    Me.SendPropertyChanged("交貨天數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as NVarChar(20) text rather than a date type, so no parsing or date validation
        ''' happens in this property.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開版日", DbType:="NVarChar(20)")>  _
        Public Property 開版日() As String
            Get
                Return Me._開版日
            End Get
            Set
                If (String.Equals(Me._開版日, value) = false) Then
                    Me.SendPropertyChanging
                    Me._開版日 = value
                    Me.SendPropertyChanged("開版日")
                End If
            End Set

        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉換名稱", DbType:="NVarChar(50)")>  _
        Public Property 轉換名稱() As String
            Get
                Return Me._轉換名稱
            End Get
            Set
                If (String.Equals(Me._轉換名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._轉換名稱 = value
                    Me.SendPropertyChanged("轉換名稱")
                End If
            End Set

        End Property

        ''' <summary>
        ''' Boolean columns map to Bit NOT NULL and default to False on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>  _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set
                If ((Me._停用 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._停用 = value
                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雙面", DbType:="Bit NOT NULL")>  _
        Public Property 雙面() As Boolean
            Get
                Return Me._雙面
            End Get
            Set
                If ((Me._雙面 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._雙面 = value
                    Me.SendPropertyChanged("雙面")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_商品備註", DbType:="NVarChar(200)")>  _
        Public Property 商品備註() As String
            Get
                Return Me._商品備註
            End Get
            Set
                If (String.Equals(Me._商品備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._商品備註 = value
                    Me.SendPropertyChanged("商品備註")
                End If
            End Set

        End Property

        ''' <summary>
        ''' The mapping pairs a nullable Char with a one-character NVarChar column; assigning
        ''' Nothing writes NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VW", DbType:="NVarChar(1)")>  _
        Public Property VW() As Global.System.Nullable(Of Char)
            Get
                Return Me._VW
            End Get
            Set
                ' Uses the same Nullable Equals rule as 階層數, so switching between Nothing and any
                ' character raises both events.
                If (Me._VW.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._VW = value
                    Me.SendPropertyChanged("VW")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉換序號", DbType:="Int NOT NULL")>  _
        Public Property 轉換序號() As Integer
            Get
                Return Me._轉換序號
            End Get
            Set
                If ((Me._轉換序號 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._轉換序號 = value
                    Me.SendPropertyChanged("轉換序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The last mapped column; any column added to the table needs its own field, attributed
        ''' property and notification calls in the same shape.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_只能1模", DbType:="Bit NOT NULL")>  _
        Public Property 只能1模() As Boolean
            Get
                Return Me._只能1模
            End Get
            Set
                If ((Me._只能1模 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._只能1模 = value
                    Me.SendPropertyChanged("只能1模")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners of this event are told that the object is about to change; the arguments never
        ''' carry a property name.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after each actual change with the property's name, which lets data binding
        ''' refresh only that member.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' One shared argument instance with an empty name is reused for every PropertyChanging
        ''' notification, so no allocation happens per change. Listeners learn that some property is
        ''' about to change, but not which one.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Overridable so a derived class can add work around the notification; every setter calls
        ''' it before assigning.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the delegate field Visual Basic generates for the event,
            ' and it is Nothing while no handler is attached.
            If Not (Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Called by every setter after the assignment, passing the literal property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If Not (Me.PropertyChangedEvent Is Nothing) Then
                ' Unlike the changing notification, this builds fresh arguments on each call
                ' because each carries a different property name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If

        End Sub
    End Class
End Namespace
