Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds廠商"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Ds廠商
    Inherits Global.System.Data.DataSet
    
    Private tableX21廠商資料 As X21廠商資料DataTable
    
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
            If (Not (ds.Tables("X21廠商資料")) Is Nothing) Then
                MyBase.Tables.Add(New X21廠商資料DataTable(ds.Tables("X21廠商資料")))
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
    Public ReadOnly Property X21廠商資料() As X21廠商資料DataTable
        Get
            Return Me.tableX21廠商資料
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
        Dim cln As Ds廠商 = CType(MyBase.Clone,Ds廠商)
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
            If (Not (ds.Tables("X21廠商資料")) Is Nothing) Then
                MyBase.Tables.Add(New X21廠商資料DataTable(ds.Tables("X21廠商資料")))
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
        Me.tableX21廠商資料 = CType(MyBase.Tables("X21廠商資料"),X21廠商資料DataTable)
        If (initTable = true) Then
            If (Not (Me.tableX21廠商資料) Is Nothing) Then
                Me.tableX21廠商資料.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds廠商"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds廠商.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableX21廠商資料 = New X21廠商資料DataTable()
        MyBase.Tables.Add(Me.tableX21廠商資料)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeX21廠商資料() As Boolean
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
        Dim ds As Ds廠商 = New Ds廠商()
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
    
    Public Delegate Sub X21廠商資料RowChangeEventHandler(ByVal sender As Object, ByVal e As X21廠商資料RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class X21廠商資料DataTable
        Inherits Global.System.Data.TypedTableBase(Of X21廠商資料Row)
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column廠商簡稱 As Global.System.Data.DataColumn
        
        Private column廠商寶號 As Global.System.Data.DataColumn
        
        Private column廠商分類 As Global.System.Data.DataColumn
        
        Private column支票抬頭 As Global.System.Data.DataColumn
        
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
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column營業稅別 As Global.System.Data.DataColumn
        
        Private column營業稅率 As Global.System.Data.DataColumn
        
        Private column帳款幣別 As Global.System.Data.DataColumn
        
        Private column結帳日 As Global.System.Data.DataColumn
        
        Private column發包方式 As Global.System.Data.DataColumn
        
        Private column暫停交易 As Global.System.Data.DataColumn
        
        Private column標示圖 As Global.System.Data.DataColumn
        
        Private column採購備註 As Global.System.Data.DataColumn
        
        Private column廠商表尾 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X21廠商資料"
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
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商寶號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商寶號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商分類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商分類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支票抬頭Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支票抬頭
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
        Public ReadOnly Property 帳款幣別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳款幣別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 結帳日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column結帳日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 發包方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column發包方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 暫停交易Column() As Global.System.Data.DataColumn
            Get
                Return Me.column暫停交易
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 標示圖Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標示圖
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 採購備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column採購備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商表尾Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商表尾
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X21廠商資料Row
            Get
                Return CType(Me.Rows(index),X21廠商資料Row)
            End Get
        End Property
        
        Public Event X21廠商資料RowChanging As X21廠商資料RowChangeEventHandler
        
        Public Event X21廠商資料RowChanged As X21廠商資料RowChangeEventHandler
        
        Public Event X21廠商資料RowDeleting As X21廠商資料RowChangeEventHandler
        
        Public Event X21廠商資料RowDeleted As X21廠商資料RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX21廠商資料Row(ByVal row As X21廠商資料Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX21廠商資料Row( _
                    ByVal 廠商代號 As String,  _
                    ByVal 廠商簡稱 As String,  _
                    ByVal 廠商寶號 As String,  _
                    ByVal 廠商分類 As String,  _
                    ByVal 支票抬頭 As String,  _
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
                    ByVal 備註 As String,  _
                    ByVal 營業稅別 As Byte,  _
                    ByVal 營業稅率 As Decimal,  _
                    ByVal 帳款幣別 As Byte,  _
                    ByVal 結帳日 As Byte,  _
                    ByVal 發包方式 As Byte,  _
                    ByVal 暫停交易 As Date,  _
                    ByVal 標示圖() As Byte,  _
                    ByVal 採購備註 As String,  _
                    ByVal 廠商表尾 As String) As X21廠商資料Row
            Dim rowX21廠商資料Row As X21廠商資料Row = CType(Me.NewRow,X21廠商資料Row)
            Dim columnValuesArray() As Object = New Object() {廠商代號, 廠商簡稱, 廠商寶號, 廠商分類, 支票抬頭, 發票抬頭, 統一編號, 負責人, 電話, 傳真, 接洽人員, 郵遞區號, 縣市鄉鎮, 公司地址, 公司網址, 電子信箱, 備註, 營業稅別, 營業稅率, 帳款幣別, 結帳日, 發包方式, 暫停交易, 標示圖, 採購備註, 廠商表尾}
            rowX21廠商資料Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX21廠商資料Row)
            Return rowX21廠商資料Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy廠商代號(ByVal 廠商代號 As String) As X21廠商資料Row
            Return CType(Me.Rows.Find(New Object() {廠商代號}),X21廠商資料Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X21廠商資料DataTable = CType(MyBase.Clone,X21廠商資料DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X21廠商資料DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column廠商簡稱 = MyBase.Columns("廠商簡稱")
            Me.column廠商寶號 = MyBase.Columns("廠商寶號")
            Me.column廠商分類 = MyBase.Columns("廠商分類")
            Me.column支票抬頭 = MyBase.Columns("支票抬頭")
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
            Me.column備註 = MyBase.Columns("備註")
            Me.column營業稅別 = MyBase.Columns("營業稅別")
            Me.column營業稅率 = MyBase.Columns("營業稅率")
            Me.column帳款幣別 = MyBase.Columns("帳款幣別")
            Me.column結帳日 = MyBase.Columns("結帳日")
            Me.column發包方式 = MyBase.Columns("發包方式")
            Me.column暫停交易 = MyBase.Columns("暫停交易")
            Me.column標示圖 = MyBase.Columns("標示圖")
            Me.column採購備註 = MyBase.Columns("採購備註")
            Me.column廠商表尾 = MyBase.Columns("廠商表尾")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column廠商簡稱 = New Global.System.Data.DataColumn("廠商簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商簡稱)
            Me.column廠商寶號 = New Global.System.Data.DataColumn("廠商寶號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商寶號)
            Me.column廠商分類 = New Global.System.Data.DataColumn("廠商分類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商分類)
            Me.column支票抬頭 = New Global.System.Data.DataColumn("支票抬頭", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支票抬頭)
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
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column營業稅別 = New Global.System.Data.DataColumn("營業稅別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅別)
            Me.column營業稅率 = New Global.System.Data.DataColumn("營業稅率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅率)
            Me.column帳款幣別 = New Global.System.Data.DataColumn("帳款幣別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳款幣別)
            Me.column結帳日 = New Global.System.Data.DataColumn("結帳日", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column結帳日)
            Me.column發包方式 = New Global.System.Data.DataColumn("發包方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column發包方式)
            Me.column暫停交易 = New Global.System.Data.DataColumn("暫停交易", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暫停交易)
            Me.column標示圖 = New Global.System.Data.DataColumn("標示圖", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標示圖)
            Me.column採購備註 = New Global.System.Data.DataColumn("採購備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採購備註)
            Me.column廠商表尾 = New Global.System.Data.DataColumn("廠商表尾", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商表尾)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column廠商代號}, true))
            Me.column廠商代號.AllowDBNull = false
            Me.column廠商代號.Unique = true
            Me.column廠商代號.DefaultValue = CType("",String)
            Me.column廠商代號.MaxLength = 8
            Me.column廠商簡稱.AllowDBNull = false
            Me.column廠商簡稱.DefaultValue = CType("",String)
            Me.column廠商簡稱.MaxLength = 12
            Me.column廠商寶號.DefaultValue = CType("",String)
            Me.column廠商寶號.MaxLength = 40
            Me.column廠商分類.DefaultValue = CType("",String)
            Me.column廠商分類.MaxLength = 200
            Me.column支票抬頭.MaxLength = 40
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
            Me.column備註.MaxLength = 2147483647
            Me.column營業稅別.AllowDBNull = false
            Me.column營業稅率.AllowDBNull = false
            Me.column帳款幣別.AllowDBNull = false
            Me.column結帳日.AllowDBNull = false
            Me.column結帳日.DefaultValue = CType(31,Byte)
            Me.column發包方式.AllowDBNull = false
            Me.column採購備註.MaxLength = 2147483647
            Me.column廠商表尾.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX21廠商資料Row() As X21廠商資料Row
            Return CType(Me.NewRow,X21廠商資料Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X21廠商資料Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X21廠商資料Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent X21廠商資料RowChanged(Me, New X21廠商資料RowChangeEvent(CType(e.Row,X21廠商資料Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent X21廠商資料RowChanging(Me, New X21廠商資料RowChangeEvent(CType(e.Row,X21廠商資料Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent X21廠商資料RowDeleted(Me, New X21廠商資料RowChangeEvent(CType(e.Row,X21廠商資料Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent X21廠商資料RowDeleting(Me, New X21廠商資料RowChangeEvent(CType(e.Row,X21廠商資料Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX21廠商資料Row(ByVal row As X21廠商資料Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds廠商 = New Ds廠商()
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
            attribute2.FixedValue = "X21廠商資料DataTable"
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
    Partial Public Class X21廠商資料Row
        Inherits Global.System.Data.DataRow
        
        Private tableX21廠商資料 As X21廠商資料DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX21廠商資料 = CType(Me.Table,X21廠商資料DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableX21廠商資料.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableX21廠商資料.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商簡稱() As String
            Get
                Return CType(Me(Me.tableX21廠商資料.廠商簡稱Column),String)
            End Get
            Set
                Me(Me.tableX21廠商資料.廠商簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商寶號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.廠商寶號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '廠商寶號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.廠商寶號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商分類() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.廠商分類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '廠商分類' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.廠商分類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支票抬頭() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.支票抬頭Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '支票抬頭' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.支票抬頭Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發票抬頭() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.發票抬頭Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '發票抬頭' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.發票抬頭Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 統一編號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.統一編號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '統一編號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.統一編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 負責人() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.負責人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '負責人' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.負責人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 傳真() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.傳真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '傳真' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.傳真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人員() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.接洽人員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '接洽人員' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.接洽人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.郵遞區號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '郵遞區號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市鄉鎮() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.縣市鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '縣市鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.縣市鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公司地址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.公司地址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '公司地址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.公司地址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公司網址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.公司網址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '公司網址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.公司網址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電子信箱() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.電子信箱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '電子信箱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.電子信箱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅別() As Byte
            Get
                Return CType(Me(Me.tableX21廠商資料.營業稅別Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商資料.營業稅別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅率() As Decimal
            Get
                Return CType(Me(Me.tableX21廠商資料.營業稅率Column),Decimal)
            End Get
            Set
                Me(Me.tableX21廠商資料.營業稅率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳款幣別() As Byte
            Get
                Return CType(Me(Me.tableX21廠商資料.帳款幣別Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商資料.帳款幣別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 結帳日() As Byte
            Get
                Return CType(Me(Me.tableX21廠商資料.結帳日Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商資料.結帳日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發包方式() As Byte
            Get
                Return CType(Me(Me.tableX21廠商資料.發包方式Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商資料.發包方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暫停交易() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.暫停交易Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '暫停交易' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.暫停交易Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 標示圖() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.標示圖Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '標示圖' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.標示圖Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採購備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.採購備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '採購備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.採購備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商表尾() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商資料.廠商表尾Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商資料' 中資料行 '廠商表尾' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商資料.廠商表尾Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商寶號Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.廠商寶號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商寶號Null()
            Me(Me.tableX21廠商資料.廠商寶號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商分類Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.廠商分類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商分類Null()
            Me(Me.tableX21廠商資料.廠商分類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支票抬頭Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.支票抬頭Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支票抬頭Null()
            Me(Me.tableX21廠商資料.支票抬頭Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is發票抬頭Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.發票抬頭Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set發票抬頭Null()
            Me(Me.tableX21廠商資料.發票抬頭Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is統一編號Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.統一編號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set統一編號Null()
            Me(Me.tableX21廠商資料.統一編號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is負責人Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.負責人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set負責人Null()
            Me(Me.tableX21廠商資料.負責人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電話Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電話Null()
            Me(Me.tableX21廠商資料.電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is傳真Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.傳真Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set傳真Null()
            Me(Me.tableX21廠商資料.傳真Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人員Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.接洽人員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人員Null()
            Me(Me.tableX21廠商資料.接洽人員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵遞區號Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.郵遞區號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵遞區號Null()
            Me(Me.tableX21廠商資料.郵遞區號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is縣市鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.縣市鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set縣市鄉鎮Null()
            Me(Me.tableX21廠商資料.縣市鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公司地址Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.公司地址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公司地址Null()
            Me(Me.tableX21廠商資料.公司地址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公司網址Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.公司網址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公司網址Null()
            Me(Me.tableX21廠商資料.公司網址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電子信箱Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.電子信箱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電子信箱Null()
            Me(Me.tableX21廠商資料.電子信箱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableX21廠商資料.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is暫停交易Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.暫停交易Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set暫停交易Null()
            Me(Me.tableX21廠商資料.暫停交易Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標示圖Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.標示圖Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標示圖Null()
            Me(Me.tableX21廠商資料.標示圖Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採購備註Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.採購備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採購備註Null()
            Me(Me.tableX21廠商資料.採購備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商表尾Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商資料.廠商表尾Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商表尾Null()
            Me(Me.tableX21廠商資料.廠商表尾Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X21廠商資料RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X21廠商資料Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As X21廠商資料Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As X21廠商資料Row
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
