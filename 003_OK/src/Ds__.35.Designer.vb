Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B4C狀態DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4C狀態Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4C狀態Row(ByVal parentB4C印刷RowByB4C_狀態 As B4C印刷Row, ByVal 組別 As String, ByVal 完成數量 As Integer, ByVal 機台 As String, ByVal 班別 As String, ByVal 領機姓名 As String, ByVal 留版狀態 As Byte, ByVal 完工 As Boolean, ByVal 台號 As Integer, ByVal 日期 As Date, ByVal 完成版數 As Integer, ByVal 排班日期 As Date, ByVal 異常原因 As Byte) As B4C狀態Row
            Dim r As B4C狀態Row = CType(Me.NewRow,B4C狀態Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 組別, Nothing, Nothing, 完成數量, Nothing, 機台, 班別, 領機姓名, 留版狀態, 完工, Nothing, 台號, 日期, 完成版數, 排班日期, 異常原因}
            If (Not (parentB4C印刷RowByB4C_狀態) Is Nothing) Then
                columnValuesArray(0) = parentB4C印刷RowByB4C_狀態(0)
            End If
            r.ItemArray = columnValuesArray
            Me.Rows.Add(r)
            Return r
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B4C狀態DataTable = CType(MyBase.Clone,B4C狀態DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B4C狀態DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column印刷序號 = MyBase.Columns("印刷序號")
            Me.column組別 = MyBase.Columns("組別")
            Me.column印刷正數 = MyBase.Columns("印刷正數")
            Me.column付印數量 = MyBase.Columns("付印數量")
            Me.column完成數量 = MyBase.Columns("完成數量")
            Me.column印刷項目 = MyBase.Columns("印刷項目")
            Me.column機台 = MyBase.Columns("機台")
            Me.column班別 = MyBase.Columns("班別")
            Me.column領機姓名 = MyBase.Columns("領機姓名")
            Me.column留版狀態 = MyBase.Columns("留版狀態")
            Me.column完工 = MyBase.Columns("完工")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column台號 = MyBase.Columns("台號")
            Me.column日期 = MyBase.Columns("日期")
            Me.column完成版數 = MyBase.Columns("完成版數")
            Me.column排班日期 = MyBase.Columns("排班日期")
            Me.column異常原因 = MyBase.Columns("異常原因")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷序號)
            Me.column組別 = New Global.System.Data.DataColumn("組別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column組別)
            Me.column印刷正數 = New Global.System.Data.DataColumn("印刷正數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷正數)
            Me.column付印數量 = New Global.System.Data.DataColumn("付印數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column付印數量)
            Me.column完成數量 = New Global.System.Data.DataColumn("完成數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成數量)
            Me.column印刷項目 = New Global.System.Data.DataColumn("印刷項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷項目)
            Me.column機台 = New Global.System.Data.DataColumn("機台", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機台)
            Me.column班別 = New Global.System.Data.DataColumn("班別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column班別)
            Me.column領機姓名 = New Global.System.Data.DataColumn("領機姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領機姓名)
            Me.column留版狀態 = New Global.System.Data.DataColumn("留版狀態", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column留版狀態)
            Me.column完工 = New Global.System.Data.DataColumn("完工", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完工)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column台號 = New Global.System.Data.DataColumn("台號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column台號)
            Me.column日期 = New Global.System.Data.DataColumn("日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日期)
            Me.column完成版數 = New Global.System.Data.DataColumn("完成版數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成版數)
            Me.column排班日期 = New Global.System.Data.DataColumn("排班日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排班日期)
            Me.column異常原因 = New Global.System.Data.DataColumn("異常原因", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異常原因)
            Me.column印刷序號.AllowDBNull = false
            Me.column組別.AllowDBNull = false
            Me.column組別.MaxLength = 12
            Me.column印刷正數.ReadOnly = true
            Me.column付印數量.ReadOnly = true
            Me.column完成數量.AllowDBNull = false
            Me.column印刷項目.ReadOnly = true
            Me.column印刷項目.MaxLength = 10
            Me.column機台.MaxLength = 8
            Me.column班別.MaxLength = 4
            Me.column領機姓名.AllowDBNull = false
            Me.column領機姓名.MaxLength = 12
            Me.column留版狀態.AllowDBNull = false
            Me.column完工.AllowDBNull = false
            Me.column工單名稱.ReadOnly = true
            Me.column工單名稱.MaxLength = 100
            Me.column台號.AllowDBNull = false
            Me.column日期.AllowDBNull = false
            Me.column完成版數.AllowDBNull = false
            Me.column異常原因.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB4C狀態Row() As B4C狀態Row
            Return CType(Me.NewRow,B4C狀態Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B4C狀態Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B4C狀態Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.印刷正數Column.Expression = "parent.印刷正數"
            Me.付印數量Column.Expression = "parent.付印數量"
            Me.印刷項目Column.Expression = "parent.項目"
            Me.工單名稱Column.Expression = "parent.工單名稱"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B4C狀態RowChangedEvent) Is Nothing) Then
                RaiseEvent B4C狀態RowChanged(Me, New B4C狀態RowChangeEvent(CType(e.Row,B4C狀態Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B4C狀態RowChangingEvent) Is Nothing) Then
                RaiseEvent B4C狀態RowChanging(Me, New B4C狀態RowChangeEvent(CType(e.Row,B4C狀態Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B4C狀態RowDeletedEvent) Is Nothing) Then
                RaiseEvent B4C狀態RowDeleted(Me, New B4C狀態RowChangeEvent(CType(e.Row,B4C狀態Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B4C狀態RowDeletingEvent) Is Nothing) Then
                RaiseEvent B4C狀態RowDeleting(Me, New B4C狀態RowChangeEvent(CType(e.Row,B4C狀態Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB4C狀態Row(ByVal row As B4C狀態Row)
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
            attribute2.FixedValue = "B4C狀態DataTable"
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
    Partial Public Class PF印刷完工DataTable
        Inherits Global.System.Data.TypedTableBase(Of PF印刷完工Row)
        
        Private column完工時間 As Global.System.Data.DataColumn
        
        Private column客戶 As Global.System.Data.DataColumn
        
        Private column工單名稱 As Global.System.Data.DataColumn
        
        Private column完成數量 As Global.System.Data.DataColumn
        
        Private column廠商簡稱 As Global.System.Data.DataColumn
        
        Private column製程名稱 As Global.System.Data.DataColumn
        
        Private column工單編號 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PF印刷完工"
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
        Public ReadOnly Property 完工時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完工時間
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
        Public ReadOnly Property 完成數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column完成數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商簡稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工單編號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工單編號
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PF印刷完工Row
            Get
                Return CType(Me.Rows(index),PF印刷完工Row)
            End Get
        End Property
        
        Public Event PF印刷完工RowChanging As PF印刷完工RowChangeEventHandler
        
        Public Event PF印刷完工RowChanged As PF印刷完工RowChangeEventHandler
        
        Public Event PF印刷完工RowDeleting As PF印刷完工RowChangeEventHandler
        
        Public Event PF印刷完工RowDeleted As PF印刷完工RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPF印刷完工Row(ByVal row As PF印刷完工Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPF印刷完工Row(ByVal 完工時間 As Date, ByVal 客戶 As String, ByVal 工單名稱 As String, ByVal 完成數量 As Integer, ByVal 廠商簡稱 As String, ByVal 製程名稱 As String, ByVal 工單編號 As String) As PF印刷完工Row
            Dim rowPF印刷完工Row As PF印刷完工Row = CType(Me.NewRow,PF印刷完工Row)
            Dim columnValuesArray() As Object = New Object() {完工時間, 客戶, 工單名稱, 完成數量, 廠商簡稱, 製程名稱, 工單編號}
            rowPF印刷完工Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPF印刷完工Row)
            Return rowPF印刷完工Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PF印刷完工DataTable = CType(MyBase.Clone,PF印刷完工DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PF印刷完工DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column完工時間 = MyBase.Columns("完工時間")
            Me.column客戶 = MyBase.Columns("客戶")
            Me.column工單名稱 = MyBase.Columns("工單名稱")
            Me.column完成數量 = MyBase.Columns("完成數量")
            Me.column廠商簡稱 = MyBase.Columns("廠商簡稱")
            Me.column製程名稱 = MyBase.Columns("製程名稱")
            Me.column工單編號 = MyBase.Columns("工單編號")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column完工時間 = New Global.System.Data.DataColumn("完工時間", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完工時間)
            Me.column客戶 = New Global.System.Data.DataColumn("客戶", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶)
            Me.column工單名稱 = New Global.System.Data.DataColumn("工單名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單名稱)
            Me.column完成數量 = New Global.System.Data.DataColumn("完成數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成數量)
            Me.column廠商簡稱 = New Global.System.Data.DataColumn("廠商簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廠商簡稱)
            Me.column製程名稱 = New Global.System.Data.DataColumn("製程名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程名稱)
            Me.column工單編號 = New Global.System.Data.DataColumn("工單編號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工單編號)
            Me.column客戶.AllowDBNull = false
            Me.column客戶.MaxLength = 12
            Me.column工單名稱.MaxLength = 100
            Me.column完成數量.AllowDBNull = false
            Me.column廠商簡稱.MaxLength = 12
            Me.column製程名稱.MaxLength = 8
            Me.column工單編號.AllowDBNull = false
            Me.column工單編號.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPF印刷完工Row() As PF印刷完工Row
            Return CType(Me.NewRow,PF印刷完工Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PF印刷完工Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PF印刷完工Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PF印刷完工RowChangedEvent) Is Nothing) Then
                RaiseEvent PF印刷完工RowChanged(Me, New PF印刷完工RowChangeEvent(CType(e.Row,PF印刷完工Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PF印刷完工RowChangingEvent) Is Nothing) Then
                RaiseEvent PF印刷完工RowChanging(Me, New PF印刷完工RowChangeEvent(CType(e.Row,PF印刷完工Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PF印刷完工RowDeletedEvent) Is Nothing) Then
                RaiseEvent PF印刷完工RowDeleted(Me, New PF印刷完工RowChangeEvent(CType(e.Row,PF印刷完工Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PF印刷完工RowDeletingEvent) Is Nothing) Then
                RaiseEvent PF印刷完工RowDeleting(Me, New PF印刷完工RowChangeEvent(CType(e.Row,PF印刷完工Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePF印刷完工Row(ByVal row As PF印刷完工Row)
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
            attribute2.FixedValue = "PF印刷完工DataTable"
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
    Partial Public Class P2機台Row
        Inherits Global.System.Data.DataRow
        
        Private tableP2機台 As P2機台DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP2機台 = CType(Me.Table,P2機台DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableP2機台.序Column),Integer)
            End Get
            Set
                Me(Me.tableP2機台.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名稱() As String
            Get
                Return CType(Me(Me.tableP2機台.名稱Column),String)
            End Get
            Set
                Me(Me.tableP2機台.名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Return CType(Me(Me.tableP2機台.順序Column),Integer)
            End Get
            Set
                Me(Me.tableP2機台.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 停用() As Boolean
            Get
                Return CType(Me(Me.tableP2機台.停用Column),Boolean)
            End Get
            Set
                Me(Me.tableP2機台.停用Column) = value
            End Set
        End Property
        
    End Class
    
End Class
