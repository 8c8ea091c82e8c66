Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds系統"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class Ds系統
    Inherits Global.System.Data.DataSet
    
    Private table作廢工單 As 作廢工單DataTable
    
    Private table作廢估價 As 作廢估價DataTable
    
    Private tableB0C工單 As B0C工單DataTable
    
    Private tableB0B估價 As B0B估價DataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("作廢工單")) Is Nothing) Then
                MyBase.Tables.Add(New 作廢工單DataTable(ds.Tables("作廢工單")))
            End If
            If (Not (ds.Tables("作廢估價")) Is Nothing) Then
                MyBase.Tables.Add(New 作廢估價DataTable(ds.Tables("作廢估價")))
            End If
            If (Not (ds.Tables("B0C工單")) Is Nothing) Then
                MyBase.Tables.Add(New B0C工單DataTable(ds.Tables("B0C工單")))
            End If
            If (Not (ds.Tables("B0B估價")) Is Nothing) Then
                MyBase.Tables.Add(New B0B估價DataTable(ds.Tables("B0B估價")))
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
    Public ReadOnly Property 作廢工單() As 作廢工單DataTable
        Get
            Return Me.table作廢工單
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 作廢估價() As 作廢估價DataTable
        Get
            Return Me.table作廢估價
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B0C工單() As B0C工單DataTable
        Get
            Return Me.tableB0C工單
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B0B估價() As B0B估價DataTable
        Get
            Return Me.tableB0B估價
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
        Dim cln As Ds系統 = CType(MyBase.Clone,Ds系統)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("作廢工單")) Is Nothing) Then
                MyBase.Tables.Add(New 作廢工單DataTable(ds.Tables("作廢工單")))
            End If
            If (Not (ds.Tables("作廢估價")) Is Nothing) Then
                MyBase.Tables.Add(New 作廢估價DataTable(ds.Tables("作廢估價")))
            End If
            If (Not (ds.Tables("B0C工單")) Is Nothing) Then
                MyBase.Tables.Add(New B0C工單DataTable(ds.Tables("B0C工單")))
            End If
            If (Not (ds.Tables("B0B估價")) Is Nothing) Then
                MyBase.Tables.Add(New B0B估價DataTable(ds.Tables("B0B估價")))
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
        Me.table作廢工單 = CType(MyBase.Tables("作廢工單"),作廢工單DataTable)
        If (initTable = true) Then
            If (Not (Me.table作廢工單) Is Nothing) Then
                Me.table作廢工單.InitVars
            End If
        End If
        Me.table作廢估價 = CType(MyBase.Tables("作廢估價"),作廢估價DataTable)
        If (initTable = true) Then
            If (Not (Me.table作廢估價) Is Nothing) Then
                Me.table作廢估價.InitVars
            End If
        End If
        Me.tableB0C工單 = CType(MyBase.Tables("B0C工單"),B0C工單DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB0C工單) Is Nothing) Then
                Me.tableB0C工單.InitVars
            End If
        End If
        Me.tableB0B估價 = CType(MyBase.Tables("B0B估價"),B0B估價DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB0B估價) Is Nothing) Then
                Me.tableB0B估價.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds系統"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table作廢工單 = New 作廢工單DataTable
        MyBase.Tables.Add(Me.table作廢工單)
        Me.table作廢估價 = New 作廢估價DataTable
        MyBase.Tables.Add(Me.table作廢估價)
        Me.tableB0C工單 = New B0C工單DataTable
        MyBase.Tables.Add(Me.tableB0C工單)
        Me.tableB0B估價 = New B0B估價DataTable
        MyBase.Tables.Add(Me.tableB0B估價)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize作廢工單() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize作廢估價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB0C工單() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB0B估價() As Boolean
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
        Dim ds As Ds系統 = New Ds系統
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
    
    Public Delegate Sub 作廢工單RowChangeEventHandler(ByVal sender As Object, ByVal e As 作廢工單RowChangeEvent)
    
    Public Delegate Sub 作廢估價RowChangeEventHandler(ByVal sender As Object, ByVal e As 作廢估價RowChangeEvent)
    
    Public Delegate Sub B0C工單RowChangeEventHandler(ByVal sender As Object, ByVal e As B0C工單RowChangeEvent)
    
    Public Delegate Sub B0B估價RowChangeEventHandler(ByVal sender As Object, ByVal e As B0B估價RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class 作廢工單DataTable
        Inherits Global.System.Data.TypedTableBase(Of 作廢工單Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        Private column刪除者 As Global.System.Data.DataColumn
        
        Private column刪除時間 As Global.System.Data.DataColumn
        
        Private column使用電腦 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "作廢工單"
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
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 刪除者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column刪除者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 刪除時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column刪除時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 使用電腦Column() As Global.System.Data.DataColumn
            Get
                Return Me.column使用電腦
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As 作廢工單Row
            Get
                Return CType(Me.Rows(index),作廢工單Row)
            End Get
        End Property
        
        Public Event 作廢工單RowChanging As 作廢工單RowChangeEventHandler
        
        Public Event 作廢工單RowChanged As 作廢工單RowChangeEventHandler
        
        Public Event 作廢工單RowDeleting As 作廢工單RowChangeEventHandler
        
        Public Event 作廢工單RowDeleted As 作廢工單RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add作廢工單Row(ByVal row As 作廢工單Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add作廢工單Row(ByVal 工單編號 As String, ByVal 品名 As String, ByVal 刪除者 As Integer, ByVal 刪除時間 As Date, ByVal 使用電腦 As String, ByVal 客戶代號 As String) As 作廢工單Row
            Dim row作廢工單Row As 作廢工單Row = CType(Me.NewRow,作廢工單Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 工單編號, 品名, 刪除者, 刪除時間, 使用電腦, 客戶代號}
            row作廢工單Row.ItemArray = columnValuesArray
            Me.Rows.Add(row作廢工單Row)
            Return row作廢工單Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 作廢工單DataTable = CType(MyBase.Clone,作廢工單DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 作廢工單DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column品名 = MyBase.Columns("品名")
            Me.column刪除者 = MyBase.Columns("刪除者")
            Me.column刪除時間 = MyBase.Columns("刪除時間")
            Me.column使用電腦 = MyBase.Columns("使用電腦")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
            Me.column刪除者 = New Global.System.Data.DataColumn("刪除者", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column刪除者)
            Me.column刪除時間 = New Global.System.Data.DataColumn("刪除時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column刪除時間)
            Me.column使用電腦 = New Global.System.Data.DataColumn("使用電腦", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column使用電腦)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column序.AutoIncrement = true
            Me.column序.ReadOnly = true
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
            Me.column品名.MaxLength = 60
            Me.column使用電腦.MaxLength = 20
            Me.column客戶代號.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New作廢工單Row() As 作廢工單Row
            Return CType(Me.NewRow,作廢工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 作廢工單Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(作廢工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.作廢工單RowChangedEvent) Is Nothing) Then
                RaiseEvent 作廢工單RowChanged(Me, New 作廢工單RowChangeEvent(CType(e.Row,作廢工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.作廢工單RowChangingEvent) Is Nothing) Then
                RaiseEvent 作廢工單RowChanging(Me, New 作廢工單RowChangeEvent(CType(e.Row,作廢工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.作廢工單RowDeletedEvent) Is Nothing) Then
                RaiseEvent 作廢工單RowDeleted(Me, New 作廢工單RowChangeEvent(CType(e.Row,作廢工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.作廢工單RowDeletingEvent) Is Nothing) Then
                RaiseEvent 作廢工單RowDeleting(Me, New 作廢工單RowChangeEvent(CType(e.Row,作廢工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove作廢工單Row(ByVal row As 作廢工單Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds系統 = New Ds系統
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
            attribute2.FixedValue = "作廢工單DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class 作廢估價DataTable
        Inherits Global.System.Data.TypedTableBase(Of 作廢估價Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column估價編號 As Global.System.Data.DataColumn
        
        Private column刪除時間 As Global.System.Data.DataColumn
        
        Private column刪除者 As Global.System.Data.DataColumn
        
        Private column使用電腦 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "作廢估價"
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
        Public ReadOnly Property 估價編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 刪除時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column刪除時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 刪除者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column刪除者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 使用電腦Column() As Global.System.Data.DataColumn
            Get
                Return Me.column使用電腦
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As 作廢估價Row
            Get
                Return CType(Me.Rows(index),作廢估價Row)
            End Get
        End Property
        
        Public Event 作廢估價RowChanging As 作廢估價RowChangeEventHandler
        
        Public Event 作廢估價RowChanged As 作廢估價RowChangeEventHandler
        
        Public Event 作廢估價RowDeleting As 作廢估價RowChangeEventHandler
        
        Public Event 作廢估價RowDeleted As 作廢估價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add作廢估價Row(ByVal row As 作廢估價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add作廢估價Row(ByVal 估價編號 As String, ByVal 刪除時間 As Date, ByVal 刪除者 As Integer, ByVal 使用電腦 As String, ByVal 客戶代號 As String, ByVal 客戶 As String, ByVal 品名 As String) As 作廢估價Row
            Dim row作廢估價Row As 作廢估價Row = CType(Me.NewRow,作廢估價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 估價編號, 刪除時間, 刪除者, 使用電腦, 客戶代號, 客戶, 品名}
            row作廢估價Row.ItemArray = columnValuesArray
            Me.Rows.Add(row作廢估價Row)
            Return row作廢估價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 作廢估價DataTable = CType(MyBase.Clone,作廢估價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 作廢估價DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column估價編號 = MyBase.Columns("估價編號")
            Me.column刪除時間 = MyBase.Columns("刪除時間")
            Me.column刪除者 = MyBase.Columns("刪除者")
            Me.column使用電腦 = MyBase.Columns("使用電腦")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column品名 = MyBase.Columns("品名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column估價編號 = New Global.System.Data.DataColumn("估價編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價編號)
            Me.column刪除時間 = New Global.System.Data.DataColumn("刪除時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column刪除時間)
            Me.column刪除者 = New Global.System.Data.DataColumn("刪除者", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column刪除者)
            Me.column使用電腦 = New Global.System.Data.DataColumn("使用電腦", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column使用電腦)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
            Me.column序.AutoIncrement = true
            Me.column序.ReadOnly = true
            Me.column估價編號.AllowDBNull = false
            Me.column估價編號.MaxLength = 12
            Me.column使用電腦.MaxLength = 20
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.MaxLength = 8
            Me.column客戶.MaxLength = 12
            Me.column品名.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New作廢估價Row() As 作廢估價Row
            Return CType(Me.NewRow,作廢估價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 作廢估價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(作廢估價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.作廢估價RowChangedEvent) Is Nothing) Then
                RaiseEvent 作廢估價RowChanged(Me, New 作廢估價RowChangeEvent(CType(e.Row,作廢估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.作廢估價RowChangingEvent) Is Nothing) Then
                RaiseEvent 作廢估價RowChanging(Me, New 作廢估價RowChangeEvent(CType(e.Row,作廢估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.作廢估價RowDeletedEvent) Is Nothing) Then
                RaiseEvent 作廢估價RowDeleted(Me, New 作廢估價RowChangeEvent(CType(e.Row,作廢估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.作廢估價RowDeletingEvent) Is Nothing) Then
                RaiseEvent 作廢估價RowDeleting(Me, New 作廢估價RowChangeEvent(CType(e.Row,作廢估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove作廢估價Row(ByVal row As 作廢估價Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds系統 = New Ds系統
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
            attribute2.FixedValue = "作廢估價DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class B0C工單DataTable
        Inherits Global.System.Data.TypedTableBase(Of B0C工單Row)
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        Private column工單日期 As Global.System.Data.DataColumn
        
        Private column工單備註 As Global.System.Data.DataColumn
        
        Private column估價編號 As Global.System.Data.DataColumn
        
        Private column付印時間 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column牌價等級 As Global.System.Data.DataColumn
        
        Private column加工備註 As Global.System.Data.DataColumn
        
        Private column狀態 As Global.System.Data.DataColumn
        
        Private column工單類別 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column業務 As Global.System.Data.DataColumn
        
        Private column工務 As Global.System.Data.DataColumn
        
        Private column未稅總額 As Global.System.Data.DataColumn
        
        Private column未稅成本 As Global.System.Data.DataColumn
        
        Private column未稅毛利 As Global.System.Data.DataColumn
        
        Private column未稅利率 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column看印人員 As Global.System.Data.DataColumn
        
        Private column原始成本 As Global.System.Data.DataColumn
        
        Private column開單成本 As Global.System.Data.DataColumn
        
        Private column付款成本 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column組別 As Global.System.Data.DataColumn
        
        Private column出貨日期 As Global.System.Data.DataColumn
        
        Private column應收月份 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B0C工單"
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
        Public ReadOnly Property 工單日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 估價編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價編號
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
        Public ReadOnly Property 牌價等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column牌價等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 狀態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column狀態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單類別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單類別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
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
        Public ReadOnly Property 未稅總額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅總額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅毛利Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅毛利
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅利率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅利率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 看印人員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column看印人員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原始成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原始成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開單成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開單成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付款成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付款成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出貨日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出貨日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 應收月份Column() As Global.System.Data.DataColumn
            Get
                Return Me.column應收月份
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As B0C工單Row
            Get
                Return CType(Me.Rows(index),B0C工單Row)
            End Get
        End Property
        
        Public Event B0C工單RowChanging As B0C工單RowChangeEventHandler
        
        Public Event B0C工單RowChanged As B0C工單RowChangeEventHandler
        
        Public Event B0C工單RowDeleting As B0C工單RowChangeEventHandler
        
        Public Event B0C工單RowDeleted As B0C工單RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB0C工單Row(ByVal row As B0C工單Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB0C工單Row(ByVal 工單編號 As String, ByVal 工單日期 As Date, ByVal 工單備註 As String, ByVal 估價編號 As String, ByVal 付印時間 As Date, ByVal 印版來源 As String, ByVal 牌價等級 As String, ByVal 加工備註 As String, ByVal 狀態 As Integer, ByVal 工單類別 As Byte, ByVal 工單名稱 As String, ByVal 業務 As Integer, ByVal 工務 As Integer, ByVal 未稅總額 As Decimal, ByVal 未稅成本 As Decimal, ByVal 未稅毛利 As Decimal, ByVal 未稅利率 As Decimal, ByVal 付印數量 As Integer, ByVal 看印人員 As String, ByVal 原始成本 As Decimal, ByVal 開單成本 As Decimal, ByVal 付款成本 As Decimal, ByVal 客戶代號 As String, ByVal 組別 As String, ByVal 出貨日期 As Date, ByVal 應收月份 As String) As B0C工單Row
            Dim rowB0C工單Row As B0C工單Row = CType(Me.NewRow,B0C工單Row)
            Dim columnValuesArray() As Object = New Object() {工單編號, 工單日期, 工單備註, 估價編號, 付印時間, 印版來源, 牌價等級, 加工備註, 狀態, 工單類別, 工單名稱, 業務, 工務, 未稅總額, 未稅成本, 未稅毛利, 未稅利率, 付印數量, 看印人員, 原始成本, 開單成本, 付款成本, 客戶代號, 組別, 出貨日期, 應收月份}
            rowB0C工單Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB0C工單Row)
            Return rowB0C工單Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy工單編號(ByVal 工單編號 As String) As B0C工單Row
            Return CType(Me.Rows.Find(New Object() {工單編號}),B0C工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B0C工單DataTable = CType(MyBase.Clone,B0C工單DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B0C工單DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column工單編號 = MyBase.Columns("工單編號")
            Me.column工單日期 = MyBase.Columns("工單日期")
            Me.column工單備註 = MyBase.Columns("工單備註")
            Me.column估價編號 = MyBase.Columns("估價編號")
            Me.column付印時間 = MyBase.Columns("付印時間")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column牌價等級 = MyBase.Columns("牌價等級")
            Me.column加工備註 = MyBase.Columns("加工備註")
            Me.column狀態 = MyBase.Columns("狀態")
            Me.column工單類別 = MyBase.Columns("工單類別")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column業務 = MyBase.Columns("業務")
            Me.column工務 = MyBase.Columns("工務")
            Me.column未稅總額 = MyBase.Columns("未稅總額")
            Me.column未稅成本 = MyBase.Columns("未稅成本")
            Me.column未稅毛利 = MyBase.Columns("未稅毛利")
            Me.column未稅利率 = MyBase.Columns("未稅利率")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column看印人員 = MyBase.Columns("看印人員")
            Me.column原始成本 = MyBase.Columns("原始成本")
            Me.column開單成本 = MyBase.Columns("開單成本")
            Me.column付款成本 = MyBase.Columns("付款成本")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column組別 = MyBase.Columns("組別")
            Me.column出貨日期 = MyBase.Columns("出貨日期")
            Me.column應收月份 = MyBase.Columns("應收月份")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column工單日期 = New Global.System.Data.DataColumn("工單日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單日期)
            Me.column工單備註 = New Global.System.Data.DataColumn("工單備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單備註)
            Me.column估價編號 = New Global.System.Data.DataColumn("估價編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價編號)
            Me.column付印時間 = New Global.System.Data.DataColumn("付印時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印時間)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column牌價等級 = New Global.System.Data.DataColumn("牌價等級", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價等級)
            Me.column加工備註 = New Global.System.Data.DataColumn("加工備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工備註)
            Me.column狀態 = New Global.System.Data.DataColumn("狀態", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column狀態)
            Me.column工單類別 = New Global.System.Data.DataColumn("工單類別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單類別)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column業務 = New Global.System.Data.DataColumn("業務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務)
            Me.column工務 = New Global.System.Data.DataColumn("工務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工務)
            Me.column未稅總額 = New Global.System.Data.DataColumn("未稅總額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅總額)
            Me.column未稅成本 = New Global.System.Data.DataColumn("未稅成本", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅成本)
            Me.column未稅毛利 = New Global.System.Data.DataColumn("未稅毛利", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅毛利)
            Me.column未稅利率 = New Global.System.Data.DataColumn("未稅利率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅利率)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column看印人員 = New Global.System.Data.DataColumn("看印人員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column看印人員)
            Me.column原始成本 = New Global.System.Data.DataColumn("原始成本", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原始成本)
            Me.column開單成本 = New Global.System.Data.DataColumn("開單成本", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開單成本)
            Me.column付款成本 = New Global.System.Data.DataColumn("付款成本", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付款成本)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column組別 = New Global.System.Data.DataColumn("組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組別)
            Me.column出貨日期 = New Global.System.Data.DataColumn("出貨日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出貨日期)
            Me.column應收月份 = New Global.System.Data.DataColumn("應收月份", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column應收月份)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column工單編號}, true))
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.Unique = true
            Me.column工單編號.MaxLength = 12
            Me.column工單日期.AllowDBNull = false
            Me.column工單備註.MaxLength = 2147483647
            Me.column估價編號.MaxLength = 12
            Me.column印版來源.MaxLength = 8
            Me.column牌價等級.AllowDBNull = false
            Me.column牌價等級.MaxLength = 8
            Me.column加工備註.MaxLength = 2147483647
            Me.column狀態.AllowDBNull = false
            Me.column工單類別.AllowDBNull = false
            Me.column工單名稱.MaxLength = 100
            Me.column業務.AllowDBNull = false
            Me.column工務.AllowDBNull = false
            Me.column未稅總額.AllowDBNull = false
            Me.column未稅成本.AllowDBNull = false
            Me.column未稅毛利.AllowDBNull = false
            Me.column未稅利率.AllowDBNull = false
            Me.column付印數量.AllowDBNull = false
            Me.column看印人員.MaxLength = 20
            Me.column客戶代號.MaxLength = 8
            Me.column組別.AllowDBNull = false
            Me.column組別.MaxLength = 1
            Me.column應收月份.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB0C工單Row() As B0C工單Row
            Return CType(Me.NewRow,B0C工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B0C工單Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B0C工單Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B0C工單RowChangedEvent) Is Nothing) Then
                RaiseEvent B0C工單RowChanged(Me, New B0C工單RowChangeEvent(CType(e.Row,B0C工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B0C工單RowChangingEvent) Is Nothing) Then
                RaiseEvent B0C工單RowChanging(Me, New B0C工單RowChangeEvent(CType(e.Row,B0C工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B0C工單RowDeletedEvent) Is Nothing) Then
                RaiseEvent B0C工單RowDeleted(Me, New B0C工單RowChangeEvent(CType(e.Row,B0C工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B0C工單RowDeletingEvent) Is Nothing) Then
                RaiseEvent B0C工單RowDeleting(Me, New B0C工單RowChangeEvent(CType(e.Row,B0C工單Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB0C工單Row(ByVal row As B0C工單Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds系統 = New Ds系統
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
            attribute2.FixedValue = "B0C工單DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class B0B估價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B0B估價Row)
        
        Private column估價編號 As Global.System.Data.DataColumn
        
        Private column估價日期 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column營業稅別 As Global.System.Data.DataColumn
        
        Private column接洽人員 As Global.System.Data.DataColumn
        
        Private column業務姓名 As Global.System.Data.DataColumn
        
        Private column分機號碼 As Global.System.Data.DataColumn
        
        Private column品名名稱 As Global.System.Data.DataColumn
        
        Private column規格描述 As Global.System.Data.DataColumn
        
        Private column估價數量 As Global.System.Data.DataColumn
        
        Private column單位 As Global.System.Data.DataColumn
        
        Private column營業稅率 As Global.System.Data.DataColumn
        
        Private column產品編號 As Global.System.Data.DataColumn
        
        Private column估價單價 As Global.System.Data.DataColumn
        
        Private column估價金額 As Global.System.Data.DataColumn
        
        Private column成品規格 As Global.System.Data.DataColumn
        
        Private column成品尺寸 As Global.System.Data.DataColumn
        
        Private column有效期限 As Global.System.Data.DataColumn
        
        Private column估價備註 As Global.System.Data.DataColumn
        
        Private column工單備註 As Global.System.Data.DataColumn
        
        Private column加工備註 As Global.System.Data.DataColumn
        
        Private column交易備註 As Global.System.Data.DataColumn
        
        Private column列印製程 As Global.System.Data.DataColumn
        
        Private column列印摘要 As Global.System.Data.DataColumn
        
        Private column列印數量 As Global.System.Data.DataColumn
        
        Private column列印單價 As Global.System.Data.DataColumn
        
        Private column列印金額 As Global.System.Data.DataColumn
        
        Private column列印均價 As Global.System.Data.DataColumn
        
        Private column牌價等級 As Global.System.Data.DataColumn
        
        Private column狀態 As Global.System.Data.DataColumn
        
        Private column未稅總額 As Global.System.Data.DataColumn
        
        Private column未稅成本 As Global.System.Data.DataColumn
        
        Private column未稅毛利 As Global.System.Data.DataColumn
        
        Private column未稅利率 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B0B估價"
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
        Public ReadOnly Property 估價編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 估價日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價日期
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
        Public ReadOnly Property 營業稅別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column營業稅別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 接洽人員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接洽人員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分機號碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分機號碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品名名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品名名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 規格描述Column() As Global.System.Data.DataColumn
            Get
                Return Me.column規格描述
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 估價數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 營業稅率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column營業稅率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 產品編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column產品編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 估價單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 估價金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成品規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成品規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成品尺寸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成品尺寸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 有效期限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有效期限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 估價備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column估價備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加工備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加工備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 交易備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交易備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印製程Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印製程
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印均價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印均價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 牌價等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column牌價等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 狀態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column狀態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅總額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅總額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅毛利Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅毛利
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 未稅利率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未稅利率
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As B0B估價Row
            Get
                Return CType(Me.Rows(index),B0B估價Row)
            End Get
        End Property
        
        Public Event B0B估價RowChanging As B0B估價RowChangeEventHandler
        
        Public Event B0B估價RowChanged As B0B估價RowChangeEventHandler
        
        Public Event B0B估價RowDeleting As B0B估價RowChangeEventHandler
        
        Public Event B0B估價RowDeleted As B0B估價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB0B估價Row(ByVal row As B0B估價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB0B估價Row(ByVal 估價編號 As String, ByVal 估價日期 As Date, ByVal 客戶代號 As String, ByVal 客戶簡稱 As String, ByVal 營業稅別 As Byte, ByVal 接洽人員 As String, ByVal 業務姓名 As String, ByVal 分機號碼 As String, ByVal 品名名稱 As String, ByVal 規格描述 As String, ByVal 估價數量 As Integer, ByVal 單位 As String, ByVal 營業稅率 As Decimal, ByVal 產品編號 As String, ByVal 估價單價 As Decimal, ByVal 估價金額 As Decimal, ByVal 成品規格 As String, ByVal 成品尺寸 As String, ByVal 有效期限 As String, ByVal 估價備註 As String, ByVal 工單備註 As String, ByVal 加工備註 As String, ByVal 交易備註 As String, ByVal 列印製程 As Boolean, ByVal 列印摘要 As Boolean, ByVal 列印數量 As Boolean, ByVal 列印單價 As Boolean, ByVal 列印金額 As Boolean, ByVal 列印均價 As Boolean, ByVal 牌價等級 As String, ByVal 狀態 As Integer, ByVal 未稅總額 As Decimal, ByVal 未稅成本 As Decimal, ByVal 未稅毛利 As Decimal, ByVal 未稅利率 As Decimal) As B0B估價Row
            Dim rowB0B估價Row As B0B估價Row = CType(Me.NewRow,B0B估價Row)
            Dim columnValuesArray() As Object = New Object() {估價編號, 估價日期, 客戶代號, 客戶簡稱, 營業稅別, 接洽人員, 業務姓名, 分機號碼, 品名名稱, 規格描述, 估價數量, 單位, 營業稅率, 產品編號, 估價單價, 估價金額, 成品規格, 成品尺寸, 有效期限, 估價備註, 工單備註, 加工備註, 交易備註, 列印製程, 列印摘要, 列印數量, 列印單價, 列印金額, 列印均價, 牌價等級, 狀態, 未稅總額, 未稅成本, 未稅毛利, 未稅利率}
            rowB0B估價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB0B估價Row)
            Return rowB0B估價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy估價編號(ByVal 估價編號 As String) As B0B估價Row
            Return CType(Me.Rows.Find(New Object() {估價編號}),B0B估價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B0B估價DataTable = CType(MyBase.Clone,B0B估價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B0B估價DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column估價編號 = MyBase.Columns("估價編號")
            Me.column估價日期 = MyBase.Columns("估價日期")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column營業稅別 = MyBase.Columns("營業稅別")
            Me.column接洽人員 = MyBase.Columns("接洽人員")
            Me.column業務姓名 = MyBase.Columns("業務姓名")
            Me.column分機號碼 = MyBase.Columns("分機號碼")
            Me.column品名名稱 = MyBase.Columns("品名名稱")
            Me.column規格描述 = MyBase.Columns("規格描述")
            Me.column估價數量 = MyBase.Columns("估價數量")
            Me.column單位 = MyBase.Columns("單位")
            Me.column營業稅率 = MyBase.Columns("營業稅率")
            Me.column產品編號 = MyBase.Columns("產品編號")
            Me.column估價單價 = MyBase.Columns("估價單價")
            Me.column估價金額 = MyBase.Columns("估價金額")
            Me.column成品規格 = MyBase.Columns("成品規格")
            Me.column成品尺寸 = MyBase.Columns("成品尺寸")
            Me.column有效期限 = MyBase.Columns("有效期限")
            Me.column估價備註 = MyBase.Columns("估價備註")
            Me.column工單備註 = MyBase.Columns("工單備註")
            Me.column加工備註 = MyBase.Columns("加工備註")
            Me.column交易備註 = MyBase.Columns("交易備註")
            Me.column列印製程 = MyBase.Columns("列印製程")
            Me.column列印摘要 = MyBase.Columns("列印摘要")
            Me.column列印數量 = MyBase.Columns("列印數量")
            Me.column列印單價 = MyBase.Columns("列印單價")
            Me.column列印金額 = MyBase.Columns("列印金額")
            Me.column列印均價 = MyBase.Columns("列印均價")
            Me.column牌價等級 = MyBase.Columns("牌價等級")
            Me.column狀態 = MyBase.Columns("狀態")
            Me.column未稅總額 = MyBase.Columns("未稅總額")
            Me.column未稅成本 = MyBase.Columns("未稅成本")
            Me.column未稅毛利 = MyBase.Columns("未稅毛利")
            Me.column未稅利率 = MyBase.Columns("未稅利率")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column估價編號 = New Global.System.Data.DataColumn("估價編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價編號)
            Me.column估價日期 = New Global.System.Data.DataColumn("估價日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價日期)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column營業稅別 = New Global.System.Data.DataColumn("營業稅別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅別)
            Me.column接洽人員 = New Global.System.Data.DataColumn("接洽人員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接洽人員)
            Me.column業務姓名 = New Global.System.Data.DataColumn("業務姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務姓名)
            Me.column分機號碼 = New Global.System.Data.DataColumn("分機號碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分機號碼)
            Me.column品名名稱 = New Global.System.Data.DataColumn("品名名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名名稱)
            Me.column規格描述 = New Global.System.Data.DataColumn("規格描述", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column規格描述)
            Me.column估價數量 = New Global.System.Data.DataColumn("估價數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價數量)
            Me.column單位 = New Global.System.Data.DataColumn("單位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單位)
            Me.column營業稅率 = New Global.System.Data.DataColumn("營業稅率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅率)
            Me.column產品編號 = New Global.System.Data.DataColumn("產品編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column產品編號)
            Me.column估價單價 = New Global.System.Data.DataColumn("估價單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價單價)
            Me.column估價金額 = New Global.System.Data.DataColumn("估價金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價金額)
            Me.column成品規格 = New Global.System.Data.DataColumn("成品規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品規格)
            Me.column成品尺寸 = New Global.System.Data.DataColumn("成品尺寸", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品尺寸)
            Me.column有效期限 = New Global.System.Data.DataColumn("有效期限", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效期限)
            Me.column估價備註 = New Global.System.Data.DataColumn("估價備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column估價備註)
            Me.column工單備註 = New Global.System.Data.DataColumn("工單備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單備註)
            Me.column加工備註 = New Global.System.Data.DataColumn("加工備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工備註)
            Me.column交易備註 = New Global.System.Data.DataColumn("交易備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交易備註)
            Me.column列印製程 = New Global.System.Data.DataColumn("列印製程", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印製程)
            Me.column列印摘要 = New Global.System.Data.DataColumn("列印摘要", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印摘要)
            Me.column列印數量 = New Global.System.Data.DataColumn("列印數量", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印數量)
            Me.column列印單價 = New Global.System.Data.DataColumn("列印單價", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印單價)
            Me.column列印金額 = New Global.System.Data.DataColumn("列印金額", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印金額)
            Me.column列印均價 = New Global.System.Data.DataColumn("列印均價", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印均價)
            Me.column牌價等級 = New Global.System.Data.DataColumn("牌價等級", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價等級)
            Me.column狀態 = New Global.System.Data.DataColumn("狀態", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column狀態)
            Me.column未稅總額 = New Global.System.Data.DataColumn("未稅總額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅總額)
            Me.column未稅成本 = New Global.System.Data.DataColumn("未稅成本", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅成本)
            Me.column未稅毛利 = New Global.System.Data.DataColumn("未稅毛利", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅毛利)
            Me.column未稅利率 = New Global.System.Data.DataColumn("未稅利率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未稅利率)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column估價編號}, true))
            Me.column估價編號.AllowDBNull = false
            Me.column估價編號.Unique = true
            Me.column估價編號.MaxLength = 12
            Me.column估價日期.AllowDBNull = false
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.MaxLength = 8
            Me.column客戶簡稱.MaxLength = 12
            Me.column營業稅別.AllowDBNull = false
            Me.column接洽人員.MaxLength = 40
            Me.column業務姓名.MaxLength = 8
            Me.column分機號碼.MaxLength = 4
            Me.column品名名稱.MaxLength = 60
            Me.column規格描述.MaxLength = 120
            Me.column估價數量.AllowDBNull = false
            Me.column單位.MaxLength = 4
            Me.column營業稅率.AllowDBNull = false
            Me.column產品編號.AllowDBNull = false
            Me.column產品編號.MaxLength = 50
            Me.column估價單價.AllowDBNull = false
            Me.column估價金額.AllowDBNull = false
            Me.column成品規格.MaxLength = 14
            Me.column成品尺寸.MaxLength = 18
            Me.column有效期限.MaxLength = 12
            Me.column估價備註.MaxLength = 2147483647
            Me.column工單備註.MaxLength = 2147483647
            Me.column加工備註.MaxLength = 2147483647
            Me.column交易備註.MaxLength = 2147483647
            Me.column列印製程.AllowDBNull = false
            Me.column列印摘要.AllowDBNull = false
            Me.column列印數量.AllowDBNull = false
            Me.column列印單價.AllowDBNull = false
            Me.column列印金額.AllowDBNull = false
            Me.column列印均價.AllowDBNull = false
            Me.column牌價等級.AllowDBNull = false
            Me.column牌價等級.MaxLength = 8
            Me.column狀態.AllowDBNull = false
            Me.column未稅總額.AllowDBNull = false
            Me.column未稅成本.AllowDBNull = false
            Me.column未稅毛利.AllowDBNull = false
            Me.column未稅利率.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB0B估價Row() As B0B估價Row
            Return CType(Me.NewRow,B0B估價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B0B估價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B0B估價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B0B估價RowChangedEvent) Is Nothing) Then
                RaiseEvent B0B估價RowChanged(Me, New B0B估價RowChangeEvent(CType(e.Row,B0B估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B0B估價RowChangingEvent) Is Nothing) Then
                RaiseEvent B0B估價RowChanging(Me, New B0B估價RowChangeEvent(CType(e.Row,B0B估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B0B估價RowDeletedEvent) Is Nothing) Then
                RaiseEvent B0B估價RowDeleted(Me, New B0B估價RowChangeEvent(CType(e.Row,B0B估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B0B估價RowDeletingEvent) Is Nothing) Then
                RaiseEvent B0B估價RowDeleting(Me, New B0B估價RowChangeEvent(CType(e.Row,B0B估價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB0B估價Row(ByVal row As B0B估價Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds系統 = New Ds系統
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
            attribute2.FixedValue = "B0B估價DataTable"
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
    Public Class 作廢工單Row
        Inherits Global.System.Data.DataRow
        
        Private table作廢工單 As 作廢工單DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table作廢工單 = CType(Me.Table,作廢工單DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table作廢工單.序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢工單' 中資料行 '序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢工單.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.table作廢工單.工單編號Column),String)
            End Get
            Set
                Me(Me.table作廢工單.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.table作廢工單.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢工單' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢工單.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 刪除者() As Integer
            Get
                Try 
                    Return CType(Me(Me.table作廢工單.刪除者Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢工單' 中資料行 '刪除者' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢工單.刪除者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 刪除時間() As Date
            Get
                Try 
                    Return CType(Me(Me.table作廢工單.刪除時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢工單' 中資料行 '刪除時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢工單.刪除時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 使用電腦() As String
            Get
                Try 
                    Return CType(Me(Me.table作廢工單.使用電腦Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢工單' 中資料行 '使用電腦' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢工單.使用電腦Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.table作廢工單.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢工單' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢工單.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is序Null() As Boolean
            Return Me.IsNull(Me.table作廢工單.序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set序Null()
            Me(Me.table作廢工單.序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.table作廢工單.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.table作廢工單.品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is刪除者Null() As Boolean
            Return Me.IsNull(Me.table作廢工單.刪除者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set刪除者Null()
            Me(Me.table作廢工單.刪除者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is刪除時間Null() As Boolean
            Return Me.IsNull(Me.table作廢工單.刪除時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set刪除時間Null()
            Me(Me.table作廢工單.刪除時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is使用電腦Null() As Boolean
            Return Me.IsNull(Me.table作廢工單.使用電腦Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set使用電腦Null()
            Me(Me.table作廢工單.使用電腦Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.table作廢工單.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.table作廢工單.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 作廢估價Row
        Inherits Global.System.Data.DataRow
        
        Private table作廢估價 As 作廢估價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table作廢估價 = CType(Me.Table,作廢估價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table作廢估價.序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢估價' 中資料行 '序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢估價.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價編號() As String
            Get
                Return CType(Me(Me.table作廢估價.估價編號Column),String)
            End Get
            Set
                Me(Me.table作廢估價.估價編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 刪除時間() As Date
            Get
                Try 
                    Return CType(Me(Me.table作廢估價.刪除時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢估價' 中資料行 '刪除時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢估價.刪除時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 刪除者() As Integer
            Get
                Try 
                    Return CType(Me(Me.table作廢估價.刪除者Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢估價' 中資料行 '刪除者' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢估價.刪除者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 使用電腦() As String
            Get
                Try 
                    Return CType(Me(Me.table作廢估價.使用電腦Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢估價' 中資料行 '使用電腦' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢估價.使用電腦Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.table作廢估價.客戶代號Column),String)
            End Get
            Set
                Me(Me.table作廢估價.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Try 
                    Return CType(Me(Me.table作廢估價.客戶Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢估價' 中資料行 '客戶' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢估價.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.table作廢估價.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '作廢估價' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table作廢估價.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is序Null() As Boolean
            Return Me.IsNull(Me.table作廢估價.序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set序Null()
            Me(Me.table作廢估價.序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is刪除時間Null() As Boolean
            Return Me.IsNull(Me.table作廢估價.刪除時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set刪除時間Null()
            Me(Me.table作廢估價.刪除時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is刪除者Null() As Boolean
            Return Me.IsNull(Me.table作廢估價.刪除者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set刪除者Null()
            Me(Me.table作廢估價.刪除者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is使用電腦Null() As Boolean
            Return Me.IsNull(Me.table作廢估價.使用電腦Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set使用電腦Null()
            Me(Me.table作廢估價.使用電腦Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶Null() As Boolean
            Return Me.IsNull(Me.table作廢估價.客戶Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶Null()
            Me(Me.table作廢估價.客戶Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.table作廢估價.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.table作廢估價.品名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B0C工單Row
        Inherits Global.System.Data.DataRow
        
        Private tableB0C工單 As B0C工單DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB0C工單 = CType(Me.Table,B0C工單DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableB0C工單.工單編號Column),String)
            End Get
            Set
                Me(Me.tableB0C工單.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單日期() As Date
            Get
                Return CType(Me(Me.tableB0C工單.工單日期Column),Date)
            End Get
            Set
                Me(Me.tableB0C工單.工單日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.工單備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '工單備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.工單備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價編號() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.估價編號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '估價編號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.估價編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.付印時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '付印時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.付印時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價等級() As String
            Get
                Return CType(Me(Me.tableB0C工單.牌價等級Column),String)
            End Get
            Set
                Me(Me.tableB0C工單.牌價等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.加工備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '加工備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.加工備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 狀態() As Integer
            Get
                Return CType(Me(Me.tableB0C工單.狀態Column),Integer)
            End Get
            Set
                Me(Me.tableB0C工單.狀態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單類別() As Byte
            Get
                Return CType(Me(Me.tableB0C工單.工單類別Column),Byte)
            End Get
            Set
                Me(Me.tableB0C工單.工單類別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務() As Integer
            Get
                Return CType(Me(Me.tableB0C工單.業務Column),Integer)
            End Get
            Set
                Me(Me.tableB0C工單.業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工務() As Integer
            Get
                Return CType(Me(Me.tableB0C工單.工務Column),Integer)
            End Get
            Set
                Me(Me.tableB0C工單.工務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅總額() As Decimal
            Get
                Return CType(Me(Me.tableB0C工單.未稅總額Column),Decimal)
            End Get
            Set
                Me(Me.tableB0C工單.未稅總額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅成本() As Decimal
            Get
                Return CType(Me(Me.tableB0C工單.未稅成本Column),Decimal)
            End Get
            Set
                Me(Me.tableB0C工單.未稅成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅毛利() As Decimal
            Get
                Return CType(Me(Me.tableB0C工單.未稅毛利Column),Decimal)
            End Get
            Set
                Me(Me.tableB0C工單.未稅毛利Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅利率() As Decimal
            Get
                Return CType(Me(Me.tableB0C工單.未稅利率Column),Decimal)
            End Get
            Set
                Me(Me.tableB0C工單.未稅利率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Return CType(Me(Me.tableB0C工單.付印數量Column),Integer)
            End Get
            Set
                Me(Me.tableB0C工單.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 看印人員() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.看印人員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '看印人員' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.看印人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原始成本() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.原始成本Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '原始成本' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.原始成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開單成本() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.開單成本Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '開單成本' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.開單成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付款成本() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.付款成本Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '付款成本' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.付款成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.客戶代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '客戶代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組別() As String
            Get
                Return CType(Me(Me.tableB0C工單.組別Column),String)
            End Get
            Set
                Me(Me.tableB0C工單.組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出貨日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.出貨日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '出貨日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.出貨日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 應收月份() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0C工單.應收月份Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0C工單' 中資料行 '應收月份' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0C工單.應收月份Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單備註Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.工單備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單備註Null()
            Me(Me.tableB0C工單.工單備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is估價編號Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.估價編號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set估價編號Null()
            Me(Me.tableB0C工單.估價編號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印時間Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.付印時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印時間Null()
            Me(Me.tableB0C工單.付印時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableB0C工單.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工備註Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.加工備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工備註Null()
            Me(Me.tableB0C工單.加工備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableB0C工單.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is看印人員Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.看印人員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set看印人員Null()
            Me(Me.tableB0C工單.看印人員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原始成本Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.原始成本Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原始成本Null()
            Me(Me.tableB0C工單.原始成本Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開單成本Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.開單成本Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開單成本Null()
            Me(Me.tableB0C工單.開單成本Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付款成本Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.付款成本Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付款成本Null()
            Me(Me.tableB0C工單.付款成本Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶代號Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.客戶代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶代號Null()
            Me(Me.tableB0C工單.客戶代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出貨日期Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.出貨日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出貨日期Null()
            Me(Me.tableB0C工單.出貨日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is應收月份Null() As Boolean
            Return Me.IsNull(Me.tableB0C工單.應收月份Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set應收月份Null()
            Me(Me.tableB0C工單.應收月份Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B0B估價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB0B估價 As B0B估價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB0B估價 = CType(Me.Table,B0B估價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價編號() As String
            Get
                Return CType(Me(Me.tableB0B估價.估價編號Column),String)
            End Get
            Set
                Me(Me.tableB0B估價.估價編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價日期() As Date
            Get
                Return CType(Me(Me.tableB0B估價.估價日期Column),Date)
            End Get
            Set
                Me(Me.tableB0B估價.估價日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableB0B估價.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableB0B估價.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.客戶簡稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '客戶簡稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅別() As Byte
            Get
                Return CType(Me(Me.tableB0B估價.營業稅別Column),Byte)
            End Get
            Set
                Me(Me.tableB0B估價.營業稅別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人員() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.接洽人員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '接洽人員' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.接洽人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.業務姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '業務姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.業務姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分機號碼() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.分機號碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '分機號碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.分機號碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.品名名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '品名名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.品名名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 規格描述() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.規格描述Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '規格描述' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.規格描述Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價數量() As Integer
            Get
                Return CType(Me(Me.tableB0B估價.估價數量Column),Integer)
            End Get
            Set
                Me(Me.tableB0B估價.估價數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單位() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.單位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '單位' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.單位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅率() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.營業稅率Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.營業稅率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 產品編號() As String
            Get
                Return CType(Me(Me.tableB0B估價.產品編號Column),String)
            End Get
            Set
                Me(Me.tableB0B估價.產品編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價單價() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.估價單價Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.估價單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價金額() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.估價金額Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.估價金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成品規格() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.成品規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '成品規格' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.成品規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成品尺寸() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.成品尺寸Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '成品尺寸' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.成品尺寸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有效期限() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.有效期限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '有效期限' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.有效期限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 估價備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.估價備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '估價備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.估價備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.工單備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '工單備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.工單備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加工備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.加工備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '加工備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.加工備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 交易備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0B估價.交易備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0B估價' 中資料行 '交易備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0B估價.交易備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印製程() As Boolean
            Get
                Return CType(Me(Me.tableB0B估價.列印製程Column),Boolean)
            End Get
            Set
                Me(Me.tableB0B估價.列印製程Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印摘要() As Boolean
            Get
                Return CType(Me(Me.tableB0B估價.列印摘要Column),Boolean)
            End Get
            Set
                Me(Me.tableB0B估價.列印摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印數量() As Boolean
            Get
                Return CType(Me(Me.tableB0B估價.列印數量Column),Boolean)
            End Get
            Set
                Me(Me.tableB0B估價.列印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印單價() As Boolean
            Get
                Return CType(Me(Me.tableB0B估價.列印單價Column),Boolean)
            End Get
            Set
                Me(Me.tableB0B估價.列印單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印金額() As Boolean
            Get
                Return CType(Me(Me.tableB0B估價.列印金額Column),Boolean)
            End Get
            Set
                Me(Me.tableB0B估價.列印金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印均價() As Boolean
            Get
                Return CType(Me(Me.tableB0B估價.列印均價Column),Boolean)
            End Get
            Set
                Me(Me.tableB0B估價.列印均價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價等級() As String
            Get
                Return CType(Me(Me.tableB0B估價.牌價等級Column),String)
            End Get
            Set
                Me(Me.tableB0B估價.牌價等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 狀態() As Integer
            Get
                Return CType(Me(Me.tableB0B估價.狀態Column),Integer)
            End Get
            Set
                Me(Me.tableB0B估價.狀態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅總額() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.未稅總額Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.未稅總額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅成本() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.未稅成本Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.未稅成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅毛利() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.未稅毛利Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.未稅毛利Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 未稅利率() As Decimal
            Get
                Return CType(Me(Me.tableB0B估價.未稅利率Column),Decimal)
            End Get
            Set
                Me(Me.tableB0B估價.未稅利率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶簡稱Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.客戶簡稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶簡稱Null()
            Me(Me.tableB0B估價.客戶簡稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人員Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.接洽人員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人員Null()
            Me(Me.tableB0B估價.接洽人員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is業務姓名Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.業務姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set業務姓名Null()
            Me(Me.tableB0B估價.業務姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分機號碼Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.分機號碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分機號碼Null()
            Me(Me.tableB0B估價.分機號碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名名稱Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.品名名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名名稱Null()
            Me(Me.tableB0B估價.品名名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is規格描述Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.規格描述Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set規格描述Null()
            Me(Me.tableB0B估價.規格描述Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is單位Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.單位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set單位Null()
            Me(Me.tableB0B估價.單位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成品規格Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.成品規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成品規格Null()
            Me(Me.tableB0B估價.成品規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成品尺寸Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.成品尺寸Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成品尺寸Null()
            Me(Me.tableB0B估價.成品尺寸Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is有效期限Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.有效期限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set有效期限Null()
            Me(Me.tableB0B估價.有效期限Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is估價備註Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.估價備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set估價備註Null()
            Me(Me.tableB0B估價.估價備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單備註Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.工單備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單備註Null()
            Me(Me.tableB0B估價.工單備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is加工備註Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.加工備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set加工備註Null()
            Me(Me.tableB0B估價.加工備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is交易備註Null() As Boolean
            Return Me.IsNull(Me.tableB0B估價.交易備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set交易備註Null()
            Me(Me.tableB0B估價.交易備註Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 作廢工單RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 作廢工單Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 作廢工單Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 作廢工單Row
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
    Public Class 作廢估價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 作廢估價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 作廢估價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 作廢估價Row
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
    Public Class B0C工單RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B0C工單Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B0C工單Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B0C工單Row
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
    Public Class B0B估價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B0B估價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B0B估價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B0B估價Row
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
