Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BXD紙張成本DataTable
        Inherits Global.System.Data.TypedTableBase(Of BXD紙張成本Row)
        
        Public Event BXD紙張成本RowDeleted As BXD紙張成本RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBXD紙張成本Row(ByVal row As BXD紙張成本Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBXD紙張成本Row(ByVal parentB3A紙張牌價RowByBXD紙張成本_B3A紙張牌價 As B3A紙張牌價Row, ByVal 廠商代號 As String, ByVal 單價 As Decimal, ByVal 牌價 As Decimal, ByVal 折扣比 As Integer, ByVal 備註 As String, ByVal 異動日期 As Date) As BXD紙張成本Row
            Dim rowBXD紙張成本Row As BXD紙張成本Row = CType(Me.NewRow,BXD紙張成本Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 廠商代號, 單價, 牌價, 折扣比, 備註, 異動日期}
            If (Not (parentB3A紙張牌價RowByBXD紙張成本_B3A紙張牌價) Is Nothing) Then
                columnValuesArray(0) = parentB3A紙張牌價RowByBXD紙張成本_B3A紙張牌價(0)
            End If
            rowBXD紙張成本Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowBXD紙張成本Row)
            Return rowBXD紙張成本Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBXD紙張成本Row(ByVal parentB3A紙張牌價RowByBXD紙張成本_B3A紙張牌價 As B3A紙張牌價Row, ByVal 廠商代號 As String, ByVal 單價 As Decimal, ByVal 折扣比 As Integer, ByVal 備註 As String, ByVal 異動日期 As Date) As BXD紙張成本Row
            Dim rowBXD紙張成本Row As BXD紙張成本Row = CType(Me.NewRow,BXD紙張成本Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 廠商代號, 單價, Nothing, 折扣比, 備註, 異動日期}
            If (Not (parentB3A紙張牌價RowByBXD紙張成本_B3A紙張牌價) Is Nothing) Then
                columnValuesArray(0) = parentB3A紙張牌價RowByBXD紙張成本_B3A紙張牌價(0)
            End If
            rowBXD紙張成本Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowBXD紙張成本Row)
            Return rowBXD紙張成本Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy紙張序號廠商代號(ByVal 紙張序號 As Integer, ByVal 廠商代號 As String) As BXD紙張成本Row
            Return CType(Me.Rows.Find(New Object() {紙張序號, 廠商代號}),BXD紙張成本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BXD紙張成本DataTable = CType(MyBase.Clone,BXD紙張成本DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BXD紙張成本DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column紙張序號 = MyBase.Columns("紙張序號")
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column單價 = MyBase.Columns("單價")
            Me.column牌價 = MyBase.Columns("牌價")
            Me.column折扣比 = MyBase.Columns("折扣比")
            Me.column備註 = MyBase.Columns("備註")
            Me.column異動日期 = MyBase.Columns("異動日期")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column紙張序號 = New Global.System.Data.DataColumn("紙張序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙張序號)
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column單價 = New Global.System.Data.DataColumn("單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價)
            Me.column牌價 = New Global.System.Data.DataColumn("牌價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價)
            Me.column折扣比 = New Global.System.Data.DataColumn("折扣比", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column折扣比)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column異動日期 = New Global.System.Data.DataColumn("異動日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動日期)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column紙張序號, Me.column廠商代號}, true))
            Me.column紙張序號.AllowDBNull = false
            Me.column廠商代號.AllowDBNull = false
            Me.column廠商代號.MaxLength = 8
            Me.column單價.AllowDBNull = false
            Me.column牌價.ReadOnly = true
            Me.column折扣比.AllowDBNull = false
            Me.column折扣比.DefaultValue = CType(100,Integer)
            Me.column備註.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBXD紙張成本Row() As BXD紙張成本Row
            Return CType(Me.NewRow,BXD紙張成本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BXD紙張成本Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BXD紙張成本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.牌價Column.Expression = "iif(parent(BXD紙張成本_B3A紙張牌價).價別=0,convert(單價*parent(BXD紙張成本_B3A紙張牌價)." & _ 
                "令重,'System.Int32'),單價)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BXD紙張成本RowChangedEvent) Is Nothing) Then
                RaiseEvent BXD紙張成本RowChanged(Me, New BXD紙張成本RowChangeEvent(CType(e.Row,BXD紙張成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BXD紙張成本RowChangingEvent) Is Nothing) Then
                RaiseEvent BXD紙張成本RowChanging(Me, New BXD紙張成本RowChangeEvent(CType(e.Row,BXD紙張成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BXD紙張成本RowDeletedEvent) Is Nothing) Then
                RaiseEvent BXD紙張成本RowDeleted(Me, New BXD紙張成本RowChangeEvent(CType(e.Row,BXD紙張成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BXD紙張成本RowDeletingEvent) Is Nothing) Then
                RaiseEvent BXD紙張成本RowDeleting(Me, New BXD紙張成本RowChangeEvent(CType(e.Row,BXD紙張成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBXD紙張成本Row(ByVal row As BXD紙張成本Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds價目 = New Ds價目()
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
            attribute2.FixedValue = "BXD紙張成本DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class B0A製程科目DataTable
        Inherits Global.System.Data.TypedTableBase(Of B0A製程科目Row)
        
        Private column製程序號 As Global.System.Data.DataColumn
        
        Private column製程順序 As Global.System.Data.DataColumn
        
        Private column製程大綱 As Global.System.Data.DataColumn
        
        Private column製程名稱 As Global.System.Data.DataColumn
        
        Private column計價公式 As Global.System.Data.DataColumn
        
        Private column發包方式 As Global.System.Data.DataColumn
        
        Private column廠商分類 As Global.System.Data.DataColumn
        
        Private column進度管理 As Global.System.Data.DataColumn
        
        Private column折數依據 As Global.System.Data.DataColumn
        
        Private column工作說明 As Global.System.Data.DataColumn
        
        Private column請款備註 As Global.System.Data.DataColumn
        
        Private column指送地點 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B0A製程科目"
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
        Public ReadOnly Property 製程序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程大綱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程大綱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價公式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價公式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 發包方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column發包方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商分類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商分類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 進度管理Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度管理
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 折數依據Column() As Global.System.Data.DataColumn
            Get
                Return Me.column折數依據
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 請款備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請款備註
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 指送地點Column() As Global.System.Data.DataColumn
            Get
                Return Me.column指送地點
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B0A製程科目Row
            Get
                Return CType(Me.Rows(index),B0A製程科目Row)
            End Get
        End Property
        
        Public Event B0A製程科目RowChanging As B0A製程科目RowChangeEventHandler
        
        Public Event B0A製程科目RowChanged As B0A製程科目RowChangeEventHandler
        
        Public Event B0A製程科目RowDeleting As B0A製程科目RowChangeEventHandler
        
        Public Event B0A製程科目RowDeleted As B0A製程科目RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB0A製程科目Row(ByVal row As B0A製程科目Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB0A製程科目Row(ByVal 製程順序 As Integer, ByVal 製程大綱 As Byte, ByVal 製程名稱 As String, ByVal 計價公式 As Byte, ByVal 發包方式 As Byte, ByVal 廠商分類 As String, ByVal 進度管理 As Boolean, ByVal 折數依據 As Byte, ByVal 工作說明 As String, ByVal 請款備註 As String, ByVal 指送地點 As String) As B0A製程科目Row
            Dim rowB0A製程科目Row As B0A製程科目Row = CType(Me.NewRow,B0A製程科目Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 製程順序, 製程大綱, 製程名稱, 計價公式, 發包方式, 廠商分類, 進度管理, 折數依據, 工作說明, 請款備註, 指送地點}
            rowB0A製程科目Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB0A製程科目Row)
            Return rowB0A製程科目Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy製程序號(ByVal 製程序號 As Integer) As B0A製程科目Row
            Return CType(Me.Rows.Find(New Object() {製程序號}),B0A製程科目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B0A製程科目DataTable = CType(MyBase.Clone,B0A製程科目DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B0A製程科目DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column製程序號 = MyBase.Columns("製程序號")
            Me.column製程順序 = MyBase.Columns("製程順序")
            Me.column製程大綱 = MyBase.Columns("製程大綱")
            Me.column製程名稱 = MyBase.Columns("製程名稱")
            Me.column計價公式 = MyBase.Columns("計價公式")
            Me.column發包方式 = MyBase.Columns("發包方式")
            Me.column廠商分類 = MyBase.Columns("廠商分類")
            Me.column進度管理 = MyBase.Columns("進度管理")
            Me.column折數依據 = MyBase.Columns("折數依據")
            Me.column工作說明 = MyBase.Columns("工作說明")
            Me.column請款備註 = MyBase.Columns("請款備註")
            Me.column指送地點 = MyBase.Columns("指送地點")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column製程序號 = New Global.System.Data.DataColumn("製程序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程序號)
            Me.column製程順序 = New Global.System.Data.DataColumn("製程順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程順序)
            Me.column製程大綱 = New Global.System.Data.DataColumn("製程大綱", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程大綱)
            Me.column製程名稱 = New Global.System.Data.DataColumn("製程名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程名稱)
            Me.column計價公式 = New Global.System.Data.DataColumn("計價公式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價公式)
            Me.column發包方式 = New Global.System.Data.DataColumn("發包方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column發包方式)
            Me.column廠商分類 = New Global.System.Data.DataColumn("廠商分類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商分類)
            Me.column進度管理 = New Global.System.Data.DataColumn("進度管理", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度管理)
            Me.column折數依據 = New Global.System.Data.DataColumn("折數依據", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column折數依據)
            Me.column工作說明 = New Global.System.Data.DataColumn("工作說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作說明)
            Me.column請款備註 = New Global.System.Data.DataColumn("請款備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請款備註)
            Me.column指送地點 = New Global.System.Data.DataColumn("指送地點", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column指送地點)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column製程序號}, true))
            Me.column製程序號.AutoIncrement = true
            Me.column製程序號.AutoIncrementStep = -1
            Me.column製程序號.AllowDBNull = false
            Me.column製程序號.ReadOnly = true
            Me.column製程序號.Unique = true
            Me.column製程大綱.AllowDBNull = false
            Me.column製程名稱.AllowDBNull = false
            Me.column製程名稱.MaxLength = 8
            Me.column計價公式.AllowDBNull = false
            Me.column發包方式.AllowDBNull = false
            Me.column廠商分類.MaxLength = 8
            Me.column進度管理.AllowDBNull = false
            Me.column折數依據.AllowDBNull = false
            Me.column工作說明.MaxLength = 2147483647
            Me.column請款備註.MaxLength = 2147483647
            Me.column指送地點.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB0A製程科目Row() As B0A製程科目Row
            Return CType(Me.NewRow,B0A製程科目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B0A製程科目Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B0A製程科目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B0A製程科目RowChangedEvent) Is Nothing) Then
                RaiseEvent B0A製程科目RowChanged(Me, New B0A製程科目RowChangeEvent(CType(e.Row,B0A製程科目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B0A製程科目RowChangingEvent) Is Nothing) Then
                RaiseEvent B0A製程科目RowChanging(Me, New B0A製程科目RowChangeEvent(CType(e.Row,B0A製程科目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B0A製程科目RowDeletedEvent) Is Nothing) Then
                RaiseEvent B0A製程科目RowDeleted(Me, New B0A製程科目RowChangeEvent(CType(e.Row,B0A製程科目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B0A製程科目RowDeletingEvent) Is Nothing) Then
                RaiseEvent B0A製程科目RowDeleting(Me, New B0A製程科目RowChangeEvent(CType(e.Row,B0A製程科目Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB0A製程科目Row(ByVal row As B0A製程科目Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
