' Maps each row of Acc32.VF23客戶年度N onto a VF23客戶年度N instance, carrying the same customer, payment,
' tax and amount columns as VF21客戶月份N but only 年 as its period column, without 年月, 應收月份 or 關帳.
' LINQ to SQL writes query results into the private fields named by each Storage setting, and the
' four computed properties at the end read those fields. No column is marked IsPrimaryKey, so the
' class is usable for queries but LINQ to SQL will not write changes back through it.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.ComponentModel
Imports Vic

Namespace DC68
    ''' <summary>
    ''' The mapped object name goes into generated SQL, so it must match the database exactly.
    ''' </summary>
    <System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.VF23客戶年度N")> _
    Public Class VF23客戶年度N

        ''' <summary>
        ''' Char(4) and nullable; shorter stored values come back space-padded to four characters.
        ''' </summary>
        Private _年 As String

        ''' <summary>
        ''' VarChar(8) NOT NULL; this key drives both Data_東莞 lookups at the end of the class.
        ''' </summary>
        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' NVarChar(8) NOT NULL; 支付方式S parses its leading digits.
        ''' </summary>
        Private _支付方式 As String

        Private _币別 As String

        ''' <summary>
        ''' Int NOT NULL, so always a plain Integer.
        ''' </summary>
        Private _分帳 As Integer

        ''' <summary>
        ''' TinyInt mapped to Byte, range 0 to 255.
        ''' </summary>
        Private _稅別 As Byte

        ''' <summary>
        ''' Decimal(5,2), largest value 999.99.
        ''' </summary>
        Private _稅率 As Decimal

        ''' <summary>
        ''' Nullable Int: Nothing reflects a NULL in the database, not zero.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)

        ''' <summary>
        ''' Money NOT nullable in code only if the database supplies a value; otherwise Nothing.
        ''' </summary>
        Private _請款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Float held as Double, so rounding differs from the Decimal amount above.
        ''' </summary>
        Private _未稅 As System.Nullable(Of Double)

        Private _稅额 As System.Nullable(Of Double)

        ''' <summary>
        ''' Added to _稅额RMB in 总额RMB.
        ''' </summary>
        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅额RMB As System.Nullable(Of Double)

        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' The two-argument String.Equals is ordinal and handles Nothing, so no exception
                ' arises when either side is Nothing.
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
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
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me._支付方式 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._币別, value) = False) Then
                    Me._币別 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                ' Stores only when the Integer actually differs.
                If ((Me._分帳 = value) _
                            = False) Then
                    Me._分帳 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._稅別 = value) _
                            = False) Then
                    Me._稅別 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._稅率 = value) _
                            = False) Then
                    Me._稅率 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals makes Nothing equal to Nothing and unequal to any number, so
                ' switching between Nothing and 0 is stored.
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款金額", DbType:="Money")> _
        Public Property 請款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._請款金額.Equals(value) = False) Then
                    Me._請款金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅", DbType:="Float")> _
        Public Property 未稅() As System.Nullable(Of Double)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未稅.Equals(value) = False) Then
                    Me._未稅 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅额", DbType:="Float")> _
        Public Property 稅额() As System.Nullable(Of Double)
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._稅额.Equals(value) = False) Then
                    Me._稅额 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未稅RMB.Equals(value) = False) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅额RMB", DbType:="Float")> _
        Public Property 稅额RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._稅额RMB.Equals(value) = False) Then
                    Me._稅额RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bindable, read-only and unmapped: computed on each read, never saved.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Result of Data_東莞.Data_東莞_客戶代號_X for the raw key field.
                Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Both stored text fields go to the lookup; its return value is passed through
                ' unchanged.
                Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 总额RMB() As Double
            Get
                ' Each RMB amount passes through VFunction.IsNull with a 0.0 fallback, then the
                ' two are added; 1200.0 and 156.0 give 1356.0.
                Return VFunction.IsNull(_未稅RMB, 0.0) + VFunction.IsNull(_稅额RMB, 0.0)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 支付方式S() As String
            Get
                ' The IsNull fallback turns Nothing into "", and Val("") is 0. CInt uses banker's
                ' rounding, so "3.5" gives 4 and "2.5" gives 2. The enum cast does not validate,
                ' and ToString prints the member name, or only the number when no member has it.
                Return CType(CInt(Val(VFunction.IsNull(_支付方式, ""))), EI_付款政策).ToString()
            End Get
        End Property

    End Class

End Namespace
