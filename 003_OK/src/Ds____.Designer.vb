Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("Ds合版價目"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
 Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet

    Private tablePA1主階 As PA1主階DataTable

    Private tablePA2尾階 As PA2尾階DataTable

    Private tablePP印品 As PP印品DataTable

    Private tablePA3價格 As PA3價格DataTable

    Private tablePA4價格 As PA4價格DataTable

    Private tableVPP明細 As VPP明細DataTable

    Private tablevsp_Select印品紙重磅數 As vsp_Select印品紙重磅數DataTable

    Private relationPP_PP As Global.System.Data.DataRelation

    Private relationPA1_PP As Global.System.Data.DataRelation

    Private relationPA2_PP As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
        Me.InitExpressions()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions()
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PA1主階")) Is Nothing) Then
                MyBase.Tables.Add(New PA1主階DataTable(ds.Tables("PA1主階")))
            End If
            If (Not (ds.Tables("PA2尾階")) Is Nothing) Then
                MyBase.Tables.Add(New PA2尾階DataTable(ds.Tables("PA2尾階")))
            End If
            If (Not (ds.Tables("PP印品")) Is Nothing) Then
                MyBase.Tables.Add(New PP印品DataTable(ds.Tables("PP印品")))
            End If
            If (Not (ds.Tables("PA3價格")) Is Nothing) Then
                MyBase.Tables.Add(New PA3價格DataTable(ds.Tables("PA3價格")))
            End If
            If (Not (ds.Tables("PA4價格")) Is Nothing) Then
                MyBase.Tables.Add(New PA4價格DataTable(ds.Tables("PA4價格")))
            End If
            If (Not (ds.Tables("VPP明細")) Is Nothing) Then
                MyBase.Tables.Add(New VPP明細DataTable(ds.Tables("VPP明細")))
            End If
            If (Not (ds.Tables("vsp_Select印品紙重磅數")) Is Nothing) Then
                MyBase.Tables.Add(New vsp_Select印品紙重磅數DataTable(ds.Tables("vsp_Select印品紙重磅數")))
            End If
            Me.DataSetName = ds.DataSetName

            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PA1主階() As PA1主階DataTable
        Get
            Return Me.tablePA1主階
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PA2尾階() As PA2尾階DataTable
        Get
            Return Me.tablePA2尾階
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PP印品() As PP印品DataTable
        Get
            Return Me.tablePP印品
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PA3價格() As PA3價格DataTable
        Get
            Return Me.tablePA3價格
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PA4價格() As PA4價格DataTable
        Get
            Return Me.tablePA4價格
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VPP明細() As VPP明細DataTable
        Get
            Return Me.tableVPP明細
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property vsp_Select印品紙重磅數() As vsp_Select印品紙重磅數DataTable
        Get
            Return Me.tablevsp_Select印品紙重磅數
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Ds合版價目 = CType(MyBase.Clone, Ds合版價目)
        cln.InitVars()
        cln.InitExpressions()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("PA1主階")) Is Nothing) Then
                MyBase.Tables.Add(New PA1主階DataTable(ds.Tables("PA1主階")))
            End If
            If (Not (ds.Tables("PA2尾階")) Is Nothing) Then
                MyBase.Tables.Add(New PA2尾階DataTable(ds.Tables("PA2尾階")))
            End If
            If (Not (ds.Tables("PP印品")) Is Nothing) Then
                MyBase.Tables.Add(New PP印品DataTable(ds.Tables("PP印品")))
            End If
            If (Not (ds.Tables("PA3價格")) Is Nothing) Then
                MyBase.Tables.Add(New PA3價格DataTable(ds.Tables("PA3價格")))
            End If
            If (Not (ds.Tables("PA4價格")) Is Nothing) Then
                MyBase.Tables.Add(New PA4價格DataTable(ds.Tables("PA4價格")))
            End If
            If (Not (ds.Tables("VPP明細")) Is Nothing) Then
                MyBase.Tables.Add(New VPP明細DataTable(ds.Tables("VPP明細")))
            End If
            If (Not (ds.Tables("vsp_Select印品紙重磅數")) Is Nothing) Then
                MyBase.Tables.Add(New vsp_Select印品紙重磅數DataTable(ds.Tables("vsp_Select印品紙重磅數")))
            End If
            Me.DataSetName = ds.DataSetName

            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePA1主階 = CType(MyBase.Tables("PA1主階"), PA1主階DataTable)
        If (initTable = True) Then
            If (Not (Me.tablePA1主階) Is Nothing) Then
                Me.tablePA1主階.InitVars()
            End If
        End If
        Me.tablePA2尾階 = CType(MyBase.Tables("PA2尾階"), PA2尾階DataTable)
        If (initTable = True) Then
            If (Not (Me.tablePA2尾階) Is Nothing) Then
                Me.tablePA2尾階.InitVars()
            End If
        End If
        Me.tablePP印品 = CType(MyBase.Tables("PP印品"), PP印品DataTable)
        If (initTable = True) Then
            If (Not (Me.tablePP印品) Is Nothing) Then
                Me.tablePP印品.InitVars()
            End If
        End If
        Me.tablePA3價格 = CType(MyBase.Tables("PA3價格"), PA3價格DataTable)
        If (initTable = True) Then
            If (Not (Me.tablePA3價格) Is Nothing) Then
                Me.tablePA3價格.InitVars()
            End If
        End If
        Me.tablePA4價格 = CType(MyBase.Tables("PA4價格"), PA4價格DataTable)
        If (initTable = True) Then
            If (Not (Me.tablePA4價格) Is Nothing) Then
                Me.tablePA4價格.InitVars()
            End If
        End If
        Me.tableVPP明細 = CType(MyBase.Tables("VPP明細"), VPP明細DataTable)
        If (initTable = True) Then
            If (Not (Me.tableVPP明細) Is Nothing) Then
                Me.tableVPP明細.InitVars()
            End If
        End If
        Me.tablevsp_Select印品紙重磅數 = CType(MyBase.Tables("vsp_Select印品紙重磅數"), vsp_Select印品紙重磅數DataTable)
        If (initTable = True) Then
            If (Not (Me.tablevsp_Select印品紙重磅數) Is Nothing) Then
                Me.tablevsp_Select印品紙重磅數.InitVars()
            End If
        End If
        Me.relationPP_PP = Me.Relations("PP_PP")
        Me.relationPA1_PP = Me.Relations("PA1_PP")
        Me.relationPA2_PP = Me.Relations("PA2_PP")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "Ds合版價目"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds合版價目.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePA1主階 = New PA1主階DataTable
        MyBase.Tables.Add(Me.tablePA1主階)
        Me.tablePA2尾階 = New PA2尾階DataTable
        MyBase.Tables.Add(Me.tablePA2尾階)
        Me.tablePP印品 = New PP印品DataTable(False)
        MyBase.Tables.Add(Me.tablePP印品)
        Me.tablePA3價格 = New PA3價格DataTable
        MyBase.Tables.Add(Me.tablePA3價格)
        Me.tablePA4價格 = New PA4價格DataTable
        MyBase.Tables.Add(Me.tablePA4價格)
        Me.tableVPP明細 = New VPP明細DataTable
        MyBase.Tables.Add(Me.tableVPP明細)
        Me.tablevsp_Select印品紙重磅數 = New vsp_Select印品紙重磅數DataTable
        MyBase.Tables.Add(Me.tablevsp_Select印品紙重磅數)
        Me.relationPP_PP = New Global.System.Data.DataRelation("PP_PP", New Global.System.Data.DataColumn() {Me.tablePP印品.階層SColumn}, New Global.System.Data.DataColumn() {Me.tablePP印品.父階層SColumn}, False)
        Me.Relations.Add(Me.relationPP_PP)
        Me.relationPA1_PP = New Global.System.Data.DataRelation("PA1_PP", New Global.System.Data.DataColumn() {Me.tablePA1主階.PP序號Column}, New Global.System.Data.DataColumn() {Me.tablePP印品.序號Column}, False)
        Me.Relations.Add(Me.relationPA1_PP)
        Me.relationPA2_PP = New Global.System.Data.DataRelation("PA2_PP", New Global.System.Data.DataColumn() {Me.tablePA2尾階.PP序號Column}, New Global.System.Data.DataColumn() {Me.tablePP印品.序號Column}, False)
        Me.Relations.Add(Me.relationPA2_PP)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePA1主階() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePA2尾階() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePP印品() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePA3價格() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePA4價格() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeVPP明細() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializevsp_Select印品紙重磅數() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Ds合版價目 = New Ds合版價目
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitExpressions()
        Me.PP印品.公版Column.Expression = "parent(PA1_PP).公版"
        Me.PP印品.大圖Column.Expression = "parent(PA1_PP).大圖"
        Me.PP印品.筆數Column.Expression = "count(child.序號)"
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
    Global.System.Serializable(), _
    Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PA1主階DataTable
        Inherits Global.System.Data.TypedTableBase(Of PA1主階Row)

        Private columnPP序號 As Global.System.Data.DataColumn

        Private column單位 As Global.System.Data.DataColumn

        Private column任意數量 As Global.System.Data.DataColumn

        Private column價格表 As Global.System.Data.DataColumn

        Private column價格區分 As Global.System.Data.DataColumn

        Private column類型 As Global.System.Data.DataColumn

        Private column免運費 As Global.System.Data.DataColumn

        Private column說明 As Global.System.Data.DataColumn

        Private column點數 As Global.System.Data.DataColumn

        Private column價格位數 As Global.System.Data.DataColumn

        Private column價格取捨 As Global.System.Data.DataColumn

        Private column公版 As Global.System.Data.DataColumn

        Private column大圖 As Global.System.Data.DataColumn

        Private column基本才 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "PA1主階"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PP序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP序號
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 單位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單位
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 任意數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column任意數量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 價格表Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格表
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 價格區分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格區分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 類型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column類型
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 免運費Column() As Global.System.Data.DataColumn
            Get
                Return Me.column免運費
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column說明
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 點數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column點數
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 價格位數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格位數
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 價格取捨Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格取捨
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 公版Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公版
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 大圖Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大圖
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 基本才Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本才
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PA1主階Row
            Get
                Return CType(Me.Rows(index), PA1主階Row)
            End Get
        End Property

        Public Event PA1主階RowChanging As PA1主階RowChangeEventHandler

        Public Event PA1主階RowChanged As PA1主階RowChangeEventHandler

        Public Event PA1主階RowDeleting As PA1主階RowChangeEventHandler

        Public Event PA1主階RowDeleted As PA1主階RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPA1主階Row(ByVal row As PA1主階Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPA1主階Row(ByVal PP序號 As Integer, ByVal 單位 As String, ByVal 任意數量 As Boolean, ByVal 價格表 As Byte, ByVal 價格區分 As Byte, ByVal 類型 As Byte, ByVal 免運費 As Boolean, ByVal 說明 As String, ByVal 點數 As Decimal, ByVal 價格位數 As Integer, ByVal 價格取捨 As Byte, ByVal 公版 As Boolean, ByVal 大圖 As Boolean, ByVal 基本才 As Integer) As PA1主階Row
            Dim rowPA1主階Row As PA1主階Row = CType(Me.NewRow, PA1主階Row)
            Dim columnValuesArray() As Object = New Object() {PP序號, 單位, 任意數量, 價格表, 價格區分, 類型, 免運費, 說明, 點數, 價格位數, 價格取捨, 公版, 大圖, 基本才}
            rowPA1主階Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPA1主階Row)
            Return rowPA1主階Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByPP序號(ByVal PP序號 As Integer) As PA1主階Row
            Return CType(Me.Rows.Find(New Object() {PP序號}), PA1主階Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PA1主階DataTable = CType(MyBase.Clone, PA1主階DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PA1主階DataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.column單位 = MyBase.Columns("單位")
            Me.column任意數量 = MyBase.Columns("任意數量")
            Me.column價格表 = MyBase.Columns("價格表")
            Me.column價格區分 = MyBase.Columns("價格區分")
            Me.column類型 = MyBase.Columns("類型")
            Me.column免運費 = MyBase.Columns("免運費")
            Me.column說明 = MyBase.Columns("說明")
            Me.column點數 = MyBase.Columns("點數")
            Me.column價格位數 = MyBase.Columns("價格位數")
            Me.column價格取捨 = MyBase.Columns("價格取捨")
            Me.column公版 = MyBase.Columns("公版")
            Me.column大圖 = MyBase.Columns("大圖")
            Me.column基本才 = MyBase.Columns("基本才")
        End Sub

    End Class

End Class
