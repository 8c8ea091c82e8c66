Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds加工"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class Ds加工
    Inherits Global.System.Data.DataSet
    
    Private tableB1群組 As B1群組DataTable
    
    Private tableB2項目 As B2項目DataTable
    
    Private tableB3計價 As B3計價DataTable
    
    Private tablePAB對應 As PAB對應DataTable
    
    Private tablePB1群組 As PB1群組DataTable
    
    Private tablePB2項目 As PB2項目DataTable
    
    Private relationPB2_PB1 As Global.System.Data.DataRelation
    
    Private relationPB3_PB2 As Global.System.Data.DataRelation
    
    Private relationPB1_PB2 As Global.System.Data.DataRelation
    
    Private relationB1_PAB As Global.System.Data.DataRelation
    
    Private relationB2_PAB As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("B1群組")) Is Nothing) Then
                MyBase.Tables.Add(New B1群組DataTable(ds.Tables("B1群組")))
            End If
            If (Not (ds.Tables("B2項目")) Is Nothing) Then
                MyBase.Tables.Add(New B2項目DataTable(ds.Tables("B2項目")))
            End If
            If (Not (ds.Tables("B3計價")) Is Nothing) Then
                MyBase.Tables.Add(New B3計價DataTable(ds.Tables("B3計價")))
            End If
            If (Not (ds.Tables("PAB對應")) Is Nothing) Then
                MyBase.Tables.Add(New PAB對應DataTable(ds.Tables("PAB對應")))
            End If
            If (Not (ds.Tables("PB1群組")) Is Nothing) Then
                MyBase.Tables.Add(New PB1群組DataTable(ds.Tables("PB1群組")))
            End If
            If (Not (ds.Tables("PB2項目")) Is Nothing) Then
                MyBase.Tables.Add(New PB2項目DataTable(ds.Tables("PB2項目")))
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
    Public ReadOnly Property B1群組() As B1群組DataTable
        Get
            Return Me.tableB1群組
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B2項目() As B2項目DataTable
        Get
            Return Me.tableB2項目
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B3計價() As B3計價DataTable
        Get
            Return Me.tableB3計價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAB對應() As PAB對應DataTable
        Get
            Return Me.tablePAB對應
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PB1群組() As PB1群組DataTable
        Get
            Return Me.tablePB1群組
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PB2項目() As PB2項目DataTable
        Get
            Return Me.tablePB2項目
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
        Dim cln As Ds加工 = CType(MyBase.Clone,Ds加工)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("B1群組")) Is Nothing) Then
                MyBase.Tables.Add(New B1群組DataTable(ds.Tables("B1群組")))
            End If
            If (Not (ds.Tables("B2項目")) Is Nothing) Then
                MyBase.Tables.Add(New B2項目DataTable(ds.Tables("B2項目")))
            End If
            If (Not (ds.Tables("B3計價")) Is Nothing) Then
                MyBase.Tables.Add(New B3計價DataTable(ds.Tables("B3計價")))
            End If
            If (Not (ds.Tables("PAB對應")) Is Nothing) Then
                MyBase.Tables.Add(New PAB對應DataTable(ds.Tables("PAB對應")))
            End If
            If (Not (ds.Tables("PB1群組")) Is Nothing) Then
                MyBase.Tables.Add(New PB1群組DataTable(ds.Tables("PB1群組")))
            End If
            If (Not (ds.Tables("PB2項目")) Is Nothing) Then
                MyBase.Tables.Add(New PB2項目DataTable(ds.Tables("PB2項目")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableB1群組 = CType(MyBase.Tables("B1群組"),B1群組DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB1群組) Is Nothing) Then
                Me.tableB1群組.InitVars
            End If
        End If
        Me.tableB2項目 = CType(MyBase.Tables("B2項目"),B2項目DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB2項目) Is Nothing) Then
                Me.tableB2項目.InitVars
            End If
        End If
        Me.tableB3計價 = CType(MyBase.Tables("B3計價"),B3計價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB3計價) Is Nothing) Then
                Me.tableB3計價.InitVars
            End If
        End If
        Me.tablePAB對應 = CType(MyBase.Tables("PAB對應"),PAB對應DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAB對應) Is Nothing) Then
                Me.tablePAB對應.InitVars
            End If
        End If
        Me.tablePB1群組 = CType(MyBase.Tables("PB1群組"),PB1群組DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePB1群組) Is Nothing) Then
                Me.tablePB1群組.InitVars
            End If
        End If
        Me.tablePB2項目 = CType(MyBase.Tables("PB2項目"),PB2項目DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePB2項目) Is Nothing) Then
                Me.tablePB2項目.InitVars
            End If
        End If
        Me.relationPB2_PB1 = Me.Relations("PB2_PB1")
        Me.relationPB3_PB2 = Me.Relations("PB3_PB2")
        Me.relationPB1_PB2 = Me.Relations("PB1_PB2")
        Me.relationB1_PAB = Me.Relations("B1_PAB")
        Me.relationB2_PAB = Me.Relations("B2_PAB")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds加工"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds加工.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableB1群組 = New B1群組DataTable
        MyBase.Tables.Add(Me.tableB1群組)
        Me.tableB2項目 = New B2項目DataTable(false)
        MyBase.Tables.Add(Me.tableB2項目)
        Me.tableB3計價 = New B3計價DataTable
        MyBase.Tables.Add(Me.tableB3計價)
        Me.tablePAB對應 = New PAB對應DataTable(false)
        MyBase.Tables.Add(Me.tablePAB對應)
        Me.tablePB1群組 = New PB1群組DataTable
        MyBase.Tables.Add(Me.tablePB1群組)
        Me.tablePB2項目 = New PB2項目DataTable
        MyBase.Tables.Add(Me.tablePB2項目)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("PB2_PB1", New Global.System.Data.DataColumn() {Me.tableB1群組.序號Column}, New Global.System.Data.DataColumn() {Me.tableB2項目.PB1序號Column})
        Me.tableB2項目.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("PB3_PB2", New Global.System.Data.DataColumn() {Me.tableB2項目.序號Column}, New Global.System.Data.DataColumn() {Me.tableB3計價.PB2序號Column})
        Me.tableB3計價.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        Me.relationPB2_PB1 = New Global.System.Data.DataRelation("PB2_PB1", New Global.System.Data.DataColumn() {Me.tableB1群組.序號Column}, New Global.System.Data.DataColumn() {Me.tableB2項目.PB1序號Column}, false)
        Me.Relations.Add(Me.relationPB2_PB1)
        Me.relationPB3_PB2 = New Global.System.Data.DataRelation("PB3_PB2", New Global.System.Data.DataColumn() {Me.tableB2項目.序號Column}, New Global.System.Data.DataColumn() {Me.tableB3計價.PB2序號Column}, false)
        Me.Relations.Add(Me.relationPB3_PB2)
        Me.relationPB1_PB2 = New Global.System.Data.DataRelation("PB1_PB2", New Global.System.Data.DataColumn() {Me.tablePB1群組.序號Column}, New Global.System.Data.DataColumn() {Me.tablePB2項目.PB1序號Column}, false)
        Me.Relations.Add(Me.relationPB1_PB2)
        Me.relationB1_PAB = New Global.System.Data.DataRelation("B1_PAB", New Global.System.Data.DataColumn() {Me.tableB1群組.序號Column}, New Global.System.Data.DataColumn() {Me.tablePAB對應.PB序號Column}, false)
        Me.Relations.Add(Me.relationB1_PAB)
        Me.relationB2_PAB = New Global.System.Data.DataRelation("B2_PAB", New Global.System.Data.DataColumn() {Me.tableB2項目.序號Column}, New Global.System.Data.DataColumn() {Me.tablePAB對應.PB序號Column}, false)
        Me.Relations.Add(Me.relationB2_PAB)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB1群組() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB2項目() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB3計價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAB對應() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePB1群組() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePB2項目() As Boolean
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
        Dim ds As Ds加工 = New Ds加工
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.B2項目.加工群組Column.Expression = "parent.項目"
        Me.PAB對應.加工群組Column.Expression = "iif(對應PB,parent(B2_PAB).加工群組,parent(B1_PAB).項目)"
        Me.PAB對應.加工項目Column.Expression = "iif(對應PB,parent(B2_PAB).項目,'')"
    End Sub
    
    Public Delegate Sub B1群組RowChangeEventHandler(ByVal sender As Object, ByVal e As B1群組RowChangeEvent)
    
    Public Delegate Sub B2項目RowChangeEventHandler(ByVal sender As Object, ByVal e As B2項目RowChangeEvent)
    
    Public Delegate Sub B3計價RowChangeEventHandler(ByVal sender As Object, ByVal e As B3計價RowChangeEvent)
    
    Public Delegate Sub PAB對應RowChangeEventHandler(ByVal sender As Object, ByVal e As PAB對應RowChangeEvent)
    
    Public Delegate Sub PB1群組RowChangeEventHandler(ByVal sender As Object, ByVal e As PB1群組RowChangeEvent)
    
    Public Delegate Sub PB2項目RowChangeEventHandler(ByVal sender As Object, ByVal e As PB2項目RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B1群組DataTable
        Inherits Global.System.Data.TypedTableBase(Of B1群組Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column磅數限制 As Global.System.Data.DataColumn
        
        Private column規格限制 As Global.System.Data.DataColumn
        
        Private column計價方式 As Global.System.Data.DataColumn
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B1群組"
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
        Public ReadOnly Property 磅數限制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數限制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 規格限制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column規格限制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B1群組Row
            Get
                Return CType(Me.Rows(index),B1群組Row)
            End Get
        End Property
        
        Public Event B1群組RowChanging As B1群組RowChangeEventHandler
        
        Public Event B1群組RowChanged As B1群組RowChangeEventHandler
        
        Public Event B1群組RowDeleting As B1群組RowChangeEventHandler
        
        Public Event B1群組RowDeleted As B1群組RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB1群組Row(ByVal row As B1群組Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB1群組Row(ByVal 項目 As String, ByVal 磅數限制 As String, ByVal 規格限制 As String, ByVal 計價方式 As Byte, ByVal 備註 As String, ByVal 順序 As Integer) As B1群組Row
            Dim rowB1群組Row As B1群組Row = CType(Me.NewRow,B1群組Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 項目, 磅數限制, 規格限制, 計價方式, 備註, 順序}
            rowB1群組Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB1群組Row)
            Return rowB1群組Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As B1群組Row
            Return CType(Me.Rows.Find(New Object() {序號}),B1群組Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B1群組DataTable = CType(MyBase.Clone,B1群組DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B1群組DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column磅數限制 = MyBase.Columns("磅數限制")
            Me.column規格限制 = MyBase.Columns("規格限制")
            Me.column計價方式 = MyBase.Columns("計價方式")
            Me.column備註 = MyBase.Columns("備註")
            Me.column順序 = MyBase.Columns("順序")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column磅數限制 = New Global.System.Data.DataColumn("磅數限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數限制)
            Me.column規格限制 = New Global.System.Data.DataColumn("規格限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column規格限制)
            Me.column計價方式 = New Global.System.Data.DataColumn("計價方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價方式)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AutoIncrement = true
            Me.column序號.AutoIncrementSeed = -1
            Me.column序號.AutoIncrementStep = -1
            Me.column序號.AllowDBNull = false
            Me.column序號.ReadOnly = true
            Me.column序號.Unique = true
            Me.column項目.MaxLength = 12
            Me.column磅數限制.MaxLength = 20
            Me.column規格限制.MaxLength = 40
            Me.column計價方式.AllowDBNull = false
            Me.column備註.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB1群組Row() As B1群組Row
            Return CType(Me.NewRow,B1群組Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B1群組Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B1群組Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B1群組RowChangedEvent) Is Nothing) Then
                RaiseEvent B1群組RowChanged(Me, New B1群組RowChangeEvent(CType(e.Row,B1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B1群組RowChangingEvent) Is Nothing) Then
                RaiseEvent B1群組RowChanging(Me, New B1群組RowChangeEvent(CType(e.Row,B1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B1群組RowDeletedEvent) Is Nothing) Then
                RaiseEvent B1群組RowDeleted(Me, New B1群組RowChangeEvent(CType(e.Row,B1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B1群組RowDeletingEvent) Is Nothing) Then
                RaiseEvent B1群組RowDeleting(Me, New B1群組RowChangeEvent(CType(e.Row,B1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB1群組Row(ByVal row As B1群組Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds加工 = New Ds加工
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "B1群組DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class B2項目DataTable
        Inherits Global.System.Data.TypedTableBase(Of B2項目Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private columnPB1序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column單價 As Global.System.Data.DataColumn
        
        Private column單位 As Global.System.Data.DataColumn
        
        Private column計價基數 As Global.System.Data.DataColumn
        
        Private column基本價 As Global.System.Data.DataColumn
        
        Private column附加名稱 As Global.System.Data.DataColumn
        
        Private column附加費用 As Global.System.Data.DataColumn
        
        Private column會員免費 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column加工群組 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B2項目"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitTableExpressions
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
        Public ReadOnly Property PB1序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPB1序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價基數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價基數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 附加名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column附加名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 附加費用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column附加費用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 會員免費Column() As Global.System.Data.DataColumn
            Get
                Return Me.column會員免費
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工群組Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工群組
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B2項目Row
            Get
                Return CType(Me.Rows(index),B2項目Row)
            End Get
        End Property
        
        Public Event B2項目RowChanging As B2項目RowChangeEventHandler
        
        Public Event B2項目RowChanged As B2項目RowChangeEventHandler
        
        Public Event B2項目RowDeleting As B2項目RowChangeEventHandler
        
        Public Event B2項目RowDeleted As B2項目RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB2項目Row(ByVal row As B2項目Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB2項目Row(ByVal parentB1群組RowByPB2_PB1 As B1群組Row, ByVal 項目 As String, ByVal 單價 As Decimal, ByVal 單位 As String, ByVal 計價基數 As Integer, ByVal 基本價 As Integer, ByVal 附加名稱 As String, ByVal 附加費用 As Integer, ByVal 會員免費 As Boolean, ByVal 順序 As Integer, ByVal 加工群組 As String) As B2項目Row
            Dim rowB2項目Row As B2項目Row = CType(Me.NewRow,B2項目Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 項目, 單價, 單位, 計價基數, 基本價, 附加名稱, 附加費用, 會員免費, 順序, 加工群組}
            If (Not (parentB1群組RowByPB2_PB1) Is Nothing) Then
                columnValuesArray(1) = parentB1群組RowByPB2_PB1(0)
            End If
            rowB2項目Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB2項目Row)
            Return rowB2項目Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB2項目Row(ByVal parentB1群組RowByPB2_PB1 As B1群組Row, ByVal 項目 As String, ByVal 單價 As Decimal, ByVal 單位 As String, ByVal 計價基數 As Integer, ByVal 基本價 As Integer, ByVal 附加名稱 As String, ByVal 附加費用 As Integer, ByVal 會員免費 As Boolean, ByVal 順序 As Integer) As B2項目Row
            Dim rowB2項目Row As B2項目Row = CType(Me.NewRow,B2項目Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 項目, 單價, 單位, 計價基數, 基本價, 附加名稱, 附加費用, 會員免費, 順序, Nothing}
            If (Not (parentB1群組RowByPB2_PB1) Is Nothing) Then
                columnValuesArray(1) = parentB1群組RowByPB2_PB1(0)
            End If
            rowB2項目Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB2項目Row)
            Return rowB2項目Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As B2項目Row
            Return CType(Me.Rows.Find(New Object() {序號}),B2項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B2項目DataTable = CType(MyBase.Clone,B2項目DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B2項目DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.columnPB1序號 = MyBase.Columns("PB1序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column單價 = MyBase.Columns("單價")
            Me.column單位 = MyBase.Columns("單位")
            Me.column計價基數 = MyBase.Columns("計價基數")
            Me.column基本價 = MyBase.Columns("基本價")
            Me.column附加名稱 = MyBase.Columns("附加名稱")
            Me.column附加費用 = MyBase.Columns("附加費用")
            Me.column會員免費 = MyBase.Columns("會員免費")
            Me.column順序 = MyBase.Columns("順序")
            Me.column加工群組 = MyBase.Columns("加工群組")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.columnPB1序號 = New Global.System.Data.DataColumn("PB1序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPB1序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column單價 = New Global.System.Data.DataColumn("單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價)
            Me.column單位 = New Global.System.Data.DataColumn("單位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單位)
            Me.column計價基數 = New Global.System.Data.DataColumn("計價基數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價基數)
            Me.column基本價 = New Global.System.Data.DataColumn("基本價", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本價)
            Me.column附加名稱 = New Global.System.Data.DataColumn("附加名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column附加名稱)
            Me.column附加費用 = New Global.System.Data.DataColumn("附加費用", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column附加費用)
            Me.column會員免費 = New Global.System.Data.DataColumn("會員免費", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column會員免費)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column加工群組 = New Global.System.Data.DataColumn("加工群組", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工群組)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AutoIncrement = true
            Me.column序號.AutoIncrementSeed = -1
            Me.column序號.AutoIncrementStep = -1
            Me.column序號.AllowDBNull = false
            Me.column序號.ReadOnly = true
            Me.column序號.Unique = true
            Me.columnPB1序號.AllowDBNull = false
            Me.column項目.AllowDBNull = false
            Me.column項目.MaxLength = 50
            Me.column單價.AllowDBNull = false
            Me.column單位.MaxLength = 4
            Me.column計價基數.AllowDBNull = false
            Me.column基本價.AllowDBNull = false
            Me.column附加名稱.MaxLength = 12
            Me.column附加費用.AllowDBNull = false
            Me.column會員免費.AllowDBNull = false
            Me.column加工群組.ReadOnly = true
            Me.column加工群組.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB2項目Row() As B2項目Row
            Return CType(Me.NewRow,B2項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B2項目Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B2項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitTableExpressions()
            Me.加工群組Column.Expression = "parent.項目"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B2項目RowChangedEvent) Is Nothing) Then
                RaiseEvent B2項目RowChanged(Me, New B2項目RowChangeEvent(CType(e.Row,B2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B2項目RowChangingEvent) Is Nothing) Then
                RaiseEvent B2項目RowChanging(Me, New B2項目RowChangeEvent(CType(e.Row,B2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B2項目RowDeletedEvent) Is Nothing) Then
                RaiseEvent B2項目RowDeleted(Me, New B2項目RowChangeEvent(CType(e.Row,B2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B2項目RowDeletingEvent) Is Nothing) Then
                RaiseEvent B2項目RowDeleting(Me, New B2項目RowChangeEvent(CType(e.Row,B2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB2項目Row(ByVal row As B2項目Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds加工 = New Ds加工
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "B2項目DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class B3計價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B3計價Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private columnPB2序號 As Global.System.Data.DataColumn
        
        Private column規格 As Global.System.Data.DataColumn
        
        Private column磅數 As Global.System.Data.DataColumn
        
        Private column數量 As Global.System.Data.DataColumn
        
        Private column單價 As Global.System.Data.DataColumn
        
        Private column基本價 As Global.System.Data.DataColumn
        
        Private column計價基數 As Global.System.Data.DataColumn
        
        Private column附加名稱 As Global.System.Data.DataColumn
        
        Private column附加費用 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B3計價"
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
        Public ReadOnly Property 序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PB2序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPB2序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 磅數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價基數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價基數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 附加名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column附加名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 附加費用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column附加費用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B3計價Row
            Get
                Return CType(Me.Rows(index),B3計價Row)
            End Get
        End Property
        
        Public Event B3計價RowChanging As B3計價RowChangeEventHandler
        
        Public Event B3計價RowChanged As B3計價RowChangeEventHandler
        
        Public Event B3計價RowDeleting As B3計價RowChangeEventHandler
        
        Public Event B3計價RowDeleted As B3計價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB3計價Row(ByVal row As B3計價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB3計價Row(ByVal parentB2項目RowByPB3_PB2 As B2項目Row, ByVal 規格 As String, ByVal 磅數 As String, ByVal 數量 As Integer, ByVal 單價 As Decimal, ByVal 基本價 As Integer, ByVal 計價基數 As Integer, ByVal 附加名稱 As String, ByVal 附加費用 As Integer, ByVal 順序 As Integer) As B3計價Row
            Dim rowB3計價Row As B3計價Row = CType(Me.NewRow,B3計價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 規格, 磅數, 數量, 單價, 基本價, 計價基數, 附加名稱, 附加費用, 順序}
            If (Not (parentB2項目RowByPB3_PB2) Is Nothing) Then
                columnValuesArray(1) = parentB2項目RowByPB3_PB2(0)
            End If
            rowB3計價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB3計價Row)
            Return rowB3計價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As B3計價Row
            Return CType(Me.Rows.Find(New Object() {序}),B3計價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B3計價DataTable = CType(MyBase.Clone,B3計價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B3計價DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.columnPB2序號 = MyBase.Columns("PB2序號")
            Me.column規格 = MyBase.Columns("規格")
            Me.column磅數 = MyBase.Columns("磅數")
            Me.column數量 = MyBase.Columns("數量")
            Me.column單價 = MyBase.Columns("單價")
            Me.column基本價 = MyBase.Columns("基本價")
            Me.column計價基數 = MyBase.Columns("計價基數")
            Me.column附加名稱 = MyBase.Columns("附加名稱")
            Me.column附加費用 = MyBase.Columns("附加費用")
            Me.column順序 = MyBase.Columns("順序")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.columnPB2序號 = New Global.System.Data.DataColumn("PB2序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPB2序號)
            Me.column規格 = New Global.System.Data.DataColumn("規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column規格)
            Me.column磅數 = New Global.System.Data.DataColumn("磅數", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數)
            Me.column數量 = New Global.System.Data.DataColumn("數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column數量)
            Me.column單價 = New Global.System.Data.DataColumn("單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價)
            Me.column基本價 = New Global.System.Data.DataColumn("基本價", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本價)
            Me.column計價基數 = New Global.System.Data.DataColumn("計價基數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價基數)
            Me.column附加名稱 = New Global.System.Data.DataColumn("附加名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column附加名稱)
            Me.column附加費用 = New Global.System.Data.DataColumn("附加費用", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column附加費用)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.columnPB2序號.AllowDBNull = false
            Me.column規格.MaxLength = 30
            Me.column磅數.MaxLength = 8
            Me.column單價.AllowDBNull = false
            Me.column基本價.AllowDBNull = false
            Me.column計價基數.AllowDBNull = false
            Me.column附加名稱.MaxLength = 12
            Me.column附加費用.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB3計價Row() As B3計價Row
            Return CType(Me.NewRow,B3計價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B3計價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B3計價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B3計價RowChangedEvent) Is Nothing) Then
                RaiseEvent B3計價RowChanged(Me, New B3計價RowChangeEvent(CType(e.Row,B3計價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B3計價RowChangingEvent) Is Nothing) Then
                RaiseEvent B3計價RowChanging(Me, New B3計價RowChangeEvent(CType(e.Row,B3計價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B3計價RowDeletedEvent) Is Nothing) Then
                RaiseEvent B3計價RowDeleted(Me, New B3計價RowChangeEvent(CType(e.Row,B3計價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B3計價RowDeletingEvent) Is Nothing) Then
                RaiseEvent B3計價RowDeleting(Me, New B3計價RowChangeEvent(CType(e.Row,B3計價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB3計價Row(ByVal row As B3計價Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds加工 = New Ds加工
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "B3計價DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class PAB對應DataTable
        Inherits Global.System.Data.TypedTableBase(Of PAB對應Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private columnPP序號 As Global.System.Data.DataColumn
        
        Private columnPB序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column對應PB As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        Private column階層數 As Global.System.Data.DataColumn
        
        Private column加工群組 As Global.System.Data.DataColumn
        
        Private column加工項目 As Global.System.Data.DataColumn
        
        Private column規格限制 As Global.System.Data.DataColumn
        
        Private column磅數限制 As Global.System.Data.DataColumn
        
        Private column計價方式 As Global.System.Data.DataColumn
        
        Private column分組 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "PAB對應"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitTableExpressions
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
        Public ReadOnly Property PP序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PB序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPB序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 對應PBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column對應PB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 階層數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階層數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工群組Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工群組
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 規格限制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column規格限制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 磅數限制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數限制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分組Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分組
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAB對應Row
            Get
                Return CType(Me.Rows(index),PAB對應Row)
            End Get
        End Property
        
        Public Event PAB對應RowChanging As PAB對應RowChangeEventHandler
        
        Public Event PAB對應RowChanged As PAB對應RowChangeEventHandler
        
        Public Event PAB對應RowDeleting As PAB對應RowChangeEventHandler
        
        Public Event PAB對應RowDeleted As PAB對應RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAB對應Row(ByVal row As PAB對應Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAB對應Row(ByVal PP序號 As Integer, ByVal parentB1群組RowByB1_PAB As B1群組Row, ByVal 項目 As String, ByVal 對應PB As Boolean, ByVal 順序 As Integer, ByVal 品名 As String, ByVal 階層數 As Short, ByVal 加工群組 As String, ByVal 加工項目 As String, ByVal 規格限制 As String, ByVal 磅數限制 As String, ByVal 計價方式 As Byte, ByVal 分組 As Integer) As PAB對應Row
            Dim rowPAB對應Row As PAB對應Row = CType(Me.NewRow,PAB對應Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, PP序號, Nothing, 項目, 對應PB, 順序, 品名, 階層數, 加工群組, 加工項目, 規格限制, 磅數限制, 計價方式, 分組}
            If (Not (parentB1群組RowByB1_PAB) Is Nothing) Then
                columnValuesArray(2) = parentB1群組RowByB1_PAB(0)
            End If
            rowPAB對應Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAB對應Row)
            Return rowPAB對應Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAB對應Row(ByVal PP序號 As Integer, ByVal parentB1群組RowByB1_PAB As B1群組Row, ByVal 項目 As String, ByVal 對應PB As Boolean, ByVal 順序 As Integer, ByVal 品名 As String, ByVal 階層數 As Short, ByVal 規格限制 As String, ByVal 磅數限制 As String, ByVal 計價方式 As Byte, ByVal 分組 As Integer) As PAB對應Row
            Dim rowPAB對應Row As PAB對應Row = CType(Me.NewRow,PAB對應Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, PP序號, Nothing, 項目, 對應PB, 順序, 品名, 階層數, Nothing, Nothing, 規格限制, 磅數限制, 計價方式, 分組}
            If (Not (parentB1群組RowByB1_PAB) Is Nothing) Then
                columnValuesArray(2) = parentB1群組RowByB1_PAB(0)
            End If
            rowPAB對應Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAB對應Row)
            Return rowPAB對應Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As PAB對應Row
            Return CType(Me.Rows.Find(New Object() {序}),PAB對應Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAB對應DataTable = CType(MyBase.Clone,PAB對應DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAB對應DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.columnPB序號 = MyBase.Columns("PB序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column對應PB = MyBase.Columns("對應PB")
            Me.column順序 = MyBase.Columns("順序")
            Me.column品名 = MyBase.Columns("品名")
            Me.column階層數 = MyBase.Columns("階層數")
            Me.column加工群組 = MyBase.Columns("加工群組")
            Me.column加工項目 = MyBase.Columns("加工項目")
            Me.column規格限制 = MyBase.Columns("規格限制")
            Me.column磅數限制 = MyBase.Columns("磅數限制")
            Me.column計價方式 = MyBase.Columns("計價方式")
            Me.column分組 = MyBase.Columns("分組")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.columnPB序號 = New Global.System.Data.DataColumn("PB序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPB序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column對應PB = New Global.System.Data.DataColumn("對應PB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column對應PB)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
            Me.column階層數 = New Global.System.Data.DataColumn("階層數", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階層數)
            Me.column加工群組 = New Global.System.Data.DataColumn("加工群組", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工群組)
            Me.column加工項目 = New Global.System.Data.DataColumn("加工項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工項目)
            Me.column規格限制 = New Global.System.Data.DataColumn("規格限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column規格限制)
            Me.column磅數限制 = New Global.System.Data.DataColumn("磅數限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數限制)
            Me.column計價方式 = New Global.System.Data.DataColumn("計價方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價方式)
            Me.column分組 = New Global.System.Data.DataColumn("分組", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分組)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column項目.MaxLength = 50
            Me.column品名.ReadOnly = true
            Me.column品名.MaxLength = 30
            Me.column階層數.ReadOnly = true
            Me.column加工群組.ReadOnly = true
            Me.column加工群組.MaxLength = 12
            Me.column加工項目.ReadOnly = true
            Me.column加工項目.MaxLength = 50
            Me.column規格限制.ReadOnly = true
            Me.column規格限制.MaxLength = 40
            Me.column磅數限制.ReadOnly = true
            Me.column磅數限制.MaxLength = 20
            Me.column計價方式.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAB對應Row() As PAB對應Row
            Return CType(Me.NewRow,PAB對應Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAB對應Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAB對應Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitTableExpressions()
            Me.加工群組Column.Expression = "iif(對應PB,parent(B2_PAB).加工群組,parent(B1_PAB).項目)"
            Me.加工項目Column.Expression = "iif(對應PB,parent(B2_PAB).項目,'')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAB對應RowChangedEvent) Is Nothing) Then
                RaiseEvent PAB對應RowChanged(Me, New PAB對應RowChangeEvent(CType(e.Row,PAB對應Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAB對應RowChangingEvent) Is Nothing) Then
                RaiseEvent PAB對應RowChanging(Me, New PAB對應RowChangeEvent(CType(e.Row,PAB對應Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAB對應RowDeletedEvent) Is Nothing) Then
                RaiseEvent PAB對應RowDeleted(Me, New PAB對應RowChangeEvent(CType(e.Row,PAB對應Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAB對應RowDeletingEvent) Is Nothing) Then
                RaiseEvent PAB對應RowDeleting(Me, New PAB對應RowChangeEvent(CType(e.Row,PAB對應Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAB對應Row(ByVal row As PAB對應Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds加工 = New Ds加工
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PAB對應DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class PB1群組DataTable
        Inherits Global.System.Data.TypedTableBase(Of PB1群組Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column磅數限制 As Global.System.Data.DataColumn
        
        Private column規格限制 As Global.System.Data.DataColumn
        
        Private column計價方式 As Global.System.Data.DataColumn
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PB1群組"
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
        Public ReadOnly Property 磅數限制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數限制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 規格限制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column規格限制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PB1群組Row
            Get
                Return CType(Me.Rows(index),PB1群組Row)
            End Get
        End Property
        
        Public Event PB1群組RowChanging As PB1群組RowChangeEventHandler
        
        Public Event PB1群組RowChanged As PB1群組RowChangeEventHandler
        
        Public Event PB1群組RowDeleting As PB1群組RowChangeEventHandler
        
        Public Event PB1群組RowDeleted As PB1群組RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPB1群組Row(ByVal row As PB1群組Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPB1群組Row(ByVal 項目 As String, ByVal 磅數限制 As String, ByVal 規格限制 As String, ByVal 計價方式 As Byte, ByVal 備註 As String, ByVal 順序 As Integer) As PB1群組Row
            Dim rowPB1群組Row As PB1群組Row = CType(Me.NewRow,PB1群組Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 項目, 磅數限制, 規格限制, 計價方式, 備註, 順序}
            rowPB1群組Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPB1群組Row)
            Return rowPB1群組Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As PB1群組Row
            Return CType(Me.Rows.Find(New Object() {序號}),PB1群組Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PB1群組DataTable = CType(MyBase.Clone,PB1群組DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PB1群組DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column磅數限制 = MyBase.Columns("磅數限制")
            Me.column規格限制 = MyBase.Columns("規格限制")
            Me.column計價方式 = MyBase.Columns("計價方式")
            Me.column備註 = MyBase.Columns("備註")
            Me.column順序 = MyBase.Columns("順序")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column磅數限制 = New Global.System.Data.DataColumn("磅數限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數限制)
            Me.column規格限制 = New Global.System.Data.DataColumn("規格限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column規格限制)
            Me.column計價方式 = New Global.System.Data.DataColumn("計價方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價方式)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AutoIncrement = true
            Me.column序號.AutoIncrementSeed = -1
            Me.column序號.AutoIncrementStep = -1
            Me.column序號.AllowDBNull = false
            Me.column序號.ReadOnly = true
            Me.column序號.Unique = true
            Me.column項目.MaxLength = 12
            Me.column磅數限制.MaxLength = 20
            Me.column規格限制.MaxLength = 40
            Me.column計價方式.AllowDBNull = false
            Me.column備註.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPB1群組Row() As PB1群組Row
            Return CType(Me.NewRow,PB1群組Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PB1群組Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PB1群組Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PB1群組RowChangedEvent) Is Nothing) Then
                RaiseEvent PB1群組RowChanged(Me, New PB1群組RowChangeEvent(CType(e.Row,PB1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PB1群組RowChangingEvent) Is Nothing) Then
                RaiseEvent PB1群組RowChanging(Me, New PB1群組RowChangeEvent(CType(e.Row,PB1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PB1群組RowDeletedEvent) Is Nothing) Then
                RaiseEvent PB1群組RowDeleted(Me, New PB1群組RowChangeEvent(CType(e.Row,PB1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PB1群組RowDeletingEvent) Is Nothing) Then
                RaiseEvent PB1群組RowDeleting(Me, New PB1群組RowChangeEvent(CType(e.Row,PB1群組Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePB1群組Row(ByVal row As PB1群組Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds加工 = New Ds加工
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PB1群組DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class PB2項目DataTable
        Inherits Global.System.Data.TypedTableBase(Of PB2項目Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private columnPB1序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column單價 As Global.System.Data.DataColumn
        
        Private column單位 As Global.System.Data.DataColumn
        
        Private column計價基數 As Global.System.Data.DataColumn
        
        Private column基本價 As Global.System.Data.DataColumn
        
        Private column附加名稱 As Global.System.Data.DataColumn
        
        Private column附加費用 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column會員免費 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PB2項目"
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
        Public ReadOnly Property 序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PB1序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPB1序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價基數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價基數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 附加名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column附加名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 附加費用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column附加費用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 會員免費Column() As Global.System.Data.DataColumn
            Get
                Return Me.column會員免費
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PB2項目Row
            Get
                Return CType(Me.Rows(index),PB2項目Row)
            End Get
        End Property
        
        Public Event PB2項目RowChanging As PB2項目RowChangeEventHandler
        
        Public Event PB2項目RowChanged As PB2項目RowChangeEventHandler
        
        Public Event PB2項目RowDeleting As PB2項目RowChangeEventHandler
        
        Public Event PB2項目RowDeleted As PB2項目RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPB2項目Row(ByVal row As PB2項目Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPB2項目Row(ByVal parentPB1群組RowByPB1_PB2 As PB1群組Row, ByVal 項目 As String, ByVal 單價 As Decimal, ByVal 單位 As String, ByVal 計價基數 As Integer, ByVal 基本價 As Integer, ByVal 附加名稱 As String, ByVal 附加費用 As Integer, ByVal 順序 As Integer, ByVal 會員免費 As Boolean) As PB2項目Row
            Dim rowPB2項目Row As PB2項目Row = CType(Me.NewRow,PB2項目Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 項目, 單價, 單位, 計價基數, 基本價, 附加名稱, 附加費用, 順序, 會員免費}
            If (Not (parentPB1群組RowByPB1_PB2) Is Nothing) Then
                columnValuesArray(1) = parentPB1群組RowByPB1_PB2(0)
            End If
            rowPB2項目Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPB2項目Row)
            Return rowPB2項目Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As PB2項目Row
            Return CType(Me.Rows.Find(New Object() {序號}),PB2項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PB2項目DataTable = CType(MyBase.Clone,PB2項目DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PB2項目DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.columnPB1序號 = MyBase.Columns("PB1序號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column單價 = MyBase.Columns("單價")
            Me.column單位 = MyBase.Columns("單位")
            Me.column計價基數 = MyBase.Columns("計價基數")
            Me.column基本價 = MyBase.Columns("基本價")
            Me.column附加名稱 = MyBase.Columns("附加名稱")
            Me.column附加費用 = MyBase.Columns("附加費用")
            Me.column順序 = MyBase.Columns("順序")
            Me.column會員免費 = MyBase.Columns("會員免費")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.columnPB1序號 = New Global.System.Data.DataColumn("PB1序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPB1序號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column單價 = New Global.System.Data.DataColumn("單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價)
            Me.column單位 = New Global.System.Data.DataColumn("單位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單位)
            Me.column計價基數 = New Global.System.Data.DataColumn("計價基數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價基數)
            Me.column基本價 = New Global.System.Data.DataColumn("基本價", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本價)
            Me.column附加名稱 = New Global.System.Data.DataColumn("附加名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column附加名稱)
            Me.column附加費用 = New Global.System.Data.DataColumn("附加費用", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column附加費用)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column會員免費 = New Global.System.Data.DataColumn("會員免費", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column會員免費)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AutoIncrement = true
            Me.column序號.AutoIncrementSeed = -1
            Me.column序號.AutoIncrementStep = -1
            Me.column序號.AllowDBNull = false
            Me.column序號.ReadOnly = true
            Me.column序號.Unique = true
            Me.columnPB1序號.AllowDBNull = false
            Me.column項目.AllowDBNull = false
            Me.column項目.MaxLength = 50
            Me.column單價.AllowDBNull = false
            Me.column單位.MaxLength = 4
            Me.column計價基數.AllowDBNull = false
            Me.column基本價.AllowDBNull = false
            Me.column附加名稱.MaxLength = 12
            Me.column附加費用.AllowDBNull = false
            Me.column會員免費.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPB2項目Row() As PB2項目Row
            Return CType(Me.NewRow,PB2項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PB2項目Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PB2項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PB2項目RowChangedEvent) Is Nothing) Then
                RaiseEvent PB2項目RowChanged(Me, New PB2項目RowChangeEvent(CType(e.Row,PB2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PB2項目RowChangingEvent) Is Nothing) Then
                RaiseEvent PB2項目RowChanging(Me, New PB2項目RowChangeEvent(CType(e.Row,PB2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PB2項目RowDeletedEvent) Is Nothing) Then
                RaiseEvent PB2項目RowDeleted(Me, New PB2項目RowChangeEvent(CType(e.Row,PB2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PB2項目RowDeletingEvent) Is Nothing) Then
                RaiseEvent PB2項目RowDeleting(Me, New PB2項目RowChangeEvent(CType(e.Row,PB2項目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePB2項目Row(ByVal row As PB2項目Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds加工 = New Ds加工
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PB2項目DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class B1群組Row
        Inherits Global.System.Data.DataRow
        
        Private tableB1群組 As B1群組DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB1群組 = CType(Me.Table,B1群組DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tableB1群組.序號Column),Integer)
            End Get
            Set
                Me(Me.tableB1群組.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableB1群組.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1群組' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1群組.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數限制() As String
            Get
                Try 
                    Return CType(Me(Me.tableB1群組.磅數限制Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1群組' 中資料行 '磅數限制' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1群組.磅數限制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 規格限制() As String
            Get
                Try 
                    Return CType(Me(Me.tableB1群組.規格限制Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1群組' 中資料行 '規格限制' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1群組.規格限制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價方式() As Byte
            Get
                Return CType(Me(Me.tableB1群組.計價方式Column),Byte)
            End Get
            Set
                Me(Me.tableB1群組.計價方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB1群組.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1群組' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1群組.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB1群組.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1群組' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1群組.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tableB1群組.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tableB1群組.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數限制Null() As Boolean
            Return Me.IsNull(Me.tableB1群組.磅數限制Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數限制Null()
            Me(Me.tableB1群組.磅數限制Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is規格限制Null() As Boolean
            Return Me.IsNull(Me.tableB1群組.規格限制Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set規格限制Null()
            Me(Me.tableB1群組.規格限制Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableB1群組.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableB1群組.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableB1群組.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableB1群組.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB2項目Rows() As B2項目Row()
            If (Me.Table.ChildRelations("PB2_PB1") Is Nothing) Then
                Return New B2項目Row(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("PB2_PB1")),B2項目Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPAB對應Rows() As PAB對應Row()
            If (Me.Table.ChildRelations("B1_PAB") Is Nothing) Then
                Return New PAB對應Row(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("B1_PAB")),PAB對應Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B2項目Row
        Inherits Global.System.Data.DataRow
        
        Private tableB2項目 As B2項目DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB2項目 = CType(Me.Table,B2項目DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tableB2項目.序號Column),Integer)
            End Get
            Set
                Me(Me.tableB2項目.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PB1序號() As Integer
            Get
                Return CType(Me(Me.tableB2項目.PB1序號Column),Integer)
            End Get
            Set
                Me(Me.tableB2項目.PB1序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Return CType(Me(Me.tableB2項目.項目Column),String)
            End Get
            Set
                Me(Me.tableB2項目.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價() As Decimal
            Get
                Return CType(Me(Me.tableB2項目.單價Column),Decimal)
            End Get
            Set
                Me(Me.tableB2項目.單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單位() As String
            Get
                Try 
                    Return CType(Me(Me.tableB2項目.單位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2項目' 中資料行 '單位' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2項目.單位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價基數() As Integer
            Get
                Return CType(Me(Me.tableB2項目.計價基數Column),Integer)
            End Get
            Set
                Me(Me.tableB2項目.計價基數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本價() As Integer
            Get
                Return CType(Me(Me.tableB2項目.基本價Column),Integer)
            End Get
            Set
                Me(Me.tableB2項目.基本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 附加名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB2項目.附加名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2項目' 中資料行 '附加名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2項目.附加名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 附加費用() As Integer
            Get
                Return CType(Me(Me.tableB2項目.附加費用Column),Integer)
            End Get
            Set
                Me(Me.tableB2項目.附加費用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 會員免費() As Boolean
            Get
                Return CType(Me(Me.tableB2項目.會員免費Column),Boolean)
            End Get
            Set
                Me(Me.tableB2項目.會員免費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB2項目.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2項目' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2項目.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工群組() As String
            Get
                Try 
                    Return CType(Me(Me.tableB2項目.加工群組Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2項目' 中資料行 '加工群組' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2項目.加工群組Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1群組Row() As B1群組Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PB2_PB1")),B1群組Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PB2_PB1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is單位Null() As Boolean
            Return Me.IsNull(Me.tableB2項目.單位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set單位Null()
            Me(Me.tableB2項目.單位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is附加名稱Null() As Boolean
            Return Me.IsNull(Me.tableB2項目.附加名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set附加名稱Null()
            Me(Me.tableB2項目.附加名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableB2項目.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableB2項目.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工群組Null() As Boolean
            Return Me.IsNull(Me.tableB2項目.加工群組Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工群組Null()
            Me(Me.tableB2項目.加工群組Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB3計價Rows() As B3計價Row()
            If (Me.Table.ChildRelations("PB3_PB2") Is Nothing) Then
                Return New B3計價Row(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("PB3_PB2")),B3計價Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPAB對應Rows() As PAB對應Row()
            If (Me.Table.ChildRelations("B2_PAB") Is Nothing) Then
                Return New PAB對應Row(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("B2_PAB")),PAB對應Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B3計價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB3計價 As B3計價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB3計價 = CType(Me.Table,B3計價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableB3計價.序Column),Integer)
            End Get
            Set
                Me(Me.tableB3計價.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PB2序號() As Integer
            Get
                Return CType(Me(Me.tableB3計價.PB2序號Column),Integer)
            End Get
            Set
                Me(Me.tableB3計價.PB2序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 規格() As String
            Get
                Try 
                    Return CType(Me(Me.tableB3計價.規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3計價' 中資料行 '規格' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3計價.規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數() As String
            Get
                Try 
                    Return CType(Me(Me.tableB3計價.磅數Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3計價' 中資料行 '磅數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3計價.磅數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB3計價.數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3計價' 中資料行 '數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3計價.數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價() As Decimal
            Get
                Return CType(Me(Me.tableB3計價.單價Column),Decimal)
            End Get
            Set
                Me(Me.tableB3計價.單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本價() As Integer
            Get
                Return CType(Me(Me.tableB3計價.基本價Column),Integer)
            End Get
            Set
                Me(Me.tableB3計價.基本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價基數() As Integer
            Get
                Return CType(Me(Me.tableB3計價.計價基數Column),Integer)
            End Get
            Set
                Me(Me.tableB3計價.計價基數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 附加名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB3計價.附加名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3計價' 中資料行 '附加名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3計價.附加名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 附加費用() As Integer
            Get
                Return CType(Me(Me.tableB3計價.附加費用Column),Integer)
            End Get
            Set
                Me(Me.tableB3計價.附加費用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB3計價.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3計價' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3計價.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2項目Row() As B2項目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PB3_PB2")),B2項目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PB3_PB2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is規格Null() As Boolean
            Return Me.IsNull(Me.tableB3計價.規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set規格Null()
            Me(Me.tableB3計價.規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數Null() As Boolean
            Return Me.IsNull(Me.tableB3計價.磅數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數Null()
            Me(Me.tableB3計價.磅數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is數量Null() As Boolean
            Return Me.IsNull(Me.tableB3計價.數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set數量Null()
            Me(Me.tableB3計價.數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is附加名稱Null() As Boolean
            Return Me.IsNull(Me.tableB3計價.附加名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set附加名稱Null()
            Me(Me.tableB3計價.附加名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableB3計價.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableB3計價.順序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAB對應Row
        Inherits Global.System.Data.DataRow
        
        Private tablePAB對應 As PAB對應DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAB對應 = CType(Me.Table,PAB對應DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tablePAB對應.序Column),Integer)
            End Get
            Set
                Me(Me.tablePAB對應.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.PP序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 'PP序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PB序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.PB序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 'PB序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.PB序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 對應PB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.對應PBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '對應PB' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.對應PBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 階層數() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.階層數Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '階層數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.階層數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工群組() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.加工群組Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '加工群組' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.加工群組Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工項目() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.加工項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '加工項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.加工項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 規格限制() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.規格限制Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '規格限制' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.規格限制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數限制() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.磅數限制Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '磅數限制' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.磅數限制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價方式() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.計價方式Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '計價方式' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.計價方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分組() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePAB對應.分組Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PAB對應' 中資料行 '分組' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAB對應.分組Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1群組Row() As B1群組Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("B1_PAB")),B1群組Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("B1_PAB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2項目Row() As B2項目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("B2_PAB")),B2項目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("B2_PAB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPP序號Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.PP序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPP序號Null()
            Me(Me.tablePAB對應.PP序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPB序號Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.PB序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPB序號Null()
            Me(Me.tablePAB對應.PB序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tablePAB對應.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is對應PBNull() As Boolean
            Return Me.IsNull(Me.tablePAB對應.對應PBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set對應PBNull()
            Me(Me.tablePAB對應.對應PBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tablePAB對應.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.tablePAB對應.品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is階層數Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.階層數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set階層數Null()
            Me(Me.tablePAB對應.階層數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工群組Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.加工群組Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工群組Null()
            Me(Me.tablePAB對應.加工群組Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工項目Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.加工項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工項目Null()
            Me(Me.tablePAB對應.加工項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is規格限制Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.規格限制Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set規格限制Null()
            Me(Me.tablePAB對應.規格限制Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數限制Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.磅數限制Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數限制Null()
            Me(Me.tablePAB對應.磅數限制Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計價方式Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.計價方式Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計價方式Null()
            Me(Me.tablePAB對應.計價方式Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分組Null() As Boolean
            Return Me.IsNull(Me.tablePAB對應.分組Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分組Null()
            Me(Me.tablePAB對應.分組Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PB1群組Row
        Inherits Global.System.Data.DataRow
        
        Private tablePB1群組 As PB1群組DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePB1群組 = CType(Me.Table,PB1群組DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tablePB1群組.序號Column),Integer)
            End Get
            Set
                Me(Me.tablePB1群組.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tablePB1群組.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB1群組' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB1群組.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數限制() As String
            Get
                Try 
                    Return CType(Me(Me.tablePB1群組.磅數限制Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB1群組' 中資料行 '磅數限制' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB1群組.磅數限制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 規格限制() As String
            Get
                Try 
                    Return CType(Me(Me.tablePB1群組.規格限制Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB1群組' 中資料行 '規格限制' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB1群組.規格限制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價方式() As Byte
            Get
                Return CType(Me(Me.tablePB1群組.計價方式Column),Byte)
            End Get
            Set
                Me(Me.tablePB1群組.計價方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tablePB1群組.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB1群組' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB1群組.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePB1群組.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB1群組' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB1群組.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tablePB1群組.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tablePB1群組.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數限制Null() As Boolean
            Return Me.IsNull(Me.tablePB1群組.磅數限制Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數限制Null()
            Me(Me.tablePB1群組.磅數限制Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is規格限制Null() As Boolean
            Return Me.IsNull(Me.tablePB1群組.規格限制Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set規格限制Null()
            Me(Me.tablePB1群組.規格限制Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tablePB1群組.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tablePB1群組.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tablePB1群組.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tablePB1群組.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPB2項目Rows() As PB2項目Row()
            If (Me.Table.ChildRelations("PB1_PB2") Is Nothing) Then
                Return New PB2項目Row(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("PB1_PB2")),PB2項目Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PB2項目Row
        Inherits Global.System.Data.DataRow
        
        Private tablePB2項目 As PB2項目DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePB2項目 = CType(Me.Table,PB2項目DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tablePB2項目.序號Column),Integer)
            End Get
            Set
                Me(Me.tablePB2項目.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PB1序號() As Integer
            Get
                Return CType(Me(Me.tablePB2項目.PB1序號Column),Integer)
            End Get
            Set
                Me(Me.tablePB2項目.PB1序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Return CType(Me(Me.tablePB2項目.項目Column),String)
            End Get
            Set
                Me(Me.tablePB2項目.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價() As Decimal
            Get
                Return CType(Me(Me.tablePB2項目.單價Column),Decimal)
            End Get
            Set
                Me(Me.tablePB2項目.單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單位() As String
            Get
                Try 
                    Return CType(Me(Me.tablePB2項目.單位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB2項目' 中資料行 '單位' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB2項目.單位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價基數() As Integer
            Get
                Return CType(Me(Me.tablePB2項目.計價基數Column),Integer)
            End Get
            Set
                Me(Me.tablePB2項目.計價基數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本價() As Integer
            Get
                Return CType(Me(Me.tablePB2項目.基本價Column),Integer)
            End Get
            Set
                Me(Me.tablePB2項目.基本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 附加名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tablePB2項目.附加名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB2項目' 中資料行 '附加名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB2項目.附加名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 附加費用() As Integer
            Get
                Return CType(Me(Me.tablePB2項目.附加費用Column),Integer)
            End Get
            Set
                Me(Me.tablePB2項目.附加費用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePB2項目.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PB2項目' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePB2項目.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 會員免費() As Boolean
            Get
                Return CType(Me(Me.tablePB2項目.會員免費Column),Boolean)
            End Get
            Set
                Me(Me.tablePB2項目.會員免費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PB1群組Row() As PB1群組Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PB1_PB2")),PB1群組Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PB1_PB2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is單位Null() As Boolean
            Return Me.IsNull(Me.tablePB2項目.單位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set單位Null()
            Me(Me.tablePB2項目.單位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is附加名稱Null() As Boolean
            Return Me.IsNull(Me.tablePB2項目.附加名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set附加名稱Null()
            Me(Me.tablePB2項目.附加名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tablePB2項目.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tablePB2項目.順序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B1群組RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B1群組Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B1群組Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B1群組Row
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
    Public Class B2項目RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B2項目Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B2項目Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B2項目Row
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
    Public Class B3計價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B3計價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B3計價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B3計價Row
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
    Public Class PAB對應RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAB對應Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAB對應Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAB對應Row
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
    Public Class PB1群組RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PB1群組Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PB1群組Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PB1群組Row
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
    Public Class PB2項目RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PB2項目Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PB2項目Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PB2項目Row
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
