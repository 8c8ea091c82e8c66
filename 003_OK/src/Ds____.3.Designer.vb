Option Strict Off
Option Explicit On

Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PP印品DataTable
        Inherits Global.System.Data.TypedTableBase(Of PP印品Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "PP印品"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 資料型態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column資料型態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 階層SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column階層S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 父階層SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column父階層S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 階層數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階層數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 檔名代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column檔名代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 公版Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公版
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 大圖Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大圖
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 筆數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column筆數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PP印品Row
            Get
                Return CType(Me.Rows(index),PP印品Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPP印品Row(ByVal row As PP印品Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPP印品Row(ByVal 項目 As String, ByVal 資料型態 As Byte, ByVal 階層S As String, ByVal parentPP印品RowByPP_PP As PP印品Row, ByVal 階層數 As Short, ByVal Order As Integer, ByVal 檔名代號 As String, ByVal 公版 As Boolean, ByVal 大圖 As Boolean, ByVal 順序 As Long, ByVal 筆數 As Integer) As PP印品Row
            Dim rowPP印品Row As PP印品Row = CType(Me.NewRow,PP印品Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 項目, 資料型態, 階層S, Nothing, 階層數, Order, 檔名代號, 公版, 大圖, 順序, 筆數}
            If (Not (parentPP印品RowByPP_PP) Is Nothing) Then
                columnValuesArray(4) = parentPP印品RowByPP_PP(3)
            End If
            rowPP印品Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPP印品Row)
            Return rowPP印品Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPP印品Row(ByVal 項目 As String, ByVal 資料型態 As Byte, ByVal 階層S As String, ByVal parentPP印品RowByPP_PP As PP印品Row, ByVal 階層數 As Short, ByVal Order As Integer, ByVal 檔名代號 As String, ByVal 順序 As Long) As PP印品Row
            Dim rowPP印品Row As PP印品Row = CType(Me.NewRow,PP印品Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 項目, 資料型態, 階層S, Nothing, 階層數, Order, 檔名代號, Nothing, Nothing, 順序, Nothing}
            If (Not (parentPP印品RowByPP_PP) Is Nothing) Then
                columnValuesArray(4) = parentPP印品RowByPP_PP(3)
            End If
            rowPP印品Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPP印品Row)
            Return rowPP印品Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As PP印品Row
            Return CType(Me.Rows.Find(New Object() {序號}),PP印品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PP印品DataTable = CType(MyBase.Clone,PP印品DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PP印品DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column資料型態 = MyBase.Columns("資料型態")
            Me.column階層S = MyBase.Columns("階層S")
            Me.column父階層S = MyBase.Columns("父階層S")
            Me.column階層數 = MyBase.Columns("階層數")
            Me.columnOrder = MyBase.Columns("Order")
            Me.column檔名代號 = MyBase.Columns("檔名代號")
            Me.column公版 = MyBase.Columns("公版")
            Me.column大圖 = MyBase.Columns("大圖")
            Me.column順序 = MyBase.Columns("順序")
            Me.column筆數 = MyBase.Columns("筆數")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column資料型態 = New Global.System.Data.DataColumn("資料型態", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資料型態)
            Me.column階層S = New Global.System.Data.DataColumn("階層S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階層S)
            Me.column父階層S = New Global.System.Data.DataColumn("父階層S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column父階層S)
            Me.column階層數 = New Global.System.Data.DataColumn("階層數", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階層數)
            Me.columnOrder = New Global.System.Data.DataColumn("Order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder)
            Me.column檔名代號 = New Global.System.Data.DataColumn("檔名代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column檔名代號)
            Me.column公版 = New Global.System.Data.DataColumn("公版", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公版)
            Me.column大圖 = New Global.System.Data.DataColumn("大圖", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大圖)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column筆數 = New Global.System.Data.DataColumn("筆數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column筆數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.column階層S}, false))
            Me.column序號.AutoIncrement = true
            Me.column序號.AutoIncrementSeed = -1
            Me.column序號.AutoIncrementStep = -1
            Me.column序號.AllowDBNull = false
            Me.column序號.ReadOnly = true
            Me.column序號.Unique = true
            Me.column項目.AllowDBNull = false
            Me.column項目.MaxLength = 30
            Me.column資料型態.AllowDBNull = false
            Me.column階層S.ReadOnly = true
            Me.column階層S.Unique = true
            Me.column階層S.MaxLength = 4000
            Me.column父階層S.ReadOnly = true
            Me.column父階層S.MaxLength = 4000
            Me.column階層數.ReadOnly = true
            Me.column檔名代號.ReadOnly = true
            Me.column檔名代號.MaxLength = 30
            Me.column公版.ReadOnly = true
            Me.column大圖.ReadOnly = true
            Me.column筆數.ReadOnly = true
            Me.column筆數.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPP印品Row() As PP印品Row
            Return CType(Me.NewRow,PP印品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PP印品Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PP印品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.公版Column.Expression = "parent(PA1_PP).公版"
            Me.大圖Column.Expression = "parent(PA1_PP).大圖"
            Me.筆數Column.Expression = "count(child.序號)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PP印品RowChangedEvent) Is Nothing) Then
                RaiseEvent PP印品RowChanged(Me, New PP印品RowChangeEvent(CType(e.Row,PP印品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PP印品RowChangingEvent) Is Nothing) Then
                RaiseEvent PP印品RowChanging(Me, New PP印品RowChangeEvent(CType(e.Row,PP印品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PP印品RowDeletedEvent) Is Nothing) Then
                RaiseEvent PP印品RowDeleted(Me, New PP印品RowChangeEvent(CType(e.Row,PP印品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PP印品RowDeletingEvent) Is Nothing) Then
                RaiseEvent PP印品RowDeleting(Me, New PP印品RowChangeEvent(CType(e.Row,PP印品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePP印品Row(ByVal row As PP印品Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds合版價目 = New Ds合版價目()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PP印品DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PA3價格DataTable
        Inherits Global.System.Data.TypedTableBase(Of PA3價格Row)
        
        Private columnPP序號 As Global.System.Data.DataColumn
        
        Private column數量 As Global.System.Data.DataColumn
        
        Private columnPa1 As Global.System.Data.DataColumn
        
        Private columnPa2 As Global.System.Data.DataColumn
        
        Private columnPa3 As Global.System.Data.DataColumn
        
        Private columnPa4 As Global.System.Data.DataColumn
        
        Private columnPa5 As Global.System.Data.DataColumn
        
        Private columnPa6 As Global.System.Data.DataColumn
        
        Private columnPa7 As Global.System.Data.DataColumn
        
        Private columnPa8 As Global.System.Data.DataColumn
        
        Private columnPa9 As Global.System.Data.DataColumn
        
        Private columnPa10 As Global.System.Data.DataColumn
        
        Private columnPa11 As Global.System.Data.DataColumn
        
        Private columnPa12 As Global.System.Data.DataColumn
        
        Private columnPa13 As Global.System.Data.DataColumn
        
        Private columnPa14 As Global.System.Data.DataColumn
        
        Private columnPa15 As Global.System.Data.DataColumn
        
        Private columnPa16 As Global.System.Data.DataColumn
        
        Private columnPb1 As Global.System.Data.DataColumn
        
        Private columnPb2 As Global.System.Data.DataColumn
        
        Private columnPb3 As Global.System.Data.DataColumn
        
        Private columnPb4 As Global.System.Data.DataColumn
        
        Private columnPb5 As Global.System.Data.DataColumn
        
        Private columnPb6 As Global.System.Data.DataColumn
        
        Private columnPb7 As Global.System.Data.DataColumn
        
        Private columnPb8 As Global.System.Data.DataColumn
        
        Private columnPb9 As Global.System.Data.DataColumn
        
        Private columnPb10 As Global.System.Data.DataColumn
        
        Private columnPb11 As Global.System.Data.DataColumn
        
        Private columnPb12 As Global.System.Data.DataColumn
        
        Private columnPb13 As Global.System.Data.DataColumn
        
        Private columnPb14 As Global.System.Data.DataColumn
        
        Private columnPb15 As Global.System.Data.DataColumn
        
        Private columnPb16 As Global.System.Data.DataColumn
        
        Private columnPc1 As Global.System.Data.DataColumn
        
        Private columnPc2 As Global.System.Data.DataColumn
        
        Private columnPc3 As Global.System.Data.DataColumn
        
        Private columnPc4 As Global.System.Data.DataColumn
        
        Private columnPc5 As Global.System.Data.DataColumn
        
        Private columnPc6 As Global.System.Data.DataColumn
        
        Private columnPc7 As Global.System.Data.DataColumn
        
        Private columnPc8 As Global.System.Data.DataColumn
        
        Private columnPc9 As Global.System.Data.DataColumn
        
        Private columnPc10 As Global.System.Data.DataColumn
        
        Private columnPc11 As Global.System.Data.DataColumn
        
        Private columnPc12 As Global.System.Data.DataColumn
        
        Private columnPc13 As Global.System.Data.DataColumn
        
        Private columnPc14 As Global.System.Data.DataColumn
        
        Private columnPc15 As Global.System.Data.DataColumn
        
        Private columnPc16 As Global.System.Data.DataColumn
        
        Private columnP1 As Global.System.Data.DataColumn
        
        Private columnP1A As Global.System.Data.DataColumn
        
        Private columnP2 As Global.System.Data.DataColumn
        
        Private columnP2A As Global.System.Data.DataColumn
        
        Private columnP3 As Global.System.Data.DataColumn
        
        Private columnP3A As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PA3價格"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PP序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pa16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPa16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pb16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPb16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc12
            End Get
        End Property
        
    End Class
    
End Class
