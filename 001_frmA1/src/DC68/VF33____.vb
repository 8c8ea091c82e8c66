' Maps each row of the Acc32.VF33應收年度 database object onto an object through LINQ to SQL attribute
' mapping. Each row holds per-customer text, rate, tax and staff columns, plus nullable amounts in
' both the original currency and RMB. When a query materializes rows, LINQ to SQL fills the
' private fields named in each Column Storage setting directly, so the property setters run only
' when other code assigns values. No column is marked IsPrimaryKey, so a DataContext can query
' these rows but refuses to insert, update or delete them through SubmitChanges. Three unmapped
' read-only properties at the end derive display text from the loaded fields.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC68
    ''' <summary>
    ''' The name carries the Acc32 schema prefix, so generated SQL targets that schema explicitly
    ''' rather than the connection's default schema.
    ''' </summary>
    <Table(Name:="Acc32.VF33應收年度")> _
    Public Class VF33應收年度

        ''' <summary>
        ''' The backing fields are what LINQ to SQL reads and writes. Renaming one means changing
        ''' the matching Storage string as well, and that string is checked only at runtime, when
        ''' the mapping is first built.
        ''' </summary>
        Private _年 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _簡稱合 As String

        Private _币別 As String

        ''' <summary>
        ''' Single matches the 4-byte SQL Real column and keeps about 7 significant digits. Widening
        ''' to Double exposes the rounding: a stored 7.1 becomes 7.099999904632568.
        ''' </summary>
        Private _匯率 As Single

        Private _分帳 As Integer

        Private _稅別 As Byte

        Private _稅率 As Decimal

        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _助理業務 As Integer

        Private _助理姓名 As String

        Private _支付方式 As String

        ''' <summary>
        ''' The amount fields are Nullable because their Float columns allow NULL, and a NULL loads
        ''' as Nothing rather than 0. In VB, adding Nothing to a number yields Nothing, so totals
        ''' over these fields need GetValueOrDefault or an explicit default.
        ''' </summary>
        Private _請款金額 As System.Nullable(Of Double)

        Private _未稅 As System.Nullable(Of Double)

        Private _稅额 As System.Nullable(Of Double)

        Private _总额 As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅额RMB As System.Nullable(Of Double)

        Private _总额RMB As System.Nullable(Of Double)

        Private _已收 As System.Nullable(Of Double)

        Private _折讓 As System.Nullable(Of Double)

        Private _未收 As System.Nullable(Of Double)

        Private _已收RMB As System.Nullable(Of Double)

        Private _折讓RMB As System.Nullable(Of Double)

        Private _未收RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' This field is Decimal rather than Double because its column is Money. Arithmetic that
        ''' mixes it with the Double amounts widens to Double and loses Money's exact decimal
        ''' digits.
        ''' </summary>
        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' DbType is used only when LINQ to SQL generates schema, as in CreateDatabase. It neither
        ''' validates nor pads values assigned in code. Char(4) is fixed width, so SQL Server
        ''' returns a shorter stored value with trailing spaces.
        ''' </summary>
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' String.Equals here is ordinal, case-sensitive, and treats Nothing and an empty
                ' string as different. Assigning an empty string over Nothing therefore stores it,
                ' while assigning an identical string is skipped.
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False records the column as required in the mapping only; the setter itself
        ''' accepts and stores Nothing.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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

        <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱合() As String
            Get
                Return Me._簡稱合
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱合, value) = False) Then
                    Me._簡稱合 = value
                End If
            End Set
        End Property

        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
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

        <Column(Storage:="_匯率", DbType:="Real NOT NULL")> _
        Public Property 匯率() As Single
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As Single)
                ' For Single, VB's = treats NaN as unequal to itself, so assigning NaN over NaN
                ' still reassigns the field. For ordinary numbers an equal value is skipped.
                If ((Me._匯率 = value) _
                            = False) Then
                    Me._匯率 = value
                End If
            End Set
        End Property

        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._分帳 = value) _
                            = False) Then
                    Me._分帳 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, limiting 稅別 to 0 through 255.
        ''' </summary>
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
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

        ''' <summary>
        ''' Decimal(5,2) holds values up to 999.99 with two decimal places.
        ''' </summary>
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale: 5.0 and 5.00 compare equal, so assigning 5.00
                ' over 5.0 is skipped. The field then keeps scale 1, which shows when it is
                ' formatted with ToString.
                If (Me._稅率 = value) = False Then
                    Me._稅率 = value
                End If
            End Set
        End Property

        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._服務業務 = value) _
                            = False) Then
                    Me._服務業務 = value
                End If
            End Set
        End Property

        <Column(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._服務姓名, value) = False) Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> _
        Public Property 助理業務() As Integer
            Get
                Return Me._助理業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._助理業務 = value) _
                            = False) Then
                    Me._助理業務 = value
                End If
            End Set
        End Property

        <Column(Storage:="_助理姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 助理姓名() As String
            Get
                Return Me._助理姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._助理姓名, value) = False) Then
                    Me._助理姓名 = value
                End If
            End Set
        End Property

        <Column(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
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

        <Column(Storage:="_請款金額", DbType:="Float")> _
        Public Property 請款金額() As System.Nullable(Of Double)
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Nullable.Equals treats two Nothing values as equal and compares present values
                ' with Double.Equals, under which NaN equals NaN. So, unlike the Single setter of
                ' 匯率, assigning NaN over NaN is skipped here.
                If (Me._請款金額.Equals(value) = False) Then
                    Me._請款金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅", DbType:="Float")> _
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

        <Column(Storage:="_稅额", DbType:="Float")> _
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

        <Column(Storage:="_总额", DbType:="Float")> _
        Public Property 总额() As System.Nullable(Of Double)
            Get
                Return Me._总额
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._总额.Equals(value) = False) Then
                    Me._总额 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅RMB", DbType:="Float")> _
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

        <Column(Storage:="_稅额RMB", DbType:="Float")> _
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

        <Column(Storage:="_总额RMB", DbType:="Float")> _
        Public Property 总额RMB() As System.Nullable(Of Double)
            Get
                Return Me._总额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._总额RMB.Equals(value) = False) Then
                    Me._总额RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 已收, 折讓 and 未收 are stored independently. Nothing in this class keeps them consistent with
        ''' one another or with 总额.
        ''' </summary>
        <Column(Storage:="_已收", DbType:="Float")> _
        Public Property 已收() As System.Nullable(Of Double)
            Get
                Return Me._已收
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._已收.Equals(value) = False) Then
                    Me._已收 = value
                End If
            End Set
        End Property

        <Column(Storage:="_折讓", DbType:="Float")> _
        Public Property 折讓() As System.Nullable(Of Double)
            Get
                Return Me._折讓
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._折讓.Equals(value) = False) Then
                    Me._折讓 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未收", DbType:="Float")> _
        Public Property 未收() As System.Nullable(Of Double)
            Get
                Return Me._未收
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未收.Equals(value) = False) Then
                    Me._未收 = value
                End If
            End Set
        End Property

        <Column(Storage:="_已收RMB", DbType:="Float")> _
        Public Property 已收RMB() As System.Nullable(Of Double)
            Get
                Return Me._已收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._已收RMB.Equals(value) = False) Then
                    Me._已收RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_折讓RMB", DbType:="Float")> _
        Public Property 折讓RMB() As System.Nullable(Of Double)
            Get
                Return Me._折讓RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._折讓RMB.Equals(value) = False) Then
                    Me._折讓RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_未收RMB", DbType:="Float")> _
        Public Property 未收RMB() As System.Nullable(Of Double)
            Get
                Return Me._未收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未收RMB.Equals(value) = False) Then
                    Me._未收RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Nullable(Of Decimal).Equals uses Decimal equality, so the scale rule of 稅率
                ' applies: assigning 10.50 over 10.5 is skipped.
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Without a Column attribute, LINQ to SQL ignores this property when loading rows, and
        ''' using it in a query translated to SQL fails with NotSupportedException. It is recomputed
        ''' on every get from the raw field. Bindable exposes it to data-bound controls, and
        ''' RefreshProperties.Repaint asks a property browser to repaint when it changes.
        ''' </summary>
        <System.ComponentModel.Bindable(True), _
         System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), _
         System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Both the stored code and the stored short name are passed in, so the result
                ' reflects whatever LINQ to SQL or the setters last placed in either field.
                Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), _
         System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 支付方式S() As String
            Get
                ' IsNull is given an empty-string fallback, and Val then parses the leading
                ' numeric part: "2" gives 2, "2x" gives 2 and "x" gives 0. CInt rounds halves to
                ' even, so "2.5" gives 2. Enum ToString returns the EI_付款政策 member name, or the
                ' digits themselves, such as "9", when no member has that value. A numeric string
                ' beyond Integer range makes CInt throw OverflowException.
                Return CType(CInt(Val(Vic.VFunction.IsNull(_支付方式, ""))), EI_付款政策).ToString
            End Get
        End Property

    End Class

End Namespace
