Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports Vic.VFunction

Namespace DC68
    <Table(Name:="Acc32.VF31應收月份TT")> _
   Public Class VF31應收月份TT
        ''' <summary>年度 CHA(4)</summary>
        ''' <remarks>
        ''' 參考用字串(非編修欄位)時,請用此欄而非應收年度欄位
        ''' </remarks>
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年 As String


        <Column(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月 As String


        <Column(Storage:="_款項月份", DbType:="Char(4)")> _
        Public Property 款項月份 As String

        ''' <summary>配合 SQL Server 的設定為 [char](4)</summary>
        <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 應收月份 As String

        ''' <summary>
        ''' This is text in the view, even though 支付方式S reads it as a number of EI_付款政策.
        ''' </summary>
        <Column(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 支付方式 As String

        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號 As String

        ''' <summary> 配合 SQL Server 的設定為 nvarchar(12) (不為空)</summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱 As String

        ''' <summary> 配合 SQL Server 的設定為 nvarchar(12) (不為空)</summary>
        <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱合 As String

        ''' <summary> 配合 SQL Server 的設定為 varchar(3) (允許 Null 值)</summary>
        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別 As String

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_匯率", DbType:="Real NOT NULL")> _
        Public Property 匯率 As Single

        ''' <summary>Int NOT NULL</summary>
        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳 As Integer

        ''' <summary>(Byte, 不可Null)</summary>
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別 As Byte

        ''' <summary>Decimal(5,2)</summary>
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率 As Decimal

        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務 As Integer

        <Column(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 服務姓名 As String

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_請款金額", DbType:="Real NOT NULL")> _
        Public Property 請款金額 As Single

        ''' <summary>
        ''' NOT NULL columns map to non-nullable types, so a NULL coming from the view makes the row
        ''' fail to load.
        ''' </summary>
        <Column(Storage:="_未稅", DbType:="Real NOT NULL")> _
        Public Property 未稅 As Single

        <Column(Storage:="_稅额", DbType:="Real NOT NULL")> _
        Public Property 稅额 As Single

        <Column(Storage:="_总额", DbType:="Real NOT NULL")> _
        Public Property 总额 As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_未稅RMB", DbType:="Real NOT NULL")> _
        Public Property 未稅RMB As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_稅额RMB", DbType:="Real NOT NULL")> _
        Public Property 稅额RMB As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_总额RMB", DbType:="Real NOT NULL")> _
        Public Property 总额RMB As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_已收", DbType:="Real NOT NULL")> _
        Public Property 已收 As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_折讓", DbType:="Real NOT NULL")> _
        Public Property 折讓 As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_未收", DbType:="Real NOT NULL")> _
        Public Property 未收 As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_已收RMB", DbType:="Real NOT NULL")> _
        Public Property 已收RMB As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_折讓RMB", DbType:="Real NOT NULL")> _
        Public Property 折讓RMB As Single

        ''' <summary> 配合 SQL Server 的設定為 Real (不允許 Null 值)</summary>
        <Column(Storage:="_未收RMB", DbType:="Real NOT NULL")> _
        Public Property 未收RMB As Single

        ''' <summary>
        ''' Money maps to Decimal, while the other amounts here are Real mapped to Single. Convert
        ''' them before mixing the two in arithmetic.
        ''' </summary>
        <Column(Storage:="_退款金額", DbType:="Money NOT NULL")> _
        Public Property 退款金額 As Decimal


        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 應收年度() As String
            Get
                ' 應收月份 must hold at least four characters in YYMM form. For example, "2403" gives
                ' "2024", and only years 2000 to 2099 can be produced.
                Return "20" & _應收月份.Substring(0, 2)
            End Get
        End Property
        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 應收年月() As String
            Get
                ' This follows the same YYMM rule, so "2403" gives "2024/03". A value shorter than
                ' four characters makes Substring throw.
                Return "20" & _應收月份.Substring(0, 2) & "/" & _應收月份.Substring(2, 2)
            End Get
        End Property

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 支付方式S() As String
            Get
                ' The payment method is stored as text. Val reads only its leading digits, so ""
                ' or a non-numeric value becomes 0, and "12x" becomes 12. A number with no EI_付款政策
                ' member prints as plain digits.
                Return CType(Val(IsNull(_支付方式, "")), EI_付款政策).ToString
            End Get
        End Property


        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 訂單分帳S() As String
            Get
                ' A 分帳 value with no EI_訂單分帳 member prints as its digits instead of a name.
                Return CType(_分帳, EI_訂單分帳).ToString
            End Get
        End Property
        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 訂單分帳S1() As String
            Get
                ' Only the first character of the member name is kept, so members that share an
                ' initial look the same. A value with no member shows only its first digit.
                Return CType(_分帳, EI_訂單分帳).ToString.Substring(0, 1)
            End Get
        End Property
    End Class
End Namespace
