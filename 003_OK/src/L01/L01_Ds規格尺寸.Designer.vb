' Typed DataSet L01_Ds規格尺寸 that 規格尺寸DataTier (L01/DSC_L01.vb) uses but no file held: one table 規格尺寸
' (規格, 尺寸, 順序, 備註 — the paper size list, dbo.VL1規格尺寸), in the shape the DataSet designer gives it.
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Serializable()>  _
Partial Public Class L01_Ds規格尺寸
    Inherits Global.System.Data.DataSet

    Private table規格尺寸 As 規格尺寸DataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "L01_Ds規格尺寸"
        Me.table規格尺寸 = New 規格尺寸DataTable()
        MyBase.Tables.Add(Me.table規格尺寸)
    End Sub

    Public ReadOnly Property 規格尺寸() As 規格尺寸DataTable
        Get
            Return Me.table規格尺寸
        End Get
    End Property

    <Global.System.Serializable()>  _
    Partial Public Class 規格尺寸DataTable
        Inherits Global.System.Data.TypedTableBase(Of 規格尺寸Row)

        Private column規格 As Global.System.Data.DataColumn
        Private column尺寸 As Global.System.Data.DataColumn
        Private column順序 As Global.System.Data.DataColumn
        Private column備註 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "規格尺寸"
            Me.column規格 = New Global.System.Data.DataColumn("規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column規格)
            Me.column尺寸 = New Global.System.Data.DataColumn("尺寸", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column尺寸)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column規格}, true))
            Me.column規格.AllowDBNull = false
            Me.column規格.MaxLength = 14
        End Sub

        Public ReadOnly Property 規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column規格
            End Get
        End Property

        Public ReadOnly Property 尺寸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column尺寸
            End Get
        End Property

        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property

        Public ReadOnly Property 備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備註
            End Get
        End Property

        Public Function New規格尺寸Row() As 規格尺寸Row
            Return CType(Me.NewRow, 規格尺寸Row)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 規格尺寸DataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 規格尺寸Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(規格尺寸Row)
        End Function
    End Class

    Partial Public Class 規格尺寸Row
        Inherits Global.System.Data.DataRow

        Private table規格尺寸 As 規格尺寸DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table規格尺寸 = CType(Me.Table, 規格尺寸DataTable)
        End Sub

        Public Property 規格() As String
            Get
                Return CType(Me(Me.table規格尺寸.規格Column), String)
            End Get
            Set
                Me(Me.table規格尺寸.規格Column) = value
            End Set
        End Property

        Public Property 尺寸() As String
            Get
                Return If(Me.IsNull(Me.table規格尺寸.尺寸Column), Nothing, CType(Me(Me.table規格尺寸.尺寸Column), String))
            End Get
            Set
                Me(Me.table規格尺寸.尺寸Column) = value
            End Set
        End Property
    End Class
End Class
