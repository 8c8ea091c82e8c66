Option Strict Off
Option Explicit On

Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DV牌價成本DataTable
        Inherits Global.System.Data.TypedTableBase(Of DV牌價成本Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy價目序號廠商代號起始數量(ByVal 價目序號 As Integer, ByVal 廠商代號 As String, ByVal 起始數量 As Decimal) As DV牌價成本Row
            Return CType(Me.Rows.Find(New Object() {價目序號, 廠商代號, 起始數量}),DV牌價成本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DV牌價成本DataTable = CType(MyBase.Clone,DV牌價成本DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DV牌價成本DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column價目序號 = MyBase.Columns("價目序號")
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column起始數量 = MyBase.Columns("起始數量")
            Me.column廠商簡稱 = MyBase.Columns("廠商簡稱")
            Me.column成本價 = MyBase.Columns("成本價")
            Me.column折扣比 = MyBase.Columns("折扣比")
            Me.column牌價 = MyBase.Columns("牌價")
            Me.column異動日期 = MyBase.Columns("異動日期")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column價目序號 = New Global.System.Data.DataColumn("價目序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價目序號)
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column起始數量 = New Global.System.Data.DataColumn("起始數量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column起始數量)
            Me.column廠商簡稱 = New Global.System.Data.DataColumn("廠商簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商簡稱)
            Me.column成本價 = New Global.System.Data.DataColumn("成本價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本價)
            Me.column折扣比 = New Global.System.Data.DataColumn("折扣比", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column折扣比)
            Me.column牌價 = New Global.System.Data.DataColumn("牌價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價)
            Me.column異動日期 = New Global.System.Data.DataColumn("異動日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動日期)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column價目序號, Me.column廠商代號, Me.column起始數量}, true))
            Me.column價目序號.AllowDBNull = false
            Me.column廠商代號.AllowDBNull = false
            Me.column廠商代號.MaxLength = 8
            Me.column起始數量.AllowDBNull = false
            Me.column廠商簡稱.AllowDBNull = false
            Me.column廠商簡稱.MaxLength = 12
            Me.column成本價.AllowDBNull = false
            Me.column折扣比.ReadOnly = true
            Me.column牌價.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDV牌價成本Row() As DV牌價成本Row
            Return CType(Me.NewRow,DV牌價成本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DV牌價成本Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DV牌價成本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.牌價Column.Expression = "iif(parent(B3A紙張牌價_DV牌價成本).價別=0,convert(成本價*parent(B3A紙張牌價_DV牌價成本).令重,'System.Int32" & _ 
                "'),成本價)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DV牌價成本RowChangedEvent) Is Nothing) Then
                RaiseEvent DV牌價成本RowChanged(Me, New DV牌價成本RowChangeEvent(CType(e.Row,DV牌價成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DV牌價成本RowChangingEvent) Is Nothing) Then
                RaiseEvent DV牌價成本RowChanging(Me, New DV牌價成本RowChangeEvent(CType(e.Row,DV牌價成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DV牌價成本RowDeletedEvent) Is Nothing) Then
                RaiseEvent DV牌價成本RowDeleted(Me, New DV牌價成本RowChangeEvent(CType(e.Row,DV牌價成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DV牌價成本RowDeletingEvent) Is Nothing) Then
                RaiseEvent DV牌價成本RowDeleting(Me, New DV牌價成本RowChangeEvent(CType(e.Row,DV牌價成本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDV牌價成本Row(ByVal row As DV牌價成本Row)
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
            attribute2.FixedValue = "DV牌價成本DataTable"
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
    Public Class DV成本日期DataTable
        Inherits Global.System.Data.TypedTableBase(Of DV成本日期Row)
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column異動日期 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DV成本日期"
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
        Public ReadOnly Property 異動日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column異動日期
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DV成本日期Row
            Get
                Return CType(Me.Rows(index),DV成本日期Row)
            End Get
        End Property
        
        Public Event DV成本日期RowChanging As DV成本日期RowChangeEventHandler
        
        Public Event DV成本日期RowChanged As DV成本日期RowChangeEventHandler
        
        Public Event DV成本日期RowDeleting As DV成本日期RowChangeEventHandler
        
        Public Event DV成本日期RowDeleted As DV成本日期RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDV成本日期Row(ByVal row As DV成本日期Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDV成本日期Row(ByVal parentDV成本廠商RowByDV1_DV2 As DV成本廠商Row, ByVal 異動日期 As Date) As DV成本日期Row
            Dim rowDV成本日期Row As DV成本日期Row = CType(Me.NewRow,DV成本日期Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 異動日期}
            If (Not (parentDV成本廠商RowByDV1_DV2) Is Nothing) Then
                columnValuesArray(0) = parentDV成本廠商RowByDV1_DV2(0)
            End If
            rowDV成本日期Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDV成本日期Row)
            Return rowDV成本日期Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DV成本日期DataTable = CType(MyBase.Clone,DV成本日期DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DV成本日期DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column異動日期 = MyBase.Columns("異動日期")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column異動日期 = New Global.System.Data.DataColumn("異動日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動日期)
            Me.column廠商代號.AllowDBNull = false
            Me.column廠商代號.MaxLength = 8
            Me.column異動日期.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDV成本日期Row() As DV成本日期Row
            Return CType(Me.NewRow,DV成本日期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DV成本日期Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DV成本日期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DV成本日期RowChangedEvent) Is Nothing) Then
                RaiseEvent DV成本日期RowChanged(Me, New DV成本日期RowChangeEvent(CType(e.Row,DV成本日期Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DV成本日期RowChangingEvent) Is Nothing) Then
                RaiseEvent DV成本日期RowChanging(Me, New DV成本日期RowChangeEvent(CType(e.Row,DV成本日期Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DV成本日期RowDeletedEvent) Is Nothing) Then
                RaiseEvent DV成本日期RowDeleted(Me, New DV成本日期RowChangeEvent(CType(e.Row,DV成本日期Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DV成本日期RowDeletingEvent) Is Nothing) Then
                RaiseEvent DV成本日期RowDeleting(Me, New DV成本日期RowChangeEvent(CType(e.Row,DV成本日期Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDV成本日期Row(ByVal row As DV成本日期Row)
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
            attribute2.FixedValue = "DV成本日期DataTable"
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
    Public Class B1A一般牌價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB1A一般牌價 As B1A一般牌價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB1A一般牌價 = CType(Me.Table,B1A一般牌價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一般序號() As Integer
            Get
                Return CType(Me(Me.tableB1A一般牌價.一般序號Column),Integer)
            End Get
            Set
                Me(Me.tableB1A一般牌價.一般序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號() As Integer
            Get
                Return CType(Me(Me.tableB1A一般牌價.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableB1A一般牌價.製程序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作類別() As String
            Get
                Try 
                    Return CType(Me(Me.tableB1A一般牌價.工作類別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1A一般牌價' 中資料行 '工作類別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1A一般牌價.工作類別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價依據() As Byte
            Get
                Return CType(Me(Me.tableB1A一般牌價.單價依據Column),Byte)
            End Get
            Set
                Me(Me.tableB1A一般牌價.單價依據Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銷售單價() As Decimal
            Get
                Return CType(Me(Me.tableB1A一般牌價.銷售單價Column),Decimal)
            End Get
            Set
                Me(Me.tableB1A一般牌價.銷售單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本量() As Integer
            Get
                Return CType(Me(Me.tableB1A一般牌價.基本量Column),Integer)
            End Get
            Set
                Me(Me.tableB1A一般牌價.基本量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本價() As Integer
            Get
                Return CType(Me(Me.tableB1A一般牌價.基本價Column),Integer)
            End Get
            Set
                Me(Me.tableB1A一般牌價.基本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB1A一般牌價.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1A一般牌價' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1A一般牌價.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本價() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB1A一般牌價.成本價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B1A一般牌價' 中資料行 '成本價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB1A一般牌價.成本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B0A製程科目Row() As B0A製程科目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_B1A一般牌價_B0A製程科目")),B0A製程科目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_B1A一般牌價_B0A製程科目"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作類別Null() As Boolean
            Return Me.IsNull(Me.tableB1A一般牌價.工作類別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作類別Null()
            Me(Me.tableB1A一般牌價.工作類別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableB1A一般牌價.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableB1A一般牌價.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本價Null() As Boolean
            Return Me.IsNull(Me.tableB1A一般牌價.成本價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本價Null()
            Me(Me.tableB1A一般牌價.成本價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBYC牌價級數Rows() As BYC牌價級數Row()
            If (Me.Table.ChildRelations("BYC牌價級數_B1A一般牌價") Is Nothing) Then
                Return New BYC牌價級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BYC牌價級數_B1A一般牌價")),BYC牌價級數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBXC成本級數Rows() As BXC成本級數Row()
            If (Me.Table.ChildRelations("BXC_B1A") Is Nothing) Then
                Return New BXC成本級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BXC_B1A")),BXC成本級數Row())
            End If
        End Function
    End Class
    
End Class
