Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B1A一般牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B1A一般牌價Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy一般序號(ByVal 一般序號 As Integer) As B1A一般牌價Row
            Return CType(Me.Rows.Find(New Object() {一般序號}),B1A一般牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B1A一般牌價DataTable = CType(MyBase.Clone,B1A一般牌價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B1A一般牌價DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column一般序號 = MyBase.Columns("一般序號")
            Me.column製程序號 = MyBase.Columns("製程序號")
            Me.column工作類別 = MyBase.Columns("工作類別")
            Me.column單價依據 = MyBase.Columns("單價依據")
            Me.column銷售單價 = MyBase.Columns("銷售單價")
            Me.column基本量 = MyBase.Columns("基本量")
            Me.column基本價 = MyBase.Columns("基本價")
            Me.column順序 = MyBase.Columns("順序")
            Me.column成本價 = MyBase.Columns("成本價")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column一般序號 = New Global.System.Data.DataColumn("一般序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一般序號)
            Me.column製程序號 = New Global.System.Data.DataColumn("製程序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程序號)
            Me.column工作類別 = New Global.System.Data.DataColumn("工作類別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作類別)
            Me.column單價依據 = New Global.System.Data.DataColumn("單價依據", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價依據)
            Me.column銷售單價 = New Global.System.Data.DataColumn("銷售單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銷售單價)
            Me.column基本量 = New Global.System.Data.DataColumn("基本量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本量)
            Me.column基本價 = New Global.System.Data.DataColumn("基本價", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本價)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column成本價 = New Global.System.Data.DataColumn("成本價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本價)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("B1A一般價目表Key1", New Global.System.Data.DataColumn() {Me.column製程序號, Me.column工作類別}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column一般序號}, true))
            Me.column一般序號.AutoIncrement = true
            Me.column一般序號.AutoIncrementStep = -1
            Me.column一般序號.AllowDBNull = false
            Me.column一般序號.ReadOnly = true
            Me.column一般序號.Unique = true
            Me.column製程序號.AllowDBNull = false
            Me.column工作類別.DefaultValue = CType("",String)
            Me.column工作類別.MaxLength = 100
            Me.column單價依據.AllowDBNull = false
            Me.column銷售單價.AllowDBNull = false
            Me.column基本量.AllowDBNull = false
            Me.column基本價.AllowDBNull = false
            Me.column成本價.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB1A一般牌價Row() As B1A一般牌價Row
            Return CType(Me.NewRow,B1A一般牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B1A一般牌價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B1A一般牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.成本價Column.Expression = "max(child(BXC_B1A).成本價)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent B1A一般牌價RowChanged(Me, New B1A一般牌價RowChangeEvent(CType(e.Row,B1A一般牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent B1A一般牌價RowChanging(Me, New B1A一般牌價RowChangeEvent(CType(e.Row,B1A一般牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent B1A一般牌價RowDeleted(Me, New B1A一般牌價RowChangeEvent(CType(e.Row,B1A一般牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent B1A一般牌價RowDeleting(Me, New B1A一般牌價RowChangeEvent(CType(e.Row,B1A一般牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB1A一般牌價Row(ByVal row As B1A一般牌價Row)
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
            attribute2.FixedValue = "B1A一般牌價DataTable"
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
    Partial Public Class B2A面積牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B2A面積牌價Row)
        
        Private column面積序號 As Global.System.Data.DataColumn
        
        Private column製程序號 As Global.System.Data.DataColumn
        
        Private column工作類別 As Global.System.Data.DataColumn
        
        Private column價別 As Global.System.Data.DataColumn
        
        Private column單價依據 As Global.System.Data.DataColumn
        
        Private column銷售基價 As Global.System.Data.DataColumn
        
        Private column基本價 As Global.System.Data.DataColumn
        
        Private column基本面積 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column成本價 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B2A面積牌價"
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
        Public ReadOnly Property 面積序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column面積序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作類別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作類別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 價別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單價依據Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單價依據
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銷售基價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銷售基價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本面積
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本價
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B2A面積牌價Row
            Get
                Return CType(Me.Rows(index),B2A面積牌價Row)
            End Get
        End Property
        
        Public Event B2A面積牌價RowChanging As B2A面積牌價RowChangeEventHandler
        
        Public Event B2A面積牌價RowChanged As B2A面積牌價RowChangeEventHandler
        
        Public Event B2A面積牌價RowDeleting As B2A面積牌價RowChangeEventHandler
        
        Public Event B2A面積牌價RowDeleted As B2A面積牌價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB2A面積牌價Row(ByVal row As B2A面積牌價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB2A面積牌價Row( _
                    ByVal parentB0A製程科目RowByFK_B2A面積牌價_B0A製程科目 As B0A製程科目Row,  _
                    ByVal 工作類別 As String,  _
                    ByVal 價別 As Byte,  _
                    ByVal 單價依據 As Byte,  _
                    ByVal 銷售基價 As Decimal,  _
                    ByVal 基本價 As Decimal,  _
                    ByVal 基本面積 As Decimal,  _
                    ByVal 順序 As Integer,  _
                    ByVal 成本價 As Decimal) As B2A面積牌價Row
            Dim rowB2A面積牌價Row As B2A面積牌價Row = CType(Me.NewRow,B2A面積牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 工作類別, 價別, 單價依據, 銷售基價, 基本價, 基本面積, 順序, 成本價}
            If (Not (parentB0A製程科目RowByFK_B2A面積牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B2A面積牌價_B0A製程科目(0)
            End If
            rowB2A面積牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB2A面積牌價Row)
            Return rowB2A面積牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB2A面積牌價Row( _
                    ByVal parentB0A製程科目RowByFK_B2A面積牌價_B0A製程科目 As B0A製程科目Row,  _
                    ByVal 工作類別 As String,  _
                    ByVal 價別 As Byte,  _
                    ByVal 單價依據 As Byte,  _
                    ByVal 銷售基價 As Decimal,  _
                    ByVal 基本價 As Decimal,  _
                    ByVal 基本面積 As Decimal,  _
                    ByVal 順序 As Integer) As B2A面積牌價Row
            Dim rowB2A面積牌價Row As B2A面積牌價Row = CType(Me.NewRow,B2A面積牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 工作類別, 價別, 單價依據, 銷售基價, 基本價, 基本面積, 順序, Nothing}
            If (Not (parentB0A製程科目RowByFK_B2A面積牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B2A面積牌價_B0A製程科目(0)
            End If
            rowB2A面積牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB2A面積牌價Row)
            Return rowB2A面積牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy面積序號(ByVal 面積序號 As Integer) As B2A面積牌價Row
            Return CType(Me.Rows.Find(New Object() {面積序號}),B2A面積牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B2A面積牌價DataTable = CType(MyBase.Clone,B2A面積牌價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B2A面積牌價DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column面積序號 = MyBase.Columns("面積序號")
            Me.column製程序號 = MyBase.Columns("製程序號")
            Me.column工作類別 = MyBase.Columns("工作類別")
            Me.column價別 = MyBase.Columns("價別")
            Me.column單價依據 = MyBase.Columns("單價依據")
            Me.column銷售基價 = MyBase.Columns("銷售基價")
            Me.column基本價 = MyBase.Columns("基本價")
            Me.column基本面積 = MyBase.Columns("基本面積")
            Me.column順序 = MyBase.Columns("順序")
            Me.column成本價 = MyBase.Columns("成本價")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column面積序號 = New Global.System.Data.DataColumn("面積序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column面積序號)
            Me.column製程序號 = New Global.System.Data.DataColumn("製程序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程序號)
            Me.column工作類別 = New Global.System.Data.DataColumn("工作類別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作類別)
            Me.column價別 = New Global.System.Data.DataColumn("價別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價別)
            Me.column單價依據 = New Global.System.Data.DataColumn("單價依據", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價依據)
            Me.column銷售基價 = New Global.System.Data.DataColumn("銷售基價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銷售基價)
            Me.column基本價 = New Global.System.Data.DataColumn("基本價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本價)
            Me.column基本面積 = New Global.System.Data.DataColumn("基本面積", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本面積)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column成本價 = New Global.System.Data.DataColumn("成本價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本價)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("B3A面積價目表Key1", New Global.System.Data.DataColumn() {Me.column製程序號, Me.column工作類別}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column面積序號}, true))
            Me.column面積序號.AutoIncrement = true
            Me.column面積序號.AutoIncrementStep = -1
            Me.column面積序號.AllowDBNull = false
            Me.column面積序號.ReadOnly = true
            Me.column面積序號.Unique = true
            Me.column製程序號.AllowDBNull = false
            Me.column工作類別.DefaultValue = CType("",String)
            Me.column工作類別.MaxLength = 100
            Me.column價別.AllowDBNull = false
            Me.column單價依據.AllowDBNull = false
            Me.column銷售基價.AllowDBNull = false
            Me.column基本價.AllowDBNull = false
            Me.column基本面積.AllowDBNull = false
            Me.column成本價.ReadOnly = true
            Me.column成本價.Caption = "成本"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB2A面積牌價Row() As B2A面積牌價Row
            Return CType(Me.NewRow,B2A面積牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B2A面積牌價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B2A面積牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.成本價Column.Expression = "max(child(BXC_B2A).成本價)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent B2A面積牌價RowChanged(Me, New B2A面積牌價RowChangeEvent(CType(e.Row,B2A面積牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent B2A面積牌價RowChanging(Me, New B2A面積牌價RowChangeEvent(CType(e.Row,B2A面積牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent B2A面積牌價RowDeleted(Me, New B2A面積牌價RowChangeEvent(CType(e.Row,B2A面積牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent B2A面積牌價RowDeleting(Me, New B2A面積牌價RowChangeEvent(CType(e.Row,B2A面積牌價Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB2A面積牌價Row(ByVal row As B2A面積牌價Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
