' Maps rows of five database objects in the East schema onto plain LINQ to SQL entity classes, one
' class per object. Each class holds one private field per column, plus a property whose
' ColumnAttribute names that field as its Storage. LINQ to SQL fills the fields directly while
' materializing query results, so the guarded setters run only when other code assigns values, and
' they raise no change notifications. No column in any class is marked IsPrimaryKey, so LINQ to
' SQL can query and display these rows but refuses to insert, update or delete them. Each class
' also exposes two read-only, unmapped properties, 代號 and 客戶, computed on every read by passing
' the stored 客戶代號 (and 客戶簡稱) to shared methods of Data_東莞; the classes share no base type, so code
' handling several of them must address each type separately.
Namespace DC69
''' <summary>
''' Entity for East.VD08訂單客戶年度1. It is the only class here with 產品系列, 營業稅率, 分帳, 匯率 and a count named
''' 訂單筆數, and it has neither 年月 nor 服務業務, so it cannot stand in for the VD11 or VD12 classes even
''' where their amount columns match.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD08訂單客戶年度1")> _
Public Class VD08訂單客戶年度1
    
    ''' <summary>
    ''' Backs a fixed-length Char(4) column, and the database pads shorter Char values with trailing
    ''' spaces. A stored "ab" comes back as "ab  " and compares unequal to "ab" under the ordinal
    ''' String.Equals used in the setter.
    ''' </summary>
    Private _年 As String
    
    Private _服務姓名 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _產品系列 As String
    
    ''' <summary>
    ''' This is a plain Decimal rather than a Nullable, so a new instance holds 0 here, which cannot
    ''' be told apart from a loaded zero. The NOT NULL column is relied on never to deliver NULL,
    ''' which this field could not hold.
    ''' </summary>
    Private _營業稅率 As Decimal
    
    Private _訂單分帳 As Integer
    
    ''' <summary>
    ''' Separate from _訂單分帳: this one is a nullable single Char mapped to VarChar(1), the other a
    ''' non-nullable Integer mapped to Int. Nothing in the class keeps the two in step.
    ''' </summary>
    Private _分帳 As System.Nullable(Of Char)
    
    Private _幣別 As String
    
    ''' <summary>
    ''' Single maps the SQL Real type and keeps only about seven significant digits. Multiplying
    ''' this rate into the Double RMB figures does not recover precision the Real column has already
    ''' dropped.
    ''' </summary>
    Private _匯率 As System.Nullable(Of Single)
    
    Private _訂單筆數 As System.Nullable(Of Integer)
    
    Private _訂單數量 As System.Nullable(Of Integer)
    
    Private _訂單金額 As System.Nullable(Of Decimal)
    
    Private _退款金額 As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The amount fields mix Decimal (Money) and Double (Float). In Visual Basic, Decimal + Double
    ''' widens to Double, and lifted Nullable arithmetic yields Nothing if either side is Nothing:
    ''' 訂單金額 = 100.10 plus 未稅金額 = Nothing gives Nothing, not 100.10.
    ''' </summary>
    Private _未稅金額 As System.Nullable(Of Double)
    
    Private _未稅RMB As System.Nullable(Of Double)
    
    Private _訂單RMB As System.Nullable(Of Double)
    
    Private _稅額RMB As System.Nullable(Of Double)
    
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to materialize rows. Until a row is
    ''' loaded or values are assigned, strings are Nothing, Integer and Decimal fields are 0, and
    ''' every Nullable field has no value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Storage makes LINQ to SQL write _年 directly on load, bypassing the setter. No Name is given,
    ''' so the column name is taken from the property name; renaming the property changes the SQL
    ''' emitted unless a Name is added.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            ' The static String.Equals compares ordinally and accepts Nothing. Nothing versus
            ' Nothing is equal and skips the write, while Nothing versus "" is unequal, so
            ' assigning "" to a fresh instance stores "" instead of leaving Nothing.
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me._服務姓名 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Declared non-nullable in both DbType and CanBeNull, and used as the key that 代號 and 客戶 pass
    ''' to Data_東莞. A freshly constructed instance still holds Nothing here until a value is loaded
    ''' or assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Only VD08訂單客戶年度1 maps this NVarChar(20) NOT NULL column; none of the other four classes has
    ''' a matching property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)> _
    Public Property 產品系列() As String
        Get
            Return Me._產品系列
        End Get
        Set
            If (String.Equals(Me._產品系列, value) = false) Then
                Me._產品系列 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(5,2) allows three integer digits and two decimals, so the column spans -999.99 to
    ''' 999.99. The setter performs no range check, so a larger Decimal assigned in memory is simply
    ''' kept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set
            ' Decimal equality ignores scale. With 5.0 stored, assigning 5.00 compares equal and
            ' is skipped, so the field keeps 5.0 and its ToString still shows "5.0".
            If ((Me._營業稅率 = value)  _
                        = false) Then
                Me._營業稅率 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set
            ' The guard only avoids a redundant write. The class implements no change-notification
            ' interface, so bound controls are not told when any setter here changes a value.
            If ((Me._訂單分帳 = value)  _
                        = false) Then
                Me._訂單分帳 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1)")> _
    Public Property 分帳() As System.Nullable(Of Char)
        Get
            Return Me._分帳
        End Get
        Set
            ' Nullable(Of Char).Equals treats two empty values as equal, so assigning Nothing over
            ' Nothing is skipped. Nothing versus 'A', or 'A' versus 'B', is unequal and gets
            ' stored.
            If (Me._分帳.Equals(value) = false) Then
                Me._分帳 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set
            If (String.Equals(Me._幣別, value) = false) Then
                Me._幣別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")> _
    Public Property 匯率() As System.Nullable(Of Single)
        Get
            Return Me._匯率
        End Get
        Set
            ' Nullable(Of Single).Equals defers to Single.Equals, which treats NaN as equal to
            ' NaN. Assigning NaN over a stored NaN is therefore skipped, even though the =
            ' operator would report the two as unequal.
            If (Me._匯率.Equals(value) = false) Then
                Me._匯率 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")> _
    Public Property 訂單筆數() As System.Nullable(Of Integer)
        Get
            Return Me._訂單筆數
        End Get
        Set
            ' Equals on Integer? keeps 0 and Nothing distinct, so assigning 0 to a fresh instance
            ' stores 0 rather than leaving the count empty.
            If (Me._訂單筆數.Equals(value) = false) Then
                Me._訂單筆數 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money maps to Decimal, which stays exact in base ten: adding 0.1D ten times gives exactly
    ''' 1.0. The same loop on the Double RMB fields gives 0.9999999999999999, so totals mixing the
    ''' two kinds round differently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
    Public Property 訂單金額() As System.Nullable(Of Decimal)
        Get
            Return Me._訂單金額
        End Get
        Set
            If (Me._訂單金額.Equals(value) = false) Then
                Me._訂單金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
    Public Property 退款金額() As System.Nullable(Of Decimal)
        Get
            Return Me._退款金額
        End Get
        Set
            If (Me._退款金額.Equals(value) = false) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
    Public Property 未稅金額() As System.Nullable(Of Double)
        Get
            Return Me._未稅金額
        End Get
        Set
            ' Double.Equals compares exact values, so assigning 0.1 + 0.2 (0.30000000000000004)
            ' over a stored 0.3 counts as a change and is written.
            If (Me._未稅金額.Equals(value) = false) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
    Public Property 未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._未稅RMB
        End Get
        Set
            If (Me._未稅RMB.Equals(value) = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
    Public Property 訂單RMB() As System.Nullable(Of Double)
        Get
            Return Me._訂單RMB
        End Get
        Set
            If (Me._訂單RMB.Equals(value) = false) Then
                Me._訂單RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
    Public Property 稅額RMB() As System.Nullable(Of Double)
        Get
            Return Me._稅額RMB
        End Get
        Set
            If (Me._稅額RMB.Equals(value) = false) Then
                Me._稅額RMB = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bindable and RefreshProperties.Repaint are component-model hints for data binding and
    ''' property views. The property has no ColumnAttribute, so LINQ to SQL ignores it on load and
    ''' cannot translate it inside a query; filter on 客戶代號 instead and read 代號 after rows are
    ''' materialized.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Computed on every read and never cached. Each access calls Data_東莞.Data_東莞_客戶代號_X
            ' with the current _客戶代號, so every display of the value repeats the call.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both the key and the stored 客戶簡稱, so the result follows later assignments to
            ' either property. Because no change event fires, a bound display shows the new value
            ' only when it re-reads the property.
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
End Class

