' LINQ to SQL entity classes, each mapped by its Table attribute to a table in the Gra schema.
' Rows are materialized into them, and edits are sent back to the database. PP印品分類, PA2合版產品,
' PP印品1分類1 and PP印品2分類2 use one setter pattern: compare, raise PropertyChanging, assign the
' backing field, then raise PropertyChanged with the property name. A DataContext subscribed to
' these events can record original values before a change. PP展開 has no events, so only snapshot
' tracking applies to it. The read-only properties 開版日ID, 類型S and 停用S compute display or lookup
' values from the stored fields on every read.
Imports System.ComponentModel

Namespace DC17


#Region "印品資料模組"
''' <summary>
''' Maps to Gra.PP印品分類. No Column sets Name, so each column name defaults to the property name, not
''' the storage field name.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="Gra.PP印品分類")> _
Public Class PP印品分類
    Implements System.ComponentModel.INotifyPropertyChanged
    Implements System.ComponentModel.INotifyPropertyChanging


    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise from every object of this class, so
    ''' setters allocate nothing for it. The empty property name means handlers cannot tell which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
		New PropertyChangingEventArgs("")


#Region "定義 欄位"
    ''' <summary>
    ''' LINQ to SQL writes these fields directly through the Storage names in the Column attributes
    ''' when loading rows. Loading therefore bypasses the setters and raises no events.
    ''' </summary>
    Private _PP序號 As Integer
    Private _項目 As String
    ''' <summary>
    ''' Backs the property 合圖雕, not a property named 資料型態. The link exists only through the Storage
    ''' string, so renaming this field requires updating that string too.
    ''' </summary>
    Private _資料型態 As Byte
    Private _停用 As Boolean
#End Region

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create instances while materializing
    ''' query results.
    ''' </summary>
    Public Sub New()
    End Sub


#Region " 定義欄位 "


    ''' <summary>
    ''' The property is 序號 while its field is _PP序號, so the mapped column is 序號. As IsPrimaryKey
    ''' with no IsDbGenerated, its value must be set before an insert, and it identifies the row for
    ''' updates.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_PP序號", IsPrimaryKey:=True, DbType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            ' The equality guard suppresses both events when the same value is assigned, so no
            ' spurious change is recorded. PropertyChanging is raised before the assignment so a
            ' tracker still sees the old value.
            If Not Me._PP序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False only describes the column; the setter itself still accepts Nothing.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_項目", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals is null-safe and ordinal. Nothing and "" count as different, so
            ' replacing Nothing with "" raises both events.
            If Not String.Equals(Me._項目, value) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped column name comes from the property, 合圖雕, while storage is _資料型態. TinyInt maps to
    ''' Byte, range 0 to 255.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_資料型態", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._資料型態
        End Get
        Set(ByVal value As Byte)
            ' Byte values compare with =, which behaves here like the Equals calls used for the
            ' other types.
            If Not Me._資料型態 = value Then
                Me.SendPropertyChanging()
                Me._資料型態 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so a new instance starts as False.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If Not Me._停用.Equals(value) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property


#End Region

#Region " INotifyPropertyChanged & INotifyPropertyChanging "

    ''' <summary>
    ''' Raised by SendPropertyChanging from every setter, before the field changes.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after the field changes, carrying the changed property's name.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field VB creates for the event. The check skips
    ''' the raise when nobody subscribed. Being Overridable, a derived class can intercept every
    ''' pre-change notification in one place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If Not PropertyChangingEvent Is Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs is created per call, because each one carries the specific
    ''' property name passed by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If Not PropertyChangedEvent Is Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region


End Class

