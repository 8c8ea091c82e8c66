Option Strict Off
Option Explicit On

Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PA1主階DataTable
        Inherits Global.System.Data.TypedTableBase(Of PA1主階Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.column單位 = New Global.System.Data.DataColumn("單位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單位)
            Me.column任意數量 = New Global.System.Data.DataColumn("任意數量", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任意數量)
            Me.column價格表 = New Global.System.Data.DataColumn("價格表", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格表)
            Me.column價格區分 = New Global.System.Data.DataColumn("價格區分", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格區分)
            Me.column類型 = New Global.System.Data.DataColumn("類型", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column類型)
            Me.column免運費 = New Global.System.Data.DataColumn("免運費", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column免運費)
            Me.column說明 = New Global.System.Data.DataColumn("說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column說明)
            Me.column點數 = New Global.System.Data.DataColumn("點數", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column點數)
            Me.column價格位數 = New Global.System.Data.DataColumn("價格位數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格位數)
            Me.column價格取捨 = New Global.System.Data.DataColumn("價格取捨", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格取捨)
            Me.column公版 = New Global.System.Data.DataColumn("公版", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公版)
            Me.column大圖 = New Global.System.Data.DataColumn("大圖", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大圖)
            Me.column基本才 = New Global.System.Data.DataColumn("基本才", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本才)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPP序號}, true))
            Me.columnPP序號.AllowDBNull = false
            Me.columnPP序號.Unique = true
            Me.column單位.AllowDBNull = false
            Me.column單位.MaxLength = 4
            Me.column任意數量.AllowDBNull = false
            Me.column價格表.AllowDBNull = false
            Me.column價格區分.AllowDBNull = false
            Me.column類型.AllowDBNull = false
            Me.column免運費.AllowDBNull = false
            Me.column說明.MaxLength = 2147483647
            Me.column點數.AllowDBNull = false
            Me.column價格位數.AllowDBNull = false
            Me.column價格取捨.AllowDBNull = false
            Me.column公版.AllowDBNull = false
            Me.column大圖.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPA1主階Row() As PA1主階Row
            Return CType(Me.NewRow,PA1主階Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PA1主階Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PA1主階Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PA1主階RowChangedEvent) Is Nothing) Then
                RaiseEvent PA1主階RowChanged(Me, New PA1主階RowChangeEvent(CType(e.Row,PA1主階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PA1主階RowChangingEvent) Is Nothing) Then
                RaiseEvent PA1主階RowChanging(Me, New PA1主階RowChangeEvent(CType(e.Row,PA1主階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PA1主階RowDeletedEvent) Is Nothing) Then
                RaiseEvent PA1主階RowDeleted(Me, New PA1主階RowChangeEvent(CType(e.Row,PA1主階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PA1主階RowDeletingEvent) Is Nothing) Then
                RaiseEvent PA1主階RowDeleting(Me, New PA1主階RowChangeEvent(CType(e.Row,PA1主階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePA1主階Row(ByVal row As PA1主階Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds合版價目 = New Ds合版價目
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
            attribute2.FixedValue = "PA1主階DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PA2尾階DataTable
        Inherits Global.System.Data.TypedTableBase(Of PA2尾階Row)
        
        Private columnPP序號 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        Private column檔名代號 As Global.System.Data.DataColumn
        
        Private column計價參考 As Global.System.Data.DataColumn
        
        Private column參考序號 As Global.System.Data.DataColumn
        
        Private column倍率金額 As Global.System.Data.DataColumn
        
        Private column說明 As Global.System.Data.DataColumn
        
        Private column額外選單 As Global.System.Data.DataColumn
        
        Private column耗材費 As Global.System.Data.DataColumn
        
        Private column列印寬度 As Global.System.Data.DataColumn
        
        Private column損耗寬度 As Global.System.Data.DataColumn
        
        Private columnM1序號 As Global.System.Data.DataColumn
        
        Private column免運費金額 As Global.System.Data.DataColumn
        
        Private column預設廠商 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PA2尾階"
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
        Public ReadOnly Property 品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品名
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
        Public ReadOnly Property 額外選單Column() As Global.System.Data.DataColumn
            Get
                Return Me.column額外選單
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
        Public ReadOnly Property 損耗寬度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column損耗寬度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M1序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1序號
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PA2尾階Row
            Get
                Return CType(Me.Rows(index),PA2尾階Row)
            End Get
        End Property
        
        Public Event PA2尾階RowChanging As PA2尾階RowChangeEventHandler
        
        Public Event PA2尾階RowChanged As PA2尾階RowChangeEventHandler
        
        Public Event PA2尾階RowDeleting As PA2尾階RowChangeEventHandler
        
        Public Event PA2尾階RowDeleted As PA2尾階RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPA2尾階Row(ByVal row As PA2尾階Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPA2尾階Row(ByVal PP序號 As Integer, ByVal 品名 As String, ByVal 檔名代號 As String, ByVal 計價參考 As Byte, ByVal 參考序號 As Integer, ByVal 倍率金額 As Decimal, ByVal 說明 As String, ByVal 額外選單 As String, ByVal 耗材費 As Integer, ByVal 列印寬度 As String, ByVal 損耗寬度 As Decimal, ByVal M1序號 As Integer, ByVal 免運費金額 As Integer, ByVal 預設廠商 As String) As PA2尾階Row
            Dim rowPA2尾階Row As PA2尾階Row = CType(Me.NewRow,PA2尾階Row)
            Dim columnValuesArray() As Object = New Object() {PP序號, 品名, 檔名代號, 計價參考, 參考序號, 倍率金額, 說明, 額外選單, 耗材費, 列印寬度, 損耗寬度, M1序號, 免運費金額, 預設廠商}
            rowPA2尾階Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPA2尾階Row)
            Return rowPA2尾階Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPP序號(ByVal PP序號 As Integer) As PA2尾階Row
            Return CType(Me.Rows.Find(New Object() {PP序號}),PA2尾階Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PA2尾階DataTable = CType(MyBase.Clone,PA2尾階DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PA2尾階DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.column品名 = MyBase.Columns("品名")
            Me.column檔名代號 = MyBase.Columns("檔名代號")
            Me.column計價參考 = MyBase.Columns("計價參考")
            Me.column參考序號 = MyBase.Columns("參考序號")
            Me.column倍率金額 = MyBase.Columns("倍率金額")
            Me.column說明 = MyBase.Columns("說明")
            Me.column額外選單 = MyBase.Columns("額外選單")
            Me.column耗材費 = MyBase.Columns("耗材費")
            Me.column列印寬度 = MyBase.Columns("列印寬度")
            Me.column損耗寬度 = MyBase.Columns("損耗寬度")
            Me.columnM1序號 = MyBase.Columns("M1序號")
            Me.column免運費金額 = MyBase.Columns("免運費金額")
            Me.column預設廠商 = MyBase.Columns("預設廠商")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
            Me.column檔名代號 = New Global.System.Data.DataColumn("檔名代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column檔名代號)
            Me.column計價參考 = New Global.System.Data.DataColumn("計價參考", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價參考)
            Me.column參考序號 = New Global.System.Data.DataColumn("參考序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column參考序號)
            Me.column倍率金額 = New Global.System.Data.DataColumn("倍率金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column倍率金額)
            Me.column說明 = New Global.System.Data.DataColumn("說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column說明)
            Me.column額外選單 = New Global.System.Data.DataColumn("額外選單", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column額外選單)
            Me.column耗材費 = New Global.System.Data.DataColumn("耗材費", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耗材費)
            Me.column列印寬度 = New Global.System.Data.DataColumn("列印寬度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印寬度)
            Me.column損耗寬度 = New Global.System.Data.DataColumn("損耗寬度", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column損耗寬度)
            Me.columnM1序號 = New Global.System.Data.DataColumn("M1序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1序號)
            Me.column免運費金額 = New Global.System.Data.DataColumn("免運費金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column免運費金額)
            Me.column預設廠商 = New Global.System.Data.DataColumn("預設廠商", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預設廠商)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPP序號}, true))
            Me.columnPP序號.AllowDBNull = false
            Me.columnPP序號.Unique = true
            Me.column品名.MaxLength = 2147483647
            Me.column檔名代號.MaxLength = 30
            Me.column計價參考.AllowDBNull = false
            Me.column說明.MaxLength = 60
            Me.column額外選單.MaxLength = 500
            Me.column列印寬度.MaxLength = 30
            Me.column免運費金額.AllowDBNull = false
            Me.column預設廠商.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPA2尾階Row() As PA2尾階Row
            Return CType(Me.NewRow,PA2尾階Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PA2尾階Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PA2尾階Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PA2尾階RowChangedEvent) Is Nothing) Then
                RaiseEvent PA2尾階RowChanged(Me, New PA2尾階RowChangeEvent(CType(e.Row,PA2尾階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PA2尾階RowChangingEvent) Is Nothing) Then
                RaiseEvent PA2尾階RowChanging(Me, New PA2尾階RowChangeEvent(CType(e.Row,PA2尾階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PA2尾階RowDeletedEvent) Is Nothing) Then
                RaiseEvent PA2尾階RowDeleted(Me, New PA2尾階RowChangeEvent(CType(e.Row,PA2尾階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PA2尾階RowDeletingEvent) Is Nothing) Then
                RaiseEvent PA2尾階RowDeleting(Me, New PA2尾階RowChangeEvent(CType(e.Row,PA2尾階Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePA2尾階Row(ByVal row As PA2尾階Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds合版價目 = New Ds合版價目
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
            attribute2.FixedValue = "PA2尾階DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PP印品DataTable
        Inherits Global.System.Data.TypedTableBase(Of PP印品Row)
        
        Private column序號 As Global.System.Data.DataColumn
        
        Private column項目 As Global.System.Data.DataColumn
        
        Private column資料型態 As Global.System.Data.DataColumn
        
        Private column階層S As Global.System.Data.DataColumn
        
        Private column父階層S As Global.System.Data.DataColumn
        
        Private column階層數 As Global.System.Data.DataColumn
        
        Private columnOrder As Global.System.Data.DataColumn
        
        Private column檔名代號 As Global.System.Data.DataColumn
        
        Private column公版 As Global.System.Data.DataColumn
        
        Private column大圖 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column筆數 As Global.System.Data.DataColumn
        
        Public Event PP印品RowChanging As PP印品RowChangeEventHandler
        
        Public Event PP印品RowChanged As PP印品RowChangeEventHandler
        
        Public Event PP印品RowDeleting As PP印品RowChangeEventHandler
        
        Public Event PP印品RowDeleted As PP印品RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(False)
        End Sub
        
    End Class
    
End Class
