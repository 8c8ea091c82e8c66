'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds價目"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Private tableB1A一般牌價 As B1A一般牌價DataTable
    
    Private tableB2A面積牌價 As B2A面積牌價DataTable
    
    Private tableB3A紙張牌價 As B3A紙張牌價DataTable
    
    Private tableB4A印刷牌價 As B4A印刷牌價DataTable
    
    Private tableB5A裝訂牌價 As B5A裝訂牌價DataTable
    
    Private tableBYB科目折數 As BYB科目折數DataTable
    
    Private tableBXD紙張成本 As BXD紙張成本DataTable
    
    Private tableB0A製程科目 As B0A製程科目DataTable
    
    Private tableBYC牌價級數 As BYC牌價級數DataTable
    
    Private tableBXC成本級數 As BXC成本級數DataTable
    
    Private tableDV成本廠商 As DV成本廠商DataTable
    
    Private tableDV牌價成本 As DV牌價成本DataTable
    
    Private tableDV成本日期 As DV成本日期DataTable
    
    Private relationFK_B1A一般牌價_B0A製程科目 As Global.System.Data.DataRelation
    
    Private relationFK_B2A面積牌價_B0A製程科目 As Global.System.Data.DataRelation
    
    Private relationFK_B3A紙張牌價_B0A製程科目 As Global.System.Data.DataRelation
    
    Private relationFK_B4A印刷牌價_B0A製程科目 As Global.System.Data.DataRelation
    
    Private relationFK_B5A裝訂牌價_B0A製程科目 As Global.System.Data.DataRelation
    
    Private relationFK_BYB科目折數_B0A製程科目 As Global.System.Data.DataRelation
    
    Private relationBYC牌價級數_B1A一般牌價 As Global.System.Data.DataRelation
    
    Private relationBYC牌價級數_B2A面積牌價 As Global.System.Data.DataRelation
    
    Private relationBYC牌價級數_B4A印刷牌價 As Global.System.Data.DataRelation
    
    Private relationBYC牌價級數_B5A裝訂牌價 As Global.System.Data.DataRelation
    
    Private relationBYC牌價級數_B3A紙張牌價 As Global.System.Data.DataRelation
    
    Private relationBXC_B1A As Global.System.Data.DataRelation
    
    Private relationBXC_B2A As Global.System.Data.DataRelation
    
    Private relationBXC_B4A As Global.System.Data.DataRelation
    
    Private relationBXC_B5A As Global.System.Data.DataRelation
    
    Private relationBXD紙張成本_B3A紙張牌價 As Global.System.Data.DataRelation
    
    Private relationBXC_B3A As Global.System.Data.DataRelation
    
    Private relationB3A紙張牌價_DV牌價成本 As Global.System.Data.DataRelation
    
    Private relationDV1_DV2 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("B1A一般牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B1A一般牌價DataTable(ds.Tables("B1A一般牌價")))
            End If
            If (Not (ds.Tables("B2A面積牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B2A面積牌價DataTable(ds.Tables("B2A面積牌價")))
            End If
            If (Not (ds.Tables("B3A紙張牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B3A紙張牌價DataTable(ds.Tables("B3A紙張牌價")))
            End If
            If (Not (ds.Tables("B4A印刷牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B4A印刷牌價DataTable(ds.Tables("B4A印刷牌價")))
            End If
            If (Not (ds.Tables("B5A裝訂牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B5A裝訂牌價DataTable(ds.Tables("B5A裝訂牌價")))
            End If
            If (Not (ds.Tables("BYB科目折數")) Is Nothing) Then
                MyBase.Tables.Add(New BYB科目折數DataTable(ds.Tables("BYB科目折數")))
            End If
            If (Not (ds.Tables("BXD紙張成本")) Is Nothing) Then
                MyBase.Tables.Add(New BXD紙張成本DataTable(ds.Tables("BXD紙張成本")))
            End If
            If (Not (ds.Tables("B0A製程科目")) Is Nothing) Then
                MyBase.Tables.Add(New B0A製程科目DataTable(ds.Tables("B0A製程科目")))
            End If
            If (Not (ds.Tables("BYC牌價級數")) Is Nothing) Then
                MyBase.Tables.Add(New BYC牌價級數DataTable(ds.Tables("BYC牌價級數")))
            End If
            If (Not (ds.Tables("BXC成本級數")) Is Nothing) Then
                MyBase.Tables.Add(New BXC成本級數DataTable(ds.Tables("BXC成本級數")))
            End If
            If (Not (ds.Tables("DV成本廠商")) Is Nothing) Then
                MyBase.Tables.Add(New DV成本廠商DataTable(ds.Tables("DV成本廠商")))
            End If
            If (Not (ds.Tables("DV牌價成本")) Is Nothing) Then
                MyBase.Tables.Add(New DV牌價成本DataTable(ds.Tables("DV牌價成本")))
            End If
            If (Not (ds.Tables("DV成本日期")) Is Nothing) Then
                MyBase.Tables.Add(New DV成本日期DataTable(ds.Tables("DV成本日期")))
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
    Public ReadOnly Property B1A一般牌價() As B1A一般牌價DataTable
        Get
            Return Me.tableB1A一般牌價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B2A面積牌價() As B2A面積牌價DataTable
        Get
            Return Me.tableB2A面積牌價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B3A紙張牌價() As B3A紙張牌價DataTable
        Get
            Return Me.tableB3A紙張牌價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B4A印刷牌價() As B4A印刷牌價DataTable
        Get
            Return Me.tableB4A印刷牌價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B5A裝訂牌價() As B5A裝訂牌價DataTable
        Get
            Return Me.tableB5A裝訂牌價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BYB科目折數() As BYB科目折數DataTable
        Get
            Return Me.tableBYB科目折數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BXD紙張成本() As BXD紙張成本DataTable
        Get
            Return Me.tableBXD紙張成本
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B0A製程科目() As B0A製程科目DataTable
        Get
            Return Me.tableB0A製程科目
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BYC牌價級數() As BYC牌價級數DataTable
        Get
            Return Me.tableBYC牌價級數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BXC成本級數() As BXC成本級數DataTable
        Get
            Return Me.tableBXC成本級數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DV成本廠商() As DV成本廠商DataTable
        Get
            Return Me.tableDV成本廠商
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DV牌價成本() As DV牌價成本DataTable
        Get
            Return Me.tableDV牌價成本
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DV成本日期() As DV成本日期DataTable
        Get
            Return Me.tableDV成本日期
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
        Dim cln As Ds價目 = CType(MyBase.Clone,Ds價目)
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
            If (Not (ds.Tables("B1A一般牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B1A一般牌價DataTable(ds.Tables("B1A一般牌價")))
            End If
            If (Not (ds.Tables("B2A面積牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B2A面積牌價DataTable(ds.Tables("B2A面積牌價")))
            End If
            If (Not (ds.Tables("B3A紙張牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B3A紙張牌價DataTable(ds.Tables("B3A紙張牌價")))
            End If
            If (Not (ds.Tables("B4A印刷牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B4A印刷牌價DataTable(ds.Tables("B4A印刷牌價")))
            End If
            If (Not (ds.Tables("B5A裝訂牌價")) Is Nothing) Then
                MyBase.Tables.Add(New B5A裝訂牌價DataTable(ds.Tables("B5A裝訂牌價")))
            End If
            If (Not (ds.Tables("BYB科目折數")) Is Nothing) Then
                MyBase.Tables.Add(New BYB科目折數DataTable(ds.Tables("BYB科目折數")))
            End If
            If (Not (ds.Tables("BXD紙張成本")) Is Nothing) Then
                MyBase.Tables.Add(New BXD紙張成本DataTable(ds.Tables("BXD紙張成本")))
            End If
            If (Not (ds.Tables("B0A製程科目")) Is Nothing) Then
                MyBase.Tables.Add(New B0A製程科目DataTable(ds.Tables("B0A製程科目")))
            End If
            If (Not (ds.Tables("BYC牌價級數")) Is Nothing) Then
                MyBase.Tables.Add(New BYC牌價級數DataTable(ds.Tables("BYC牌價級數")))
            End If
            If (Not (ds.Tables("BXC成本級數")) Is Nothing) Then
                MyBase.Tables.Add(New BXC成本級數DataTable(ds.Tables("BXC成本級數")))
            End If
            If (Not (ds.Tables("DV成本廠商")) Is Nothing) Then
                MyBase.Tables.Add(New DV成本廠商DataTable(ds.Tables("DV成本廠商")))
            End If
            If (Not (ds.Tables("DV牌價成本")) Is Nothing) Then
                MyBase.Tables.Add(New DV牌價成本DataTable(ds.Tables("DV牌價成本")))
            End If
            If (Not (ds.Tables("DV成本日期")) Is Nothing) Then
                MyBase.Tables.Add(New DV成本日期DataTable(ds.Tables("DV成本日期")))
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
        Me.tableB1A一般牌價 = CType(MyBase.Tables("B1A一般牌價"),B1A一般牌價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB1A一般牌價) Is Nothing) Then
                Me.tableB1A一般牌價.InitVars
            End If
        End If
        Me.tableB2A面積牌價 = CType(MyBase.Tables("B2A面積牌價"),B2A面積牌價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB2A面積牌價) Is Nothing) Then
                Me.tableB2A面積牌價.InitVars
            End If
        End If
        Me.tableB3A紙張牌價 = CType(MyBase.Tables("B3A紙張牌價"),B3A紙張牌價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB3A紙張牌價) Is Nothing) Then
                Me.tableB3A紙張牌價.InitVars
            End If
        End If
        Me.tableB4A印刷牌價 = CType(MyBase.Tables("B4A印刷牌價"),B4A印刷牌價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB4A印刷牌價) Is Nothing) Then
                Me.tableB4A印刷牌價.InitVars
            End If
        End If
        Me.tableB5A裝訂牌價 = CType(MyBase.Tables("B5A裝訂牌價"),B5A裝訂牌價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB5A裝訂牌價) Is Nothing) Then
                Me.tableB5A裝訂牌價.InitVars
            End If
        End If
        Me.tableBYB科目折數 = CType(MyBase.Tables("BYB科目折數"),BYB科目折數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBYB科目折數) Is Nothing) Then
                Me.tableBYB科目折數.InitVars
            End If
        End If
        Me.tableBXD紙張成本 = CType(MyBase.Tables("BXD紙張成本"),BXD紙張成本DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBXD紙張成本) Is Nothing) Then
                Me.tableBXD紙張成本.InitVars
            End If
        End If
        Me.tableB0A製程科目 = CType(MyBase.Tables("B0A製程科目"),B0A製程科目DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB0A製程科目) Is Nothing) Then
                Me.tableB0A製程科目.InitVars
            End If
        End If
        Me.tableBYC牌價級數 = CType(MyBase.Tables("BYC牌價級數"),BYC牌價級數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBYC牌價級數) Is Nothing) Then
                Me.tableBYC牌價級數.InitVars
            End If
        End If
        Me.tableBXC成本級數 = CType(MyBase.Tables("BXC成本級數"),BXC成本級數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBXC成本級數) Is Nothing) Then
                Me.tableBXC成本級數.InitVars
            End If
        End If
        Me.tableDV成本廠商 = CType(MyBase.Tables("DV成本廠商"),DV成本廠商DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDV成本廠商) Is Nothing) Then
                Me.tableDV成本廠商.InitVars
            End If
        End If
        Me.tableDV牌價成本 = CType(MyBase.Tables("DV牌價成本"),DV牌價成本DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDV牌價成本) Is Nothing) Then
                Me.tableDV牌價成本.InitVars
            End If
        End If
        Me.tableDV成本日期 = CType(MyBase.Tables("DV成本日期"),DV成本日期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDV成本日期) Is Nothing) Then
                Me.tableDV成本日期.InitVars
            End If
        End If
        Me.relationFK_B1A一般牌價_B0A製程科目 = Me.Relations("FK_B1A一般牌價_B0A製程科目")
        Me.relationFK_B2A面積牌價_B0A製程科目 = Me.Relations("FK_B2A面積牌價_B0A製程科目")
        Me.relationFK_B3A紙張牌價_B0A製程科目 = Me.Relations("FK_B3A紙張牌價_B0A製程科目")
        Me.relationFK_B4A印刷牌價_B0A製程科目 = Me.Relations("FK_B4A印刷牌價_B0A製程科目")
        Me.relationFK_B5A裝訂牌價_B0A製程科目 = Me.Relations("FK_B5A裝訂牌價_B0A製程科目")
        Me.relationFK_BYB科目折數_B0A製程科目 = Me.Relations("FK_BYB科目折數_B0A製程科目")
        Me.relationBYC牌價級數_B1A一般牌價 = Me.Relations("BYC牌價級數_B1A一般牌價")
        Me.relationBYC牌價級數_B2A面積牌價 = Me.Relations("BYC牌價級數_B2A面積牌價")
        Me.relationBYC牌價級數_B4A印刷牌價 = Me.Relations("BYC牌價級數_B4A印刷牌價")
        Me.relationBYC牌價級數_B5A裝訂牌價 = Me.Relations("BYC牌價級數_B5A裝訂牌價")
        Me.relationBYC牌價級數_B3A紙張牌價 = Me.Relations("BYC牌價級數_B3A紙張牌價")
        Me.relationBXC_B1A = Me.Relations("BXC_B1A")
        Me.relationBXC_B2A = Me.Relations("BXC_B2A")
        Me.relationBXC_B4A = Me.Relations("BXC_B4A")
        Me.relationBXC_B5A = Me.Relations("BXC_B5A")
        Me.relationBXD紙張成本_B3A紙張牌價 = Me.Relations("BXD紙張成本_B3A紙張牌價")
        Me.relationBXC_B3A = Me.Relations("BXC_B3A")
        Me.relationB3A紙張牌價_DV牌價成本 = Me.Relations("B3A紙張牌價_DV牌價成本")
        Me.relationDV1_DV2 = Me.Relations("DV1_DV2")
    End Sub
    
End Class
