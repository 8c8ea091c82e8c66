'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds選單"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Private tableX11客戶 As X11客戶DataTable
    
    Private tableX32鄉鎮 As X32鄉鎮DataTable
    
    Private tableX21廠商 As X21廠商DataTable
    
    Private tableX12送貨 As X12送貨DataTable
    
    Private tableX01人事 As X01人事DataTable
    
    Private table規格尺寸 As 規格尺寸DataTable
    
    Private table預設項目 As 預設項目DataTable
    
    Private table客戶等級 As 客戶等級DataTable
    
    Private table送貨方式 As 送貨方式DataTable
    
    Private tableX04職務 As X04職務DataTable
    
    Private table大圖標示 As 大圖標示DataTable
    
    Private table印刷方式 As 印刷方式DataTable
    
    Private relationFK_X12送貨地點_X11客戶資料 As Global.System.Data.DataRelation
    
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
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("X11客戶")) Is Nothing) Then
                MyBase.Tables.Add(New X11客戶DataTable(ds.Tables("X11客戶")))
            End If
            If (Not (ds.Tables("X32鄉鎮")) Is Nothing) Then
                MyBase.Tables.Add(New X32鄉鎮DataTable(ds.Tables("X32鄉鎮")))
            End If
            If (Not (ds.Tables("X21廠商")) Is Nothing) Then
                MyBase.Tables.Add(New X21廠商DataTable(ds.Tables("X21廠商")))
            End If
            If (Not (ds.Tables("X12送貨")) Is Nothing) Then
                MyBase.Tables.Add(New X12送貨DataTable(ds.Tables("X12送貨")))
            End If
            If (Not (ds.Tables("X01人事")) Is Nothing) Then
                MyBase.Tables.Add(New X01人事DataTable(ds.Tables("X01人事")))
            End If
            If (Not (ds.Tables("規格尺寸")) Is Nothing) Then
                MyBase.Tables.Add(New 規格尺寸DataTable(ds.Tables("規格尺寸")))
            End If
            If (Not (ds.Tables("預設項目")) Is Nothing) Then
                MyBase.Tables.Add(New 預設項目DataTable(ds.Tables("預設項目")))
            End If
            If (Not (ds.Tables("客戶等級")) Is Nothing) Then
                MyBase.Tables.Add(New 客戶等級DataTable(ds.Tables("客戶等級")))
            End If
            If (Not (ds.Tables("送貨方式")) Is Nothing) Then
                MyBase.Tables.Add(New 送貨方式DataTable(ds.Tables("送貨方式")))
            End If
            If (Not (ds.Tables("X04職務")) Is Nothing) Then
                MyBase.Tables.Add(New X04職務DataTable(ds.Tables("X04職務")))
            End If
            If (Not (ds.Tables("大圖標示")) Is Nothing) Then
                MyBase.Tables.Add(New 大圖標示DataTable(ds.Tables("大圖標示")))
            End If
            If (Not (ds.Tables("印刷方式")) Is Nothing) Then
                MyBase.Tables.Add(New 印刷方式DataTable(ds.Tables("印刷方式")))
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
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X11客戶() As X11客戶DataTable
        Get
            Return Me.tableX11客戶
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X32鄉鎮() As X32鄉鎮DataTable
        Get
            Return Me.tableX32鄉鎮
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X21廠商() As X21廠商DataTable
        Get
            Return Me.tableX21廠商
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X12送貨() As X12送貨DataTable
        Get
            Return Me.tableX12送貨
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X01人事() As X01人事DataTable
        Get
            Return Me.tableX01人事
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 規格尺寸() As 規格尺寸DataTable
        Get
            Return Me.table規格尺寸
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 預設項目() As 預設項目DataTable
        Get
            Return Me.table預設項目
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 客戶等級() As 客戶等級DataTable
        Get
            Return Me.table客戶等級
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 送貨方式() As 送貨方式DataTable
        Get
            Return Me.table送貨方式
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X04職務() As X04職務DataTable
        Get
            Return Me.tableX04職務
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 大圖標示() As 大圖標示DataTable
        Get
            Return Me.table大圖標示
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 印刷方式() As 印刷方式DataTable
        Get
            Return Me.table印刷方式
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
        Dim cln As Ds選單 = CType(MyBase.Clone,Ds選單)
        cln.InitVars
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
            If (Not (ds.Tables("X11客戶")) Is Nothing) Then
                MyBase.Tables.Add(New X11客戶DataTable(ds.Tables("X11客戶")))
            End If
            If (Not (ds.Tables("X32鄉鎮")) Is Nothing) Then
                MyBase.Tables.Add(New X32鄉鎮DataTable(ds.Tables("X32鄉鎮")))
            End If
            If (Not (ds.Tables("X21廠商")) Is Nothing) Then
                MyBase.Tables.Add(New X21廠商DataTable(ds.Tables("X21廠商")))
            End If
            If (Not (ds.Tables("X12送貨")) Is Nothing) Then
                MyBase.Tables.Add(New X12送貨DataTable(ds.Tables("X12送貨")))
            End If
            If (Not (ds.Tables("X01人事")) Is Nothing) Then
                MyBase.Tables.Add(New X01人事DataTable(ds.Tables("X01人事")))
            End If
            If (Not (ds.Tables("規格尺寸")) Is Nothing) Then
                MyBase.Tables.Add(New 規格尺寸DataTable(ds.Tables("規格尺寸")))
            End If
            If (Not (ds.Tables("預設項目")) Is Nothing) Then
                MyBase.Tables.Add(New 預設項目DataTable(ds.Tables("預設項目")))
            End If
            If (Not (ds.Tables("客戶等級")) Is Nothing) Then
                MyBase.Tables.Add(New 客戶等級DataTable(ds.Tables("客戶等級")))
            End If
            If (Not (ds.Tables("送貨方式")) Is Nothing) Then
                MyBase.Tables.Add(New 送貨方式DataTable(ds.Tables("送貨方式")))
            End If
            If (Not (ds.Tables("X04職務")) Is Nothing) Then
                MyBase.Tables.Add(New X04職務DataTable(ds.Tables("X04職務")))
            End If
            If (Not (ds.Tables("大圖標示")) Is Nothing) Then
                MyBase.Tables.Add(New 大圖標示DataTable(ds.Tables("大圖標示")))
            End If
            If (Not (ds.Tables("印刷方式")) Is Nothing) Then
                MyBase.Tables.Add(New 印刷方式DataTable(ds.Tables("印刷方式")))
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
        Me.tableX11客戶 = CType(MyBase.Tables("X11客戶"),X11客戶DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX11客戶) Is Nothing) Then
                Me.tableX11客戶.InitVars
            End If
        End If
        Me.tableX32鄉鎮 = CType(MyBase.Tables("X32鄉鎮"),X32鄉鎮DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX32鄉鎮) Is Nothing) Then
                Me.tableX32鄉鎮.InitVars
            End If
        End If
        Me.tableX21廠商 = CType(MyBase.Tables("X21廠商"),X21廠商DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX21廠商) Is Nothing) Then
                Me.tableX21廠商.InitVars
            End If
        End If
        Me.tableX12送貨 = CType(MyBase.Tables("X12送貨"),X12送貨DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX12送貨) Is Nothing) Then
                Me.tableX12送貨.InitVars
            End If
        End If
        Me.tableX01人事 = CType(MyBase.Tables("X01人事"),X01人事DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX01人事) Is Nothing) Then
                Me.tableX01人事.InitVars
            End If
        End If
        Me.table規格尺寸 = CType(MyBase.Tables("規格尺寸"),規格尺寸DataTable)
        If (initTable = true) Then
            If (Not (Me.table規格尺寸) Is Nothing) Then
                Me.table規格尺寸.InitVars
            End If
        End If
        Me.table預設項目 = CType(MyBase.Tables("預設項目"),預設項目DataTable)
        If (initTable = true) Then
            If (Not (Me.table預設項目) Is Nothing) Then
                Me.table預設項目.InitVars
            End If
        End If
        Me.table客戶等級 = CType(MyBase.Tables("客戶等級"),客戶等級DataTable)
        If (initTable = true) Then
            If (Not (Me.table客戶等級) Is Nothing) Then
                Me.table客戶等級.InitVars
            End If
        End If
        Me.table送貨方式 = CType(MyBase.Tables("送貨方式"),送貨方式DataTable)
        If (initTable = true) Then
            If (Not (Me.table送貨方式) Is Nothing) Then
                Me.table送貨方式.InitVars
            End If
        End If
        Me.tableX04職務 = CType(MyBase.Tables("X04職務"),X04職務DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX04職務) Is Nothing) Then
                Me.tableX04職務.InitVars
            End If
        End If
        Me.table大圖標示 = CType(MyBase.Tables("大圖標示"),大圖標示DataTable)
        If (initTable = true) Then
            If (Not (Me.table大圖標示) Is Nothing) Then
                Me.table大圖標示.InitVars
            End If
        End If
        Me.table印刷方式 = CType(MyBase.Tables("印刷方式"),印刷方式DataTable)
        If (initTable = true) Then
            If (Not (Me.table印刷方式) Is Nothing) Then
                Me.table印刷方式.InitVars
            End If
        End If
        Me.relationFK_X12送貨地點_X11客戶資料 = Me.Relations("FK_X12送貨地點_X11客戶資料")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds選單"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds選單.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableX11客戶 = New X11客戶DataTable()
        MyBase.Tables.Add(Me.tableX11客戶)
        Me.tableX32鄉鎮 = New X32鄉鎮DataTable()
        MyBase.Tables.Add(Me.tableX32鄉鎮)
        Me.tableX21廠商 = New X21廠商DataTable()
        MyBase.Tables.Add(Me.tableX21廠商)
        Me.tableX12送貨 = New X12送貨DataTable()
        MyBase.Tables.Add(Me.tableX12送貨)
        Me.tableX01人事 = New X01人事DataTable()
        MyBase.Tables.Add(Me.tableX01人事)
        Me.table規格尺寸 = New 規格尺寸DataTable()
        MyBase.Tables.Add(Me.table規格尺寸)
        Me.table預設項目 = New 預設項目DataTable()
        MyBase.Tables.Add(Me.table預設項目)
        Me.table客戶等級 = New 客戶等級DataTable()
        MyBase.Tables.Add(Me.table客戶等級)
        Me.table送貨方式 = New 送貨方式DataTable()
        MyBase.Tables.Add(Me.table送貨方式)
        Me.tableX04職務 = New X04職務DataTable()
        MyBase.Tables.Add(Me.tableX04職務)
        Me.table大圖標示 = New 大圖標示DataTable()
        MyBase.Tables.Add(Me.table大圖標示)
        Me.table印刷方式 = New 印刷方式DataTable()
        MyBase.Tables.Add(Me.table印刷方式)
        Me.relationFK_X12送貨地點_X11客戶資料 = New Global.System.Data.DataRelation("FK_X12送貨地點_X11客戶資料", New Global.System.Data.DataColumn() {Me.tableX11客戶.客戶代號Column}, New Global.System.Data.DataColumn() {Me.tableX12送貨.客戶代號Column}, false)
        Me.Relations.Add(Me.relationFK_X12送貨地點_X11客戶資料)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX11客戶() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX32鄉鎮() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX21廠商() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX12送貨() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX01人事() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize規格尺寸() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize預設項目() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize客戶等級() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize送貨方式() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX04職務() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize大圖標示() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize印刷方式() As Boolean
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
        Dim ds As Ds選單 = New Ds選單()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X11客戶DataTable
        Inherits Global.System.Data.TypedTableBase(Of X11客戶Row)
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column客戶分類 As Global.System.Data.DataColumn
        
        Private column接洽人員 As Global.System.Data.DataColumn
        
        Private column營業稅別 As Global.System.Data.DataColumn
        
        Private column客戶等級 As Global.System.Data.DataColumn
        
        Private column等級代碼 As Global.System.Data.DataColumn
        
        Private column等級名稱 As Global.System.Data.DataColumn
        
        Private column結帳方式 As Global.System.Data.DataColumn
        
        Private column結帳日 As Global.System.Data.DataColumn
        
        Private column不印單價 As Global.System.Data.DataColumn
        
        Private column暫停交易 As Global.System.Data.DataColumn
        
        Private column牌價等級 As Global.System.Data.DataColumn
        
        Private column帳款幣別 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X11客戶"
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
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶分類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶分類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 接洽人員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接洽人員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 營業稅別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column營業稅別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 等級代碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級代碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 等級名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 結帳方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column結帳方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 結帳日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column結帳日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 不印單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不印單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 暫停交易Column() As Global.System.Data.DataColumn
            Get
                Return Me.column暫停交易
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 牌價等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column牌價等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 帳款幣別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳款幣別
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X11客戶Row
            Get
                Return CType(Me.Rows(index),X11客戶Row)
            End Get
        End Property
        
        Public Event X11客戶RowChanging As X11客戶RowChangeEventHandler
        
        Public Event X11客戶RowChanged As X11客戶RowChangeEventHandler
        
        Public Event X11客戶RowDeleting As X11客戶RowChangeEventHandler
        
        Public Event X11客戶RowDeleted As X11客戶RowChangeEventHandler
        
    End Class
    
End Class
