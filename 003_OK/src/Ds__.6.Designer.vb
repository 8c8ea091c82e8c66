Option Strict Off
Option Explicit On

Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 客戶等級DataTable
        Inherits Global.System.Data.TypedTableBase(Of 客戶等級Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column價格序號 = New Global.System.Data.DataColumn("價格序號", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格序號)
            Me.column等級代碼 = New Global.System.Data.DataColumn("等級代碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級代碼)
            Me.column等級名稱 = New Global.System.Data.DataColumn("等級名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級名稱)
            Me.column是否會員 = New Global.System.Data.DataColumn("是否會員", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column是否會員)
            Me.column加工免費 = New Global.System.Data.DataColumn("加工免費", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加工免費)
            Me.column啟用等級 = New Global.System.Data.DataColumn("啟用等級", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column啟用等級)
            Me.column啟用超額 = New Global.System.Data.DataColumn("啟用超額", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column啟用超額)
            Me.column超額提醒 = New Global.System.Data.DataColumn("超額提醒", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column超額提醒)
            Me.column超額鎖定 = New Global.System.Data.DataColumn("超額鎖定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column超額鎖定)
            Me.column提醒文字 = New Global.System.Data.DataColumn("提醒文字", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column提醒文字)
            Me.column出貨備註 = New Global.System.Data.DataColumn("出貨備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出貨備註)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column會員點數 = New Global.System.Data.DataColumn("會員點數", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column會員點數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column價格序號.AllowDBNull = false
            Me.column等級代碼.AllowDBNull = false
            Me.column等級代碼.MaxLength = 4
            Me.column等級名稱.AllowDBNull = false
            Me.column等級名稱.MaxLength = 8
            Me.column是否會員.AllowDBNull = false
            Me.column加工免費.AllowDBNull = false
            Me.column啟用等級.AllowDBNull = false
            Me.column啟用超額.AllowDBNull = false
            Me.column超額提醒.AllowDBNull = false
            Me.column超額鎖定.AllowDBNull = false
            Me.column提醒文字.AllowDBNull = false
            Me.column提醒文字.MaxLength = 100
            Me.column出貨備註.AllowDBNull = false
            Me.column出貨備註.MaxLength = 500
            Me.column順序.AllowDBNull = false
            Me.column會員點數.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New客戶等級Row() As 客戶等級Row
            Return CType(Me.NewRow,客戶等級Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 客戶等級Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(客戶等級Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.客戶等級RowChangedEvent) Is Nothing) Then
                RaiseEvent 客戶等級RowChanged(Me, New 客戶等級RowChangeEvent(CType(e.Row,客戶等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.客戶等級RowChangingEvent) Is Nothing) Then
                RaiseEvent 客戶等級RowChanging(Me, New 客戶等級RowChangeEvent(CType(e.Row,客戶等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.客戶等級RowDeletedEvent) Is Nothing) Then
                RaiseEvent 客戶等級RowDeleted(Me, New 客戶等級RowChangeEvent(CType(e.Row,客戶等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.客戶等級RowDeletingEvent) Is Nothing) Then
                RaiseEvent 客戶等級RowDeleting(Me, New 客戶等級RowChangeEvent(CType(e.Row,客戶等級Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove客戶等級Row(ByVal row As 客戶等級Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds選單 = New Ds選單()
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
            attribute2.FixedValue = "客戶等級DataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 送貨方式DataTable
        Inherits Global.System.Data.TypedTableBase(Of 送貨方式Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column名稱 As Global.System.Data.DataColumn
        
        Private column送貨地點 As Global.System.Data.DataColumn
        
        Private column收款 As Global.System.Data.DataColumn
        
        Private column單獨打包 As Global.System.Data.DataColumn
        
        Private column運費到付 As Global.System.Data.DataColumn
        
        Private column查貨網址 As Global.System.Data.DataColumn
        
        Private column小貼1 As Global.System.Data.DataColumn
        
        Private column小貼2 As Global.System.Data.DataColumn
        
        Private column小貼3 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column停用 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "送貨方式"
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
        Public ReadOnly Property 序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送貨地點Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送貨地點
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 收款Column() As Global.System.Data.DataColumn
            Get
                Return Me.column收款
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單獨打包Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單獨打包
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 運費到付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column運費到付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 查貨網址Column() As Global.System.Data.DataColumn
            Get
                Return Me.column查貨網址
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小貼1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小貼1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小貼2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小貼2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小貼3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小貼3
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As 送貨方式Row
            Get
                Return CType(Me.Rows(index),送貨方式Row)
            End Get
        End Property
        
        Public Event 送貨方式RowChanging As 送貨方式RowChangeEventHandler
        
        Public Event 送貨方式RowChanged As 送貨方式RowChangeEventHandler
        
        Public Event 送貨方式RowDeleting As 送貨方式RowChangeEventHandler
        
        Public Event 送貨方式RowDeleted As 送貨方式RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add送貨方式Row(ByVal row As 送貨方式Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add送貨方式Row(ByVal 名稱 As String, ByVal 送貨地點 As Byte, ByVal 收款 As Boolean, ByVal 單獨打包 As Boolean, ByVal 運費到付 As Boolean, ByVal 查貨網址 As String, ByVal 小貼1 As Integer, ByVal 小貼2 As Integer, ByVal 小貼3 As Integer, ByVal 順序 As Integer, ByVal 停用 As Boolean) As 送貨方式Row
            Dim row送貨方式Row As 送貨方式Row = CType(Me.NewRow,送貨方式Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 名稱, 送貨地點, 收款, 單獨打包, 運費到付, 查貨網址, 小貼1, 小貼2, 小貼3, 順序, 停用}
            row送貨方式Row.ItemArray = columnValuesArray
            Me.Rows.Add(row送貨方式Row)
            Return row送貨方式Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序號(ByVal 序號 As Integer) As 送貨方式Row
            Return CType(Me.Rows.Find(New Object() {序號}),送貨方式Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 送貨方式DataTable = CType(MyBase.Clone,送貨方式DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 送貨方式DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序號 = MyBase.Columns("序號")
            Me.column名稱 = MyBase.Columns("名稱")
            Me.column送貨地點 = MyBase.Columns("送貨地點")
            Me.column收款 = MyBase.Columns("收款")
            Me.column單獨打包 = MyBase.Columns("單獨打包")
            Me.column運費到付 = MyBase.Columns("運費到付")
            Me.column查貨網址 = MyBase.Columns("查貨網址")
            Me.column小貼1 = MyBase.Columns("小貼1")
            Me.column小貼2 = MyBase.Columns("小貼2")
            Me.column小貼3 = MyBase.Columns("小貼3")
            Me.column順序 = MyBase.Columns("順序")
            Me.column停用 = MyBase.Columns("停用")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序號 = New Global.System.Data.DataColumn("序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序號)
            Me.column名稱 = New Global.System.Data.DataColumn("名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名稱)
            Me.column送貨地點 = New Global.System.Data.DataColumn("送貨地點", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送貨地點)
            Me.column收款 = New Global.System.Data.DataColumn("收款", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column收款)
            Me.column單獨打包 = New Global.System.Data.DataColumn("單獨打包", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單獨打包)
            Me.column運費到付 = New Global.System.Data.DataColumn("運費到付", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column運費到付)
            Me.column查貨網址 = New Global.System.Data.DataColumn("查貨網址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column查貨網址)
            Me.column小貼1 = New Global.System.Data.DataColumn("小貼1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小貼1)
            Me.column小貼2 = New Global.System.Data.DataColumn("小貼2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小貼2)
            Me.column小貼3 = New Global.System.Data.DataColumn("小貼3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小貼3)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column停用 = New Global.System.Data.DataColumn("停用", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column停用)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序號}, true))
            Me.column序號.AutoIncrement = true
            Me.column序號.AutoIncrementSeed = -1
            Me.column序號.AutoIncrementStep = -1
            Me.column序號.AllowDBNull = false
            Me.column序號.ReadOnly = true
            Me.column序號.Unique = true
            Me.column名稱.AllowDBNull = false
            Me.column名稱.MaxLength = 20
            Me.column送貨地點.AllowDBNull = false
            Me.column收款.AllowDBNull = false
            Me.column單獨打包.AllowDBNull = false
            Me.column運費到付.AllowDBNull = false
            Me.column查貨網址.MaxLength = 300
            Me.column停用.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New送貨方式Row() As 送貨方式Row
            Return CType(Me.NewRow,送貨方式Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 送貨方式Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(送貨方式Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.送貨方式RowChangedEvent) Is Nothing) Then
                RaiseEvent 送貨方式RowChanged(Me, New 送貨方式RowChangeEvent(CType(e.Row,送貨方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.送貨方式RowChangingEvent) Is Nothing) Then
                RaiseEvent 送貨方式RowChanging(Me, New 送貨方式RowChangeEvent(CType(e.Row,送貨方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.送貨方式RowDeletedEvent) Is Nothing) Then
                RaiseEvent 送貨方式RowDeleted(Me, New 送貨方式RowChangeEvent(CType(e.Row,送貨方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.送貨方式RowDeletingEvent) Is Nothing) Then
                RaiseEvent 送貨方式RowDeleting(Me, New 送貨方式RowChangeEvent(CType(e.Row,送貨方式Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove送貨方式Row(ByVal row As 送貨方式Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds選單 = New Ds選單()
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
            attribute2.FixedValue = "送貨方式DataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X04職務DataTable
        Inherits Global.System.Data.TypedTableBase(Of X04職務Row)
        
        Private column職務 As Global.System.Data.DataColumn
        
        Private column人事序號 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column代號 As Global.System.Data.DataColumn
        
        Private column姓名 As Global.System.Data.DataColumn
        
        Private column部門 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X04職務"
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
        Public ReadOnly Property 職務Column() As Global.System.Data.DataColumn
            Get
                Return Me.column職務
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 人事序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column人事序號
            End Get
        End Property
        
    End Class
    
End Class
