Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds客戶"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Ds客戶
    Inherits Global.System.Data.DataSet
    
    Private tableX11客戶資料 As X11客戶資料DataTable
    
    Private tableX12送貨地點 As X12送貨地點DataTable
    
    Private tableX01人事 As X01人事DataTable
    
    Private relationFK_X11客戶資料_X12送貨地點 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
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
            If (Not (ds.Tables("X11客戶資料")) Is Nothing) Then
                MyBase.Tables.Add(New X11客戶資料DataTable(ds.Tables("X11客戶資料")))
            End If
            If (Not (ds.Tables("X12送貨地點")) Is Nothing) Then
                MyBase.Tables.Add(New X12送貨地點DataTable(ds.Tables("X12送貨地點")))
            End If
            If (Not (ds.Tables("X01人事")) Is Nothing) Then
                MyBase.Tables.Add(New X01人事DataTable(ds.Tables("X01人事")))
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
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X11客戶資料() As X11客戶資料DataTable
        Get
            Return Me.tableX11客戶資料
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property X12送貨地點() As X12送貨地點DataTable
        Get
            Return Me.tableX12送貨地點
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
        Dim cln As Ds客戶 = CType(MyBase.Clone,Ds客戶)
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
            If (Not (ds.Tables("X11客戶資料")) Is Nothing) Then
                MyBase.Tables.Add(New X11客戶資料DataTable(ds.Tables("X11客戶資料")))
            End If
            If (Not (ds.Tables("X12送貨地點")) Is Nothing) Then
                MyBase.Tables.Add(New X12送貨地點DataTable(ds.Tables("X12送貨地點")))
            End If
            If (Not (ds.Tables("X01人事")) Is Nothing) Then
                MyBase.Tables.Add(New X01人事DataTable(ds.Tables("X01人事")))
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
        Me.tableX11客戶資料 = CType(MyBase.Tables("X11客戶資料"),X11客戶資料DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX11客戶資料) Is Nothing) Then
                Me.tableX11客戶資料.InitVars
            End If
        End If
        Me.tableX12送貨地點 = CType(MyBase.Tables("X12送貨地點"),X12送貨地點DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX12送貨地點) Is Nothing) Then
                Me.tableX12送貨地點.InitVars
            End If
        End If
        Me.tableX01人事 = CType(MyBase.Tables("X01人事"),X01人事DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX01人事) Is Nothing) Then
                Me.tableX01人事.InitVars
            End If
        End If
        Me.relationFK_X11客戶資料_X12送貨地點 = Me.Relations("FK_X11客戶資料_X12送貨地點")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds客戶"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds客戶.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableX11客戶資料 = New X11客戶資料DataTable()
        MyBase.Tables.Add(Me.tableX11客戶資料)
        Me.tableX12送貨地點 = New X12送貨地點DataTable()
        MyBase.Tables.Add(Me.tableX12送貨地點)
        Me.tableX01人事 = New X01人事DataTable()
        MyBase.Tables.Add(Me.tableX01人事)
        Me.relationFK_X11客戶資料_X12送貨地點 = New Global.System.Data.DataRelation("FK_X11客戶資料_X12送貨地點", New Global.System.Data.DataColumn() {Me.tableX11客戶資料.客戶代號Column}, New Global.System.Data.DataColumn() {Me.tableX12送貨地點.客戶代號Column}, false)
        Me.Relations.Add(Me.relationFK_X11客戶資料_X12送貨地點)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX11客戶資料() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX12送貨地點() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX01人事() As Boolean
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
        Dim ds As Ds客戶 = New Ds客戶()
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
    
    Public Delegate Sub X11客戶資料RowChangeEventHandler(ByVal sender As Object, ByVal e As X11客戶資料RowChangeEvent)
    
    Public Delegate Sub X12送貨地點RowChangeEventHandler(ByVal sender As Object, ByVal e As X12送貨地點RowChangeEvent)
    
    Public Delegate Sub X01人事RowChangeEventHandler(ByVal sender As Object, ByVal e As X01人事RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class X11客戶資料DataTable
        Inherits Global.System.Data.TypedTableBase(Of X11客戶資料Row)
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column客戶簡稱 As Global.System.Data.DataColumn
        
        Private column客戶寶號 As Global.System.Data.DataColumn
        
        Private column客戶分類 As Global.System.Data.DataColumn
        
        Private column發票抬頭 As Global.System.Data.DataColumn
        
        Private column統一編號 As Global.System.Data.DataColumn
        
        Private column負責人 As Global.System.Data.DataColumn
        
        Private column電話 As Global.System.Data.DataColumn
        
        Private column傳真 As Global.System.Data.DataColumn
        
        Private column接洽人員 As Global.System.Data.DataColumn
        
        Private column郵遞區號 As Global.System.Data.DataColumn
        
        Private column縣市鄉鎮 As Global.System.Data.DataColumn
        
        Private column公司地址 As Global.System.Data.DataColumn
        
        Private column公司網址 As Global.System.Data.DataColumn
        
        Private column電子信箱 As Global.System.Data.DataColumn
        
        Private column說明 As Global.System.Data.DataColumn
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column營業稅別 As Global.System.Data.DataColumn
        
        Private column營業稅率 As Global.System.Data.DataColumn
        
        Private column業務歸屬 As Global.System.Data.DataColumn
        
        Private column開發業務 As Global.System.Data.DataColumn
        
        Private column服務業務 As Global.System.Data.DataColumn
        
        Private column助理業務 As Global.System.Data.DataColumn
        
        Private column美工人員 As Global.System.Data.DataColumn
        
        Private column大圖人員 As Global.System.Data.DataColumn
        
        Private column結帳日 As Global.System.Data.DataColumn
        
        Private column列印明細 As Global.System.Data.DataColumn
        
        Private column不印單價 As Global.System.Data.DataColumn
        
        Private column送貨方式 As Global.System.Data.DataColumn
        
        Private column送貨簽單 As Global.System.Data.DataColumn
        
        Private column客戶等級 As Global.System.Data.DataColumn
        
        Private column帳款幣別 As Global.System.Data.DataColumn
        
        Private column結帳方式 As Global.System.Data.DataColumn
        
        Private column發票方式 As Global.System.Data.DataColumn
        
        Private column支付方式 As Global.System.Data.DataColumn
        
        Private column帳單備註 As Global.System.Data.DataColumn
        
        Private column檔名前導 As Global.System.Data.DataColumn
        
        Private column暫停交易 As Global.System.Data.DataColumn
        
        Private column查貨密碼 As Global.System.Data.DataColumn
        
        Private column傳檔網址 As Global.System.Data.DataColumn
        
        Private column傳檔帳號 As Global.System.Data.DataColumn
        
        Private column傳檔密碼 As Global.System.Data.DataColumn
        
        Private column交易控制 As Global.System.Data.DataColumn
        
        Private column不印標籤 As Global.System.Data.DataColumn
        
        Private column出貨備註 As Global.System.Data.DataColumn
        
        Private column牌價等級 As Global.System.Data.DataColumn
        
        Private column業務組別 As Global.System.Data.DataColumn
        
        Private column不秀等級 As Global.System.Data.DataColumn
        
        Private column不秀金額 As Global.System.Data.DataColumn
        
        Private column帳單排序 As Global.System.Data.DataColumn
        
        Private column帳單格式 As Global.System.Data.DataColumn
        
        Private columnINVOICE As Global.System.Data.DataColumn
        
        Private columnINVOICE首碼 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X11客戶資料"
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
        Public ReadOnly Property 客戶寶號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶寶號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶分類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶分類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 發票抬頭Column() As Global.System.Data.DataColumn
            Get
                Return Me.column發票抬頭
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 統一編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column統一編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 負責人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column負責人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 傳真Column() As Global.System.Data.DataColumn
            Get
                Return Me.column傳真
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 接洽人員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接洽人員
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
        Public ReadOnly Property 公司地址Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公司地址
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 公司網址Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公司網址
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 電子信箱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電子信箱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 營業稅別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column營業稅別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 營業稅率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column營業稅率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務歸屬Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務歸屬
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開發業務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開發業務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 服務業務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column服務業務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 助理業務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column助理業務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 美工人員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column美工人員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 大圖人員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大圖人員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 結帳日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column結帳日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印明細Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印明細
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 不印單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不印單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送貨方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送貨方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送貨簽單Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送貨簽單
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 帳款幣別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳款幣別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 結帳方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column結帳方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 發票方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column發票方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支付方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支付方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 帳單備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳單備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 檔名前導Column() As Global.System.Data.DataColumn
            Get
                Return Me.column檔名前導
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 暫停交易Column() As Global.System.Data.DataColumn
            Get
                Return Me.column暫停交易
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 查貨密碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column查貨密碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 傳檔網址Column() As Global.System.Data.DataColumn
            Get
                Return Me.column傳檔網址
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 傳檔帳號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column傳檔帳號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 傳檔密碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column傳檔密碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 交易控制Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交易控制
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 不印標籤Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不印標籤
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出貨備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出貨備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 牌價等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column牌價等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 業務組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column業務組別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 不秀等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不秀等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 不秀金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不秀金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 帳單排序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳單排序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 帳單格式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳單格式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICE首碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE首碼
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X11客戶資料Row
            Get
                Return CType(Me.Rows(index),X11客戶資料Row)
            End Get
        End Property
        
        Public Event X11客戶資料RowChanging As X11客戶資料RowChangeEventHandler
        
        Public Event X11客戶資料RowChanged As X11客戶資料RowChangeEventHandler
        
        Public Event X11客戶資料RowDeleting As X11客戶資料RowChangeEventHandler
        
        Public Event X11客戶資料RowDeleted As X11客戶資料RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX11客戶資料Row(ByVal row As X11客戶資料Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX11客戶資料Row( _
                    ByVal 客戶代號 As String,  _
                    ByVal 客戶簡稱 As String,  _
                    ByVal 客戶寶號 As String,  _
                    ByVal 客戶分類 As String,  _
                    ByVal 發票抬頭 As String,  _
                    ByVal 統一編號 As String,  _
                    ByVal 負責人 As String,  _
                    ByVal 電話 As String,  _
                    ByVal 傳真 As String,  _
                    ByVal 接洽人員 As String,  _
                    ByVal 郵遞區號 As String,  _
                    ByVal 縣市鄉鎮 As String,  _
                    ByVal 公司地址 As String,  _
                    ByVal 公司網址 As String,  _
                    ByVal 電子信箱 As String,  _
                    ByVal 說明 As String,  _
                    ByVal 備註 As String,  _
                    ByVal 營業稅別 As Byte,  _
                    ByVal 營業稅率 As Decimal,  _
                    ByVal 業務歸屬 As Integer,  _
                    ByVal 開發業務 As Integer,  _
                    ByVal 服務業務 As Integer,  _
                    ByVal 助理業務 As Integer,  _
                    ByVal 美工人員 As Integer,  _
                    ByVal 大圖人員 As Integer,  _
                    ByVal 結帳日 As Byte,  _
                    ByVal 列印明細 As Boolean,  _
                    ByVal 不印單價 As Boolean,  _
                    ByVal 送貨方式 As Integer,  _
                    ByVal 送貨簽單 As Byte,  _
                    ByVal 客戶等級 As Byte,  _
                    ByVal 帳款幣別 As Byte,  _
                    ByVal 結帳方式 As Byte,  _
                    ByVal 發票方式 As Byte,  _
                    ByVal 支付方式 As String,  _
                    ByVal 帳單備註 As String,  _
                    ByVal 檔名前導 As String,  _
                    ByVal 暫停交易 As Date,  _
                    ByVal 查貨密碼 As String,  _
                    ByVal 傳檔網址 As String,  _
                    ByVal 傳檔帳號 As String,  _
                    ByVal 傳檔密碼 As String,  _
                    ByVal 交易控制 As Byte,  _
                    ByVal 不印標籤 As Boolean,  _
                    ByVal 出貨備註 As String,  _
                    ByVal 牌價等級 As String,  _
                    ByVal 業務組別 As String,  _
                    ByVal 不秀等級 As Boolean,  _
                    ByVal 不秀金額 As Boolean,  _
                    ByVal 帳單排序 As Byte,  _
                    ByVal 帳單格式 As Byte,  _
                    ByVal INVOICE As Byte,  _
                    ByVal INVOICE首碼 As String) As X11客戶資料Row
            Dim rowX11客戶資料Row As X11客戶資料Row = CType(Me.NewRow,X11客戶資料Row)
            Dim columnValuesArray() As Object = New Object() {客戶代號, 客戶簡稱, 客戶寶號, 客戶分類, 發票抬頭, 統一編號, 負責人, 電話, 傳真, 接洽人員, 郵遞區號, 縣市鄉鎮, 公司地址, 公司網址, 電子信箱, 說明, 備註, 營業稅別, 營業稅率, 業務歸屬, 開發業務, 服務業務, 助理業務, 美工人員, 大圖人員, 結帳日, 列印明細, 不印單價, 送貨方式, 送貨簽單, 客戶等級, 帳款幣別, 結帳方式, 發票方式, 支付方式, 帳單備註, 檔名前導, 暫停交易, 查貨密碼, 傳檔網址, 傳檔帳號, 傳檔密碼, 交易控制, 不印標籤, 出貨備註, 牌價等級, 業務組別, 不秀等級, 不秀金額, 帳單排序, 帳單格式, INVOICE, INVOICE首碼}
            rowX11客戶資料Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX11客戶資料Row)
            Return rowX11客戶資料Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy客戶代號(ByVal 客戶代號 As String) As X11客戶資料Row
            Return CType(Me.Rows.Find(New Object() {客戶代號}),X11客戶資料Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X11客戶資料DataTable = CType(MyBase.Clone,X11客戶資料DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X11客戶資料DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column客戶寶號 = MyBase.Columns("客戶寶號")
            Me.column客戶分類 = MyBase.Columns("客戶分類")
            Me.column發票抬頭 = MyBase.Columns("發票抬頭")
            Me.column統一編號 = MyBase.Columns("統一編號")
            Me.column負責人 = MyBase.Columns("負責人")
            Me.column電話 = MyBase.Columns("電話")
            Me.column傳真 = MyBase.Columns("傳真")
            Me.column接洽人員 = MyBase.Columns("接洽人員")
            Me.column郵遞區號 = MyBase.Columns("郵遞區號")
            Me.column縣市鄉鎮 = MyBase.Columns("縣市鄉鎮")
            Me.column公司地址 = MyBase.Columns("公司地址")
            Me.column公司網址 = MyBase.Columns("公司網址")
            Me.column電子信箱 = MyBase.Columns("電子信箱")
            Me.column說明 = MyBase.Columns("說明")
            Me.column備註 = MyBase.Columns("備註")
            Me.column營業稅別 = MyBase.Columns("營業稅別")
            Me.column營業稅率 = MyBase.Columns("營業稅率")
            Me.column業務歸屬 = MyBase.Columns("業務歸屬")
            Me.column開發業務 = MyBase.Columns("開發業務")
            Me.column服務業務 = MyBase.Columns("服務業務")
            Me.column助理業務 = MyBase.Columns("助理業務")
            Me.column美工人員 = MyBase.Columns("美工人員")
            Me.column大圖人員 = MyBase.Columns("大圖人員")
            Me.column結帳日 = MyBase.Columns("結帳日")
            Me.column列印明細 = MyBase.Columns("列印明細")
            Me.column不印單價 = MyBase.Columns("不印單價")
            Me.column送貨方式 = MyBase.Columns("送貨方式")
            Me.column送貨簽單 = MyBase.Columns("送貨簽單")
            Me.column客戶等級 = MyBase.Columns("客戶等級")
            Me.column帳款幣別 = MyBase.Columns("帳款幣別")
            Me.column結帳方式 = MyBase.Columns("結帳方式")
            Me.column發票方式 = MyBase.Columns("發票方式")
            Me.column支付方式 = MyBase.Columns("支付方式")
            Me.column帳單備註 = MyBase.Columns("帳單備註")
            Me.column檔名前導 = MyBase.Columns("檔名前導")
            Me.column暫停交易 = MyBase.Columns("暫停交易")
            Me.column查貨密碼 = MyBase.Columns("查貨密碼")
            Me.column傳檔網址 = MyBase.Columns("傳檔網址")
            Me.column傳檔帳號 = MyBase.Columns("傳檔帳號")
            Me.column傳檔密碼 = MyBase.Columns("傳檔密碼")
            Me.column交易控制 = MyBase.Columns("交易控制")
            Me.column不印標籤 = MyBase.Columns("不印標籤")
            Me.column出貨備註 = MyBase.Columns("出貨備註")
            Me.column牌價等級 = MyBase.Columns("牌價等級")
            Me.column業務組別 = MyBase.Columns("業務組別")
            Me.column不秀等級 = MyBase.Columns("不秀等級")
            Me.column不秀金額 = MyBase.Columns("不秀金額")
            Me.column帳單排序 = MyBase.Columns("帳單排序")
            Me.column帳單格式 = MyBase.Columns("帳單格式")
            Me.columnINVOICE = MyBase.Columns("INVOICE")
            Me.columnINVOICE首碼 = MyBase.Columns("INVOICE首碼")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column客戶寶號 = New Global.System.Data.DataColumn("客戶寶號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶寶號)
            Me.column客戶分類 = New Global.System.Data.DataColumn("客戶分類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶分類)
            Me.column發票抬頭 = New Global.System.Data.DataColumn("發票抬頭", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column發票抬頭)
            Me.column統一編號 = New Global.System.Data.DataColumn("統一編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column統一編號)
            Me.column負責人 = New Global.System.Data.DataColumn("負責人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column負責人)
            Me.column電話 = New Global.System.Data.DataColumn("電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話)
            Me.column傳真 = New Global.System.Data.DataColumn("傳真", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傳真)
            Me.column接洽人員 = New Global.System.Data.DataColumn("接洽人員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接洽人員)
            Me.column郵遞區號 = New Global.System.Data.DataColumn("郵遞區號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵遞區號)
            Me.column縣市鄉鎮 = New Global.System.Data.DataColumn("縣市鄉鎮", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縣市鄉鎮)
            Me.column公司地址 = New Global.System.Data.DataColumn("公司地址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公司地址)
            Me.column公司網址 = New Global.System.Data.DataColumn("公司網址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公司網址)
            Me.column電子信箱 = New Global.System.Data.DataColumn("電子信箱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電子信箱)
            Me.column說明 = New Global.System.Data.DataColumn("說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column說明)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column營業稅別 = New Global.System.Data.DataColumn("營業稅別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅別)
            Me.column營業稅率 = New Global.System.Data.DataColumn("營業稅率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅率)
            Me.column業務歸屬 = New Global.System.Data.DataColumn("業務歸屬", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務歸屬)
            Me.column開發業務 = New Global.System.Data.DataColumn("開發業務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開發業務)
            Me.column服務業務 = New Global.System.Data.DataColumn("服務業務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column服務業務)
            Me.column助理業務 = New Global.System.Data.DataColumn("助理業務", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column助理業務)
            Me.column美工人員 = New Global.System.Data.DataColumn("美工人員", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column美工人員)
            Me.column大圖人員 = New Global.System.Data.DataColumn("大圖人員", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大圖人員)
            Me.column結帳日 = New Global.System.Data.DataColumn("結帳日", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column結帳日)
            Me.column列印明細 = New Global.System.Data.DataColumn("列印明細", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印明細)
            Me.column不印單價 = New Global.System.Data.DataColumn("不印單價", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不印單價)
            Me.column送貨方式 = New Global.System.Data.DataColumn("送貨方式", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送貨方式)
            Me.column送貨簽單 = New Global.System.Data.DataColumn("送貨簽單", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送貨簽單)
            Me.column客戶等級 = New Global.System.Data.DataColumn("客戶等級", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶等級)
            Me.column帳款幣別 = New Global.System.Data.DataColumn("帳款幣別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳款幣別)
            Me.column結帳方式 = New Global.System.Data.DataColumn("結帳方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column結帳方式)
            Me.column發票方式 = New Global.System.Data.DataColumn("發票方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column發票方式)
            Me.column支付方式 = New Global.System.Data.DataColumn("支付方式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支付方式)
            Me.column帳單備註 = New Global.System.Data.DataColumn("帳單備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳單備註)
            Me.column檔名前導 = New Global.System.Data.DataColumn("檔名前導", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column檔名前導)
            Me.column暫停交易 = New Global.System.Data.DataColumn("暫停交易", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暫停交易)
            Me.column查貨密碼 = New Global.System.Data.DataColumn("查貨密碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column查貨密碼)
            Me.column傳檔網址 = New Global.System.Data.DataColumn("傳檔網址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傳檔網址)
            Me.column傳檔帳號 = New Global.System.Data.DataColumn("傳檔帳號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傳檔帳號)
            Me.column傳檔密碼 = New Global.System.Data.DataColumn("傳檔密碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傳檔密碼)
            Me.column交易控制 = New Global.System.Data.DataColumn("交易控制", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交易控制)
            Me.column不印標籤 = New Global.System.Data.DataColumn("不印標籤", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不印標籤)
            Me.column出貨備註 = New Global.System.Data.DataColumn("出貨備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出貨備註)
            Me.column牌價等級 = New Global.System.Data.DataColumn("牌價等級", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價等級)
            Me.column業務組別 = New Global.System.Data.DataColumn("業務組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務組別)
            Me.column不秀等級 = New Global.System.Data.DataColumn("不秀等級", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不秀等級)
            Me.column不秀金額 = New Global.System.Data.DataColumn("不秀金額", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不秀金額)
            Me.column帳單排序 = New Global.System.Data.DataColumn("帳單排序", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳單排序)
            Me.column帳單格式 = New Global.System.Data.DataColumn("帳單格式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳單格式)
            Me.columnINVOICE = New Global.System.Data.DataColumn("INVOICE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE)
            Me.columnINVOICE首碼 = New Global.System.Data.DataColumn("INVOICE首碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE首碼)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column客戶代號}, true))
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.Unique = true
            Me.column客戶代號.DefaultValue = CType("",String)
            Me.column客戶代號.MaxLength = 8
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.DefaultValue = CType("",String)
            Me.column客戶簡稱.MaxLength = 12
            Me.column客戶寶號.DefaultValue = CType("",String)
            Me.column客戶寶號.MaxLength = 40
            Me.column客戶分類.MaxLength = 8
            Me.column發票抬頭.MaxLength = 40
            Me.column統一編號.MaxLength = 20
            Me.column負責人.MaxLength = 8
            Me.column電話.MaxLength = 32
            Me.column傳真.MaxLength = 32
            Me.column接洽人員.MaxLength = 2147483647
            Me.column郵遞區號.MaxLength = 6
            Me.column縣市鄉鎮.MaxLength = 20
            Me.column公司地址.MaxLength = 60
            Me.column公司網址.MaxLength = 60
            Me.column電子信箱.MaxLength = 60
            Me.column說明.MaxLength = 2147483647
            Me.column備註.MaxLength = 2147483647
            Me.column營業稅別.AllowDBNull = false
            Me.column營業稅率.AllowDBNull = false
            Me.column業務歸屬.AllowDBNull = false
            Me.column開發業務.AllowDBNull = false
            Me.column服務業務.AllowDBNull = false
            Me.column助理業務.AllowDBNull = false
            Me.column美工人員.AllowDBNull = false
            Me.column大圖人員.AllowDBNull = false
            Me.column結帳日.AllowDBNull = false
            Me.column結帳日.DefaultValue = CType(31,Byte)
            Me.column列印明細.AllowDBNull = false
            Me.column不印單價.AllowDBNull = false
            Me.column送貨方式.AllowDBNull = false
            Me.column送貨簽單.AllowDBNull = false
            Me.column客戶等級.AllowDBNull = false
            Me.column帳款幣別.AllowDBNull = false
            Me.column結帳方式.AllowDBNull = false
            Me.column發票方式.AllowDBNull = false
            Me.column支付方式.AllowDBNull = false
            Me.column支付方式.MaxLength = 8
            Me.column帳單備註.MaxLength = 2147483647
            Me.column檔名前導.MaxLength = 2
            Me.column查貨密碼.MaxLength = 16
            Me.column傳檔網址.MaxLength = 50
            Me.column傳檔帳號.MaxLength = 16
            Me.column傳檔密碼.MaxLength = 16
            Me.column交易控制.AllowDBNull = false
            Me.column不印標籤.AllowDBNull = false
            Me.column出貨備註.MaxLength = 200
            Me.column牌價等級.MaxLength = 8
            Me.column業務組別.AllowDBNull = false
            Me.column業務組別.MaxLength = 1
            Me.column不秀等級.AllowDBNull = false
            Me.column不秀金額.AllowDBNull = false
            Me.column帳單排序.AllowDBNull = false
            Me.column帳單格式.AllowDBNull = false
            Me.columnINVOICE.AllowDBNull = false
            Me.columnINVOICE首碼.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX11客戶資料Row() As X11客戶資料Row
            Return CType(Me.NewRow,X11客戶資料Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X11客戶資料Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X11客戶資料Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X11客戶資料RowChangedEvent) Is Nothing) Then
                RaiseEvent X11客戶資料RowChanged(Me, New X11客戶資料RowChangeEvent(CType(e.Row,X11客戶資料Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X11客戶資料RowChangingEvent) Is Nothing) Then
                RaiseEvent X11客戶資料RowChanging(Me, New X11客戶資料RowChangeEvent(CType(e.Row,X11客戶資料Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X11客戶資料RowDeletedEvent) Is Nothing) Then
                RaiseEvent X11客戶資料RowDeleted(Me, New X11客戶資料RowChangeEvent(CType(e.Row,X11客戶資料Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X11客戶資料RowDeletingEvent) Is Nothing) Then
                RaiseEvent X11客戶資料RowDeleting(Me, New X11客戶資料RowChangeEvent(CType(e.Row,X11客戶資料Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX11客戶資料Row(ByVal row As X11客戶資料Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds客戶 = New Ds客戶()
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
            attribute2.FixedValue = "X11客戶資料DataTable"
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
    Partial Public Class X12送貨地點DataTable
        Inherits Global.System.Data.TypedTableBase(Of X12送貨地點Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column稱呼 As Global.System.Data.DataColumn
        
        Private column簡稱 As Global.System.Data.DataColumn
        
        Private column電話 As Global.System.Data.DataColumn
        
        Private column接洽人 As Global.System.Data.DataColumn
        
        Private column郵遞區號 As Global.System.Data.DataColumn
        
        Private column縣市鄉鎮 As Global.System.Data.DataColumn
        
        Private column送貨地址 As Global.System.Data.DataColumn
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X12送貨地點"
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
        Public ReadOnly Property 客戶代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 稱呼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column稱呼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 接洽人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接洽人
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
        Public ReadOnly Property 送貨地址Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送貨地址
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X12送貨地點Row
            Get
                Return CType(Me.Rows(index),X12送貨地點Row)
            End Get
        End Property
        
        Public Event X12送貨地點RowChanging As X12送貨地點RowChangeEventHandler
        
        Public Event X12送貨地點RowChanged As X12送貨地點RowChangeEventHandler
        
        Public Event X12送貨地點RowDeleting As X12送貨地點RowChangeEventHandler
        
        Public Event X12送貨地點RowDeleted As X12送貨地點RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX12送貨地點Row(ByVal row As X12送貨地點Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX12送貨地點Row(ByVal parentX11客戶資料RowByFK_X11客戶資料_X12送貨地點 As X11客戶資料Row, ByVal 稱呼 As String, ByVal 簡稱 As String, ByVal 電話 As String, ByVal 接洽人 As String, ByVal 郵遞區號 As String, ByVal 縣市鄉鎮 As String, ByVal 送貨地址 As String, ByVal 備註 As String, ByVal 順序 As Integer) As X12送貨地點Row
            Dim rowX12送貨地點Row As X12送貨地點Row = CType(Me.NewRow,X12送貨地點Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 稱呼, 簡稱, 電話, 接洽人, 郵遞區號, 縣市鄉鎮, 送貨地址, 備註, 順序}
            If (Not (parentX11客戶資料RowByFK_X11客戶資料_X12送貨地點) Is Nothing) Then
                columnValuesArray(1) = parentX11客戶資料RowByFK_X11客戶資料_X12送貨地點(0)
            End If
            rowX12送貨地點Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX12送貨地點Row)
            Return rowX12送貨地點Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As X12送貨地點Row
            Return CType(Me.Rows.Find(New Object() {序}),X12送貨地點Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X12送貨地點DataTable = CType(MyBase.Clone,X12送貨地點DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X12送貨地點DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column稱呼 = MyBase.Columns("稱呼")
            Me.column簡稱 = MyBase.Columns("簡稱")
            Me.column電話 = MyBase.Columns("電話")
            Me.column接洽人 = MyBase.Columns("接洽人")
            Me.column郵遞區號 = MyBase.Columns("郵遞區號")
            Me.column縣市鄉鎮 = MyBase.Columns("縣市鄉鎮")
            Me.column送貨地址 = MyBase.Columns("送貨地址")
            Me.column備註 = MyBase.Columns("備註")
            Me.column順序 = MyBase.Columns("順序")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column稱呼 = New Global.System.Data.DataColumn("稱呼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column稱呼)
            Me.column簡稱 = New Global.System.Data.DataColumn("簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column簡稱)
            Me.column電話 = New Global.System.Data.DataColumn("電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話)
            Me.column接洽人 = New Global.System.Data.DataColumn("接洽人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接洽人)
            Me.column郵遞區號 = New Global.System.Data.DataColumn("郵遞區號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵遞區號)
            Me.column縣市鄉鎮 = New Global.System.Data.DataColumn("縣市鄉鎮", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縣市鄉鎮)
            Me.column送貨地址 = New Global.System.Data.DataColumn("送貨地址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送貨地址)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.MaxLength = 8
            Me.column稱呼.DefaultValue = CType("",String)
            Me.column稱呼.MaxLength = 40
            Me.column簡稱.AllowDBNull = false
            Me.column簡稱.MaxLength = 12
            Me.column電話.MaxLength = 32
            Me.column接洽人.MaxLength = 14
            Me.column郵遞區號.MaxLength = 6
            Me.column縣市鄉鎮.MaxLength = 20
            Me.column送貨地址.MaxLength = 60
            Me.column備註.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX12送貨地點Row() As X12送貨地點Row
            Return CType(Me.NewRow,X12送貨地點Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X12送貨地點Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X12送貨地點Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X12送貨地點RowChangedEvent) Is Nothing) Then
                RaiseEvent X12送貨地點RowChanged(Me, New X12送貨地點RowChangeEvent(CType(e.Row,X12送貨地點Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X12送貨地點RowChangingEvent) Is Nothing) Then
                RaiseEvent X12送貨地點RowChanging(Me, New X12送貨地點RowChangeEvent(CType(e.Row,X12送貨地點Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X12送貨地點RowDeletedEvent) Is Nothing) Then
                RaiseEvent X12送貨地點RowDeleted(Me, New X12送貨地點RowChangeEvent(CType(e.Row,X12送貨地點Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X12送貨地點RowDeletingEvent) Is Nothing) Then
                RaiseEvent X12送貨地點RowDeleting(Me, New X12送貨地點RowChangeEvent(CType(e.Row,X12送貨地點Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX12送貨地點Row(ByVal row As X12送貨地點Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds客戶 = New Ds客戶()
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
            attribute2.FixedValue = "X12送貨地點DataTable"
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
    Partial Public Class X01人事DataTable
        Inherits Global.System.Data.TypedTableBase(Of X01人事Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column代號 As Global.System.Data.DataColumn
        
        Private column姓名 As Global.System.Data.DataColumn
        
        Private column暱稱 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X01人事"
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
        Public Overloads Function AddX01人事Row(ByVal 序 As Integer, ByVal 代號 As String, ByVal 姓名 As String, ByVal 暱稱 As String) As X01人事Row
            Dim rowX01人事Row As X01人事Row = CType(Me.NewRow,X01人事Row)
            Dim columnValuesArray() As Object = New Object() {序, 代號, 姓名, 暱稱}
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AllowDBNull = false
            Me.column序.Unique = true
            Me.column代號.AllowDBNull = false
            Me.column代號.MaxLength = 8
            Me.column姓名.AllowDBNull = false
            Me.column姓名.MaxLength = 12
            Me.column暱稱.AllowDBNull = false
            Me.column暱稱.MaxLength = 4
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
            Dim ds As Ds客戶 = New Ds客戶()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X11客戶資料Row
        Inherits Global.System.Data.DataRow
        
        Private tableX11客戶資料 As X11客戶資料DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX11客戶資料 = CType(Me.Table,X11客戶資料DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableX11客戶資料.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableX11客戶資料.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableX11客戶資料.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableX11客戶資料.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶寶號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.客戶寶號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '客戶寶號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.客戶寶號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶分類() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.客戶分類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '客戶分類' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.客戶分類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發票抬頭() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.發票抬頭Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '發票抬頭' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.發票抬頭Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 統一編號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.統一編號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '統一編號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.統一編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 負責人() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.負責人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '負責人' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.負責人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 傳真() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.傳真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '傳真' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.傳真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人員() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.接洽人員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '接洽人員' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.接洽人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.郵遞區號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '郵遞區號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市鄉鎮() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.縣市鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '縣市鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.縣市鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公司地址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.公司地址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '公司地址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.公司地址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公司網址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.公司網址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '公司網址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.公司網址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電子信箱() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.電子信箱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '電子信箱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.電子信箱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅別() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.營業稅別Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.營業稅別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅率() As Decimal
            Get
                Return CType(Me(Me.tableX11客戶資料.營業稅率Column),Decimal)
            End Get
            Set
                Me(Me.tableX11客戶資料.營業稅率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務歸屬() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.業務歸屬Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.業務歸屬Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開發業務() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.開發業務Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.開發業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 服務業務() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.服務業務Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.服務業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 助理業務() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.助理業務Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.助理業務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 美工人員() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.美工人員Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.美工人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大圖人員() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.大圖人員Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.大圖人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 結帳日() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.結帳日Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.結帳日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印明細() As Boolean
            Get
                Return CType(Me(Me.tableX11客戶資料.列印明細Column),Boolean)
            End Get
            Set
                Me(Me.tableX11客戶資料.列印明細Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不印單價() As Boolean
            Get
                Return CType(Me(Me.tableX11客戶資料.不印單價Column),Boolean)
            End Get
            Set
                Me(Me.tableX11客戶資料.不印單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送貨方式() As Integer
            Get
                Return CType(Me(Me.tableX11客戶資料.送貨方式Column),Integer)
            End Get
            Set
                Me(Me.tableX11客戶資料.送貨方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送貨簽單() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.送貨簽單Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.送貨簽單Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶等級() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.客戶等級Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.客戶等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳款幣別() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.帳款幣別Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.帳款幣別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 結帳方式() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.結帳方式Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.結帳方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發票方式() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.發票方式Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.發票方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支付方式() As String
            Get
                Return CType(Me(Me.tableX11客戶資料.支付方式Column),String)
            End Get
            Set
                Me(Me.tableX11客戶資料.支付方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳單備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.帳單備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '帳單備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.帳單備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 檔名前導() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.檔名前導Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '檔名前導' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.檔名前導Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暫停交易() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.暫停交易Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '暫停交易' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.暫停交易Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 查貨密碼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.查貨密碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '查貨密碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.查貨密碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 傳檔網址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.傳檔網址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '傳檔網址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.傳檔網址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 傳檔帳號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.傳檔帳號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '傳檔帳號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.傳檔帳號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 傳檔密碼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.傳檔密碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '傳檔密碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.傳檔密碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 交易控制() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.交易控制Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.交易控制Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不印標籤() As Boolean
            Get
                Return CType(Me(Me.tableX11客戶資料.不印標籤Column),Boolean)
            End Get
            Set
                Me(Me.tableX11客戶資料.不印標籤Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出貨備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.出貨備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '出貨備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.出貨備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價等級() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.牌價等級Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 '牌價等級' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.牌價等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 業務組別() As String
            Get
                Return CType(Me(Me.tableX11客戶資料.業務組別Column),String)
            End Get
            Set
                Me(Me.tableX11客戶資料.業務組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不秀等級() As Boolean
            Get
                Return CType(Me(Me.tableX11客戶資料.不秀等級Column),Boolean)
            End Get
            Set
                Me(Me.tableX11客戶資料.不秀等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不秀金額() As Boolean
            Get
                Return CType(Me(Me.tableX11客戶資料.不秀金額Column),Boolean)
            End Get
            Set
                Me(Me.tableX11客戶資料.不秀金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳單排序() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.帳單排序Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.帳單排序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳單格式() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.帳單格式Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.帳單格式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICE() As Byte
            Get
                Return CType(Me(Me.tableX11客戶資料.INVOICEColumn),Byte)
            End Get
            Set
                Me(Me.tableX11客戶資料.INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICE首碼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶資料.INVOICE首碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶資料' 中資料行 'INVOICE首碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶資料.INVOICE首碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶寶號Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.客戶寶號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶寶號Null()
            Me(Me.tableX11客戶資料.客戶寶號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶分類Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.客戶分類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶分類Null()
            Me(Me.tableX11客戶資料.客戶分類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is發票抬頭Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.發票抬頭Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set發票抬頭Null()
            Me(Me.tableX11客戶資料.發票抬頭Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is統一編號Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.統一編號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set統一編號Null()
            Me(Me.tableX11客戶資料.統一編號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is負責人Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.負責人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set負責人Null()
            Me(Me.tableX11客戶資料.負責人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電話Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電話Null()
            Me(Me.tableX11客戶資料.電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is傳真Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.傳真Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set傳真Null()
            Me(Me.tableX11客戶資料.傳真Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人員Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.接洽人員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人員Null()
            Me(Me.tableX11客戶資料.接洽人員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵遞區號Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.郵遞區號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵遞區號Null()
            Me(Me.tableX11客戶資料.郵遞區號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is縣市鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.縣市鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set縣市鄉鎮Null()
            Me(Me.tableX11客戶資料.縣市鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公司地址Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.公司地址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公司地址Null()
            Me(Me.tableX11客戶資料.公司地址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公司網址Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.公司網址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公司網址Null()
            Me(Me.tableX11客戶資料.公司網址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電子信箱Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.電子信箱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電子信箱Null()
            Me(Me.tableX11客戶資料.電子信箱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is說明Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set說明Null()
            Me(Me.tableX11客戶資料.說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableX11客戶資料.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is帳單備註Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.帳單備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set帳單備註Null()
            Me(Me.tableX11客戶資料.帳單備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is檔名前導Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.檔名前導Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set檔名前導Null()
            Me(Me.tableX11客戶資料.檔名前導Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is暫停交易Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.暫停交易Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set暫停交易Null()
            Me(Me.tableX11客戶資料.暫停交易Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is查貨密碼Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.查貨密碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set查貨密碼Null()
            Me(Me.tableX11客戶資料.查貨密碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is傳檔網址Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.傳檔網址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set傳檔網址Null()
            Me(Me.tableX11客戶資料.傳檔網址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is傳檔帳號Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.傳檔帳號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set傳檔帳號Null()
            Me(Me.tableX11客戶資料.傳檔帳號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is傳檔密碼Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.傳檔密碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set傳檔密碼Null()
            Me(Me.tableX11客戶資料.傳檔密碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出貨備註Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.出貨備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出貨備註Null()
            Me(Me.tableX11客戶資料.出貨備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is牌價等級Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.牌價等級Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set牌價等級Null()
            Me(Me.tableX11客戶資料.牌價等級Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICE首碼Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶資料.INVOICE首碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICE首碼Null()
            Me(Me.tableX11客戶資料.INVOICE首碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetX12送貨地點Rows() As X12送貨地點Row()
            If (Me.Table.ChildRelations("FK_X11客戶資料_X12送貨地點") Is Nothing) Then
                Return New X12送貨地點Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_X11客戶資料_X12送貨地點")),X12送貨地點Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X12送貨地點Row
        Inherits Global.System.Data.DataRow
        
        Private tableX12送貨地點 As X12送貨地點DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX12送貨地點 = CType(Me.Table,X12送貨地點DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableX12送貨地點.序Column),Integer)
            End Get
            Set
                Me(Me.tableX12送貨地點.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableX12送貨地點.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableX12送貨地點.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 稱呼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.稱呼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '稱呼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.稱呼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 簡稱() As String
            Get
                Return CType(Me(Me.tableX12送貨地點.簡稱Column),String)
            End Get
            Set
                Me(Me.tableX12送貨地點.簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.接洽人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '接洽人' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.接洽人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.郵遞區號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '郵遞區號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市鄉鎮() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.縣市鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '縣市鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.縣市鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送貨地址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.送貨地址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '送貨地址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.送貨地址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨地點.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨地點' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨地點.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X11客戶資料Row() As X11客戶資料Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_X11客戶資料_X12送貨地點")),X11客戶資料Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_X11客戶資料_X12送貨地點"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is稱呼Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.稱呼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set稱呼Null()
            Me(Me.tableX12送貨地點.稱呼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電話Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電話Null()
            Me(Me.tableX12送貨地點.電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.接洽人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人Null()
            Me(Me.tableX12送貨地點.接洽人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵遞區號Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.郵遞區號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵遞區號Null()
            Me(Me.tableX12送貨地點.郵遞區號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is縣市鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.縣市鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set縣市鄉鎮Null()
            Me(Me.tableX12送貨地點.縣市鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送貨地址Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.送貨地址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送貨地址Null()
            Me(Me.tableX12送貨地點.送貨地址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableX12送貨地點.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨地點.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableX12送貨地點.順序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X01人事Row
        Inherits Global.System.Data.DataRow
        
        Private tableX01人事 As X01人事DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX01人事 = CType(Me.Table,X01人事DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableX01人事.序Column),Integer)
            End Get
            Set
                Me(Me.tableX01人事.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 代號() As String
            Get
                Return CType(Me(Me.tableX01人事.代號Column),String)
            End Get
            Set
                Me(Me.tableX01人事.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 姓名() As String
            Get
                Return CType(Me(Me.tableX01人事.姓名Column),String)
            End Get
            Set
                Me(Me.tableX01人事.姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暱稱() As String
            Get
                Return CType(Me(Me.tableX01人事.暱稱Column),String)
            End Get
            Set
                Me(Me.tableX01人事.暱稱Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X11客戶資料RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X11客戶資料Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As X11客戶資料Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As X11客戶資料Row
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
    Public Class X12送貨地點RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X12送貨地點Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As X12送貨地點Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As X12送貨地點Row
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
End Class
