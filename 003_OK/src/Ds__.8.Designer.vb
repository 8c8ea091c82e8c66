Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 印刷方式DataTable
        Inherits Global.System.Data.TypedTableBase(Of 印刷方式Row)
        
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
        Public ReadOnly Property 印刷名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 前版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後版數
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 印刷方式Row
            Get
                Return CType(Me.Rows(index),印刷方式Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add印刷方式Row(ByVal row As 印刷方式Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add印刷方式Row(ByVal 印刷名稱 As String, ByVal 印刷方式 As Byte, ByVal 順序 As Integer, ByVal 前版數 As Integer, ByVal 後版數 As Integer) As 印刷方式Row
            Dim row印刷方式Row As 印刷方式Row = CType(Me.NewRow,印刷方式Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 印刷名稱, 印刷方式, 順序, 前版數, 後版數}
            row印刷方式Row.ItemArray = columnValuesArray
            Me.Rows.Add(row印刷方式Row)
            Return row印刷方式Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As 印刷方式Row
            Return CType(Me.Rows.Find(New Object() {序}),印刷方式Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 印刷方式DataTable = CType(MyBase.Clone,印刷方式DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 印刷方式DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column印刷名稱 = MyBase.Columns("印刷名稱")
            Me.column印刷方式 = MyBase.Columns("印刷方式")
            Me.column順序 = MyBase.Columns("順序")
            Me.column前版數 = MyBase.Columns("前版數")
            Me.column後版數 = MyBase.Columns("後版數")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column印刷名稱 = New Global.System.Data.DataColumn("印刷名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷名稱)
            Me.column印刷方式 = New Global.System.Data.DataColumn("印刷方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷方式)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column前版數 = New Global.System.Data.DataColumn("前版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前版數)
            Me.column後版數 = New Global.System.Data.DataColumn("後版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後版數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column印刷名稱.AllowDBNull = false
            Me.column印刷名稱.MaxLength = 8
            Me.column印刷方式.AllowDBNull = false
            Me.column前版數.AllowDBNull = false
            Me.column後版數.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New印刷方式Row() As 印刷方式Row
            Return CType(Me.NewRow,印刷方式Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 印刷方式Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(印刷方式Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.印刷方式RowChangedEvent) Is Nothing) Then
                RaiseEvent 印刷方式RowChanged(Me, New 印刷方式RowChangeEvent(CType(e.Row,印刷方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.印刷方式RowChangingEvent) Is Nothing) Then
                RaiseEvent 印刷方式RowChanging(Me, New 印刷方式RowChangeEvent(CType(e.Row,印刷方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.印刷方式RowDeletedEvent) Is Nothing) Then
                RaiseEvent 印刷方式RowDeleted(Me, New 印刷方式RowChangeEvent(CType(e.Row,印刷方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.印刷方式RowDeletingEvent) Is Nothing) Then
                RaiseEvent 印刷方式RowDeleting(Me, New 印刷方式RowChangeEvent(CType(e.Row,印刷方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove印刷方式Row(ByVal row As 印刷方式Row)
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
            attribute2.FixedValue = "印刷方式DataTable"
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
    Public Class X11客戶Row
        Inherits Global.System.Data.DataRow
        
        Private tableX11客戶 As X11客戶DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX11客戶 = CType(Me.Table,X11客戶DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableX11客戶.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableX11客戶.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableX11客戶.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableX11客戶.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶分類() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶.客戶分類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶' 中資料行 '客戶分類' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶.客戶分類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人員() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶.接洽人員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶' 中資料行 '接洽人員' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶.接洽人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅別() As Byte
            Get
                Return CType(Me(Me.tableX11客戶.營業稅別Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶.營業稅別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶等級() As Byte
            Get
                Return CType(Me(Me.tableX11客戶.客戶等級Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶.客戶等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 等級代碼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶.等級代碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶' 中資料行 '等級代碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶.等級代碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 等級名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶.等級名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶' 中資料行 '等級名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶.等級名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 結帳方式() As Byte
            Get
                Return CType(Me(Me.tableX11客戶.結帳方式Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶.結帳方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 結帳日() As Byte
            Get
                Return CType(Me(Me.tableX11客戶.結帳日Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶.結帳日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不印單價() As Boolean
            Get
                Return CType(Me(Me.tableX11客戶.不印單價Column),Boolean)
            End Get
            Set
                Me(Me.tableX11客戶.不印單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暫停交易() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶.暫停交易Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶' 中資料行 '暫停交易' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶.暫停交易Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價等級() As String
            Get
                Try 
                    Return CType(Me(Me.tableX11客戶.牌價等級Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X11客戶' 中資料行 '牌價等級' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX11客戶.牌價等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳款幣別() As Byte
            Get
                Return CType(Me(Me.tableX11客戶.帳款幣別Column),Byte)
            End Get
            Set
                Me(Me.tableX11客戶.帳款幣別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶分類Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶.客戶分類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶分類Null()
            Me(Me.tableX11客戶.客戶分類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人員Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶.接洽人員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人員Null()
            Me(Me.tableX11客戶.接洽人員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is等級代碼Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶.等級代碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set等級代碼Null()
            Me(Me.tableX11客戶.等級代碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is等級名稱Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶.等級名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set等級名稱Null()
            Me(Me.tableX11客戶.等級名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is暫停交易Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶.暫停交易Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set暫停交易Null()
            Me(Me.tableX11客戶.暫停交易Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is牌價等級Null() As Boolean
            Return Me.IsNull(Me.tableX11客戶.牌價等級Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set牌價等級Null()
            Me(Me.tableX11客戶.牌價等級Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetX12送貨Rows() As X12送貨Row()
            If (Me.Table.ChildRelations("FK_X12送貨地點_X11客戶資料") Is Nothing) Then
                Return New X12送貨Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_X12送貨地點_X11客戶資料")),X12送貨Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X32鄉鎮Row
        Inherits Global.System.Data.DataRow
        
        Private tableX32鄉鎮 As X32鄉鎮DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX32鄉鎮 = CType(Me.Table,X32鄉鎮DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號() As String
            Get
                Return CType(Me(Me.tableX32鄉鎮.郵遞區號Column),String)
            End Get
            Set
                Me(Me.tableX32鄉鎮.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市() As String
            Get
                Return CType(Me(Me.tableX32鄉鎮.縣市Column),String)
            End Get
            Set
                Me(Me.tableX32鄉鎮.縣市Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 鄉鎮() As String
            Get
                Try 
                    Return CType(Me(Me.tableX32鄉鎮.鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X32鄉鎮' 中資料行 '鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX32鄉鎮.鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX32鄉鎮.鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set鄉鎮Null()
            Me(Me.tableX32鄉鎮.鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X21廠商Row
        Inherits Global.System.Data.DataRow
        
        Private tableX21廠商 As X21廠商DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX21廠商 = CType(Me.Table,X21廠商DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableX21廠商.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableX21廠商.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商簡稱() As String
            Get
                Return CType(Me(Me.tableX21廠商.廠商簡稱Column),String)
            End Get
            Set
                Me(Me.tableX21廠商.廠商簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商分類() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商.廠商分類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商' 中資料行 '廠商分類' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商.廠商分類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人員() As String
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商.接洽人員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商' 中資料行 '接洽人員' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商.接洽人員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 營業稅別() As Byte
            Get
                Return CType(Me(Me.tableX21廠商.營業稅別Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商.營業稅別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 結帳日() As Byte
            Get
                Return CType(Me(Me.tableX21廠商.結帳日Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商.結帳日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發包方式() As Byte
            Get
                Return CType(Me(Me.tableX21廠商.發包方式Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商.發包方式Column) = value
            End Set
        End Property
        
    End Class
    
End Class
