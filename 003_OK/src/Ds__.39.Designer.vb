Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VD班別統計Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台() As String
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.機台Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '機台' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.機台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別() As String
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.班別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '班別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.班別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 領機() As String
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.領機Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '領機' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.領機Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二手() As String
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.二手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '二手' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.二手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三手() As String
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.三手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '三手' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.三手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 總組數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.總組數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '總組數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.總組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 總車數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.總車數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '總車數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.總車數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 總金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVD班別統計.總金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VD班別統計' 中資料行 '總金額' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVD班別統計.總金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機台Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.機台Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機台Null()
            Me(Me.tableVD班別統計.機台Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is班別Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.班別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set班別Null()
            Me(Me.tableVD班別統計.班別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is領機Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.領機Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set領機Null()
            Me(Me.tableVD班別統計.領機Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二手Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.二手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二手Null()
            Me(Me.tableVD班別統計.二手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三手Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.三手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三手Null()
            Me(Me.tableVD班別統計.三手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is總組數Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.總組數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set總組數Null()
            Me(Me.tableVD班別統計.總組數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is總車數Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.總車數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set總車數Null()
            Me(Me.tableVD班別統計.總車數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is總金額Null() As Boolean
            Return Me.IsNull(Me.tableVD班別統計.總金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set總金額Null()
            Me(Me.tableVD班別統計.總金額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B4C狀態Row
        Inherits Global.System.Data.DataRow
        
        Private tableB4C狀態 As B4C狀態DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB4C狀態 = CType(Me.Table,B4C狀態DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號() As Integer
            Get
                Return CType(Me(Me.tableB4C狀態.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableB4C狀態.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組別() As String
            Get
                Return CType(Me(Me.tableB4C狀態.組別Column),String)
            End Get
            Set
                Me(Me.tableB4C狀態.組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷正數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.印刷正數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '印刷正數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.印刷正數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成數量() As Integer
            Get
                Return CType(Me(Me.tableB4C狀態.完成數量Column),Integer)
            End Get
            Set
                Me(Me.tableB4C狀態.完成數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.印刷項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '印刷項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.印刷項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.機台Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '機台' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.機台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.班別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '班別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.班別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 領機姓名() As String
            Get
                Return CType(Me(Me.tableB4C狀態.領機姓名Column),String)
            End Get
            Set
                Me(Me.tableB4C狀態.領機姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 留版狀態() As Byte
            Get
                Return CType(Me(Me.tableB4C狀態.留版狀態Column),Byte)
            End Get
            Set
                Me(Me.tableB4C狀態.留版狀態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完工() As Boolean
            Get
                Return CType(Me(Me.tableB4C狀態.完工Column),Boolean)
            End Get
            Set
                Me(Me.tableB4C狀態.完工Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 台號() As Integer
            Get
                Return CType(Me(Me.tableB4C狀態.台號Column),Integer)
            End Get
            Set
                Me(Me.tableB4C狀態.台號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日期() As Date
            Get
                Return CType(Me(Me.tableB4C狀態.日期Column),Date)
            End Get
            Set
                Me(Me.tableB4C狀態.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成版數() As Integer
            Get
                Return CType(Me(Me.tableB4C狀態.完成版數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C狀態.完成版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 排班日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB4C狀態.排班日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C狀態' 中資料行 '排班日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C狀態.排班日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異常原因() As Byte
            Get
                Return CType(Me(Me.tableB4C狀態.異常原因Column),Byte)
            End Get
            Set
                Me(Me.tableB4C狀態.異常原因Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B4C印刷Row() As B4C印刷Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("B4C_狀態")),B4C印刷Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("B4C_狀態"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷正數Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.印刷正數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷正數Null()
            Me(Me.tableB4C狀態.印刷正數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableB4C狀態.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷項目Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.印刷項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷項目Null()
            Me(Me.tableB4C狀態.印刷項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機台Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.機台Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機台Null()
            Me(Me.tableB4C狀態.機台Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is班別Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.班別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set班別Null()
            Me(Me.tableB4C狀態.班別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableB4C狀態.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is排班日期Null() As Boolean
            Return Me.IsNull(Me.tableB4C狀態.排班日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set排班日期Null()
            Me(Me.tableB4C狀態.排班日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PF印刷完工Row
        Inherits Global.System.Data.DataRow
        
        Private tablePF印刷完工 As PF印刷完工DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePF印刷完工 = CType(Me.Table,PF印刷完工DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完工時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePF印刷完工.完工時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PF印刷完工' 中資料行 '完工時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePF印刷完工.完工時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Return CType(Me(Me.tablePF印刷完工.客戶Column),String)
            End Get
            Set
                Me(Me.tablePF印刷完工.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tablePF印刷完工.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PF印刷完工' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePF印刷完工.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成數量() As Integer
            Get
                Return CType(Me(Me.tablePF印刷完工.完成數量Column),Integer)
            End Get
            Set
                Me(Me.tablePF印刷完工.完成數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商簡稱() As String
            Get
                Try 
                    Return CType(Me(Me.tablePF印刷完工.廠商簡稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PF印刷完工' 中資料行 '廠商簡稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePF印刷完工.廠商簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tablePF印刷完工.製程名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PF印刷完工' 中資料行 '製程名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePF印刷完工.製程名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tablePF印刷完工.工單編號Column),String)
            End Get
            Set
                Me(Me.tablePF印刷完工.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完工時間Null() As Boolean
            Return Me.IsNull(Me.tablePF印刷完工.完工時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完工時間Null()
            Me(Me.tablePF印刷完工.完工時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tablePF印刷完工.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tablePF印刷完工.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商簡稱Null() As Boolean
            Return Me.IsNull(Me.tablePF印刷完工.廠商簡稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商簡稱Null()
            Me(Me.tablePF印刷完工.廠商簡稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is製程名稱Null() As Boolean
            Return Me.IsNull(Me.tablePF印刷完工.製程名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set製程名稱Null()
            Me(Me.tablePF印刷完工.製程名稱Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P2機台RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P2機台Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P2機台Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P2機台Row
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
    Public Class P2機台參數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P2機台參數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P2機台參數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P2機台參數Row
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
    Public Class P1印工參數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P1印工參數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P1印工參數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P1印工參數Row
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
    Public Class P3班別RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P3班別Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P3班別Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P3班別Row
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
    Public Class P3班別參數RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As P3班別參數Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As P3班別參數Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As P3班別參數Row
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
    Public Class X1人事RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As X1人事Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As X1人事Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As X1人事Row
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