''' <summary>
''' Maps to Gra.PA2合版產品, with PP序號 as a caller-assigned primary key. String columns without NOT NULL
''' may hold Nothing; Integer, Byte and Boolean columns are all NOT NULL and default to 0 or False.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="Gra.PA2合版產品")> _
Public Class PA2合版產品
    Implements System.ComponentModel.INotifyPropertyChanged
    Implements System.ComponentModel.INotifyPropertyChanging


    ''' <summary>
    ''' Shared empty args, as in the class above, reused for every PropertyChanging raise.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs("")

    ''' <summary>
    ''' These fields are written directly by LINQ to SQL during loading, bypassing the setters'
    ''' events.
    ''' </summary>
    Private _PP序號 As Integer
    Private _商品編號 As String
    Private _檔名代號 As String
    Private _廠商代號 As String
    Private _M1序號 As Integer
    Private _免運費金額 As Integer
    Private _單位 As String
    Private _計算價別 As Byte
    Private _計算模數 As Byte
    Private _計算數量 As Byte
    Private _數量級距 As String
    Private _交貨天數 As Integer
    ''' <summary>
    ''' Holds a comma-separated list of integers as text; 開版日ID parses it on every read.
    ''' </summary>
    Private _開版日 As String
    Private _轉換名稱 As String
    Private _雙面 As Boolean
    Private _商品備註 As String
    Private _轉換序號 As Integer
    Private _只能1模 As Boolean

    Public Sub New()
    End Sub


#Region " 定義欄位 "


    ''' <summary>
    ''' Primary key without IsDbGenerated, so it must be assigned before inserting. Changing it on a
    ''' tracked object changes the identity used to locate the row.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_PP序號", IsPrimaryKey:=True, DbType:="Int NOT NULL")> _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If Not Me._PP序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(30) length is not checked by the setter; overlong text fails only when the database
    ''' receives it.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_商品編號", DbType:="NVarChar(30)")> _
    Public Property 商品編號() As String
        Get
            Return Me._商品編號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._商品編號, value) Then
                Me.SendPropertyChanging()
                Me._商品編號 = value
                Me.SendPropertyChanged("商品編號")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_檔名代號", DbType:="NVarChar(30)")> _
    Public Property 檔名代號() As String
        Get
            Return Me._檔名代號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._檔名代號, value) Then
                Me.SendPropertyChanging()
                Me._檔名代號 = value
                Me.SendPropertyChanged("檔名代號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar is non-Unicode, unlike the other NVarChar string columns in this class.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._廠商代號, value) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If Not Me._M1序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_免運費金額", DbType:="Int NOT NULL")> _
    Public Property 免運費金額() As Integer
        Get
            Return Me._免運費金額
        End Get
        Set(ByVal value As Integer)
            If Not Me._免運費金額.Equals(value) Then
                Me.SendPropertyChanging()
                Me._免運費金額 = value
                Me.SendPropertyChanged("免運費金額")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_單位", DbType:="NVarChar(10)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._單位, value) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    ''' <summary>
    ''' TinyInt NOT NULL: each of 計算價別, 計算模數 and 計算數量 stores 0 to 255 as a Byte.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_計算價別", DbType:="TinyInt NOT NULL")> _
    Public Property 計算價別() As Byte
        Get
            Return Me._計算價別
        End Get
        Set(ByVal value As Byte)
            If Not Me._計算價別 = value Then
                Me.SendPropertyChanging()
                Me._計算價別 = value
                Me.SendPropertyChanged("計算價別")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_計算模數", DbType:="TinyInt NOT NULL")> _
    Public Property 計算模數() As Byte
        Get
            Return Me._計算模數
        End Get
        Set(ByVal value As Byte)
            If Not Me._計算模數 = value Then
                Me.SendPropertyChanging()
                Me._計算模數 = value
                Me.SendPropertyChanged("計算模數")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_計算數量", DbType:="TinyInt NOT NULL")> _
    Public Property 計算數量() As Byte
        Get
            Return Me._計算數量
        End Get
        Set(ByVal value As Byte)
            If Not Me._計算數量 = value Then
                Me.SendPropertyChanging()
                Me._計算數量 = value
                Me.SendPropertyChanged("計算數量")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_數量級距", DbType:="NVarChar(300)")> _
    Public Property 數量級距() As String
        Get
            Return Me._數量級距
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._數量級距, value) Then
                Me.SendPropertyChanging()
                Me._數量級距 = value
                Me.SendPropertyChanged("數量級距")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL, so an unset value is saved as 0, not as NULL.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_交貨天數", DbType:="Int NOT NULL")> _
    Public Property 交貨天數() As Integer
        Get
            Return Me._交貨天數
        End Get
        Set(ByVal value As Integer)
            If Not Me._交貨天數.Equals(value) Then
                Me.SendPropertyChanging()
                Me._交貨天數 = value
                Me.SendPropertyChanged("交貨天數")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The whole list must fit in 20 characters. For example, "1,2,3" uses 5. Setting this raises
    ''' PropertyChanged only for 開版日, not for 開版日ID.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_開版日", DbType:="NVarChar(20)")> _
    Public Property 開版日() As String
        Get
            Return Me._開版日
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._開版日, value) Then
                Me.SendPropertyChanging()
                Me._開版日 = value
                Me.SendPropertyChanged("開版日")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_轉換名稱", DbType:="NVarChar(50)")> _
    Public Property 轉換名稱() As String
        Get
            Return Me._轉換名稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._轉換名稱, value) Then
                Me.SendPropertyChanging()
                Me._轉換名稱 = value
                Me.SendPropertyChanged("轉換名稱")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_雙面", DbType:="Bit NOT NULL")> _
    Public Property 雙面() As Boolean
        Get
            Return Me._雙面
        End Get
        Set(ByVal value As Boolean)
            If Not Me._雙面.Equals(value) Then
                Me.SendPropertyChanging()
                Me._雙面 = value
                Me.SendPropertyChanged("雙面")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_商品備註", DbType:="NVarChar(200)")> _
    Public Property 商品備註() As String
        Get
            Return Me._商品備註
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._商品備註, value) Then
                Me.SendPropertyChanging()
                Me._商品備註 = value
                Me.SendPropertyChanged("商品備註")
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_轉換序號", DbType:="Int NOT NULL")> _
    Public Property 轉換序號() As Integer
        Get
            Return Me._轉換序號
        End Get
        Set(ByVal value As Integer)
            If Not Me._轉換序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._轉換序號 = value
                Me.SendPropertyChanged("轉換序號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same compare, raise and assign pattern as the other Bit columns; defaults to False.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_只能1模", DbType:="Bit NOT NULL")> _
    Public Property 只能1模() As Boolean
        Get
            Return Me._只能1模
        End Get
        Set(ByVal value As Boolean)
            If Not Me._只能1模.Equals(value) Then
                Me.SendPropertyChanging()
                Me._只能1模 = value
                Me.SendPropertyChanged("只能1模")
            End If
        End Set
    End Property

#End Region

#Region " INotifyPropertyChanged & INotifyPropertyChanging "

    ''' <summary>
    ''' Same event pair as PP印品分類, consumed by whatever subscribes to this entity.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Skips the raise when no handler is attached; Overridable lets a subclass hook every
    ''' pre-change notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If Not PropertyChangingEvent Is Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh args object carrying the name passed by each setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If Not PropertyChangedEvent Is Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub


