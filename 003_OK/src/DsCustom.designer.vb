Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Partial Public Class X21廠商DataTable
        Inherits Global.System.Data.TypedTableBase(Of X21廠商Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商分類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商分類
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
        Public ReadOnly Property 異動日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column異動日期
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X21廠商Row
            Get
                Return CType(Me.Rows(index),X21廠商Row)
            End Get
        End Property
        
        Public Event X21廠商RowChanging As X21廠商RowChangeEventHandler
        
        Public Event X21廠商RowChanged As X21廠商RowChangeEventHandler
        
        Public Event X21廠商RowDeleting As X21廠商RowChangeEventHandler
        
        Public Event X21廠商RowDeleted As X21廠商RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX21廠商Row(ByVal row As X21廠商Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX21廠商Row(  _
                    ByVal 廠商代號 As String,  _
                    ByVal 廠商簡稱 As String,  _
                    ByVal 廠商分類 As String,  _
                    ByVal 接洽人員 As String,  _
                    ByVal 營業稅別 As Byte,  _
                    ByVal 結帳日 As Byte,  _
                    ByVal 發包方式 As Byte,  _
                    ByVal 暫停交易 As Date,  _
                    ByVal 異動日期 As Date,  _
                    ByVal 帳款幣別 As Byte) As X21廠商Row
            Dim rowX21廠商Row As X21廠商Row = CType(Me.NewRow,X21廠商Row)
            Dim columnValuesArray() As Object = New Object() {廠商代號, 廠商簡稱, 廠商分類, 接洽人員, 營業稅別, 結帳日, 發包方式, 暫停交易, 異動日期, 帳款幣別}
            rowX21廠商Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX21廠商Row)
            Return rowX21廠商Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy廠商代號(ByVal 廠商代號 As String) As X21廠商Row
            Return CType(Me.Rows.Find(New Object() {廠商代號}),X21廠商Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X21廠商DataTable = CType(MyBase.Clone,X21廠商DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X21廠商DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column廠商簡稱 = MyBase.Columns("廠商簡稱")
            Me.column廠商分類 = MyBase.Columns("廠商分類")
            Me.column接洽人員 = MyBase.Columns("接洽人員")
            Me.column營業稅別 = MyBase.Columns("營業稅別")
            Me.column結帳日 = MyBase.Columns("結帳日")
            Me.column發包方式 = MyBase.Columns("發包方式")
            Me.column暫停交易 = MyBase.Columns("暫停交易")
            Me.column異動日期 = MyBase.Columns("異動日期")
            Me.column帳款幣別 = MyBase.Columns("帳款幣別")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column廠商簡稱 = New Global.System.Data.DataColumn("廠商簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商簡稱)
            Me.column廠商分類 = New Global.System.Data.DataColumn("廠商分類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商分類)
            Me.column接洽人員 = New Global.System.Data.DataColumn("接洽人員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接洽人員)
            Me.column營業稅別 = New Global.System.Data.DataColumn("營業稅別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅別)
            Me.column結帳日 = New Global.System.Data.DataColumn("結帳日", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column結帳日)
            Me.column發包方式 = New Global.System.Data.DataColumn("發包方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column發包方式)
            Me.column暫停交易 = New Global.System.Data.DataColumn("暫停交易", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暫停交易)
            Me.column異動日期 = New Global.System.Data.DataColumn("異動日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動日期)
            Me.column帳款幣別 = New Global.System.Data.DataColumn("帳款幣別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳款幣別)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column廠商代號}, true))
            Me.column廠商代號.AllowDBNull = false
            Me.column廠商代號.Unique = true
            Me.column廠商代號.MaxLength = 8
            Me.column廠商簡稱.AllowDBNull = false
            Me.column廠商簡稱.MaxLength = 12
            Me.column廠商分類.MaxLength = 200
            Me.column接洽人員.MaxLength = 2147483647
            Me.column營業稅別.AllowDBNull = false
            Me.column結帳日.AllowDBNull = false
            Me.column發包方式.AllowDBNull = false
            Me.column異動日期.ReadOnly = true
            Me.column帳款幣別.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX21廠商Row() As X21廠商Row
            Return CType(Me.NewRow,X21廠商Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X21廠商Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X21廠商Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X21廠商RowChangedEvent) Is Nothing) Then
                RaiseEvent X21廠商RowChanged(Me, New X21廠商RowChangeEvent(CType(e.Row,X21廠商Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X21廠商RowChangingEvent) Is Nothing) Then
                RaiseEvent X21廠商RowChanging(Me, New X21廠商RowChangeEvent(CType(e.Row,X21廠商Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X21廠商RowDeletedEvent) Is Nothing) Then
                RaiseEvent X21廠商RowDeleted(Me, New X21廠商RowChangeEvent(CType(e.Row,X21廠商Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X21廠商RowDeletingEvent) Is Nothing) Then
                RaiseEvent X21廠商RowDeleting(Me, New X21廠商RowChangeEvent(CType(e.Row,X21廠商Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX21廠商Row(ByVal row As X21廠商Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds選單 = New Ds選單()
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
            attribute2.FixedValue = "X21廠商DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class X12送貨DataTable
        Inherits Global.System.Data.TypedTableBase(Of X12送貨Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column客戶代號 As Global.System.Data.DataColumn
        
        Private column稱呼 As Global.System.Data.DataColumn
        
        Private column電話 As Global.System.Data.DataColumn
        
        Private column接洽人 As Global.System.Data.DataColumn
        
        Private column郵遞區號 As Global.System.Data.DataColumn
        
        Private column縣市鄉鎮 As Global.System.Data.DataColumn
        
        Private column送貨地址 As Global.System.Data.DataColumn
        
        Private column備註 As Global.System.Data.DataColumn
        
        Private column簡稱 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X12送貨"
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
        Public ReadOnly Property 簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column簡稱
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X12送貨Row
            Get
                Return CType(Me.Rows(index),X12送貨Row)
            End Get
        End Property
        
        Public Event X12送貨RowChanging As X12送貨RowChangeEventHandler
        
        Public Event X12送貨RowChanged As X12送貨RowChangeEventHandler
        
        Public Event X12送貨RowDeleting As X12送貨RowChangeEventHandler
        
        Public Event X12送貨RowDeleted As X12送貨RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX12送貨Row(ByVal row As X12送貨Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX12送貨Row(  _
                    ByVal parentX11客戶RowByFK_X12送貨地點_X11客戶資料 As X11客戶Row,  _
                    ByVal 稱呼 As String,  _
                    ByVal 電話 As String,  _
                    ByVal 接洽人 As String,  _
                    ByVal 郵遞區號 As String,  _
                    ByVal 縣市鄉鎮 As String,  _
                    ByVal 送貨地址 As String,  _
                    ByVal 備註 As String,  _
                    ByVal 簡稱 As String) As X12送貨Row
            Dim rowX12送貨Row As X12送貨Row = CType(Me.NewRow,X12送貨Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 稱呼, 電話, 接洽人, 郵遞區號, 縣市鄉鎮, 送貨地址, 備註, 簡稱}
            If (Not (parentX11客戶RowByFK_X12送貨地點_X11客戶資料) Is Nothing) Then
                columnValuesArray(1) = parentX11客戶RowByFK_X12送貨地點_X11客戶資料(0)
            End If
            rowX12送貨Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX12送貨Row)
            Return rowX12送貨Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As X12送貨Row
            Return CType(Me.Rows.Find(New Object() {序}),X12送貨Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X12送貨DataTable = CType(MyBase.Clone,X12送貨DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X12送貨DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column稱呼 = MyBase.Columns("稱呼")
            Me.column電話 = MyBase.Columns("電話")
            Me.column接洽人 = MyBase.Columns("接洽人")
            Me.column郵遞區號 = MyBase.Columns("郵遞區號")
            Me.column縣市鄉鎮 = MyBase.Columns("縣市鄉鎮")
            Me.column送貨地址 = MyBase.Columns("送貨地址")
            Me.column備註 = MyBase.Columns("備註")
            Me.column簡稱 = MyBase.Columns("簡稱")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column稱呼 = New Global.System.Data.DataColumn("稱呼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column稱呼)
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
            Me.column簡稱 = New Global.System.Data.DataColumn("簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column簡稱)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.MaxLength = 8
            Me.column稱呼.MaxLength = 40
            Me.column電話.MaxLength = 32
            Me.column接洽人.MaxLength = 14
            Me.column郵遞區號.MaxLength = 6
            Me.column縣市鄉鎮.MaxLength = 20
            Me.column送貨地址.MaxLength = 60
            Me.column備註.MaxLength = 60
            Me.column簡稱.AllowDBNull = false
            Me.column簡稱.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX12送貨Row() As X12送貨Row
            Return CType(Me.NewRow,X12送貨Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X12送貨Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X12送貨Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X12送貨RowChangedEvent) Is Nothing) Then
                RaiseEvent X12送貨RowChanged(Me, New X12送貨RowChangeEvent(CType(e.Row,X12送貨Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X12送貨RowChangingEvent) Is Nothing) Then
                RaiseEvent X12送貨RowChanging(Me, New X12送貨RowChangeEvent(CType(e.Row,X12送貨Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X12送貨RowDeletedEvent) Is Nothing) Then
                RaiseEvent X12送貨RowDeleted(Me, New X12送貨RowChangeEvent(CType(e.Row,X12送貨Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X12送貨RowDeletingEvent) Is Nothing) Then
                RaiseEvent X12送貨RowDeleting(Me, New X12送貨RowChangeEvent(CType(e.Row,X12送貨Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX12送貨Row(ByVal row As X12送貨Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
