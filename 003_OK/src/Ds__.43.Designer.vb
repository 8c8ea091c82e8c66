Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds印刷"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class Ds印刷
    Inherits Global.System.Data.DataSet
    
    Private tableV4G印刷統計 As V4G印刷統計DataTable
    
    Private tableB4C印刷版到 As B4C印刷版到DataTable
    
    Private tableB0C版紙付印 As B0C版紙付印DataTable
    
    Private tableV0印刷明細 As V0印刷明細DataTable
    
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
            If (Not (ds.Tables("V4G印刷統計")) Is Nothing) Then
                MyBase.Tables.Add(New V4G印刷統計DataTable(ds.Tables("V4G印刷統計")))
            End If
            If (Not (ds.Tables("B4C印刷版到")) Is Nothing) Then
                MyBase.Tables.Add(New B4C印刷版到DataTable(ds.Tables("B4C印刷版到")))
            End If
            If (Not (ds.Tables("B0C版紙付印")) Is Nothing) Then
                MyBase.Tables.Add(New B0C版紙付印DataTable(ds.Tables("B0C版紙付印")))
            End If
            If (Not (ds.Tables("V0印刷明細")) Is Nothing) Then
                MyBase.Tables.Add(New V0印刷明細DataTable(ds.Tables("V0印刷明細")))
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
    Public ReadOnly Property V4G印刷統計() As V4G印刷統計DataTable
        Get
            Return Me.tableV4G印刷統計
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B4C印刷版到() As B4C印刷版到DataTable
        Get
            Return Me.tableB4C印刷版到
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B0C版紙付印() As B0C版紙付印DataTable
        Get
            Return Me.tableB0C版紙付印
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V0印刷明細() As V0印刷明細DataTable
        Get
            Return Me.tableV0印刷明細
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
        Dim cln As Ds印刷 = CType(MyBase.Clone,Ds印刷)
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
            If (Not (ds.Tables("V4G印刷統計")) Is Nothing) Then
                MyBase.Tables.Add(New V4G印刷統計DataTable(ds.Tables("V4G印刷統計")))
            End If
            If (Not (ds.Tables("B4C印刷版到")) Is Nothing) Then
                MyBase.Tables.Add(New B4C印刷版到DataTable(ds.Tables("B4C印刷版到")))
            End If
            If (Not (ds.Tables("B0C版紙付印")) Is Nothing) Then
                MyBase.Tables.Add(New B0C版紙付印DataTable(ds.Tables("B0C版紙付印")))
            End If
            If (Not (ds.Tables("V0印刷明細")) Is Nothing) Then
                MyBase.Tables.Add(New V0印刷明細DataTable(ds.Tables("V0印刷明細")))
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
        Me.tableV4G印刷統計 = CType(MyBase.Tables("V4G印刷統計"),V4G印刷統計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableV4G印刷統計) Is Nothing) Then
                Me.tableV4G印刷統計.InitVars
            End If
        End If
        Me.tableB4C印刷版到 = CType(MyBase.Tables("B4C印刷版到"),B4C印刷版到DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB4C印刷版到) Is Nothing) Then
                Me.tableB4C印刷版到.InitVars
            End If
        End If
        Me.tableB0C版紙付印 = CType(MyBase.Tables("B0C版紙付印"),B0C版紙付印DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB0C版紙付印) Is Nothing) Then
                Me.tableB0C版紙付印.InitVars
            End If
        End If
        Me.tableV0印刷明細 = CType(MyBase.Tables("V0印刷明細"),V0印刷明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableV0印刷明細) Is Nothing) Then
                Me.tableV0印刷明細.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds印刷"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds印刷.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV4G印刷統計 = New V4G印刷統計DataTable()
        MyBase.Tables.Add(Me.tableV4G印刷統計)
        Me.tableB4C印刷版到 = New B4C印刷版到DataTable()
        MyBase.Tables.Add(Me.tableB4C印刷版到)
        Me.tableB0C版紙付印 = New B0C版紙付印DataTable()
        MyBase.Tables.Add(Me.tableB0C版紙付印)
        Me.tableV0印刷明細 = New V0印刷明細DataTable()
        MyBase.Tables.Add(Me.tableV0印刷明細)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV4G印刷統計() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB4C印刷版到() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB0C版紙付印() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV0印刷明細() As Boolean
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
        Dim ds As Ds印刷 = New Ds印刷()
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
    
    Public Delegate Sub V4G印刷統計RowChangeEventHandler(ByVal sender As Object, ByVal e As V4G印刷統計RowChangeEvent)
    
    Public Delegate Sub B4C印刷版到RowChangeEventHandler(ByVal sender As Object, ByVal e As B4C印刷版到RowChangeEvent)
    
    Public Delegate Sub B0C版紙付印RowChangeEventHandler(ByVal sender As Object, ByVal e As B0C版紙付印RowChangeEvent)
    
    Public Delegate Sub V0印刷明細RowChangeEventHandler(ByVal sender As Object, ByVal e As V0印刷明細RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V4G印刷統計DataTable
        Inherits Global.System.Data.TypedTableBase(Of V4G印刷統計Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column業務姓名 As Global.System.Data.DataColumn
        
        Private column版總組數 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V4G印刷統計"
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
        Public ReadOnly Property 業務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版總組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版總組數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印版來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印版來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V4G印刷統計Row
            Get
                Return CType(Me.Rows(index),V4G印刷統計Row)
            End Get
        End Property
        
        Public Event V4G印刷統計RowChanging As V4G印刷統計RowChangeEventHandler
        
        Public Event V4G印刷統計RowChanged As V4G印刷統計RowChangeEventHandler
        
        Public Event V4G印刷統計RowDeleting As V4G印刷統計RowChangeEventHandler
        
        Public Event V4G印刷統計RowDeleted As V4G印刷統計RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV4G印刷統計Row(ByVal row As V4G印刷統計Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV4G印刷統計Row(ByVal 工單編號 As String, ByVal 客戶代號 As String, ByVal 客戶簡稱 As String, ByVal 業務姓名 As String, ByVal 版總組數 As Integer, ByVal 印版來源 As String, ByVal 工單名稱 As String) As V4G印刷統計Row
            Dim rowV4G印刷統計Row As V4G印刷統計Row = CType(Me.NewRow,V4G印刷統計Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 客戶代號, 客戶簡稱, 業務姓名, 版總組數, 印版來源, 工單名稱}
            rowV4G印刷統計Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowV4G印刷統計Row)
            Return rowV4G印刷統計Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy工單編號(ByVal 工單編號 As String) As V4G印刷統計Row
            Return CType(Me.Rows.Find(New Object() {工單編號}),V4G印刷統計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V4G印刷統計DataTable = CType(MyBase.Clone,V4G印刷統計DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V4G印刷統計DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column業務姓名 = MyBase.Columns("業務姓名")
            Me.column版總組數 = MyBase.Columns("版總組數")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column業務姓名 = New Global.System.Data.DataColumn("業務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務姓名)
            Me.column版總組數 = New Global.System.Data.DataColumn("版總組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版總組數)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column工單編號}, true))
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.Unique = true
            Me.column工單編號.MaxLength = 12
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.MaxLength = 8
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.MaxLength = 12
            Me.column業務姓名.MaxLength = 8
            Me.column印版來源.MaxLength = 8
            Me.column工單名稱.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV4G印刷統計Row() As V4G印刷統計Row
            Return CType(Me.NewRow,V4G印刷統計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V4G印刷統計Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V4G印刷統計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V4G印刷統計RowChanged(Me, New V4G印刷統計RowChangeEvent(CType(e.Row,V4G印刷統計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V4G印刷統計RowChanging(Me, New V4G印刷統計RowChangeEvent(CType(e.Row,V4G印刷統計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V4G印刷統計RowDeleted(Me, New V4G印刷統計RowChangeEvent(CType(e.Row,V4G印刷統計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V4G印刷統計RowDeleting(Me, New V4G印刷統計RowChangeEvent(CType(e.Row,V4G印刷統計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV4G印刷統計Row(ByVal row As V4G印刷統計Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds印刷 = New Ds印刷()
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
            attribute2.FixedValue = "V4G印刷統計DataTable"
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
    Public Class B4C印刷版到DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C印刷版到Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column付印規格 As Global.System.Data.DataColumn
        
        Private column付印尺寸 As Global.System.Data.DataColumn
        
        Private column印刷名稱 As Global.System.Data.DataColumn
        
        Private column總組數 As Global.System.Data.DataColumn
        
        Private column總版數 As Global.System.Data.DataColumn
        
        Private column版到 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B4C印刷版到"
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
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印尺寸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印尺寸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 總組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column總組數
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As B4C印刷版到Row
            Get
                Return CType(Me.Rows(index),B4C印刷版到Row)
            End Get
        End Property
        
        Public Event B4C印刷版到RowChanging As B4C印刷版到RowChangeEventHandler
        
        Public Event B4C印刷版到RowChanged As B4C印刷版到RowChangeEventHandler
        
        Public Event B4C印刷版到RowDeleting As B4C印刷版到RowChangeEventHandler
        
        Public Event B4C印刷版到RowDeleted As B4C印刷版到RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB4C印刷版到Row(ByVal row As B4C印刷版到Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4C印刷版到Row(ByVal 序號 As Integer, ByVal 工單編號 As String, ByVal 項目 As String, ByVal 付印規格 As String, ByVal 付印尺寸 As String, ByVal 印刷名稱 As String, ByVal 總組數 As Integer, ByVal 總版數 As Integer, ByVal 版到 As Boolean) As B4C印刷版到Row
            Dim rowB4C印刷版到Row As B4C印刷版到Row = CType(Me.NewRow,B4C印刷版到Row)
            Dim columnValuesArray() As Object = New Object() {序號, 工單編號, 項目, 付印規格, 付印尺寸, 印刷名稱, 總組數, 總版數, 版到}
            rowB4C印刷版到Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4C印刷版到Row)
            Return rowB4C印刷版到Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As B4C印刷版到Row
            Return CType(Me.Rows.Find(New Object() {序號}),B4C印刷版到Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B4C印刷版到DataTable = CType(MyBase.Clone,B4C印刷版到DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B4C印刷版到DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column付印規格 = MyBase.Columns("付印規格")
            Me.column付印尺寸 = MyBase.Columns("付印尺寸")
            Me.column印刷名稱 = MyBase.Columns("印刷名稱")
            Me.column總組數 = MyBase.Columns("總組數")
            Me.column總版數 = MyBase.Columns("總版數")
            Me.column版到 = MyBase.Columns("版到")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column付印規格 = New Global.System.Data.DataColumn("付印規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印規格)
            Me.column付印尺寸 = New Global.System.Data.DataColumn("付印尺寸", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印尺寸)
            Me.column印刷名稱 = New Global.System.Data.DataColumn("印刷名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷名稱)
            Me.column總組數 = New Global.System.Data.DataColumn("總組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column總組數)
            Me.column總版數 = New Global.System.Data.DataColumn("總版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column總版數)
            Me.column版到 = New Global.System.Data.DataColumn("版到", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版到)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AllowDBNull = false
            Me.column序號.Unique = true
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column項目.MaxLength = 10
            Me.column付印規格.MaxLength = 14
            Me.column付印尺寸.MaxLength = 18
            Me.column印刷名稱.AllowDBNull = false
            Me.column印刷名稱.MaxLength = 8
            Me.column總組數.AllowDBNull = false
            Me.column總版數.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB4C印刷版到Row() As B4C印刷版到Row
            Return CType(Me.NewRow,B4C印刷版到Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B4C印刷版到Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B4C印刷版到Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent B4C印刷版到RowChanged(Me, New B4C印刷版到RowChangeEvent(CType(e.Row,B4C印刷版到Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent B4C印刷版到RowChanging(Me, New B4C印刷版到RowChangeEvent(CType(e.Row,B4C印刷版到Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent B4C印刷版到RowDeleted(Me, New B4C印刷版到RowChangeEvent(CType(e.Row,B4C印刷版到Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent B4C印刷版到RowDeleting(Me, New B4C印刷版到RowChangeEvent(CType(e.Row,B4C印刷版到Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB4C印刷版到Row(ByVal row As B4C印刷版到Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds印刷 = New Ds印刷()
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
            attribute2.FixedValue = "B4C印刷版到DataTable"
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
    Public Class B0C版紙付印DataTable
        Inherits Global.System.Data.TypedTableBase(Of B0C版紙付印Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column業務姓名 As Global.System.Data.DataColumn
        
        Private column付印時間 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column狀態 As Global.System.Data.DataColumn
        
        Private column版總組數 As Global.System.Data.DataColumn
        
        Private column版到組數 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B0C版紙付印"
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
        Public ReadOnly Property 業務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印版來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印版來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 狀態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column狀態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版總組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版總組數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版到組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版到組數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B0C版紙付印Row
            Get
                Return CType(Me.Rows(index),B0C版紙付印Row)
            End Get
        End Property
        
        Public Event B0C版紙付印RowChanging As B0C版紙付印RowChangeEventHandler
        
        Public Event B0C版紙付印RowChanged As B0C版紙付印RowChangeEventHandler
        
        Public Event B0C版紙付印RowDeleting As B0C版紙付印RowChangeEventHandler
        
        Public Event B0C版紙付印RowDeleted As B0C版紙付印RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB0C版紙付印Row(ByVal row As B0C版紙付印Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB0C版紙付印Row(ByVal 工單編號 As String, ByVal 客戶代號 As String, ByVal 客戶簡稱 As String, ByVal 業務姓名 As String, ByVal 付印時間 As Date, ByVal 印版來源 As String, ByVal 狀態 As Integer, ByVal 版總組數 As Integer, ByVal 版到組數 As Integer, ByVal 工單名稱 As String) As B0C版紙付印Row
            Dim rowB0C版紙付印Row As B0C版紙付印Row = CType(Me.NewRow,B0C版紙付印Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 客戶代號, 客戶簡稱, 業務姓名, 付印時間, 印版來源, 狀態, 版總組數, 版到組數, 工單名稱}
            rowB0C版紙付印Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB0C版紙付印Row)
            Return rowB0C版紙付印Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy工單編號(ByVal 工單編號 As String) As B0C版紙付印Row
            Return CType(Me.Rows.Find(New Object() {工單編號}),B0C版紙付印Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B0C版紙付印DataTable = CType(MyBase.Clone,B0C版紙付印DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B0C版紙付印DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column業務姓名 = MyBase.Columns("業務姓名")
            Me.column付印時間 = MyBase.Columns("付印時間")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column狀態 = MyBase.Columns("狀態")
            Me.column版總組數 = MyBase.Columns("版總組數")
            Me.column版到組數 = MyBase.Columns("版到組數")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column業務姓名 = New Global.System.Data.DataColumn("業務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務姓名)
            Me.column付印時間 = New Global.System.Data.DataColumn("付印時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印時間)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column狀態 = New Global.System.Data.DataColumn("狀態", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column狀態)
            Me.column版總組數 = New Global.System.Data.DataColumn("版總組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版總組數)
            Me.column版到組數 = New Global.System.Data.DataColumn("版到組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版到組數)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column工單編號}, true))
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.Unique = true
            Me.column工單編號.MaxLength = 12
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.MaxLength = 8
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.MaxLength = 12
            Me.column業務姓名.MaxLength = 8
            Me.column印版來源.MaxLength = 8
            Me.column工單名稱.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB0C版紙付印Row() As B0C版紙付印Row
            Return CType(Me.NewRow,B0C版紙付印Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B0C版紙付印Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B0C版紙付印Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent B0C版紙付印RowChanged(Me, New B0C版紙付印RowChangeEvent(CType(e.Row,B0C版紙付印Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent B0C版紙付印RowChanging(Me, New B0C版紙付印RowChangeEvent(CType(e.Row,B0C版紙付印Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent B0C版紙付印RowDeleted(Me, New B0C版紙付印RowChangeEvent(CType(e.Row,B0C版紙付印Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent B0C版紙付印RowDeleting(Me, New B0C版紙付印RowChangeEvent(CType(e.Row,B0C版紙付印Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB0C版紙付印Row(ByVal row As B0C版紙付印Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds印刷 = New Ds印刷()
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
            attribute2.FixedValue = "B0C版紙付印DataTable"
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
    Public Class V0印刷明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of V0印刷明細Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column印刷摘要 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column磅數 As Global.System.Data.DataColumn
        
        Private column紙別名稱 As Global.System.Data.DataColumn
        
        Private column來紙規格 As Global.System.Data.DataColumn
        
        Private column來紙尺寸 As Global.System.Data.DataColumn
        
        Private column紙張厚薄 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column版到 As Global.System.Data.DataColumn
        
        Private column色樣 As Global.System.Data.DataColumn
        
        Private column付印時間 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V0印刷明細"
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
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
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
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷摘要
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
        Public ReadOnly Property 紙別名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙別名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 來紙規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column來紙規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 來紙尺寸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column來紙尺寸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙張厚薄Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙張厚薄
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印版來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印版來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版到Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版到
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 色樣Column() As Global.System.Data.DataColumn
            Get
                Return Me.column色樣
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印時間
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V0印刷明細Row
            Get
                Return CType(Me.Rows(index),V0印刷明細Row)
            End Get
        End Property
        
        Public Event V0印刷明細RowChanging As V0印刷明細RowChangeEventHandler
        
        Public Event V0印刷明細RowChanged As V0印刷明細RowChangeEventHandler
        
        Public Event V0印刷明細RowDeleting As V0印刷明細RowChangeEventHandler
        
        Public Event V0印刷明細RowDeleted As V0印刷明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV0印刷明細Row(ByVal row As V0印刷明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV0印刷明細Row(ByVal 序號 As Integer, ByVal 工單編號 As String, ByVal 客戶代號 As String, ByVal 客戶簡稱 As String, ByVal 工單名稱 As String, ByVal 項目 As String, ByVal 印刷摘要 As String, ByVal 付印數量 As Integer, ByVal 磅數 As String, ByVal 紙別名稱 As String, ByVal 來紙規格 As String, ByVal 來紙尺寸 As String, ByVal 紙張厚薄 As Byte, ByVal 印版來源 As String, ByVal 版到 As Boolean, ByVal 色樣 As Boolean, ByVal 付印時間 As Date) As V0印刷明細Row
            Dim rowV0印刷明細Row As V0印刷明細Row = CType(Me.NewRow,V0印刷明細Row)
            Dim columnValuesArray() As Object = New Object() {序號, 工單編號, 客戶代號, 客戶簡稱, 工單名稱, 項目, 印刷摘要, 付印數量, 磅數, 紙別名稱, 來紙規格, 來紙尺寸, 紙張厚薄, 印版來源, 版到, 色樣, 付印時間}
            rowV0印刷明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowV0印刷明細Row)
            Return rowV0印刷明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As V0印刷明細Row
            Return CType(Me.Rows.Find(New Object() {序號}),V0印刷明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V0印刷明細DataTable = CType(MyBase.Clone,V0印刷明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V0印刷明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column項目 = MyBase.Columns("項目")
            Me.column印刷摘要 = MyBase.Columns("印刷摘要")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column磅數 = MyBase.Columns("磅數")
            Me.column紙別名稱 = MyBase.Columns("紙別名稱")
            Me.column來紙規格 = MyBase.Columns("來紙規格")
            Me.column來紙尺寸 = MyBase.Columns("來紙尺寸")
            Me.column紙張厚薄 = MyBase.Columns("紙張厚薄")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column版到 = MyBase.Columns("版到")
            Me.column色樣 = MyBase.Columns("色樣")
            Me.column付印時間 = MyBase.Columns("付印時間")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column印刷摘要 = New Global.System.Data.DataColumn("印刷摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷摘要)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column磅數 = New Global.System.Data.DataColumn("磅數", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數)
            Me.column紙別名稱 = New Global.System.Data.DataColumn("紙別名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙別名稱)
            Me.column來紙規格 = New Global.System.Data.DataColumn("來紙規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column來紙規格)
            Me.column來紙尺寸 = New Global.System.Data.DataColumn("來紙尺寸", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column來紙尺寸)
            Me.column紙張厚薄 = New Global.System.Data.DataColumn("紙張厚薄", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙張厚薄)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column版到 = New Global.System.Data.DataColumn("版到", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版到)
            Me.column色樣 = New Global.System.Data.DataColumn("色樣", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column色樣)
            Me.column付印時間 = New Global.System.Data.DataColumn("付印時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印時間)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AllowDBNull = false
            Me.column序號.Unique = true
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column客戶代號.MaxLength = 8
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column項目.MaxLength = 10
            Me.column印刷摘要.MaxLength = 60
            Me.column付印數量.ReadOnly = true
            Me.column磅數.MaxLength = 8
            Me.column紙別名稱.MaxLength = 14
            Me.column來紙規格.MaxLength = 14
            Me.column來紙尺寸.MaxLength = 18
            Me.column紙張厚薄.AllowDBNull = false
            Me.column印版來源.MaxLength = 8
            Me.column版到.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV0印刷明細Row() As V0印刷明細Row
            Return CType(Me.NewRow,V0印刷明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V0印刷明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V0印刷明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V0印刷明細RowChanged(Me, New V0印刷明細RowChangeEvent(CType(e.Row,V0印刷明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V0印刷明細RowChanging(Me, New V0印刷明細RowChangeEvent(CType(e.Row,V0印刷明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V0印刷明細RowDeleted(Me, New V0印刷明細RowChangeEvent(CType(e.Row,V0印刷明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V0印刷明細RowDeleting(Me, New V0印刷明細RowChangeEvent(CType(e.Row,V0印刷明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV0印刷明細Row(ByVal row As V0印刷明細Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds印刷 = New Ds印刷()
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
            attribute2.FixedValue = "V0印刷明細DataTable"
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
    Public Class V4G印刷統計Row
        Inherits Global.System.Data.DataRow
        
        Private tableV4G印刷統計 As V4G印刷統計DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV4G印刷統計 = CType(Me.Table,V4G印刷統計DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableV4G印刷統計.工單編號Column),String)
            End Get
            Set
                Me(Me.tableV4G印刷統計.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableV4G印刷統計.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableV4G印刷統計.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableV4G印刷統計.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableV4G印刷統計.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableV4G印刷統計.業務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V4G印刷統計' 中資料行 '業務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV4G印刷統計.業務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版總組數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV4G印刷統計.版總組數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V4G印刷統計' 中資料行 '版總組數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV4G印刷統計.版總組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableV4G印刷統計.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V4G印刷統計' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV4G印刷統計.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV4G印刷統計.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V4G印刷統計' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV4G印刷統計.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務姓名Null() As Boolean
            Return Me.IsNull(Me.tableV4G印刷統計.業務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務姓名Null()
            Me(Me.tableV4G印刷統計.業務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版總組數Null() As Boolean
            Return Me.IsNull(Me.tableV4G印刷統計.版總組數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版總組數Null()
            Me(Me.tableV4G印刷統計.版總組數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableV4G印刷統計.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableV4G印刷統計.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableV4G印刷統計.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableV4G印刷統計.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B4C印刷版到Row
        Inherits Global.System.Data.DataRow
        
        Private tableB4C印刷版到 As B4C印刷版到DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB4C印刷版到 = CType(Me.Table,B4C印刷版到DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷版到.序號Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷版到.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableB4C印刷版到.工單編號Column),String)
            End Get
            Set
                Me(Me.tableB4C印刷版到.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷版到.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷版到' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷版到.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印規格() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷版到.付印規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷版到' 中資料行 '付印規格' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷版到.付印規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印尺寸() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷版到.付印尺寸Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷版到' 中資料行 '付印尺寸' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷版到.付印尺寸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷名稱() As String
            Get
                Return CType(Me(Me.tableB4C印刷版到.印刷名稱Column),String)
            End Get
            Set
                Me(Me.tableB4C印刷版到.印刷名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 總組數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷版到.總組數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷版到.總組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 總版數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷版到.總版數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷版到.總版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版到() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷版到.版到Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷版到' 中資料行 '版到' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷版到.版到Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷版到.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tableB4C印刷版到.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印規格Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷版到.付印規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印規格Null()
            Me(Me.tableB4C印刷版到.付印規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印尺寸Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷版到.付印尺寸Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印尺寸Null()
            Me(Me.tableB4C印刷版到.付印尺寸Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版到Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷版到.版到Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版到Null()
            Me(Me.tableB4C印刷版到.版到Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B0C版紙付印Row
        Inherits Global.System.Data.DataRow
        
        Private tableB0C版紙付印 As B0C版紙付印DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB0C版紙付印 = CType(Me.Table,B0C版紙付印DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableB0C版紙付印.工單編號Column),String)
            End Get
            Set
                Me(Me.tableB0C版紙付印.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableB0C版紙付印.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableB0C版紙付印.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableB0C版紙付印.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableB0C版紙付印.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.業務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '業務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.業務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.付印時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '付印時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.付印時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 狀態() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.狀態Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '狀態' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.狀態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版總組數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.版總組數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '版總組數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.版總組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版到組數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.版到組數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '版到組數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.版到組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C版紙付印.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C版紙付印' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C版紙付印.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務姓名Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.業務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務姓名Null()
            Me(Me.tableB0C版紙付印.業務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印時間Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.付印時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印時間Null()
            Me(Me.tableB0C版紙付印.付印時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableB0C版紙付印.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is狀態Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.狀態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set狀態Null()
            Me(Me.tableB0C版紙付印.狀態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版總組數Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.版總組數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版總組數Null()
            Me(Me.tableB0C版紙付印.版總組數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版到組數Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.版到組數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版到組數Null()
            Me(Me.tableB0C版紙付印.版到組數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableB0C版紙付印.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableB0C版紙付印.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V0印刷明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableV0印刷明細 As V0印刷明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV0印刷明細 = CType(Me.Table,V0印刷明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tableV0印刷明細.序號Column),Integer)
            End Get
            Set
                Me(Me.tableV0印刷明細.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableV0印刷明細.工單編號Column),String)
            End Get
            Set
                Me(Me.tableV0印刷明細.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableV0印刷明細.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableV0印刷明細.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.印刷摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '印刷摘要' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.印刷摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.磅數Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '磅數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.磅數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙別名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.紙別名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '紙別名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.紙別名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 來紙規格() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.來紙規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '來紙規格' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.來紙規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 來紙尺寸() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.來紙尺寸Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '來紙尺寸' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.來紙尺寸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙張厚薄() As Byte
            Get
                Return CType(Me(Me.tableV0印刷明細.紙張厚薄Column),Byte)
            End Get
            Set
                Me(Me.tableV0印刷明細.紙張厚薄Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版到() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.版到Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '版到' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.版到Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 色樣() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.色樣Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '色樣' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.色樣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV0印刷明細.付印時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'V0印刷明細' 中資料行 '付印時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableV0印刷明細.付印時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.tableV0印刷明細.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableV0印刷明細.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tableV0印刷明細.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷摘要Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.印刷摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷摘要Null()
            Me(Me.tableV0印刷明細.印刷摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableV0印刷明細.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.磅數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數Null()
            Me(Me.tableV0印刷明細.磅數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙別名稱Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.紙別名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙別名稱Null()
            Me(Me.tableV0印刷明細.紙別名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is來紙規格Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.來紙規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set來紙規格Null()
            Me(Me.tableV0印刷明細.來紙規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is來紙尺寸Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.來紙尺寸Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set來紙尺寸Null()
            Me(Me.tableV0印刷明細.來紙尺寸Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableV0印刷明細.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is版到Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.版到Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set版到Null()
            Me(Me.tableV0印刷明細.版到Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is色樣Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.色樣Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set色樣Null()
            Me(Me.tableV0印刷明細.色樣Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印時間Null() As Boolean
            Return Me.IsNull(Me.tableV0印刷明細.付印時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印時間Null()
            Me(Me.tableV0印刷明細.付印時間Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V4G印刷統計RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V4G印刷統計Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V4G印刷統計Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V4G印刷統計Row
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
    Public Class B4C印刷版到RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B4C印刷版到Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B4C印刷版到Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B4C印刷版到Row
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
    Public Class B0C版紙付印RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B0C版紙付印Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B0C版紙付印Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B0C版紙付印Row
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
    Public Class V0印刷明細RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V0印刷明細Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V0印刷明細Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V0印刷明細Row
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