#End Region
#Region " 擴充 開版日ID "

    ''' <summary>
    ''' Unmapped: it has no Column attribute, so LINQ to SQL ignores it and it is computed from _開版日
    ''' on each read. Bindable marks it for data binding.
    ''' </summary>
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 開版日ID() As Integer()
        Get
            ' Nothing and "" both return an empty array rather than Nothing, so callers can loop
            ' over the result without a null check.
            If String.IsNullOrEmpty(Me._開版日) Then Return New Integer() {}
            Dim rtnID As New List(Of Integer)
            ' Split on commas keeps empty pieces. For example, "3,,12" splits into "3", "" and
            ' "12".
            Dim temp() As String = Vic.VFunction.IsNull(Me._開版日, "").Split(","c)
            For i As Integer = 0 To temp.Length - 1
                ' Empty pieces are skipped, so "3,,12" yields {3, 12}. A non-numeric piece makes
                ' CInt throw, so any text stored in 開版日 must be digits and commas.
                If Not String.IsNullOrEmpty(temp(i)) Then rtnID.Add(CInt(temp(i)))
            Next
            ' Returns a new array each time; changing its elements does not change 開版日.
            Return rtnID.ToArray
        End Get
    End Property

#End Region
End Class

''' <summary>
''' Maps to Gra.PP展開 with no primary key and no change events. LINQ to SQL can read these rows but
''' will not insert, update or delete them through SubmitChanges.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="Gra.PP展開")> _
Public Class PP展開

    ''' <summary>
    ''' Three Int NOT NULL columns, P1PP, P2PP and P3PP, each defaulting to 0.
    ''' </summary>
    Private _P1PP As Integer
    Private _P2PP As Integer
    Private _P3PP As Integer

    Private _分類1 As String
    Private _分類2 As String
    Private _分類3 As String
    ''' <summary>
    ''' Nullable SmallInt, so a NULL in the database stays distinct from 0.
    ''' </summary>
    Private _階層數 As Nullable(Of Int16)
    Private _合圖雕 As Byte
    Private _停用 As Boolean

    ''' <summary>
    ''' Parameterless constructor needed for LINQ to SQL materialization.
    ''' </summary>
    Public Sub New()
    End Sub


