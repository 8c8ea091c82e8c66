Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    #Region "列外資料表定義"
    Partial Public Class W2印工班別DataTable
        Inherits Global.System.Data.TypedTableBase(Of W2印工班別Row)
        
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
        Public ReadOnly Property 印工序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印工序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 班別序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column班別序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 上班時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上班時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 下班時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column下班時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 領機Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領機
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column二手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 人數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column人數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 機台Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 班別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column班別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 領機姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領機姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二手姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column二手姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三手姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三手姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 明細Column() As Global.System.Data.DataColumn
            Get
                Return Me.column明細
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 上班日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上班日期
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As W2印工班別Row
            Get
                Return CType(Me.Rows(index),W2印工班別Row)
            End Get
        End Property
        
        Public Event W2印工班別RowChanging As W2印工班別RowChangeEventHandler
        
        Public Event W2印工班別RowChanged As W2印工班別RowChangeEventHandler
        
        Public Event W2印工班別RowDeleting As W2印工班別RowChangeEventHandler
        
        Public Event W2印工班別RowDeleted As W2印工班別RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddW2印工班別Row(ByVal row As W2印工班別Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddW2印工班別Row(ByVal 機台序號 As Integer, ByVal 班別序號 As Integer, ByVal 上班時間 As Date, ByVal 下班時間 As Date, ByVal 領機 As Integer, ByVal 二手 As Integer, ByVal 三手 As Integer, ByVal 人數 As Integer, ByVal 機台 As String, ByVal 班別 As String, ByVal 領機姓名 As String, ByVal 二手姓名 As String, ByVal 三手姓名 As String, ByVal 明細 As Integer, ByVal 工時 As Integer, ByVal 上班日期 As String) As W2印工班別Row
            Dim rowW2印工班別Row As W2印工班別Row = CType(Me.NewRow,W2印工班別Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 機台序號, 班別序號, 上班時間, 下班時間, 領機, 二手, 三手, 人數, 機台, 班別, 領機姓名, 二手姓名, 三手姓名, 明細, 工時, 上班日期}
            rowW2印工班別Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowW2印工班別Row)
            Return rowW2印工班別Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddW2印工班別Row(ByVal 機台序號 As Integer, ByVal 班別序號 As Integer, ByVal 上班時間 As Date, ByVal 下班時間 As Date, ByVal 領機 As Integer, ByVal 二手 As Integer, ByVal 三手 As Integer, ByVal 人數 As Integer, ByVal 機台 As String, ByVal 班別 As String, ByVal 領機姓名 As String, ByVal 二手姓名 As String, ByVal 三手姓名 As String, ByVal 工時 As Integer, ByVal 上班日期 As String) As W2印工班別Row
            Dim rowW2印工班別Row As W2印工班別Row = CType(Me.NewRow,W2印工班別Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 機台序號, 班別序號, 上班時間, 下班時間, 領機, 二手, 三手, 人數, 機台, 班別, 領機姓名, 二手姓名, 三手姓名, Nothing, 工時, 上班日期}
            rowW2印工班別Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowW2印工班別Row)
            Return rowW2印工班別Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy印工序號(ByVal 印工序號 As Integer) As W2印工班別Row
            Return CType(Me.Rows.Find(New Object() {印工序號}),W2印工班別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As W2印工班別DataTable = CType(MyBase.Clone,W2印工班別DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New W2印工班別DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column印工序號 = MyBase.Columns("印工序號")
            Me.column機台序號 = MyBase.Columns("機台序號")
            Me.column班別序號 = MyBase.Columns("班別序號")
            Me.column上班時間 = MyBase.Columns("上班時間")
            Me.column下班時間 = MyBase.Columns("下班時間")
            Me.column領機 = MyBase.Columns("領機")
            Me.column二手 = MyBase.Columns("二手")
            Me.column三手 = MyBase.Columns("三手")
            Me.column人數 = MyBase.Columns("人數")
            Me.column機台 = MyBase.Columns("機台")
            Me.column班別 = MyBase.Columns("班別")
            Me.column領機姓名 = MyBase.Columns("領機姓名")
            Me.column二手姓名 = MyBase.Columns("二手姓名")
            Me.column三手姓名 = MyBase.Columns("三手姓名")
            Me.column明細 = MyBase.Columns("明細")
            Me.column工時 = MyBase.Columns("工時")
            Me.column上班日期 = MyBase.Columns("上班日期")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column印工序號 = New Global.System.Data.DataColumn("印工序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印工序號)
            Me.column機台序號 = New Global.System.Data.DataColumn("機台序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台序號)
            Me.column班別序號 = New Global.System.Data.DataColumn("班別序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column班別序號)
            Me.column上班時間 = New Global.System.Data.DataColumn("上班時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上班時間)
            Me.column下班時間 = New Global.System.Data.DataColumn("下班時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column下班時間)
            Me.column領機 = New Global.System.Data.DataColumn("領機", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領機)
            Me.column二手 = New Global.System.Data.DataColumn("二手", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column二手)
            Me.column三手 = New Global.System.Data.DataColumn("三手", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三手)
            Me.column人數 = New Global.System.Data.DataColumn("人數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column人數)
            Me.column機台 = New Global.System.Data.DataColumn("機台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台)
            Me.column班別 = New Global.System.Data.DataColumn("班別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column班別)
            Me.column領機姓名 = New Global.System.Data.DataColumn("領機姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領機姓名)
            Me.column二手姓名 = New Global.System.Data.DataColumn("二手姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column二手姓名)
            Me.column三手姓名 = New Global.System.Data.DataColumn("三手姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三手姓名)
            Me.column明細 = New Global.System.Data.DataColumn("明細", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細)
            Me.column工時 = New Global.System.Data.DataColumn("工時", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工時)
            Me.column上班日期 = New Global.System.Data.DataColumn("上班日期", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上班日期)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column印工序號}, true))
            Me.column印工序號.AutoIncrement = true
            Me.column印工序號.AutoIncrementSeed = -1
            Me.column印工序號.AutoIncrementStep = -1
            Me.column印工序號.AllowDBNull = false
            Me.column印工序號.ReadOnly = true
            Me.column印工序號.Unique = true
            Me.column機台序號.AllowDBNull = false
            Me.column班別序號.AllowDBNull = false
            Me.column上班時間.AllowDBNull = false
            Me.column領機.AllowDBNull = false
            Me.column人數.ReadOnly = true
            Me.column機台.MaxLength = 8
            Me.column班別.MaxLength = 4
            Me.column領機姓名.AllowDBNull = false
            Me.column領機姓名.MaxLength = 12
            Me.column二手姓名.MaxLength = 12
            Me.column三手姓名.MaxLength = 12
            Me.column明細.AllowDBNull = false
            Me.column明細.ReadOnly = true
            Me.column工時.AllowDBNull = false
            Me.column上班日期.ReadOnly = true
            Me.column上班日期.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewW2印工班別Row() As W2印工班別Row
            Return CType(Me.NewRow,W2印工班別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New W2印工班別Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(W2印工班別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.明細Column.Expression = "count(child.序)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.W2印工班別RowChangedEvent) Is Nothing) Then
                RaiseEvent W2印工班別RowChanged(Me, New W2印工班別RowChangeEvent(CType(e.Row,W2印工班別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.W2印工班別RowChangingEvent) Is Nothing) Then
                RaiseEvent W2印工班別RowChanging(Me, New W2印工班別RowChangeEvent(CType(e.Row,W2印工班別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.W2印工班別RowDeletedEvent) Is Nothing) Then
                RaiseEvent W2印工班別RowDeleted(Me, New W2印工班別RowChangeEvent(CType(e.Row,W2印工班別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.W2印工班別RowDeletingEvent) Is Nothing) Then
                RaiseEvent W2印工班別RowDeleting(Me, New W2印工班別RowChangeEvent(CType(e.Row,W2印工班別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveW2印工班別Row(ByVal row As W2印工班別Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds印工 = New Ds印工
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
            attribute2.FixedValue = "W2印工班別DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class W3印工明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of W3印工明細Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "W3印工明細"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property 印工序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印工序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開工時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開工時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完工時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完工時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 金額比率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額比率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 留版狀態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column留版狀態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 異常原因Column() As Global.System.Data.DataColumn
            Get
                Return Me.column異常原因
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完工Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完工
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印版來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印版來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷正數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷正數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分批生產Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分批生產
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 班別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column班別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 排班序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column排班序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工時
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As W3印工明細Row
            Get
                Return CType(Me.Rows(index),W3印工明細Row)
            End Get
        End Property
        
    End Class
    
    #End Region
    
End Class
