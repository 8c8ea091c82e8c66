' Maps rows of the database view East.VA03待製生產 to a LINQ to SQL read model and adds a few
' computed, bindable display properties. Each mapped column is an auto-implemented property, and
' its Storage names the underscore-prefixed backing field that Visual Basic creates for it, so
' LINQ to SQL fills those fields directly when it materialises a row. The read-only properties in
' the region then read the same fields and pass them to Data_東莞 helpers or an enum cast to produce
' display text and a quantity. No column is marked as primary key, so instances serve for reading
' query results, not for submitting changes.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC64
    ''' <summary>
    ''' VIEW [VA03待製生產]
    ''' </summary>
    <Table(Name:="East.VA03待製生產")>
    Public Class VA03待製生產
        ''' <summary>
        ''' Storage names the property's own backing field, for example _D13序號 for D13序號, so the
        ''' mapper sets values without going through a setter. Renaming a property without changing
        ''' its Storage string leaves the mapping pointing at a field that no longer exists.
        ''' </summary>
        <Column(Storage:="_D13序號", DbType:="Int NOT NULL")> Public Property D13序號 As Integer
        <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> Public Property D11序號 As Integer
        <Column(Storage:="_X42A轉採購", DbType:="Bit NOT NULL")> Public Property X42A轉採購 As Boolean
        <Column(Storage:="_X42A配件型別", DbType:="TinyInt NOT NULL")> Public Property X42A配件型別 As Byte
        <Column(Storage:="_訂配件", DbType:="Bit NOT NULL")> Public Property 訂配件 As Boolean
        <Column(Storage:="_配件型別", DbType:="TinyInt NOT NULL")> Public Property 配件型別 As Byte
        <Column(Storage:="_BOM開立", DbType:="Bit NOT NULL")> Public Property BOM開立 As Boolean
        ''' <summary>
        ''' Columns without NOT NULL map to Nullable types (未製數量, 簽核日期, ID, IDA), so a database NULL
        ''' arrives as Nothing rather than failing conversion. String columns without
        ''' CanBeNull:=False likewise accept Nothing.
        ''' </summary>
        <Column(Storage:="_未製數量", DbType:="Int")> Public Property 未製數量 As Integer?
        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> Public Property 簽核日期 As Nullable(Of Date)
        <Column(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> Public Property 進度製作 As Byte
        ''' <summary>
        ''' CanBeNull:=False declares that these string columns never hold NULL, matching the NOT
        ''' NULL in DbType.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號 As String
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> Public Property 客戶簡稱 As String
        <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> Public Property 訂單分帳 As Integer
        <Column(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> Public Property 訂單號碼 As String
        <Column(Storage:="_批號", DbType:="NVarChar(30)")> Public Property 批號 As String
        <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> Public Property 訂單日期 As Date
        <Column(Storage:="_預交日期", DbType:="Date NOT NULL")> Public Property 預交日期 As Date
        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> Public Property 服務業務 As Integer
        <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> Public Property 服務姓名 As String
        <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> Public Property 助理業務 As Integer
        <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> Public Property 跟單姓名 As String
        <Column(Storage:="_訂單量", DbType:="Int NOT NULL")> Public Property 訂單量 As Integer
        <Column(Storage:="_單位", DbType:="NVarChar(4)")> Public Property 單位 As String
        <Column(Storage:="_訂單備註", DbType:="NVarChar(50)")> Public Property 訂單備註 As String
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做 As Boolean
        <Column(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> Public Property 特徵打樣 As Boolean
        <Column(Storage:="_特徵急件", DbType:="Bit NOT NULL")> Public Property 特徵急件 As Boolean
        <Column(Storage:="_特徵特采", DbType:="Bit NOT NULL")> Public Property 特徵特采 As Boolean
        <Column(Storage:="_特徵代工", DbType:="Bit NOT NULL")> Public Property 特徵代工 As Boolean
        <Column(Storage:="_訂圖", DbType:="Bit NOT NULL")> Public Property 訂圖 As Boolean
        <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> Public Property X42序號 As Integer
        <Column(Storage:="_X42序號B", DbType:="Int NOT NULL")> Public Property X42序號B As Integer
        <Column(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> Public Property 產品編號 As String
        <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> Public Property 產品品名 As String
        <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> Public Property 產品型式 As String
        <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> Public Property 客戶料號 As String
        <Column(Storage:="_已製數量", DbType:="Int NOT NULL")> Public Property 已製數量 As Integer
        <Column(Storage:="_庫存量", DbType:="Int NOT NULL")> Public Property 庫存量 As Integer
        <Column(Storage:="_D13採購量", DbType:="Int NOT NULL")> Public Property D13採購量 As Integer
        <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> Public Property 出庫存 As Integer
        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> Public Property 工單組別 As Integer
        <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")> Public Property 轉採購 As Boolean
        <Column(Storage:="_高图", DbType:="NVarChar(2)")> Public Property 高图 As String
        <Column(Storage:="_低图", DbType:="NVarChar(2)")> Public Property 低图 As String
        <Column(Storage:="_ID", DbType:="Int")> Public Property ID As Nullable(Of Integer)
        <Column(Storage:="_合版開立", DbType:="Bit NOT NULL")> Public Property 合版開立 As Boolean
        <Column(Storage:="_工單編號", DbType:="VarChar(12)")> Public Property 工單編號 As String
        <Column(Storage:="_编号品名", DbType:="NVarChar(100)")> Public Property 编号品名 As String
        <Column(Storage:="_累計製作量", DbType:="Int NOT NULL")> Public Property 累計製作量 As Integer
        <Column(Storage:="_IDA", DbType:="Int")> Public Property IDA As Nullable(Of Integer)
        <Column(Storage:="_D13筆數", DbType:="Int NOT NULL")> Public Property D13筆數 As Integer

#Region ""
        ''' <summary>
        ''' Bindable exposes the property to data binding, and RefreshProperties.Repaint asks a
        ''' designer or property grid to repaint when it changes. The value is recomputed from _客戶代號
        ''' by Data_東莞 on every read, with nothing cached.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 代號() As String
            Get
                Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 客戶() As String
            Get
                ' The result is computed by Data_東莞 from both _客戶代號 and _客戶簡稱 on every read, so it
                ' depends only on those two mapped fields.
                Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 訂單分帳S() As String
            Get
                ' Casting the stored Integer to EI_訂單分帳 and calling ToString yields the name of
                ' the matching enum member. For a non-Flags enum, a value that matches no member
                ' comes back as its digits, for example 7 gives "7".
                Return CType(Me._訂單分帳, EI_訂單分帳).ToString
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 特徵S() As String
            Get
                ' The five 特徵 flags are passed in a fixed order: 重做, 打樣, 急件, 特采, 代工. All five are
                ' Boolean, so a swapped argument would still compile and give wrong text. Keep the
                ' order in line with the helper's parameters.
                Return Data_東莞.Data_東莞_特征(_特徵重做, _特徵打樣, _特徵急件, _特徵特采, _特徵代工)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 配比數量() As Integer
            Get
                ' The second argument is the remaining quantity, D13採購量 minus 已製數量: with 100 and
                ' 30 it passes 70. It goes negative when 已製數量 exceeds D13採購量. The helper receives
                ' it together with X42序號.
                Return Data_東莞.Data_東莞_訂單_對應加損耗(Me._X42序號, Me._D13採購量 - Me._已製數量)
            End Get
        End Property
#End Region
    End Class
End Namespace