#Region " 定義欄位 "
    ''' <summary>
    ''' Setters in this class only assign the field; they raise no notification.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_P1PP", DbType:="Int NOT NULL")> _
    Public Property P1PP() As Integer
        Get
            Return Me._P1PP
        End Get
        Set(ByVal value As Integer)
            ' The guard only avoids a redundant assignment, since no event follows.
            If Not Me._P1PP.Equals(value) Then
                Me._P1PP = value

            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_P2PP", DbType:="Int NOT NULL")> _
    Public Property P2PP() As Integer
        Get
            Return Me._P2PP
        End Get
        Set(ByVal value As Integer)
            If Not Me._P2PP.Equals(value) Then
                Me._P2PP = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_P3PP", DbType:="Int NOT NULL")> _
    Public Property P3PP() As Integer
        Get
            Return Me._P3PP
        End Get
        Set(ByVal value As Integer)
            If Not Me._P3PP.Equals(value) Then
                Me._P3PP = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' 分類1 is NOT NULL, while 分類2 and 分類3 below allow NULL and may come back as Nothing.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_分類1", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 分類1() As String
        Get
            Return Me._分類1
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._分類1, value) Then
                Me._分類1 = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable column; Nothing is stored as NULL.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_分類2", DbType:="NVarChar(100)")> _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._分類2, value) Then
                Me._分類2 = value
            End If
        End Set
    End Property
    <System.Data.Linq.Mapping.Column(Storage:="_分類3", DbType:="NVarChar(100)")> _
    Public Property 分類3() As String
        Get
            Return Me._分類3
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._分類3, value) Then
                Me._分類3 = value
            End If
        End Set
    End Property



    ''' <summary>
    ''' Nullable(Of Int16) holds the nullable SmallInt column.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_階層數", DbType:="SmallInt")> _
    Public Property 階層數() As Nullable(Of Int16)
        Get
            Return Me._階層數
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ' Nullable Equals treats two Nothing values as equal, while Nothing and 0 compare as
            ' different.
            If Not Me._階層數.Equals(value) Then
                Me._階層數 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw TinyInt value that 類型S turns into text.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If Not Me._合圖雕 = value Then
                Me._合圖雕 = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL, unlike the nullable Int 停用 in the two tables that follow.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If Not Me._停用.Equals(value) Then
                Me._停用 = value
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Unmapped display property, computed on each read. Changing 合圖雕 sends no notification here,
    ''' because the class raises no events.
    ''' </summary>
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 類型S() As String
        Get
            ' Converts the stored byte to EH_合圖雕 and returns that value's ToString text.
            Return CType(Me._合圖雕, EH_合圖雕).ToString
        End Get
    End Property

End Class


