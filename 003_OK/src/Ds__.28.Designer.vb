Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.P1印工參數.比率2AColumn.Expression = "100-比率2"
        Me.P1印工參數.比率3CColumn.Expression = "100-比率3A-比率3B"
        Me.W2印工班別.明細Column.Expression = "count(child.序)"
        Me.W3印工明細.班別Column.Expression = "parent.班別"
        Me.B4C組別.台號編台Column.Expression = "parent.台號編台"
        Me.B4C組別.項目順序Column.Expression = "parent.項目順序"
        Me.B4C組別.印刷項目Column.Expression = "parent.項目"
        Me.B4C組別.印刷正數Column.Expression = "parent.印刷正數"
        Me.B4C組別.付印數量Column.Expression = "Parent.付印數量"
        Me.B4C組別.工單名稱Column.Expression = "parent.工單名稱"
        Me.B4C組別.客戶Column.Expression = "parent.客戶簡稱"
        Me.B4C組別.印版來源Column.Expression = "parent.印版來源"
        Me.B4C組別.工作說明Column.Expression = "parent.工作說明"
        Me.B4C組別.廠商代號Column.Expression = "parent.廠商代號"
        Me.B4C狀態.印刷正數Column.Expression = "parent.印刷正數"
        Me.B4C狀態.付印數量Column.Expression = "parent.付印數量"
        Me.B4C狀態.印刷項目Column.Expression = "parent.項目"
        Me.B4C狀態.工單名稱Column.Expression = "parent.工單名稱"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class P2機台參數DataTable
        Inherits Global.System.Data.TypedTableBase(Of P2機台參數Row)
        
        Private column機台序號 As Global.System.Data.DataColumn
        
        Private column起始日期 As Global.System.Data.DataColumn
        
        Private column係數 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "P2機台參數"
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
        Public ReadOnly Property 機台序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column機台序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 起始日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column起始日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 係數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column係數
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As P2機台參數Row
            Get
                Return CType(Me.Rows(index),P2機台參數Row)
            End Get
        End Property
        
        Public Event P2機台參數RowChanging As P2機台參數RowChangeEventHandler
        
        Public Event P2機台參數RowChanged As P2機台參數RowChangeEventHandler
        
        Public Event P2機台參數RowDeleting As P2機台參數RowChangeEventHandler
        
        Public Event P2機台參數RowDeleted As P2機台參數RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddP2機台參數Row(ByVal row As P2機台參數Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP2機台參數Row(ByVal parentP2機台RowByP3_P2 As P2機台Row, ByVal 起始日期 As Date, ByVal 係數 As Decimal) As P2機台參數Row
            Dim rowP2機台參數Row As P2機台參數Row = CType(Me.NewRow,P2機台參數Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 起始日期, 係數}
            If (Not (parentP2機台RowByP3_P2) Is Nothing) Then
                columnValuesArray(0) = parentP2機台RowByP3_P2(0)
            End If
            rowP2機台參數Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP2機台參數Row)
            Return rowP2機台參數Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy機台序號起始日期(ByVal 機台序號 As Integer, ByVal 起始日期 As Date) As P2機台參數Row
            Return CType(Me.Rows.Find(New Object() {機台序號, 起始日期}),P2機台參數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As P2機台參數DataTable = CType(MyBase.Clone,P2機台參數DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New P2機台參數DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column機台序號 = MyBase.Columns("機台序號")
            Me.column起始日期 = MyBase.Columns("起始日期")
            Me.column係數 = MyBase.Columns("係數")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column機台序號 = New Global.System.Data.DataColumn("機台序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台序號)
            Me.column起始日期 = New Global.System.Data.DataColumn("起始日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column起始日期)
            Me.column係數 = New Global.System.Data.DataColumn("係數", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column係數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column機台序號, Me.column起始日期}, true))
            Me.column機台序號.AllowDBNull = false
            Me.column起始日期.AllowDBNull = false
            Me.column係數.AllowDBNull = false
            Me.column係數.DefaultValue = CType(1,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewP2機台參數Row() As P2機台參數Row
            Return CType(Me.NewRow,P2機台參數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P2機台參數Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P2機台參數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.P2機台參數RowChangedEvent) Is Nothing) Then
                RaiseEvent P2機台參數RowChanged(Me, New P2機台參數RowChangeEvent(CType(e.Row,P2機台參數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.P2機台參數RowChangingEvent) Is Nothing) Then
                RaiseEvent P2機台參數RowChanging(Me, New P2機台參數RowChangeEvent(CType(e.Row,P2機台參數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.P2機台參數RowDeletedEvent) Is Nothing) Then
                RaiseEvent P2機台參數RowDeleted(Me, New P2機台參數RowChangeEvent(CType(e.Row,P2機台參數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.P2機台參數RowDeletingEvent) Is Nothing) Then
                RaiseEvent P2機台參數RowDeleting(Me, New P2機台參數RowChangeEvent(CType(e.Row,P2機台參數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveP2機台參數Row(ByVal row As P2機台參數Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class P2機台DataTable
        Inherits Global.System.Data.TypedTableBase(Of P2機台Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column名稱 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column停用 As Global.System.Data.DataColumn
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column幣別 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "P2機台"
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
        Public ReadOnly Property 名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 停用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column停用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 幣別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column幣別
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As P2機台Row
            Get
                Return CType(Me.Rows(index),P2機台Row)
            End Get
        End Property
        
        Public Event P2機台RowChanging As P2機台RowChangeEventHandler
        
        Public Event P2機台RowChanged As P2機台RowChangeEventHandler
        
        Public Event P2機台RowDeleting As P2機台RowChangeEventHandler
        
        Public Event P2機台RowDeleted As P2機台RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddP2機台Row(ByVal row As P2機台Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddP2機台Row(ByVal 名稱 As String, ByVal 順序 As Integer, ByVal 停用 As Boolean, ByVal 廠商代號 As String, ByVal 幣別 As Byte) As P2機台Row
            Dim rowP2機台Row As P2機台Row = CType(Me.NewRow,P2機台Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 名稱, 順序, 停用, 廠商代號, 幣別}
            rowP2機台Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowP2機台Row)
            Return rowP2機台Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As P2機台Row
            Return CType(Me.Rows.Find(New Object() {序}),P2機台Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As P2機台DataTable = CType(MyBase.Clone,P2機台DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New P2機台DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column名稱 = MyBase.Columns("名稱")
            Me.column順序 = MyBase.Columns("順序")
            Me.column停用 = MyBase.Columns("停用")
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column幣別 = MyBase.Columns("幣別")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column名稱 = New Global.System.Data.DataColumn("名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名稱)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column停用 = New Global.System.Data.DataColumn("停用", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column停用)
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column幣別 = New Global.System.Data.DataColumn("幣別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column幣別)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column名稱.AllowDBNull = false
            Me.column名稱.MaxLength = 8
            Me.column順序.AllowDBNull = false
            Me.column停用.AllowDBNull = false
            Me.column廠商代號.MaxLength = 8
            Me.column幣別.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewP2機台Row() As P2機台Row
            Return CType(Me.NewRow,P2機台Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P2機台Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P2機台Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.P2機台RowChangedEvent) Is Nothing) Then
                RaiseEvent P2機台RowChanged(Me, New P2機台RowChangeEvent(CType(e.Row,P2機台Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.P2機台RowChangingEvent) Is Nothing) Then
                RaiseEvent P2機台RowChanging(Me, New P2機台RowChangeEvent(CType(e.Row,P2機台Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.P2機台RowDeletedEvent) Is Nothing) Then
                RaiseEvent P2機台RowDeleted(Me, New P2機台RowChangeEvent(CType(e.Row,P2機台Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.P2機台RowDeletingEvent) Is Nothing) Then
                RaiseEvent P2機台RowDeleting(Me, New P2機台RowChangeEvent(CType(e.Row,P2機台Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveP2機台Row(ByVal row As P2機台Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds印工 = New Ds印工()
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
            attribute2.FixedValue = "P2機台DataTable"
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
    
End Class
