Partial Public Class Ds選單
    Inherits Global.System.Data.DataSet
    
    Partial Public Class X21廠商Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暫停交易() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商.暫停交易Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商' 中資料行 '暫停交易' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商.暫停交易Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異動日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX21廠商.異動日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X21廠商' 中資料行 '異動日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX21廠商.異動日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳款幣別() As Byte
            Get
                Return CType(Me(Me.tableX21廠商.帳款幣別Column),Byte)
            End Get
            Set
                Me(Me.tableX21廠商.帳款幣別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商分類Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商.廠商分類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商分類Null()
            Me(Me.tableX21廠商.廠商分類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人員Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商.接洽人員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人員Null()
            Me(Me.tableX21廠商.接洽人員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is暫停交易Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商.暫停交易Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set暫停交易Null()
            Me(Me.tableX21廠商.暫停交易Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is異動日期Null() As Boolean
            Return Me.IsNull(Me.tableX21廠商.異動日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set異動日期Null()
            Me(Me.tableX21廠商.異動日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X12送貨Row
        Inherits Global.System.Data.DataRow
        
        Private tableX12送貨 As X12送貨DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX12送貨 = CType(Me.Table,X12送貨DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableX12送貨.序Column),Integer)
            End Get
            Set
                Me(Me.tableX12送貨.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶代號() As String
            Get
                Return CType(Me(Me.tableX12送貨.客戶代號Column),String)
            End Get
            Set
                Me(Me.tableX12送貨.客戶代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 稱呼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.稱呼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '稱呼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.稱呼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 接洽人() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.接洽人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '接洽人' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.接洽人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.郵遞區號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '郵遞區號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市鄉鎮() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.縣市鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '縣市鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.縣市鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送貨地址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.送貨地址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '送貨地址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.送貨地址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX12送貨.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X12送貨' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX12送貨.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 簡稱() As String
            Get
                Return CType(Me(Me.tableX12送貨.簡稱Column),String)
            End Get
            Set
                Me(Me.tableX12送貨.簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X11客戶資料Row() As X11客戶Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_X12送貨地點_X11客戶資料")),X11客戶Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_X12送貨地點_X11客戶資料"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is稱呼Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.稱呼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set稱呼Null()
            Me(Me.tableX12送貨.稱呼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電話Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電話Null()
            Me(Me.tableX12送貨.電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is接洽人Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.接洽人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set接洽人Null()
            Me(Me.tableX12送貨.接洽人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵遞區號Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.郵遞區號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵遞區號Null()
            Me(Me.tableX12送貨.郵遞區號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is縣市鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.縣市鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set縣市鄉鎮Null()
            Me(Me.tableX12送貨.縣市鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送貨地址Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.送貨地址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送貨地址Null()
            Me(Me.tableX12送貨.送貨地址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableX12送貨.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableX12送貨.備註Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X01人事Row
        Inherits Global.System.Data.DataRow
        
        Private tableX01人事 As X01人事DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX01人事 = CType(Me.Table,X01人事DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableX01人事.序Column),Integer)
            End Get
            Set
                Me(Me.tableX01人事.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 代號() As String
            Get
                Return CType(Me(Me.tableX01人事.代號Column),String)
            End Get
            Set
                Me(Me.tableX01人事.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 姓名() As String
            Get
                Return CType(Me(Me.tableX01人事.姓名Column),String)
            End Get
            Set
                Me(Me.tableX01人事.姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分機號碼() As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.分機號碼Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '分機號碼' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.分機號碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 職稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.職稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '職稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.職稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳號() As String
            Get
                Return CType(Me(Me.tableX01人事.帳號Column),String)
            End Get
            Set
                Me(Me.tableX01人事.帳號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 密碼() As String
            Get
                Return CType(Me(Me.tableX01人事.密碼Column),String)
            End Get
            Set
                Me(Me.tableX01人事.密碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 權限() As Integer
            Get
                Return CType(Me(Me.tableX01人事.權限Column),Integer)
            End Get
            Set
                Me(Me.tableX01人事.權限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 等級() As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.等級Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '等級' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 離職日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.離職日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '離職日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.離職日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門S() As String
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.部門SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '部門S' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.部門SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableX01人事.部門Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X01人事' 中資料行 '部門' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX01人事.部門Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分機號碼Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.分機號碼Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分機號碼Null()
            Me(Me.tableX01人事.分機號碼Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is職稱Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.職稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set職稱Null()
            Me(Me.tableX01人事.職稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is等級Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.等級Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set等級Null()
            Me(Me.tableX01人事.等級Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is離職日期Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.離職日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set離職日期Null()
            Me(Me.tableX01人事.離職日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門SNull() As Boolean
            Return Me.IsNull(Me.tableX01人事.部門SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門SNull()
            Me(Me.tableX01人事.部門SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門Null() As Boolean
            Return Me.IsNull(Me.tableX01人事.部門Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門Null()
            Me(Me.tableX01人事.部門Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 規格尺寸Row
        Inherits Global.System.Data.DataRow
        
        Private table規格尺寸 As 規格尺寸DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table規格尺寸 = CType(Me.Table,規格尺寸DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 規格() As String
            Get
                Return CType(Me(Me.table規格尺寸.規格Column),String)
            End Get
            Set
                Me(Me.table規格尺寸.規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 尺寸() As String
            Get
                Try 
                    Return CType(Me(Me.table規格尺寸.尺寸Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '規格尺寸' 中資料行 '尺寸' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table規格尺寸.尺寸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table規格尺寸.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '規格尺寸' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table規格尺寸.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.table規格尺寸.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '規格尺寸' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table規格尺寸.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is尺寸Null() As Boolean
            Return Me.IsNull(Me.table規格尺寸.尺寸Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set尺寸Null()
            Me(Me.table規格尺寸.尺寸Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.table規格尺寸.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.table規格尺寸.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.table規格尺寸.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.table規格尺寸.備註Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 預設項目Row
        Inherits Global.System.Data.DataRow
        
        Private table預設項目 As 預設項目DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table預設項目 = CType(Me.Table,預設項目DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.table預設項目.序Column),Integer)
            End Get
            Set
                Me(Me.table預設項目.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欄位名稱() As String
            Get
                Try 
                    Return CType(Me(Me.table預設項目.欄位名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '預設項目' 中資料行 '欄位名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table預設項目.欄位名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欄位資料() As String
            Get
                Try 
                    Return CType(Me(Me.table預設項目.欄位資料Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '預設項目' 中資料行 '欄位資料' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table預設項目.欄位資料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table預設項目.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 '預設項目' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table預設項目.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is欄位名稱Null() As Boolean
            Return Me.IsNull(Me.table預設項目.欄位名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set欄位名稱Null()
            Me(Me.table預設項目.欄位名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is欄位資料Null() As Boolean
            Return Me.IsNull(Me.table預設項目.欄位資料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set欄位資料Null()
            Me(Me.table預設項目.欄位資料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.table預設項目.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.table預設項目.順序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 客戶等級Row
        Inherits Global.System.Data.DataRow
        
        Private table客戶等級 As 客戶等級DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table客戶等級 = CType(Me.Table,客戶等級DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.table客戶等級.序Column),Integer)
            End Get
            Set
                Me(Me.table客戶等級.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格序號() As Byte
            Get
                Return CType(Me(Me.table客戶等級.價格序號Column),Byte)
            End Get
            Set
                Me(Me.table客戶等級.價格序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 等級代碼() As String
            Get
                Return CType(Me(Me.table客戶等級.等級代碼Column),String)
            End Get
            Set
                Me(Me.table客戶等級.等級代碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 等級名稱() As String
            Get
                Return CType(Me(Me.table客戶等級.等級名稱Column),String)
            End Get
            Set
                Me(Me.table客戶等級.等級名稱Column) = value
            End Set
        End Property
    End Class
    
End Class
