Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BXC成本級數DataTable
        Inherits Global.System.Data.TypedTableBase(Of BXC成本級數Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BXC成本級數RowDeleted(Me, New BXC成本級數RowChangeEvent(CType(e.Row,BXC成本級數Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BXC成本級數RowDeleting(Me, New BXC成本級數RowChangeEvent(CType(e.Row,BXC成本級數Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBXC成本級數Row(ByVal row As BXC成本級數Row)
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
            attribute2.FixedValue = "BXC成本級數DataTable"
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
    Public Class DV成本廠商DataTable
        Inherits Global.System.Data.TypedTableBase(Of DV成本廠商Row)
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column廠商簡稱 As Global.System.Data.DataColumn
        
        Private column廠商分類 As Global.System.Data.DataColumn
        
        Private column成本 As Global.System.Data.DataColumn
        
        Private column異動日期 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DV成本廠商"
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
        Public ReadOnly Property 廠商分類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商分類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DV成本廠商Row
            Get
                Return CType(Me.Rows(index),DV成本廠商Row)
            End Get
        End Property
        
        Public Event DV成本廠商RowChanging As DV成本廠商RowChangeEventHandler
        
        Public Event DV成本廠商RowChanged As DV成本廠商RowChangeEventHandler
        
        Public Event DV成本廠商RowDeleting As DV成本廠商RowChangeEventHandler
        
        Public Event DV成本廠商RowDeleted As DV成本廠商RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDV成本廠商Row(ByVal row As DV成本廠商Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDV成本廠商Row(ByVal 廠商代號 As String, ByVal 廠商簡稱 As String, ByVal 廠商分類 As String, ByVal 成本 As String, ByVal 異動日期 As Date) As DV成本廠商Row
            Dim rowDV成本廠商Row As DV成本廠商Row = CType(Me.NewRow,DV成本廠商Row)
            Dim columnValuesArray() As Object = New Object() {廠商代號, 廠商簡稱, 廠商分類, 成本, 異動日期}
            rowDV成本廠商Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDV成本廠商Row)
            Return rowDV成本廠商Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDV成本廠商Row(ByVal 廠商代號 As String, ByVal 廠商簡稱 As String, ByVal 廠商分類 As String, ByVal 成本 As String) As DV成本廠商Row
            Dim rowDV成本廠商Row As DV成本廠商Row = CType(Me.NewRow,DV成本廠商Row)
            Dim columnValuesArray() As Object = New Object() {廠商代號, 廠商簡稱, 廠商分類, 成本, Nothing}
            rowDV成本廠商Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDV成本廠商Row)
            Return rowDV成本廠商Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy廠商代號(ByVal 廠商代號 As String) As DV成本廠商Row
            Return CType(Me.Rows.Find(New Object() {廠商代號}),DV成本廠商Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DV成本廠商DataTable = CType(MyBase.Clone,DV成本廠商DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DV成本廠商DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column廠商簡稱 = MyBase.Columns("廠商簡稱")
            Me.column廠商分類 = MyBase.Columns("廠商分類")
            Me.column成本 = MyBase.Columns("成本")
            Me.column異動日期 = MyBase.Columns("異動日期")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column廠商簡稱 = New Global.System.Data.DataColumn("廠商簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商簡稱)
            Me.column廠商分類 = New Global.System.Data.DataColumn("廠商分類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商分類)
            Me.column成本 = New Global.System.Data.DataColumn("成本", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本)
            Me.column異動日期 = New Global.System.Data.DataColumn("異動日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動日期)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column廠商代號}, true))
            Me.column廠商代號.AllowDBNull = false
            Me.column廠商代號.Unique = true
            Me.column廠商代號.MaxLength = 8
            Me.column廠商簡稱.AllowDBNull = false
            Me.column廠商簡稱.MaxLength = 12
            Me.column廠商分類.MaxLength = 200
            Me.column成本.ReadOnly = true
            Me.column成本.MaxLength = 8
            Me.column異動日期.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDV成本廠商Row() As DV成本廠商Row
            Return CType(Me.NewRow,DV成本廠商Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DV成本廠商Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DV成本廠商Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.異動日期Column.Expression = "max(child.異動日期)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DV成本廠商RowChanged(Me, New DV成本廠商RowChangeEvent(CType(e.Row,DV成本廠商Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DV成本廠商RowChanging(Me, New DV成本廠商RowChangeEvent(CType(e.Row,DV成本廠商Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DV成本廠商RowDeleted(Me, New DV成本廠商RowChangeEvent(CType(e.Row,DV成本廠商Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DV成本廠商RowDeleting(Me, New DV成本廠商RowChangeEvent(CType(e.Row,DV成本廠商Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDV成本廠商Row(ByVal row As DV成本廠商Row)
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
            attribute2.FixedValue = "DV成本廠商DataTable"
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
    Partial Public Class DV牌價成本DataTable
        Inherits Global.System.Data.TypedTableBase(Of DV牌價成本Row)
        
        Private column價目序號 As Global.System.Data.DataColumn
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column起始數量 As Global.System.Data.DataColumn
        
        Private column廠商簡稱 As Global.System.Data.DataColumn
        
        Private column成本價 As Global.System.Data.DataColumn
        
        Private column折扣比 As Global.System.Data.DataColumn
        
        Private column牌價 As Global.System.Data.DataColumn
        
        Private column異動日期 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DV牌價成本"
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
        Public ReadOnly Property 價目序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價目序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 起始數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column起始數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 折扣比Column() As Global.System.Data.DataColumn
            Get
                Return Me.column折扣比
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 牌價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column牌價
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DV牌價成本Row
            Get
                Return CType(Me.Rows(index),DV牌價成本Row)
            End Get
        End Property
        
        Public Event DV牌價成本RowChanging As DV牌價成本RowChangeEventHandler
        
        Public Event DV牌價成本RowChanged As DV牌價成本RowChangeEventHandler
        
        Public Event DV牌價成本RowDeleting As DV牌價成本RowChangeEventHandler
        
        Public Event DV牌價成本RowDeleted As DV牌價成本RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDV牌價成本Row(ByVal row As DV牌價成本Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDV牌價成本Row(ByVal parentB3A紙張牌價RowByB3A紙張牌價_DV牌價成本 As B3A紙張牌價Row, ByVal 廠商代號 As String, ByVal 起始數量 As Decimal, ByVal 廠商簡稱 As String, ByVal 成本價 As Decimal, ByVal 折扣比 As Integer, ByVal 牌價 As Decimal, ByVal 異動日期 As Date) As DV牌價成本Row
            Dim rowDV牌價成本Row As DV牌價成本Row = CType(Me.NewRow,DV牌價成本Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 廠商代號, 起始數量, 廠商簡稱, 成本價, 折扣比, 牌價, 異動日期}
            If (Not (parentB3A紙張牌價RowByB3A紙張牌價_DV牌價成本) Is Nothing) Then
                columnValuesArray(0) = parentB3A紙張牌價RowByB3A紙張牌價_DV牌價成本(0)
            End If
            rowDV牌價成本Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDV牌價成本Row)
            Return rowDV牌價成本Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDV牌價成本Row(ByVal parentB3A紙張牌價RowByB3A紙張牌價_DV牌價成本 As B3A紙張牌價Row, ByVal 廠商代號 As String, ByVal 起始數量 As Decimal, ByVal 廠商簡稱 As String, ByVal 成本價 As Decimal, ByVal 折扣比 As Integer, ByVal 異動日期 As Date) As DV牌價成本Row
            Dim rowDV牌價成本Row As DV牌價成本Row = CType(Me.NewRow,DV牌價成本Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 廠商代號, 起始數量, 廠商簡稱, 成本價, 折扣比, Nothing, 異動日期}
            If (Not (parentB3A紙張牌價RowByB3A紙張牌價_DV牌價成本) Is Nothing) Then
                columnValuesArray(0) = parentB3A紙張牌價RowByB3A紙張牌價_DV牌價成本(0)
            End If
            rowDV牌價成本Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDV牌價成本Row)
            Return rowDV牌價成本Row
        End Function
        
    End Class
    
End Class
