' Maps tables of the Stock schema to LINQ to SQL classes and ties several of them to M1商品材料
' through EntityRef-backed associations whose other key is M1商品材料.序. Setting such an association
' property stores the entity and copies its 序 into the row's own key column, so reference and key
' agree before SubmitChanges. M3材料組件 links two materials, a parent by M1序號P and a component by
' M1序號C. MS1倉庫 and MS3材料異動 take 序 from an IDENTITY column.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

' The Stock tables of DC材料DataContext next to M1商品材料 (same tables as frm.A1.DC51, whose classes point at
' frm.A1's own M1商品材料 and so cannot serve here). Only the keys, the links to M1商品材料 and the columns
' the callers read or write are mapped.

<Table(Name:="Stock.M2廠商材料")>
Partial Public Class M2廠商材料
    ''' <summary>
    ''' LINQ to SQL fills this field through the Storage name in the Association attribute, so the
    ''' field name must match that string.
    ''' </summary>
    Private _vM1商品材料 As EntityRef(Of M1商品材料)
    <Column(DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> Public Property 廠商代號 As String
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property M1序號 As Integer
    <Association(Name:="M1商品材料_M2廠商材料", Storage:="_vM1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=True)>
    Public Property vM1商品材料 As M1商品材料
        Get
            Return _vM1商品材料.Entity
        End Get
        Set(value As M1商品材料)
            _vM1商品材料.Entity = value
            ' Only a non-Nothing entity updates M1序號; assigning Nothing clears the reference but
            ' the key keeps its earlier value, e.g. 12 stays 12.
            If value IsNot Nothing Then M1序號 = value.序號
        End Set
    End Property
End Class

<Table(Name:="Stock.M3材料組件")>
Partial Public Class M3材料組件
    Private _M1商品材料 As EntityRef(Of M1商品材料)
    ''' <summary>
    ''' Second reference to M1商品材料, keyed by M1序號C; the two association names differ so LINQ to SQL
    ''' keeps them as separate links.
    ''' </summary>
    Private _v商品材料 As EntityRef(Of M1商品材料)
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property M1序號P As Integer
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property M1序號C As Integer
    <Column(DbType:="SmallMoney NOT NULL")> Public Property 數量 As Decimal
    ''' <summary>The assembly this row is a component of.</summary>
    <Association(Name:="M1商品材料_M3材料組件", Storage:="_M1商品材料", ThisKey:="M1序號P", OtherKey:="序號", IsForeignKey:=True)>
    Public Property M1商品材料 As M1商品材料
        Get
            Return _M1商品材料.Entity
        End Get
        Set(value As M1商品材料)
            _M1商品材料.Entity = value
            If value IsNot Nothing Then M1序號P = value.序號
        End Set
    End Property
    ''' <summary>The component material itself.</summary>
    <Association(Name:="M1商品材料_M3材料組件1", Storage:="_v商品材料", ThisKey:="M1序號C", OtherKey:="序號", IsForeignKey:=True)>
    Public ReadOnly Property v商品材料 As M1商品材料
        Get
            ' With no setter, the component is chosen by writing M1序號C itself.
            Return _v商品材料.Entity
        End Get
    End Property
End Class

<Table(Name:="Stock.MS1倉庫")>
Partial Public Class MS1倉庫
    ''' <summary>
    ''' SQL Server chooses 序 on insert and AutoSync.OnInsert copies it back, so a new row reads 0
    ''' until SubmitChanges.
    ''' </summary>
    <Column(DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, AutoSync:=AutoSync.OnInsert)> Public Property 序號 As Integer
    <Column(DbType:="NVarChar(30)")> Public Property 名稱 As String
End Class

<Table(Name:="Stock.MS2安全存量")>
Partial Public Class MS2安全存量
    Private _M1商品材料 As EntityRef(Of M1商品材料)
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property M1序號 As Integer
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property MS1序號 As Integer
    <Association(Name:="M1商品材料_MS2安全存量", Storage:="_M1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=True)>
    Public Property M1商品材料 As M1商品材料
        Get
            Return _M1商品材料.Entity
        End Get
        Set(value As M1商品材料)
            _M1商品材料.Entity = value
            If value IsNot Nothing Then M1序號 = value.序號
        End Set
    End Property
End Class

<Table(Name:="Stock.MS3材料異動")>
Partial Public Class MS3材料異動
    <Column(DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, AutoSync:=AutoSync.OnInsert)> Public Property 序號 As Integer
    <Column(DbType:="Date NOT NULL")> Public Property 日期 As Date
    <Column(DbType:="Int NOT NULL")> Public Property M1序號 As Integer
    <Column(DbType:="Int NOT NULL")> Public Property MS1序號 As Integer
    <Column(DbType:="Decimal(14,4) NOT NULL")> Public Property 數量 As Decimal
    <Column(DbType:="TinyInt NOT NULL")> Public Property 異動狀態 As Byte
    ''' <summary>
    ''' Nullable, so a movement with no linked row stores NULL rather than 0.
    ''' </summary>
    <Column(DbType:="Int")> Public Property 關聯序號 As Integer?
    <Column(DbType:="NVarChar(60)")> Public Property 備註 As String
End Class

<Table(Name:="Stock.MPW配件加工")>
Partial Public Class db配件加工
    Private _M1商品材料 As EntityRef(Of M1商品材料)
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property M1序號 As Integer
    <Column(DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property PW序號 As Integer
    <Association(Name:="M1商品材料_db配件加工", Storage:="_M1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=True)>
    Public Property M1商品材料 As M1商品材料
        Get
            Return _M1商品材料.Entity
        End Get
        Set(value As M1商品材料)
            _M1商品材料.Entity = value
            If value IsNot Nothing Then M1序號 = value.序號
        End Set
    End Property
End Class
