Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class X1人事Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set離職日期Null()
            Me(Me.tableX1人事.離職日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableX1人事.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is相片Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.相片Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set相片Null()
            Me(Me.tableX1人事.相片Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門SNull() As Boolean
            Return Me.IsNull(Me.tableX1人事.部門SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門SNull()
            Me(Me.tableX1人事.部門SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetX2人事參數Rows() As X2人事參數Row()
            If (Me.Table.ChildRelations("X2_X1") Is Nothing) Then
                Return New X2人事參數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("X2_X1")),X2人事參數Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class X2人事參數Row
        Inherits Global.System.Data.DataRow
        
        Private tableX2人事參數 As X2人事參數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX2人事參數 = CType(Me.Table,X2人事參數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 人事序號() As Integer
            Get
                Return CType(Me(Me.tableX2人事參數.人事序號Column),Integer)
            End Get
            Set
                Me(Me.tableX2人事參數.人事序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始日期() As Date
            Get
                Return CType(Me(Me.tableX2人事參數.起始日期Column),Date)
            End Get
            Set
                Me(Me.tableX2人事參數.起始日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 係數() As Decimal
            Get
                Return CType(Me(Me.tableX2人事參數.係數Column),Decimal)
            End Get
            Set
                Me(Me.tableX2人事參數.係數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X01人事資料Row() As X1人事Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("X2_X1")),X1人事Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("X2_X1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class W2印工班別Row
        Inherits Global.System.Data.DataRow
        
        Private tableW2印工班別 As W2印工班別DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableW2印工班別 = CType(Me.Table,W2印工班別DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印工序號() As Integer
            Get
                Return CType(Me(Me.tableW2印工班別.印工序號Column),Integer)
            End Get
            Set
                Me(Me.tableW2印工班別.印工序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台序號() As Integer
            Get
                Return CType(Me(Me.tableW2印工班別.機台序號Column),Integer)
            End Get
            Set
                Me(Me.tableW2印工班別.機台序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別序號() As Integer
            Get
                Return CType(Me(Me.tableW2印工班別.班別序號Column),Integer)
            End Get
            Set
                Me(Me.tableW2印工班別.班別序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上班時間() As Date
            Get
                Return CType(Me(Me.tableW2印工班別.上班時間Column),Date)
            End Get
            Set
                Me(Me.tableW2印工班別.上班時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 下班時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.下班時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '下班時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.下班時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 領機() As Integer
            Get
                Return CType(Me(Me.tableW2印工班別.領機Column),Integer)
            End Get
            Set
                Me(Me.tableW2印工班別.領機Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二手() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.二手Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '二手' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.二手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三手() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.三手Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '三手' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.三手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 人數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.人數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '人數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.人數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台() As String
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.機台Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '機台' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.機台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別() As String
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.班別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '班別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.班別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 領機姓名() As String
            Get
                Return CType(Me(Me.tableW2印工班別.領機姓名Column),String)
            End Get
            Set
                Me(Me.tableW2印工班別.領機姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二手姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.二手姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '二手姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.二手姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三手姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.三手姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '三手姓名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.三手姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 明細() As Integer
            Get
                Return CType(Me(Me.tableW2印工班別.明細Column),Integer)
            End Get
            Set
                Me(Me.tableW2印工班別.明細Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工時() As Integer
            Get
                Return CType(Me(Me.tableW2印工班別.工時Column),Integer)
            End Get
            Set
                Me(Me.tableW2印工班別.工時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上班日期() As String
            Get
                Try 
                    Return CType(Me(Me.tableW2印工班別.上班日期Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W2印工班別' 中資料行 '上班日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW2印工班別.上班日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is下班時間Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.下班時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set下班時間Null()
            Me(Me.tableW2印工班別.下班時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二手Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.二手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二手Null()
            Me(Me.tableW2印工班別.二手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三手Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.三手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三手Null()
            Me(Me.tableW2印工班別.三手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is人數Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.人數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set人數Null()
            Me(Me.tableW2印工班別.人數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is機台Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.機台Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set機台Null()
            Me(Me.tableW2印工班別.機台Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is班別Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.班別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set班別Null()
            Me(Me.tableW2印工班別.班別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二手姓名Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.二手姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二手姓名Null()
            Me(Me.tableW2印工班別.二手姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三手姓名Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.三手姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三手姓名Null()
            Me(Me.tableW2印工班別.三手姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上班日期Null() As Boolean
            Return Me.IsNull(Me.tableW2印工班別.上班日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上班日期Null()
            Me(Me.tableW2印工班別.上班日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetW3印工明細Rows() As W3印工明細Row()
            If (Me.Table.ChildRelations("W3_W2") Is Nothing) Then
                Return New W3印工明細Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("W3_W2")),W3印工明細Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class W3印工明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableW3印工明細 As W3印工明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableW3印工明細 = CType(Me.Table,W3印工明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.序Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印工序號() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.印工序號Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.印工序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組別() As String
            Get
                Return CType(Me(Me.tableW3印工明細.組別Column),String)
            End Get
            Set
                Me(Me.tableW3印工明細.組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開工時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.開工時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '開工時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.開工時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完工時間() As Date
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.完工時間Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '完工時間' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.完工時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成數量() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.完成數量Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.完成數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成版數() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.完成版數Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.完成版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 金額比率() As Decimal
            Get
                Return CType(Me(Me.tableW3印工明細.金額比率Column),Decimal)
            End Get
            Set
                Me(Me.tableW3印工明細.金額比率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 留版狀態() As Byte
            Get
                Return CType(Me(Me.tableW3印工明細.留版狀態Column),Byte)
            End Get
            Set
                Me(Me.tableW3印工明細.留版狀態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異常原因() As Byte
            Get
                Return CType(Me(Me.tableW3印工明細.異常原因Column),Byte)
            End Get
            Set
                Me(Me.tableW3印工明細.異常原因Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完工() As Boolean
            Get
                Return CType(Me(Me.tableW3印工明細.完工Column),Boolean)
            End Get
            Set
                Me(Me.tableW3印工明細.完工Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單編號() As String
            Get
                Return CType(Me(Me.tableW3印工明細.工單編號Column),String)
            End Get
            Set
                Me(Me.tableW3印工明細.工單編號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Return CType(Me(Me.tableW3印工明細.客戶Column),String)
            End Get
            Set
                Me(Me.tableW3印工明細.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷正數() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.印刷正數Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.印刷正數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.工作說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '工作說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.工作說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.印刷金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '印刷金額' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.印刷金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分批生產() As Boolean
            Get
                Return CType(Me(Me.tableW3印工明細.分批生產Column),Boolean)
            End Get
            Set
                Me(Me.tableW3印工明細.分批生產Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別() As String
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.班別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '班別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.班別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 排班序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW3印工明細.排班序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'W3印工明細' 中資料行 '排班序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableW3印工明細.排班序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工時() As Integer
            Get
                Return CType(Me(Me.tableW3印工明細.工時Column),Integer)
            End Get
            Set
                Me(Me.tableW3印工明細.工時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W2印工班別Row() As W2印工班別Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("W3_W2")),W2印工班別Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("W3_W2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開工時間Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.開工時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開工時間Null()
            Me(Me.tableW3印工明細.開工時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完工時間Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.完工時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完工時間Null()
            Me(Me.tableW3印工明細.完工時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableW3印工明細.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableW3印工明細.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tableW3印工明細.項目Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
