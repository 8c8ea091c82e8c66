Option Strict Off
Option Explicit On

Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds價目"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds價目.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableB1A一般牌價 = New B1A一般牌價DataTable(false)
        MyBase.Tables.Add(Me.tableB1A一般牌價)
        Me.tableB2A面積牌價 = New B2A面積牌價DataTable(false)
        MyBase.Tables.Add(Me.tableB2A面積牌價)
        Me.tableB3A紙張牌價 = New B3A紙張牌價DataTable(false)
        MyBase.Tables.Add(Me.tableB3A紙張牌價)
        Me.tableB4A印刷牌價 = New B4A印刷牌價DataTable(false)
        MyBase.Tables.Add(Me.tableB4A印刷牌價)
        Me.tableB5A裝訂牌價 = New B5A裝訂牌價DataTable(false)
        MyBase.Tables.Add(Me.tableB5A裝訂牌價)
        Me.tableBYB科目折數 = New BYB科目折數DataTable
        MyBase.Tables.Add(Me.tableBYB科目折數)
        Me.tableBXD紙張成本 = New BXD紙張成本DataTable(false)
        MyBase.Tables.Add(Me.tableBXD紙張成本)
        Me.tableB0A製程科目 = New B0A製程科目DataTable
        MyBase.Tables.Add(Me.tableB0A製程科目)
        Me.tableBYC牌價級數 = New BYC牌價級數DataTable
        MyBase.Tables.Add(Me.tableBYC牌價級數)
        Me.tableBXC成本級數 = New BXC成本級數DataTable
        MyBase.Tables.Add(Me.tableBXC成本級數)
        Me.tableDV成本廠商 = New DV成本廠商DataTable(false)
        MyBase.Tables.Add(Me.tableDV成本廠商)
        Me.tableDV牌價成本 = New DV牌價成本DataTable(false)
        MyBase.Tables.Add(Me.tableDV牌價成本)
        Me.tableDV成本日期 = New DV成本日期DataTable
        MyBase.Tables.Add(Me.tableDV成本日期)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_B1A一般牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB1A一般牌價.製程序號Column})
        Me.tableB1A一般牌價.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_B2A面積牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB2A面積牌價.製程序號Column})
        Me.tableB2A面積牌價.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_B3A紙張牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB3A紙張牌價.製程序號Column})
        Me.tableB3A紙張牌價.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_B4A印刷牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB4A印刷牌價.製程序號Column})
        Me.tableB4A印刷牌價.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_B5A裝訂牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB5A裝訂牌價.製程序號Column})
        Me.tableB5A裝訂牌價.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BYB科目折數_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableBYB科目折數.製程序號Column})
        Me.tableBYB科目折數.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        Me.relationFK_B1A一般牌價_B0A製程科目 = New Global.System.Data.DataRelation("FK_B1A一般牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB1A一般牌價.製程序號Column}, false)
        Me.Relations.Add(Me.relationFK_B1A一般牌價_B0A製程科目)
        Me.relationFK_B2A面積牌價_B0A製程科目 = New Global.System.Data.DataRelation("FK_B2A面積牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB2A面積牌價.製程序號Column}, false)
        Me.Relations.Add(Me.relationFK_B2A面積牌價_B0A製程科目)
        Me.relationFK_B3A紙張牌價_B0A製程科目 = New Global.System.Data.DataRelation("FK_B3A紙張牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB3A紙張牌價.製程序號Column}, false)
        Me.Relations.Add(Me.relationFK_B3A紙張牌價_B0A製程科目)
        Me.relationFK_B4A印刷牌價_B0A製程科目 = New Global.System.Data.DataRelation("FK_B4A印刷牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB4A印刷牌價.製程序號Column}, false)
        Me.Relations.Add(Me.relationFK_B4A印刷牌價_B0A製程科目)
        Me.relationFK_B5A裝訂牌價_B0A製程科目 = New Global.System.Data.DataRelation("FK_B5A裝訂牌價_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableB5A裝訂牌價.製程序號Column}, false)
        Me.Relations.Add(Me.relationFK_B5A裝訂牌價_B0A製程科目)
        Me.relationFK_BYB科目折數_B0A製程科目 = New Global.System.Data.DataRelation("FK_BYB科目折數_B0A製程科目", New Global.System.Data.DataColumn() {Me.tableB0A製程科目.製程序號Column}, New Global.System.Data.DataColumn() {Me.tableBYB科目折數.製程序號Column}, false)
        Me.Relations.Add(Me.relationFK_BYB科目折數_B0A製程科目)
        Me.relationBYC牌價級數_B1A一般牌價 = New Global.System.Data.DataRelation("BYC牌價級數_B1A一般牌價", New Global.System.Data.DataColumn() {Me.tableB1A一般牌價.一般序號Column}, New Global.System.Data.DataColumn() {Me.tableBYC牌價級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBYC牌價級數_B1A一般牌價)
        Me.relationBYC牌價級數_B2A面積牌價 = New Global.System.Data.DataRelation("BYC牌價級數_B2A面積牌價", New Global.System.Data.DataColumn() {Me.tableB2A面積牌價.面積序號Column}, New Global.System.Data.DataColumn() {Me.tableBYC牌價級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBYC牌價級數_B2A面積牌價)
        Me.relationBYC牌價級數_B4A印刷牌價 = New Global.System.Data.DataRelation("BYC牌價級數_B4A印刷牌價", New Global.System.Data.DataColumn() {Me.tableB4A印刷牌價.印刷序號Column}, New Global.System.Data.DataColumn() {Me.tableBYC牌價級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBYC牌價級數_B4A印刷牌價)
        Me.relationBYC牌價級數_B5A裝訂牌價 = New Global.System.Data.DataRelation("BYC牌價級數_B5A裝訂牌價", New Global.System.Data.DataColumn() {Me.tableB5A裝訂牌價.裝訂序號Column}, New Global.System.Data.DataColumn() {Me.tableBYC牌價級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBYC牌價級數_B5A裝訂牌價)
        Me.relationBYC牌價級數_B3A紙張牌價 = New Global.System.Data.DataRelation("BYC牌價級數_B3A紙張牌價", New Global.System.Data.DataColumn() {Me.tableB3A紙張牌價.紙張序號Column}, New Global.System.Data.DataColumn() {Me.tableBYC牌價級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBYC牌價級數_B3A紙張牌價)
        Me.relationBXC_B1A = New Global.System.Data.DataRelation("BXC_B1A", New Global.System.Data.DataColumn() {Me.tableB1A一般牌價.一般序號Column}, New Global.System.Data.DataColumn() {Me.tableBXC成本級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBXC_B1A)
        Me.relationBXC_B2A = New Global.System.Data.DataRelation("BXC_B2A", New Global.System.Data.DataColumn() {Me.tableB2A面積牌價.面積序號Column}, New Global.System.Data.DataColumn() {Me.tableBXC成本級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBXC_B2A)
        Me.relationBXC_B4A = New Global.System.Data.DataRelation("BXC_B4A", New Global.System.Data.DataColumn() {Me.tableB4A印刷牌價.印刷序號Column}, New Global.System.Data.DataColumn() {Me.tableBXC成本級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBXC_B4A)
        Me.relationBXC_B5A = New Global.System.Data.DataRelation("BXC_B5A", New Global.System.Data.DataColumn() {Me.tableB5A裝訂牌價.裝訂序號Column}, New Global.System.Data.DataColumn() {Me.tableBXC成本級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBXC_B5A)
        Me.relationBXD紙張成本_B3A紙張牌價 = New Global.System.Data.DataRelation("BXD紙張成本_B3A紙張牌價", New Global.System.Data.DataColumn() {Me.tableB3A紙張牌價.紙張序號Column}, New Global.System.Data.DataColumn() {Me.tableBXD紙張成本.紙張序號Column}, false)
        Me.Relations.Add(Me.relationBXD紙張成本_B3A紙張牌價)
        Me.relationBXC_B3A = New Global.System.Data.DataRelation("BXC_B3A", New Global.System.Data.DataColumn() {Me.tableB3A紙張牌價.紙張序號Column}, New Global.System.Data.DataColumn() {Me.tableBXC成本級數.價目序號Column}, false)
        Me.Relations.Add(Me.relationBXC_B3A)
        Me.relationB3A紙張牌價_DV牌價成本 = New Global.System.Data.DataRelation("B3A紙張牌價_DV牌價成本", New Global.System.Data.DataColumn() {Me.tableB3A紙張牌價.紙張序號Column}, New Global.System.Data.DataColumn() {Me.tableDV牌價成本.價目序號Column}, false)
        Me.Relations.Add(Me.relationB3A紙張牌價_DV牌價成本)
        Me.relationDV1_DV2 = New Global.System.Data.DataRelation("DV1_DV2", New Global.System.Data.DataColumn() {Me.tableDV成本廠商.廠商代號Column}, New Global.System.Data.DataColumn() {Me.tableDV成本日期.廠商代號Column}, false)
        Me.Relations.Add(Me.relationDV1_DV2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB1A一般牌價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB2A面積牌價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB3A紙張牌價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB4A印刷牌價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB5A裝訂牌價() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBYB科目折數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBXD紙張成本() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB0A製程科目() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBYC牌價級數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBXC成本級數() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDV成本廠商() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDV牌價成本() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDV成本日期() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Ds價目 = New Ds價目
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.B1A一般牌價.成本價Column.Expression = "max(child(BXC_B1A).成本價)"
        Me.B2A面積牌價.成本價Column.Expression = "max(child(BXC_B2A).成本價)"
        Me.B3A紙張牌價.牌價Column.Expression = "iif(價別=0,convert(單價*令重,'System.Int32'),單價)"
        Me.B3A紙張牌價.成本單價Column.Expression = "isnull(sum(child(BXD紙張成本_B3A紙張牌價).單價),0)"
        Me.B3A紙張牌價.成本折扣Column.Expression = "isnull(sum(child(BXD紙張成本_B3A紙張牌價).折扣比),0)"
        Me.B3A紙張牌價.成本備註Column.Expression = "isnull(max(child(BXD紙張成本_B3A紙張牌價).備註),'')"
        Me.B4A印刷牌價.成本價Column.Expression = "max(child(BXC_B4A).成本價)"
        Me.B5A裝訂牌價.成本價Column.Expression = "max(child(BXC_B5A).成本價)"
        Me.BXD紙張成本.牌價Column.Expression = "iif(parent(BXD紙張成本_B3A紙張牌價).價別=0,convert(單價*parent(BXD紙張成本_B3A紙張牌價).令重,'System.Int32'),單價)"
        Me.DV成本廠商.異動日期Column.Expression = "max(child.異動日期)"
        Me.DV牌價成本.牌價Column.Expression = "iif(parent(B3A紙張牌價_DV牌價成本).價別=0,convert(成本價*parent(B3A紙張牌價_DV牌價成本).令重,'System.Int32'),成本價)"
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class B1A一般牌價DataTable
        Inherits Global.System.Data.TypedTableBase(Of B1A一般牌價Row)
        
        Private column一般序號 As Global.System.Data.DataColumn
        
        Private column製程序號 As Global.System.Data.DataColumn
        
        Private column工作類別 As Global.System.Data.DataColumn
        
        Private column單價依據 As Global.System.Data.DataColumn
        
        Private column銷售單價 As Global.System.Data.DataColumn
        
        Private column基本量 As Global.System.Data.DataColumn
        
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
            Me.TableName = "B1A一般牌價"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property 一般序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一般序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 製程序號Column() As Global.System.Data.DataColumn
            Get
                Return Me.column製程序號
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 工作類別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工作類別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 單價依據Column() As Global.System.Data.DataColumn
            Get
                Return Me.column單價依據
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銷售單價Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銷售單價
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 基本量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本量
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B1A一般牌價Row
            Get
                Return CType(Me.Rows(index),B1A一般牌價Row)
            End Get
        End Property
        
        Public Event B1A一般牌價RowChanging As B1A一般牌價RowChangeEventHandler
        
        Public Event B1A一般牌價RowChanged As B1A一般牌價RowChangeEventHandler
        
        Public Event B1A一般牌價RowDeleting As B1A一般牌價RowChangeEventHandler
        
        Public Event B1A一般牌價RowDeleted As B1A一般牌價RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB1A一般牌價Row(ByVal row As B1A一般牌價Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB1A一般牌價Row(ByVal parentB0A製程科目RowByFK_B1A一般牌價_B0A製程科目 As B0A製程科目Row, ByVal 工作類別 As String, ByVal 單價依據 As Byte, ByVal 銷售單價 As Decimal, ByVal 基本量 As Integer, ByVal 基本價 As Integer, ByVal 順序 As Integer, ByVal 成本價 As Decimal) As B1A一般牌價Row
            Dim rowB1A一般牌價Row As B1A一般牌價Row = CType(Me.NewRow,B1A一般牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 工作類別, 單價依據, 銷售單價, 基本量, 基本價, 順序, 成本價}
            If (Not (parentB0A製程科目RowByFK_B1A一般牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B1A一般牌價_B0A製程科目(0)
            End If
            rowB1A一般牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB1A一般牌價Row)
            Return rowB1A一般牌價Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB1A一般牌價Row(ByVal parentB0A製程科目RowByFK_B1A一般牌價_B0A製程科目 As B0A製程科目Row, ByVal 工作類別 As String, ByVal 單價依據 As Byte, ByVal 銷售單價 As Decimal, ByVal 基本量 As Integer, ByVal 基本價 As Integer, ByVal 順序 As Integer) As B1A一般牌價Row
            Dim rowB1A一般牌價Row As B1A一般牌價Row = CType(Me.NewRow,B1A一般牌價Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, 工作類別, 單價依據, 銷售單價, 基本量, 基本價, 順序, Nothing}
            If (Not (parentB0A製程科目RowByFK_B1A一般牌價_B0A製程科目) Is Nothing) Then
                columnValuesArray(1) = parentB0A製程科目RowByFK_B1A一般牌價_B0A製程科目(0)
            End If
            rowB1A一般牌價Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB1A一般牌價Row)
            Return rowB1A一般牌價Row
        End Function
        
    End Class
    
End Class
