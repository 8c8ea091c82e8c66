Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class W3印工明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of W3印工明細Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column印工序號 As Global.System.Data.DataColumn
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column組別 As Global.System.Data.DataColumn
        
        Private column開工時間 As Global.System.Data.DataColumn
        
        Private column完工時間 As Global.System.Data.DataColumn
        
        Private column完成數量 As Global.System.Data.DataColumn
        
        Private column完成版數 As Global.System.Data.DataColumn
        
        Private column金額比率 As Global.System.Data.DataColumn
        
        Private column留版狀態 As Global.System.Data.DataColumn
        
        Private column異常原因 As Global.System.Data.DataColumn
        
        Private column完工 As Global.System.Data.DataColumn
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column印刷正數 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column工作說明 As Global.System.Data.DataColumn
        
        Private column印刷金額 As Global.System.Data.DataColumn
        
        Private column分批生產 As Global.System.Data.DataColumn
        
        Private column班別 As Global.System.Data.DataColumn
        
        Private column排班序號 As Global.System.Data.DataColumn
        
        Private column工時 As Global.System.Data.DataColumn
        
        Public Event W3印工明細RowChanging As W3印工明細RowChangeEventHandler
        
        Public Event W3印工明細RowChanged As W3印工明細RowChangeEventHandler
        
        Public Event W3印工明細RowDeleting As W3印工明細RowChangeEventHandler
        
        Public Event W3印工明細RowDeleted As W3印工明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddW3印工明細Row(ByVal row As W3印工明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddW3印工明細Row( _
                    ByVal parentW2印工班別RowByW3_W2 As W2印工班別Row,  _
                    ByVal 印刷序號 As Integer,  _
                    ByVal 組別 As String,  _
                    ByVal 開工時間 As Date,  _
                    ByVal 完工時間 As Date,  _
                    ByVal 完成數量 As Integer,  _
                    ByVal 完成版數 As Integer,  _
                    ByVal 金額比率 As Decimal,  _
                    ByVal 留版狀態 As Byte,  _
                    ByVal 異常原因 As Byte,  _
                    ByVal 完工 As Boolean,  _
                    ByVal 工單編號 As String,  _
                    ByVal 客戶 As String,  _
                    ByVal 工單名稱 As String,  _
                    ByVal 印版來源 As String,  _
                    ByVal 項目 As String,  _
                    ByVal 印刷正數 As Integer,  _
                    ByVal 付印數量 As Integer,  _
                    ByVal 工作說明 As String,  _
                    ByVal 印刷金額 As Decimal,  _
                    ByVal 分批生產 As Boolean,  _
                    ByVal 班別 As String,  _
                    ByVal 排班序號 As Integer,  _
                    ByVal 工時 As Integer) As W3印工明細Row
            Dim rowW3印工明細Row As W3印工明細Row = CType(Me.NewRow,W3印工明細Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 印刷序號, 組別, 開工時間, 完工時間, 完成數量, 完成版數, 金額比率, 留版狀態, 異常原因, 完工, 工單編號, 客戶, 工單名稱, 印版來源, 項目, 印刷正數, 付印數量, 工作說明, 印刷金額, 分批生產, 班別, 排班序號, 工時}
            If (Not (parentW2印工班別RowByW3_W2) Is Nothing) Then
                columnValuesArray(1) = parentW2印工班別RowByW3_W2(0)
            End If
            rowW3印工明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowW3印工明細Row)
            Return rowW3印工明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddW3印工明細Row( _
                    ByVal parentW2印工班別RowByW3_W2 As W2印工班別Row,  _
                    ByVal 印刷序號 As Integer,  _
                    ByVal 組別 As String,  _
                    ByVal 開工時間 As Date,  _
                    ByVal 完工時間 As Date,  _
                    ByVal 完成數量 As Integer,  _
                    ByVal 完成版數 As Integer,  _
                    ByVal 金額比率 As Decimal,  _
                    ByVal 留版狀態 As Byte,  _
                    ByVal 異常原因 As Byte,  _
                    ByVal 完工 As Boolean,  _
                    ByVal 工單編號 As String,  _
                    ByVal 客戶 As String,  _
                    ByVal 工單名稱 As String,  _
                    ByVal 印版來源 As String,  _
                    ByVal 項目 As String,  _
                    ByVal 印刷正數 As Integer,  _
                    ByVal 付印數量 As Integer,  _
                    ByVal 工作說明 As String,  _
                    ByVal 印刷金額 As Decimal,  _
                    ByVal 分批生產 As Boolean,  _
                    ByVal 排班序號 As Integer,  _
                    ByVal 工時 As Integer) As W3印工明細Row
            Dim rowW3印工明細Row As W3印工明細Row = CType(Me.NewRow,W3印工明細Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 印刷序號, 組別, 開工時間, 完工時間, 完成數量, 完成版數, 金額比率, 留版狀態, 異常原因, 完工, 工單編號, 客戶, 工單名稱, 印版來源, 項目, 印刷正數, 付印數量, 工作說明, 印刷金額, 分批生產, Nothing, 排班序號, 工時}
            If (Not (parentW2印工班別RowByW3_W2) Is Nothing) Then
                columnValuesArray(1) = parentW2印工班別RowByW3_W2(0)
            End If
            rowW3印工明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowW3印工明細Row)
            Return rowW3印工明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As W3印工明細Row
            Return CType(Me.Rows.Find(New Object() {序}),W3印工明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As W3印工明細DataTable = CType(MyBase.Clone,W3印工明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New W3印工明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column印工序號 = MyBase.Columns("印工序號")
            Me.column印刷序號 = MyBase.Columns("印刷序號")
            Me.column組別 = MyBase.Columns("組別")
            Me.column開工時間 = MyBase.Columns("開工時間")
            Me.column完工時間 = MyBase.Columns("完工時間")
            Me.column完成數量 = MyBase.Columns("完成數量")
            Me.column完成版數 = MyBase.Columns("完成版數")
            Me.column金額比率 = MyBase.Columns("金額比率")
            Me.column留版狀態 = MyBase.Columns("留版狀態")
            Me.column異常原因 = MyBase.Columns("異常原因")
            Me.column完工 = MyBase.Columns("完工")
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column項目 = MyBase.Columns("項目")
            Me.column印刷正數 = MyBase.Columns("印刷正數")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column工作說明 = MyBase.Columns("工作說明")
            Me.column印刷金額 = MyBase.Columns("印刷金額")
            Me.column分批生產 = MyBase.Columns("分批生產")
            Me.column班別 = MyBase.Columns("班別")
            Me.column排班序號 = MyBase.Columns("排班序號")
            Me.column工時 = MyBase.Columns("工時")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column印工序號 = New Global.System.Data.DataColumn("印工序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印工序號)
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷序號)
            Me.column組別 = New Global.System.Data.DataColumn("組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組別)
            Me.column開工時間 = New Global.System.Data.DataColumn("開工時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開工時間)
            Me.column完工時間 = New Global.System.Data.DataColumn("完工時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完工時間)
            Me.column完成數量 = New Global.System.Data.DataColumn("完成數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成數量)
            Me.column完成版數 = New Global.System.Data.DataColumn("完成版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成版數)
            Me.column金額比率 = New Global.System.Data.DataColumn("金額比率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額比率)
            Me.column留版狀態 = New Global.System.Data.DataColumn("留版狀態", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column留版狀態)
            Me.column異常原因 = New Global.System.Data.DataColumn("異常原因", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異常原因)
            Me.column完工 = New Global.System.Data.DataColumn("完工", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完工)
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column印刷正數 = New Global.System.Data.DataColumn("印刷正數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷正數)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column工作說明 = New Global.System.Data.DataColumn("工作說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作說明)
            Me.column印刷金額 = New Global.System.Data.DataColumn("印刷金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷金額)
            Me.column分批生產 = New Global.System.Data.DataColumn("分批生產", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分批生產)
            Me.column班別 = New Global.System.Data.DataColumn("班別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column班別)
            Me.column排班序號 = New Global.System.Data.DataColumn("排班序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排班序號)
            Me.column工時 = New Global.System.Data.DataColumn("工時", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工時)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.Unique = true
            Me.column印工序號.AllowDBNull = false
            Me.column印刷序號.AllowDBNull = false
            Me.column組別.AllowDBNull = false
            Me.column組別.MaxLength = 12
            Me.column完成數量.AllowDBNull = false
            Me.column完成版數.AllowDBNull = false
            Me.column金額比率.AllowDBNull = false
            Me.column留版狀態.AllowDBNull = false
            Me.column異常原因.AllowDBNull = false
            Me.column完工.AllowDBNull = false
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column客戶.AllowDBNull = false
            Me.column客戶.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column印版來源.MaxLength = 8
            Me.column項目.MaxLength = 10
            Me.column印刷正數.AllowDBNull = false
            Me.column付印數量.ReadOnly = true
            Me.column工作說明.MaxLength = 100
            Me.column印刷金額.ReadOnly = true
            Me.column分批生產.AllowDBNull = false
            Me.column班別.ReadOnly = true
            Me.column班別.MaxLength = 4
            Me.column工時.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewW3印工明細Row() As W3印工明細Row
            Return CType(Me.NewRow,W3印工明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New W3印工明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(W3印工明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.班別Column.Expression = "parent.班別"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent W3印工明細RowChanged(Me, New W3印工明細RowChangeEvent(CType(e.Row,W3印工明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent W3印工明細RowChanging(Me, New W3印工明細RowChangeEvent(CType(e.Row,W3印工明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent W3印工明細RowDeleted(Me, New W3印工明細RowChangeEvent(CType(e.Row,W3印工明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent W3印工明細RowDeleting(Me, New W3印工明細RowChangeEvent(CType(e.Row,W3印工明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveW3印工明細Row(ByVal row As W3印工明細Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds印工 = New Ds印工()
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
            attribute2.FixedValue = "W3印工明細DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class B4C印刷DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C印刷Row)
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column項目順序 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column印刷名稱 As Global.System.Data.DataColumn
        
        Private column印刷方式 As Global.System.Data.DataColumn
        
        Private column組數 As Global.System.Data.DataColumn
        
        Private column版數 As Global.System.Data.DataColumn
        
        Private column進度 As Global.System.Data.DataColumn
        
        Private column印刷正數 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column工作說明 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column前版數 As Global.System.Data.DataColumn
        
        Private column後版數 As Global.System.Data.DataColumn
        
        Private column台號編台 As Global.System.Data.DataColumn
        
        Private column模數 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B4C印刷"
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
        Public ReadOnly Property 印刷序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷正數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷正數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印版來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印版來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 前版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 台號編台Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台號編台
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 模數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column模數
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B4C印刷Row
            Get
                Return CType(Me.Rows(index),B4C印刷Row)
            End Get
        End Property
        
        Public Event B4C印刷RowChanging As B4C印刷RowChangeEventHandler
        
        Public Event B4C印刷RowChanged As B4C印刷RowChangeEventHandler
        
        Public Event B4C印刷RowDeleting As B4C印刷RowChangeEventHandler
        
        Public Event B4C印刷RowDeleted As B4C印刷RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB4C印刷Row(ByVal row As B4C印刷Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4C印刷Row( _
                    ByVal 項目順序 As Integer,  _
                    ByVal 項目 As String,  _
                    ByVal 印刷名稱 As String,  _
                    ByVal 印刷方式 As Byte,  _
                    ByVal 組數 As Integer,  _
                    ByVal 版數 As Integer,  _
                    ByVal 進度 As Byte,  _
                    ByVal 印刷正數 As Integer,  _
                    ByVal 付印數量 As Integer,  _
                    ByVal 工單名稱 As String,  _
                    ByVal 客戶簡稱 As String,  _
                    ByVal 工作說明 As String,  _
                    ByVal 印版來源 As String,  _
                    ByVal 廠商代號 As String,  _
                    ByVal 前版數 As Integer,  _
                    ByVal 後版數 As Integer,  _
                    ByVal 台號編台 As String,  _
                    ByVal 模數 As Boolean) As B4C印刷Row
            Dim rowB4C印刷Row As B4C印刷Row = CType(Me.NewRow,B4C印刷Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 項目順序, 項目, 印刷名稱, 印刷方式, 組數, 版數, 進度, 印刷正數, 付印數量, 工單名稱, 客戶簡稱, 工作說明, 印版來源, 廠商代號, 前版數, 後版數, 台號編台, 模數}
            rowB4C印刷Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4C印刷Row)
            Return rowB4C印刷Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy印刷序號(ByVal 印刷序號 As Integer) As B4C印刷Row
            Return CType(Me.Rows.Find(New Object() {印刷序號}),B4C印刷Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B4C印刷DataTable = CType(MyBase.Clone,B4C印刷DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B4C印刷DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column印刷序號 = MyBase.Columns("印刷序號")
            Me.column項目順序 = MyBase.Columns("項目順序")
            Me.column項目 = MyBase.Columns("項目")
            Me.column印刷名稱 = MyBase.Columns("印刷名稱")
            Me.column印刷方式 = MyBase.Columns("印刷方式")
            Me.column組數 = MyBase.Columns("組數")
            Me.column版數 = MyBase.Columns("版數")
            Me.column進度 = MyBase.Columns("進度")
            Me.column印刷正數 = MyBase.Columns("印刷正數")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column工作說明 = MyBase.Columns("工作說明")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column前版數 = MyBase.Columns("前版數")
            Me.column後版數 = MyBase.Columns("後版數")
            Me.column台號編台 = MyBase.Columns("台號編台")
            Me.column模數 = MyBase.Columns("模數")
        End Sub
        
    End Class
    
End Class