''' <summary>
''' Maps to Gra.PP印品1分類1. PP序號 is an identity key filled in by the database, and 停用 here is a
''' nullable Int rather than a Bit.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="Gra.PP印品1分類1")> _
Public Class PP印品1分類1
    Implements System.ComponentModel.INotifyPropertyChanged
    Implements System.ComponentModel.INotifyPropertyChanging


    ''' <summary>
    ''' Shared empty args reused for every PropertyChanging raise from this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
		New PropertyChangingEventArgs("")

    ''' <summary>
    ''' Backs an identity column; LINQ to SQL writes the generated value here after insert.
    ''' </summary>
    Private _PP序號 As Integer
    Private _項目 As String
    Private _合圖雕 As Byte
    Private _父PP序號 As Nullable(Of Integer)
    Private _階層數 As Nullable(Of Int16)
    Private _子階數量 As Nullable(Of Integer)
    Private _順序 As Nullable(Of Int64)
    ''' <summary>
    ''' A three-state-or-more value read by 停用S; NULL behaves like 0 there.
    ''' </summary>
    Private _停用 As Nullable(Of Integer)


  

    ''' <summary>
    ''' Required by LINQ to SQL to create instances when loading rows.
    ''' </summary>
    Public Sub New()
    End Sub


#Region " 定義欄位 "
    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the database assigns the value. LINQ to SQL reads
    ''' the new identity back into _PP序號 after SubmitChanges inserts the row, and a value set before
    ''' the insert is not sent.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_PP序號", IsPrimaryKey:=True, IsDbGenerated:=True, AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY")> _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            ' After the insert, the read-back value is written through the storage field, not
            ' through this setter.
            If Not Me._PP序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL text; the setter does not reject Nothing, so the database check applies at submit
    ''' time.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_項目", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._項目, value) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If Not Me._合圖雕 = value Then
                Me.SendPropertyChanging()
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, so a NULL in the database stays distinct from 0.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_父PP序號", DbType:="Int")> _
    Public Property 父PP序號() As Nullable(Of Integer)
        Get
            Return Me._父PP序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals makes setting Nothing over Nothing a no-op, with no events raised.
            If Not Me._父PP序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._父PP序號 = value
                Me.SendPropertyChanged("父PP序號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_階層數", DbType:="SmallInt")> _
    Public Property 階層數() As Nullable(Of Int16)
        Get
            Return Me._階層數
        End Get
        Set(ByVal value As Nullable(Of Int16))
            If Not Me._階層數.Equals(value) Then
                Me.SendPropertyChanging()
                Me._階層數 = value
                Me.SendPropertyChanged("階層數")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_子階數量", DbType:="Int")> _
    Public Property 子階數量() As Nullable(Of Integer)
        Get
            Return Me._子階數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._子階數量.Equals(value) Then
                Me.SendPropertyChanging()
                Me._子階數量 = value
                Me.SendPropertyChanged("子階數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' BigInt maps to Nullable(Of Int64).
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_順序", DbType:="BigInt")> _
    Public Property 順序() As Nullable(Of Int64)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Int64))
            If Not Me._順序.Equals(value) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable Int rather than Bit, so it can hold values beyond 0 and 1 that 停用S distinguishes.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_停用", DbType:="Int")> _
    Public Property 停用() As Nullable(Of Integer)
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._停用.Equals(value) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

#End Region

#Region " INotifyPropertyChanged & INotifyPropertyChanging "

    ''' <summary>
    ''' Raised before each property change, letting a tracking DataContext keep the original values.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Skips raising when there are no subscribers; Overridable for subclasses.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If Not PropertyChangingEvent Is Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object is created per call, carrying the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If Not PropertyChangedEvent Is Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Display text from 合圖雕 via EH_合圖雕. It is recomputed on each read, and 合圖雕's setter raises
    ''' PropertyChanged only for 合圖雕.
    ''' </summary>
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 類型S() As String
        Get
            Return CType(Me._合圖雕, EH_合圖雕).ToString
        End Get
    End Property

    ''' <summary>
    ''' Turns the nullable 停用 into a display symbol.
    ''' </summary>
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 停用S() As String
        Get

            ' GetValueOrDefault maps NULL to 0. A value of 2 gives "◎" and 1 gives "△"; 0, NULL
            ' and any other value, such as 3 or -1, give an empty string.
            Select Case Me._停用.GetValueOrDefault()
                Case 2
                    Return "◎"
                Case 1
                    Return "△"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

End Class

