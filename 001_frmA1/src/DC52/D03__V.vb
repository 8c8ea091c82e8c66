' Maps one row of the Gra.D03價格V table onto an object for LINQ to SQL, with one property per
' column, including fifteen P columns (P01 to P15) each paired with a B column (B101 to B115).
' Each column setter stores a value only when it differs from the current one, raising
' PropertyChanging before the write and PropertyChanged with the property's name after it. That
' order lets a DataContext capture original values and lets bound views refresh. The column
' attributes name the private fields as storage, so rows read from the database fill the fields
' directly, without running the setters or raising events. The read-only members after the events
' derive display text from those fields: 類型 from 合圖雕, each sPnn from one P column, and each ssPnn
' from a P and B pair joined by a line feed.
Imports System.Data.Linq.Mapping
Namespace DC52
''' <summary>
''' LINQ to SQL uses this name, schema prefix included, in every query and in SubmitChanges, so a
''' rename on the database side must be repeated here.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="Gra.D03價格V")> _
Public Class D03價格V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is passed for every PropertyChanging event,
    ''' so a listener learns that this object is about to change but not which property; sharing it
    ''' avoids an allocation on each set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The backing fields are what LINQ to SQL reads and writes through each column's Storage
    ''' setting; until a row is loaded or a setter runs they hold their type defaults: 0 for
    ''' numbers, Nothing for strings and the default Date value.
    ''' </summary>
    Private _D03序號 As Integer

    Private _D02序號 As Integer

    ''' <summary>
    ''' A byte covers 0 to 255, the same range as the TinyInt column, and this field is also the
    ''' source of the derived 類型 text.
    ''' </summary>
    Private _合圖雕 As Byte

    ''' <summary>
    ''' _機台名稱 and _廠商代號 start as Nothing although their columns are NOT NULL and marked CanBeNull
    ''' false, so both need a value before a new object is inserted.
    ''' </summary>
    Private _機台名稱 As String

    Private _廠商代號 As String

    Private _工作項目 As String

    Private _計算價別 As Byte

    Private _單位 As String

    Private _M1序號 As Integer

    Private _啟用日期 As Date

    ''' <summary>
    ''' _數量 and every P and B field below map to SmallMoney, which keeps four decimal places within
    ''' -214,748.3648 to 214,748.3647; Decimal can hold more, and no code here checks the range, so
    ''' an out-of-range value surfaces only when it is sent to the database.
    ''' </summary>
    Private _數量 As Decimal

    ''' <summary>
    ''' Each Pnn field pairs with the B1nn field declared after it, P01 with B101 up to P15 with
    ''' B115; the ssPnn properties at the end of the class rely on that pairing.
    ''' </summary>
    Private _P01 As Decimal

    Private _B101 As Decimal

    Private _P02 As Decimal

    Private _B102 As Decimal

    Private _P03 As Decimal

    Private _B103 As Decimal

    Private _P04 As Decimal

    Private _B104 As Decimal

    Private _P05 As Decimal

    Private _B105 As Decimal

    Private _P06 As Decimal

    Private _B106 As Decimal

    Private _P07 As Decimal

    Private _B107 As Decimal

    Private _P08 As Decimal

    Private _B108 As Decimal

    Private _P09 As Decimal

    Private _B109 As Decimal

    Private _P10 As Decimal

    Private _B110 As Decimal

    Private _P11 As Decimal

    Private _B111 As Decimal

    Private _P12 As Decimal

    Private _B112 As Decimal

    Private _P13 As Decimal

    Private _B113 As Decimal

    Private _P14 As Decimal

    Private _B114 As Decimal

    Private _P15 As Decimal

    Private _B115 As Decimal

    ''' <summary>
    ''' Leaves every field at its type default; LINQ to SQL uses this parameterless constructor when
    ''' it materializes rows and then fills the fields through the Storage mapping, bypassing the
    ''' setters.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes D03序號 the identity LINQ to SQL uses to match the same row across queries
    ''' and to target its UPDATE and DELETE statements.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D03序號", DBType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property D03序號() As Integer
        Get
            Return Me._D03序號
        End Get
        Set(ByVal value As Integer)
            ' The comparison guards the whole notify, assign, notify sequence: assigning the value
            ' already held raises no events and leaves the change tracker untouched.
            If ((Me._D03序號 = value)  _
                        = false) Then
                ' PropertyChanging has to be raised before the field is overwritten, because the
                ' change tracker copies the original values at this point; raised after the
                ' assignment, it would record the new value as the original.
                Me.SendPropertyChanging
                Me._D03序號 = value
                ' The string passed here must match the property name exactly, since bindings and
                ' change listeners compare it against their own property names.
                Me.SendPropertyChanged("D03序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Int column with no key role in this mapping; its setter keeps the same compare, notify,
    ''' assign, notify order as D03序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D02序號", DBType:="Int NOT NULL")> _
    Public Property D02序號() As Integer
        Get
            Return Me._D02序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D02序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D02序號 = value
                Me.SendPropertyChanged("D02序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting 合圖雕 raises PropertyChanged for 合圖雕 only; the derived 類型 text changes with it, but no
    ''' event names 類型.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DBType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If ((Me._合圖雕 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The declared length of 30 is not checked by the setter; a longer string is accepted here and
    ''' meets the column limit only when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台名稱", DBType:="NVarChar(30) NOT NULL", CanBeNull:=false)> _
    Public Property 機台名稱() As String
        Get
            Return Me._機台名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so Nothing replacing
            ' Nothing counts as equal and raises nothing; the comparison is ordinal and
            ' case-sensitive, so "a" replacing "A" is a change.
            If (String.Equals(Me._機台名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._機台名稱 = value
                Me.SendPropertyChanged("機台名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An eight-character VarChar column, NOT NULL; the setter checks neither the length nor
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DBType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the two string columns above, 工作項目 allows NULL, so leaving it Nothing stores a
    ''' database NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作項目", DBType:="NVarChar(50)")> _
    Public Property 工作項目() As String
        Get
            Return Me._工作項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作項目, value) = false) Then
                Me.SendPropertyChanging
                Me._工作項目 = value
                Me.SendPropertyChanged("工作項目")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another TinyInt stored as a byte; no code in this class interprets its values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算價別", DBType:="TinyInt NOT NULL")> _
    Public Property 計算價別() As Byte
        Get
            Return Me._計算價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._計算價別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計算價別 = value
                Me.SendPropertyChanged("計算價別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 單位 is nullable like 工作項目, and its four-character limit is enforced only by the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DBType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    ''' <summary>
    ''' M1序號 is a plain Int column; the class declares no association attribute, so no related
    ''' object is loaded through it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DBType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter compares the full Date, time of day included, while the SQL Date type keeps no
    ''' time part, so two values that differ only in time count as a change here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用日期", DBType:="Date NOT NULL")> _
    Public Property 啟用日期() As Date
        Get
            Return Me._啟用日期
        End Get
        Set(ByVal value As Date)
            If ((Me._啟用日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._啟用日期 = value
                Me.SendPropertyChanged("啟用日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DBType:="SmallMoney NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores scale: setting 1.00 when the field holds 1.0 counts as
            ' equal, so no events fire and the field keeps 1.0.
            If ((Me._數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' P01 through P15 and B101 through B115 each repeat this pattern as a NOT NULL SmallMoney
    ''' column with its own field, so a change to the setter logic has to be made in all thirty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P01", DBType:="SmallMoney NOT NULL")> _
    Public Property P01() As Decimal
        Get
            Return Me._P01
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P01 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P01 = value
                Me.SendPropertyChanged("P01")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B101", DBType:="SmallMoney NOT NULL")> _
    Public Property B101() As Decimal
        Get
            Return Me._B101
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B101 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B101 = value
                Me.SendPropertyChanged("B101")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P02", DBType:="SmallMoney NOT NULL")> _
    Public Property P02() As Decimal
        Get
            Return Me._P02
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P02 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P02 = value
                Me.SendPropertyChanged("P02")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B102", DBType:="SmallMoney NOT NULL")> _
    Public Property B102() As Decimal
        Get
            Return Me._B102
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B102 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B102 = value
                Me.SendPropertyChanged("B102")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P03", DBType:="SmallMoney NOT NULL")> _
    Public Property P03() As Decimal
        Get
            Return Me._P03
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P03 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P03 = value
                Me.SendPropertyChanged("P03")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B103", DBType:="SmallMoney NOT NULL")> _
    Public Property B103() As Decimal
        Get
            Return Me._B103
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B103 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B103 = value
                Me.SendPropertyChanged("B103")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P04", DBType:="SmallMoney NOT NULL")> _
    Public Property P04() As Decimal
        Get
            Return Me._P04
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P04 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P04 = value
                Me.SendPropertyChanged("P04")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B104", DBType:="SmallMoney NOT NULL")> _
    Public Property B104() As Decimal
        Get
            Return Me._B104
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B104 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B104 = value
                Me.SendPropertyChanged("B104")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P05", DBType:="SmallMoney NOT NULL")> _
    Public Property P05() As Decimal
        Get
            Return Me._P05
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P05 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P05 = value
                Me.SendPropertyChanged("P05")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each P and B setter checks only for equality; negative values and zero pass through
    ''' unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B105", DBType:="SmallMoney NOT NULL")> _
    Public Property B105() As Decimal
        Get
            Return Me._B105
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B105 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B105 = value
                Me.SendPropertyChanged("B105")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P06", DBType:="SmallMoney NOT NULL")> _
    Public Property P06() As Decimal
        Get
            Return Me._P06
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P06 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P06 = value
                Me.SendPropertyChanged("P06")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B106", DBType:="SmallMoney NOT NULL")> _
    Public Property B106() As Decimal
        Get
            Return Me._B106
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B106 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B106 = value
                Me.SendPropertyChanged("B106")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P07", DBType:="SmallMoney NOT NULL")> _
    Public Property P07() As Decimal
        Get
            Return Me._P07
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P07 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P07 = value
                Me.SendPropertyChanged("P07")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B107", DBType:="SmallMoney NOT NULL")> _
    Public Property B107() As Decimal
        Get
            Return Me._B107
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B107 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B107 = value
                Me.SendPropertyChanged("B107")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P08", DBType:="SmallMoney NOT NULL")> _
    Public Property P08() As Decimal
        Get
            Return Me._P08
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P08 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P08 = value
                Me.SendPropertyChanged("P08")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B108", DBType:="SmallMoney NOT NULL")> _
    Public Property B108() As Decimal
        Get
            Return Me._B108
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B108 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B108 = value
                Me.SendPropertyChanged("B108")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P09", DBType:="SmallMoney NOT NULL")> _
    Public Property P09() As Decimal
        Get
            Return Me._P09
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P09 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P09 = value
                Me.SendPropertyChanged("P09")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B109", DBType:="SmallMoney NOT NULL")> _
    Public Property B109() As Decimal
        Get
            Return Me._B109
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B109 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B109 = value
                Me.SendPropertyChanged("B109")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P10", DBType:="SmallMoney NOT NULL")> _
    Public Property P10() As Decimal
        Get
            Return Me._P10
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P10 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P10 = value
                Me.SendPropertyChanged("P10")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B110", DBType:="SmallMoney NOT NULL")> _
    Public Property B110() As Decimal
        Get
            Return Me._B110
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B110 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B110 = value
                Me.SendPropertyChanged("B110")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P11", DBType:="SmallMoney NOT NULL")> _
    Public Property P11() As Decimal
        Get
            Return Me._P11
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P11 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P11 = value
                Me.SendPropertyChanged("P11")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B111", DBType:="SmallMoney NOT NULL")> _
    Public Property B111() As Decimal
        Get
            Return Me._B111
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B111 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B111 = value
                Me.SendPropertyChanged("B111")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P12", DBType:="SmallMoney NOT NULL")> _
    Public Property P12() As Decimal
        Get
            Return Me._P12
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P12 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P12 = value
                Me.SendPropertyChanged("P12")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B112", DBType:="SmallMoney NOT NULL")> _
    Public Property B112() As Decimal
        Get
            Return Me._B112
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B112 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B112 = value
                Me.SendPropertyChanged("B112")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P13", DBType:="SmallMoney NOT NULL")> _
    Public Property P13() As Decimal
        Get
            Return Me._P13
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P13 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P13 = value
                Me.SendPropertyChanged("P13")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like every column property here, B113 is read from the database through its field, so
    ''' loading a row raises no PropertyChanged for it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B113", DBType:="SmallMoney NOT NULL")> _
    Public Property B113() As Decimal
        Get
            Return Me._B113
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B113 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B113 = value
                Me.SendPropertyChanged("B113")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P14", DBType:="SmallMoney NOT NULL")> _
    Public Property P14() As Decimal
        Get
            Return Me._P14
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P14 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P14 = value
                Me.SendPropertyChanged("P14")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B114", DBType:="SmallMoney NOT NULL")> _
    Public Property B114() As Decimal
        Get
            Return Me._B114
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B114 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B114 = value
                Me.SendPropertyChanged("B114")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P15", DBType:="SmallMoney NOT NULL")> _
    Public Property P15() As Decimal
        Get
            Return Me._P15
        End Get
        Set(ByVal value As Decimal)
            If ((Me._P15 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P15 = value
                Me.SendPropertyChanged("P15")
            End If
        End Set
    End Property

    ''' <summary>
    ''' B115 is the last mapped column; a new column needs its field, an attribute whose Storage
    ''' names that field, and a setter that calls SendPropertyChanging before assigning.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B115", DBType:="SmallMoney NOT NULL")> _
    Public Property B115() As Decimal
        Get
            Return Me._B115
        End Get
        Set(ByVal value As Decimal)
            If ((Me._B115 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B115 = value
                Me.SendPropertyChanged("B115")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised with the shared empty-name arguments just before any column value changes.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a column value changes, carrying the property's name; the derived read-only
    ''' properties below never raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can add behaviour; an override that does not raise the event
    ''' keeps the LINQ to SQL change tracker from taking its copy of the original values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB generates for the event; it is
        ' Nothing while no handler is attached, and the check skips the raise in that case.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, D03價格V.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs is built on each call so that every event carries the name of
    ''' the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' 類型 is computed on each read and has no column attribute, so LINQ to SQL neither loads nor
    ''' saves it.
    ''' </summary>
    Public ReadOnly Property 類型() As String
        Get
            ' The byte is converted to EH_合圖雕 with CType and that result's ToString text is
            ' returned; the raw field is read, so the text follows 合圖雕 as soon as it is set.
            Return CType(Me._合圖雕, EH_合圖雕).ToString
        End Get
    End Property

    ''' <summary>
    ''' The sPnn properties format one P value with the custom pattern 0.####: at least one integer
    ''' digit, up to four decimals, no trailing zeros. So 12.5000 gives "12.5", 7 gives "7" and 0.25
    ''' gives "0.25", using the current culture's decimal separator. SmallMoney keeps four decimals,
    ''' so values read from the database lose no digits in this format.
    ''' </summary>
    Public ReadOnly Property sP01() As String
        Get
            Return P01.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP02() As String
        Get
            Return P02.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP03() As String
        Get
            Return P03.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP04() As String
        Get
            Return P04.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP05() As String
        Get
            Return P05.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP06() As String
        Get
            Return P06.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP07() As String
        Get
            Return P07.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP08() As String
        Get
            Return P08.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP09() As String
        Get
            Return P09.ToString("0.####")
        End Get
    End Property

    ''' <summary>
    ''' A zero P10 shows as "0", never as an empty string, because the pattern keeps one integer
    ''' digit.
    ''' </summary>
    Public ReadOnly Property sP10() As String
        Get
            Return P10.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP11() As String
        Get
            Return P11.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP12() As String
        Get
            Return P12.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP13() As String
        Get
            Return P13.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP14() As String
        Get
            Return P14.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property sP15() As String
        Get
            Return P15.ToString("0.####")
        End Get
    End Property

    ''' <summary>
    ''' The ssPnn properties put each P value above its paired B value, separated by a single
    ''' line-feed character (vbLf, not carriage return plus line feed); with P01 = 12.5 and B101 = 3
    ''' the result is "12.5", a line feed, then "3".
    ''' </summary>
    Public ReadOnly Property ssP01() As String
        Get
            Return P01.ToString("0.####") & vbLf & B101.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP02() As String
        Get
            Return P02.ToString("0.####") & vbLf & B102.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP03() As String
        Get
            Return P03.ToString("0.####") & vbLf & B103.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP04() As String
        Get
            Return P04.ToString("0.####") & vbLf & B104.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP05() As String
        Get
            Return P05.ToString("0.####") & vbLf & B105.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP06() As String
        Get
            Return P06.ToString("0.####") & vbLf & B106.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP07() As String
        Get
            Return P07.ToString("0.####") & vbLf & B107.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP08() As String
        Get
            Return P08.ToString("0.####") & vbLf & B108.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP09() As String
        Get
            Return P09.ToString("0.####") & vbLf & B109.ToString("0.####")
        End Get
    End Property

    ''' <summary>
    ''' Pairing is by number: ssP10 joins P10 with B110.
    ''' </summary>
    Public ReadOnly Property ssP10() As String
        Get
            Return P10.ToString("0.####") & vbLf & B110.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP11() As String
        Get
            Return P11.ToString("0.####") & vbLf & B111.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP12() As String
        Get
            Return P12.ToString("0.####") & vbLf & B112.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP13() As String
        Get
            Return P13.ToString("0.####") & vbLf & B113.ToString("0.####")
        End Get
    End Property

    Public ReadOnly Property ssP14() As String
        Get
            Return P14.ToString("0.####") & vbLf & B114.ToString("0.####")
        End Get
    End Property

    ''' <summary>
    ''' ssP15 closes the set; a sixteenth pair would need its own fields, mapped properties and
    ''' formatted properties added in the same pattern.
    ''' </summary>
    Public ReadOnly Property ssP15() As String
        Get
            Return P15.ToString("0.####") & vbLf & B115.ToString("0.####")
        End Get
    End Property

End Class
End Namespace
