'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds進度"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Ds進度
    Inherits Global.System.Data.DataSet
    
    Private tableV3進度 As V3進度DataTable
    
    Private tableV1工單 As V1工單DataTable
    
    Private tableV2明細 As V2明細DataTable
    
    Private relationV1_V2 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("V3進度")) Is Nothing) Then
                MyBase.Tables.Add(New V3進度DataTable(ds.Tables("V3進度")))
            End If
            If (Not (ds.Tables("V1工單")) Is Nothing) Then
                MyBase.Tables.Add(New V1工單DataTable(ds.Tables("V1工單")))
            End If
            If (Not (ds.Tables("V2明細")) Is Nothing) Then
                MyBase.Tables.Add(New V2明細DataTable(ds.Tables("V2明細")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V3進度() As V3進度DataTable
        Get
            Return Me.tableV3進度
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V1工單() As V1工單DataTable
        Get
            Return Me.tableV1工單
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V2明細() As V2明細DataTable
        Get
            Return Me.tableV2明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Ds進度 = CType(MyBase.Clone,Ds進度)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("V3進度")) Is Nothing) Then
                MyBase.Tables.Add(New V3進度DataTable(ds.Tables("V3進度")))
            End If
            If (Not (ds.Tables("V1工單")) Is Nothing) Then
                MyBase.Tables.Add(New V1工單DataTable(ds.Tables("V1工單")))
            End If
            If (Not (ds.Tables("V2明細")) Is Nothing) Then
                MyBase.Tables.Add(New V2明細DataTable(ds.Tables("V2明細")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableV3進度 = CType(MyBase.Tables("V3進度"),V3進度DataTable)
        If (initTable = true) Then
            If (Not (Me.tableV3進度) Is Nothing) Then
                Me.tableV3進度.InitVars
            End If
        End If
        Me.tableV1工單 = CType(MyBase.Tables("V1工單"),V1工單DataTable)
        If (initTable = true) Then
            If (Not (Me.tableV1工單) Is Nothing) Then
                Me.tableV1工單.InitVars
            End If
        End If
        Me.tableV2明細 = CType(MyBase.Tables("V2明細"),V2明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableV2明細) Is Nothing) Then
                Me.tableV2明細.InitVars
            End If
        End If
        Me.relationV1_V2 = Me.Relations("V1_V2")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds進度"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds進度.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV3進度 = New V3進度DataTable()
        MyBase.Tables.Add(Me.tableV3進度)
        Me.tableV1工單 = New V1工單DataTable(false)
        MyBase.Tables.Add(Me.tableV1工單)
        Me.tableV2明細 = New V2明細DataTable()
        MyBase.Tables.Add(Me.tableV2明細)
        Me.relationV1_V2 = New Global.System.Data.DataRelation("V1_V2", New Global.System.Data.DataColumn() {Me.tableV1工單.工單編號Column}, New Global.System.Data.DataColumn() {Me.tableV2明細.工單編號Column}, false)
        Me.Relations.Add(Me.relationV1_V2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV3進度() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV1工單() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV2明細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Ds進度 = New Ds進度()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.V1工單.筆數Column.Expression = "count(child(v1_v2).工單編號)"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub V3進度RowChangeEventHandler(ByVal sender As Object, ByVal e As V3進度RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub V1工單RowChangeEventHandler(ByVal sender As Object, ByVal e As V1工單RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub V2明細RowChangeEventHandler(ByVal sender As Object, ByVal e As V2明細RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V3進度DataTable
        Inherits Global.System.Data.TypedTableBase(Of V3進度Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column總版數 As Global.System.Data.DataColumn
        
        Private column版到 As Global.System.Data.DataColumn
        
        Private column紙到 As Global.System.Data.DataColumn
        
        Private column付印 As Global.System.Data.DataColumn
        
        Private column印刷 As Global.System.Data.DataColumn
        
        Private column最後印刷 As Global.System.Data.DataColumn
        
        Private column加工 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column色樣 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V3進度"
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
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 總版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column總版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版到Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版到
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙到Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙到
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 最後印刷Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最後印刷
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 色樣Column() As Global.System.Data.DataColumn
            Get
                Return Me.column色樣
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V3進度Row
            Get
                Return CType(Me.Rows(index),V3進度Row)
            End Get
        End Property
        
        Public Event V3進度RowChanging As V3進度RowChangeEventHandler
        
        Public Event V3進度RowChanged As V3進度RowChangeEventHandler
        
        Public Event V3進度RowDeleting As V3進度RowChangeEventHandler
        
        Public Event V3進度RowDeleted As V3進度RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV3進度Row(ByVal row As V3進度Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV3進度Row(ByVal 工單編號 As String, ByVal 客戶簡稱 As String, ByVal 工單名稱 As String, ByVal 總版數 As Integer, ByVal 版到 As Double, ByVal 紙到 As Double, ByVal 付印 As Date, ByVal 印刷 As Byte, ByVal 最後印刷 As Date, ByVal 加工 As Double, ByVal 客戶代號 As String, ByVal 色樣 As Integer) As V3進度Row
            Dim rowV3進度Row As V3進度Row = CType(Me.NewRow,V3進度Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 客戶簡稱, 工單名稱, 總版數, 版到, 紙到, 付印, 印刷, 最後印刷, 加工, 客戶代號, 色樣}
            rowV3進度Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowV3進度Row)
            Return rowV3進度Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy工單編號(ByVal 工單編號 As String) As V3進度Row
            Return CType(Me.Rows.Find(New Object() {工單編號}),V3進度Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V3進度DataTable = CType(MyBase.Clone,V3進度DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V3進度DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column總版數 = MyBase.Columns("總版數")
            Me.column版到 = MyBase.Columns("版到")
            Me.column紙到 = MyBase.Columns("紙到")
            Me.column付印 = MyBase.Columns("付印")
            Me.column印刷 = MyBase.Columns("印刷")
            Me.column最後印刷 = MyBase.Columns("最後印刷")
            Me.column加工 = MyBase.Columns("加工")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column色樣 = MyBase.Columns("色樣")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column總版數 = New Global.System.Data.DataColumn("總版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column總版數)
            Me.column版到 = New Global.System.Data.DataColumn("版到", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版到)
            Me.column紙到 = New Global.System.Data.DataColumn("紙到", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙到)
            Me.column付印 = New Global.System.Data.DataColumn("付印", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印)
            Me.column印刷 = New Global.System.Data.DataColumn("印刷", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷)
            Me.column最後印刷 = New Global.System.Data.DataColumn("最後印刷", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最後印刷)
            Me.column加工 = New Global.System.Data.DataColumn("加工", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column色樣 = New Global.System.Data.DataColumn("色樣", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column色樣)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column工單編號}, true))
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.Unique = true
            Me.column工單編號.MaxLength = 12
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column總版數.ReadOnly = true
            Me.column版到.ReadOnly = true
            Me.column紙到.ReadOnly = true
            Me.column印刷.ReadOnly = true
            Me.column最後印刷.ReadOnly = true
            Me.column加工.ReadOnly = true
            Me.column客戶代號.MaxLength = 8
            Me.column色樣.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV3進度Row() As V3進度Row
            Return CType(Me.NewRow,V3進度Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V3進度Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V3進度Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V3進度RowChangedEvent) Is Nothing) Then
                RaiseEvent V3進度RowChanged(Me, New V3進度RowChangeEvent(CType(e.Row,V3進度Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V3進度RowChangingEvent) Is Nothing) Then
                RaiseEvent V3進度RowChanging(Me, New V3進度RowChangeEvent(CType(e.Row,V3進度Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V3進度RowDeletedEvent) Is Nothing) Then
                RaiseEvent V3進度RowDeleted(Me, New V3進度RowChangeEvent(CType(e.Row,V3進度Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V3進度RowDeletingEvent) Is Nothing) Then
                RaiseEvent V3進度RowDeleting(Me, New V3進度RowChangeEvent(CType(e.Row,V3進度Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV3進度Row(ByVal row As V3進度Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds進度 = New Ds進度()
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
            attribute2.FixedValue = "V3進度DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V1工單DataTable
        Inherits Global.System.Data.TypedTableBase(Of V1工單Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column業務姓名 As Global.System.Data.DataColumn
        
        Private column工務姓名 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column加工備註 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column業務 As Global.System.Data.DataColumn
        
        Private column工務 As Global.System.Data.DataColumn
        
        Private column預交日期 As Global.System.Data.DataColumn
        
        Private column業務歸屬 As Global.System.Data.DataColumn
        
        Private column筆數 As Global.System.Data.DataColumn
        
        Private column工單備註 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "V1工單"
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
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 預交日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column預交日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務歸屬Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務歸屬
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 筆數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column筆數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單備註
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V1工單Row
            Get
                Return CType(Me.Rows(index),V1工單Row)
            End Get
        End Property
        
        Public Event V1工單RowChanging As V1工單RowChangeEventHandler
        
        Public Event V1工單RowChanged As V1工單RowChangeEventHandler
        
        Public Event V1工單RowDeleting As V1工單RowChangeEventHandler
        
        Public Event V1工單RowDeleted As V1工單RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV1工單Row(ByVal row As V1工單Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV1工單Row(ByVal 工單編號 As String, ByVal 客戶簡稱 As String, ByVal 業務姓名 As String, ByVal 工務姓名 As String, ByVal 工單名稱 As String, ByVal 加工備註 As String, ByVal 客戶代號 As String, ByVal 業務 As Integer, ByVal 工務 As Integer, ByVal 預交日期 As Date, ByVal 業務歸屬 As Integer, ByVal 筆數 As Integer, ByVal 工單備註 As String) As V1工單Row
            Dim rowV1工單Row As V1工單Row = CType(Me.NewRow,V1工單Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 客戶簡稱, 業務姓名, 工務姓名, 工單名稱, 加工備註, 客戶代號, 業務, 工務, 預交日期, 業務歸屬, 筆數, 工單備註}
            rowV1工單Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowV1工單Row)
            Return rowV1工單Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV1工單Row(ByVal 工單編號 As String, ByVal 客戶簡稱 As String, ByVal 業務姓名 As String, ByVal 工務姓名 As String, ByVal 工單名稱 As String, ByVal 加工備註 As String, ByVal 客戶代號 As String, ByVal 業務 As Integer, ByVal 工務 As Integer, ByVal 預交日期 As Date, ByVal 業務歸屬 As Integer, ByVal 工單備註 As String) As V1工單Row
            Dim rowV1工單Row As V1工單Row = CType(Me.NewRow,V1工單Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 客戶簡稱, 業務姓名, 工務姓名, 工單名稱, 加工備註, 客戶代號, 業務, 工務, 預交日期, 業務歸屬, Nothing, 工單備註}
            rowV1工單Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowV1工單Row)
            Return rowV1工單Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy工單編號(ByVal 工單編號 As String) As V1工單Row
            Return CType(Me.Rows.Find(New Object() {工單編號}),V1工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V1工單DataTable = CType(MyBase.Clone,V1工單DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V1工單DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column業務姓名 = MyBase.Columns("業務姓名")
            Me.column工務姓名 = MyBase.Columns("工務姓名")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column加工備註 = MyBase.Columns("加工備註")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column業務 = MyBase.Columns("業務")
            Me.column工務 = MyBase.Columns("工務")
            Me.column預交日期 = MyBase.Columns("預交日期")
            Me.column業務歸屬 = MyBase.Columns("業務歸屬")
            Me.column筆數 = MyBase.Columns("筆數")
            Me.column工單備註 = MyBase.Columns("工單備註")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column業務姓名 = New Global.System.Data.DataColumn("業務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務姓名)
            Me.column工務姓名 = New Global.System.Data.DataColumn("工務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工務姓名)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column加工備註 = New Global.System.Data.DataColumn("加工備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工備註)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column業務 = New Global.System.Data.DataColumn("業務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務)
            Me.column工務 = New Global.System.Data.DataColumn("工務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工務)
            Me.column預交日期 = New Global.System.Data.DataColumn("預交日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預交日期)
            Me.column業務歸屬 = New Global.System.Data.DataColumn("業務歸屬", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務歸屬)
            Me.column筆數 = New Global.System.Data.DataColumn("筆數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column筆數)
            Me.column工單備註 = New Global.System.Data.DataColumn("工單備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單備註)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column工單編號}, true))
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.Unique = true
            Me.column工單編號.MaxLength = 12
            Me.column客戶簡稱.MaxLength = 12
            Me.column業務姓名.MaxLength = 12
            Me.column工務姓名.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column加工備註.MaxLength = 2147483647
            Me.column客戶代號.MaxLength = 8
            Me.column筆數.ReadOnly = true
            Me.column工單備註.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV1工單Row() As V1工單Row
            Return CType(Me.NewRow,V1工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V1工單Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V1工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.筆數Column.Expression = "count(child(v1_v2).工單編號)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V1工單RowChangedEvent) Is Nothing) Then
                RaiseEvent V1工單RowChanged(Me, New V1工單RowChangeEvent(CType(e.Row,V1工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V1工單RowChangingEvent) Is Nothing) Then
                RaiseEvent V1工單RowChanging(Me, New V1工單RowChangeEvent(CType(e.Row,V1工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V1工單RowDeletedEvent) Is Nothing) Then
                RaiseEvent V1工單RowDeleted(Me, New V1工單RowChangeEvent(CType(e.Row,V1工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V1工單RowDeletingEvent) Is Nothing) Then
                RaiseEvent V1工單RowDeleting(Me, New V1工單RowChangeEvent(CType(e.Row,V1工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV1工單Row(ByVal row As V1工單Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds進度 = New Ds進度()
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
            attribute2.FixedValue = "V1工單DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V2明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of V2明細Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column業務姓名 As Global.System.Data.DataColumn
        
        Private column工務姓名 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column加工備註 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column業務 As Global.System.Data.DataColumn
        
        Private column工務 As Global.System.Data.DataColumn
        
        Private column預交日期 As Global.System.Data.DataColumn
        
        Private column業務歸屬 As Global.System.Data.DataColumn
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column計價公式 As Global.System.Data.DataColumn
        
        Private column製程大綱 As Global.System.Data.DataColumn
        
        Private column項目順序 As Global.System.Data.DataColumn
        
        Private column製程名稱 As Global.System.Data.DataColumn
        
        Private column發包方式 As Global.System.Data.DataColumn
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column廠商簡稱 As Global.System.Data.DataColumn
        
        Private column電話 As Global.System.Data.DataColumn
        
        Private column摘要 As Global.System.Data.DataColumn
        
        Private column數量 As Global.System.Data.DataColumn
        
        Private column工作說明 As Global.System.Data.DataColumn
        
        Private column完成日期 As Global.System.Data.DataColumn
        
        Private column完成數量 As Global.System.Data.DataColumn
        
        Private column進度 As Global.System.Data.DataColumn
        
        Private column付款備註 As Global.System.Data.DataColumn
        
        Private column工單備註 As Global.System.Data.DataColumn
        
        Private column請款備註 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V2明細"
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
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 預交日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column預交日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務歸屬Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務歸屬
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價公式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價公式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程大綱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程大綱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 發包方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column發包方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付款備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付款備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 請款備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請款備註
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V2明細Row
            Get
                Return CType(Me.Rows(index),V2明細Row)
            End Get
        End Property
        
        Public Event V2明細RowChanging As V2明細RowChangeEventHandler
        
        Public Event V2明細RowChanged As V2明細RowChangeEventHandler
        
        Public Event V2明細RowDeleting As V2明細RowChangeEventHandler
        
        Public Event V2明細RowDeleted As V2明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV2明細Row(ByVal row As V2明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV2明細Row(ByVal parentV1工單RowByV1_V2 As V1工單Row, ByVal 客戶簡稱 As String, ByVal 業務姓名 As String, ByVal 工務姓名 As String, ByVal 工單名稱 As String, ByVal 加工備註 As String, ByVal 客戶代號 As String, ByVal 業務 As Integer, ByVal 工務 As Integer, ByVal 預交日期 As Date, ByVal 業務歸屬 As Integer, ByVal 序號 As Integer, ByVal 計價公式 As Byte, ByVal 製程大綱 As Byte, ByVal 項目順序 As Integer, ByVal 製程名稱 As String, ByVal 發包方式 As Byte, ByVal 廠商代號 As String, ByVal 廠商簡稱 As String, ByVal 電話 As String, ByVal 摘要 As String, ByVal 數量 As String, ByVal 工作說明 As String, ByVal 完成日期 As Date, ByVal 完成數量 As Integer, ByVal 進度 As Byte, ByVal 付款備註 As String, ByVal 工單備註 As String, ByVal 請款備註 As String) As V2明細Row
            Dim rowV2明細Row As V2明細Row = CType(Me.NewRow,V2明細Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 客戶簡稱, 業務姓名, 工務姓名, 工單名稱, 加工備註, 客戶代號, 業務, 工務, 預交日期, 業務歸屬, 序號, 計價公式, 製程大綱, 項目順序, 製程名稱, 發包方式, 廠商代號, 廠商簡稱, 電話, 摘要, 數量, 工作說明, 完成日期, 完成數量, 進度, 付款備註, 工單備註, 請款備註}
            If (Not (parentV1工單RowByV1_V2) Is Nothing) Then
                columnValuesArray(0) = parentV1工單RowByV1_V2(0)
            End If
            rowV2明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowV2明細Row)
            Return rowV2明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As V2明細Row
            Return CType(Me.Rows.Find(New Object() {序號}),V2明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V2明細DataTable = CType(MyBase.Clone,V2明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V2明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column業務姓名 = MyBase.Columns("業務姓名")
            Me.column工務姓名 = MyBase.Columns("工務姓名")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column加工備註 = MyBase.Columns("加工備註")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column業務 = MyBase.Columns("業務")
            Me.column工務 = MyBase.Columns("工務")
            Me.column預交日期 = MyBase.Columns("預交日期")
            Me.column業務歸屬 = MyBase.Columns("業務歸屬")
            Me.column序號 = MyBase.Columns("序號")
            Me.column計價公式 = MyBase.Columns("計價公式")
            Me.column製程大綱 = MyBase.Columns("製程大綱")
            Me.column項目順序 = MyBase.Columns("項目順序")
            Me.column製程名稱 = MyBase.Columns("製程名稱")
            Me.column發包方式 = MyBase.Columns("發包方式")
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column廠商簡稱 = MyBase.Columns("廠商簡稱")
            Me.column電話 = MyBase.Columns("電話")
            Me.column摘要 = MyBase.Columns("摘要")
            Me.column數量 = MyBase.Columns("數量")
            Me.column工作說明 = MyBase.Columns("工作說明")
            Me.column完成日期 = MyBase.Columns("完成日期")
            Me.column完成數量 = MyBase.Columns("完成數量")
            Me.column進度 = MyBase.Columns("進度")
            Me.column付款備註 = MyBase.Columns("付款備註")
            Me.column工單備註 = MyBase.Columns("工單備註")
            Me.column請款備註 = MyBase.Columns("請款備註")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column業務姓名 = New Global.System.Data.DataColumn("業務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務姓名)
            Me.column工務姓名 = New Global.System.Data.DataColumn("工務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工務姓名)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column加工備註 = New Global.System.Data.DataColumn("加工備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工備註)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column業務 = New Global.System.Data.DataColumn("業務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務)
            Me.column工務 = New Global.System.Data.DataColumn("工務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工務)
            Me.column預交日期 = New Global.System.Data.DataColumn("預交日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預交日期)
            Me.column業務歸屬 = New Global.System.Data.DataColumn("業務歸屬", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務歸屬)
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column計價公式 = New Global.System.Data.DataColumn("計價公式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價公式)
            Me.column製程大綱 = New Global.System.Data.DataColumn("製程大綱", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程大綱)
            Me.column項目順序 = New Global.System.Data.DataColumn("項目順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目順序)
            Me.column製程名稱 = New Global.System.Data.DataColumn("製程名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程名稱)
            Me.column發包方式 = New Global.System.Data.DataColumn("發包方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column發包方式)
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column廠商簡稱 = New Global.System.Data.DataColumn("廠商簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商簡稱)
            Me.column電話 = New Global.System.Data.DataColumn("電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話)
            Me.column摘要 = New Global.System.Data.DataColumn("摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要)
            Me.column數量 = New Global.System.Data.DataColumn("數量", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column數量)
            Me.column工作說明 = New Global.System.Data.DataColumn("工作說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作說明)
            Me.column完成日期 = New Global.System.Data.DataColumn("完成日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成日期)
            Me.column完成數量 = New Global.System.Data.DataColumn("完成數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成數量)
            Me.column進度 = New Global.System.Data.DataColumn("進度", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度)
            Me.column付款備註 = New Global.System.Data.DataColumn("付款備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付款備註)
            Me.column工單備註 = New Global.System.Data.DataColumn("工單備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單備註)
            Me.column請款備註 = New Global.System.Data.DataColumn("請款備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請款備註)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column客戶簡稱.MaxLength = 12
            Me.column業務姓名.MaxLength = 12
            Me.column工務姓名.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column加工備註.MaxLength = 2147483647
            Me.column客戶代號.MaxLength = 8
            Me.column業務.AllowDBNull = false
            Me.column工務.AllowDBNull = false
            Me.column業務歸屬.AllowDBNull = false
            Me.column序號.AllowDBNull = false
            Me.column序號.Unique = true
            Me.column計價公式.AllowDBNull = false
            Me.column製程大綱.AllowDBNull = false
            Me.column製程名稱.AllowDBNull = false
            Me.column製程名稱.MaxLength = 8
            Me.column發包方式.AllowDBNull = false
            Me.column廠商代號.MaxLength = 8
            Me.column廠商簡稱.MaxLength = 12
            Me.column電話.MaxLength = 32
            Me.column摘要.MaxLength = 160
            Me.column數量.MaxLength = 20
            Me.column工作說明.MaxLength = 100
            Me.column完成數量.AllowDBNull = false
            Me.column進度.AllowDBNull = false
            Me.column付款備註.MaxLength = 100
            Me.column工單備註.MaxLength = 2147483647
            Me.column請款備註.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV2明細Row() As V2明細Row
            Return CType(Me.NewRow,V2明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V2明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V2明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V2明細RowChangedEvent) Is Nothing) Then
                RaiseEvent V2明細RowChanged(Me, New V2明細RowChangeEvent(CType(e.Row,V2明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V2明細RowChangingEvent) Is Nothing) Then
                RaiseEvent V2明細RowChanging(Me, New V2明細RowChangeEvent(CType(e.Row,V2明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V2明細RowDeletedEvent) Is Nothing) Then
                RaiseEvent V2明細RowDeleted(Me, New V2明細RowChangeEvent(CType(e.Row,V2明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V2明細RowDeletingEvent) Is Nothing) Then
                RaiseEvent V2明細RowDeleting(Me, New V2明細RowChangeEvent(CType(e.Row,V2明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV2明細Row(ByVal row As V2明細Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds進度 = New Ds進度()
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
            attribute2.FixedValue = "V2明細DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class V3進度Row
        Inherits Global.System.Data.DataRow
        
        Private tableV3進度 As V3進度DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV3進度 = CType(Me.Table,V3進度DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableV3進度.工單編號Column),String)
            End Get
            Set
                Me(Me.tableV3進度.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableV3進度.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableV3進度.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 總版數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.總版數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '總版數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.總版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版到() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.版到Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '版到' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.版到Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙到() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.紙到Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '紙到' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.紙到Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.付印Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '付印' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.付印Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.印刷Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '印刷' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.印刷Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 最後印刷() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.最後印刷Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '最後印刷' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.最後印刷Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.加工Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '加工' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.加工Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 色樣() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV3進度.色樣Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V3進度' 中資料行 '色樣' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV3進度.色樣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableV3進度.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is總版數Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.總版數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set總版數Null()
            Me(Me.tableV3進度.總版數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版到Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.版到Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版到Null()
            Me(Me.tableV3進度.版到Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙到Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.紙到Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙到Null()
            Me(Me.tableV3進度.紙到Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.付印Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印Null()
            Me(Me.tableV3進度.付印Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.印刷Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷Null()
            Me(Me.tableV3進度.印刷Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is最後印刷Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.最後印刷Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set最後印刷Null()
            Me(Me.tableV3進度.最後印刷Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.加工Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工Null()
            Me(Me.tableV3進度.加工Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.tableV3進度.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is色樣Null() As Boolean
            Return Me.IsNull(Me.tableV3進度.色樣Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set色樣Null()
            Me(Me.tableV3進度.色樣Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class V1工單Row
        Inherits Global.System.Data.DataRow
        
        Private tableV1工單 As V1工單DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV1工單 = CType(Me.Table,V1工單DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableV1工單.工單編號Column),String)
            End Get
            Set
                Me(Me.tableV1工單.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.客戶簡稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '客戶簡稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.業務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '業務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.業務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.工務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '工務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.工務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.加工備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '加工備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.加工備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.業務Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '業務' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工務() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.工務Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '工務' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.工務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 預交日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.預交日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '預交日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.預交日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務歸屬() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.業務歸屬Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '業務歸屬' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.業務歸屬Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 筆數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.筆數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '筆數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.筆數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableV1工單.工單備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V1工單' 中資料行 '工單備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV1工單.工單備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶簡稱Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.客戶簡稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶簡稱Null()
            Me(Me.tableV1工單.客戶簡稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務姓名Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.業務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務姓名Null()
            Me(Me.tableV1工單.業務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工務姓名Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.工務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工務姓名Null()
            Me(Me.tableV1工單.工務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableV1工單.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工備註Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.加工備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工備註Null()
            Me(Me.tableV1工單.加工備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.tableV1工單.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.業務Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務Null()
            Me(Me.tableV1工單.業務Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工務Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.工務Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工務Null()
            Me(Me.tableV1工單.工務Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is預交日期Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.預交日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set預交日期Null()
            Me(Me.tableV1工單.預交日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務歸屬Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.業務歸屬Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務歸屬Null()
            Me(Me.tableV1工單.業務歸屬Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is筆數Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.筆數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set筆數Null()
            Me(Me.tableV1工單.筆數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單備註Null() As Boolean
            Return Me.IsNull(Me.tableV1工單.工單備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單備註Null()
            Me(Me.tableV1工單.工單備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetV2明細Rows() As V2明細Row()
            If (Me.Table.ChildRelations("V1_V2") Is Nothing) Then
                Return New V2明細Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("V1_V2")),V2明細Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class V2明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableV2明細 As V2明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV2明細 = CType(Me.Table,V2明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableV2明細.工單編號Column),String)
            End Get
            Set
                Me(Me.tableV2明細.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.客戶簡稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '客戶簡稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.業務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '業務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.業務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.工務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '工務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.工務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.加工備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '加工備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.加工備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務() As Integer
            Get
                Return CType(Me(Me.tableV2明細.業務Column),Integer)
            End Get
            Set
                Me(Me.tableV2明細.業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工務() As Integer
            Get
                Return CType(Me(Me.tableV2明細.工務Column),Integer)
            End Get
            Set
                Me(Me.tableV2明細.工務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 預交日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.預交日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '預交日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.預交日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務歸屬() As Integer
            Get
                Return CType(Me(Me.tableV2明細.業務歸屬Column),Integer)
            End Get
            Set
                Me(Me.tableV2明細.業務歸屬Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tableV2明細.序號Column),Integer)
            End Get
            Set
                Me(Me.tableV2明細.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價公式() As Byte
            Get
                Return CType(Me(Me.tableV2明細.計價公式Column),Byte)
            End Get
            Set
                Me(Me.tableV2明細.計價公式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程大綱() As Byte
            Get
                Return CType(Me(Me.tableV2明細.製程大綱Column),Byte)
            End Get
            Set
                Me(Me.tableV2明細.製程大綱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.項目順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '項目順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.項目順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程名稱() As String
            Get
                Return CType(Me(Me.tableV2明細.製程名稱Column),String)
            End Get
            Set
                Me(Me.tableV2明細.製程名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發包方式() As Byte
            Get
                Return CType(Me(Me.tableV2明細.發包方式Column),Byte)
            End Get
            Set
                Me(Me.tableV2明細.發包方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.廠商代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '廠商代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商簡稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.廠商簡稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '廠商簡稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.廠商簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '摘要' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 數量() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.數量Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.工作說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '工作說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.工作說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.完成日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '完成日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.完成日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成數量() As Integer
            Get
                Return CType(Me(Me.tableV2明細.完成數量Column),Integer)
            End Get
            Set
                Me(Me.tableV2明細.完成數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度() As Byte
            Get
                Return CType(Me(Me.tableV2明細.進度Column),Byte)
            End Get
            Set
                Me(Me.tableV2明細.進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付款備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.付款備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '付款備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.付款備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.工單備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '工單備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.工單備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 請款備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableV2明細.請款備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V2明細' 中資料行 '請款備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV2明細.請款備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V1工單Row() As V1工單Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("V1_V2")),V1工單Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("V1_V2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶簡稱Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.客戶簡稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶簡稱Null()
            Me(Me.tableV2明細.客戶簡稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務姓名Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.業務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務姓名Null()
            Me(Me.tableV2明細.業務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工務姓名Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.工務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工務姓名Null()
            Me(Me.tableV2明細.工務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableV2明細.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工備註Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.加工備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工備註Null()
            Me(Me.tableV2明細.加工備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.tableV2明細.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is預交日期Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.預交日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set預交日期Null()
            Me(Me.tableV2明細.預交日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目順序Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.項目順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目順序Null()
            Me(Me.tableV2明細.項目順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商代號Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.廠商代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商代號Null()
            Me(Me.tableV2明細.廠商代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商簡稱Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.廠商簡稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商簡稱Null()
            Me(Me.tableV2明細.廠商簡稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電話Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電話Null()
            Me(Me.tableV2明細.電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is摘要Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set摘要Null()
            Me(Me.tableV2明細.摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is數量Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set數量Null()
            Me(Me.tableV2明細.數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作說明Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.工作說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作說明Null()
            Me(Me.tableV2明細.工作說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完成日期Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.完成日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完成日期Null()
            Me(Me.tableV2明細.完成日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付款備註Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.付款備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付款備註Null()
            Me(Me.tableV2明細.付款備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單備註Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.工單備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單備註Null()
            Me(Me.tableV2明細.工單備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is請款備註Null() As Boolean
            Return Me.IsNull(Me.tableV2明細.請款備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set請款備註Null()
            Me(Me.tableV2明細.請款備註Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V3進度RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V3進度Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V3進度Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V3進度Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V1工單RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V1工單Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V1工單Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V1工單Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V2明細RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V2明細Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V2明細Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V2明細Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
