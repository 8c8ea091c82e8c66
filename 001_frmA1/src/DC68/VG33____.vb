' Maps rows of the Acc32.VG33應付年度 table or view onto objects for LINQ to SQL, one property per
' column, with vendor code and name and amounts in Float columns. Storage in each Column attribute
' names the property's hidden backing field, so rows load directly into the fields. Two read-only
' properties derive display values from the vendor code and short name through Data_東莞 helpers.
' They recompute on every read.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC68
    <Table(Name:="Acc32.VG33應付年度")> _
    Public Class VG33應付年度
        ''' <summary>[VarChar](6)</summary>
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String

        ''' <summary>SQL Server 設定為 varchar(8) (允許 Null 值)</summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號() As String

        ''' <summary>SQL Server 設定為 nvarchar(12) (允許 Null 值)</summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As String

        ''' <summary>SQL Server 設定為 nvarchar(12) (允許 Null 值)</summary>
        <Column(Storage:="_簡稱左", DbType:="NVarChar(12)")> Public Property 簡稱左() As String

        ''' <summary> SQL Server 設定為 varchar(3) (允許 Null 值)</summary>
        <Column(Storage:="_币別", DbType:="VarChar(3)")> Public Property 币別() As String

        ''' <summary>SQL Server 設定為 real </summary>
        <Column(Storage:="_匯率", DbType:="Real NOT NULL")> Public Property 匯率() As Single

        ''' <summary>
        ''' A one-character VarChar column declared NOT NULL is mapped onto a single Char instead of
        ''' a String.
        ''' </summary>
        <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
        Public Property 分帳 As Char

        ''' <summary>
        ''' Only these two and 匯率 are NOT NULL among the numeric columns, so they map to
        ''' non-nullable types and a NULL in them cannot be loaded.
        ''' </summary>
        <Column(Storage:="_稅別", DbType:="Int NOT NULL")> Public Property 稅別() As Integer
        <Column(Storage:="_稅率", DbType:="Decimal(12,2) NOT NULL")> Public Property 稅率() As Decimal

        ''' <summary>
        ''' Every amount column from here on is a nullable Float, so each loads as Nothing when NULL
        ''' and as a Double otherwise.
        ''' </summary>
        <Column(Storage:="_到貨金額", DbType:="Float")> Public Property 到貨金額() As System.Nullable(Of Double)
        <Column(Storage:="_未稅", DbType:="Float")> Public Property 未稅() As System.Nullable(Of Double)
        <Column(Storage:="_稅额", DbType:="Float")> Public Property 稅额() As System.Nullable(Of Double)
        <Column(Storage:="_总额", DbType:="Float")> Public Property 总额() As System.Nullable(Of Double)
        <Column(Storage:="_未稅RMB", DbType:="Float")> Public Property 未稅RMB() As System.Nullable(Of Double)
        <Column(Storage:="_稅额RMB", DbType:="Float")> Public Property 稅额RMB() As System.Nullable(Of Double)
        <Column(Storage:="_总额RMB", DbType:="Float")> Public Property 总额RMB() As System.Nullable(Of Double)
        <Column(Storage:="_已付", DbType:="Float")> Public Property 已付() As System.Nullable(Of Double)
        <Column(Storage:="_折讓", DbType:="Float")> Public Property 折讓() As System.Nullable(Of Double)
        <Column(Storage:="_未付", DbType:="Float")> Public Property 未付() As System.Nullable(Of Double)
        <Column(Storage:="_未付RMB", DbType:="Float")> Public Property 未付RMB() As System.Nullable(Of Double)

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' The vendor code column allows NULL, so Nothing can be passed through to the
                ' helper when a row has no code.
                Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
            End Get
        End Property

        <Bindable(True), RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 廠商() As String
            Get
                ' Passes both the code and the stored short name. Either one may be Nothing, since
                ' both columns allow NULL.
                Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
            End Get
        End Property

    End Class
End Namespace
