Option Strict Off
Option Explicit On

Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub B0A製程科目RowChangeEventHandler(ByVal sender As Object, ByVal e As B0A製程科目RowChangeEvent)
    
    Public Delegate Sub B1A一般牌價RowChangeEventHandler(ByVal sender As Object, ByVal e As B1A一般牌價RowChangeEvent)
    
    Public Delegate Sub B2A面積牌價RowChangeEventHandler(ByVal sender As Object, ByVal e As B2A面積牌價RowChangeEvent)
    
    Public Delegate Sub B3A紙張牌價RowChangeEventHandler(ByVal sender As Object, ByVal e As B3A紙張牌價RowChangeEvent)
    
    Public Delegate Sub B4A印刷牌價RowChangeEventHandler(ByVal sender As Object, ByVal e As B4A印刷牌價RowChangeEvent)
    
    Public Delegate Sub B5A裝訂牌價RowChangeEventHandler(ByVal sender As Object, ByVal e As B5A裝訂牌價RowChangeEvent)
    
    Public Delegate Sub BXC成本級數RowChangeEventHandler(ByVal sender As Object, ByVal e As BXC成本級數RowChangeEvent)
    
    Public Delegate Sub BXD紙張成本RowChangeEventHandler(ByVal sender As Object, ByVal e As BXD紙張成本RowChangeEvent)
    
    Public Delegate Sub BYB科目折數RowChangeEventHandler(ByVal sender As Object, ByVal e As BYB科目折數RowChangeEvent)
    
    Public Delegate Sub BYC牌價級數RowChangeEventHandler(ByVal sender As Object, ByVal e As BYC牌價級數RowChangeEvent)
    
    Public Delegate Sub DV成本廠商RowChangeEventHandler(ByVal sender As Object, ByVal e As DV成本廠商RowChangeEvent)
    
    Public Delegate Sub DV成本日期RowChangeEventHandler(ByVal sender As Object, ByVal e As DV成本日期RowChangeEvent)
    
    Public Delegate Sub DV牌價成本RowChangeEventHandler(ByVal sender As Object, ByVal e As DV牌價成本RowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BXC成本級數Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異動日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBXC成本級數.異動日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BXC成本級數' 中資料行 '異動日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBXC成本級數.異動日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1A一般牌價Row() As B1A一般牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BXC_B1A")),B1A一般牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BXC_B1A"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2A面積牌價Row() As B2A面積牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BXC_B2A")),B2A面積牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BXC_B2A"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B4A印刷牌價Row() As B4A印刷牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BXC_B4A")),B4A印刷牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BXC_B4A"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B5A裝訂牌價Row() As B5A裝訂牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BXC_B5A")),B5A裝訂牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BXC_B5A"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3A紙張牌價Row() As B3A紙張牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BXC_B3A")),B3A紙張牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BXC_B3A"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is異動日期Null() As Boolean
            Return Me.IsNull(Me.tableBXC成本級數.異動日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set異動日期Null()
            Me(Me.tableBXC成本級數.異動日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DV成本廠商Row
        Inherits Global.System.Data.DataRow
        
        Private tableDV成本廠商 As DV成本廠商DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDV成本廠商 = CType(Me.Table,DV成本廠商DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableDV成本廠商.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableDV成本廠商.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商簡稱() As String
            Get
                Return CType(Me(Me.tableDV成本廠商.廠商簡稱Column),String)
            End Get
            Set
                Me(Me.tableDV成本廠商.廠商簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商分類() As String
            Get
                Try 
                    Return CType(Me(Me.tableDV成本廠商.廠商分類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV成本廠商' 中資料行 '廠商分類' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV成本廠商.廠商分類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本() As String
            Get
                Try 
                    Return CType(Me(Me.tableDV成本廠商.成本Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV成本廠商' 中資料行 '成本' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV成本廠商.成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異動日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDV成本廠商.異動日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV成本廠商' 中資料行 '異動日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV成本廠商.異動日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商分類Null() As Boolean
            Return Me.IsNull(Me.tableDV成本廠商.廠商分類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商分類Null()
            Me(Me.tableDV成本廠商.廠商分類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本Null() As Boolean
            Return Me.IsNull(Me.tableDV成本廠商.成本Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本Null()
            Me(Me.tableDV成本廠商.成本Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is異動日期Null() As Boolean
            Return Me.IsNull(Me.tableDV成本廠商.異動日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set異動日期Null()
            Me(Me.tableDV成本廠商.異動日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDV成本日期Rows() As DV成本日期Row()
            If (Me.Table.ChildRelations("DV1_DV2") Is Nothing) Then
                Return New DV成本日期Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DV1_DV2")),DV成本日期Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DV牌價成本Row
        Inherits Global.System.Data.DataRow
        
        Private tableDV牌價成本 As DV牌價成本DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDV牌價成本 = CType(Me.Table,DV牌價成本DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價目序號() As Integer
            Get
                Return CType(Me(Me.tableDV牌價成本.價目序號Column),Integer)
            End Get
            Set
                Me(Me.tableDV牌價成本.價目序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableDV牌價成本.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableDV牌價成本.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始數量() As Decimal
            Get
                Return CType(Me(Me.tableDV牌價成本.起始數量Column),Decimal)
            End Get
            Set
                Me(Me.tableDV牌價成本.起始數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商簡稱() As String
            Get
                Return CType(Me(Me.tableDV牌價成本.廠商簡稱Column),String)
            End Get
            Set
                Me(Me.tableDV牌價成本.廠商簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本價() As Decimal
            Get
                Return CType(Me(Me.tableDV牌價成本.成本價Column),Decimal)
            End Get
            Set
                Me(Me.tableDV牌價成本.成本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 折扣比() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDV牌價成本.折扣比Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV牌價成本' 中資料行 '折扣比' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV牌價成本.折扣比Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDV牌價成本.牌價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV牌價成本' 中資料行 '牌價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV牌價成本.牌價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異動日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDV牌價成本.異動日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV牌價成本' 中資料行 '異動日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV牌價成本.異動日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3A紙張牌價Row() As B3A紙張牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("B3A紙張牌價_DV牌價成本")),B3A紙張牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("B3A紙張牌價_DV牌價成本"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is折扣比Null() As Boolean
            Return Me.IsNull(Me.tableDV牌價成本.折扣比Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set折扣比Null()
            Me(Me.tableDV牌價成本.折扣比Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is牌價Null() As Boolean
            Return Me.IsNull(Me.tableDV牌價成本.牌價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set牌價Null()
            Me(Me.tableDV牌價成本.牌價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is異動日期Null() As Boolean
            Return Me.IsNull(Me.tableDV牌價成本.異動日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set異動日期Null()
            Me(Me.tableDV牌價成本.異動日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DV成本日期Row
        Inherits Global.System.Data.DataRow
        
        Private tableDV成本日期 As DV成本日期DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDV成本日期 = CType(Me.Table,DV成本日期DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableDV成本日期.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableDV成本日期.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異動日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDV成本日期.異動日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DV成本日期' 中資料行 '異動日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDV成本日期.異動日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DV成本廠商Row() As DV成本廠商Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DV1_DV2")),DV成本廠商Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DV1_DV2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is異動日期Null() As Boolean
            Return Me.IsNull(Me.tableDV成本日期.異動日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set異動日期Null()
            Me(Me.tableDV成本日期.異動日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B1A一般牌價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B1A一般牌價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B1A一般牌價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B1A一般牌價Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B2A面積牌價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B2A面積牌價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B2A面積牌價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B2A面積牌價Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B3A紙張牌價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B3A紙張牌價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B3A紙張牌價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B3A紙張牌價Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B4A印刷牌價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B4A印刷牌價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B4A印刷牌價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B4A印刷牌價Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B5A裝訂牌價RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B5A裝訂牌價Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B5A裝訂牌價Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B5A裝訂牌價Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BYB科目折數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BYB科目折數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BYB科目折數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BYB科目折數Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BXD紙張成本RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BXD紙張成本Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BXD紙張成本Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BXD紙張成本Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B0A製程科目RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B0A製程科目Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B0A製程科目Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B0A製程科目Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BYC牌價級數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BYC牌價級數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BYC牌價級數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BYC牌價級數Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BXC成本級數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BXC成本級數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BXC成本級數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BXC成本級數Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DV成本廠商RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DV成本廠商Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DV成本廠商Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DV成本廠商Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DV牌價成本RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DV牌價成本Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DV牌價成本Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DV牌價成本Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DV成本日期RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DV成本日期Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DV成本日期Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DV成本日期Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
