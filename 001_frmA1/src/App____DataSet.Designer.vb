Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("App錯誤訊息DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class App錯誤訊息DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableApp錯誤訊息 As App錯誤訊息DataTable
    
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
            If (Not (ds.Tables("App錯誤訊息")) Is Nothing) Then
                MyBase.Tables.Add(New App錯誤訊息DataTable(ds.Tables("App錯誤訊息")))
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
    Public ReadOnly Property App錯誤訊息() As App錯誤訊息DataTable
        Get
            Return Me.tableApp錯誤訊息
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
        Dim cln As App錯誤訊息DataSet = CType(MyBase.Clone,App錯誤訊息DataSet)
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
            If (Not (ds.Tables("App錯誤訊息")) Is Nothing) Then
                MyBase.Tables.Add(New App錯誤訊息DataTable(ds.Tables("App錯誤訊息")))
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
        Me.tableApp錯誤訊息 = CType(MyBase.Tables("App錯誤訊息"),App錯誤訊息DataTable)
        If (initTable = true) Then
            If (Not (Me.tableApp錯誤訊息) Is Nothing) Then
                Me.tableApp錯誤訊息.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "App錯誤訊息DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/App錯誤訊息DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableApp錯誤訊息 = New App錯誤訊息DataTable
        MyBase.Tables.Add(Me.tableApp錯誤訊息)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeApp錯誤訊息() As Boolean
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
        Dim ds As App錯誤訊息DataSet = New App錯誤訊息DataSet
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
    
    Public Delegate Sub App錯誤訊息RowChangeEventHandler(ByVal sender As Object, ByVal e As App錯誤訊息RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class App錯誤訊息DataTable
        Inherits Global.System.Data.TypedTableBase(Of App錯誤訊息Row)
        
        Private columnv00日期時間 As Global.System.Data.DataColumn
        
        Private columnv01客戶名稱 As Global.System.Data.DataColumn
        
        Private columnv02軟體名稱 As Global.System.Data.DataColumn
        
        Private columnv03軟體版本 As Global.System.Data.DataColumn
        
        Private columnv04伺服名稱 As Global.System.Data.DataColumn
        
        Private columnv05資庫名稱 As Global.System.Data.DataColumn
        
        Private columnv06資庫版本 As Global.System.Data.DataColumn
        
        Private columnv11發生日期 As Global.System.Data.DataColumn
        
        Private columnv12發生時間 As Global.System.Data.DataColumn
        
        Private columnv13電腦名稱 As Global.System.Data.DataColumn
        
        Private columnv14登入電腦 As Global.System.Data.DataColumn
        
        Private columnv15登入軟體 As Global.System.Data.DataColumn
        
        Private columnv16作業系統 As Global.System.Data.DataColumn
        
        Private columnv17連線方式 As Global.System.Data.DataColumn
        
        Private columnv18主記憶體 As Global.System.Data.DataColumn
        
        Private columnv21錯誤來源 As Global.System.Data.DataColumn
        
        Private columnv22錯誤訊息 As Global.System.Data.DataColumn
        
        Private columnv23堆疊追蹤 As Global.System.Data.DataColumn
        
        Private columnv31發送郵件 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "App錯誤訊息"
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
        Public ReadOnly Property v00日期時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv00日期時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v01客戶名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv01客戶名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v02軟體名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv02軟體名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v03軟體版本Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv03軟體版本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v04伺服名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv04伺服名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v05資庫名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv05資庫名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v06資庫版本Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv06資庫版本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v11發生日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv11發生日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v12發生時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv12發生時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v13電腦名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv13電腦名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v14登入電腦Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv14登入電腦
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v15登入軟體Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv15登入軟體
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v16作業系統Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv16作業系統
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v17連線方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv17連線方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v18主記憶體Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv18主記憶體
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v21錯誤來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv21錯誤來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v22錯誤訊息Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv22錯誤訊息
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v23堆疊追蹤Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv23堆疊追蹤
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property v31發送郵件Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnv31發送郵件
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As App錯誤訊息Row
            Get
                Return CType(Me.Rows(index),App錯誤訊息Row)
            End Get
        End Property
        
        Public Event App錯誤訊息RowChanging As App錯誤訊息RowChangeEventHandler
        
        Public Event App錯誤訊息RowChanged As App錯誤訊息RowChangeEventHandler
        
        Public Event App錯誤訊息RowDeleting As App錯誤訊息RowChangeEventHandler
        
        Public Event App錯誤訊息RowDeleted As App錯誤訊息RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddApp錯誤訊息Row(ByVal row As App錯誤訊息Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddApp錯誤訊息Row( _
                    ByVal v00日期時間 As String,  _
                    ByVal v01客戶名稱 As String,  _
                    ByVal v02軟體名稱 As String,  _
                    ByVal v03軟體版本 As String,  _
                    ByVal v04伺服名稱 As String,  _
                    ByVal v05資庫名稱 As String,  _
                    ByVal v06資庫版本 As String,  _
                    ByVal v11發生日期 As String,  _
                    ByVal v12發生時間 As String,  _
                    ByVal v13電腦名稱 As String,  _
                    ByVal v14登入電腦 As String,  _
                    ByVal v15登入軟體 As String,  _
                    ByVal v16作業系統 As String,  _
                    ByVal v17連線方式 As String,  _
                    ByVal v18主記憶體 As String,  _
                    ByVal v21錯誤來源 As String,  _
                    ByVal v22錯誤訊息 As String,  _
                    ByVal v23堆疊追蹤 As String,  _
                    ByVal v31發送郵件 As String) As App錯誤訊息Row
            Dim rowApp錯誤訊息Row As App錯誤訊息Row = CType(Me.NewRow,App錯誤訊息Row)
            Dim columnValuesArray() As Object = New Object() {v00日期時間, v01客戶名稱, v02軟體名稱, v03軟體版本, v04伺服名稱, v05資庫名稱, v06資庫版本, v11發生日期, v12發生時間, v13電腦名稱, v14登入電腦, v15登入軟體, v16作業系統, v17連線方式, v18主記憶體, v21錯誤來源, v22錯誤訊息, v23堆疊追蹤, v31發送郵件}
            rowApp錯誤訊息Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowApp錯誤訊息Row)
            Return rowApp錯誤訊息Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As App錯誤訊息DataTable = CType(MyBase.Clone,App錯誤訊息DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New App錯誤訊息DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnv00日期時間 = MyBase.Columns("v00日期時間")
            Me.columnv01客戶名稱 = MyBase.Columns("v01客戶名稱")
            Me.columnv02軟體名稱 = MyBase.Columns("v02軟體名稱")
            Me.columnv03軟體版本 = MyBase.Columns("v03軟體版本")
            Me.columnv04伺服名稱 = MyBase.Columns("v04伺服名稱")
            Me.columnv05資庫名稱 = MyBase.Columns("v05資庫名稱")
            Me.columnv06資庫版本 = MyBase.Columns("v06資庫版本")
            Me.columnv11發生日期 = MyBase.Columns("v11發生日期")
            Me.columnv12發生時間 = MyBase.Columns("v12發生時間")
            Me.columnv13電腦名稱 = MyBase.Columns("v13電腦名稱")
            Me.columnv14登入電腦 = MyBase.Columns("v14登入電腦")
            Me.columnv15登入軟體 = MyBase.Columns("v15登入軟體")
            Me.columnv16作業系統 = MyBase.Columns("v16作業系統")
            Me.columnv17連線方式 = MyBase.Columns("v17連線方式")
            Me.columnv18主記憶體 = MyBase.Columns("v18主記憶體")
            Me.columnv21錯誤來源 = MyBase.Columns("v21錯誤來源")
            Me.columnv22錯誤訊息 = MyBase.Columns("v22錯誤訊息")
            Me.columnv23堆疊追蹤 = MyBase.Columns("v23堆疊追蹤")
            Me.columnv31發送郵件 = MyBase.Columns("v31發送郵件")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnv00日期時間 = New Global.System.Data.DataColumn("v00日期時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv00日期時間)
            Me.columnv01客戶名稱 = New Global.System.Data.DataColumn("v01客戶名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv01客戶名稱)
            Me.columnv02軟體名稱 = New Global.System.Data.DataColumn("v02軟體名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv02軟體名稱)
            Me.columnv03軟體版本 = New Global.System.Data.DataColumn("v03軟體版本", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv03軟體版本)
            Me.columnv04伺服名稱 = New Global.System.Data.DataColumn("v04伺服名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv04伺服名稱)
            Me.columnv05資庫名稱 = New Global.System.Data.DataColumn("v05資庫名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv05資庫名稱)
            Me.columnv06資庫版本 = New Global.System.Data.DataColumn("v06資庫版本", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv06資庫版本)
            Me.columnv11發生日期 = New Global.System.Data.DataColumn("v11發生日期", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv11發生日期)
            Me.columnv12發生時間 = New Global.System.Data.DataColumn("v12發生時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv12發生時間)
            Me.columnv13電腦名稱 = New Global.System.Data.DataColumn("v13電腦名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv13電腦名稱)
            Me.columnv14登入電腦 = New Global.System.Data.DataColumn("v14登入電腦", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv14登入電腦)
            Me.columnv15登入軟體 = New Global.System.Data.DataColumn("v15登入軟體", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv15登入軟體)
            Me.columnv16作業系統 = New Global.System.Data.DataColumn("v16作業系統", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv16作業系統)
            Me.columnv17連線方式 = New Global.System.Data.DataColumn("v17連線方式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv17連線方式)
            Me.columnv18主記憶體 = New Global.System.Data.DataColumn("v18主記憶體", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv18主記憶體)
            Me.columnv21錯誤來源 = New Global.System.Data.DataColumn("v21錯誤來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv21錯誤來源)
            Me.columnv22錯誤訊息 = New Global.System.Data.DataColumn("v22錯誤訊息", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv22錯誤訊息)
            Me.columnv23堆疊追蹤 = New Global.System.Data.DataColumn("v23堆疊追蹤", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv23堆疊追蹤)
            Me.columnv31發送郵件 = New Global.System.Data.DataColumn("v31發送郵件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv31發送郵件)
            Me.columnv05資庫名稱.Caption = "DataColumn5"
            Me.columnv06資庫版本.Caption = "DataColumn5"
            Me.columnv11發生日期.Caption = "DataColumn5"
            Me.columnv12發生時間.Caption = "DataColumn5"
            Me.columnv13電腦名稱.Caption = "DataColumn5"
            Me.columnv14登入電腦.Caption = "DataColumn5"
            Me.columnv15登入軟體.Caption = "DataColumn5"
            Me.columnv16作業系統.Caption = "DataColumn5"
            Me.columnv17連線方式.Caption = "DataColumn5"
            Me.columnv18主記憶體.Caption = "DataColumn5"
            Me.columnv21錯誤來源.Caption = "DataColumn5"
            Me.columnv22錯誤訊息.Caption = "DataColumn5"
            Me.columnv23堆疊追蹤.Caption = "DataColumn5"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewApp錯誤訊息Row() As App錯誤訊息Row
            Return CType(Me.NewRow,App錯誤訊息Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder( _
                    ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New App錯誤訊息Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(App錯誤訊息Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.App錯誤訊息RowChangedEvent) Is Nothing) Then
                RaiseEvent App錯誤訊息RowChanged(Me, New App錯誤訊息RowChangeEvent(CType(e.Row,App錯誤訊息Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.App錯誤訊息RowChangingEvent) Is Nothing) Then
                RaiseEvent App錯誤訊息RowChanging(Me, New App錯誤訊息RowChangeEvent(CType(e.Row,App錯誤訊息Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.App錯誤訊息RowDeletedEvent) Is Nothing) Then
                RaiseEvent App錯誤訊息RowDeleted(Me, New App錯誤訊息RowChangeEvent(CType(e.Row,App錯誤訊息Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.App錯誤訊息RowDeletingEvent) Is Nothing) Then
                RaiseEvent App錯誤訊息RowDeleting(Me, New App錯誤訊息RowChangeEvent(CType(e.Row,App錯誤訊息Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveApp錯誤訊息Row(ByVal row As App錯誤訊息Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As App錯誤訊息DataSet = New App錯誤訊息DataSet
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
            attribute2.FixedValue = "App錯誤訊息DataTable"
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
    Public Class App錯誤訊息Row
        Inherits Global.System.Data.DataRow
        
        Private tableApp錯誤訊息 As App錯誤訊息DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApp錯誤訊息 = CType(Me.Table,App錯誤訊息DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v00日期時間() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v00日期時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v00日期時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v00日期時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v01客戶名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v01客戶名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v01客戶名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v01客戶名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v02軟體名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v02軟體名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v02軟體名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v02軟體名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v03軟體版本() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v03軟體版本Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v03軟體版本' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v03軟體版本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v04伺服名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v04伺服名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v04伺服名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v04伺服名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v05資庫名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v05資庫名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v05資庫名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v05資庫名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v06資庫版本() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v06資庫版本Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v06資庫版本' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v06資庫版本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v11發生日期() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v11發生日期Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v11發生日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v11發生日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v12發生時間() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v12發生時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v12發生時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v12發生時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v13電腦名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v13電腦名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v13電腦名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v13電腦名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v14登入電腦() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v14登入電腦Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v14登入電腦' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v14登入電腦Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v15登入軟體() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v15登入軟體Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v15登入軟體' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v15登入軟體Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v16作業系統() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v16作業系統Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v16作業系統' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v16作業系統Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v17連線方式() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v17連線方式Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v17連線方式' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v17連線方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v18主記憶體() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v18主記憶體Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v18主記憶體' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v18主記憶體Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v21錯誤來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v21錯誤來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v21錯誤來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v21錯誤來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v22錯誤訊息() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v22錯誤訊息Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v22錯誤訊息' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v22錯誤訊息Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v23堆疊追蹤() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v23堆疊追蹤Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v23堆疊追蹤' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v23堆疊追蹤Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v31發送郵件() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp錯誤訊息.v31發送郵件Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'App錯誤訊息' 中資料行 'v31發送郵件' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableApp錯誤訊息.v31發送郵件Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv00日期時間Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v00日期時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv00日期時間Null()
            Me(Me.tableApp錯誤訊息.v00日期時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv01客戶名稱Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v01客戶名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv01客戶名稱Null()
            Me(Me.tableApp錯誤訊息.v01客戶名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv02軟體名稱Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v02軟體名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv02軟體名稱Null()
            Me(Me.tableApp錯誤訊息.v02軟體名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv03軟體版本Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v03軟體版本Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv03軟體版本Null()
            Me(Me.tableApp錯誤訊息.v03軟體版本Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv04伺服名稱Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v04伺服名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv04伺服名稱Null()
            Me(Me.tableApp錯誤訊息.v04伺服名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv05資庫名稱Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v05資庫名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv05資庫名稱Null()
            Me(Me.tableApp錯誤訊息.v05資庫名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv06資庫版本Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v06資庫版本Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv06資庫版本Null()
            Me(Me.tableApp錯誤訊息.v06資庫版本Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv11發生日期Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v11發生日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv11發生日期Null()
            Me(Me.tableApp錯誤訊息.v11發生日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv12發生時間Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v12發生時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv12發生時間Null()
            Me(Me.tableApp錯誤訊息.v12發生時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv13電腦名稱Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v13電腦名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv13電腦名稱Null()
            Me(Me.tableApp錯誤訊息.v13電腦名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv14登入電腦Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v14登入電腦Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv14登入電腦Null()
            Me(Me.tableApp錯誤訊息.v14登入電腦Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv15登入軟體Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v15登入軟體Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv15登入軟體Null()
            Me(Me.tableApp錯誤訊息.v15登入軟體Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv16作業系統Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v16作業系統Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv16作業系統Null()
            Me(Me.tableApp錯誤訊息.v16作業系統Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv17連線方式Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v17連線方式Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv17連線方式Null()
            Me(Me.tableApp錯誤訊息.v17連線方式Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv18主記憶體Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v18主記憶體Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv18主記憶體Null()
            Me(Me.tableApp錯誤訊息.v18主記憶體Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv21錯誤來源Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v21錯誤來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv21錯誤來源Null()
            Me(Me.tableApp錯誤訊息.v21錯誤來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv22錯誤訊息Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v22錯誤訊息Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv22錯誤訊息Null()
            Me(Me.tableApp錯誤訊息.v22錯誤訊息Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv23堆疊追蹤Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v23堆疊追蹤Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv23堆疊追蹤Null()
            Me(Me.tableApp錯誤訊息.v23堆疊追蹤Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isv31發送郵件Null() As Boolean
            Return Me.IsNull(Me.tableApp錯誤訊息.v31發送郵件Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setv31發送郵件Null()
            Me(Me.tableApp錯誤訊息.v31發送郵件Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class App錯誤訊息RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As App錯誤訊息Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As App錯誤訊息Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As App錯誤訊息Row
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
