' Maps rows of the Acc32.VF615退款年度訂單 table or view onto objects for LINQ to SQL, one property per
' column. Each Column attribute names its property's hidden backing field as Storage, so rows are
' loaded straight into those fields. Two read-only properties at the end derive display values
' from the loaded customer code and short name through Data_東莞 helpers. They hold no state of
' their own.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC68
    <Table(Name:="Acc32.VF615退款年度訂單")>
    Public Class VF615退款年度訂單

        <Column(Storage:="_訂單年", DbType:="Char(4)")> _
        Public Property 訂單年 As String

        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號 As String

        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
        Public Property 客戶簡稱 As String

        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別 As String

        ''' <summary>
        ''' A column without NOT NULL maps to a Nullable type, so a NULL in the row loads as Nothing
        ''' and no error is raised when the row is read; 服務業務 stays a plain Integer because its
        ''' column is NOT NULL.
        ''' </summary>
        <Column(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率 As System.Nullable(Of Single)

        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務 As Integer

        <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名 As String

        <Column(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_應退金額", DbType:="Money")> _
        Public Property 應退金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_已退金額", DbType:="Money")> _
        Public Property 已退金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_未退金額", DbType:="Money")> _
        Public Property 未退金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' The RMB columns are Float and map to Double, so their values carry binary floating-point
        ''' rounding, unlike the Money columns mapped to Decimal.
        ''' </summary>
        <Column(Storage:="_應退RMB", DbType:="Float")> _
        Public Property 應退RMB As System.Nullable(Of Double)

        <Column(Storage:="_已退RMB", DbType:="Float")> _
        Public Property 已退RMB As System.Nullable(Of Double)

        <Column(Storage:="_未退RMB", DbType:="Float")> _
        Public Property 未退RMB As System.Nullable(Of Double)

        <Column(Storage:="_請款金額", DbType:="Money")> _
        Public Property 請款金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_已收金額", DbType:="Money")> _
        Public Property 已收金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_已收RMB", DbType:="Float")> _
        Public Property 已收RMB As System.Nullable(Of Double)

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Reads the backing field directly and is recomputed on every get, so it always
                ' reflects the loaded customer code.
                Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' 客戶簡稱 comes from a nullable column, so the helper may receive Nothing as the
                ' second argument.
                Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property


    End Class
End Namespace
