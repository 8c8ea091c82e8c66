Option Strict Off
Option Explicit On

Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PA4價格DataTable
        Inherits Global.System.Data.TypedTableBase(Of PA4價格Row)
        
        Private columnPP序號 As Global.System.Data.DataColumn
        
        Private column數量 As Global.System.Data.DataColumn
        
        Private columnP1 As Global.System.Data.DataColumn
        
        Private columnP2 As Global.System.Data.DataColumn
        
        Private columnP3 As Global.System.Data.DataColumn
        
        Private columnP1A As Global.System.Data.DataColumn
        
        Private columnP2A As Global.System.Data.DataColumn
        
        Private columnP3A As Global.System.Data.DataColumn
        
        Public Event PA4價格RowChanging As PA4價格RowChangeEventHandler
        
        Public Event PA4價格RowChanged As PA4價格RowChangeEventHandler
        
        Public Event PA4價格RowDeleting As PA4價格RowChangeEventHandler
        
        Public Event PA4價格RowDeleted As PA4價格RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PA4價格"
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
        Public ReadOnly Property PP序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3A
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PA4價格Row
            Get
                Return CType(Me.Rows(index),PA4價格Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPA4價格Row(ByVal row As PA4價格Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPA4價格Row(ByVal PP序號 As Integer, ByVal 數量 As Integer, ByVal P1 As String, ByVal P2 As String, ByVal P3 As String, ByVal P1A As String, ByVal P2A As String, ByVal P3A As String) As PA4價格Row
            Dim rowPA4價格Row As PA4價格Row = CType(Me.NewRow,PA4價格Row)
            Dim columnValuesArray() As Object = New Object() {PP序號, 數量, P1, P2, P3, P1A, P2A, P3A}
            rowPA4價格Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPA4價格Row)
            Return rowPA4價格Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy數量(ByVal 數量 As Integer) As PA4價格Row
            Return CType(Me.Rows.Find(New Object() {數量}),PA4價格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PA4價格DataTable = CType(MyBase.Clone,PA4價格DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PA4價格DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.column數量 = MyBase.Columns("數量")
            Me.columnP1 = MyBase.Columns("P1")
            Me.columnP2 = MyBase.Columns("P2")
            Me.columnP3 = MyBase.Columns("P3")
            Me.columnP1A = MyBase.Columns("P1A")
            Me.columnP2A = MyBase.Columns("P2A")
            Me.columnP3A = MyBase.Columns("P3A")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.column數量 = New Global.System.Data.DataColumn("數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column數量)
            Me.columnP1 = New Global.System.Data.DataColumn("P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1)
            Me.columnP2 = New Global.System.Data.DataColumn("P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2)
            Me.columnP3 = New Global.System.Data.DataColumn("P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3)
            Me.columnP1A = New Global.System.Data.DataColumn("P1A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1A)
            Me.columnP2A = New Global.System.Data.DataColumn("P2A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2A)
            Me.columnP3A = New Global.System.Data.DataColumn("P3A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3A)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column數量}, true))
            Me.columnPP序號.AllowDBNull = false
            Me.column數量.AllowDBNull = false
            Me.column數量.Unique = true
            Me.columnP1.MaxLength = 100
            Me.columnP2.MaxLength = 100
            Me.columnP3.MaxLength = 100
            Me.columnP1A.MaxLength = 100
            Me.columnP2A.MaxLength = 100
            Me.columnP3A.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPA4價格Row() As PA4價格Row
            Return CType(Me.NewRow,PA4價格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PA4價格Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PA4價格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PA4價格RowChangedEvent) Is Nothing) Then
                RaiseEvent PA4價格RowChanged(Me, New PA4價格RowChangeEvent(CType(e.Row,PA4價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PA4價格RowChangingEvent) Is Nothing) Then
                RaiseEvent PA4價格RowChanging(Me, New PA4價格RowChangeEvent(CType(e.Row,PA4價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PA4價格RowDeletedEvent) Is Nothing) Then
                RaiseEvent PA4價格RowDeleted(Me, New PA4價格RowChangeEvent(CType(e.Row,PA4價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PA4價格RowDeletingEvent) Is Nothing) Then
                RaiseEvent PA4價格RowDeleting(Me, New PA4價格RowChangeEvent(CType(e.Row,PA4價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePA4價格Row(ByVal row As PA4價格Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds合版價目 = New Ds合版價目()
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
            attribute2.FixedValue = "PA4價格DataTable"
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
    Partial Public Class VPP明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of VPP明細Row)
        
        Private columnPA1PP As Global.System.Data.DataColumn
        
        Private columnPP序號 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        Private column單位 As Global.System.Data.DataColumn
        
        Private column任意數量 As Global.System.Data.DataColumn
        
        Private column價格表 As Global.System.Data.DataColumn
        
        Private column價格區分 As Global.System.Data.DataColumn
        
        Private column類型 As Global.System.Data.DataColumn
        
        Private column免運費 As Global.System.Data.DataColumn
        
        Private column主說明 As Global.System.Data.DataColumn
        
        Private column點數 As Global.System.Data.DataColumn
        
        Private column公版 As Global.System.Data.DataColumn
        
        Private column大圖 As Global.System.Data.DataColumn
        
        Private column基本才 As Global.System.Data.DataColumn
        
        Private column檔名代號 As Global.System.Data.DataColumn
        
        Private column計價參考 As Global.System.Data.DataColumn
        
        Private column參考序號 As Global.System.Data.DataColumn
        
        Private column倍率金額 As Global.System.Data.DataColumn
        
        Private column說明 As Global.System.Data.DataColumn
        
        Private column耗材費 As Global.System.Data.DataColumn
        
        Private column列印寬度 As Global.System.Data.DataColumn
        
        Private columnM1序號 As Global.System.Data.DataColumn
        
        Private column價格位數 As Global.System.Data.DataColumn
        
        Private column價格取捨 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column額外選單 As Global.System.Data.DataColumn
        
        Private column損耗寬度 As Global.System.Data.DataColumn
        
        Private column免運費金額 As Global.System.Data.DataColumn
        
        Private column預設廠商 As Global.System.Data.DataColumn
        
        Public Event VPP明細RowChanging As VPP明細RowChangeEventHandler
        
        Public Event VPP明細RowChanged As VPP明細RowChangeEventHandler
        
        Public Event VPP明細RowDeleting As VPP明細RowChangeEventHandler
        
        Public Event VPP明細RowDeleted As VPP明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VPP明細"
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
        Public ReadOnly Property PA1PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA1PP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PP序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 任意數量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column任意數量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 價格表Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格表
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 價格區分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格區分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 類型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column類型
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 免運費Column() As Global.System.Data.DataColumn
            Get
                Return Me.column免運費
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 主說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column主說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 點數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column點數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 公版Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公版
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 大圖Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大圖
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本才Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本才
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 檔名代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column檔名代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價參考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價參考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 參考序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column參考序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 倍率金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column倍率金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 說明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column說明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 耗材費Column() As Global.System.Data.DataColumn
            Get
                Return Me.column耗材費
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 列印寬度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column列印寬度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M1序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 價格位數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格位數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 價格取捨Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價格取捨
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 額外選單Column() As Global.System.Data.DataColumn
            Get
                Return Me.column額外選單
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 損耗寬度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column損耗寬度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 免運費金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column免運費金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 預設廠商Column() As Global.System.Data.DataColumn
            Get
                Return Me.column預設廠商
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VPP明細Row
            Get
                Return CType(Me.Rows(index),VPP明細Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVPP明細Row(ByVal row As VPP明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVPP明細Row( _
                    ByVal PA1PP As Integer,  _
                    ByVal PP序號 As Integer,  _
                    ByVal 品名 As String,  _
                    ByVal 單位 As String,  _
                    ByVal 任意數量 As Boolean,  _
                    ByVal 價格表 As Byte,  _
                    ByVal 價格區分 As Byte,  _
                    ByVal 類型 As Byte,  _
                    ByVal 免運費 As Boolean,  _
                    ByVal 主說明 As String,  _
                    ByVal 點數 As Decimal,  _
                    ByVal 公版 As Boolean,  _
                    ByVal 大圖 As Boolean,  _
                    ByVal 基本才 As Integer,  _
                    ByVal 檔名代號 As String,  _
                    ByVal 計價參考 As Byte,  _
                    ByVal 參考序號 As Integer,  _
                    ByVal 倍率金額 As Decimal,  _
                    ByVal 說明 As String,  _
                    ByVal 耗材費 As Integer,  _
                    ByVal 列印寬度 As String,  _
                    ByVal M1序號 As Integer,  _
                    ByVal 價格位數 As Integer,  _
                    ByVal 價格取捨 As Byte,  _
                    ByVal 順序 As Long,  _
                    ByVal 額外選單 As String,  _
                    ByVal 損耗寬度 As Decimal,  _
                    ByVal 免運費金額 As Integer,  _
                    ByVal 預設廠商 As String) As VPP明細Row
            Dim rowVPP明細Row As VPP明細Row = CType(Me.NewRow,VPP明細Row)
            Dim columnValuesArray() As Object = New Object() {PA1PP, PP序號, 品名, 單位, 任意數量, 價格表, 價格區分, 類型, 免運費, 主說明, 點數, 公版, 大圖, 基本才, 檔名代號, 計價參考, 參考序號, 倍率金額, 說明, 耗材費, 列印寬度, M1序號, 價格位數, 價格取捨, 順序, 額外選單, 損耗寬度, 免運費金額, 預設廠商}
            rowVPP明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVPP明細Row)
            Return rowVPP明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPA1PPPP序號(ByVal PA1PP As Integer, ByVal PP序號 As Integer) As VPP明細Row
            Return CType(Me.Rows.Find(New Object() {PA1PP, PP序號}),VPP明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VPP明細DataTable = CType(MyBase.Clone,VPP明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VPP明細DataTable()
        End Function
        
    End Class
    
End Class
