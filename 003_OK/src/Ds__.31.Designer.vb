Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class X1人事DataTable
        Inherits Global.System.Data.TypedTableBase(Of X1人事Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy序(ByVal 序 As Integer) As X1人事Row
            Return CType(Me.Rows.Find(New Object() {序}),X1人事Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X1人事DataTable = CType(MyBase.Clone,X1人事DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X1人事DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column序 = MyBase.Columns("序")
            Me.column代號 = MyBase.Columns("代號")
            Me.column姓名 = MyBase.Columns("姓名")
            Me.column身分證號 = MyBase.Columns("身分證號")
            Me.column出生日期 = MyBase.Columns("出生日期")
            Me.column性別 = MyBase.Columns("性別")
            Me.column住家電話 = MyBase.Columns("住家電話")
            Me.column行動電話 = MyBase.Columns("行動電話")
            Me.column郵遞區號 = MyBase.Columns("郵遞區號")
            Me.column縣市鄉鎮 = MyBase.Columns("縣市鄉鎮")
            Me.column通訊地址 = MyBase.Columns("通訊地址")
            Me.column電子信箱 = MyBase.Columns("電子信箱")
            Me.column連絡人 = MyBase.Columns("連絡人")
            Me.column連絡人關係 = MyBase.Columns("連絡人關係")
            Me.column連絡人電話 = MyBase.Columns("連絡人電話")
            Me.column部門 = MyBase.Columns("部門")
            Me.column職稱 = MyBase.Columns("職稱")
            Me.column帳號 = MyBase.Columns("帳號")
            Me.column密碼 = MyBase.Columns("密碼")
            Me.column權限 = MyBase.Columns("權限")
            Me.column到職日期 = MyBase.Columns("到職日期")
            Me.column離職日期 = MyBase.Columns("離職日期")
            Me.column備註 = MyBase.Columns("備註")
            Me.column相片 = MyBase.Columns("相片")
            Me.column部門S = MyBase.Columns("部門S")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column序 = New Global.System.Data.DataColumn("序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column序)
            Me.column代號 = New Global.System.Data.DataColumn("代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代號)
            Me.column姓名 = New Global.System.Data.DataColumn("姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column姓名)
            Me.column身分證號 = New Global.System.Data.DataColumn("身分證號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column身分證號)
            Me.column出生日期 = New Global.System.Data.DataColumn("出生日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出生日期)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column住家電話 = New Global.System.Data.DataColumn("住家電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住家電話)
            Me.column行動電話 = New Global.System.Data.DataColumn("行動電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行動電話)
            Me.column郵遞區號 = New Global.System.Data.DataColumn("郵遞區號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵遞區號)
            Me.column縣市鄉鎮 = New Global.System.Data.DataColumn("縣市鄉鎮", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縣市鄉鎮)
            Me.column通訊地址 = New Global.System.Data.DataColumn("通訊地址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通訊地址)
            Me.column電子信箱 = New Global.System.Data.DataColumn("電子信箱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電子信箱)
            Me.column連絡人 = New Global.System.Data.DataColumn("連絡人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡人)
            Me.column連絡人關係 = New Global.System.Data.DataColumn("連絡人關係", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡人關係)
            Me.column連絡人電話 = New Global.System.Data.DataColumn("連絡人電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡人電話)
            Me.column部門 = New Global.System.Data.DataColumn("部門", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門)
            Me.column職稱 = New Global.System.Data.DataColumn("職稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column職稱)
            Me.column帳號 = New Global.System.Data.DataColumn("帳號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳號)
            Me.column密碼 = New Global.System.Data.DataColumn("密碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column密碼)
            Me.column權限 = New Global.System.Data.DataColumn("權限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column權限)
            Me.column到職日期 = New Global.System.Data.DataColumn("到職日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column到職日期)
            Me.column離職日期 = New Global.System.Data.DataColumn("離職日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column離職日期)
            Me.column備註 = New Global.System.Data.DataColumn("備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備註)
            Me.column相片 = New Global.System.Data.DataColumn("相片", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column相片)
            Me.column部門S = New Global.System.Data.DataColumn("部門S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門S)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column序}, true))
            Me.column序.AutoIncrement = true
            Me.column序.AutoIncrementSeed = -1
            Me.column序.AutoIncrementStep = -1
            Me.column序.AllowDBNull = false
            Me.column序.ReadOnly = true
            Me.column序.Unique = true
            Me.column代號.AllowDBNull = false
            Me.column代號.MaxLength = 8
            Me.column姓名.AllowDBNull = false
            Me.column姓名.MaxLength = 12
            Me.column身分證號.MaxLength = 20
            Me.column性別.AllowDBNull = false
            Me.column住家電話.MaxLength = 16
            Me.column行動電話.MaxLength = 16
            Me.column郵遞區號.MaxLength = 6
            Me.column縣市鄉鎮.MaxLength = 20
            Me.column通訊地址.MaxLength = 60
            Me.column電子信箱.MaxLength = 60
            Me.column連絡人.MaxLength = 12
            Me.column連絡人關係.MaxLength = 4
            Me.column連絡人電話.MaxLength = 32
            Me.column職稱.MaxLength = 6
            Me.column帳號.AllowDBNull = false
            Me.column帳號.MaxLength = 16
            Me.column密碼.AllowDBNull = false
            Me.column密碼.MaxLength = 16
            Me.column權限.AllowDBNull = false
            Me.column到職日期.AllowDBNull = false
            Me.column備註.MaxLength = 2147483647
            Me.column部門S.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX1人事Row() As X1人事Row
            Return CType(Me.NewRow,X1人事Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X1人事Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X1人事Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent X1人事RowChanged(Me, New X1人事RowChangeEvent(CType(e.Row,X1人事Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent X1人事RowChanging(Me, New X1人事RowChangeEvent(CType(e.Row,X1人事Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent X1人事RowDeleted(Me, New X1人事RowChangeEvent(CType(e.Row,X1人事Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent X1人事RowDeleting(Me, New X1人事RowChangeEvent(CType(e.Row,X1人事Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX1人事Row(ByVal row As X1人事Row)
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
            attribute2.FixedValue = "X1人事DataTable"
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
    Partial Public Class X2人事參數DataTable
        Inherits Global.System.Data.TypedTableBase(Of X2人事參數Row)
        
        Private column人事序號 As Global.System.Data.DataColumn
        
        Private column起始日期 As Global.System.Data.DataColumn
        
        Private column係數 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X2人事參數"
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
        Public ReadOnly Property 人事序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column人事序號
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X2人事參數Row
            Get
                Return CType(Me.Rows(index),X2人事參數Row)
            End Get
        End Property
        
        Public Event X2人事參數RowChanging As X2人事參數RowChangeEventHandler
        
        Public Event X2人事參數RowChanged As X2人事參數RowChangeEventHandler
        
        Public Event X2人事參數RowDeleting As X2人事參數RowChangeEventHandler
        
        Public Event X2人事參數RowDeleted As X2人事參數RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX2人事參數Row(ByVal row As X2人事參數Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX2人事參數Row(ByVal parentX1人事RowByX2_X1 As X1人事Row, ByVal 起始日期 As Date, ByVal 係數 As Decimal) As X2人事參數Row
            Dim rowX2人事參數Row As X2人事參數Row = CType(Me.NewRow,X2人事參數Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 起始日期, 係數}
            If (Not (parentX1人事RowByX2_X1) Is Nothing) Then
                columnValuesArray(0) = parentX1人事RowByX2_X1(0)
            End If
            rowX2人事參數Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX2人事參數Row)
            Return rowX2人事參數Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy人事序號起始日期(ByVal 人事序號 As Integer, ByVal 起始日期 As Date) As X2人事參數Row
            Return CType(Me.Rows.Find(New Object() {人事序號, 起始日期}),X2人事參數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X2人事參數DataTable = CType(MyBase.Clone,X2人事參數DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X2人事參數DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column人事序號 = MyBase.Columns("人事序號")
            Me.column起始日期 = MyBase.Columns("起始日期")
            Me.column係數 = MyBase.Columns("係數")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column人事序號 = New Global.System.Data.DataColumn("人事序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column人事序號)
            Me.column起始日期 = New Global.System.Data.DataColumn("起始日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column起始日期)
            Me.column係數 = New Global.System.Data.DataColumn("係數", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column係數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column人事序號, Me.column起始日期}, true))
            Me.column人事序號.AllowDBNull = false
            Me.column起始日期.AllowDBNull = false
            Me.column係數.AllowDBNull = false
            Me.column係數.DefaultValue = CType(1,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX2人事參數Row() As X2人事參數Row
            Return CType(Me.NewRow,X2人事參數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X2人事參數Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X2人事參數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent X2人事參數RowChanged(Me, New X2人事參數RowChangeEvent(CType(e.Row,X2人事參數Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent X2人事參數RowChanging(Me, New X2人事參數RowChangeEvent(CType(e.Row,X2人事參數Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent X2人事參數RowDeleted(Me, New X2人事參數RowChangeEvent(CType(e.Row,X2人事參數Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent X2人事參數RowDeleting(Me, New X2人事參數RowChangeEvent(CType(e.Row,X2人事參數Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX2人事參數Row(ByVal row As X2人事參數Row)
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
            attribute2.FixedValue = "X2人事參數DataTable"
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
    Partial Public Class W2印工班別DataTable
        Inherits Global.System.Data.TypedTableBase(Of W2印工班別Row)
        
        Private column印工序號 As Global.System.Data.DataColumn
        
        Private column機台序號 As Global.System.Data.DataColumn
        
        Private column班別序號 As Global.System.Data.DataColumn
        
        Private column上班時間 As Global.System.Data.DataColumn
        
        Private column下班時間 As Global.System.Data.DataColumn
        
        Private column領機 As Global.System.Data.DataColumn
        
        Private column二手 As Global.System.Data.DataColumn
        
        Private column三手 As Global.System.Data.DataColumn
        
        Private column人數 As Global.System.Data.DataColumn
        
        Private column機台 As Global.System.Data.DataColumn
        
        Private column班別 As Global.System.Data.DataColumn
        
        Private column領機姓名 As Global.System.Data.DataColumn
        
        Private column二手姓名 As Global.System.Data.DataColumn
        
        Private column三手姓名 As Global.System.Data.DataColumn
        
        Private column明細 As Global.System.Data.DataColumn
        
        Private column工時 As Global.System.Data.DataColumn
        
        Private column上班日期 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "W2印工班別"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
    End Class
    
End Class
