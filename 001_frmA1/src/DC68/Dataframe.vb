' Maps rows of several Acc32 database objects to plain classes for LINQ to SQL, so that a
' DataContext query can materialize them into lists for display. Each class follows the same
' pattern: a private field holds each column's value, a Column attribute names that field as
' Storage, and a public property wraps it with a setter that assigns only when the value differs.
' Several classes add read-only properties that derive text or totals from the mapped fields,
' using IsNull, the Data_東莞_ lookups and the EI_ enums imported from Vic.VFunction. VF45待收月結 also
' carries unmapped, writable fields that exist only in memory for the lifetime of each object.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports Vic.VFunction

Namespace DC68
    ''' <summary>
    ''' The Table attribute binds this class to Acc32.VF24客戶年度X. No Column in the class sets
    ''' IsPrimaryKey, so LINQ to SQL can read these rows but will refuse to insert, update or delete
    ''' them through this type.
    ''' </summary>
    <Table(Name:="Acc32.VF24客戶年度X")> _
 Public Class VF24客戶年度X
        ''' <summary>
        ''' Because the Column attribute below names this field as Storage, LINQ to SQL writes the
        ''' field directly when it materializes a row and does not call the property setter.
        ''' </summary>
        Private _年 As String
        ''' <summary>
        ''' Char(4) is fixed length, so SQL Server pads a shorter stored value with trailing spaces
        ''' and the string comes back padded to four characters.
        ''' </summary>
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals compares ordinally and accepts Nothing on either side,
                ' so two Nothing values count as equal. The setter raises no change event, so this
                ' guard only skips a redundant assignment.
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property
        Private _客戶代號 As String
        ''' <summary>
        ''' CanBeNull:=False tells LINQ to SQL that this column may not hold NULL, even though a
        ''' String field can hold Nothing in memory.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._客戶代號, value) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        Private _客戶簡稱 As String
        ''' <summary>
        ''' NVarChar holds Unicode text, while the code column above is VarChar. Twelve characters
        ''' is the limit the database enforces.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._客戶簡稱, value) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        Private _支付方式 As String
        <Column(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._支付方式, value) Then
                    Me._支付方式 = value
                End If
            End Set
        End Property
        Private _币別 As String
        ''' <summary>
        ''' Unlike the key columns above, this VarChar(3) column has no NOT NULL, so the property
        ''' can come back as Nothing.
        ''' </summary>
        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._币別, value) Then
                    Me._币別 = value
                End If
            End Set
        End Property
        Private _分帳 As Integer
        ''' <summary>
        ''' An Integer cannot be Nothing, so a row without a value here would fail to materialize. A
        ''' new object that was never loaded holds 0.
        ''' </summary>
        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If Not (Me._分帳 = value) Then
                    Me._分帳 = value
                End If
            End Set
        End Property
        Private _稅別 As Byte
        ''' <summary>
        ''' TinyInt maps to Byte, so only values from 0 to 255 fit here.
        ''' </summary>
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If Not (Me._稅別 = value) Then
                    Me._稅別 = value
                End If
            End Set
        End Property
        Private _稅率 As Decimal
        ''' <summary>
        ''' Decimal(5,2) keeps two digits after the point and three before it, so the largest value
        ''' the column holds is 999.99.
        ''' </summary>
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If Not ((Me._稅率) = value) Then
                    Me._稅率 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable(Of Integer) lets the Int column come back empty instead of failing the load the
        ''' way a plain Integer would.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)
        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals treats two empty values as equal and otherwise compares the
                ' wrapped values. A change from empty to 0 therefore still counts as a difference
                ' and is stored.
                If Not (Me._笔数.Equals(value)) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        Private _請款金額 As System.Nullable(Of Decimal)
        ''' <summary>
        ''' The Money column maps to Decimal, which keeps its four fractional digits exactly, unlike
        ''' the Float columns below that map to Double.
        ''' </summary>
        <Column(Storage:="_請款金額", DbType:="Money")> _
        Public Property 請款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not (Me._請款金額.Equals(value)) Then
                    Me._請款金額 = value
                End If
            End Set
        End Property
        Private _未稅 As System.Nullable(Of Double)
        <Column(Storage:="_未稅", DbType:="Float")> _
        Public Property 未稅() As System.Nullable(Of Double)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅.Equals(value)) Then
                    Me._未稅 = value
                End If
            End Set
        End Property
        Private _稅额 As System.Nullable(Of Double)
        <Column(Storage:="_稅额", DbType:="Float")> _
        Public Property 稅额() As System.Nullable(Of Double)
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额.Equals(value)) Then
                    Me._稅额 = value
                End If
            End Set
        End Property
        Private _未稅RMB As System.Nullable(Of Double)
        ''' <summary>
        ''' This value and 稅额RMB below are the two inputs that 总额RMB adds together further down.
        ''' </summary>
        <Column(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅RMB.Equals(value)) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property
        Private _稅额RMB As System.Nullable(Of Double)
        <Column(Storage:="_稅额RMB", DbType:="Float")> _
        Public Property 稅额RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额RMB.Equals(value)) Then
                    Me._稅额RMB = value
                End If
            End Set
        End Property

        '------請款客戶別
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Passes the loaded 客戶代號 to Data_東莞_客戶代號_X from Vic.VFunction and returns whatever
                ' that call produces. Nothing is cached, so each read, including each grid
                ' repaint, calls it again.
                Return Data_東莞_客戶代號_X(Me.客戶代號)
            End Get
        End Property
        ''' <summary>
        ''' Bindable(True) marks the property as usable in data binding. RefreshProperties.Repaint
        ''' asks a designer or property view to repaint when the value changes.
        ''' </summary>
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' The lookup receives both the code and the short name stored in the row, so it
                ' has the row's own name available alongside the code.
                Return Data_東莞_客戶簡稱_X(Me.客戶代號, Me.客戶簡稱)
            End Get
        End Property
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 总额RMB() As Double
            Get
                ' Each part goes through IsNull with 0.0 as the second argument before the two are
                ' added as Doubles. For example, 未稅RMB = 100.5 and 稅额RMB = 17.0 give 117.5.
                Return IsNull(Me.未稅RMB, 0.0) + IsNull(Me.稅额RMB, 0.0)
            End Get
        End Property
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.Repaint)> _
                Public ReadOnly Property 支付方式S() As String
            Get
                ' Val reads the leading number from the string and returns 0 for text that does
                ' not start with a digit, so "2" gives 2 and "" gives 0. CType rounds that Double
                ' to the nearest whole number and turns it into EI_付款政策. ToString then returns the
                ' matching member name, or the bare number as text if no member has that value.
                Return CType(Val(IsNull(Me.支付方式, "")), EI_付款政策).ToString
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Maps Acc32.VF25分帳月份. It has the same amount columns as VF24 but no customer columns, and its
    ''' rows are identified by 年, 年月, 應收月份 and 分帳 instead.
    ''' </summary>
    <Table(Name:="Acc32.VF25分帳月份")> _
