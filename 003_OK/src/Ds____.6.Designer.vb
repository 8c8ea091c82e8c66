Option Strict Off
Option Explicit On

Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPP明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of VPP明細Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPA1PP = MyBase.Columns("PA1PP")
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.column品名 = MyBase.Columns("品名")
            Me.column單位 = MyBase.Columns("單位")
            Me.column任意數量 = MyBase.Columns("任意數量")
            Me.column價格表 = MyBase.Columns("價格表")
            Me.column價格區分 = MyBase.Columns("價格區分")
            Me.column類型 = MyBase.Columns("類型")
            Me.column免運費 = MyBase.Columns("免運費")
            Me.column主說明 = MyBase.Columns("主說明")
            Me.column點數 = MyBase.Columns("點數")
            Me.column公版 = MyBase.Columns("公版")
            Me.column大圖 = MyBase.Columns("大圖")
            Me.column基本才 = MyBase.Columns("基本才")
            Me.column檔名代號 = MyBase.Columns("檔名代號")
            Me.column計價參考 = MyBase.Columns("計價參考")
            Me.column參考序號 = MyBase.Columns("參考序號")
            Me.column倍率金額 = MyBase.Columns("倍率金額")
            Me.column說明 = MyBase.Columns("說明")
            Me.column耗材費 = MyBase.Columns("耗材費")
            Me.column列印寬度 = MyBase.Columns("列印寬度")
            Me.columnM1序號 = MyBase.Columns("M1序號")
            Me.column價格位數 = MyBase.Columns("價格位數")
            Me.column價格取捨 = MyBase.Columns("價格取捨")
            Me.column順序 = MyBase.Columns("順序")
            Me.column額外選單 = MyBase.Columns("額外選單")
            Me.column損耗寬度 = MyBase.Columns("損耗寬度")
            Me.column免運費金額 = MyBase.Columns("免運費金額")
            Me.column預設廠商 = MyBase.Columns("預設廠商")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPA1PP = New Global.System.Data.DataColumn("PA1PP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA1PP)
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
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
            Me.column主說明 = New Global.System.Data.DataColumn("主說明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主說明)
            Me.column點數 = New Global.System.Data.DataColumn("點數", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column點數)
            Me.column公版 = New Global.System.Data.DataColumn("公版", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公版)
            Me.column大圖 = New Global.System.Data.DataColumn("大圖", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大圖)
            Me.column基本才 = New Global.System.Data.DataColumn("基本才", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本才)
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
            Me.column耗材費 = New Global.System.Data.DataColumn("耗材費", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耗材費)
            Me.column列印寬度 = New Global.System.Data.DataColumn("列印寬度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column列印寬度)
            Me.columnM1序號 = New Global.System.Data.DataColumn("M1序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1序號)
            Me.column價格位數 = New Global.System.Data.DataColumn("價格位數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格位數)
            Me.column價格取捨 = New Global.System.Data.DataColumn("價格取捨", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價格取捨)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column額外選單 = New Global.System.Data.DataColumn("額外選單", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column額外選單)
            Me.column損耗寬度 = New Global.System.Data.DataColumn("損耗寬度", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column損耗寬度)
            Me.column免運費金額 = New Global.System.Data.DataColumn("免運費金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column免運費金額)
            Me.column預設廠商 = New Global.System.Data.DataColumn("預設廠商", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預設廠商)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPA1PP, Me.columnPP序號}, true))
            Me.columnPA1PP.AllowDBNull = false
            Me.columnPP序號.AllowDBNull = false
            Me.column品名.MaxLength = 2147483647
            Me.column單位.AllowDBNull = false
            Me.column單位.MaxLength = 4
            Me.column任意數量.AllowDBNull = false
            Me.column價格表.AllowDBNull = false
            Me.column價格區分.AllowDBNull = false
            Me.column類型.AllowDBNull = false
            Me.column免運費.AllowDBNull = false
            Me.column主說明.MaxLength = 2147483647
            Me.column點數.AllowDBNull = false
            Me.column公版.AllowDBNull = false
            Me.column大圖.AllowDBNull = false
            Me.column檔名代號.MaxLength = 30
            Me.column計價參考.AllowDBNull = false
            Me.column說明.MaxLength = 60
            Me.column列印寬度.MaxLength = 30
            Me.column價格位數.AllowDBNull = false
            Me.column價格取捨.AllowDBNull = false
            Me.column額外選單.MaxLength = 500
            Me.column免運費金額.AllowDBNull = false
            Me.column預設廠商.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVPP明細Row() As VPP明細Row
            Return CType(Me.NewRow,VPP明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VPP明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VPP明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VPP明細RowChangedEvent) Is Nothing) Then
                RaiseEvent VPP明細RowChanged(Me, New VPP明細RowChangeEvent(CType(e.Row,VPP明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VPP明細RowChangingEvent) Is Nothing) Then
                RaiseEvent VPP明細RowChanging(Me, New VPP明細RowChangeEvent(CType(e.Row,VPP明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VPP明細RowDeletedEvent) Is Nothing) Then
                RaiseEvent VPP明細RowDeleted(Me, New VPP明細RowChangeEvent(CType(e.Row,VPP明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VPP明細RowDeletingEvent) Is Nothing) Then
                RaiseEvent VPP明細RowDeleting(Me, New VPP明細RowChangeEvent(CType(e.Row,VPP明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVPP明細Row(ByVal row As VPP明細Row)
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
            attribute2.FixedValue = "VPP明細DataTable"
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
    Partial Public Class vsp_Select印品紙重磅數DataTable
        Inherits Global.System.Data.TypedTableBase(Of vsp_Select印品紙重磅數Row)
        
        Private columnPP序號 As Global.System.Data.DataColumn
        
        Private column品名 As Global.System.Data.DataColumn
        
        Private column計價參考 As Global.System.Data.DataColumn
        
        Private column參考序號 As Global.System.Data.DataColumn
        
        Private column倍率金額 As Global.System.Data.DataColumn
        
        Private column預設廠商 As Global.System.Data.DataColumn
        
        Private column紙重 As Global.System.Data.DataColumn
        
        Private column磅數 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsp_Select印品紙重磅數"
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
        Public ReadOnly Property 預設廠商Column() As Global.System.Data.DataColumn
            Get
                Return Me.column預設廠商
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙重Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙重
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 磅數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As vsp_Select印品紙重磅數Row
            Get
                Return CType(Me.Rows(index),vsp_Select印品紙重磅數Row)
            End Get
        End Property
        
        Public Event vsp_Select印品紙重磅數RowChanging As vsp_Select印品紙重磅數RowChangeEventHandler
        
        Public Event vsp_Select印品紙重磅數RowChanged As vsp_Select印品紙重磅數RowChangeEventHandler
        
        Public Event vsp_Select印品紙重磅數RowDeleting As vsp_Select印品紙重磅數RowChangeEventHandler
        
        Public Event vsp_Select印品紙重磅數RowDeleted As vsp_Select印品紙重磅數RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addvsp_Select印品紙重磅數Row(ByVal row As vsp_Select印品紙重磅數Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addvsp_Select印品紙重磅數Row(ByVal PP序號 As Integer, ByVal 品名 As String, ByVal 計價參考 As Byte, ByVal 參考序號 As Integer, ByVal 倍率金額 As Decimal, ByVal 預設廠商 As String, ByVal 紙重 As Decimal, ByVal 磅數 As String) As vsp_Select印品紙重磅數Row
            Dim rowvsp_Select印品紙重磅數Row As vsp_Select印品紙重磅數Row = CType(Me.NewRow,vsp_Select印品紙重磅數Row)
            Dim columnValuesArray() As Object = New Object() {PP序號, 品名, 計價參考, 參考序號, 倍率金額, 預設廠商, 紙重, 磅數}
            rowvsp_Select印品紙重磅數Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsp_Select印品紙重磅數Row)
            Return rowvsp_Select印品紙重磅數Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPP序號(ByVal PP序號 As Integer) As vsp_Select印品紙重磅數Row
            Return CType(Me.Rows.Find(New Object() {PP序號}),vsp_Select印品紙重磅數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsp_Select印品紙重磅數DataTable = CType(MyBase.Clone,vsp_Select印品紙重磅數DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsp_Select印品紙重磅數DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.column品名 = MyBase.Columns("品名")
            Me.column計價參考 = MyBase.Columns("計價參考")
            Me.column參考序號 = MyBase.Columns("參考序號")
            Me.column倍率金額 = MyBase.Columns("倍率金額")
            Me.column預設廠商 = MyBase.Columns("預設廠商")
            Me.column紙重 = MyBase.Columns("紙重")
            Me.column磅數 = MyBase.Columns("磅數")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.column品名 = New Global.System.Data.DataColumn("品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品名)
            Me.column計價參考 = New Global.System.Data.DataColumn("計價參考", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計價參考)
            Me.column參考序號 = New Global.System.Data.DataColumn("參考序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column參考序號)
            Me.column倍率金額 = New Global.System.Data.DataColumn("倍率金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column倍率金額)
            Me.column預設廠商 = New Global.System.Data.DataColumn("預設廠商", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預設廠商)
            Me.column紙重 = New Global.System.Data.DataColumn("紙重", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙重)
            Me.column磅數 = New Global.System.Data.DataColumn("磅數", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPP序號}, true))
            Me.columnPP序號.AllowDBNull = false
            Me.columnPP序號.Unique = true
            Me.column品名.ReadOnly = true
            Me.column品名.MaxLength = 2147483647
            Me.column計價參考.AllowDBNull = false
            Me.column預設廠商.MaxLength = 8
            Me.column紙重.ReadOnly = true
            Me.column磅數.ReadOnly = true
            Me.column磅數.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newvsp_Select印品紙重磅數Row() As vsp_Select印品紙重磅數Row
            Return CType(Me.NewRow,vsp_Select印品紙重磅數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsp_Select印品紙重磅數Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsp_Select印品紙重磅數Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsp_Select印品紙重磅數RowChangedEvent) Is Nothing) Then
                RaiseEvent vsp_Select印品紙重磅數RowChanged(Me, New vsp_Select印品紙重磅數RowChangeEvent(CType(e.Row,vsp_Select印品紙重磅數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsp_Select印品紙重磅數RowChangingEvent) Is Nothing) Then
                RaiseEvent vsp_Select印品紙重磅數RowChanging(Me, New vsp_Select印品紙重磅數RowChangeEvent(CType(e.Row,vsp_Select印品紙重磅數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsp_Select印品紙重磅數RowDeletedEvent) Is Nothing) Then
                RaiseEvent vsp_Select印品紙重磅數RowDeleted(Me, New vsp_Select印品紙重磅數RowChangeEvent(CType(e.Row,vsp_Select印品紙重磅數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsp_Select印品紙重磅數RowDeletingEvent) Is Nothing) Then
                RaiseEvent vsp_Select印品紙重磅數RowDeleting(Me, New vsp_Select印品紙重磅數RowChangeEvent(CType(e.Row,vsp_Select印品紙重磅數Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removevsp_Select印品紙重磅數Row(ByVal row As vsp_Select印品紙重磅數Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
