Option Strict Off
Option Explicit On

'''<summary>
'''代表強型別資料集。
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds人事"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Ds人事
    Inherits Global.System.Data.DataSet
    
    Private tableX01人事 As X01人事DataTable
    
    Private tableZ01權限等級 As Z01權限等級DataTable
    
    Private tableZ02權限內容 As Z02權限內容DataTable
    
    Private relationFK_Z02_Z01 As Global.System.Data.DataRelation
    
    Private relationZ01_X01 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("X01人事")) Is Nothing) Then
                MyBase.Tables.Add(New X01人事DataTable(ds.Tables("X01人事")))
            End If
            If (Not (ds.Tables("Z01權限等級")) Is Nothing) Then
                MyBase.Tables.Add(New Z01權限等級DataTable(ds.Tables("Z01權限等級")))
            End If
            If (Not (ds.Tables("Z02權限內容")) Is Nothing) Then
                MyBase.Tables.Add(New Z02權限內容DataTable(ds.Tables("Z02權限內容")))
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
    Public ReadOnly Property X01人事() As X01人事DataTable
        Get
            Return Me.tableX01人事
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z01權限等級() As Z01權限等級DataTable
        Get
            Return Me.tableZ01權限等級
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z02權限內容() As Z02權限內容DataTable
        Get
            Return Me.tableZ02權限內容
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
        Dim cln As Ds人事 = CType(MyBase.Clone,Ds人事)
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
            If (Not (ds.Tables("X01人事")) Is Nothing) Then
                MyBase.Tables.Add(New X01人事DataTable(ds.Tables("X01人事")))
            End If
            If (Not (ds.Tables("Z01權限等級")) Is Nothing) Then
                MyBase.Tables.Add(New Z01權限等級DataTable(ds.Tables("Z01權限等級")))
            End If
            If (Not (ds.Tables("Z02權限內容")) Is Nothing) Then
                MyBase.Tables.Add(New Z02權限內容DataTable(ds.Tables("Z02權限內容")))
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
        Me.tableX01人事 = CType(MyBase.Tables("X01人事"),X01人事DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX01人事) Is Nothing) Then
                Me.tableX01人事.InitVars
            End If
        End If
        Me.tableZ01權限等級 = CType(MyBase.Tables("Z01權限等級"),Z01權限等級DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ01權限等級) Is Nothing) Then
                Me.tableZ01權限等級.InitVars
            End If
        End If
        Me.tableZ02權限內容 = CType(MyBase.Tables("Z02權限內容"),Z02權限內容DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ02權限內容) Is Nothing) Then
                Me.tableZ02權限內容.InitVars
            End If
        End If
        Me.relationFK_Z02_Z01 = Me.Relations("FK_Z02_Z01")
        Me.relationZ01_X01 = Me.Relations("Z01_X01")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds人事"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds人事.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableX01人事 = New X01人事DataTable(false)
        MyBase.Tables.Add(Me.tableX01人事)
        Me.tableZ01權限等級 = New Z01權限等級DataTable
        MyBase.Tables.Add(Me.tableZ01權限等級)
        Me.tableZ02權限內容 = New Z02權限內容DataTable
        MyBase.Tables.Add(Me.tableZ02權限內容)
        Me.relationFK_Z02_Z01 = New Global.System.Data.DataRelation("FK_Z02_Z01", New Global.System.Data.DataColumn() {Me.tableZ01權限等級.代號Column}, New Global.System.Data.DataColumn() {Me.tableZ02權限內容.代號Column}, false)
        Me.Relations.Add(Me.relationFK_Z02_Z01)
        Me.relationZ01_X01 = New Global.System.Data.DataRelation("Z01_X01", New Global.System.Data.DataColumn() {Me.tableZ01權限等級.代號Column}, New Global.System.Data.DataColumn() {Me.tableX01人事.權限Column}, false)
        Me.Relations.Add(Me.relationZ01_X01)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX01人事() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZ01權限等級() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZ02權限內容() As Boolean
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
        Dim ds As Ds人事 = New Ds人事()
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
        Me.X01人事.權限等級Column.Expression = "parent.等級"
        Me.X01人事.權限描述Column.Expression = "parent.描述"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub X01人事RowChangeEventHandler(ByVal sender As Object, ByVal e As X01人事RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Z01權限等級RowChangeEventHandler(ByVal sender As Object, ByVal e As Z01權限等級RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Z02權限內容RowChangeEventHandler(ByVal sender As Object, ByVal e As Z02權限內容RowChangeEvent)
    
    '''<summary>
    '''代表 X01人事 資料表中的強型別資料列。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class X01人事DataTable
        Inherits Global.System.Data.TypedTableBase(Of X01人事Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column代號 As Global.System.Data.DataColumn
        
        Private column姓名 As Global.System.Data.DataColumn
        
        Private column暱稱 As Global.System.Data.DataColumn
        
        Private column檔名前導 As Global.System.Data.DataColumn
        
        Private column身分證號 As Global.System.Data.DataColumn
        
        Private column出生日期 As Global.System.Data.DataColumn
        
        Private column性別 As Global.System.Data.DataColumn
        
        Private column學歷 As Global.System.Data.DataColumn
        
        Private column婚姻 As Global.System.Data.DataColumn
        
        Private column住家電話 As Global.System.Data.DataColumn
        
        Private column行動電話 As Global.System.Data.DataColumn
        
        Private column郵遞區號 As Global.System.Data.DataColumn
        
        Private column縣市鄉鎮 As Global.System.Data.DataColumn
        
        Private column通訊地址 As Global.System.Data.DataColumn
        
        Private column電子信箱 As Global.System.Data.DataColumn
        
        Private column連絡人 As Global.System.Data.DataColumn
        
        Private column連絡人關係 As Global.System.Data.DataColumn
        
        Private column連絡人電話 As Global.System.Data.DataColumn
        
        Private column部門 As Global.System.Data.DataColumn
        
        Private column分機號碼 As Global.System.Data.DataColumn
        
        Private column職稱 As Global.System.Data.DataColumn
        
        Private column帳號 As Global.System.Data.DataColumn
        
        Private column密碼 As Global.System.Data.DataColumn
        
        Private column權限 As Global.System.Data.DataColumn
        
        Private column權限等級 As Global.System.Data.DataColumn
        
        Private column權限描述 As Global.System.Data.DataColumn
        
        Private column到職日期 As Global.System.Data.DataColumn
        
        Private column離職日期 As Global.System.Data.DataColumn
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column相片 As Global.System.Data.DataColumn
        
        Private column資料權限 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "X01人事"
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
        Public ReadOnly Property 代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 暱稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column暱稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 檔名前導Column() As Global.System.Data.DataColumn
            Get
                Return Me.column檔名前導
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 身分證號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column身分證號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出生日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出生日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 性別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column性別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 學歷Column() As Global.System.Data.DataColumn
            Get
                Return Me.column學歷
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 婚姻Column() As Global.System.Data.DataColumn
            Get
                Return Me.column婚姻
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 住家電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住家電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 行動電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column行動電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 郵遞區號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵遞區號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 縣市鄉鎮Column() As Global.System.Data.DataColumn
            Get
                Return Me.column縣市鄉鎮
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 通訊地址Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通訊地址
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 電子信箱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電子信箱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡人關係Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡人關係
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡人電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡人電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 部門Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部門
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分機號碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分機號碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 職稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column職稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 帳號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 密碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column密碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 權限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column權限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 權限等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column權限等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 權限描述Column() As Global.System.Data.DataColumn
            Get
                Return Me.column權限描述
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 到職日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column到職日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 離職日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column離職日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 相片Column() As Global.System.Data.DataColumn
            Get
                Return Me.column相片
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 資料權限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column資料權限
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X01人事Row
            Get
                Return CType(Me.Rows(index),X01人事Row)
            End Get
        End Property
        
        Public Event X01人事RowChanging As X01人事RowChangeEventHandler
        
        Public Event X01人事RowChanged As X01人事RowChangeEventHandler
        
        Public Event X01人事RowDeleting As X01人事RowChangeEventHandler
        
        Public Event X01人事RowDeleted As X01人事RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX01人事Row(ByVal row As X01人事Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX01人事Row( _
                    ByVal 代號 As String,  _
                    ByVal 姓名 As String,  _
                    ByVal 暱稱 As String,  _
                    ByVal 檔名前導 As String,  _
                    ByVal 身分證號 As String,  _
                    ByVal 出生日期 As Date,  _
                    ByVal 性別 As Boolean,  _
                    ByVal 學歷 As Byte,  _
                    ByVal 婚姻 As Boolean,  _
                    ByVal 住家電話 As String,  _
                    ByVal 行動電話 As String,  _
                    ByVal 郵遞區號 As String,  _
                    ByVal 縣市鄉鎮 As String,  _
                    ByVal 通訊地址 As String,  _
                    ByVal 電子信箱 As String,  _
                    ByVal 連絡人 As String,  _
                    ByVal 連絡人關係 As String,  _
                    ByVal 連絡人電話 As String,  _
                    ByVal 部門 As Integer,  _
                    ByVal 分機號碼 As String,  _
                    ByVal 職稱 As String,  _
                    ByVal 帳號 As String,  _
                    ByVal 密碼 As String,  _
                    ByVal parentZ01權限等級RowByZ01_X01 As Z01權限等級Row,  _
                    ByVal 權限等級 As String,  _
                    ByVal 權限描述 As String,  _
                    ByVal 到職日期 As Date,  _
                    ByVal 離職日期 As Date,  _
                    ByVal 備註 As String,  _
                    ByVal 相片 As Byte(),  _
                    ByVal 資料權限 As Byte) As X01人事Row
            Dim rowX01人事Row As X01人事Row = CType(Me.NewRow,X01人事Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 代號, 姓名, 暱稱, 檔名前導, 身分證號, 出生日期, 性別, 學歷, 婚姻, 住家電話, 行動電話, 郵遞區號, 縣市鄉鎮, 通訊地址, 電子信箱, 連絡人, 連絡人關係, 連絡人電話, 部門, 分機號碼, 職稱, 帳號, 密碼, Nothing, 權限等級, 權限描述, 到職日期, 離職日期, 備註, 相片, 資料權限}
            If (Not (parentZ01權限等級RowByZ01_X01) Is Nothing) Then
                columnValuesArray(24) = parentZ01權限等級RowByZ01_X01(0)
            End If
            rowX01人事Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX01人事Row)
            Return rowX01人事Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX01人事Row( _
                    ByVal 代號 As String,  _
                    ByVal 姓名 As String,  _
                    ByVal 暱稱 As String,  _
                    ByVal 檔名前導 As String,  _
                    ByVal 身分證號 As String,  _
                    ByVal 出生日期 As Date,  _
                    ByVal 性別 As Boolean,  _
                    ByVal 學歷 As Byte,  _
                    ByVal 婚姻 As Boolean,  _
                    ByVal 住家電話 As String,  _
                    ByVal 行動電話 As String,  _
                    ByVal 郵遞區號 As String,  _
                    ByVal 縣市鄉鎮 As String,  _
                    ByVal 通訊地址 As String,  _
                    ByVal 電子信箱 As String,  _
                    ByVal 連絡人 As String,  _
                    ByVal 連絡人關係 As String,  _
                    ByVal 連絡人電話 As String,  _
                    ByVal 部門 As Integer,  _
                    ByVal 分機號碼 As String,  _
                    ByVal 職稱 As String,  _
                    ByVal 帳號 As String,  _
                    ByVal 密碼 As String,  _
                    ByVal parentZ01權限等級RowByZ01_X01 As Z01權限等級Row,  _
                    ByVal 到職日期 As Date,  _
                    ByVal 離職日期 As Date,  _
                    ByVal 備註 As String,  _
                    ByVal 相片 As Byte(),  _
                    ByVal 資料權限 As Byte) As X01人事Row
            Dim rowX01人事Row As X01人事Row = CType(Me.NewRow,X01人事Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 代號, 姓名, 暱稱, 檔名前導, 身分證號, 出生日期, 性別, 學歷, 婚姻, 住家電話, 行動電話, 郵遞區號, 縣市鄉鎮, 通訊地址, 電子信箱, 連絡人, 連絡人關係, 連絡人電話, 部門, 分機號碼, 職稱, 帳號, 密碼, Nothing, Nothing, Nothing, 到職日期, 離職日期, 備註, 相片, 資料權限}
            If (Not (parentZ01權限等級RowByZ01_X01) Is Nothing) Then
                columnValuesArray(24) = parentZ01權限等級RowByZ01_X01(0)
            End If
            rowX01人事Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX01人事Row)
            Return rowX01人事Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As X01人事Row
            Return CType(Me.Rows.Find(New Object() {序}),X01人事Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X01人事DataTable = CType(MyBase.Clone,X01人事DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X01人事DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column代號 = MyBase.Columns("代號")
            Me.column姓名 = MyBase.Columns("姓名")
            Me.column暱稱 = MyBase.Columns("暱稱")
            Me.column檔名前導 = MyBase.Columns("檔名前導")
            Me.column身分證號 = MyBase.Columns("身分證號")
            Me.column出生日期 = MyBase.Columns("出生日期")
            Me.column性別 = MyBase.Columns("性別")
            Me.column學歷 = MyBase.Columns("學歷")
            Me.column婚姻 = MyBase.Columns("婚姻")
            Me.column住家電話 = MyBase.Columns("住家電話")
            Me.column行動電話 = MyBase.Columns("行動電話")
            Me.column郵遞區號 = MyBase.Columns("郵遞區號")
            Me.column縣市鄉鎮 = MyBase.Columns("縣市鄉鎮")
            Me.column通訊地址 = MyBase.Columns("通訊地址")
            Me.column電子信箱 = MyBase.Columns("電子信箱")
            Me.column連絡人 = MyBase.Columns("連絡人")
            Me.column連絡人關係 = MyBase.Columns("連絡人關係")
            Me.column連絡人電話 = MyBase.Columns("連絡人電話")
            Me.column部門 = MyBase.Columns("部門")
            Me.column分機號碼 = MyBase.Columns("分機號碼")
            Me.column職稱 = MyBase.Columns("職稱")
            Me.column帳號 = MyBase.Columns("帳號")
            Me.column密碼 = MyBase.Columns("密碼")
            Me.column權限 = MyBase.Columns("權限")
            Me.column權限等級 = MyBase.Columns("權限等級")
            Me.column權限描述 = MyBase.Columns("權限描述")
            Me.column到職日期 = MyBase.Columns("到職日期")
            Me.column離職日期 = MyBase.Columns("離職日期")
            Me.column備註 = MyBase.Columns("備註")
            Me.column相片 = MyBase.Columns("相片")
            Me.column資料權限 = MyBase.Columns("資料權限")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column代號 = New Global.System.Data.DataColumn("代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代號)
            Me.column姓名 = New Global.System.Data.DataColumn("姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column姓名)
            Me.column暱稱 = New Global.System.Data.DataColumn("暱稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暱稱)
            Me.column檔名前導 = New Global.System.Data.DataColumn("檔名前導", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column檔名前導)
            Me.column身分證號 = New Global.System.Data.DataColumn("身分證號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column身分證號)
            Me.column出生日期 = New Global.System.Data.DataColumn("出生日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出生日期)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column學歷 = New Global.System.Data.DataColumn("學歷", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column學歷)
            Me.column婚姻 = New Global.System.Data.DataColumn("婚姻", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column婚姻)
            Me.column住家電話 = New Global.System.Data.DataColumn("住家電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住家電話)
            Me.column行動電話 = New Global.System.Data.DataColumn("行動電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行動電話)
            Me.column郵遞區號 = New Global.System.Data.DataColumn("郵遞區號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵遞區號)
            Me.column縣市鄉鎮 = New Global.System.Data.DataColumn("縣市鄉鎮", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縣市鄉鎮)
            Me.column通訊地址 = New Global.System.Data.DataColumn("通訊地址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通訊地址)
            Me.column電子信箱 = New Global.System.Data.DataColumn("電子信箱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電子信箱)
            Me.column連絡人 = New Global.System.Data.DataColumn("連絡人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡人)
            Me.column連絡人關係 = New Global.System.Data.DataColumn("連絡人關係", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡人關係)
            Me.column連絡人電話 = New Global.System.Data.DataColumn("連絡人電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡人電話)
            Me.column部門 = New Global.System.Data.DataColumn("部門", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門)
            Me.column分機號碼 = New Global.System.Data.DataColumn("分機號碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分機號碼)
            Me.column職稱 = New Global.System.Data.DataColumn("職稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column職稱)
            Me.column帳號 = New Global.System.Data.DataColumn("帳號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳號)
            Me.column密碼 = New Global.System.Data.DataColumn("密碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column密碼)
            Me.column權限 = New Global.System.Data.DataColumn("權限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column權限)
            Me.column權限等級 = New Global.System.Data.DataColumn("權限等級", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column權限等級)
            Me.column權限描述 = New Global.System.Data.DataColumn("權限描述", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column權限描述)
            Me.column到職日期 = New Global.System.Data.DataColumn("到職日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column到職日期)
            Me.column離職日期 = New Global.System.Data.DataColumn("離職日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column離職日期)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column相片 = New Global.System.Data.DataColumn("相片", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column相片)
            Me.column資料權限 = New Global.System.Data.DataColumn("資料權限", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資料權限)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column代號.AllowDBNull = false
            Me.column代號.MaxLength = 8
            Me.column姓名.AllowDBNull = false
            Me.column姓名.MaxLength = 12
            Me.column暱稱.MaxLength = 4
            Me.column檔名前導.MaxLength = 2
            Me.column身分證號.MaxLength = 20
            Me.column性別.AllowDBNull = false
            Me.column學歷.AllowDBNull = false
            Me.column婚姻.AllowDBNull = false
            Me.column住家電話.MaxLength = 16
            Me.column行動電話.MaxLength = 16
            Me.column郵遞區號.MaxLength = 6
            Me.column縣市鄉鎮.MaxLength = 20
            Me.column通訊地址.MaxLength = 60
            Me.column電子信箱.MaxLength = 60
            Me.column連絡人.MaxLength = 12
            Me.column連絡人關係.MaxLength = 4
            Me.column連絡人電話.MaxLength = 32
            Me.column分機號碼.MaxLength = 4
            Me.column職稱.MaxLength = 8
            Me.column帳號.AllowDBNull = false
            Me.column帳號.MaxLength = 16
            Me.column密碼.AllowDBNull = false
            Me.column密碼.MaxLength = 16
            Me.column權限.AllowDBNull = false
            Me.column權限等級.ReadOnly = true
            Me.column權限等級.MaxLength = 8
            Me.column權限描述.ReadOnly = true
            Me.column權限描述.MaxLength = 30
            Me.column到職日期.AllowDBNull = false
            Me.column備註.MaxLength = 2147483647
            Me.column資料權限.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX01人事Row() As X01人事Row
            Return CType(Me.NewRow,X01人事Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X01人事Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X01人事Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.權限等級Column.Expression = "parent.等級"
            Me.權限描述Column.Expression = "parent.描述"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X01人事RowChangedEvent) Is Nothing) Then
                RaiseEvent X01人事RowChanged(Me, New X01人事RowChangeEvent(CType(e.Row,X01人事Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X01人事RowChangingEvent) Is Nothing) Then
                RaiseEvent X01人事RowChanging(Me, New X01人事RowChangeEvent(CType(e.Row,X01人事Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X01人事RowDeletedEvent) Is Nothing) Then
                RaiseEvent X01人事RowDeleted(Me, New X01人事RowChangeEvent(CType(e.Row,X01人事Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X01人事RowDeletingEvent) Is Nothing) Then
                RaiseEvent X01人事RowDeleting(Me, New X01人事RowChangeEvent(CType(e.Row,X01人事Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX01人事Row(ByVal row As X01人事Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds人事 = New Ds人事()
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
            attribute2.FixedValue = "X01人事DataTable"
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
    '''代表 Z01權限等級 資料表中的強型別資料列。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Z01權限等級DataTable
        Inherits Global.System.Data.TypedTableBase(Of Z01權限等級Row)
        
        Private column代號 As Global.System.Data.DataColumn
        
        Private column等級 As Global.System.Data.DataColumn
        
        Private column描述 As Global.System.Data.DataColumn
        
        Private column跨區 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Z01權限等級"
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
        Public ReadOnly Property 代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 描述Column() As Global.System.Data.DataColumn
            Get
                Return Me.column描述
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 跨區Column() As Global.System.Data.DataColumn
            Get
                Return Me.column跨區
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Z01權限等級Row
            Get
                Return CType(Me.Rows(index),Z01權限等級Row)
            End Get
        End Property
        
        Public Event Z01權限等級RowChanging As Z01權限等級RowChangeEventHandler
        
        Public Event Z01權限等級RowChanged As Z01權限等級RowChangeEventHandler
        
        Public Event Z01權限等級RowDeleting As Z01權限等級RowChangeEventHandler
        
        Public Event Z01權限等級RowDeleted As Z01權限等級RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddZ01權限等級Row(ByVal row As Z01權限等級Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddZ01權限等級Row(ByVal 等級 As String, ByVal 描述 As String, ByVal 跨區 As Boolean) As Z01權限等級Row
            Dim rowZ01權限等級Row As Z01權限等級Row = CType(Me.NewRow,Z01權限等級Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 等級, 描述, 跨區}
            rowZ01權限等級Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowZ01權限等級Row)
            Return rowZ01權限等級Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy代號(ByVal 代號 As Integer) As Z01權限等級Row
            Return CType(Me.Rows.Find(New Object() {代號}),Z01權限等級Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Z01權限等級DataTable = CType(MyBase.Clone,Z01權限等級DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Z01權限等級DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column代號 = MyBase.Columns("代號")
            Me.column等級 = MyBase.Columns("等級")
            Me.column描述 = MyBase.Columns("描述")
            Me.column跨區 = MyBase.Columns("跨區")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column代號 = New Global.System.Data.DataColumn("代號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代號)
            Me.column等級 = New Global.System.Data.DataColumn("等級", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級)
            Me.column描述 = New Global.System.Data.DataColumn("描述", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column描述)
            Me.column跨區 = New Global.System.Data.DataColumn("跨區", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column跨區)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column代號}, true))
            Me.column代號.AutoIncrement = true
            Me.column代號.AllowDBNull = false
            Me.column代號.ReadOnly = true
            Me.column代號.Unique = true
            Me.column等級.AllowDBNull = false
            Me.column等級.MaxLength = 8
            Me.column描述.MaxLength = 30
            Me.column跨區.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewZ01權限等級Row() As Z01權限等級Row
            Return CType(Me.NewRow,Z01權限等級Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Z01權限等級Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Z01權限等級Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Z01權限等級RowChangedEvent) Is Nothing) Then
                RaiseEvent Z01權限等級RowChanged(Me, New Z01權限等級RowChangeEvent(CType(e.Row,Z01權限等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Z01權限等級RowChangingEvent) Is Nothing) Then
                RaiseEvent Z01權限等級RowChanging(Me, New Z01權限等級RowChangeEvent(CType(e.Row,Z01權限等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Z01權限等級RowDeletedEvent) Is Nothing) Then
                RaiseEvent Z01權限等級RowDeleted(Me, New Z01權限等級RowChangeEvent(CType(e.Row,Z01權限等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Z01權限等級RowDeletingEvent) Is Nothing) Then
                RaiseEvent Z01權限等級RowDeleting(Me, New Z01權限等級RowChangeEvent(CType(e.Row,Z01權限等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveZ01權限等級Row(ByVal row As Z01權限等級Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds人事 = New Ds人事()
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
            attribute2.FixedValue = "Z01權限等級DataTable"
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
    '''代表 Z02權限內容 資料表中的強型別資料列。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Z02權限內容DataTable
        Inherits Global.System.Data.TypedTableBase(Of Z02權限內容Row)
        
        Private column代號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column權限 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Z02權限內容"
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
        Public ReadOnly Property 代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 權限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column權限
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Z02權限內容Row
            Get
                Return CType(Me.Rows(index),Z02權限內容Row)
            End Get
        End Property
        
        Public Event Z02權限內容RowChanging As Z02權限內容RowChangeEventHandler
        
        Public Event Z02權限內容RowChanged As Z02權限內容RowChangeEventHandler
        
        Public Event Z02權限內容RowDeleting As Z02權限內容RowChangeEventHandler
        
        Public Event Z02權限內容RowDeleted As Z02權限內容RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddZ02權限內容Row(ByVal row As Z02權限內容Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddZ02權限內容Row(ByVal parentZ01權限等級RowByFK_Z02_Z01 As Z01權限等級Row, ByVal 項目 As String, ByVal 權限 As Integer) As Z02權限內容Row
            Dim rowZ02權限內容Row As Z02權限內容Row = CType(Me.NewRow,Z02權限內容Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 項目, 權限}
            If (Not (parentZ01權限等級RowByFK_Z02_Z01) Is Nothing) Then
                columnValuesArray(0) = parentZ01權限等級RowByFK_Z02_Z01(0)
            End If
            rowZ02權限內容Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowZ02權限內容Row)
            Return rowZ02權限內容Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy代號項目(ByVal 代號 As Integer, ByVal 項目 As String) As Z02權限內容Row
            Return CType(Me.Rows.Find(New Object() {代號, 項目}),Z02權限內容Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Z02權限內容DataTable = CType(MyBase.Clone,Z02權限內容DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Z02權限內容DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column代號 = MyBase.Columns("代號")
            Me.column項目 = MyBase.Columns("項目")
            Me.column權限 = MyBase.Columns("權限")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column代號 = New Global.System.Data.DataColumn("代號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代號)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column權限 = New Global.System.Data.DataColumn("權限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column權限)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column代號, Me.column項目}, true))
            Me.column代號.AllowDBNull = false
            Me.column項目.AllowDBNull = false
            Me.column項目.MaxLength = 8
            Me.column權限.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewZ02權限內容Row() As Z02權限內容Row
            Return CType(Me.NewRow,Z02權限內容Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Z02權限內容Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Z02權限內容Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Z02權限內容RowChangedEvent) Is Nothing) Then
                RaiseEvent Z02權限內容RowChanged(Me, New Z02權限內容RowChangeEvent(CType(e.Row,Z02權限內容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Z02權限內容RowChangingEvent) Is Nothing) Then
                RaiseEvent Z02權限內容RowChanging(Me, New Z02權限內容RowChangeEvent(CType(e.Row,Z02權限內容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Z02權限內容RowDeletedEvent) Is Nothing) Then
                RaiseEvent Z02權限內容RowDeleted(Me, New Z02權限內容RowChangeEvent(CType(e.Row,Z02權限內容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Z02權限內容RowDeletingEvent) Is Nothing) Then
                RaiseEvent Z02權限內容RowDeleting(Me, New Z02權限內容RowChangeEvent(CType(e.Row,Z02權限內容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveZ02權限內容Row(ByVal row As Z02權限內容Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds人事 = New Ds人事()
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
            attribute2.FixedValue = "Z02權限內容DataTable"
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
    '''代表 X01人事 資料表中的單一資料列
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class X01人事Row
        Inherits Global.System.Data.DataRow
        
        Private tableX01人事 As X01人事DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX01人事 = CType(Me.Table,X01人事DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序 As Integer
            Get
                Return CType(Me(Me.tableX01人事.序Column),Integer)
            End Get
            Set
                Me(Me.tableX01人事.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 代號 As String
            Get
                Return CType(Me(Me.tableX01人事.代號Column),String)
            End Get
            Set
                Me(Me.tableX01人事.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 姓名 As String
            Get
                Return CType(Me(Me.tableX01人事.姓名Column),String)
            End Get
            Set
                Me(Me.tableX01人事.姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暱稱 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.暱稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '暱稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.暱稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 檔名前導 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.檔名前導Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '檔名前導' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.檔名前導Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 身分證號 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.身分證號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '身分證號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.身分證號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出生日期 As Date
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.出生日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '出生日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.出生日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 性別 As Boolean
            Get
                Return CType(Me(Me.tableX01人事.性別Column),Boolean)
            End Get
            Set
                Me(Me.tableX01人事.性別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 學歷 As Byte
            Get
                Return CType(Me(Me.tableX01人事.學歷Column),Byte)
            End Get
            Set
                Me(Me.tableX01人事.學歷Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 婚姻 As Boolean
            Get
                Return CType(Me(Me.tableX01人事.婚姻Column),Boolean)
            End Get
            Set
                Me(Me.tableX01人事.婚姻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住家電話 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.住家電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '住家電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.住家電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 行動電話 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.行動電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '行動電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.行動電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.郵遞區號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '郵遞區號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市鄉鎮 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.縣市鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '縣市鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.縣市鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通訊地址 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.通訊地址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '通訊地址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.通訊地址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電子信箱 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.電子信箱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '電子信箱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.電子信箱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡人 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.連絡人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '連絡人' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.連絡人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡人關係 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.連絡人關係Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '連絡人關係' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.連絡人關係Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡人電話 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.連絡人電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '連絡人電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.連絡人電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門 As Integer
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.部門Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '部門' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.部門Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分機號碼 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.分機號碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '分機號碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.分機號碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 職稱 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.職稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '職稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.職稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳號 As String
            Get
                Return CType(Me(Me.tableX01人事.帳號Column),String)
            End Get
            Set
                Me(Me.tableX01人事.帳號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 密碼 As String
            Get
                Return CType(Me(Me.tableX01人事.密碼Column),String)
            End Get
            Set
                Me(Me.tableX01人事.密碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 權限 As Integer
            Get
                Return CType(Me(Me.tableX01人事.權限Column),Integer)
            End Get
            Set
                Me(Me.tableX01人事.權限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 權限等級 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.權限等級Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '權限等級' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.權限等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 權限描述 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.權限描述Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '權限描述' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.權限描述Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 到職日期 As Date
            Get
                Return CType(Me(Me.tableX01人事.到職日期Column),Date)
            End Get
            Set
                Me(Me.tableX01人事.到職日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 離職日期 As Date
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.離職日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '離職日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.離職日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註 As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 相片 As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.相片Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '相片' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.相片Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 資料權限 As Byte
            Get
                Return CType(Me(Me.tableX01人事.資料權限Column),Byte)
            End Get
            Set
                Me(Me.tableX01人事.資料權限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Z01權限等級Row As Z01權限等級Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Z01_X01")),Z01權限等級Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Z01_X01"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is暱稱Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.暱稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set暱稱Null()
            Me(Me.tableX01人事.暱稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is檔名前導Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.檔名前導Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set檔名前導Null()
            Me(Me.tableX01人事.檔名前導Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is身分證號Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.身分證號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set身分證號Null()
            Me(Me.tableX01人事.身分證號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出生日期Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.出生日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出生日期Null()
            Me(Me.tableX01人事.出生日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is住家電話Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.住家電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set住家電話Null()
            Me(Me.tableX01人事.住家電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is行動電話Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.行動電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set行動電話Null()
            Me(Me.tableX01人事.行動電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵遞區號Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.郵遞區號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵遞區號Null()
            Me(Me.tableX01人事.郵遞區號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is縣市鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.縣市鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set縣市鄉鎮Null()
            Me(Me.tableX01人事.縣市鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通訊地址Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.通訊地址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通訊地址Null()
            Me(Me.tableX01人事.通訊地址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電子信箱Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.電子信箱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電子信箱Null()
            Me(Me.tableX01人事.電子信箱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡人Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.連絡人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡人Null()
            Me(Me.tableX01人事.連絡人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡人關係Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.連絡人關係Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡人關係Null()
            Me(Me.tableX01人事.連絡人關係Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡人電話Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.連絡人電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡人電話Null()
            Me(Me.tableX01人事.連絡人電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.部門Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門Null()
            Me(Me.tableX01人事.部門Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分機號碼Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.分機號碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分機號碼Null()
            Me(Me.tableX01人事.分機號碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is職稱Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.職稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set職稱Null()
            Me(Me.tableX01人事.職稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is權限等級Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.權限等級Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set權限等級Null()
            Me(Me.tableX01人事.權限等級Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is權限描述Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.權限描述Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set權限描述Null()
            Me(Me.tableX01人事.權限描述Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is離職日期Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.離職日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set離職日期Null()
            Me(Me.tableX01人事.離職日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableX01人事.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is相片Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.相片Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set相片Null()
            Me(Me.tableX01人事.相片Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''代表 Z01權限等級 資料表中的單一資料列
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class Z01權限等級Row
        Inherits Global.System.Data.DataRow
        
        Private tableZ01權限等級 As Z01權限等級DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZ01權限等級 = CType(Me.Table,Z01權限等級DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 代號 As Integer
            Get
                Return CType(Me(Me.tableZ01權限等級.代號Column),Integer)
            End Get
            Set
                Me(Me.tableZ01權限等級.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 等級 As String
            Get
                Return CType(Me(Me.tableZ01權限等級.等級Column),String)
            End Get
            Set
                Me(Me.tableZ01權限等級.等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 描述 As String
            Get
                Try 
                    Return CType(Me(Me.tableZ01權限等級.描述Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Z01權限等級' 中資料行 '描述' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableZ01權限等級.描述Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 跨區 As Boolean
            Get
                Return CType(Me(Me.tableZ01權限等級.跨區Column),Boolean)
            End Get
            Set
                Me(Me.tableZ01權限等級.跨區Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is描述Null() As Boolean
            Return Me.IsNull(Me.tableZ01權限等級.描述Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set描述Null()
            Me(Me.tableZ01權限等級.描述Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetZ02權限內容Rows() As Z02權限內容Row()
            If (Me.Table.ChildRelations("FK_Z02_Z01") Is Nothing) Then
                Return New Z02權限內容Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Z02_Z01")),Z02權限內容Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetX01人事Rows() As X01人事Row()
            If (Me.Table.ChildRelations("Z01_X01") Is Nothing) Then
                Return New X01人事Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Z01_X01")),X01人事Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''代表 Z02權限內容 資料表中的單一資料列
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class Z02權限內容Row
        Inherits Global.System.Data.DataRow
        
        Private tableZ02權限內容 As Z02權限內容DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZ02權限內容 = CType(Me.Table,Z02權限內容DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 代號 As Integer
            Get
                Return CType(Me(Me.tableZ02權限內容.代號Column),Integer)
            End Get
            Set
                Me(Me.tableZ02權限內容.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目 As String
            Get
                Return CType(Me(Me.tableZ02權限內容.項目Column),String)
            End Get
            Set
                Me(Me.tableZ02權限內容.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 權限 As Integer
            Get
                Return CType(Me(Me.tableZ02權限內容.權限Column),Integer)
            End Get
            Set
                Me(Me.tableZ02權限內容.權限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Z01權限等級Row As Z01權限等級Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Z02_Z01")),Z01權限等級Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Z02_Z01"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''提供 X01人事 資料表資料列變更事件的資料。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X01人事RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X01人事Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As X01人事Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As X01人事Row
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
    '''提供 Z01權限等級 資料表資料列變更事件的資料。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Z01權限等級RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Z01權限等級Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Z01權限等級Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Z01權限等級Row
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
    '''提供 Z02權限內容 資料表資料列變更事件的資料。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Z02權限內容RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Z02權限內容Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Z02權限內容Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Z02權限內容Row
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