Public Class VF25分帳月份
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property
        Private _年月 As String
        ''' <summary>
        ''' Char(7) is fixed length, so a shorter value is read back padded with trailing spaces to
        ''' seven characters.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月, value) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        Private _應收月份 As String
        ''' <summary>
        ''' Declared NOT NULL with CanBeNull:=False, unlike 年 and 年月 above, which may come back as
        ''' Nothing.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._應收月份, value) Then
                    Me._應收月份 = value
                End If
            End Set
        End Property
        Private _分帳 As Integer
        ''' <summary>
        ''' This integer is the value that 分账S below converts into an EI_訂單分帳 name.
        ''' </summary>
        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If Not (Me._分帳 = value) Then
                    Me._分帳 = value
                End If
            End Set
        End Property
        Private _笔数 As System.Nullable(Of Integer)
        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not (Me._笔数.Equals(value)) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        Private _請款金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_請款金額", DbType:="Money")> _
        Public Property 請款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not (Me._請款金額.Equals(value)) Then
                    Me._請款金額 = value
                End If
            End Set
        End Property
        Private _未稅 As System.Nullable(Of Double)
        <Column(Storage:="_未稅", DbType:="Float")> _
        Public Property 未稅() As System.Nullable(Of Double)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅.Equals(value)) Then
                    Me._未稅 = value
                End If
            End Set
        End Property
        Private _稅额 As System.Nullable(Of Double)
        <Column(Storage:="_稅额", DbType:="Float")> _
        Public Property 稅额() As System.Nullable(Of Double)
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额.Equals(value)) Then
                    Me._稅额 = value
                End If
            End Set
        End Property
        Private _未稅RMB As System.Nullable(Of Double)
        <Column(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅RMB.Equals(value)) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property
        Private _稅额RMB As System.Nullable(Of Double)
        <Column(Storage:="_稅额RMB", DbType:="Float")> _
        Public Property 稅额RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额RMB.Equals(value)) Then
                    Me._稅额RMB = value
                End If
            End Set
        End Property
        <Bindable(True)> _
           <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 分账S() As String
            Get
                ' Reads the backing field directly and casts the Integer to EI_訂單分帳. For example,
                ' if 2 matches a member, the result is that member's name; if no member matches,
                ' the result is "2".
                Return CType(Me._分帳, EI_訂單分帳).ToString
            End Get
        End Property

        <Bindable(True)> _
          <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 总额RMB() As Double
            Get
                ' Computed here from the two RMB parts in the same way as VF24客戶年度X.总额RMB, because
                ' this object maps no stored total column.
                Return IsNull(Me.未稅RMB, 0.0) + IsNull(Me.稅额RMB, 0.0)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Maps Acc32.VF26分帳年度. It has the same amount columns and derived properties as VF25分帳月份, but
    ''' its rows are identified only by 年 and 分帳.
    ''' </summary>
    <Table(Name:="Acc32.VF26分帳年度")> _
Public Class VF26分帳年度
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property
        Private _分帳 As Integer
        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If Not (Me._分帳 = value) Then
                    Me._分帳 = value
                End If
            End Set
        End Property
        Private _笔数 As System.Nullable(Of Integer)
        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not (Me._笔数.Equals(value)) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        Private _請款金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_請款金額", DbType:="Money")> _
        Public Property 請款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not (Me._請款金額.Equals(value)) Then
                    Me._請款金額 = value
                End If
            End Set
        End Property
        Private _未稅 As System.Nullable(Of Double)
        <Column(Storage:="_未稅", DbType:="Float")> _
        Public Property 未稅() As System.Nullable(Of Double)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅.Equals(value)) Then
                    Me._未稅 = value
                End If
            End Set
        End Property
        Private _稅额 As System.Nullable(Of Double)
        <Column(Storage:="_稅额", DbType:="Float")> _
        Public Property 稅额() As System.Nullable(Of Double)
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额.Equals(value)) Then
                    Me._稅额 = value
                End If
            End Set
        End Property
        Private _未稅RMB As System.Nullable(Of Double)
        <Column(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅RMB.Equals(value)) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property
        Private _稅额RMB As System.Nullable(Of Double)
        <Column(Storage:="_稅额RMB", DbType:="Float")> _
        Public Property 稅额RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额RMB.Equals(value)) Then
                    Me._稅额RMB = value
                End If
            End Set
        End Property
        <Bindable(True)> _
           <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 分账S() As String
            Get
                ' Uses the same enum conversion as VF25分帳月份.分账S, so an undefined 分帳 value shows as
                ' its number.
                Return CType(Me._分帳, EI_訂單分帳).ToString
            End Get
        End Property
        <Bindable(True)> _
          <RefreshProperties(RefreshProperties.Repaint)> _
       Public ReadOnly Property 总额RMB() As Double
            Get
                ' The sum is computed in memory from the two mapped RMB parts. Neither input is
                ' changed by the read.
                Return IsNull(Me.未稅RMB, 0.0) + IsNull(Me.稅额RMB, 0.0)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Maps Acc32.VG112到貨月結. Its identifying columns are vendor-based (廠商代號, 廠商簡稱) instead of
    ''' customer-based. It stores both totals as mapped columns and defines no derived properties.
    ''' </summary>
    <Table(Name:="Acc32.VG112到貨月結")> _
Public Class VG112到貨月結
        Private _年 As String
        ''' <summary>
        ''' Unlike the Char(4) 年 columns in the other classes, this one is VarChar(6), so no padding
        ''' is added and up to six characters can come back.
        ''' </summary>
        <Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property
        Private _年月 As String
        ''' <summary>
        ''' VarChar(11) here, compared with Char(7) for 年月 elsewhere, so values of different lengths
        ''' are returned without trailing spaces.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="VarChar(11)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月, value) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        Private _應付月份 As String
        ''' <summary>
        ''' This Char(4) column has no NOT NULL, so 應付月份 may be Nothing, whereas 應收月份 in the other
        ''' classes is declared non-null.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._應付月份, value) Then
                    Me._應付月份 = value
                End If
            End Set
        End Property
        Private _廠商代號 As String
        ''' <summary>
        ''' Nullable in the database, unlike 客戶代號, which is declared NOT NULL with CanBeNull:=False
        ''' in VF24 and VF45.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商代號, value) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        Private _廠商簡稱 As String
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商簡稱, value) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
        Private _币別 As String
        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._币別, value) Then
                    Me._币別 = value
                End If
            End Set
        End Property
        Private _匯率 As System.Nullable(Of Single)
        ''' <summary>
        ''' Real maps to Single. Wrapping it in Nullable lets a row with no rate load, instead of
        ''' failing as the non-nullable 匯率 in VF45待收月結 would.
        ''' </summary>
        <Column(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率() As System.Nullable(Of Single)
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As System.Nullable(Of Single))
                If Not (Me._匯率.Equals(value)) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
        Private _分帳 As Char
        ''' <summary>
        ''' The VarChar(1) column is mapped to a Char rather than an Integer as in the other
        ''' classes, so LINQ to SQL converts between the one-character string and the Char.
        ''' </summary>
        <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
        Public Property 分帳() As Char
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Char)
                ' Compares two Char values, so the guard works the same way as the Integer
                ' versions elsewhere.
                If Not (Me._分帳 = value) Then
                    Me._分帳 = value
                End If
            End Set
        End Property
        Private _稅別 As Byte
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If Not (Me._稅別 = value) Then
                    Me._稅別 = value
                End If
            End Set
        End Property
        Private _稅率 As Decimal
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                ' In Visual Basic, Not binds more loosely than =, so this line is evaluated as Not
                ' (Me._稅率 = value), the same test the other setters write with outer parentheses.
                If Not (Me._稅率) = value Then
                    Me._稅率 = value
                End If
            End Set
        End Property
        Private _笔数 As System.Nullable(Of Integer)
        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not (Me._笔数.Equals(value)) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        Private _到貨金額 As System.Nullable(Of Decimal)
        ''' <summary>
        ''' Money maps to Nullable(Of Decimal). It plays the same role in this class that 請款金額 plays
        ''' in the customer-based classes.
        ''' </summary>
        <Column(Storage:="_到貨金額", DbType:="Money")> _
        Public Property 到貨金額() As System.Nullable(Of Decimal)
            Get
                Return Me._到貨金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not (Me._到貨金額.Equals(value)) Then
                    Me._到貨金額 = value
                End If
            End Set
        End Property
        Private _未稅 As System.Nullable(Of Double)
        <Column(Storage:="_未稅", DbType:="Float")> _
        Public Property 未稅() As System.Nullable(Of Double)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅.Equals(value)) Then
                    Me._未稅 = value
                End If
            End Set
        End Property
        Private _稅额 As System.Nullable(Of Double)
        <Column(Storage:="_稅额", DbType:="Float")> _
        Public Property 稅额() As System.Nullable(Of Double)
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额.Equals(value)) Then
                    Me._稅额 = value
                End If
            End Set
        End Property
        Private _总额 As System.Nullable(Of Double)
        ''' <summary>
        ''' Stored as a mapped column, so its value comes from the database as loaded and is not
        ''' recomputed from 未稅 and 稅额 in memory.
        ''' </summary>
        <Column(Storage:="_总额", DbType:="Float")> _
        Public Property 总额() As System.Nullable(Of Double)
            Get
                Return Me._总额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._总额.Equals(value)) Then
                    Me._总额 = value
                End If
            End Set
        End Property
        Private _未稅RMB As System.Nullable(Of Double)
        <Column(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._未稅RMB.Equals(value)) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property
        Private _稅额RMB As System.Nullable(Of Double)
        <Column(Storage:="_稅额RMB", DbType:="Float")> _
        Public Property 稅额RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._稅额RMB.Equals(value)) Then
                    Me._稅额RMB = value
                End If
            End Set
        End Property
        Private _总额RMB As System.Nullable(Of Double)
        ''' <summary>
        ''' A read-write mapped column in this class, whereas VF24, VF25 and VF26 expose 总额RMB only
        ''' as a read-only sum of 未稅RMB and 稅额RMB.
        ''' </summary>
        <Column(Storage:="_总额RMB", DbType:="Float")> _
        Public Property 总额RMB() As System.Nullable(Of Double)
            Get
                Return Me._总额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not (Me._总额RMB.Equals(value)) Then
                    Me._总额RMB = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps Acc32.VF45待收月結. Its amount columns are non-nullable Single values. After the mapped
    ''' columns, it adds four unmapped properties (选, 沖銷金額, 折讓金額, 折讓原因) that keep per-row input in
    ''' memory only.
    ''' </summary>
    <Table(Name:="Acc32.VF45待收月結")> _
Public Class VF45待收月結
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property
        Private _年月 As String
        <Column(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月, value) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        Private _應收月份 As String
        ''' <summary>
        ''' Declared NOT NULL with CanBeNull:=False, as in VF25分帳月份.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._應收月份, value) Then
                    Me._應收月份 = value
                End If
            End Set
        End Property
        Private _客戶代號 As String
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._客戶代號, value) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        Private _客戶簡稱 As String
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._客戶簡稱, value) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        Private _簡稱合 As String
        ''' <summary>
        ''' A second NVarChar(12) short-name column beside 客戶簡稱. It is also declared NOT NULL.
        ''' </summary>
        <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱合() As String
            Get
                Return Me._簡稱合
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._簡稱合, value) Then
                    Me._簡稱合 = value
                End If
            End Set
        End Property
        Private _币別 As String
        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._币別, value) Then
                    Me._币別 = value
                End If
            End Set
        End Property
        Private _匯率 As Single
        ''' <summary>
        ''' Real NOT NULL maps to a plain Single here. Any row where the column is NULL would fail
        ''' to load, unlike the Nullable(Of Single) 匯率 in VG112到貨月結.
        ''' </summary>
        <Column(Storage:="_匯率", DbType:="Real NOT NULL")> _
        Public Property 匯率() As Single
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As Single)
                If Not (Me._匯率 = value) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
        Private _分帳 As Integer
        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If Not (Me._分帳 = value) Then
                    Me._分帳 = value
                End If
            End Set
        End Property
        Private _稅別 As Byte
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If Not (Me._稅別 = value) Then
                    Me._稅別 = value
                End If
            End Set
        End Property
        Private _稅率 As Decimal
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If Not ((Me._稅率) = value) Then
                    Me._稅率 = value
                End If
            End Set
        End Property
        Private _請款金額 As Single
        ''' <summary>
        ''' The amount columns in this class are Real NOT NULL mapped to Single, which keeps about
        ''' seven significant digits. For example, 12345678.91 is held as 12345679.
        ''' </summary>
        <Column(Storage:="_請款金額", DbType:="Real NOT NULL")> _
        Public Property 請款金額() As Single
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As Single)
                If Not (Me._請款金額 = value) Then
                    Me._請款金額 = value
                End If
            End Set
        End Property
        Private _未稅 As Single
        <Column(Storage:="_未稅", DbType:="Real NOT NULL")> _
        Public Property 未稅() As Single
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As Single)
                If Not (Me._未稅 = value) Then
                    Me._未稅 = value
                End If
            End Set
        End Property
        Private _稅额 As Single
        <Column(Storage:="_稅额", DbType:="Real NOT NULL")> _
        Public Property 稅额() As Single
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As Single)
                If Not (Me._稅额 = value) Then
                    Me._稅额 = value
                End If
            End Set
        End Property
        Private _总额 As Single
        <Column(Storage:="_总额", DbType:="Real NOT NULL")> _
        Public Property 总额() As Single
            Get
                Return Me._总额
            End Get
            Set(ByVal value As Single)
                If Not (Me._总额 = value) Then
                    Me._总额 = value
                End If
            End Set
        End Property
        Private _已收 As Single
        ''' <summary>
        ''' The non-nullable Single amounts 已收, 折讓 and 未收 come straight from the database as loaded.
        ''' Nothing in this class relates them to 总额 or recalculates them.
        ''' </summary>
        <Column(Storage:="_已收", DbType:="Real NOT NULL")> _
        Public Property 已收() As Single
            Get
                Return Me._已收
            End Get
            Set(ByVal value As Single)
                If Not (Me._已收 = value) Then
                    Me._已收 = value
                End If
            End Set
        End Property
        Private _折讓 As Single
        <Column(Storage:="_折讓", DbType:="Real NOT NULL")> _
        Public Property 折讓() As Single
            Get
                Return Me._折讓
            End Get
            Set(ByVal value As Single)
                If Not (Me._折讓 = value) Then
                    Me._折讓 = value
                End If
            End Set
        End Property
        Private _未收 As Single
        ''' <summary>
        ''' Like the other amounts here, this is read as loaded. No property in the class derives it
        ''' from 总额, 已收 or 折讓.
        ''' </summary>
        <Column(Storage:="_未收", DbType:="Real NOT NULL")> _
        Public Property 未收() As Single
            Get
                Return Me._未收
            End Get
            Set(ByVal value As Single)
                If Not (Me._未收 = value) Then
                    Me._未收 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A class-level Dim is a private field. It has no Column attribute, so LINQ to SQL never
        ''' reads or writes it, and every materialized row starts with False.
        ''' </summary>
        Dim m_check As Boolean = False
        <Bindable(True)> _
          <RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 选() As Boolean
            Get
                Return Me.m_check
            End Get
            Set(ByVal value As Boolean)
                ' Unlike the mapped setters, this assigns without comparing first, and no change
                ' event is raised in either case.
                Me.m_check = value
            End Set
        End Property

        ''' <summary>
        ''' In-memory Decimal that starts at 0 for each loaded row. Nothing in this class writes it
        ''' to the database or checks it against 未收.
        ''' </summary>
        Dim m_沖銷金額 As Decimal = 0
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 沖銷金額() As Decimal
            Get
                Return Me.m_沖銷金額
            End Get
            Set(ByVal value As Decimal)
                Me.m_沖銷金額 = value
            End Set
        End Property

        ''' <summary>
        ''' Also unmapped and starting at 0. It is separate from the mapped 折讓 column above, which
        ''' holds the value loaded from the database.
        ''' </summary>
        Dim m_折讓金額 As Decimal = 0
        <Bindable(True)> _
          <RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 折讓金額() As Decimal
            Get
                Return Me.m_折讓金額
            End Get
            Set(ByVal value As Decimal)
                Me.m_折讓金額 = value
            End Set
        End Property

        ''' <summary>
        ''' Starts as an empty string rather than Nothing. As an unmapped field, it keeps whatever
        ''' the caller sets only for the lifetime of this object.
        ''' </summary>
        Dim m_折讓原因 As String = ""
        <Bindable(True)> _
          <RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 折讓原因() As String
            Get
                Return Me.m_折讓原因
            End Get
            Set(ByVal value As String)
                Me.m_折讓原因 = value
            End Set
        End Property

    End Class
End Namespace
