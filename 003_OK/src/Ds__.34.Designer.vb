Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B4C組別DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C組別Row)
        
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
            attribute2.FixedValue = "B4C組別DataTable"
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
    Partial Public Class VD班別統計DataTable
        Inherits Global.System.Data.TypedTableBase(Of VD班別統計Row)
        
        Private column日期 As Global.System.Data.DataColumn
        
        Private column機台 As Global.System.Data.DataColumn
        
        Private column班別 As Global.System.Data.DataColumn
        
        Private column領機 As Global.System.Data.DataColumn
        
        Private column二手 As Global.System.Data.DataColumn
        
        Private column三手 As Global.System.Data.DataColumn
        
        Private column總組數 As Global.System.Data.DataColumn
        
        Private column總車數 As Global.System.Data.DataColumn
        
        Private column總金額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VD班別統計"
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
        Public ReadOnly Property 日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日期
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
        Public ReadOnly Property 總組數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column總組數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 總車數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column總車數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 總金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column總金額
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VD班別統計Row
            Get
                Return CType(Me.Rows(index),VD班別統計Row)
            End Get
        End Property
        
        Public Event VD班別統計RowChanging As VD班別統計RowChangeEventHandler
        
        Public Event VD班別統計RowChanged As VD班別統計RowChangeEventHandler
        
        Public Event VD班別統計RowDeleting As VD班別統計RowChangeEventHandler
        
        Public Event VD班別統計RowDeleted As VD班別統計RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVD班別統計Row(ByVal row As VD班別統計Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVD班別統計Row(ByVal 日期 As Date, ByVal 機台 As String, ByVal 班別 As String, ByVal 領機 As String, ByVal 二手 As String, ByVal 三手 As String, ByVal 總組數 As Integer, ByVal 總車數 As Integer, ByVal 總金額 As Integer) As VD班別統計Row
            Dim rowVD班別統計Row As VD班別統計Row = CType(Me.NewRow,VD班別統計Row)
            Dim columnValuesArray() As Object = New Object() {日期, 機台, 班別, 領機, 二手, 三手, 總組數, 總車數, 總金額}
            rowVD班別統計Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVD班別統計Row)
            Return rowVD班別統計Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VD班別統計DataTable = CType(MyBase.Clone,VD班別統計DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VD班別統計DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column日期 = MyBase.Columns("日期")
            Me.column機台 = MyBase.Columns("機台")
            Me.column班別 = MyBase.Columns("班別")
            Me.column領機 = MyBase.Columns("領機")
            Me.column二手 = MyBase.Columns("二手")
            Me.column三手 = MyBase.Columns("三手")
            Me.column總組數 = MyBase.Columns("總組數")
            Me.column總車數 = MyBase.Columns("總車數")
            Me.column總金額 = MyBase.Columns("總金額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column日期 = New Global.System.Data.DataColumn("日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日期)
            Me.column機台 = New Global.System.Data.DataColumn("機台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台)
            Me.column班別 = New Global.System.Data.DataColumn("班別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column班別)
            Me.column領機 = New Global.System.Data.DataColumn("領機", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領機)
            Me.column二手 = New Global.System.Data.DataColumn("二手", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column二手)
            Me.column三手 = New Global.System.Data.DataColumn("三手", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三手)
            Me.column總組數 = New Global.System.Data.DataColumn("總組數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column總組數)
            Me.column總車數 = New Global.System.Data.DataColumn("總車數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column總車數)
            Me.column總金額 = New Global.System.Data.DataColumn("總金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column總金額)
            Me.column日期.AllowDBNull = false
            Me.column機台.MaxLength = 8
            Me.column班別.MaxLength = 4
            Me.column領機.MaxLength = 12
            Me.column二手.MaxLength = 12
            Me.column三手.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVD班別統計Row() As VD班別統計Row
            Return CType(Me.NewRow,VD班別統計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VD班別統計Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VD班別統計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VD班別統計RowChangedEvent) Is Nothing) Then
                RaiseEvent VD班別統計RowChanged(Me, New VD班別統計RowChangeEvent(CType(e.Row,VD班別統計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VD班別統計RowChangingEvent) Is Nothing) Then
                RaiseEvent VD班別統計RowChanging(Me, New VD班別統計RowChangeEvent(CType(e.Row,VD班別統計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VD班別統計RowDeletedEvent) Is Nothing) Then
                RaiseEvent VD班別統計RowDeleted(Me, New VD班別統計RowChangeEvent(CType(e.Row,VD班別統計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VD班別統計RowDeletingEvent) Is Nothing) Then
                RaiseEvent VD班別統計RowDeleting(Me, New VD班別統計RowChangeEvent(CType(e.Row,VD班別統計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVD班別統計Row(ByVal row As VD班別統計Row)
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
            attribute2.FixedValue = "VD班別統計DataTable"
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
    Partial Public Class B4C狀態DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C狀態Row)
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column組別 As Global.System.Data.DataColumn
        
        Private column印刷正數 As Global.System.Data.DataColumn
        
        Private column付印數量 As Global.System.Data.DataColumn
        
        Private column完成數量 As Global.System.Data.DataColumn
        
        Private column印刷項目 As Global.System.Data.DataColumn
        
        Private column機台 As Global.System.Data.DataColumn
        
        Private column班別 As Global.System.Data.DataColumn
        
        Private column領機姓名 As Global.System.Data.DataColumn
        
        Private column留版狀態 As Global.System.Data.DataColumn
        
        Private column完工 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column台號 As Global.System.Data.DataColumn
        
        Private column日期 As Global.System.Data.DataColumn
        
        Private column完成版數 As Global.System.Data.DataColumn
        
        Private column排班日期 As Global.System.Data.DataColumn
        
        Private column異常原因 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyClass.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B4C狀態"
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
        Public ReadOnly Property 組別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column組別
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
        Public ReadOnly Property 完成數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 印刷項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷項目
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
        Public ReadOnly Property 留版狀態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column留版狀態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完工Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完工
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 台號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 完成版數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成版數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 排班日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column排班日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 異常原因Column() As Global.System.Data.DataColumn
            Get
                Return Me.column異常原因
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B4C狀態Row
            Get
                Return CType(Me.Rows(index),B4C狀態Row)
            End Get
        End Property
        
        Public Event B4C狀態RowChanging As B4C狀態RowChangeEventHandler
        
        Public Event B4C狀態RowChanged As B4C狀態RowChangeEventHandler
        
        Public Event B4C狀態RowDeleting As B4C狀態RowChangeEventHandler
        
        Public Event B4C狀態RowDeleted As B4C狀態RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB4C狀態Row(ByVal row As B4C狀態Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4C狀態Row(ByVal parentB4C印刷RowByB4C_狀態 As B4C印刷Row, ByVal 組別 As String, ByVal 印刷正數 As Integer, ByVal 付印數量 As Integer, ByVal 完成數量 As Integer, ByVal 印刷項目 As String, ByVal 機台 As String, ByVal 班別 As String, ByVal 領機姓名 As String, ByVal 留版狀態 As Byte, ByVal 完工 As Boolean, ByVal 工單名稱 As String, ByVal 台號 As Integer, ByVal 日期 As Date, ByVal 完成版數 As Integer, ByVal 排班日期 As Date, ByVal 異常原因 As Byte) As B4C狀態Row
            Dim rowB4C狀態Row As B4C狀態Row = CType(Me.NewRow,B4C狀態Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 組別, 印刷正數, 付印數量, 完成數量, 印刷項目, 機台, 班別, 領機姓名, 留版狀態, 完工, 工單名稱, 台號, 日期, 完成版數, 排班日期, 異常原因}
            If (Not (parentB4C印刷RowByB4C_狀態) Is Nothing) Then
                columnValuesArray(0) = parentB4C印刷RowByB4C_狀態(0)
            End If
            rowB4C狀態Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4C狀態Row)
            Return rowB4C狀態Row
        End Function
        
    End Class
    
End Class
