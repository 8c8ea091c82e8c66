' Maps three SQL Server tables in the Gra schema to LINQ to SQL entity classes, with Column
' attributes naming each property's storage field and database type. Every mapped setter follows
' one pattern: if the new value equals the field, nothing happens; otherwise it raises
' PropertyChanging, writes the field, then raises PropertyChanged with the property name. A
' DataContext loading these entities writes column values straight into the private fields named
' by Storage, so loading raises no events, while later edits through the setters reach its change
' tracker and any bound controls through these events. Read-only properties without Column
' attributes build display text from mapped fields and are never saved.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC17
    ''' <summary>
    ''' Entity for table Gra.PP印品3分類3 with nine mapped columns keyed by PP序號, plus the unmapped 類型S,
    ''' which turns the byte in 合圖雕 into an EH_合圖雕 member name for display.
    ''' </summary>
    <Table(Name:="Gra.PP印品3分類3")> _
    Public Class PP印品3分類3
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field is named in its property's Column Storage string, and LINQ to SQL
        ''' fills it directly from query results; renaming a field means changing that Storage
        ''' string as well, or the mapping will no longer find it.
        ''' </summary>
        Private _PP序號 As Integer
        Private _項目 As String
        ''' <summary>
        ''' Holds the TinyInt column as a Byte, so values range from 0 to 255; 類型S reads this field
        ''' directly rather than going through the property.
        ''' </summary>
        Private _合圖雕 As Byte
        ''' <summary>
        ''' Nullable fields map the columns declared without NOT NULL; a database NULL arrives as a
        ''' Nullable with no value, not as zero.
        ''' </summary>
        Private _父PP序號 As Nullable(Of Integer)
        Private _階層數 As Nullable(Of Short)
        Private _順序 As Nullable(Of Long)
        Private _配方數 As Nullable(Of Integer)
        ''' <summary>
        ''' Plain Boolean because the Bit column is NOT NULL, so it never arrives empty and defaults
        ''' to False on a new entity.
        ''' </summary>
        Private _停用 As Boolean
        ''' <summary>
        ''' Stores the NVarChar(1) column as a single nullable character rather than a String.
        ''' </summary>
        Private _VW As Nullable(Of Char)

        Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared argument object with an empty property name serves every PropertyChanging
        ''' raise in this class, so no allocation happens per edit, but handlers cannot tell from it
        ''' which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)


        ''' <summary>
        ''' Primary key of this entity; LINQ to SQL uses it to identify the row when it builds
        ''' updates and deletes.
        ''' </summary>
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True)> _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                ' When the value equals the current one nothing happens, so assigning the same
                ' value again raises no events and bound controls are not told to refresh.
                If ((Me._PP序號 = value) _
                    = False) Then
                    ' PropertyChanging has to come before the field is written, so a change
                    ' tracker listening to it can still capture the old value; raising it after
                    ' the assignment would leave nothing to compare against.
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    ' PropertyChanged goes out only once the field holds the new value, so a
                    ' handler that re-reads the property sees the update.
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False declares that the column cannot hold NULL, so 項目 should be set to a
        ''' string before the entity is submitted; a new entity starts with Nothing here.
        ''' </summary>
        <Column(Storage:="_項目", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals handles Nothing on either side: Nothing to Nothing
                ' raises no events, while Nothing to any string does. The comparison is ordinal
                ' and case-sensitive, so changing only the letter case still counts as a change.
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte; this is the value that 類型S converts to an enum name.
        ''' </summary>
        <Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
        Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set(ByVal value As Byte)
                If ((Me._合圖雕 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._合圖雕 = value
                    Me.SendPropertyChanged("合圖雕")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable column of the same Int type as the PP序號 key; the setter below shows how empty
        ''' values are compared.
        ''' </summary>
        <Column(Storage:="_父PP序號", DbType:="Int")> _
        Public Property 父PP序號() As Nullable(Of Integer)
            Get
                Return Me._父PP序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable Equals treats two empty values as equal and an empty value as different
                ' from any number, so setting 5 when the field is empty raises both events, and
                ' setting Nothing when it is already empty raises none.
                If (Me._父PP序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._父PP序號 = value
                    Me.SendPropertyChanged("父PP序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallInt maps to Short, so values outside -32768 to 32767 cannot be stored here.
        ''' </summary>
        <Column(Storage:="_階層數", DbType:="SmallInt")> _
        Public Property 階層數() As Nullable(Of Short)
            Get
                Return Me._階層數
            End Get
            Set(ByVal value As Nullable(Of Short))
                If (Me._階層數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._階層數 = value
                    Me.SendPropertyChanged("階層數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' BigInt maps to Long; the same nullable comparison rule as 父PP序號 applies.
        ''' </summary>
        <Column(Storage:="_順序", DbType:="BigInt")> _
        Public Property 順序() As Nullable(Of Long)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Nullable(Of Long))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another nullable Int column; an empty value stays distinct from 0 in both the comparison
        ''' and the database.
        ''' </summary>
        <Column(Storage:="_配方數", DbType:="Int")> _
        Public Property 配方數() As Nullable(Of Integer)
            Get
                Return Me._配方數
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._配方數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._配方數 = value
                    Me.SendPropertyChanged("配方數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL, so unlike the nullable columns above this one always has a True or False
        ''' value.
        ''' </summary>
        <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set(ByVal value As Boolean)
                If ((Me._停用 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._停用 = value
                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The one-character NVarChar column surfaces as Nullable(Of Char); a NULL column value
        ''' leaves it without a value.
        ''' </summary>
        <Column(Storage:="_VW", DbType:="NVarChar(1)")> _
        Public Property VW() As Nullable(Of Char)
            Get
                Return Me._VW
            End Get
            Set(ByVal value As Nullable(Of Char))
                ' Char comparison through Nullable Equals is exact, so an upper- and lower-case
                ' letter count as different values and raise events.
                If (Me._VW.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._VW = value
                    Me.SendPropertyChanged("VW")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Overridable so a derived class can add behaviour. Raising is skipped when
        ''' PropertyChangingEvent, the delegate field Visual Basic generates behind the event, is
        ''' Nothing because no handler has subscribed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing notification, each call builds fresh arguments carrying the property
        ''' name, so handlers such as data binding can refresh just that property.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Repaint asks a property grid to redraw every value when this one changes, and Bindable
        ''' marks it for data binding; with no Column attribute it is never read from or written to
        ''' the table.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint)> _
       <Bindable(True)> _
        Public ReadOnly Property 類型S() As String
            Get
                ' Casts the stored byte to EH_合圖雕 and returns the member name. A byte with no
                ' matching member comes back as its digits, so a value of 200 with no such member
                ' yields "200".
                Return CType(_合圖雕, EH_合圖雕).ToString()
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Entity for table Gra.PA3合版價格. It holds a database-generated key 序, the PP序號, 啟用日期 and 數量
    ''' columns, and fifteen pairs of Money columns, P01 to P15 and B101 to B115. The read-only sPnn
    ''' and ssPnn properties turn those pairs into display text.
    ''' </summary>
    <Table(Name:="Gra.PA3合版價格")> _
    Public Class PA3合版價格
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Money columns are held as Decimal; SQL Server money keeps four decimal places, which
        ''' matches the four optional decimals used by the display properties further down.
        ''' </summary>
        Private _序 As Integer
        Private _PP序號 As Integer
        Private _啟用日期 As Date
        Private _數量 As Decimal
        Private _P01 As Decimal
        Private _P02 As Decimal
        Private _P03 As Decimal
        Private _P04 As Decimal
        Private _P05 As Decimal
        Private _P06 As Decimal
        Private _P07 As Decimal
        Private _P08 As Decimal
        Private _P09 As Decimal
        Private _P10 As Decimal
        Private _P11 As Decimal
        Private _P12 As Decimal
        Private _P13 As Decimal
        Private _P14 As Decimal
        Private _P15 As Decimal
        ''' <summary>
        ''' Each B1nn field pairs with the P field that has the same last two digits, B101 with P01
        ''' through B115 with P15, and the ssPnn properties rely on this pairing.
        ''' </summary>
        Private _B101 As Decimal
        Private _B102 As Decimal
        Private _B103 As Decimal
        Private _B104 As Decimal
        Private _B105 As Decimal
        Private _B106 As Decimal
        Private _B107 As Decimal
        Private _B108 As Decimal
        Private _B109 As Decimal
        Private _B110 As Decimal
        Private _B111 As Decimal
        Private _B112 As Decimal
        Private _B113 As Decimal
        Private _B114 As Decimal
        Private _B115 As Decimal

        Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This class keeps its own Shared empty-name argument object, separate from the one in
        ''' PP印品3分類3.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' IsDbGenerated tells LINQ to SQL to leave 序 out of the INSERT. AutoSync OnInsert makes it
        ''' read the generated identity back into _序 afterwards, so a new entity reports 0 here
        ''' until SubmitChanges has run.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Required Int with the same name and type as the key of PP印品3分類3, but no association
        ''' attribute links the two classes, so matching rows is left to the queries that compare
        ''' these values.
        ''' </summary>
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL")> _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic's = on Date compares the full DateTime, time of day included, so a value
        ''' differing only in its time part still raises events, even though the Date column stores
        ''' only the day.
        ''' </summary>
        <Column(Storage:="_啟用日期", DbType:="Date NOT NULL")> _
        Public Property 啟用日期() As Date
            Get
                Return Me._啟用日期
            End Get
            Set(ByVal value As Date)
                If ((Me._啟用日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._啟用日期 = value
                    Me.SendPropertyChanged("啟用日期")
                End If
            End Set
        End Property
        ''' <summary>
        ''' 數量 uses the same Money mapping as the P and B columns, so it can also carry up to four
        ''' decimal places.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores trailing zeros, so assigning 10.00 when the field holds
                ' 10 raises no events.
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' P01 through P15 share the same Money mapping and setter pattern; each column is stored
        ''' on its own, with no check against the others.
        ''' </summary>
        <Column(Storage:="_P01", DbType:="Money NOT NULL")> _
        Public Property P01() As Decimal
            Get
                Return Me._P01
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P01 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P01 = value
                    Me.SendPropertyChanged("P01")
                End If
            End Set
        End Property
        <Column(Storage:="_P02", DbType:="Money NOT NULL")> _
        Public Property P02() As Decimal
            Get
                Return Me._P02
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P02 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P02 = value
                    Me.SendPropertyChanged("P02")
                End If
            End Set
        End Property
        <Column(Storage:="_P03", DbType:="Money NOT NULL")> _
        Public Property P03() As Decimal
            Get
                Return Me._P03
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P03 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P03 = value
                    Me.SendPropertyChanged("P03")
                End If
            End Set
        End Property
        <Column(Storage:="_P04", DbType:="Money NOT NULL")> _
        Public Property P04() As Decimal
            Get
                Return Me._P04
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P04 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P04 = value
                    Me.SendPropertyChanged("P04")
                End If
            End Set
        End Property
        <Column(Storage:="_P05", DbType:="Money NOT NULL")> _
        Public Property P05() As Decimal
            Get
                Return Me._P05
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P05 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P05 = value
                    Me.SendPropertyChanged("P05")
                End If
            End Set
        End Property
        <Column(Storage:="_P06", DbType:="Money NOT NULL")> _
        Public Property P06() As Decimal
            Get
                Return Me._P06
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P06 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P06 = value
                    Me.SendPropertyChanged("P06")
                End If
            End Set
        End Property
        <Column(Storage:="_P07", DbType:="Money NOT NULL")> _
        Public Property P07() As Decimal
            Get
                Return Me._P07
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P07 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P07 = value
                    Me.SendPropertyChanged("P07")
                End If
            End Set
        End Property
        <Column(Storage:="_P08", DbType:="Money NOT NULL")> _
        Public Property P08() As Decimal
            Get
                Return Me._P08
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P08 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P08 = value
                    Me.SendPropertyChanged("P08")
                End If
            End Set
        End Property
        <Column(Storage:="_P09", DbType:="Money NOT NULL")> _
        Public Property P09() As Decimal
            Get
                Return Me._P09
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P09 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P09 = value
                    Me.SendPropertyChanged("P09")
                End If
            End Set
        End Property
        <Column(Storage:="_P10", DbType:="Money NOT NULL")> _
        Public Property P10() As Decimal
            Get
                Return Me._P10
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P10 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P10 = value
                    Me.SendPropertyChanged("P10")
                End If
            End Set
        End Property
        <Column(Storage:="_P11", DbType:="Money NOT NULL")> _
        Public Property P11() As Decimal
            Get
                Return Me._P11
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P11 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P11 = value
                    Me.SendPropertyChanged("P11")
                End If
            End Set
        End Property
        <Column(Storage:="_P12", DbType:="Money NOT NULL")> _
        Public Property P12() As Decimal
            Get
                Return Me._P12
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P12 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P12 = value
                    Me.SendPropertyChanged("P12")
                End If
            End Set
        End Property
        <Column(Storage:="_P13", DbType:="Money NOT NULL")> _
        Public Property P13() As Decimal
            Get
                Return Me._P13
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P13 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P13 = value
                    Me.SendPropertyChanged("P13")
                End If
            End Set
        End Property
        <Column(Storage:="_P14", DbType:="Money NOT NULL")> _
        Public Property P14() As Decimal
            Get
                Return Me._P14
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P14 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P14 = value
                    Me.SendPropertyChanged("P14")
                End If
            End Set
        End Property
        ''' <summary>
        ''' P15 is the last of the fifteen P columns. A sixteenth would need its own field, a mapped
        ''' property, matching sP16 and ssP16 properties, and a B116 partner.
        ''' </summary>
        <Column(Storage:="_P15", DbType:="Money NOT NULL")> _
        Public Property P15() As Decimal
            Get
                Return Me._P15
            End Get
            Set(ByVal value As Decimal)
                If ((Me._P15 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._P15 = value
                    Me.SendPropertyChanged("P15")
                End If
            End Set
        End Property
        ''' <summary>
        ''' B101 starts the second set of fifteen Money columns, numbered 101 to 115 rather than 01
        ''' to 15, using the same setter pattern as the P columns.
        ''' </summary>
        <Column(Storage:="_B101", DbType:="Money NOT NULL")> _
        Public Property B101() As Decimal
            Get
                Return Me._B101
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B101 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B101 = value
                    Me.SendPropertyChanged("B101")
                End If
            End Set
        End Property
        <Column(Storage:="_B102", DbType:="Money NOT NULL")> _
        Public Property B102() As Decimal
            Get
                Return Me._B102
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B102 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B102 = value
                    Me.SendPropertyChanged("B102")
                End If
            End Set
        End Property
        <Column(Storage:="_B103", DbType:="Money NOT NULL")> _
        Public Property B103() As Decimal
            Get
                Return Me._B103
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B103 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B103 = value
                    Me.SendPropertyChanged("B103")
                End If
            End Set
        End Property
        <Column(Storage:="_B104", DbType:="Money NOT NULL")> _
        Public Property B104() As Decimal
            Get
                Return Me._B104
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B104 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B104 = value
                    Me.SendPropertyChanged("B104")
                End If
            End Set
        End Property
        <Column(Storage:="_B105", DbType:="Money NOT NULL")> _
        Public Property B105() As Decimal
            Get
                Return Me._B105
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B105 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B105 = value
                    Me.SendPropertyChanged("B105")
                End If
            End Set
        End Property
        <Column(Storage:="_B106", DbType:="Money NOT NULL")> _
        Public Property B106() As Decimal
            Get
                Return Me._B106
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B106 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B106 = value
                    Me.SendPropertyChanged("B106")
                End If
            End Set
        End Property
        <Column(Storage:="_B107", DbType:="Money NOT NULL")> _
        Public Property B107() As Decimal
            Get
                Return Me._B107
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B107 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B107 = value
                    Me.SendPropertyChanged("B107")
                End If
            End Set
        End Property
        <Column(Storage:="_B108", DbType:="Money NOT NULL")> _
        Public Property B108() As Decimal
            Get
                Return Me._B108
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B108 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B108 = value
                    Me.SendPropertyChanged("B108")
                End If
            End Set
        End Property
        <Column(Storage:="_B109", DbType:="Money NOT NULL")> _
        Public Property B109() As Decimal
            Get
                Return Me._B109
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B109 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B109 = value
                    Me.SendPropertyChanged("B109")
                End If
            End Set
        End Property
        <Column(Storage:="_B110", DbType:="Money NOT NULL")> _
        Public Property B110() As Decimal
            Get
                Return Me._B110
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B110 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B110 = value
                    Me.SendPropertyChanged("B110")
                End If
            End Set
        End Property
        <Column(Storage:="_B111", DbType:="Money NOT NULL")> _
        Public Property B111() As Decimal
            Get
                Return Me._B111
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B111 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B111 = value
                    Me.SendPropertyChanged("B111")
                End If
            End Set
        End Property
        <Column(Storage:="_B112", DbType:="Money NOT NULL")> _
        Public Property B112() As Decimal
            Get
                Return Me._B112
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B112 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B112 = value
                    Me.SendPropertyChanged("B112")
                End If
            End Set
        End Property
        <Column(Storage:="_B113", DbType:="Money NOT NULL")> _
        Public Property B113() As Decimal
            Get
                Return Me._B113
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B113 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B113 = value
                    Me.SendPropertyChanged("B113")
                End If
            End Set
        End Property
        <Column(Storage:="_B114", DbType:="Money NOT NULL")> _
        Public Property B114() As Decimal
            Get
                Return Me._B114
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B114 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B114 = value
                    Me.SendPropertyChanged("B114")
                End If
            End Set
        End Property
        ''' <summary>
        ''' B115 closes the B set; its display partner is P15 in ssP15.
        ''' </summary>
        <Column(Storage:="_B115", DbType:="Money NOT NULL")> _
        Public Property B115() As Decimal
            Get
                Return Me._B115
            End Get
            Set(ByVal value As Decimal)
                If ((Me._B115 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B115 = value
                    Me.SendPropertyChanged("B115")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same notification helpers as in PP印品3分類3, repeated per class because each class declares
        ''' its own events and shared arguments.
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
        ''' sP01 to sP15 format each P value as text without changing anything. The pattern "0.####"
        ''' keeps at least one integer digit and at most four decimals, dropping trailing zeros, so
        ''' 12.5000 gives "12.5", 3 gives "3", and 0.12345 rounds to "0.1235".
        ''' </summary>
        Public ReadOnly Property sP01() As String
            Get
                ' ToString with only a format string uses the current culture, so the decimal
                ' separator follows the machine's regional settings.
                Return Me.P01.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP02() As String
            Get
                Return Me.P02.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP03() As String
            Get
                Return Me.P03.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP04() As String
            Get
                Return Me.P04.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP05() As String
            Get
                Return Me.P05.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP06() As String
            Get
                Return Me.P06.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP07() As String
            Get
                Return Me.P07.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP08() As String
            Get
                Return Me.P08.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP09() As String
            Get
                Return Me.P09.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP10() As String
            Get
                Return Me.P10.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP11() As String
            Get
                Return Me.P11.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP12() As String
            Get
                Return Me.P12.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP13() As String
            Get
                Return Me.P13.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP14() As String
            Get
                Return Me.P14.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property sP15() As String
            Get
                Return Me.P15.ToString("0.####")
            End Get
        End Property
        ''' <summary>
        ''' ssP01 to ssP15 place a P value above its matching B value, joined by a line feed. With
        ''' P01 = 12.5 and B101 = 3, the result is "12.5", a line feed, then "3", which shows as two
        ''' lines in a multi-line cell.
        ''' </summary>
        Public ReadOnly Property ssP01() As String
            Get
                ' vbLf is a single line-feed character, not a carriage return plus line feed, so
                ' whatever displays this text must treat a lone LF as a line break.
                Return Me.P01.ToString("0.####") & vbLf & Me.B101.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP02() As String
            Get
                Return Me.P02.ToString("0.####") & vbLf & Me.B102.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP03() As String
            Get
                Return Me.P03.ToString("0.####") & vbLf & Me.B103.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP04() As String
            Get
                Return Me.P04.ToString("0.####") & vbLf & Me.B104.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP05() As String
            Get
                Return Me.P05.ToString("0.####") & vbLf & Me.B105.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP06() As String
            Get
                Return Me.P06.ToString("0.####") & vbLf & Me.B106.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP07() As String
            Get
                Return Me.P07.ToString("0.####") & vbLf & Me.B107.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP08() As String
            Get
                Return Me.P08.ToString("0.####") & vbLf & Me.B108.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP09() As String
            Get
                Return Me.P09.ToString("0.####") & vbLf & Me.B109.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP10() As String
            Get
                Return Me.P10.ToString("0.####") & vbLf & Me.B110.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP11() As String
            Get
                Return Me.P11.ToString("0.####") & vbLf & Me.B111.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP12() As String
            Get
                Return Me.P12.ToString("0.####") & vbLf & Me.B112.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP13() As String
            Get
                Return Me.P13.ToString("0.####") & vbLf & Me.B113.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP14() As String
            Get
                Return Me.P14.ToString("0.####") & vbLf & Me.B114.ToString("0.####")
            End Get
        End Property
        Public ReadOnly Property ssP15() As String
            Get
                ' Last of the pairs, combining P15 with B115 in the same two-line layout.
                Return Me.P15.ToString("0.####") & vbLf & Me.B115.ToString("0.####")
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Entity for table Gra.PA3轉換商品: a generated key 序, a PP序號 value, two Money quantities, 數量 and
    ''' 轉換數量, and the integer 轉換模數. Unlike the other two classes, it has no derived display
    ''' properties.
    ''' </summary>
    <Table(Name:="Gra.PA3轉換商品")> _
    Public Class PA3轉換商品
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private _序 As Integer
        Private _PP序號 As Integer
        Private _數量 As Decimal
        Private _轉換數量 As Decimal
        Private _轉換模數 As Integer

        Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Generated key mapped exactly like 序 in PA3合版價格: left out of inserts and filled in by
        ''' AutoSync once the insert completes.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same required PP序號 column as in PA3合版價格, again with no association attribute tying it to
        ''' PP印品3分類3.
        ''' </summary>
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL")> _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property
        <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' 轉換數量 and 數量 are independent columns here; this class computes neither from the other.
        ''' </summary>
        <Column(Storage:="_轉換數量", DbType:="Money NOT NULL")> _
        Public Property 轉換數量() As Decimal
            Get
                Return Me._轉換數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._轉換數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._轉換數量 = value
                    Me.SendPropertyChanged("轉換數量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Int NOT NULL, so 轉換模數 is 0 on a new entity unless assigned, and nothing here checks its
        ''' sign or range.
        ''' </summary>
        <Column(Storage:="_轉換模數", DbType:="Int NOT NULL")> _
        Public Property 轉換模數() As Integer
            Get
                Return Me._轉換模數
            End Get
            Set(ByVal value As Integer)
                If ((Me._轉換模數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._轉換模數 = value
                    Me.SendPropertyChanged("轉換模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' These are the same notification helpers as in the other two classes. A derived class
        ''' that overrides them must still raise the events, or the change tracker and bound
        ''' controls will no longer hear about edits.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Builds a new argument object on every call so the property name travels with each
        ''' change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class
End Namespace
