Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds印工"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Private tableP2機台 As P2機台DataTable
    
    Private tableP2機台參數 As P2機台參數DataTable
    
    Private tableP1印工參數 As P1印工參數DataTable
    
    Private tableP3班別 As P3班別DataTable
    
    Private tableP3班別參數 As P3班別參數DataTable
    
    Private tableX1人事 As X1人事DataTable
    
    Private tableX2人事參數 As X2人事參數DataTable
    
    Private tableW2印工班別 As W2印工班別DataTable
    
    Private tableW3印工明細 As W3印工明細DataTable
    
    Private tableB4C印刷 As B4C印刷DataTable
    
    Private tableB4C組別 As B4C組別DataTable
    
    Private tableVD班別統計 As VD班別統計DataTable
    
    Private tableB4C狀態 As B4C狀態DataTable
    
    Private tablePF印刷完工 As PF印刷完工DataTable
    
    Private relationP3_P2 As Global.System.Data.DataRelation
    
    Private relationP5_P4 As Global.System.Data.DataRelation
    
    Private relationX2_X1 As Global.System.Data.DataRelation
    
    Private relationB4C_組別 As Global.System.Data.DataRelation
    
    Private relationB4C_狀態 As Global.System.Data.DataRelation
    
    Private relationW3_W2 As Global.System.Data.DataRelation
    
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
        Me.InitExpressions()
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
            If (Not (ds.Tables("P2機台")) Is Nothing) Then
                MyBase.Tables.Add(New P2機台DataTable(ds.Tables("P2機台")))
            End If
            If (Not (ds.Tables("P2機台參數")) Is Nothing) Then
                MyBase.Tables.Add(New P2機台參數DataTable(ds.Tables("P2機台參數")))
            End If
            If (Not (ds.Tables("P1印工參數")) Is Nothing) Then
                MyBase.Tables.Add(New P1印工參數DataTable(ds.Tables("P1印工參數")))
            End If
            If (Not (ds.Tables("P3班別")) Is Nothing) Then
                MyBase.Tables.Add(New P3班別DataTable(ds.Tables("P3班別")))
            End If
            If (Not (ds.Tables("P3班別參數")) Is Nothing) Then
                MyBase.Tables.Add(New P3班別參數DataTable(ds.Tables("P3班別參數")))
            End If
            If (Not (ds.Tables("X1人事")) Is Nothing) Then
                MyBase.Tables.Add(New X1人事DataTable(ds.Tables("X1人事")))
            End If
            If (Not (ds.Tables("X2人事參數")) Is Nothing) Then
                MyBase.Tables.Add(New X2人事參數DataTable(ds.Tables("X2人事參數")))
            End If
            If (Not (ds.Tables("W2印工班別")) Is Nothing) Then
                MyBase.Tables.Add(New W2印工班別DataTable(ds.Tables("W2印工班別")))
            End If
            If (Not (ds.Tables("W3印工明細")) Is Nothing) Then
                MyBase.Tables.Add(New W3印工明細DataTable(ds.Tables("W3印工明細")))
            End If
            If (Not (ds.Tables("B4C印刷")) Is Nothing) Then
                MyBase.Tables.Add(New B4C印刷DataTable(ds.Tables("B4C印刷")))
            End If
            If (Not (ds.Tables("B4C組別")) Is Nothing) Then
                MyBase.Tables.Add(New B4C組別DataTable(ds.Tables("B4C組別")))
            End If
            If (Not (ds.Tables("VD班別統計")) Is Nothing) Then
                MyBase.Tables.Add(New VD班別統計DataTable(ds.Tables("VD班別統計")))
            End If
            If (Not (ds.Tables("B4C狀態")) Is Nothing) Then
                MyBase.Tables.Add(New B4C狀態DataTable(ds.Tables("B4C狀態")))
            End If
            If (Not (ds.Tables("PF印刷完工")) Is Nothing) Then
                MyBase.Tables.Add(New PF印刷完工DataTable(ds.Tables("PF印刷完工")))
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P2機台() As P2機台DataTable
        Get
            Return Me.tableP2機台
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P2機台參數() As P2機台參數DataTable
        Get
            Return Me.tableP2機台參數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P1印工參數() As P1印工參數DataTable
        Get
            Return Me.tableP1印工參數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P3班別() As P3班別DataTable
        Get
            Return Me.tableP3班別
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P3班別參數() As P3班別參數DataTable
        Get
            Return Me.tableP3班別參數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X1人事() As X1人事DataTable
        Get
            Return Me.tableX1人事
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X2人事參數() As X2人事參數DataTable
        Get
            Return Me.tableX2人事參數
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W2印工班別() As W2印工班別DataTable
        Get
            Return Me.tableW2印工班別
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W3印工明細() As W3印工明細DataTable
        Get
            Return Me.tableW3印工明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B4C印刷() As B4C印刷DataTable
        Get
            Return Me.tableB4C印刷
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B4C組別() As B4C組別DataTable
        Get
            Return Me.tableB4C組別
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VD班別統計() As VD班別統計DataTable
        Get
            Return Me.tableVD班別統計
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B4C狀態() As B4C狀態DataTable
        Get
            Return Me.tableB4C狀態
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PF印刷完工() As PF印刷完工DataTable
        Get
            Return Me.tablePF印刷完工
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
        Dim cln As Ds印工 = CType(MyBase.Clone,Ds印工)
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
            If (Not (ds.Tables("P2機台")) Is Nothing) Then
                MyBase.Tables.Add(New P2機台DataTable(ds.Tables("P2機台")))
            End If
            If (Not (ds.Tables("P2機台參數")) Is Nothing) Then
                MyBase.Tables.Add(New P2機台參數DataTable(ds.Tables("P2機台參數")))
            End If
            If (Not (ds.Tables("P1印工參數")) Is Nothing) Then
                MyBase.Tables.Add(New P1印工參數DataTable(ds.Tables("P1印工參數")))
            End If
            If (Not (ds.Tables("P3班別")) Is Nothing) Then
                MyBase.Tables.Add(New P3班別DataTable(ds.Tables("P3班別")))
            End If
            If (Not (ds.Tables("P3班別參數")) Is Nothing) Then
                MyBase.Tables.Add(New P3班別參數DataTable(ds.Tables("P3班別參數")))
            End If
            If (Not (ds.Tables("X1人事")) Is Nothing) Then
                MyBase.Tables.Add(New X1人事DataTable(ds.Tables("X1人事")))
            End If
            If (Not (ds.Tables("X2人事參數")) Is Nothing) Then
                MyBase.Tables.Add(New X2人事參數DataTable(ds.Tables("X2人事參數")))
            End If
            If (Not (ds.Tables("W2印工班別")) Is Nothing) Then
                MyBase.Tables.Add(New W2印工班別DataTable(ds.Tables("W2印工班別")))
            End If
            If (Not (ds.Tables("W3印工明細")) Is Nothing) Then
                MyBase.Tables.Add(New W3印工明細DataTable(ds.Tables("W3印工明細")))
            End If
            If (Not (ds.Tables("B4C印刷")) Is Nothing) Then
                MyBase.Tables.Add(New B4C印刷DataTable(ds.Tables("B4C印刷")))
            End If
            If (Not (ds.Tables("B4C組別")) Is Nothing) Then
                MyBase.Tables.Add(New B4C組別DataTable(ds.Tables("B4C組別")))
            End If
            If (Not (ds.Tables("VD班別統計")) Is Nothing) Then
                MyBase.Tables.Add(New VD班別統計DataTable(ds.Tables("VD班別統計")))
            End If
            If (Not (ds.Tables("B4C狀態")) Is Nothing) Then
                MyBase.Tables.Add(New B4C狀態DataTable(ds.Tables("B4C狀態")))
            End If
            If (Not (ds.Tables("PF印刷完工")) Is Nothing) Then
                MyBase.Tables.Add(New PF印刷完工DataTable(ds.Tables("PF印刷完工")))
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
        Me.tableP2機台 = CType(MyBase.Tables("P2機台"),P2機台DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP2機台) Is Nothing) Then
                Me.tableP2機台.InitVars
            End If
        End If
        Me.tableP2機台參數 = CType(MyBase.Tables("P2機台參數"),P2機台參數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP2機台參數) Is Nothing) Then
                Me.tableP2機台參數.InitVars
            End If
        End If
        Me.tableP1印工參數 = CType(MyBase.Tables("P1印工參數"),P1印工參數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP1印工參數) Is Nothing) Then
                Me.tableP1印工參數.InitVars
            End If
        End If
        Me.tableP3班別 = CType(MyBase.Tables("P3班別"),P3班別DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP3班別) Is Nothing) Then
                Me.tableP3班別.InitVars
            End If
        End If
        Me.tableP3班別參數 = CType(MyBase.Tables("P3班別參數"),P3班別參數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP3班別參數) Is Nothing) Then
                Me.tableP3班別參數.InitVars
            End If
        End If
        Me.tableX1人事 = CType(MyBase.Tables("X1人事"),X1人事DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX1人事) Is Nothing) Then
                Me.tableX1人事.InitVars
            End If
        End If
        Me.tableX2人事參數 = CType(MyBase.Tables("X2人事參數"),X2人事參數DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX2人事參數) Is Nothing) Then
                Me.tableX2人事參數.InitVars
            End If
        End If
        Me.tableW2印工班別 = CType(MyBase.Tables("W2印工班別"),W2印工班別DataTable)
        If (initTable = true) Then
            If (Not (Me.tableW2印工班別) Is Nothing) Then
                Me.tableW2印工班別.InitVars
            End If
        End If
        Me.tableW3印工明細 = CType(MyBase.Tables("W3印工明細"),W3印工明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableW3印工明細) Is Nothing) Then
                Me.tableW3印工明細.InitVars
            End If
        End If
        Me.tableB4C印刷 = CType(MyBase.Tables("B4C印刷"),B4C印刷DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB4C印刷) Is Nothing) Then
                Me.tableB4C印刷.InitVars
            End If
        End If
        Me.tableB4C組別 = CType(MyBase.Tables("B4C組別"),B4C組別DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB4C組別) Is Nothing) Then
                Me.tableB4C組別.InitVars
            End If
        End If
        Me.tableVD班別統計 = CType(MyBase.Tables("VD班別統計"),VD班別統計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVD班別統計) Is Nothing) Then
                Me.tableVD班別統計.InitVars
            End If
        End If
        Me.tableB4C狀態 = CType(MyBase.Tables("B4C狀態"),B4C狀態DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB4C狀態) Is Nothing) Then
                Me.tableB4C狀態.InitVars
            End If
        End If
        Me.tablePF印刷完工 = CType(MyBase.Tables("PF印刷完工"),PF印刷完工DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePF印刷完工) Is Nothing) Then
                Me.tablePF印刷完工.InitVars
            End If
        End If
        Me.relationP3_P2 = Me.Relations("P3_P2")
        Me.relationP5_P4 = Me.Relations("P5_P4")
        Me.relationX2_X1 = Me.Relations("X2_X1")
        Me.relationB4C_組別 = Me.Relations("B4C_組別")
        Me.relationB4C_狀態 = Me.Relations("B4C_狀態")
        Me.relationW3_W2 = Me.Relations("W3_W2")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds印工"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds印工.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableP2機台 = New P2機台DataTable()
        MyBase.Tables.Add(Me.tableP2機台)
        Me.tableP2機台參數 = New P2機台參數DataTable()
        MyBase.Tables.Add(Me.tableP2機台參數)
        Me.tableP1印工參數 = New P1印工參數DataTable(false)
        MyBase.Tables.Add(Me.tableP1印工參數)
        Me.tableP3班別 = New P3班別DataTable()
        MyBase.Tables.Add(Me.tableP3班別)
        Me.tableP3班別參數 = New P3班別參數DataTable()
        MyBase.Tables.Add(Me.tableP3班別參數)
        Me.tableX1人事 = New X1人事DataTable()
        MyBase.Tables.Add(Me.tableX1人事)
        Me.tableX2人事參數 = New X2人事參數DataTable()
        MyBase.Tables.Add(Me.tableX2人事參數)
        Me.tableW2印工班別 = New W2印工班別DataTable(false)
        MyBase.Tables.Add(Me.tableW2印工班別)
        Me.tableW3印工明細 = New W3印工明細DataTable(false)
        MyBase.Tables.Add(Me.tableW3印工明細)
        Me.tableB4C印刷 = New B4C印刷DataTable()
        MyBase.Tables.Add(Me.tableB4C印刷)
        Me.tableB4C組別 = New B4C組別DataTable(false)
        MyBase.Tables.Add(Me.tableB4C組別)
        Me.tableVD班別統計 = New VD班別統計DataTable()
        MyBase.Tables.Add(Me.tableVD班別統計)
        Me.tableB4C狀態 = New B4C狀態DataTable(false)
        MyBase.Tables.Add(Me.tableB4C狀態)
        Me.tablePF印刷完工 = New PF印刷完工DataTable()
        MyBase.Tables.Add(Me.tablePF印刷完工)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("P3_P2", New Global.System.Data.DataColumn() {Me.tableP2機台.序Column}, New Global.System.Data.DataColumn() {Me.tableP2機台參數.機台序號Column})
        Me.tableP2機台參數.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("P5_P4", New Global.System.Data.DataColumn() {Me.tableP3班別.序Column}, New Global.System.Data.DataColumn() {Me.tableP3班別參數.班別序號Column})
        Me.tableP3班別參數.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationP3_P2 = New Global.System.Data.DataRelation("P3_P2", New Global.System.Data.DataColumn() {Me.tableP2機台.序Column}, New Global.System.Data.DataColumn() {Me.tableP2機台參數.機台序號Column}, false)
        Me.Relations.Add(Me.relationP3_P2)
        Me.relationP5_P4 = New Global.System.Data.DataRelation("P5_P4", New Global.System.Data.DataColumn() {Me.tableP3班別.序Column}, New Global.System.Data.DataColumn() {Me.tableP3班別參數.班別序號Column}, false)
        Me.Relations.Add(Me.relationP5_P4)
        Me.relationX2_X1 = New Global.System.Data.DataRelation("X2_X1", New Global.System.Data.DataColumn() {Me.tableX1人事.序Column}, New Global.System.Data.DataColumn() {Me.tableX2人事參數.人事序號Column}, false)
        Me.Relations.Add(Me.relationX2_X1)
        Me.relationB4C_組別 = New Global.System.Data.DataRelation("B4C_組別", New Global.System.Data.DataColumn() {Me.tableB4C印刷.印刷序號Column}, New Global.System.Data.DataColumn() {Me.tableB4C組別.印刷序號Column}, false)
        Me.Relations.Add(Me.relationB4C_組別)
        Me.relationB4C_狀態 = New Global.System.Data.DataRelation("B4C_狀態", New Global.System.Data.DataColumn() {Me.tableB4C印刷.印刷序號Column}, New Global.System.Data.DataColumn() {Me.tableB4C狀態.印刷序號Column}, false)
        Me.Relations.Add(Me.relationB4C_狀態)
        Me.relationW3_W2 = New Global.System.Data.DataRelation("W3_W2", New Global.System.Data.DataColumn() {Me.tableW2印工班別.印工序號Column}, New Global.System.Data.DataColumn() {Me.tableW3印工明細.印工序號Column}, false)
        Me.Relations.Add(Me.relationW3_W2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP2機台() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP2機台參數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP1印工參數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP3班別() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeP3班別參數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX1人事() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX2人事參數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeW2印工班別() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeW3印工明細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB4C印刷() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB4C組別() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVD班別統計() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB4C狀態() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePF印刷完工() As Boolean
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
        Dim ds As Ds印工 = New Ds印工()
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
    
End Class
