Option Strict Off
Option Explicit On

Partial Public Class Ds印工
    Inherits Global.System.Data.DataSet
    
    Partial Public Class P2機台Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableP2機台.廠商代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P2機台' 中資料行 '廠商代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP2機台.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 幣別() As Byte
            Get
                Return CType(Me(Me.tableP2機台.幣別Column),Byte)
            End Get
            Set
                Me(Me.tableP2機台.幣別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商代號Null() As Boolean
            Return Me.IsNull(Me.tableP2機台.廠商代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商代號Null()
            Me(Me.tableP2機台.廠商代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetP2機台參數Rows() As P2機台參數Row()
            If (Me.Table.ChildRelations("P3_P2") Is Nothing) Then
                Return New P2機台參數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("P3_P2")),P2機台參數Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P2機台參數Row
        Inherits Global.System.Data.DataRow
        
        Private tableP2機台參數 As P2機台參數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP2機台參數 = CType(Me.Table,P2機台參數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 機台序號() As Integer
            Get
                Return CType(Me(Me.tableP2機台參數.機台序號Column),Integer)
            End Get
            Set
                Me(Me.tableP2機台參數.機台序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始日期() As Date
            Get
                Return CType(Me(Me.tableP2機台參數.起始日期Column),Date)
            End Get
            Set
                Me(Me.tableP2機台參數.起始日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 係數() As Decimal
            Get
                Return CType(Me(Me.tableP2機台參數.係數Column),Decimal)
            End Get
            Set
                Me(Me.tableP2機台參數.係數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2機台Row() As P2機台Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("P3_P2")),P2機台Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("P3_P2"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P1印工參數Row
        Inherits Global.System.Data.DataRow
        
        Private tableP1印工參數 As P1印工參數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP1印工參數 = CType(Me.Table,P1印工參數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始日期() As Date
            Get
                Return CType(Me(Me.tableP1印工參數.起始日期Column),Date)
            End Get
            Set
                Me(Me.tableP1印工參數.起始日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 比率2() As Integer
            Get
                Return CType(Me(Me.tableP1印工參數.比率2Column),Integer)
            End Get
            Set
                Me(Me.tableP1印工參數.比率2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 比率2A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP1印工參數.比率2AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1印工參數' 中資料行 '比率2A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1印工參數.比率2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 比率3A() As Integer
            Get
                Return CType(Me(Me.tableP1印工參數.比率3AColumn),Integer)
            End Get
            Set
                Me(Me.tableP1印工參數.比率3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 比率3B() As Integer
            Get
                Return CType(Me(Me.tableP1印工參數.比率3BColumn),Integer)
            End Get
            Set
                Me(Me.tableP1印工參數.比率3BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 比率3C() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableP1印工參數.比率3CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'P1印工參數' 中資料行 '比率3C' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableP1印工參數.比率3CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is比率2ANull() As Boolean
            Return Me.IsNull(Me.tableP1印工參數.比率2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set比率2ANull()
            Me(Me.tableP1印工參數.比率2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is比率3CNull() As Boolean
            Return Me.IsNull(Me.tableP1印工參數.比率3CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set比率3CNull()
            Me(Me.tableP1印工參數.比率3CColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P3班別Row
        Inherits Global.System.Data.DataRow
        
        Private tableP3班別 As P3班別DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP3班別 = CType(Me.Table,P3班別DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableP3班別.序Column),Integer)
            End Get
            Set
                Me(Me.tableP3班別.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別() As String
            Get
                Return CType(Me(Me.tableP3班別.班別Column),String)
            End Get
            Set
                Me(Me.tableP3班別.班別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上班時間() As Date
            Get
                Return CType(Me(Me.tableP3班別.上班時間Column),Date)
            End Get
            Set
                Me(Me.tableP3班別.上班時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 下班時間() As Date
            Get
                Return CType(Me(Me.tableP3班別.下班時間Column),Date)
            End Get
            Set
                Me(Me.tableP3班別.下班時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetP3班別參數Rows() As P3班別參數Row()
            If (Me.Table.ChildRelations("P5_P4") Is Nothing) Then
                Return New P3班別參數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("P5_P4")),P3班別參數Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class P3班別參數Row
        Inherits Global.System.Data.DataRow
        
        Private tableP3班別參數 As P3班別參數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP3班別參數 = CType(Me.Table,P3班別參數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 班別序號() As Integer
            Get
                Return CType(Me(Me.tableP3班別參數.班別序號Column),Integer)
            End Get
            Set
                Me(Me.tableP3班別參數.班別序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始日期() As Date
            Get
                Return CType(Me(Me.tableP3班別參數.起始日期Column),Date)
            End Get
            Set
                Me(Me.tableP3班別參數.起始日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 係數() As Decimal
            Get
                Return CType(Me(Me.tableP3班別參數.係數Column),Decimal)
            End Get
            Set
                Me(Me.tableP3班別參數.係數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3班別Row() As P3班別Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("P5_P4")),P3班別Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("P5_P4"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class X1人事Row
        Inherits Global.System.Data.DataRow
        
        Private tableX1人事 As X1人事DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableX1人事 = CType(Me.Table,X1人事DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序() As Integer
            Get
                Return CType(Me(Me.tableX1人事.序Column),Integer)
            End Get
            Set
                Me(Me.tableX1人事.序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 代號() As String
            Get
                Return CType(Me(Me.tableX1人事.代號Column),String)
            End Get
            Set
                Me(Me.tableX1人事.代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 姓名() As String
            Get
                Return CType(Me(Me.tableX1人事.姓名Column),String)
            End Get
            Set
                Me(Me.tableX1人事.姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 身分證號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.身分證號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '身分證號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.身分證號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出生日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.出生日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '出生日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.出生日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 性別() As Boolean
            Get
                Return CType(Me(Me.tableX1人事.性別Column),Boolean)
            End Get
            Set
                Me(Me.tableX1人事.性別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住家電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.住家電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '住家電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.住家電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 行動電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.行動電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '行動電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.行動電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵遞區號() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.郵遞區號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '郵遞區號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.郵遞區號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 縣市鄉鎮() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.縣市鄉鎮Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '縣市鄉鎮' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.縣市鄉鎮Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通訊地址() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.通訊地址Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '通訊地址' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.通訊地址Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電子信箱() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.電子信箱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '電子信箱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.電子信箱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡人() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.連絡人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '連絡人' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.連絡人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡人關係() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.連絡人關係Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '連絡人關係' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.連絡人關係Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡人電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.連絡人電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '連絡人電話' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.連絡人電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.部門Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '部門' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.部門Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 職稱() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.職稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '職稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.職稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 帳號() As String
            Get
                Return CType(Me(Me.tableX1人事.帳號Column),String)
            End Get
            Set
                Me(Me.tableX1人事.帳號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 密碼() As String
            Get
                Return CType(Me(Me.tableX1人事.密碼Column),String)
            End Get
            Set
                Me(Me.tableX1人事.密碼Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 權限() As Integer
            Get
                Return CType(Me(Me.tableX1人事.權限Column),Integer)
            End Get
            Set
                Me(Me.tableX1人事.權限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 到職日期() As Date
            Get
                Return CType(Me(Me.tableX1人事.到職日期Column),Date)
            End Get
            Set
                Me(Me.tableX1人事.到職日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 離職日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.離職日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '離職日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.離職日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 相片() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.相片Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '相片' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.相片Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門S() As String
            Get
                Try 
                    Return CType(Me(Me.tableX1人事.部門SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'X1人事' 中資料行 '部門S' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableX1人事.部門SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is身分證號Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.身分證號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set身分證號Null()
            Me(Me.tableX1人事.身分證號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出生日期Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.出生日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出生日期Null()
            Me(Me.tableX1人事.出生日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is住家電話Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.住家電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set住家電話Null()
            Me(Me.tableX1人事.住家電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is行動電話Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.行動電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set行動電話Null()
            Me(Me.tableX1人事.行動電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵遞區號Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.郵遞區號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵遞區號Null()
            Me(Me.tableX1人事.郵遞區號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is縣市鄉鎮Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.縣市鄉鎮Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set縣市鄉鎮Null()
            Me(Me.tableX1人事.縣市鄉鎮Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通訊地址Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.通訊地址Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通訊地址Null()
            Me(Me.tableX1人事.通訊地址Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電子信箱Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.電子信箱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電子信箱Null()
            Me(Me.tableX1人事.電子信箱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡人Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.連絡人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡人Null()
            Me(Me.tableX1人事.連絡人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡人關係Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.連絡人關係Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡人關係Null()
            Me(Me.tableX1人事.連絡人關係Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡人電話Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.連絡人電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡人電話Null()
            Me(Me.tableX1人事.連絡人電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.部門Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門Null()
            Me(Me.tableX1人事.部門Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is職稱Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.職稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set職稱Null()
            Me(Me.tableX1人事.職稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is離職日期Null() As Boolean
            Return Me.IsNull(Me.tableX1人事.離職日期Column)
        End Function
        
    End Class
    
End Class
