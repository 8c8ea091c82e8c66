Option Strict Off
Option Explicit On

Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Partial Public Class X11客戶DataTable
        Inherits Global.System.Data.TypedTableBase(Of X11客戶Row)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddX11客戶Row(ByVal row As X11客戶Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddX11客戶Row(ByVal 客戶代號 As String, ByVal 客戶簡稱 As String, ByVal 客戶分類 As String, ByVal 接洽人員 As String, ByVal 營業稅別 As Byte, ByVal 客戶等級 As Byte, ByVal 等級代碼 As String, ByVal 等級名稱 As String, ByVal 結帳方式 As Byte, ByVal 結帳日 As Byte, ByVal 不印單價 As Boolean, ByVal 暫停交易 As Date, ByVal 牌價等級 As String, ByVal 帳款幣別 As Byte) As X11客戶Row
            Dim rowX11客戶Row As X11客戶Row = CType(Me.NewRow, X11客戶Row)
            Dim columnValuesArray() As Object = New Object() {客戶代號, 客戶簡稱, 客戶分類, 接洽人員, 營業稅別, 客戶等級, 等級代碼, 等級名稱, 結帳方式, 結帳日, 不印單價, 暫停交易, 牌價等級, 帳款幣別}
            rowX11客戶Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX11客戶Row)
            Return rowX11客戶Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy客戶代號(ByVal 客戶代號 As String) As X11客戶Row
            Return CType(Me.Rows.Find(New Object() {客戶代號}), X11客戶Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X11客戶DataTable = CType(MyBase.Clone, X11客戶DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X11客戶DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column客戶代號 = MyBase.Columns("客戶代號")
            Me.column客戶簡稱 = MyBase.Columns("客戶簡稱")
            Me.column客戶分類 = MyBase.Columns("客戶分類")
            Me.column接洽人員 = MyBase.Columns("接洽人員")
            Me.column營業稅別 = MyBase.Columns("營業稅別")
            Me.column客戶等級 = MyBase.Columns("客戶等級")
            Me.column等級代碼 = MyBase.Columns("等級代碼")
            Me.column等級名稱 = MyBase.Columns("等級名稱")
            Me.column結帳方式 = MyBase.Columns("結帳方式")
            Me.column結帳日 = MyBase.Columns("結帳日")
            Me.column不印單價 = MyBase.Columns("不印單價")
            Me.column暫停交易 = MyBase.Columns("暫停交易")
            Me.column牌價等級 = MyBase.Columns("牌價等級")
            Me.column帳款幣別 = MyBase.Columns("帳款幣別")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column客戶代號 = New Global.System.Data.DataColumn("客戶代號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶代號)
            Me.column客戶簡稱 = New Global.System.Data.DataColumn("客戶簡稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶簡稱)
            Me.column客戶分類 = New Global.System.Data.DataColumn("客戶分類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶分類)
            Me.column接洽人員 = New Global.System.Data.DataColumn("接洽人員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接洽人員)
            Me.column營業稅別 = New Global.System.Data.DataColumn("營業稅別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column營業稅別)
            Me.column客戶等級 = New Global.System.Data.DataColumn("客戶等級", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column客戶等級)
            Me.column等級代碼 = New Global.System.Data.DataColumn("等級代碼", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級代碼)
            Me.column等級名稱 = New Global.System.Data.DataColumn("等級名稱", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級名稱)
            Me.column結帳方式 = New Global.System.Data.DataColumn("結帳方式", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column結帳方式)
            Me.column結帳日 = New Global.System.Data.DataColumn("結帳日", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column結帳日)
            Me.column不印單價 = New Global.System.Data.DataColumn("不印單價", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不印單價)
            Me.column暫停交易 = New Global.System.Data.DataColumn("暫停交易", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暫停交易)
            Me.column牌價等級 = New Global.System.Data.DataColumn("牌價等級", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌價等級)
            Me.column帳款幣別 = New Global.System.Data.DataColumn("帳款幣別", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳款幣別)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column客戶代號}, true))
            Me.column客戶代號.AllowDBNull = false
            Me.column客戶代號.Unique = true
            Me.column客戶代號.MaxLength = 8
            Me.column客戶簡稱.AllowDBNull = false
            Me.column客戶簡稱.MaxLength = 12
            Me.column客戶分類.MaxLength = 8
            Me.column接洽人員.MaxLength = 2147483647
            Me.column營業稅別.AllowDBNull = false
            Me.column客戶等級.AllowDBNull = false
            Me.column等級代碼.MaxLength = 4
            Me.column等級名稱.MaxLength = 8
            Me.column結帳方式.AllowDBNull = false
            Me.column結帳日.AllowDBNull = false
            Me.column不印單價.AllowDBNull = false
            Me.column牌價等級.MaxLength = 8
            Me.column帳款幣別.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewX11客戶Row() As X11客戶Row
            Return CType(Me.NewRow, X11客戶Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X11客戶Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X11客戶Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X11客戶RowChangedEvent) Is Nothing) Then
                RaiseEvent X11客戶RowChanged(Me, New X11客戶RowChangeEvent(CType(e.Row, X11客戶Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X11客戶RowChangingEvent) Is Nothing) Then
                RaiseEvent X11客戶RowChanging(Me, New X11客戶RowChangeEvent(CType(e.Row, X11客戶Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X11客戶RowDeletedEvent) Is Nothing) Then
                RaiseEvent X11客戶RowDeleted(Me, New X11客戶RowChangeEvent(CType(e.Row, X11客戶Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X11客戶RowDeletingEvent) Is Nothing) Then
                RaiseEvent X11客戶RowDeleting(Me, New X11客戶RowChangeEvent(CType(e.Row, X11客戶Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveX11客戶Row(ByVal row As X11客戶Row)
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
            attribute2.FixedValue = "X11客戶DataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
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
    Partial Public Class X32鄉鎮DataTable
        Inherits Global.System.Data.TypedTableBase(Of X32鄉鎮Row)

        Private column郵遞區號 As Global.System.Data.DataColumn

        Private column縣市 As Global.System.Data.DataColumn

        Private column鄉鎮 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X32鄉鎮"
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
        Public ReadOnly Property 郵遞區號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵遞區號
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 縣市Column() As Global.System.Data.DataColumn
            Get
                Return Me.column縣市
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 鄉鎮Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鄉鎮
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As X32鄉鎮Row
            Get
                Return CType(Me.Rows(index),X32鄉鎮Row)
            End Get
        End Property

        Public Event X32鄉鎮RowChanging As X32鄉鎮RowChangeEventHandler

        Public Event X32鄉鎮RowChanged As X32鄉鎮RowChangeEventHandler

        Public Event X32鄉鎮RowDeleting As X32鄉鎮RowChangeEventHandler

        Public Event X32鄉鎮RowDeleted As X32鄉鎮RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddX32鄉鎮Row(ByVal row As X32鄉鎮Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddX32鄉鎮Row(ByVal 郵遞區號 As String, ByVal 縣市 As String, ByVal 鄉鎮 As String) As X32鄉鎮Row
            Dim rowX32鄉鎮Row As X32鄉鎮Row = CType(Me.NewRow,X32鄉鎮Row)
            Dim columnValuesArray() As Object = New Object() {郵遞區號, 縣市, 鄉鎮}
            rowX32鄉鎮Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowX32鄉鎮Row)
            Return rowX32鄉鎮Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy郵遞區號(ByVal 郵遞區號 As String) As X32鄉鎮Row
            Return CType(Me.Rows.Find(New Object() {郵遞區號}),X32鄉鎮Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X32鄉鎮DataTable = CType(MyBase.Clone,X32鄉鎮DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New X32鄉鎮DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column郵遞區號 = MyBase.Columns("郵遞區號")
            Me.column縣市 = MyBase.Columns("縣市")
            Me.column鄉鎮 = MyBase.Columns("鄉鎮")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column郵遞區號 = New Global.System.Data.DataColumn("郵遞區號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵遞區號)
            Me.column縣市 = New Global.System.Data.DataColumn("縣市", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縣市)
            Me.column鄉鎮 = New Global.System.Data.DataColumn("鄉鎮", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鄉鎮)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column郵遞區號}, true))
            Me.column郵遞區號.AllowDBNull = false
            Me.column郵遞區號.Unique = true
            Me.column郵遞區號.MaxLength = 6
            Me.column縣市.AllowDBNull = false
            Me.column縣市.MaxLength = 10
            Me.column鄉鎮.MaxLength = 10
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewX32鄉鎮Row() As X32鄉鎮Row
            Return CType(Me.NewRow,X32鄉鎮Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X32鄉鎮Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X32鄉鎮Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.X32鄉鎮RowChangedEvent) Is Nothing) Then
                RaiseEvent X32鄉鎮RowChanged(Me, New X32鄉鎮RowChangeEvent(CType(e.Row,X32鄉鎮Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.X32鄉鎮RowChangingEvent) Is Nothing) Then
                RaiseEvent X32鄉鎮RowChanging(Me, New X32鄉鎮RowChangeEvent(CType(e.Row,X32鄉鎮Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.X32鄉鎮RowDeletedEvent) Is Nothing) Then
                RaiseEvent X32鄉鎮RowDeleted(Me, New X32鄉鎮RowChangeEvent(CType(e.Row,X32鄉鎮Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.X32鄉鎮RowDeletingEvent) Is Nothing) Then
                RaiseEvent X32鄉鎮RowDeleting(Me, New X32鄉鎮RowChangeEvent(CType(e.Row,X32鄉鎮Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveX32鄉鎮Row(ByVal row As X32鄉鎮Row)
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
            attribute2.FixedValue = "X32鄉鎮DataTable"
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
    Partial Public Class X21廠商DataTable
        Inherits Global.System.Data.TypedTableBase(Of X21廠商Row)

        Private column廠商代號 As Global.System.Data.DataColumn

        Private column廠商簡稱 As Global.System.Data.DataColumn

        Private column廠商分類 As Global.System.Data.DataColumn

        Private column接洽人員 As Global.System.Data.DataColumn

        Private column營業稅別 As Global.System.Data.DataColumn

        Private column結帳日 As Global.System.Data.DataColumn

        Private column發包方式 As Global.System.Data.DataColumn

        Private column暫停交易 As Global.System.Data.DataColumn

        Private column異動日期 As Global.System.Data.DataColumn

        Private column帳款幣別 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "X21廠商"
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
        Public ReadOnly Property 廠商代號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商代號
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 廠商簡稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廠商簡稱
            End Get
        End Property
    End Class

End Class
