Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub PA1主階RowChangeEventHandler(ByVal sender As Object, ByVal e As PA1主階RowChangeEvent)
    
    Public Delegate Sub PA2尾階RowChangeEventHandler(ByVal sender As Object, ByVal e As PA2尾階RowChangeEvent)
    
    Public Delegate Sub PP印品RowChangeEventHandler(ByVal sender As Object, ByVal e As PP印品RowChangeEvent)
    
    Public Delegate Sub PA3價格RowChangeEventHandler(ByVal sender As Object, ByVal e As PA3價格RowChangeEvent)
    
    Public Delegate Sub PA4價格RowChangeEventHandler(ByVal sender As Object, ByVal e As PA4價格RowChangeEvent)
    
    Public Delegate Sub VPP明細RowChangeEventHandler(ByVal sender As Object, ByVal e As VPP明細RowChangeEvent)
    
    Public Delegate Sub vsp_Select印品紙重磅數RowChangeEventHandler(ByVal sender As Object, ByVal e As vsp_Select印品紙重磅數RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vsp_Select印品紙重磅數Row
        Inherits Global.System.Data.DataRow
        
        Private tablevsp_Select印品紙重磅數 As vsp_Select印品紙重磅數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsp_Select印品紙重磅數 = CType(Me.Table,vsp_Select印品紙重磅數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Return CType(Me(Me.tablevsp_Select印品紙重磅數.PP序號Column),Integer)
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsp_Select印品紙重磅數.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'vsp_Select印品紙重磅數' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價參考() As Byte
            Get
                Return CType(Me(Me.tablevsp_Select印品紙重磅數.計價參考Column),Byte)
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.計價參考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 參考序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsp_Select印品紙重磅數.參考序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'vsp_Select印品紙重磅數' 中資料行 '參考序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.參考序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 倍率金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsp_Select印品紙重磅數.倍率金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'vsp_Select印品紙重磅數' 中資料行 '倍率金額' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.倍率金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 預設廠商() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsp_Select印品紙重磅數.預設廠商Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'vsp_Select印品紙重磅數' 中資料行 '預設廠商' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.預設廠商Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙重() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsp_Select印品紙重磅數.紙重Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'vsp_Select印品紙重磅數' 中資料行 '紙重' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.紙重Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsp_Select印品紙重磅數.磅數Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'vsp_Select印品紙重磅數' 中資料行 '磅數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablevsp_Select印品紙重磅數.磅數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.tablevsp_Select印品紙重磅數.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.tablevsp_Select印品紙重磅數.品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is參考序號Null() As Boolean
            Return Me.IsNull(Me.tablevsp_Select印品紙重磅數.參考序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set參考序號Null()
            Me(Me.tablevsp_Select印品紙重磅數.參考序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is倍率金額Null() As Boolean
            Return Me.IsNull(Me.tablevsp_Select印品紙重磅數.倍率金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set倍率金額Null()
            Me(Me.tablevsp_Select印品紙重磅數.倍率金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is預設廠商Null() As Boolean
            Return Me.IsNull(Me.tablevsp_Select印品紙重磅數.預設廠商Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set預設廠商Null()
            Me(Me.tablevsp_Select印品紙重磅數.預設廠商Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙重Null() As Boolean
            Return Me.IsNull(Me.tablevsp_Select印品紙重磅數.紙重Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙重Null()
            Me(Me.tablevsp_Select印品紙重磅數.紙重Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數Null() As Boolean
            Return Me.IsNull(Me.tablevsp_Select印品紙重磅數.磅數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數Null()
            Me(Me.tablevsp_Select印品紙重磅數.磅數Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PA1主階RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PA1主階Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PA1主階Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PA1主階Row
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
    Public Class PA2尾階RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PA2尾階Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PA2尾階Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PA2尾階Row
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
    Public Class PP印品RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PP印品Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PP印品Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PP印品Row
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
    Public Class PA3價格RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PA3價格Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PA3價格Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PA3價格Row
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
    Public Class PA4價格RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PA4價格Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PA4價格Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PA4價格Row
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
    Public Class VPP明細RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VPP明細Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VPP明細Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VPP明細Row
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
    Public Class vsp_Select印品紙重磅數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vsp_Select印品紙重磅數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vsp_Select印品紙重磅數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vsp_Select印品紙重磅數Row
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
