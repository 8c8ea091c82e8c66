Option Strict Off
Option Explicit On

Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B4A印刷牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B4A印刷牌價Row)
        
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
        Public ReadOnly Property 製程序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紙張厚薄Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紙張厚薄
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 付印規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column付印規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計價基數Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計價基數
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 每令售價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column每令售價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 自訂牌價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自訂牌價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本價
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B4A印刷牌價Row
            Get
                Return CType(Me.Rows(index),B4A印刷牌價Row)
            End Get
        End Property
        
        Public Event B4A印刷牌價RowChanging As B4A印刷牌價RowChangeEventHandler
        
        Public Event B4A印刷牌價RowChanged As B4A印刷牌價RowChangeEventHandler
        
        Public Event B4A印刷牌價RowDeleting As B4A印刷牌價RowChangeEventHandler
        
        Public Event B4A印刷牌價RowDeleted As B4A印刷牌價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB4A印刷牌價Row(ByVal row As B4A印刷牌價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4A印刷牌價Row(ByVal parentB0A製程科目RowByFK_B4A印刷牌價_B0A製程科目 As B0A製程科目Row, ByVal 紙張厚薄 As Byte, ByVal 付印規格 As String, ByVal 計價基數 As Integer, ByVal 每令售價 As Integer, ByVal 基本量 As Integer, ByVal 自訂牌價 As String, ByVal 成本價 As Decimal) As B4A印刷牌價Row
            Dim rowB4A印刷牌價Row As B4A印刷牌價Row = CType(Me.NewRow,B4A印刷牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 紙張厚薄, 付印規格, 計價基數, 每令售價, 基本量, 自訂牌價, 成本價}
            If (Not (parentB0A製程科目RowByFK_B4A印刷牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B4A印刷牌價_B0A製程科目(0)
            End If
            rowB4A印刷牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4A印刷牌價Row)
            Return rowB4A印刷牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB4A印刷牌價Row(ByVal parentB0A製程科目RowByFK_B4A印刷牌價_B0A製程科目 As B0A製程科目Row, ByVal 紙張厚薄 As Byte, ByVal 付印規格 As String, ByVal 計價基數 As Integer, ByVal 每令售價 As Integer, ByVal 基本量 As Integer, ByVal 自訂牌價 As String) As B4A印刷牌價Row
            Dim rowB4A印刷牌價Row As B4A印刷牌價Row = CType(Me.NewRow,B4A印刷牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 紙張厚薄, 付印規格, 計價基數, 每令售價, 基本量, 自訂牌價, Nothing}
            If (Not (parentB0A製程科目RowByFK_B4A印刷牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B4A印刷牌價_B0A製程科目(0)
            End If
            rowB4A印刷牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB4A印刷牌價Row)
            Return rowB4A印刷牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy印刷序號(ByVal 印刷序號 As Integer) As B4A印刷牌價Row
            Return CType(Me.Rows.Find(New Object() {印刷序號}),B4A印刷牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B4A印刷牌價DataTable = CType(MyBase.Clone,B4A印刷牌價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B4A印刷牌價DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column印刷序號 = Me.Columns("印刷序號")
            Me.column製程序號 = Me.Columns("製程序號")
            Me.column紙張厚薄 = Me.Columns("紙張厚薄")
            Me.column付印規格 = Me.Columns("付印規格")
            Me.column計價基數 = Me.Columns("計價基數")
            Me.column每令售價 = Me.Columns("每令售價")
            Me.column基本量 = Me.Columns("基本量")
            Me.column自訂牌價 = Me.Columns("自訂牌價")
            Me.column成本價 = Me.Columns("成本價")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column印刷序號 = New Global.System.Data.DataColumn("印刷序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column印刷序號)
            Me.column製程序號 = New Global.System.Data.DataColumn("製程序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column製程序號)
            Me.column紙張厚薄 = New Global.System.Data.DataColumn("紙張厚薄", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column紙張厚薄)
            Me.column付印規格 = New Global.System.Data.DataColumn("付印規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column付印規格)
            Me.column計價基數 = New Global.System.Data.DataColumn("計價基數", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column計價基數)
            Me.column每令售價 = New Global.System.Data.DataColumn("每令售價", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column每令售價)
            Me.column基本量 = New Global.System.Data.DataColumn("基本量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column基本量)
            Me.column自訂牌價 = New Global.System.Data.DataColumn("自訂牌價", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column自訂牌價)
            Me.column成本價 = New Global.System.Data.DataColumn("成本價", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column成本價)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column印刷序號}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("B4A印刷牌價Key1", New Global.System.Data.DataColumn() {Me.column製程序號, Me.column紙張厚薄, Me.column付印規格}, false))
            Me.column印刷序號.AutoIncrement = true
            Me.column印刷序號.AutoIncrementStep = -1
            Me.column印刷序號.AllowDBNull = false
            Me.column印刷序號.ReadOnly = true
            Me.column印刷序號.Unique = true
            Me.column製程序號.AllowDBNull = false
            Me.column紙張厚薄.AllowDBNull = false
            Me.column付印規格.MaxLength = 14
            Me.column計價基數.AllowDBNull = false
            Me.column每令售價.AllowDBNull = false
            Me.column基本量.AllowDBNull = false
            Me.column成本價.ReadOnly = true
            Me.column成本價.Caption = "成本"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB4A印刷牌價Row() As B4A印刷牌價Row
            Return CType(Me.NewRow,B4A印刷牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B4A印刷牌價Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B4A印刷牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.成本價Column.Expression = "max(child(BXC_B4A).成本價)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B4A印刷牌價RowChangedEvent) Is Nothing) Then
                RaiseEvent B4A印刷牌價RowChanged(Me, New B4A印刷牌價RowChangeEvent(CType(e.Row,B4A印刷牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B4A印刷牌價RowChangingEvent) Is Nothing) Then
                RaiseEvent B4A印刷牌價RowChanging(Me, New B4A印刷牌價RowChangeEvent(CType(e.Row,B4A印刷牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B4A印刷牌價RowDeletedEvent) Is Nothing) Then
                RaiseEvent B4A印刷牌價RowDeleted(Me, New B4A印刷牌價RowChangeEvent(CType(e.Row,B4A印刷牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B4A印刷牌價RowDeletingEvent) Is Nothing) Then
                RaiseEvent B4A印刷牌價RowDeleting(Me, New B4A印刷牌價RowChangeEvent(CType(e.Row,B4A印刷牌價Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB4A印刷牌價Row(ByVal row As B4A印刷牌價Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ds價目 = New Ds價目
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
            attribute2.FixedValue = "B4A印刷牌價DataTable"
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
    Partial Public Class B5A裝訂牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B5A裝訂牌價Row)
        
        Private column裝訂序號 As Global.System.Data.DataColumn
        
        Private column製程序號 As Global.System.Data.DataColumn
        
        Private column裝訂方式 As Global.System.Data.DataColumn
        
        Private column裝訂紙類 As Global.System.Data.DataColumn
        
        Private column每台售價 As Global.System.Data.DataColumn
        
        Private column基本價 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column成本價 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "B5A裝訂牌價"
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
        Public ReadOnly Property 裝訂序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column裝訂序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 裝訂方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column裝訂方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 裝訂紙類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column裝訂紙類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 每台售價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column每台售價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成本價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成本價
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B5A裝訂牌價Row
            Get
                Return CType(Me.Rows(index),B5A裝訂牌價Row)
            End Get
        End Property
        
        Public Event B5A裝訂牌價RowChanging As B5A裝訂牌價RowChangeEventHandler
        
        Public Event B5A裝訂牌價RowChanged As B5A裝訂牌價RowChangeEventHandler
        
        Public Event B5A裝訂牌價RowDeleting As B5A裝訂牌價RowChangeEventHandler
        
        Public Event B5A裝訂牌價RowDeleted As B5A裝訂牌價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB5A裝訂牌價Row(ByVal row As B5A裝訂牌價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB5A裝訂牌價Row(ByVal parentB0A製程科目RowByFK_B5A裝訂牌價_B0A製程科目 As B0A製程科目Row, ByVal 裝訂方式 As String, ByVal 裝訂紙類 As Byte, ByVal 每台售價 As Decimal, ByVal 基本價 As Integer, ByVal 順序 As Integer, ByVal 成本價 As Decimal) As B5A裝訂牌價Row
            Dim rowB5A裝訂牌價Row As B5A裝訂牌價Row = CType(Me.NewRow,B5A裝訂牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 裝訂方式, 裝訂紙類, 每台售價, 基本價, 順序, 成本價}
            If (Not (parentB0A製程科目RowByFK_B5A裝訂牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B5A裝訂牌價_B0A製程科目(0)
            End If
            rowB5A裝訂牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB5A裝訂牌價Row)
            Return rowB5A裝訂牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB5A裝訂牌價Row(ByVal parentB0A製程科目RowByFK_B5A裝訂牌價_B0A製程科目 As B0A製程科目Row, ByVal 裝訂方式 As String, ByVal 裝訂紙類 As Byte, ByVal 每台售價 As Decimal, ByVal 基本價 As Integer, ByVal 順序 As Integer) As B5A裝訂牌價Row
            Dim rowB5A裝訂牌價Row As B5A裝訂牌價Row = CType(Me.NewRow,B5A裝訂牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 裝訂方式, 裝訂紙類, 每台售價, 基本價, 順序, Nothing}
            If (Not (parentB0A製程科目RowByFK_B5A裝訂牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B5A裝訂牌價_B0A製程科目(0)
            End If
            rowB5A裝訂牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB5A裝訂牌價Row)
            Return rowB5A裝訂牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy裝訂序號(ByVal 裝訂序號 As Integer) As B5A裝訂牌價Row
            Return CType(Me.Rows.Find(New Object() {裝訂序號}),B5A裝訂牌價Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B5A裝訂牌價DataTable = CType(MyBase.Clone,B5A裝訂牌價DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B5A裝訂牌價DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column裝訂序號 = Me.Columns("裝訂序號")
            Me.column製程序號 = Me.Columns("製程序號")
            Me.column裝訂方式 = Me.Columns("裝訂方式")
            Me.column裝訂紙類 = Me.Columns("裝訂紙類")
            Me.column每台售價 = Me.Columns("每台售價")
            Me.column基本價 = Me.Columns("基本價")
            Me.column順序 = Me.Columns("順序")
            Me.column成本價 = Me.Columns("成本價")
        End Sub
        
    End Class
    
End Class
