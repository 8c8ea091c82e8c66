Option Strict Off
Option Explicit On

Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Partial Public Class X04職務DataTable
        Inherits Global.System.Data.TypedTableBase(Of X04職務Row)
        
        Public Event X04職務RowChanging As X04職務RowChangeEventHandler
        
        Public Event X04職務RowChanged As X04職務RowChangeEventHandler
        
        Public Event X04職務RowDeleting As X04職務RowChangeEventHandler
        
        Public Event X04職務RowDeleted As X04職務RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 順序Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順序
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 部門Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部門
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As X04職務Row
            Get
                Return CType(Me.Rows(index),X04職務Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddX04職務Row(ByVal row As X04職務Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddX04職務Row(ByVal 職務 As Byte, ByVal 人事序號 As Integer, ByVal 順序 As Integer, ByVal 代號 As String, ByVal 姓名 As String, ByVal 部門 As String) As X04職務Row
            Dim rowX04職務Row As X04職務Row = CType(Me.NewRow,X04職務Row)
            Dim columnValuesArray() As Object = New Object() {職務, 人事序號, 順序, 代號, 姓名, 部門}
            rowX04職務Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX04職務Row)
            Return rowX04職務Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy職務人事序號(ByVal 職務 As Byte, ByVal 人事序號 As Integer) As X04職務Row
            Return CType(Me.Rows.Find(New Object() {職務, 人事序號}),X04職務Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X04職務DataTable = CType(MyBase.Clone,X04職務DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X04職務DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column職務 = MyBase.Columns("職務")
            Me.column人事序號 = MyBase.Columns("人事序號")
            Me.column順序 = MyBase.Columns("順序")
            Me.column代號 = MyBase.Columns("代號")
            Me.column姓名 = MyBase.Columns("姓名")
            Me.column部門 = MyBase.Columns("部門")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column職務 = New Global.System.Data.DataColumn("職務", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column職務)
            Me.column人事序號 = New Global.System.Data.DataColumn("人事序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column人事序號)
            Me.column順序 = New Global.System.Data.DataColumn("順序", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順序)
            Me.column代號 = New Global.System.Data.DataColumn("代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代號)
            Me.column姓名 = New Global.System.Data.DataColumn("姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column姓名)
            Me.column部門 = New Global.System.Data.DataColumn("部門", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column職務, Me.column人事序號}, true))
            Me.column職務.AllowDBNull = false
            Me.column人事序號.AllowDBNull = false
            Me.column順序.AllowDBNull = false
            Me.column代號.AllowDBNull = false
            Me.column代號.MaxLength = 8
            Me.column姓名.AllowDBNull = false
            Me.column姓名.MaxLength = 12
            Me.column部門.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewX04職務Row() As X04職務Row
            Return CType(Me.NewRow,X04職務Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X04職務Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X04職務Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X04職務RowChangedEvent) Is Nothing) Then
                RaiseEvent X04職務RowChanged(Me, New X04職務RowChangeEvent(CType(e.Row,X04職務Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X04職務RowChangingEvent) Is Nothing) Then
                RaiseEvent X04職務RowChanging(Me, New X04職務RowChangeEvent(CType(e.Row,X04職務Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X04職務RowDeletedEvent) Is Nothing) Then
                RaiseEvent X04職務RowDeleted(Me, New X04職務RowChangeEvent(CType(e.Row,X04職務Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X04職務RowDeletingEvent) Is Nothing) Then
                RaiseEvent X04職務RowDeleting(Me, New X04職務RowChangeEvent(CType(e.Row,X04職務Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveX04職務Row(ByVal row As X04職務Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "X04職務DataTable"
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
    Partial Public Class 大圖標示DataTable
        Inherits Global.System.Data.TypedTableBase(Of 大圖標示Row)
        
        Private column出貨標示 As Global.System.Data.DataColumn
        
        Private columnColorR As Global.System.Data.DataColumn
        
        Private columnColorG As Global.System.Data.DataColumn
        
        Private columnColorB As Global.System.Data.DataColumn
        
        Private columnBColorR As Global.System.Data.DataColumn
        
        Private columnBColorG As Global.System.Data.DataColumn
        
        Private columnBColorB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "大圖標示"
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
        Public ReadOnly Property 出貨標示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出貨標示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BColorRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBColorR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BColorGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBColorG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BColorBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBColorB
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 大圖標示Row
            Get
                Return CType(Me.Rows(index),大圖標示Row)
            End Get
        End Property
        
        Public Event 大圖標示RowChanging As 大圖標示RowChangeEventHandler
        
        Public Event 大圖標示RowChanged As 大圖標示RowChangeEventHandler
        
        Public Event 大圖標示RowDeleting As 大圖標示RowChangeEventHandler
        
        Public Event 大圖標示RowDeleted As 大圖標示RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add大圖標示Row(ByVal row As 大圖標示Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add大圖標示Row(ByVal 出貨標示 As String, ByVal ColorR As Byte, ByVal ColorG As Byte, ByVal ColorB As Byte, ByVal BColorR As Byte, ByVal BColorG As Byte, ByVal BColorB As Byte) As 大圖標示Row
            Dim r大圖標示Row As 大圖標示Row = CType(Me.NewRow,大圖標示Row)
            Dim columnValuesArray() As Object = New Object() {出貨標示, ColorR, ColorG, ColorB, BColorR, BColorG, BColorB}
            r大圖標示Row.ItemArray = columnValuesArray
            Me.Rows.Add(r大圖標示Row)
            Return r大圖標示Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy出貨標示(ByVal 出貨標示 As String) As 大圖標示Row
            Return CType(Me.Rows.Find(New Object() {出貨標示}),大圖標示Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 大圖標示DataTable = CType(MyBase.Clone,大圖標示DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 大圖標示DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column出貨標示 = MyBase.Columns("出貨標示")
            Me.columnColorR = MyBase.Columns("ColorR")
            Me.columnColorG = MyBase.Columns("ColorG")
            Me.columnColorB = MyBase.Columns("ColorB")
            Me.columnBColorR = MyBase.Columns("BColorR")
            Me.columnBColorG = MyBase.Columns("BColorG")
            Me.columnBColorB = MyBase.Columns("BColorB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column出貨標示 = New Global.System.Data.DataColumn("出貨標示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出貨標示)
            Me.columnColorR = New Global.System.Data.DataColumn("ColorR", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorR)
            Me.columnColorG = New Global.System.Data.DataColumn("ColorG", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorG)
            Me.columnColorB = New Global.System.Data.DataColumn("ColorB", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorB)
            Me.columnBColorR = New Global.System.Data.DataColumn("BColorR", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBColorR)
            Me.columnBColorG = New Global.System.Data.DataColumn("BColorG", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBColorG)
            Me.columnBColorB = New Global.System.Data.DataColumn("BColorB", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBColorB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column出貨標示}, true))
            Me.column出貨標示.AllowDBNull = false
            Me.column出貨標示.Unique = true
            Me.column出貨標示.MaxLength = 30
            Me.columnColorR.AllowDBNull = false
            Me.columnColorG.AllowDBNull = false
            Me.columnColorB.AllowDBNull = false
            Me.columnBColorR.AllowDBNull = false
            Me.columnBColorG.AllowDBNull = false
            Me.columnBColorB.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New大圖標示Row() As 大圖標示Row
            Return CType(Me.NewRow,大圖標示Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 大圖標示Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(大圖標示Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.大圖標示RowChangedEvent) Is Nothing) Then
                RaiseEvent 大圖標示RowChanged(Me, New 大圖標示RowChangeEvent(CType(e.Row,大圖標示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.大圖標示RowChangingEvent) Is Nothing) Then
                RaiseEvent 大圖標示RowChanging(Me, New 大圖標示RowChangeEvent(CType(e.Row,大圖標示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.大圖標示RowDeletedEvent) Is Nothing) Then
                RaiseEvent 大圖標示RowDeleted(Me, New 大圖標示RowChangeEvent(CType(e.Row,大圖標示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.大圖標示RowDeletingEvent) Is Nothing) Then
                RaiseEvent 大圖標示RowDeleting(Me, New 大圖標示RowChangeEvent(CType(e.Row,大圖標示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove大圖標示Row(ByVal row As 大圖標示Row)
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
            attribute2.FixedValue = "大圖標示DataTable"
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
    Partial Public Class 印刷方式DataTable
        Inherits Global.System.Data.TypedTableBase(Of 印刷方式Row)
        
        Private column序 As Global.System.Data.DataColumn
        
        Private column印刷名稱 As Global.System.Data.DataColumn
        
        Private column印刷方式 As Global.System.Data.DataColumn
        
        Private column順序 As Global.System.Data.DataColumn
        
        Private column前版數 As Global.System.Data.DataColumn
        
        Private column後版數 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "印刷方式"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event 印刷方式RowChanging As 印刷方式RowChangeEventHandler
        
        Public Event 印刷方式RowChanged As 印刷方式RowChangeEventHandler
        
        Public Event 印刷方式RowDeleting As 印刷方式RowChangeEventHandler
        
        Public Event 印刷方式RowDeleted As 印刷方式RowChangeEventHandler
        
    End Class
    
End Class
