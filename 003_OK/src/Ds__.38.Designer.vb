Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class W3印工明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableW3印工明細.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作說明Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.工作說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作說明Null()
            Me(Me.tableW3印工明細.工作說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷金額Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.印刷金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷金額Null()
            Me(Me.tableW3印工明細.印刷金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is班別Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.班別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set班別Null()
            Me(Me.tableW3印工明細.班別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is排班序號Null() As Boolean
            Return Me.IsNull(Me.tableW3印工明細.排班序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set排班序號Null()
            Me(Me.tableW3印工明細.排班序號Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B4C印刷Row
        Inherits Global.System.Data.DataRow
        
        Private tableB4C印刷 As B4C印刷DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB4C印刷 = CType(Me.Table,B4C印刷DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.項目順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '項目順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.項目順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷名稱() As String
            Get
                Return CType(Me(Me.tableB4C印刷.印刷名稱Column),String)
            End Get
            Set
                Me(Me.tableB4C印刷.印刷名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷方式() As Byte
            Get
                Return CType(Me(Me.tableB4C印刷.印刷方式Column),Byte)
            End Get
            Set
                Me(Me.tableB4C印刷.印刷方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷.組數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷.組數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷.版數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷.版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度() As Byte
            Get
                Return CType(Me(Me.tableB4C印刷.進度Column),Byte)
            End Get
            Set
                Me(Me.tableB4C印刷.進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷正數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷.印刷正數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷.印刷正數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶簡稱() As String
            Get
                Return CType(Me(Me.tableB4C印刷.客戶簡稱Column),String)
            End Get
            Set
                Me(Me.tableB4C印刷.客戶簡稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.工作說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '工作說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.工作說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.廠商代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '廠商代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 前版數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷.前版數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷.前版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後版數() As Integer
            Get
                Return CType(Me(Me.tableB4C印刷.後版數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C印刷.後版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 台號編台() As String
            Get
                Return CType(Me(Me.tableB4C印刷.台號編台Column),String)
            End Get
            Set
                Me(Me.tableB4C印刷.台號編台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 模數() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableB4C印刷.模數Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C印刷' 中資料行 '模數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C印刷.模數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目順序Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.項目順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目順序Null()
            Me(Me.tableB4C印刷.項目順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目Null()
            Me(Me.tableB4C印刷.項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableB4C印刷.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableB4C印刷.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作說明Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.工作說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作說明Null()
            Me(Me.tableB4C印刷.工作說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableB4C印刷.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商代號Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.廠商代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商代號Null()
            Me(Me.tableB4C印刷.廠商代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is模數Null() As Boolean
            Return Me.IsNull(Me.tableB4C印刷.模數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set模數Null()
            Me(Me.tableB4C印刷.模數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB4C組別Rows() As B4C組別Row()
            If (Me.Table.ChildRelations("B4C_組別") Is Nothing) Then
                Return New B4C組別Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("B4C_組別")),B4C組別Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB4C狀態Rows() As B4C狀態Row()
            If (Me.Table.ChildRelations("B4C_狀態") Is Nothing) Then
                Return New B4C狀態Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("B4C_狀態")),B4C狀態Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B4C組別Row
        Inherits Global.System.Data.DataRow
        
        Private tableB4C組別 As B4C組別DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB4C組別 = CType(Me.Table,B4C組別DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號() As Integer
            Get
                Return CType(Me(Me.tableB4C組別.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableB4C組別.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 台號編台() As String
            Get
                Return CType(Me(Me.tableB4C組別.台號編台Column),String)
            End Get
            Set
                Me(Me.tableB4C組別.台號編台Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.項目順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '項目順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.項目順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.印刷項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '印刷項目' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.印刷項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 組別() As String
            Get
                Return CType(Me(Me.tableB4C組別.組別Column),String)
            End Get
            Set
                Me(Me.tableB4C組別.組別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 版數() As Integer
            Get
                Return CType(Me(Me.tableB4C組別.版數Column),Integer)
            End Get
            Set
                Me(Me.tableB4C組別.版數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷正數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.印刷正數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '印刷正數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.印刷正數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.付印數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '付印數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.付印數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.進度Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '進度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.進度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 完成數量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.完成數量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '完成數量' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.完成數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工單名稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.工單名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '工單名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.工單名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 客戶() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.客戶Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '客戶' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.客戶Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印版來源() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.印版來源Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '印版來源' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.印版來源Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.工作說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '工作說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.工作說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableB4C組別.廠商代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4C組別' 中資料行 '廠商代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4C組別.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 台號() As Integer
            Get
                Return CType(Me(Me.tableB4C組別.台號Column),Integer)
            End Get
            Set
                Me(Me.tableB4C組別.台號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B4C印刷Row() As B4C印刷Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("B4C_組別")),B4C印刷Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("B4C_組別"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目順序Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.項目順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目順序Null()
            Me(Me.tableB4C組別.項目順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷項目Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.印刷項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷項目Null()
            Me(Me.tableB4C組別.印刷項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印刷正數Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.印刷正數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印刷正數Null()
            Me(Me.tableB4C組別.印刷正數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印數量Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.付印數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印數量Null()
            Me(Me.tableB4C組別.付印數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is進度Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.進度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set進度Null()
            Me(Me.tableB4C組別.進度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is完成數量Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.完成數量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set完成數量Null()
            Me(Me.tableB4C組別.完成數量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工單名稱Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.工單名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工單名稱Null()
            Me(Me.tableB4C組別.工單名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is客戶Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.客戶Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set客戶Null()
            Me(Me.tableB4C組別.客戶Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is印版來源Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.印版來源Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set印版來源Null()
            Me(Me.tableB4C組別.印版來源Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作說明Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.工作說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作說明Null()
            Me(Me.tableB4C組別.工作說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商代號Null() As Boolean
            Return Me.IsNull(Me.tableB4C組別.廠商代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商代號Null()
            Me(Me.tableB4C組別.廠商代號Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VD班別統計Row
        Inherits Global.System.Data.DataRow
        
        Private tableVD班別統計 As VD班別統計DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVD班別統計 = CType(Me.Table,VD班別統計DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日期() As Date
            Get
                Return CType(Me(Me.tableVD班別統計.日期Column),Date)
            End Get
            Set
                Me(Me.tableVD班別統計.日期Column) = value
            End Set
        End Property
        
    End Class
    
End Class
