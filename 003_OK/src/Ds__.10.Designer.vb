Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 客戶等級Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 是否會員() As Boolean
            Get
                Return CType(Me(Me.table客戶等級.是否會員Column),Boolean)
            End Get
            Set
                Me(Me.table客戶等級.是否會員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 加工免費() As Boolean
            Get
                Return CType(Me(Me.table客戶等級.加工免費Column),Boolean)
            End Get
            Set
                Me(Me.table客戶等級.加工免費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 啟用等級() As Boolean
            Get
                Return CType(Me(Me.table客戶等級.啟用等級Column),Boolean)
            End Get
            Set
                Me(Me.table客戶等級.啟用等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 啟用超額() As Boolean
            Get
                Return CType(Me(Me.table客戶等級.啟用超額Column),Boolean)
            End Get
            Set
                Me(Me.table客戶等級.啟用超額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 超額提醒() As Integer
            Get
                Return CType(Me(Me.table客戶等級.超額提醒Column),Integer)
            End Get
            Set
                Me(Me.table客戶等級.超額提醒Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 超額鎖定() As Integer
            Get
                Return CType(Me(Me.table客戶等級.超額鎖定Column),Integer)
            End Get
            Set
                Me(Me.table客戶等級.超額鎖定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 提醒文字() As String
            Get
                Return CType(Me(Me.table客戶等級.提醒文字Column),String)
            End Get
            Set
                Me(Me.table客戶等級.提醒文字Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 出貨備註() As String
            Get
                Return CType(Me(Me.table客戶等級.出貨備註Column),String)
            End Get
            Set
                Me(Me.table客戶等級.出貨備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 順序() As Integer
            Get
                Return CType(Me(Me.table客戶等級.順序Column),Integer)
            End Get
            Set
                Me(Me.table客戶等級.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 會員點數() As Decimal
            Get
                Return CType(Me(Me.table客戶等級.會員點數Column),Decimal)
            End Get
            Set
                Me(Me.table客戶等級.會員點數Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class 送貨方式Row
        Inherits Global.System.Data.DataRow
        
        Private table送貨方式 As 送貨方式DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table送貨方式 = CType(Me.Table,送貨方式DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.table送貨方式.序號Column),Integer)
            End Get
            Set
                Me(Me.table送貨方式.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 名稱() As String
            Get
                Return CType(Me(Me.table送貨方式.名稱Column),String)
            End Get
            Set
                Me(Me.table送貨方式.名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 送貨地點() As Byte
            Get
                Return CType(Me(Me.table送貨方式.送貨地點Column),Byte)
            End Get
            Set
                Me(Me.table送貨方式.送貨地點Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 收款() As Boolean
            Get
                Return CType(Me(Me.table送貨方式.收款Column),Boolean)
            End Get
            Set
                Me(Me.table送貨方式.收款Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 單獨打包() As Boolean
            Get
                Return CType(Me(Me.table送貨方式.單獨打包Column),Boolean)
            End Get
            Set
                Me(Me.table送貨方式.單獨打包Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 運費到付() As Boolean
            Get
                Return CType(Me(Me.table送貨方式.運費到付Column),Boolean)
            End Get
            Set
                Me(Me.table送貨方式.運費到付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 查貨網址() As String
            Get
                Try 
                    Return CType(Me(Me.table送貨方式.查貨網址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '送貨方式' 中資料行 '查貨網址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table送貨方式.查貨網址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 小貼1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table送貨方式.小貼1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '送貨方式' 中資料行 '小貼1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table送貨方式.小貼1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 小貼2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table送貨方式.小貼2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '送貨方式' 中資料行 '小貼2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table送貨方式.小貼2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 小貼3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table送貨方式.小貼3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '送貨方式' 中資料行 '小貼3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table送貨方式.小貼3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table送貨方式.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '送貨方式' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table送貨方式.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 停用() As Boolean
            Get
                Return CType(Me(Me.table送貨方式.停用Column),Boolean)
            End Get
            Set
                Me(Me.table送貨方式.停用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is查貨網址Null() As Boolean
            Return Me.IsNull(Me.table送貨方式.查貨網址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set查貨網址Null()
            Me(Me.table送貨方式.查貨網址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is小貼1Null() As Boolean
            Return Me.IsNull(Me.table送貨方式.小貼1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set小貼1Null()
            Me(Me.table送貨方式.小貼1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is小貼2Null() As Boolean
            Return Me.IsNull(Me.table送貨方式.小貼2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set小貼2Null()
            Me(Me.table送貨方式.小貼2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is小貼3Null() As Boolean
            Return Me.IsNull(Me.table送貨方式.小貼3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set小貼3Null()
            Me(Me.table送貨方式.小貼3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.table送貨方式.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set順序Null()
            Me(Me.table送貨方式.順序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class X04職務Row
        Inherits Global.System.Data.DataRow
        
        Private tableX04職務 As X04職務DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX04職務 = CType(Me.Table,X04職務DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 職務() As Byte
            Get
                Return CType(Me(Me.tableX04職務.職務Column),Byte)
            End Get
            Set
                Me(Me.tableX04職務.職務Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 人事序號() As Integer
            Get
                Return CType(Me(Me.tableX04職務.人事序號Column),Integer)
            End Get
            Set
                Me(Me.tableX04職務.人事序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 順序() As Integer
            Get
                Return CType(Me(Me.tableX04職務.順序Column),Integer)
            End Get
            Set
                Me(Me.tableX04職務.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 代號() As String
            Get
                Return CType(Me(Me.tableX04職務.代號Column),String)
            End Get
            Set
                Me(Me.tableX04職務.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 姓名() As String
            Get
                Return CType(Me(Me.tableX04職務.姓名Column),String)
            End Get
            Set
                Me(Me.tableX04職務.姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 部門() As String
            Get
                Try 
                    Return CType(Me(Me.tableX04職務.部門Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X04職務' 中資料行 '部門' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX04職務.部門Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is部門Null() As Boolean
            Return Me.IsNull(Me.tableX04職務.部門Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set部門Null()
            Me(Me.tableX04職務.部門Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class 大圖標示Row
        Inherits Global.System.Data.DataRow
        
        Private table大圖標示 As 大圖標示DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table大圖標示 = CType(Me.Table,大圖標示DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 出貨標示() As String
            Get
                Return CType(Me(Me.table大圖標示.出貨標示Column),String)
            End Get
            Set
                Me(Me.table大圖標示.出貨標示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ColorR() As Byte
            Get
                Return CType(Me(Me.table大圖標示.ColorRColumn),Byte)
            End Get
            Set
                Me(Me.table大圖標示.ColorRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ColorG() As Byte
            Get
                Return CType(Me(Me.table大圖標示.ColorGColumn),Byte)
            End Get
            Set
                Me(Me.table大圖標示.ColorGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ColorB() As Byte
            Get
                Return CType(Me(Me.table大圖標示.ColorBColumn),Byte)
            End Get
            Set
                Me(Me.table大圖標示.ColorBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BColorR() As Byte
            Get
                Return CType(Me(Me.table大圖標示.BColorRColumn),Byte)
            End Get
            Set
                Me(Me.table大圖標示.BColorRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BColorG() As Byte
            Get
                Return CType(Me(Me.table大圖標示.BColorGColumn),Byte)
            End Get
            Set
                Me(Me.table大圖標示.BColorGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BColorB() As Byte
            Get
                Return CType(Me(Me.table大圖標示.BColorBColumn),Byte)
            End Get
            Set
                Me(Me.table大圖標示.BColorBColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class 印刷方式Row
        Inherits Global.System.Data.DataRow
        
        Private table印刷方式 As 印刷方式DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table印刷方式 = CType(Me.Table,印刷方式DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.table印刷方式.序Column),Integer)
            End Get
            Set
                Me(Me.table印刷方式.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 印刷名稱() As String
            Get
                Return CType(Me(Me.table印刷方式.印刷名稱Column),String)
            End Get
            Set
                Me(Me.table印刷方式.印刷名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 印刷方式() As Byte
            Get
                Return CType(Me(Me.table印刷方式.印刷方式Column),Byte)
            End Get
            Set
                Me(Me.table印刷方式.印刷方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table印刷方式.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '印刷方式' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table印刷方式.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 前版數() As Integer
            Get
                Return CType(Me(Me.table印刷方式.前版數Column),Integer)
            End Get
            Set
                Me(Me.table印刷方式.前版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 後版數() As Integer
            Get
                Return CType(Me(Me.table印刷方式.後版數Column),Integer)
            End Get
            Set
                Me(Me.table印刷方式.後版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.table印刷方式.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set順序Null()
            Me(Me.table印刷方式.順序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class X11客戶RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X11客戶Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As X11客戶Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As X11客戶Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class X32鄉鎮RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X32鄉鎮Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As X32鄉鎮Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As X32鄉鎮Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class X21廠商RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X21廠商Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As X21廠商Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As X21廠商Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class X12送貨RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X12送貨Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As X12送貨Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As X12送貨Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class X01人事RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X01人事Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As X01人事Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As X01人事Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class 規格尺寸RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 規格尺寸Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 規格尺寸Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 規格尺寸Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class 預設項目RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 預設項目Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 預設項目Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 預設項目Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class 客戶等級RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 客戶等級Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 客戶等級Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 客戶等級Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class 送貨方式RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 送貨方式Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 送貨方式Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 送貨方式Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class X04職務RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X04職務Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As X04職務Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As X04職務Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class 大圖標示RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 大圖標示Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 大圖標示Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 大圖標示Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class 印刷方式RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 印刷方式Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 印刷方式Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 印刷方式Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub X01人事RowChangeEventHandler(ByVal sender As Object, ByVal e As X01人事RowChangeEvent)
    
    Public Delegate Sub X04職務RowChangeEventHandler(ByVal sender As Object, ByVal e As X04職務RowChangeEvent)
    
    Public Delegate Sub X11客戶RowChangeEventHandler(ByVal sender As Object, ByVal e As X11客戶RowChangeEvent)
    
    Public Delegate Sub X12送貨RowChangeEventHandler(ByVal sender As Object, ByVal e As X12送貨RowChangeEvent)
    
    Public Delegate Sub X21廠商RowChangeEventHandler(ByVal sender As Object, ByVal e As X21廠商RowChangeEvent)
    
    Public Delegate Sub X32鄉鎮RowChangeEventHandler(ByVal sender As Object, ByVal e As X32鄉鎮RowChangeEvent)
    
    Public Delegate Sub 印刷方式RowChangeEventHandler(ByVal sender As Object, ByVal e As 印刷方式RowChangeEvent)
    
    Public Delegate Sub 大圖標示RowChangeEventHandler(ByVal sender As Object, ByVal e As 大圖標示RowChangeEvent)
    
    Public Delegate Sub 客戶等級RowChangeEventHandler(ByVal sender As Object, ByVal e As 客戶等級RowChangeEvent)
    
    Public Delegate Sub 規格尺寸RowChangeEventHandler(ByVal sender As Object, ByVal e As 規格尺寸RowChangeEvent)
    
    Public Delegate Sub 送貨方式RowChangeEventHandler(ByVal sender As Object, ByVal e As 送貨方式RowChangeEvent)
    
    Public Delegate Sub 預設項目RowChangeEventHandler(ByVal sender As Object, ByVal e As 預設項目RowChangeEvent)
End Class
