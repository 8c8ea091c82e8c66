Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds排班"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class Ds排班
    Inherits Global.System.Data.DataSet
    
    Private tableP2排程 As P2排程DataTable
    
    Private tableP0機台 As P0機台DataTable
    
    Private tablePP排程 As PP排程DataTable
    
    Private tableP1待排 As P1待排DataTable
    
    Private tableP3簡表 As P3簡表DataTable
    
    Private relationP0_P2 As Global.System.Data.DataRelation
    
    Private relationP3_P2 As Global.System.Data.DataRelation
    
    Private relationP0_P3 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("P2排程")) Is Nothing) Then
                MyBase.Tables.Add(New P2排程DataTable(ds.Tables("P2排程")))
            End If
            If (Not (ds.Tables("P0機台")) Is Nothing) Then
                MyBase.Tables.Add(New P0機台DataTable(ds.Tables("P0機台")))
            End If
            If (Not (ds.Tables("PP排程")) Is Nothing) Then
                MyBase.Tables.Add(New PP排程DataTable(ds.Tables("PP排程")))
            End If
            If (Not (ds.Tables("P1待排")) Is Nothing) Then
                MyBase.Tables.Add(New P1待排DataTable(ds.Tables("P1待排")))
            End If
            If (Not (ds.Tables("P3簡表")) Is Nothing) Then
                MyBase.Tables.Add(New P3簡表DataTable(ds.Tables("P3簡表")))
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
    Public ReadOnly Property P2排程() As P2排程DataTable
        Get
            Return Me.tableP2排程
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P0機台() As P0機台DataTable
        Get
            Return Me.tableP0機台
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PP排程() As PP排程DataTable
        Get
            Return Me.tablePP排程
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P1待排() As P1待排DataTable
        Get
            Return Me.tableP1待排
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P3簡表() As P3簡表DataTable
        Get
            Return Me.tableP3簡表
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
        Dim cln As Ds排班 = CType(MyBase.Clone,Ds排班)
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
            If (Not (ds.Tables("P2排程")) Is Nothing) Then
                MyBase.Tables.Add(New P2排程DataTable(ds.Tables("P2排程")))
            End If
            If (Not (ds.Tables("P0機台")) Is Nothing) Then
                MyBase.Tables.Add(New P0機台DataTable(ds.Tables("P0機台")))
            End If
            If (Not (ds.Tables("PP排程")) Is Nothing) Then
                MyBase.Tables.Add(New PP排程DataTable(ds.Tables("PP排程")))
            End If
            If (Not (ds.Tables("P1待排")) Is Nothing) Then
                MyBase.Tables.Add(New P1待排DataTable(ds.Tables("P1待排")))
            End If
            If (Not (ds.Tables("P3簡表")) Is Nothing) Then
                MyBase.Tables.Add(New P3簡表DataTable(ds.Tables("P3簡表")))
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
        Me.tableP2排程 = CType(MyBase.Tables("P2排程"),P2排程DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP2排程) Is Nothing) Then
                Me.tableP2排程.InitVars
            End If
        End If
        Me.tableP0機台 = CType(MyBase.Tables("P0機台"),P0機台DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP0機台) Is Nothing) Then
                Me.tableP0機台.InitVars
            End If
        End If
        Me.tablePP排程 = CType(MyBase.Tables("PP排程"),PP排程DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePP排程) Is Nothing) Then
                Me.tablePP排程.InitVars
            End If
        End If
        Me.tableP1待排 = CType(MyBase.Tables("P1待排"),P1待排DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP1待排) Is Nothing) Then
                Me.tableP1待排.InitVars
            End If
        End If
        Me.tableP3簡表 = CType(MyBase.Tables("P3簡表"),P3簡表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP3簡表) Is Nothing) Then
                Me.tableP3簡表.InitVars
            End If
        End If
        Me.relationP0_P2 = Me.Relations("P0_P2")
        Me.relationP3_P2 = Me.Relations("P3_P2")
        Me.relationP0_P3 = Me.Relations("P0_P3")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds排班"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds排班.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableP2排程 = New P2排程DataTable(false)
        MyBase.Tables.Add(Me.tableP2排程)
        Me.tableP0機台 = New P0機台DataTable(false)
        MyBase.Tables.Add(Me.tableP0機台)
        Me.tablePP排程 = New PP排程DataTable()
        MyBase.Tables.Add(Me.tablePP排程)
        Me.tableP1待排 = New P1待排DataTable()
        MyBase.Tables.Add(Me.tableP1待排)
        Me.tableP3簡表 = New P3簡表DataTable(false)
        MyBase.Tables.Add(Me.tableP3簡表)
        Me.relationP0_P2 = New Global.System.Data.DataRelation("P0_P2", New Global.System.Data.DataColumn() {Me.tableP0機台.序Column}, New Global.System.Data.DataColumn() {Me.tableP2排程.機台序號Column}, false)
        Me.Relations.Add(Me.relationP0_P2)
        Me.relationP3_P2 = New Global.System.Data.DataRelation("P3_P2", New Global.System.Data.DataColumn() {Me.tableP3簡表.序Column}, New Global.System.Data.DataColumn() {Me.tableP2排程.簡表序號Column}, false)
        Me.Relations.Add(Me.relationP3_P2)
        Me.relationP0_P3 = New Global.System.Data.DataRelation("P0_P3", New Global.System.Data.DataColumn() {Me.tableP0機台.序Column}, New Global.System.Data.DataColumn() {Me.tableP3簡表.機台序號Column}, false)
        Me.Relations.Add(Me.relationP0_P3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP2排程() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP0機台() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePP排程() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP1待排() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP3簡表() As Boolean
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
        Dim ds As Ds排班 = New Ds排班()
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
        Me.P2排程.機台Column.Expression = "parent(P0_P2).名稱"
        Me.P2排程.付印數量Column.Expression = "印刷正數+加工放損+印刷放損"
        Me.P0機台.筆數Column.Expression = "count(child(P0_P2).序)"
        Me.P3簡表.組數Column.Expression = "count(child.組別)"
        Me.P3簡表.看印Column.Expression = "count(child.看印)>0"
        Me.P3簡表.進度Column.Expression = "iif(sum(child.進度)=0,0,iif(avg(child.進度)=2,2,1))"
    End Sub
    
    Public Delegate Sub P2排程RowChangeEventHandler(ByVal sender As Object, ByVal e As P2排程RowChangeEvent)
    
    Public Delegate Sub P0機台RowChangeEventHandler(ByVal sender As Object, ByVal e As P0機台RowChangeEvent)
    
    Public Delegate Sub PP排程RowChangeEventHandler(ByVal sender As Object, ByVal e As PP排程RowChangeEvent)
    
    Public Delegate Sub P1待排RowChangeEventHandler(ByVal sender As Object, ByVal e As P1待排RowChangeEvent)
    
    Public Delegate Sub P3簡表RowChangeEventHandler(ByVal sender As Object, ByVal e As P3簡表RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class P2排程DataTable
        Inherits Global.System.Data.TypedTableBase(Of P2排程Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column機台序號 As Global.System.Data.DataColumn
        
        Private column機台 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column日期 As Global.System.Data.DataColumn
        
        Private column工時 As Global.System.Data.DataColumn
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column印刷摘要 As Global.System.Data.DataColumn
        
        Private column版 As Global.System.Data.DataColumn
        
        Private column紙 As Global.System.Data.DataColumn
        
        Private column組別 As Global.System.Data.DataColumn
        
        Private column付印版數 As Global.System.Data.DataColumn
        
        Private column付印尺寸 As Global.System.Data.DataColumn
        
        Private column印刷正數 As Global.System.Data.DataColumn
        
        Private column加工放損 As Global.System.Data.DataColumn
        
        Private column印刷放損 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column磅數 As Global.System.Data.DataColumn
        
        Private column紙名 As Global.System.Data.DataColumn
        
        Private column色樣 As Global.System.Data.DataColumn
        
        Private column看印 As Global.System.Data.DataColumn
        
        Private column留版 As Global.System.Data.DataColumn
        
        Private column進度 As Global.System.Data.DataColumn
        
        Private column付印時間 As Global.System.Data.DataColumn
        
        Private column簡表序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column完成數量 As Global.System.Data.DataColumn
        
        Private column完成版數 As Global.System.Data.DataColumn
        
        Private column完工 As Global.System.Data.DataColumn
        
        Private column開工時間 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private columnB3C進度 As Global.System.Data.DataColumn
        
        Private columnB3C已裁 As Global.System.Data.DataColumn
        
        Private column扣午休 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "P2排程"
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
        Public ReadOnly Property 序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印尺寸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印尺寸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷正數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷正數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工放損Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工放損
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷放損Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷放損
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 磅數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 色樣Column() As Global.System.Data.DataColumn
            Get
                Return Me.column色樣
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 看印Column() As Global.System.Data.DataColumn
            Get
                Return Me.column看印
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 留版Column() As Global.System.Data.DataColumn
            Get
                Return Me.column留版
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 簡表序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column簡表序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完工Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完工
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開工時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開工時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3C進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3C進度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3C已裁Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3C已裁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 扣午休Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扣午休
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As P2排程Row
            Get
                Return CType(Me.Rows(index),P2排程Row)
            End Get
        End Property
        
        Public Event P2排程RowChanging As P2排程RowChangeEventHandler
        
        Public Event P2排程RowChanged As P2排程RowChangeEventHandler
        
        Public Event P2排程RowDeleting As P2排程RowChangeEventHandler
        
        Public Event P2排程RowDeleted As P2排程RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddP2排程Row(ByVal row As P2排程Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP2排程Row(ByVal 序 As Integer, ByVal parentP0機台RowByP0_P2 As P0機台Row, ByVal 機台 As String, ByVal 順序 As Integer, ByVal 日期 As Date, ByVal 工時 As Integer, ByVal 工單編號 As String, ByVal 客戶 As String, ByVal 工單名稱 As String, ByVal 印刷序號 As Integer, ByVal 印刷摘要 As String, ByVal 版 As Integer, ByVal 紙 As Double, ByVal 組別 As String, ByVal 付印版數 As Integer, ByVal 付印尺寸 As String, ByVal 印刷正數 As Integer, ByVal 加工放損 As Integer, ByVal 印刷放損 As Integer, ByVal 付印數量 As Integer, ByVal 磅數 As String, ByVal 紙名 As String, ByVal 色樣 As Boolean, ByVal 看印 As String, ByVal 留版 As Boolean, ByVal 進度 As Byte, ByVal 付印時間 As Date, ByVal parentP3簡表RowByP3_P2 As P3簡表Row, ByVal 項目 As String, ByVal 完成數量 As Integer, ByVal 完成版數 As Integer, ByVal 完工 As Boolean, ByVal 開工時間 As Date, ByVal 客戶代號 As String, ByVal B3C進度 As Byte, ByVal B3C已裁 As Boolean, ByVal 扣午休 As Integer) As P2排程Row
            Dim rowP2排程Row As P2排程Row = CType(Me.NewRow,P2排程Row)
            Dim columnValuesArray() As Object = New Object() {序, Nothing, 機台, 順序, 日期, 工時, 工單編號, 客戶, 工單名稱, 印刷序號, 印刷摘要, 版, 紙, 組別, 付印版數, 付印尺寸, 印刷正數, 加工放損, 印刷放損, 付印數量, 磅數, 紙名, 色樣, 看印, 留版, 進度, 付印時間, Nothing, 項目, 完成數量, 完成版數, 完工, 開工時間, 客戶代號, B3C進度, B3C已裁, 扣午休}
            If (Not (parentP0機台RowByP0_P2) Is Nothing) Then
                columnValuesArray(1) = parentP0機台RowByP0_P2(0)
            End If
            If (Not (parentP3簡表RowByP3_P2) Is Nothing) Then
                columnValuesArray(27) = parentP3簡表RowByP3_P2(0)
            End If
            rowP2排程Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP2排程Row)
            Return rowP2排程Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP2排程Row(ByVal 序 As Integer, ByVal parentP0機台RowByP0_P2 As P0機台Row, ByVal 順序 As Integer, ByVal 日期 As Date, ByVal 工時 As Integer, ByVal 工單編號 As String, ByVal 客戶 As String, ByVal 工單名稱 As String, ByVal 印刷序號 As Integer, ByVal 印刷摘要 As String, ByVal 版 As Integer, ByVal 紙 As Double, ByVal 組別 As String, ByVal 付印版數 As Integer, ByVal 付印尺寸 As String, ByVal 印刷正數 As Integer, ByVal 加工放損 As Integer, ByVal 印刷放損 As Integer, ByVal 磅數 As String, ByVal 紙名 As String, ByVal 色樣 As Boolean, ByVal 看印 As String, ByVal 留版 As Boolean, ByVal 進度 As Byte, ByVal 付印時間 As Date, ByVal parentP3簡表RowByP3_P2 As P3簡表Row, ByVal 項目 As String, ByVal 完成數量 As Integer, ByVal 完成版數 As Integer, ByVal 完工 As Boolean, ByVal 開工時間 As Date, ByVal 客戶代號 As String, ByVal B3C進度 As Byte, ByVal B3C已裁 As Boolean, ByVal 扣午休 As Integer) As P2排程Row
            Dim rowP2排程Row As P2排程Row = CType(Me.NewRow,P2排程Row)
            Dim columnValuesArray() As Object = New Object() {序, Nothing, Nothing, 順序, 日期, 工時, 工單編號, 客戶, 工單名稱, 印刷序號, 印刷摘要, 版, 紙, 組別, 付印版數, 付印尺寸, 印刷正數, 加工放損, 印刷放損, Nothing, 磅數, 紙名, 色樣, 看印, 留版, 進度, 付印時間, Nothing, 項目, 完成數量, 完成版數, 完工, 開工時間, 客戶代號, B3C進度, B3C已裁, 扣午休}
            If (Not (parentP0機台RowByP0_P2) Is Nothing) Then
                columnValuesArray(1) = parentP0機台RowByP0_P2(0)
            End If
            If (Not (parentP3簡表RowByP3_P2) Is Nothing) Then
                columnValuesArray(27) = parentP3簡表RowByP3_P2(0)
            End If
            rowP2排程Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP2排程Row)
            Return rowP2排程Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As P2排程Row
            Return CType(Me.Rows.Find(New Object() {序}),P2排程Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As P2排程DataTable = CType(MyBase.Clone,P2排程DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New P2排程DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column機台序號 = MyBase.Columns("機台序號")
            Me.column機台 = MyBase.Columns("機台")
            Me.column順序 = MyBase.Columns("順序")
            Me.column日期 = MyBase.Columns("日期")
            Me.column工時 = MyBase.Columns("工時")
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column印刷序號 = MyBase.Columns("印刷序號")
            Me.column印刷摘要 = MyBase.Columns("印刷摘要")
            Me.column版 = MyBase.Columns("版")
            Me.column紙 = MyBase.Columns("紙")
            Me.column組別 = MyBase.Columns("組別")
            Me.column付印版數 = MyBase.Columns("付印版數")
            Me.column付印尺寸 = MyBase.Columns("付印尺寸")
            Me.column印刷正數 = MyBase.Columns("印刷正數")
            Me.column加工放損 = MyBase.Columns("加工放損")
            Me.column印刷放損 = MyBase.Columns("印刷放損")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column磅數 = MyBase.Columns("磅數")
            Me.column紙名 = MyBase.Columns("紙名")
            Me.column色樣 = MyBase.Columns("色樣")
            Me.column看印 = MyBase.Columns("看印")
            Me.column留版 = MyBase.Columns("留版")
            Me.column進度 = MyBase.Columns("進度")
            Me.column付印時間 = MyBase.Columns("付印時間")
            Me.column簡表序號 = MyBase.Columns("簡表序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column完成數量 = MyBase.Columns("完成數量")
            Me.column完成版數 = MyBase.Columns("完成版數")
            Me.column完工 = MyBase.Columns("完工")
            Me.column開工時間 = MyBase.Columns("開工時間")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.columnB3C進度 = MyBase.Columns("B3C進度")
            Me.columnB3C已裁 = MyBase.Columns("B3C已裁")
            Me.column扣午休 = MyBase.Columns("扣午休")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column機台序號 = New Global.System.Data.DataColumn("機台序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台序號)
            Me.column機台 = New Global.System.Data.DataColumn("機台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column日期 = New Global.System.Data.DataColumn("日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日期)
            Me.column工時 = New Global.System.Data.DataColumn("工時", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工時)
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷序號)
            Me.column印刷摘要 = New Global.System.Data.DataColumn("印刷摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷摘要)
            Me.column版 = New Global.System.Data.DataColumn("版", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版)
            Me.column紙 = New Global.System.Data.DataColumn("紙", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙)
            Me.column組別 = New Global.System.Data.DataColumn("組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組別)
            Me.column付印版數 = New Global.System.Data.DataColumn("付印版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印版數)
            Me.column付印尺寸 = New Global.System.Data.DataColumn("付印尺寸", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印尺寸)
            Me.column印刷正數 = New Global.System.Data.DataColumn("印刷正數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷正數)
            Me.column加工放損 = New Global.System.Data.DataColumn("加工放損", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工放損)
            Me.column印刷放損 = New Global.System.Data.DataColumn("印刷放損", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷放損)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column磅數 = New Global.System.Data.DataColumn("磅數", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數)
            Me.column紙名 = New Global.System.Data.DataColumn("紙名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙名)
            Me.column色樣 = New Global.System.Data.DataColumn("色樣", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column色樣)
            Me.column看印 = New Global.System.Data.DataColumn("看印", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column看印)
            Me.column留版 = New Global.System.Data.DataColumn("留版", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column留版)
            Me.column進度 = New Global.System.Data.DataColumn("進度", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度)
            Me.column付印時間 = New Global.System.Data.DataColumn("付印時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印時間)
            Me.column簡表序號 = New Global.System.Data.DataColumn("簡表序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column簡表序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column完成數量 = New Global.System.Data.DataColumn("完成數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成數量)
            Me.column完成版數 = New Global.System.Data.DataColumn("完成版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成版數)
            Me.column完工 = New Global.System.Data.DataColumn("完工", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完工)
            Me.column開工時間 = New Global.System.Data.DataColumn("開工時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開工時間)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.columnB3C進度 = New Global.System.Data.DataColumn("B3C進度", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3C進度)
            Me.columnB3C已裁 = New Global.System.Data.DataColumn("B3C已裁", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3C已裁)
            Me.column扣午休 = New Global.System.Data.DataColumn("扣午休", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扣午休)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AllowDBNull = false
            Me.column序.Unique = true
            Me.column機台序號.AllowDBNull = false
            Me.column機台.ReadOnly = true
            Me.column機台.MaxLength = 8
            Me.column順序.AllowDBNull = false
            Me.column日期.AllowDBNull = false
            Me.column工時.AllowDBNull = false
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column客戶.AllowDBNull = false
            Me.column客戶.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column印刷序號.AllowDBNull = false
            Me.column印刷摘要.ReadOnly = true
            Me.column印刷摘要.MaxLength = 60
            Me.column紙.ReadOnly = true
            Me.column組別.AllowDBNull = false
            Me.column組別.MaxLength = 12
            Me.column付印版數.AllowDBNull = false
            Me.column付印尺寸.MaxLength = 18
            Me.column印刷正數.AllowDBNull = false
            Me.column加工放損.AllowDBNull = false
            Me.column印刷放損.AllowDBNull = false
            Me.column付印數量.ReadOnly = true
            Me.column磅數.MaxLength = 8
            Me.column紙名.MaxLength = 14
            Me.column色樣.ReadOnly = true
            Me.column看印.MaxLength = 2147483647
            Me.column留版.ReadOnly = true
            Me.column進度.AllowDBNull = false
            Me.column簡表序號.AllowDBNull = false
            Me.column簡表序號.DefaultValue = CType(0,Integer)
            Me.column項目.MaxLength = 10
            Me.column客戶代號.MaxLength = 8
            Me.columnB3C進度.ReadOnly = true
            Me.columnB3C已裁.ReadOnly = true
            Me.column扣午休.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewP2排程Row() As P2排程Row
            Return CType(Me.NewRow,P2排程Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P2排程Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P2排程Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.機台Column.Expression = "parent(P0_P2).名稱"
            Me.付印數量Column.Expression = "印刷正數+加工放損+印刷放損"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent P2排程RowChanged(Me, New P2排程RowChangeEvent(CType(e.Row,P2排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent P2排程RowChanging(Me, New P2排程RowChangeEvent(CType(e.Row,P2排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent P2排程RowDeleted(Me, New P2排程RowChangeEvent(CType(e.Row,P2排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent P2排程RowDeleting(Me, New P2排程RowChangeEvent(CType(e.Row,P2排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveP2排程Row(ByVal row As P2排程Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds排班 = New Ds排班()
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
            attribute2.FixedValue = "P2排程DataTable"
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
    Public Class P0機台DataTable
        Inherits Global.System.Data.TypedTableBase(Of P0機台Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column名稱 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column筆數 As Global.System.Data.DataColumn
        
        Private column開工時間 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "P0機台"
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
        Public ReadOnly Property 序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名稱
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開工時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開工時間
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As P0機台Row
            Get
                Return CType(Me.Rows(index),P0機台Row)
            End Get
        End Property
        
        Public Event P0機台RowChanging As P0機台RowChangeEventHandler
        
        Public Event P0機台RowChanged As P0機台RowChangeEventHandler
        
        Public Event P0機台RowDeleting As P0機台RowChangeEventHandler
        
        Public Event P0機台RowDeleted As P0機台RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddP0機台Row(ByVal row As P0機台Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP0機台Row(ByVal 名稱 As String, ByVal 順序 As Integer, ByVal 筆數 As Integer, ByVal 開工時間 As Date) As P0機台Row
            Dim rowP0機台Row As P0機台Row = CType(Me.NewRow,P0機台Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 名稱, 順序, 筆數, 開工時間}
            rowP0機台Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP0機台Row)
            Return rowP0機台Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP0機台Row(ByVal 名稱 As String, ByVal 順序 As Integer, ByVal 開工時間 As Date) As P0機台Row
            Dim rowP0機台Row As P0機台Row = CType(Me.NewRow,P0機台Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 名稱, 順序, Nothing, 開工時間}
            rowP0機台Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP0機台Row)
            Return rowP0機台Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As P0機台Row
            Return CType(Me.Rows.Find(New Object() {序}),P0機台Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As P0機台DataTable = CType(MyBase.Clone,P0機台DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New P0機台DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column名稱 = MyBase.Columns("名稱")
            Me.column順序 = MyBase.Columns("順序")
            Me.column筆數 = MyBase.Columns("筆數")
            Me.column開工時間 = MyBase.Columns("開工時間")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column名稱 = New Global.System.Data.DataColumn("名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名稱)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column筆數 = New Global.System.Data.DataColumn("筆數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column筆數)
            Me.column開工時間 = New Global.System.Data.DataColumn("開工時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開工時間)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column名稱.AllowDBNull = false
            Me.column名稱.MaxLength = 8
            Me.column順序.AllowDBNull = false
            Me.column筆數.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewP0機台Row() As P0機台Row
            Return CType(Me.NewRow,P0機台Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P0機台Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P0機台Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.筆數Column.Expression = "count(child(P0_P2).序)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent P0機台RowChanged(Me, New P0機台RowChangeEvent(CType(e.Row,P0機台Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent P0機台RowChanging(Me, New P0機台RowChangeEvent(CType(e.Row,P0機台Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent P0機台RowDeleted(Me, New P0機台RowChangeEvent(CType(e.Row,P0機台Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent P0機台RowDeleting(Me, New P0機台RowChangeEvent(CType(e.Row,P0機台Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveP0機台Row(ByVal row As P0機台Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds排班 = New Ds排班()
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
            attribute2.FixedValue = "P0機台DataTable"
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
    Public Class PP排程DataTable
        Inherits Global.System.Data.TypedTableBase(Of PP排程Row)
        
        Private column日期 As Global.System.Data.DataColumn
        
        Private column機台 As Global.System.Data.DataColumn
        
        Private column完工 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PP排程"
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
        Public ReadOnly Property 日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完工Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完工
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PP排程Row
            Get
                Return CType(Me.Rows(index),PP排程Row)
            End Get
        End Property
        
        Public Event PP排程RowChanging As PP排程RowChangeEventHandler
        
        Public Event PP排程RowChanged As PP排程RowChangeEventHandler
        
        Public Event PP排程RowDeleting As PP排程RowChangeEventHandler
        
        Public Event PP排程RowDeleted As PP排程RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPP排程Row(ByVal row As PP排程Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPP排程Row(ByVal 日期 As Date, ByVal 機台 As String, ByVal 完工 As Byte) As PP排程Row
            Dim rowPP排程Row As PP排程Row = CType(Me.NewRow,PP排程Row)
            Dim columnValuesArray() As Object = New Object() {日期, 機台, 完工}
            rowPP排程Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPP排程Row)
            Return rowPP排程Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PP排程DataTable = CType(MyBase.Clone,PP排程DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PP排程DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column日期 = MyBase.Columns("日期")
            Me.column機台 = MyBase.Columns("機台")
            Me.column完工 = MyBase.Columns("完工")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column日期 = New Global.System.Data.DataColumn("日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日期)
            Me.column機台 = New Global.System.Data.DataColumn("機台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台)
            Me.column完工 = New Global.System.Data.DataColumn("完工", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完工)
            Me.column日期.AllowDBNull = false
            Me.column機台.MaxLength = 8
            Me.column完工.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPP排程Row() As PP排程Row
            Return CType(Me.NewRow,PP排程Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PP排程Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PP排程Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PP排程RowChanged(Me, New PP排程RowChangeEvent(CType(e.Row,PP排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PP排程RowChanging(Me, New PP排程RowChangeEvent(CType(e.Row,PP排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PP排程RowDeleted(Me, New PP排程RowChangeEvent(CType(e.Row,PP排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PP排程RowDeleting(Me, New PP排程RowChangeEvent(CType(e.Row,PP排程Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePP排程Row(ByVal row As PP排程Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds排班 = New Ds排班()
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
            attribute2.FixedValue = "PP排程DataTable"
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
    Public Class P1待排DataTable
        Inherits Global.System.Data.TypedTableBase(Of P1待排Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        Private column業務 As Global.System.Data.DataColumn
        
        Private column工務 As Global.System.Data.DataColumn
        
        Private column機號 As Global.System.Data.DataColumn
        
        Private column印刷摘要 As Global.System.Data.DataColumn
        
        Private column付印時間 As Global.System.Data.DataColumn
        
        Private column版 As Global.System.Data.DataColumn
        
        Private column紙 As Global.System.Data.DataColumn
        
        Private column組別 As Global.System.Data.DataColumn
        
        Private column版數 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column磅數紙名 As Global.System.Data.DataColumn
        
        Private column機台序號 As Global.System.Data.DataColumn
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column進度 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "P1待排"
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
        Public ReadOnly Property 客戶Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品名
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
        Public ReadOnly Property 機號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 磅數紙名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數紙名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As P1待排Row
            Get
                Return CType(Me.Rows(index),P1待排Row)
            End Get
        End Property
        
        Public Event P1待排RowChanging As P1待排RowChangeEventHandler
        
        Public Event P1待排RowChanged As P1待排RowChangeEventHandler
        
        Public Event P1待排RowDeleting As P1待排RowChangeEventHandler
        
        Public Event P1待排RowDeleted As P1待排RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddP1待排Row(ByVal row As P1待排Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP1待排Row(ByVal 工單編號 As String, ByVal 客戶 As String, ByVal 品名 As String, ByVal 業務 As String, ByVal 工務 As String, ByVal 機號 As String, ByVal 印刷摘要 As String, ByVal 付印時間 As Date, ByVal 版 As Integer, ByVal 紙 As Double, ByVal 組別 As String, ByVal 版數 As Integer, ByVal 付印數量 As Integer, ByVal 磅數紙名 As String, ByVal 機台序號 As Integer, ByVal 印刷序號 As Integer, ByVal 進度 As Byte) As P1待排Row
            Dim rowP1待排Row As P1待排Row = CType(Me.NewRow,P1待排Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 客戶, 品名, 業務, 工務, 機號, 印刷摘要, 付印時間, 版, 紙, 組別, 版數, 付印數量, 磅數紙名, 機台序號, 印刷序號, 進度}
            rowP1待排Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP1待排Row)
            Return rowP1待排Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As P1待排DataTable = CType(MyBase.Clone,P1待排DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New P1待排DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column品名 = MyBase.Columns("品名")
            Me.column業務 = MyBase.Columns("業務")
            Me.column工務 = MyBase.Columns("工務")
            Me.column機號 = MyBase.Columns("機號")
            Me.column印刷摘要 = MyBase.Columns("印刷摘要")
            Me.column付印時間 = MyBase.Columns("付印時間")
            Me.column版 = MyBase.Columns("版")
            Me.column紙 = MyBase.Columns("紙")
            Me.column組別 = MyBase.Columns("組別")
            Me.column版數 = MyBase.Columns("版數")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column磅數紙名 = MyBase.Columns("磅數紙名")
            Me.column機台序號 = MyBase.Columns("機台序號")
            Me.column印刷序號 = MyBase.Columns("印刷序號")
            Me.column進度 = MyBase.Columns("進度")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
            Me.column業務 = New Global.System.Data.DataColumn("業務", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務)
            Me.column工務 = New Global.System.Data.DataColumn("工務", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工務)
            Me.column機號 = New Global.System.Data.DataColumn("機號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機號)
            Me.column印刷摘要 = New Global.System.Data.DataColumn("印刷摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷摘要)
            Me.column付印時間 = New Global.System.Data.DataColumn("付印時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印時間)
            Me.column版 = New Global.System.Data.DataColumn("版", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版)
            Me.column紙 = New Global.System.Data.DataColumn("紙", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙)
            Me.column組別 = New Global.System.Data.DataColumn("組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組別)
            Me.column版數 = New Global.System.Data.DataColumn("版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版數)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column磅數紙名 = New Global.System.Data.DataColumn("磅數紙名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數紙名)
            Me.column機台序號 = New Global.System.Data.DataColumn("機台序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台序號)
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷序號)
            Me.column進度 = New Global.System.Data.DataColumn("進度", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度)
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column客戶.AllowDBNull = false
            Me.column客戶.MaxLength = 12
            Me.column品名.MaxLength = 100
            Me.column業務.MaxLength = 8
            Me.column工務.MaxLength = 8
            Me.column機號.MaxLength = 8
            Me.column印刷摘要.ReadOnly = true
            Me.column印刷摘要.MaxLength = 60
            Me.column組別.MaxLength = 12
            Me.column版數.AllowDBNull = false
            Me.column付印數量.ReadOnly = true
            Me.column磅數紙名.MaxLength = 24
            Me.column機台序號.ReadOnly = true
            Me.column印刷序號.AllowDBNull = false
            Me.column進度.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewP1待排Row() As P1待排Row
            Return CType(Me.NewRow,P1待排Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P1待排Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P1待排Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent P1待排RowChanged(Me, New P1待排RowChangeEvent(CType(e.Row,P1待排Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent P1待排RowChanging(Me, New P1待排RowChangeEvent(CType(e.Row,P1待排Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent P1待排RowDeleted(Me, New P1待排RowChangeEvent(CType(e.Row,P1待排Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent P1待排RowDeleting(Me, New P1待排RowChangeEvent(CType(e.Row,P1待排Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveP1待排Row(ByVal row As P1待排Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds排班 = New Ds排班()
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
            attribute2.FixedValue = "P1待排DataTable"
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
    Public Class P3簡表DataTable
        Inherits Global.System.Data.TypedTableBase(Of P3簡表Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column機台序號 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column組數 As Global.System.Data.DataColumn
        
        Private column時間 As Global.System.Data.DataColumn
        
        Private column看印 As Global.System.Data.DataColumn
        
        Private column進度 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "P3簡表"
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
        Public ReadOnly Property 序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 看印Column() As Global.System.Data.DataColumn
            Get
                Return Me.column看印
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As P3簡表Row
            Get
                Return CType(Me.Rows(index),P3簡表Row)
            End Get
        End Property
        
        Public Event P3簡表RowChanging As P3簡表RowChangeEventHandler
        
        Public Event P3簡表RowChanged As P3簡表RowChangeEventHandler
        
        Public Event P3簡表RowDeleting As P3簡表RowChangeEventHandler
        
        Public Event P3簡表RowDeleted As P3簡表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddP3簡表Row(ByVal row As P3簡表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP3簡表Row(ByVal parentP0機台RowByP0_P3 As P0機台Row, ByVal 客戶 As String, ByVal 組數 As Integer, ByVal 時間 As Date, ByVal 看印 As Boolean, ByVal 進度 As Integer) As P3簡表Row
            Dim rowP3簡表Row As P3簡表Row = CType(Me.NewRow,P3簡表Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 客戶, 組數, 時間, 看印, 進度}
            If (Not (parentP0機台RowByP0_P3) Is Nothing) Then
                columnValuesArray(1) = parentP0機台RowByP0_P3(0)
            End If
            rowP3簡表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP3簡表Row)
            Return rowP3簡表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP3簡表Row(ByVal parentP0機台RowByP0_P3 As P0機台Row, ByVal 客戶 As String, ByVal 時間 As Date) As P3簡表Row
            Dim rowP3簡表Row As P3簡表Row = CType(Me.NewRow,P3簡表Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 客戶, Nothing, 時間, Nothing, Nothing}
            If (Not (parentP0機台RowByP0_P3) Is Nothing) Then
                columnValuesArray(1) = parentP0機台RowByP0_P3(0)
            End If
            rowP3簡表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP3簡表Row)
            Return rowP3簡表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As P3簡表Row
            Return CType(Me.Rows.Find(New Object() {序}),P3簡表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As P3簡表DataTable = CType(MyBase.Clone,P3簡表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New P3簡表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column機台序號 = MyBase.Columns("機台序號")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column組數 = MyBase.Columns("組數")
            Me.column時間 = MyBase.Columns("時間")
            Me.column看印 = MyBase.Columns("看印")
            Me.column進度 = MyBase.Columns("進度")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column機台序號 = New Global.System.Data.DataColumn("機台序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台序號)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column組數 = New Global.System.Data.DataColumn("組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組數)
            Me.column時間 = New Global.System.Data.DataColumn("時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時間)
            Me.column看印 = New Global.System.Data.DataColumn("看印", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column看印)
            Me.column進度 = New Global.System.Data.DataColumn("進度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = 1
            Me.column序.AllowDBNull = false
            Me.column序.Unique = true
            Me.column機台序號.AllowDBNull = false
            Me.column客戶.AllowDBNull = false
            Me.column客戶.MaxLength = 12
            Me.column組數.AllowDBNull = false
            Me.column組數.ReadOnly = true
            Me.column時間.AllowDBNull = false
            Me.column看印.AllowDBNull = false
            Me.column看印.ReadOnly = true
            Me.column進度.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewP3簡表Row() As P3簡表Row
            Return CType(Me.NewRow,P3簡表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P3簡表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P3簡表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.組數Column.Expression = "count(child.組別)"
            Me.看印Column.Expression = "count(child.看印)>0"
            Me.進度Column.Expression = "iif(sum(child.進度)=0,0,iif(avg(child.進度)=2,2,1))"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent P3簡表RowChanged(Me, New P3簡表RowChangeEvent(CType(e.Row,P3簡表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent P3簡表RowChanging(Me, New P3簡表RowChangeEvent(CType(e.Row,P3簡表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent P3簡表RowDeleted(Me, New P3簡表RowChangeEvent(CType(e.Row,P3簡表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent P3簡表RowDeleting(Me, New P3簡表RowChangeEvent(CType(e.Row,P3簡表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveP3簡表Row(ByVal row As P3簡表Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds排班 = New Ds排班()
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
            attribute2.FixedValue = "P3簡表DataTable"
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
    Public Class P2排程Row
        Inherits Global.System.Data.DataRow
        
        Private tableP2排程 As P2排程DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP2排程 = CType(Me.Table,P2排程DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableP2排程.序Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台序號() As Integer
            Get
                Return CType(Me(Me.tableP2排程.機台序號Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.機台序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.機台Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '機台' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.機台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Return CType(Me(Me.tableP2排程.順序Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日期() As Date
            Get
                Return CType(Me(Me.tableP2排程.日期Column),Date)
            End Get
            Set
                Me(Me.tableP2排程.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工時() As Integer
            Get
                Return CType(Me(Me.tableP2排程.工時Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.工時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableP2排程.工單編號Column),String)
            End Get
            Set
                Me(Me.tableP2排程.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Return CType(Me(Me.tableP2排程.客戶Column),String)
            End Get
            Set
                Me(Me.tableP2排程.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號() As Integer
            Get
                Return CType(Me(Me.tableP2排程.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.印刷摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '印刷摘要' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.印刷摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.版Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '版' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.版Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙() As Double
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.紙Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '紙' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.紙Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組別() As String
            Get
                Return CType(Me(Me.tableP2排程.組別Column),String)
            End Get
            Set
                Me(Me.tableP2排程.組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印版數() As Integer
            Get
                Return CType(Me(Me.tableP2排程.付印版數Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.付印版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印尺寸() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.付印尺寸Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '付印尺寸' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.付印尺寸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷正數() As Integer
            Get
                Return CType(Me(Me.tableP2排程.印刷正數Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.印刷正數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工放損() As Integer
            Get
                Return CType(Me(Me.tableP2排程.加工放損Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.加工放損Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷放損() As Integer
            Get
                Return CType(Me(Me.tableP2排程.印刷放損Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.印刷放損Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.磅數Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '磅數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.磅數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙名() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.紙名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '紙名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.紙名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 色樣() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.色樣Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '色樣' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.色樣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 看印() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.看印Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '看印' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.看印Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 留版() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.留版Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '留版' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.留版Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度() As Byte
            Get
                Return CType(Me(Me.tableP2排程.進度Column),Byte)
            End Get
            Set
                Me(Me.tableP2排程.進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.付印時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '付印時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.付印時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 簡表序號() As Integer
            Get
                Return CType(Me(Me.tableP2排程.簡表序號Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.簡表序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.完成數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '完成數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.完成數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成版數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.完成版數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '完成版數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.完成版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完工() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.完工Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '完工' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.完工Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開工時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.開工時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '開工時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.開工時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3C進度() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.B3C進度Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 'B3C進度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.B3C進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3C已裁() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableP2排程.B3C已裁Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2排程' 中資料行 'B3C已裁' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2排程.B3C已裁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 扣午休() As Integer
            Get
                Return CType(Me(Me.tableP2排程.扣午休Column),Integer)
            End Get
            Set
                Me(Me.tableP2排程.扣午休Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P0機台Row() As P0機台Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("P0_P2")),P0機台Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("P0_P2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3簡表Row() As P3簡表Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("P3_P2")),P3簡表Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("P3_P2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機台Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.機台Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機台Null()
            Me(Me.tableP2排程.機台Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableP2排程.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷摘要Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.印刷摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷摘要Null()
            Me(Me.tableP2排程.印刷摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.版Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版Null()
            Me(Me.tableP2排程.版Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.紙Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙Null()
            Me(Me.tableP2排程.紙Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印尺寸Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.付印尺寸Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印尺寸Null()
            Me(Me.tableP2排程.付印尺寸Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableP2排程.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.磅數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數Null()
            Me(Me.tableP2排程.磅數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙名Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.紙名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙名Null()
            Me(Me.tableP2排程.紙名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is色樣Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.色樣Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set色樣Null()
            Me(Me.tableP2排程.色樣Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is看印Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.看印Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set看印Null()
            Me(Me.tableP2排程.看印Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is留版Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.留版Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set留版Null()
            Me(Me.tableP2排程.留版Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印時間Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.付印時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印時間Null()
            Me(Me.tableP2排程.付印時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tableP2排程.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完成數量Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.完成數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完成數量Null()
            Me(Me.tableP2排程.完成數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完成版數Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.完成版數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完成版數Null()
            Me(Me.tableP2排程.完成版數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完工Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.完工Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完工Null()
            Me(Me.tableP2排程.完工Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開工時間Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.開工時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開工時間Null()
            Me(Me.tableP2排程.開工時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.tableP2排程.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3C進度Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.B3C進度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3C進度Null()
            Me(Me.tableP2排程.B3C進度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3C已裁Null() As Boolean
            Return Me.IsNull(Me.tableP2排程.B3C已裁Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3C已裁Null()
            Me(Me.tableP2排程.B3C已裁Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P0機台Row
        Inherits Global.System.Data.DataRow
        
        Private tableP0機台 As P0機台DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP0機台 = CType(Me.Table,P0機台DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableP0機台.序Column),Integer)
            End Get
            Set
                Me(Me.tableP0機台.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名稱() As String
            Get
                Return CType(Me(Me.tableP0機台.名稱Column),String)
            End Get
            Set
                Me(Me.tableP0機台.名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Return CType(Me(Me.tableP0機台.順序Column),Integer)
            End Get
            Set
                Me(Me.tableP0機台.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 筆數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP0機台.筆數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P0機台' 中資料行 '筆數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP0機台.筆數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開工時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableP0機台.開工時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P0機台' 中資料行 '開工時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP0機台.開工時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is筆數Null() As Boolean
            Return Me.IsNull(Me.tableP0機台.筆數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set筆數Null()
            Me(Me.tableP0機台.筆數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開工時間Null() As Boolean
            Return Me.IsNull(Me.tableP0機台.開工時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開工時間Null()
            Me(Me.tableP0機台.開工時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetP2排程Rows() As P2排程Row()
            If (Me.Table.ChildRelations("P0_P2") Is Nothing) Then
                Return New P2排程Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("P0_P2")),P2排程Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetP3簡表Rows() As P3簡表Row()
            If (Me.Table.ChildRelations("P0_P3") Is Nothing) Then
                Return New P3簡表Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("P0_P3")),P3簡表Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PP排程Row
        Inherits Global.System.Data.DataRow
        
        Private tablePP排程 As PP排程DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePP排程 = CType(Me.Table,PP排程DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日期() As Date
            Get
                Return CType(Me(Me.tablePP排程.日期Column),Date)
            End Get
            Set
                Me(Me.tablePP排程.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台() As String
            Get
                Try 
                    Return CType(Me(Me.tablePP排程.機台Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP排程' 中資料行 '機台' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP排程.機台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完工() As Byte
            Get
                Return CType(Me(Me.tablePP排程.完工Column),Byte)
            End Get
            Set
                Me(Me.tablePP排程.完工Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機台Null() As Boolean
            Return Me.IsNull(Me.tablePP排程.機台Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機台Null()
            Me(Me.tablePP排程.機台Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P1待排Row
        Inherits Global.System.Data.DataRow
        
        Private tableP1待排 As P1待排DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP1待排 = CType(Me.Table,P1待排DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableP1待排.工單編號Column),String)
            End Get
            Set
                Me(Me.tableP1待排.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Return CType(Me(Me.tableP1待排.客戶Column),String)
            End Get
            Set
                Me(Me.tableP1待排.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.業務Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '業務' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工務() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.工務Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '工務' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.工務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機號() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.機號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '機號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.機號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.印刷摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '印刷摘要' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.印刷摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.付印時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '付印時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.付印時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.版Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '版' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.版Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙() As Double
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.紙Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '紙' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.紙Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組別() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.組別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '組別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版數() As Integer
            Get
                Return CType(Me(Me.tableP1待排.版數Column),Integer)
            End Get
            Set
                Me(Me.tableP1待排.版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數紙名() As String
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.磅數紙名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '磅數紙名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.磅數紙名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP1待排.機台序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1待排' 中資料行 '機台序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1待排.機台序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號() As Integer
            Get
                Return CType(Me(Me.tableP1待排.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableP1待排.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度() As Byte
            Get
                Return CType(Me(Me.tableP1待排.進度Column),Byte)
            End Get
            Set
                Me(Me.tableP1待排.進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.tableP1待排.品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.業務Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務Null()
            Me(Me.tableP1待排.業務Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工務Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.工務Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工務Null()
            Me(Me.tableP1待排.工務Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機號Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.機號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機號Null()
            Me(Me.tableP1待排.機號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷摘要Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.印刷摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷摘要Null()
            Me(Me.tableP1待排.印刷摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印時間Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.付印時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印時間Null()
            Me(Me.tableP1待排.付印時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.版Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版Null()
            Me(Me.tableP1待排.版Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.紙Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙Null()
            Me(Me.tableP1待排.紙Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is組別Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.組別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set組別Null()
            Me(Me.tableP1待排.組別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableP1待排.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數紙名Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.磅數紙名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數紙名Null()
            Me(Me.tableP1待排.磅數紙名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機台序號Null() As Boolean
            Return Me.IsNull(Me.tableP1待排.機台序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機台序號Null()
            Me(Me.tableP1待排.機台序號Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P3簡表Row
        Inherits Global.System.Data.DataRow
        
        Private tableP3簡表 As P3簡表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP3簡表 = CType(Me.Table,P3簡表DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableP3簡表.序Column),Integer)
            End Get
            Set
                Me(Me.tableP3簡表.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台序號() As Integer
            Get
                Return CType(Me(Me.tableP3簡表.機台序號Column),Integer)
            End Get
            Set
                Me(Me.tableP3簡表.機台序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Return CType(Me(Me.tableP3簡表.客戶Column),String)
            End Get
            Set
                Me(Me.tableP3簡表.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組數() As Integer
            Get
                Return CType(Me(Me.tableP3簡表.組數Column),Integer)
            End Get
            Set
                Me(Me.tableP3簡表.組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時間() As Date
            Get
                Return CType(Me(Me.tableP3簡表.時間Column),Date)
            End Get
            Set
                Me(Me.tableP3簡表.時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 看印() As Boolean
            Get
                Return CType(Me(Me.tableP3簡表.看印Column),Boolean)
            End Get
            Set
                Me(Me.tableP3簡表.看印Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP3簡表.進度Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P3簡表' 中資料行 '進度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP3簡表.進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P0機台Row() As P0機台Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("P0_P3")),P0機台Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("P0_P3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is進度Null() As Boolean
            Return Me.IsNull(Me.tableP3簡表.進度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set進度Null()
            Me(Me.tableP3簡表.進度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetP2排程Rows() As P2排程Row()
            If (Me.Table.ChildRelations("P3_P2") Is Nothing) Then
                Return New P2排程Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("P3_P2")),P2排程Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P2排程RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P2排程Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P2排程Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P2排程Row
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
    Public Class P0機台RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P0機台Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P0機台Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P0機台Row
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
    Public Class PP排程RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PP排程Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PP排程Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PP排程Row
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
    Public Class P1待排RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P1待排Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P1待排Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P1待排Row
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
    Public Class P3簡表RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P3簡表Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P3簡表Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P3簡表Row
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