''' <summary>
''' Maps to Gra.PP印品2分類2 with the same columns, events and display properties as PP印品1分類1, except
''' for how PP序號 is mapped.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="Gra.PP印品2分類2")> _
Public Class PP印品2分類2
    Implements System.ComponentModel.INotifyPropertyChanged
    Implements System.ComponentModel.INotifyPropertyChanging


    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
		New PropertyChangingEventArgs("")

    ''' <summary>
    ''' Fields written directly by LINQ to SQL during loading, without events.
    ''' </summary>
    Private _PP序號 As Integer
    Private _項目 As String
    Private _合圖雕 As Byte
    Private _父PP序號 As Nullable(Of Integer)
    Private _階層數 As Nullable(Of Int16)
    Private _子階數量 As Nullable(Of Integer)
    Private _順序 As Nullable(Of Int64)
    Private _停用 As Nullable(Of Integer)

    Public Sub New()
    End Sub


#Region " 定義欄位 "
    ''' <summary>
    ''' DbType says IDENTITY, but IsDbGenerated and AutoSync are not set here, unlike PP印品1分類1.PP序號.
    ''' LINQ to SQL therefore treats the value in this property as caller-supplied and does not read
    ''' a generated one back after insert.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_PP序號", IsPrimaryKey:=True, DbType:="Int NOT NULL IDENTITY")> _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If Not Me._PP序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL text column; the setter does not enforce non-null.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_項目", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._項目, value) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt byte that 類型S converts for display.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If Not Me._合圖雕 = value Then
                Me.SendPropertyChanging()
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_父PP序號", DbType:="Int")> _
    Public Property 父PP序號() As Nullable(Of Integer)
        Get
            Return Me._父PP序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._父PP序號.Equals(value) Then
                Me.SendPropertyChanging()
                Me._父PP序號 = value
                Me.SendPropertyChanged("父PP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable SmallInt; Nothing and 0 are kept distinct by the Nullable Equals guard.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_階層數", DbType:="SmallInt")> _
    Public Property 階層數() As Nullable(Of Int16)
        Get
            Return Me._階層數
        End Get
        Set(ByVal value As Nullable(Of Int16))
            If Not Me._階層數.Equals(value) Then
                Me.SendPropertyChanging()
                Me._階層數 = value
                Me.SendPropertyChanged("階層數")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_子階數量", DbType:="Int")> _
    Public Property 子階數量() As Nullable(Of Integer)
        Get
            Return Me._子階數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._子階數量.Equals(value) Then
                Me.SendPropertyChanging()
                Me._子階數量 = value
                Me.SendPropertyChanged("子階數量")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_順序", DbType:="BigInt")> _
    Public Property 順序() As Nullable(Of Int64)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Int64))
            If Not Me._順序.Equals(value) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable Int read by 停用S, where NULL counts as 0.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_停用", DbType:="Int")> _
    Public Property 停用() As Nullable(Of Integer)
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._停用.Equals(value) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

#End Region

#Region " INotifyPropertyChanged & INotifyPropertyChanging "

    ''' <summary>
    ''' Raised before every property change so a tracker can capture original values.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' No-op when unsubscribed; Overridable so a subclass can hook every pre-change notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If Not PropertyChangingEvent Is Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Creates args carrying the property name given by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If Not PropertyChangedEvent Is Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub


#End Region
    ''' <summary>
    ''' Recomputed from 合圖雕 on each read; it has no change notification of its own.
    ''' </summary>
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 類型S() As String
        Get
            Return CType(Me._合圖雕, EH_合圖雕).ToString
        End Get
    End Property

    ''' <summary>
    ''' Same mapping as in PP印品1分類1: 2 gives "◎", 1 gives "△", anything else gives "".
    ''' </summary>
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 停用S() As String
        Get

            ' NULL becomes 0 through GetValueOrDefault and so falls to Case Else, giving an empty
            ' string.
            Select Case Me._停用.GetValueOrDefault()
                Case 2
                    Return "◎"
                Case 1
                    Return "△"
                Case Else
                    Return ""
            End Select

        End Get
    End Property

End Class

#End Region
End Namespace
