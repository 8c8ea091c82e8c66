Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B4C印刷DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C印刷Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷序號)
            Me.column項目順序 = New Global.System.Data.DataColumn("項目順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目順序)
            Me.column項目 = New Global.System.Data.DataColumn("項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目)
            Me.column印刷名稱 = New Global.System.Data.DataColumn("印刷名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷名稱)
            Me.column印刷方式 = New Global.System.Data.DataColumn("印刷方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷方式)
            Me.column組數 = New Global.System.Data.DataColumn("組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組數)
            Me.column版數 = New Global.System.Data.DataColumn("版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版數)
            Me.column進度 = New Global.System.Data.DataColumn("進度", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度)
            Me.column印刷正數 = New Global.System.Data.DataColumn("印刷正數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷正數)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column工作說明 = New Global.System.Data.DataColumn("工作說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作說明)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column前版數 = New Global.System.Data.DataColumn("前版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前版數)
            Me.column後版數 = New Global.System.Data.DataColumn("後版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後版數)
            Me.column台號編台 = New Global.System.Data.DataColumn("台號編台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column台號編台)
            Me.column模數 = New Global.System.Data.DataColumn("模數", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column模數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column印刷序號}, true))
            Me.column印刷序號.AutoIncrement = true
            Me.column印刷序號.AutoIncrementSeed = -1
            Me.column印刷序號.AutoIncrementStep = -1
            Me.column印刷序號.AllowDBNull = false
            Me.column印刷序號.ReadOnly = true
            Me.column印刷序號.Unique = true
            Me.column項目.MaxLength = 10
            Me.column印刷名稱.AllowDBNull = false
            Me.column印刷名稱.MaxLength = 8
            Me.column印刷方式.AllowDBNull = false
            Me.column組數.AllowDBNull = false
            Me.column版數.AllowDBNull = false
            Me.column進度.AllowDBNull = false
            Me.column印刷正數.AllowDBNull = false
            Me.column印刷正數.Caption = ""
            Me.column付印數量.ReadOnly = true
            Me.column工單名稱.MaxLength = 100
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.MaxLength = 12
            Me.column工作說明.MaxLength = 100
            Me.column印版來源.MaxLength = 8
            Me.column廠商代號.MaxLength = 8
            Me.column前版數.AllowDBNull = false
            Me.column後版數.AllowDBNull = false
            Me.column台號編台.AllowDBNull = false
            Me.column台號編台.MaxLength = 30
            Me.column模數.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB4C印刷Row() As B4C印刷Row
            Return CType(Me.NewRow,B4C印刷Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B4C印刷Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B4C印刷Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B4C印刷RowChangedEvent) Is Nothing) Then
                RaiseEvent B4C印刷RowChanged(Me, New B4C印刷RowChangeEvent(CType(e.Row,B4C印刷Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B4C印刷RowChangingEvent) Is Nothing) Then
                RaiseEvent B4C印刷RowChanging(Me, New B4C印刷RowChangeEvent(CType(e.Row,B4C印刷Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B4C印刷RowDeletedEvent) Is Nothing) Then
                RaiseEvent B4C印刷RowDeleted(Me, New B4C印刷RowChangeEvent(CType(e.Row,B4C印刷Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B4C印刷RowDeletingEvent) Is Nothing) Then
                RaiseEvent B4C印刷RowDeleting(Me, New B4C印刷RowChangeEvent(CType(e.Row,B4C印刷Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB4C印刷Row(ByVal row As B4C印刷Row)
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
            attribute2.FixedValue = "B4C印刷DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class B4C組別DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C組別Row)
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column台號編台 As Global.System.Data.DataColumn
        
        Private column項目順序 As Global.System.Data.DataColumn
        
        Private column印刷項目 As Global.System.Data.DataColumn
        
        Private column組別 As Global.System.Data.DataColumn
        
        Private column版數 As Global.System.Data.DataColumn
        
        Private column印刷正數 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column進度 As Global.System.Data.DataColumn
        
        Private column完成數量 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column印版來源 As Global.System.Data.DataColumn
        
        Private column工作說明 As Global.System.Data.DataColumn
        
        Private column廠商代號 As Global.System.Data.DataColumn
        
        Private column台號 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B4C組別"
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
        Public ReadOnly Property 印刷序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 台號編台Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台號編台
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column版數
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
        Public ReadOnly Property 進度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column進度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 客戶Column() As Global.System.Data.DataColumn
            Get
                Return Me.column客戶
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印版來源Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印版來源
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 台號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台號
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B4C組別Row
            Get
                Return CType(Me.Rows(index),B4C組別Row)
            End Get
        End Property
        
        Public Event B4C組別RowChanging As B4C組別RowChangeEventHandler
        
        Public Event B4C組別RowChanged As B4C組別RowChangeEventHandler
        
        Public Event B4C組別RowDeleting As B4C組別RowChangeEventHandler
        
        Public Event B4C組別RowDeleted As B4C組別RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB4C組別Row(ByVal row As B4C組別Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4C組別Row(ByVal parentB4C印刷RowByB4C_組別 As B4C印刷Row, ByVal 台號編台 As String, ByVal 項目順序 As Integer, ByVal 印刷項目 As String, ByVal 組別 As String, ByVal 版數 As Integer, ByVal 印刷正數 As Integer, ByVal 付印數量 As Integer, ByVal 進度 As Integer, ByVal 完成數量 As Integer, ByVal 工單名稱 As String, ByVal 客戶 As String, ByVal 印版來源 As String, ByVal 工作說明 As String, ByVal 廠商代號 As String, ByVal 台號 As Integer) As B4C組別Row
            Dim rowB4C組別Row As B4C組別Row = CType(Me.NewRow,B4C組別Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 台號編台, 項目順序, 印刷項目, 組別, 版數, 印刷正數, 付印數量, 進度, 完成數量, 工單名稱, 客戶, 印版來源, 工作說明, 廠商代號, 台號}
            If (Not (parentB4C印刷RowByB4C_組別) Is Nothing) Then
                columnValuesArray(0) = parentB4C印刷RowByB4C_組別(0)
            End If
            rowB4C組別Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4C組別Row)
            Return rowB4C組別Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4C組別Row(ByVal parentB4C印刷RowByB4C_組別 As B4C印刷Row, ByVal 組別 As String, ByVal 版數 As Integer, ByVal 進度 As Integer, ByVal 完成數量 As Integer, ByVal 台號 As Integer) As B4C組別Row
            Dim rowB4C組別Row As B4C組別Row = CType(Me.NewRow,B4C組別Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, 組別, 版數, Nothing, Nothing, 進度, 完成數量, Nothing, Nothing, Nothing, Nothing, Nothing, 台號}
            If (Not (parentB4C印刷RowByB4C_組別) Is Nothing) Then
                columnValuesArray(0) = parentB4C印刷RowByB4C_組別(0)
            End If
            rowB4C組別Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4C組別Row)
            Return rowB4C組別Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy印刷序號組別(ByVal 印刷序號 As Integer, ByVal 組別 As String) As B4C組別Row
            Return CType(Me.Rows.Find(New Object() {印刷序號, 組別}),B4C組別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B4C組別DataTable = CType(MyBase.Clone,B4C組別DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B4C組別DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column印刷序號 = MyBase.Columns("印刷序號")
            Me.column台號編台 = MyBase.Columns("台號編台")
            Me.column項目順序 = MyBase.Columns("項目順序")
            Me.column印刷項目 = MyBase.Columns("印刷項目")
            Me.column組別 = MyBase.Columns("組別")
            Me.column版數 = MyBase.Columns("版數")
            Me.column印刷正數 = MyBase.Columns("印刷正數")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column進度 = MyBase.Columns("進度")
            Me.column完成數量 = MyBase.Columns("完成數量")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column印版來源 = MyBase.Columns("印版來源")
            Me.column工作說明 = MyBase.Columns("工作說明")
            Me.column廠商代號 = MyBase.Columns("廠商代號")
            Me.column台號 = MyBase.Columns("台號")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷序號)
            Me.column台號編台 = New Global.System.Data.DataColumn("台號編台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column台號編台)
            Me.column項目順序 = New Global.System.Data.DataColumn("項目順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目順序)
            Me.column印刷項目 = New Global.System.Data.DataColumn("印刷項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷項目)
            Me.column組別 = New Global.System.Data.DataColumn("組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組別)
            Me.column版數 = New Global.System.Data.DataColumn("版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column版數)
            Me.column印刷正數 = New Global.System.Data.DataColumn("印刷正數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷正數)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column進度 = New Global.System.Data.DataColumn("進度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column進度)
            Me.column完成數量 = New Global.System.Data.DataColumn("完成數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成數量)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column印版來源 = New Global.System.Data.DataColumn("印版來源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印版來源)
            Me.column工作說明 = New Global.System.Data.DataColumn("工作說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工作說明)
            Me.column廠商代號 = New Global.System.Data.DataColumn("廠商代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商代號)
            Me.column台號 = New Global.System.Data.DataColumn("台號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column台號)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column印刷序號, Me.column組別}, true))
            Me.column印刷序號.AllowDBNull = false
            Me.column台號編台.AllowDBNull = false
            Me.column台號編台.ReadOnly = true
            Me.column台號編台.MaxLength = 30
            Me.column項目順序.ReadOnly = true
            Me.column印刷項目.ReadOnly = true
            Me.column印刷項目.MaxLength = 10
            Me.column組別.AllowDBNull = false
            Me.column組別.MaxLength = 12
            Me.column版數.AllowDBNull = false
            Me.column印刷正數.ReadOnly = true
            Me.column付印數量.ReadOnly = true
            Me.column完成數量.ReadOnly = true
            Me.column工單名稱.ReadOnly = true
            Me.column工單名稱.MaxLength = 100
            Me.column客戶.ReadOnly = true
            Me.column客戶.MaxLength = 12
            Me.column印版來源.ReadOnly = true
            Me.column印版來源.MaxLength = 8
            Me.column工作說明.ReadOnly = true
            Me.column工作說明.MaxLength = 100
            Me.column廠商代號.ReadOnly = true
            Me.column廠商代號.MaxLength = 8
            Me.column台號.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB4C組別Row() As B4C組別Row
            Return CType(Me.NewRow,B4C組別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B4C組別Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B4C組別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.台號編台Column.Expression = "parent.台號編台"
            Me.項目順序Column.Expression = "parent.項目順序"
            Me.印刷項目Column.Expression = "parent.項目"
            Me.印刷正數Column.Expression = "parent.印刷正數"
            Me.付印數量Column.Expression = "Parent.付印數量"
            Me.工單名稱Column.Expression = "parent.工單名稱"
            Me.客戶Column.Expression = "parent.客戶簡稱"
            Me.印版來源Column.Expression = "parent.印版來源"
            Me.工作說明Column.Expression = "parent.工作說明"
            Me.廠商代號Column.Expression = "parent.廠商代號"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B4C組別RowChangedEvent) Is Nothing) Then
                RaiseEvent B4C組別RowChanged(Me, New B4C組別RowChangeEvent(CType(e.Row,B4C組別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B4C組別RowChangingEvent) Is Nothing) Then
                RaiseEvent B4C組別RowChanging(Me, New B4C組別RowChangeEvent(CType(e.Row,B4C組別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B4C組別RowDeletedEvent) Is Nothing) Then
                RaiseEvent B4C組別RowDeleted(Me, New B4C組別RowChangeEvent(CType(e.Row,B4C組別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B4C組別RowDeletingEvent) Is Nothing) Then
                RaiseEvent B4C組別RowDeleting(Me, New B4C組別RowChangeEvent(CType(e.Row,B4C組別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB4C組別Row(ByVal row As B4C組別Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
