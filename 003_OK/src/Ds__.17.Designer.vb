Option Strict Off
Option Explicit On

Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B2A面積牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B2A面積牌價Row)
        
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
            attribute2.FixedValue = "B2A面積牌價DataTable"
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
    '''表示 B3A紙張牌價 DataTable 的強型別表格。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class B3A紙張牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B3A紙張牌價Row)
        
        Private column紙張序號 As Global.System.Data.DataColumn
        
        Private column製程序號 As Global.System.Data.DataColumn
        
        Private column磅數 As Global.System.Data.DataColumn
        
        Private column紙別名稱 As Global.System.Data.DataColumn
        
        Private column來紙規格 As Global.System.Data.DataColumn
        
        Private column來紙尺寸 As Global.System.Data.DataColumn
        
        Private column裝訂紙類 As Global.System.Data.DataColumn
        
        Private column條數 As Global.System.Data.DataColumn
        
        Private column基重 As Global.System.Data.DataColumn
        
        Private column令重 As Global.System.Data.DataColumn
        
        Private column價別 As Global.System.Data.DataColumn
        
        Private column單價 As Global.System.Data.DataColumn
        
        Private column牌價 As Global.System.Data.DataColumn
        
        Private column折扣比 As Global.System.Data.DataColumn
        
        Private column成本單價 As Global.System.Data.DataColumn
        
        Private column成本折扣 As Global.System.Data.DataColumn
        
        Private column成本備註 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B3A紙張牌價"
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
        Public ReadOnly Property 紙張序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙張序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 磅數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column磅數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙別名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙別名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 來紙規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column來紙規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 來紙尺寸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column來紙尺寸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 裝訂紙類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column裝訂紙類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 條數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column條數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基重Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基重
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 令重Column() As Global.System.Data.DataColumn
            Get
                Return Me.column令重
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 價別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column價別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 牌價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column牌價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 折扣比Column() As Global.System.Data.DataColumn
            Get
                Return Me.column折扣比
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本折扣Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本折扣
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本備註Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本備註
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B3A紙張牌價Row
            Get
                Return CType(Me.Rows(index),B3A紙張牌價Row)
            End Get
        End Property
        
        Public Event B3A紙張牌價RowChanging As B3A紙張牌價RowChangeEventHandler
        
        Public Event B3A紙張牌價RowChanged As B3A紙張牌價RowChangeEventHandler
        
        Public Event B3A紙張牌價RowDeleting As B3A紙張牌價RowChangeEventHandler
        
        Public Event B3A紙張牌價RowDeleted As B3A紙張牌價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB3A紙張牌價Row(ByVal row As B3A紙張牌價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB3A紙張牌價Row(ByVal parentB0A製程科目RowByFK_B3A紙張牌價_B0A製程科目 As B0A製程科目Row, ByVal 磅數 As String, ByVal 紙別名稱 As String, ByVal 來紙規格 As String, ByVal 來紙尺寸 As String, ByVal 裝訂紙類 As Byte, ByVal 條數 As Decimal, ByVal 基重 As String, ByVal 令重 As Decimal, ByVal 價別 As Byte, ByVal 單價 As Decimal, ByVal 牌價 As Decimal, ByVal 折扣比 As Integer, ByVal 成本單價 As Decimal, ByVal 成本折扣 As Integer, ByVal 成本備註 As String) As B3A紙張牌價Row
            Dim rowB3A紙張牌價Row As B3A紙張牌價Row = CType(Me.NewRow,B3A紙張牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 磅數, 紙別名稱, 來紙規格, 來紙尺寸, 裝訂紙類, 條數, 基重, 令重, 價別, 單價, 牌價, 折扣比, 成本單價, 成本折扣, 成本備註}
            If (Not (parentB0A製程科目RowByFK_B3A紙張牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B3A紙張牌價_B0A製程科目(0)
            End If
            rowB3A紙張牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB3A紙張牌價Row)
            Return rowB3A紙張牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB3A紙張牌價Row(ByVal parentB0A製程科目RowByFK_B3A紙張牌價_B0A製程科目 As B0A製程科目Row, ByVal 磅數 As String, ByVal 紙別名稱 As String, ByVal 來紙規格 As String, ByVal 來紙尺寸 As String, ByVal 裝訂紙類 As Byte, ByVal 條數 As Decimal, ByVal 基重 As String, ByVal 令重 As Decimal, ByVal 價別 As Byte, ByVal 單價 As Decimal, ByVal 折扣比 As Integer) As B3A紙張牌價Row
            Dim rowB3A紙張牌價Row As B3A紙張牌價Row = CType(Me.NewRow,B3A紙張牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 磅數, 紙別名稱, 來紙規格, 來紙尺寸, 裝訂紙類, 條數, 基重, 令重, 價別, 單價, Nothing, 折扣比, Nothing, Nothing, Nothing}
            If (Not (parentB0A製程科目RowByFK_B3A紙張牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B3A紙張牌價_B0A製程科目(0)
            End If
            rowB3A紙張牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB3A紙張牌價Row)
            Return rowB3A紙張牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy紙張序號(ByVal 紙張序號 As Integer) As B3A紙張牌價Row
            Return CType(Me.Rows.Find(New Object() {紙張序號}),B3A紙張牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B3A紙張牌價DataTable = CType(MyBase.Clone,B3A紙張牌價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B3A紙張牌價DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column紙張序號 = MyBase.Columns("紙張序號")
            Me.column製程序號 = MyBase.Columns("製程序號")
            Me.column磅數 = MyBase.Columns("磅數")
            Me.column紙別名稱 = MyBase.Columns("紙別名稱")
            Me.column來紙規格 = MyBase.Columns("來紙規格")
            Me.column來紙尺寸 = MyBase.Columns("來紙尺寸")
            Me.column裝訂紙類 = MyBase.Columns("裝訂紙類")
            Me.column條數 = MyBase.Columns("條數")
            Me.column基重 = MyBase.Columns("基重")
            Me.column令重 = MyBase.Columns("令重")
            Me.column價別 = MyBase.Columns("價別")
            Me.column單價 = MyBase.Columns("單價")
            Me.column牌價 = MyBase.Columns("牌價")
            Me.column折扣比 = MyBase.Columns("折扣比")
            Me.column成本單價 = MyBase.Columns("成本單價")
            Me.column成本折扣 = MyBase.Columns("成本折扣")
            Me.column成本備註 = MyBase.Columns("成本備註")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column紙張序號 = New Global.System.Data.DataColumn("紙張序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙張序號)
            Me.column製程序號 = New Global.System.Data.DataColumn("製程序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製程序號)
            Me.column磅數 = New Global.System.Data.DataColumn("磅數", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column磅數)
            Me.column紙別名稱 = New Global.System.Data.DataColumn("紙別名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紙別名稱)
            Me.column來紙規格 = New Global.System.Data.DataColumn("來紙規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column來紙規格)
            Me.column來紙尺寸 = New Global.System.Data.DataColumn("來紙尺寸", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column來紙尺寸)
            Me.column裝訂紙類 = New Global.System.Data.DataColumn("裝訂紙類", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column裝訂紙類)
            Me.column條數 = New Global.System.Data.DataColumn("條數", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column條數)
            Me.column基重 = New Global.System.Data.DataColumn("基重", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基重)
            Me.column令重 = New Global.System.Data.DataColumn("令重", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column令重)
            Me.column價別 = New Global.System.Data.DataColumn("價別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column價別)
            Me.column單價 = New Global.System.Data.DataColumn("單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column單價)
            Me.column牌價 = New Global.System.Data.DataColumn("牌價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價)
            Me.column折扣比 = New Global.System.Data.DataColumn("折扣比", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column折扣比)
            Me.column成本單價 = New Global.System.Data.DataColumn("成本單價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本單價)
            Me.column成本折扣 = New Global.System.Data.DataColumn("成本折扣", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本折扣)
            Me.column成本備註 = New Global.System.Data.DataColumn("成本備註", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成本備註)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column紙張序號}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("B3A紙張牌價Key1", New Global.System.Data.DataColumn() {Me.column製程序號, Me.column磅數, Me.column紙別名稱, Me.column來紙規格, Me.column裝訂紙類}, false))
            Me.column紙張序號.AutoIncrement = true
            Me.column紙張序號.AutoIncrementStep = -1
            Me.column紙張序號.AllowDBNull = false
            Me.column紙張序號.ReadOnly = true
            Me.column紙張序號.Unique = true
            Me.column製程序號.AllowDBNull = false
            Me.column磅數.MaxLength = 8
            Me.column紙別名稱.MaxLength = 14
            Me.column來紙規格.MaxLength = 14
            Me.column來紙尺寸.MaxLength = 18
            Me.column裝訂紙類.AllowDBNull = false
            Me.column條數.AllowDBNull = false
            Me.column基重.MaxLength = 8
            Me.column令重.AllowDBNull = false
            Me.column價別.AllowDBNull = false
            Me.column單價.AllowDBNull = false
            Me.column牌價.ReadOnly = true
            Me.column折扣比.AllowDBNull = false
            Me.column成本單價.ReadOnly = true
            Me.column成本折扣.ReadOnly = true
            Me.column成本備註.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB3A紙張牌價Row() As B3A紙張牌價Row
            Return CType(Me.NewRow,B3A紙張牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B3A紙張牌價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B3A紙張牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.牌價Column.Expression = "iif(價別=0,convert(單價*令重,'System.Int32'),單價)"
            Me.成本單價Column.Expression = "isnull(sum(child(BXD紙張成本_B3A紙張牌價).單價),0)"
            Me.成本折扣Column.Expression = "isnull(sum(child(BXD紙張成本_B3A紙張牌價).折扣比),0)"
            Me.成本備註Column.Expression = "isnull(max(child(BXD紙張成本_B3A紙張牌價).備註),'')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B3A紙張牌價RowChangedEvent) Is Nothing) Then
                RaiseEvent B3A紙張牌價RowChanged(Me, New B3A紙張牌價RowChangeEvent(CType(e.Row,B3A紙張牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B3A紙張牌價RowChangingEvent) Is Nothing) Then
                RaiseEvent B3A紙張牌價RowChanging(Me, New B3A紙張牌價RowChangeEvent(CType(e.Row,B3A紙張牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B3A紙張牌價RowDeletedEvent) Is Nothing) Then
                RaiseEvent B3A紙張牌價RowDeleted(Me, New B3A紙張牌價RowChangeEvent(CType(e.Row,B3A紙張牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B3A紙張牌價RowDeletingEvent) Is Nothing) Then
                RaiseEvent B3A紙張牌價RowDeleting(Me, New B3A紙張牌價RowChangeEvent(CType(e.Row,B3A紙張牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB3A紙張牌價Row(ByVal row As B3A紙張牌價Row)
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
            attribute2.FixedValue = "B3A紙張牌價DataTable"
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
    '''表示 B4A印刷牌價 DataTable 的強型別表格。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class B4A印刷牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4A印刷牌價Row)
        
        Private column印刷序號 As Global.System.Data.DataColumn
        
        Private column製程序號 As Global.System.Data.DataColumn
        
        Private column紙張厚薄 As Global.System.Data.DataColumn
        
        Private column付印規格 As Global.System.Data.DataColumn
        
        Private column計價基數 As Global.System.Data.DataColumn
        
        Private column每令售價 As Global.System.Data.DataColumn
        
        Private column基本量 As Global.System.Data.DataColumn
        
        Private column自訂牌價 As Global.System.Data.DataColumn
        
        Private column成本價 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B4A印刷牌價"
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
        
    End Class
    
End Class