''' <summary>
''' Entity for East.VD11訂單特采月份0. Compared with VD08訂單客戶年度1, it adds 年月 and the non-nullable 服務業務,
''' names its count 笔数, and drops 產品系列, 營業稅率, 分帳 and 匯率.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD11訂單特采月份0")> _
Public Class VD11訂單特采月份0
    
    Private _年 As String
    
    ''' <summary>
    ''' A second, independent Char(7) column beside the Char(4) 年. Nothing here derives one from the
    ''' other, so assigning 年月 leaves 年 unchanged.
    ''' </summary>
    Private _年月 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    ''' <summary>
    ''' A non-nullable Integer for an Int NOT NULL column, next to the nullable NVarChar(12) 服務姓名.
    ''' An instance can therefore carry a number here while 服務姓名 is Nothing.
    ''' </summary>
    Private _服務業務 As Integer
    
    Private _服務姓名 As String
    
    Private _訂單分帳 As Integer
    
    Private _幣別 As String
    
    ''' <summary>
    ''' Named 笔数 here and in both VD12 classes, but 訂單筆數 in VD08訂單客戶年度1. Shared reporting code must
    ''' read each type by its own name.
    ''' </summary>
    Private _笔数 As System.Nullable(Of Integer)
    
    Private _訂單數量 As System.Nullable(Of Integer)
    
    Private _訂單金額 As System.Nullable(Of Decimal)
    
    Private _退款金額 As System.Nullable(Of Decimal)
    
    Private _未稅金額 As System.Nullable(Of Double)
    
    Private _未稅RMB As System.Nullable(Of Double)
    
    Private _訂單RMB As System.Nullable(Of Double)
    
    Private _稅額RMB As System.Nullable(Of Double)
    
    ''' <summary>
    ''' The parameterless constructor LINQ to SQL requires for materialization; it sets nothing
    ''' beyond the field defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(7) is fixed length, so any shorter stored value comes back padded with trailing spaces
    ''' to seven characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute omits CanBeNull, but the Integer field cannot be Nothing anyway. A NULL in
    ''' this NOT NULL column would have no way to be loaded into it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me._服務業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me._服務姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set
            If ((Me._訂單分帳 = value)  _
                        = false) Then
                Me._訂單分帳 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set
            If (String.Equals(Me._幣別, value) = false) Then
                Me._幣別 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With no Name in the attribute, the property name 笔数 is the column name LINQ to SQL emits. It
    ''' must match the database object's column exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
    Public Property 訂單金額() As System.Nullable(Of Decimal)
        Get
            Return Me._訂單金額
        End Get
        Set
            If (Me._訂單金額.Equals(value) = false) Then
                Me._訂單金額 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' 退款金額 is kept apart from 訂單金額, and this class computes no net value from the two. Any
    ''' subtraction happens in the caller, where Nothing on either side yields Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
    Public Property 退款金額() As System.Nullable(Of Decimal)
        Get
            Return Me._退款金額
        End Get
        Set
            If (Me._退款金額.Equals(value) = false) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
    Public Property 未稅金額() As System.Nullable(Of Double)
        Get
            Return Me._未稅金額
        End Get
        Set
            If (Me._未稅金額.Equals(value) = false) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
    Public Property 未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._未稅RMB
        End Get
        Set
            If (Me._未稅RMB.Equals(value) = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
    Public Property 訂單RMB() As System.Nullable(Of Double)
        Get
            Return Me._訂單RMB
        End Get
        Set
            If (Me._訂單RMB.Equals(value) = false) Then
                Me._訂單RMB = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Loaded as its own Float column. Nothing here checks it against 訂單RMB and 未稅RMB, and exact
    ''' equality tests on Double differences can fail by rounding: 0.3 - 0.1 gives
    ''' 0.19999999999999998.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
    Public Property 稅額RMB() As System.Nullable(Of Double)
        Get
            Return Me._稅額RMB
        End Get
        Set
            If (Me._稅額RMB.Equals(value) = false) Then
                Me._稅額RMB = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Read-only and unmapped, so LINQ to SQL never fills it, and a grid bound to this type shows
    ''' it as a non-editable column.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    
    ''' <summary>
    ''' Evaluated from the current _客戶代號 and _客戶簡稱 on each read. On a new instance both are still
    ''' Nothing, and Data_東莞 receives Nothing for both arguments.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
End Class

''' <summary>
''' Entity for East.VD11訂單特采月份1, with the same members and column types as VD11訂單特采月份0. Only the
''' mapped object differs, so a Table(Of T) of one type cannot be queried as the other even though
''' their properties match.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD11訂單特采月份1")> _
Public Class VD11訂單特采月份1
    
    Private _年 As String
    
    Private _年月 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _服務業務 As Integer
    
    Private _服務姓名 As String
    
    Private _訂單分帳 As Integer
    
    Private _幣別 As String
    
    Private _笔数 As System.Nullable(Of Integer)
    
    Private _訂單數量 As System.Nullable(Of Integer)
    
    Private _訂單金額 As System.Nullable(Of Decimal)
    
    Private _未稅金額 As System.Nullable(Of Double)
    
    Private _未稅RMB As System.Nullable(Of Double)
    
    Private _訂單RMB As System.Nullable(Of Double)
    
    Private _稅額RMB As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Declared after the RMB fields, unlike in VD11訂單特采月份0. LINQ to SQL maps columns through the
    ''' attributes, not declaration order, so the ordering has no effect on loading.
    ''' </summary>
    Private _退款金額 As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' On a fresh instance this reads 0, the same as a loaded zero, so callers cannot tell an
    ''' unpopulated object from one whose value is 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me._服務業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me._服務姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set
            If ((Me._訂單分帳 = value)  _
                        = false) Then
                Me._訂單分帳 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set
            If (String.Equals(Me._幣別, value) = false) Then
                Me._幣別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set
            ' Equals on Integer? treats Nothing and a number as different. Assigning Nothing over
            ' a loaded count of 3 clears it, and assigning Nothing again is then skipped.
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
    Public Property 訂單金額() As System.Nullable(Of Decimal)
        Get
            Return Me._訂單金額
        End Get
        Set
            If (Me._訂單金額.Equals(value) = false) Then
                Me._訂單金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
    Public Property 未稅金額() As System.Nullable(Of Double)
        Get
            Return Me._未稅金額
        End Get
        Set
            If (Me._未稅金額.Equals(value) = false) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
    Public Property 未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._未稅RMB
        End Get
        Set
            If (Me._未稅RMB.Equals(value) = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
    Public Property 訂單RMB() As System.Nullable(Of Double)
        Get
            Return Me._訂單RMB
        End Get
        Set
            If (Me._訂單RMB.Equals(value) = false) Then
                Me._訂單RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
    Public Property 稅額RMB() As System.Nullable(Of Double)
        Get
            Return Me._稅額RMB
        End Get
        Set
            If (Me._稅額RMB.Equals(value) = false) Then
                Me._稅額RMB = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Equals returns a plain Boolean even when one side is Nothing, whereas = on two Decimal?
    ''' values yields Nothing in Visual Basic. Keep Equals if this guard is edited.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
    Public Property 退款金額() As System.Nullable(Of Decimal)
        Get
            Return Me._退款金額
        End Get
        Set
            If (Me._退款金額.Equals(value) = false) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
    
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Same Data_東莞 call as in the other classes. Because each of the five classes makes
            ' the call separately, changing how 代號 is formed means changing all five copies.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' The argument order is key first, 簡稱 second, matching the other four classes.
            ' Swapping them would still compile, since both are String, but would pass the wrong
            ' values.
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
End Class

''' <summary>
''' Entity for East.VD12訂單特采年度0: the same members as the VD11 classes minus 年月, with 年 as the only
''' Char column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD12訂單特采年度0")> _
Public Class VD12訂單特采年度0
    
    Private _年 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _服務業務 As Integer
    
    Private _服務姓名 As String
    
    Private _訂單分帳 As Integer
    
    Private _幣別 As String
    
    Private _笔数 As System.Nullable(Of Integer)
    
    Private _訂單數量 As System.Nullable(Of Integer)
    
    Private _訂單金額 As System.Nullable(Of Decimal)
    
    Private _未稅金額 As System.Nullable(Of Double)
    
    Private _未稅RMB As System.Nullable(Of Double)
    
    Private _訂單RMB As System.Nullable(Of Double)
    
    Private _稅額RMB As System.Nullable(Of Double)
    
    Private _退款金額 As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            ' String.Equals here is case-sensitive: with "ab" stored, assigning "AB" is written as
            ' a change.
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me._服務業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me._服務姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set
            If ((Me._訂單分帳 = value)  _
                        = false) Then
                Me._訂單分帳 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set
            If (String.Equals(Me._幣別, value) = false) Then
                Me._幣別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
    Public Property 訂單金額() As System.Nullable(Of Decimal)
        Get
            Return Me._訂單金額
        End Get
        Set
            ' Nullable(Of Decimal).Equals also ignores scale, so assigning 10.50 over a stored
            ' 10.5 is skipped. The field keeps the scale of whichever value was stored first.
            If (Me._訂單金額.Equals(value) = false) Then
                Me._訂單金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
    Public Property 未稅金額() As System.Nullable(Of Double)
        Get
            Return Me._未稅金額
        End Get
        Set
            If (Me._未稅金額.Equals(value) = false) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
    Public Property 未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._未稅RMB
        End Get
        Set
            If (Me._未稅RMB.Equals(value) = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
    Public Property 訂單RMB() As System.Nullable(Of Double)
        Get
            Return Me._訂單RMB
        End Get
        Set
            If (Me._訂單RMB.Equals(value) = false) Then
                Me._訂單RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
    Public Property 稅額RMB() As System.Nullable(Of Double)
        Get
            Return Me._稅額RMB
        End Get
        Set
            If (Me._稅額RMB.Equals(value) = false) Then
                Me._稅額RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
    Public Property 退款金額() As System.Nullable(Of Decimal)
        Get
            Return Me._退款金額
        End Get
        Set
            If (Me._退款金額.Equals(value) = false) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bindable(true) exposes this computed value to data-binding lists. RefreshProperties.Repaint
    ''' affects only property-view repainting and does not make bound grids notice changes.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
End Class

''' <summary>
''' Entity for East.VD12訂單特采年度1, member-for-member identical to VD12訂單特采年度0 but mapped to a
''' different object, so rows from the two cannot be mixed in one LINQ to SQL query without
''' projection.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD12訂單特采年度1")> _
Public Class VD12訂單特采年度1
    
    Private _年 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _服務業務 As Integer
    
    Private _服務姓名 As String
    
    Private _訂單分帳 As Integer
    
    Private _幣別 As String
    
    Private _笔数 As System.Nullable(Of Integer)
    
    Private _訂單數量 As System.Nullable(Of Integer)
    
    Private _訂單金額 As System.Nullable(Of Decimal)
    
    Private _未稅金額 As System.Nullable(Of Double)
    
    Private _未稅RMB As System.Nullable(Of Double)
    
    Private _訂單RMB As System.Nullable(Of Double)
    
    Private _稅額RMB As System.Nullable(Of Double)
    
    Private _退款金額 As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me._服務業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me._服務姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set
            If ((Me._訂單分帳 = value)  _
                        = false) Then
                Me._訂單分帳 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set
            If (String.Equals(Me._幣別, value) = false) Then
                Me._幣別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
    Public Property 訂單金額() As System.Nullable(Of Decimal)
        Get
            Return Me._訂單金額
        End Get
        Set
            If (Me._訂單金額.Equals(value) = false) Then
                Me._訂單金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
    Public Property 未稅金額() As System.Nullable(Of Double)
        Get
            Return Me._未稅金額
        End Get
        Set
            ' An empty Nullable never equals a value, so assigning Nothing over a stored 0.0
            ' counts as a change and clears the field.
            If (Me._未稅金額.Equals(value) = false) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
    Public Property 未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._未稅RMB
        End Get
        Set
            If (Me._未稅RMB.Equals(value) = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
    Public Property 訂單RMB() As System.Nullable(Of Double)
        Get
            Return Me._訂單RMB
        End Get
        Set
            If (Me._訂單RMB.Equals(value) = false) Then
                Me._訂單RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
    Public Property 稅額RMB() As System.Nullable(Of Double)
        Get
            Return Me._稅額RMB
        End Get
        Set
            If (Me._稅額RMB.Equals(value) = false) Then
                Me._稅額RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
    Public Property 退款金額() As System.Nullable(Of Decimal)
        Get
            Return Me._退款金額
        End Get
        Set
            If (Me._退款金額.Equals(value) = false) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
    
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Returns whatever Data_東莞_客戶代號_X returns for the current key. The class applies no
            ' handling of its own when _客戶代號 is Nothing.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Like the other four copies, this reads the private fields rather than the public
            ' properties. That is equivalent here because every getter returns its field
            ' unchanged.
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
End Class
End Namespace
