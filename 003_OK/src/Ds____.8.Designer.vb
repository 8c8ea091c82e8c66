Option Strict Off
Option Explicit On

Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PA3價格Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc14Null()
            Me(Me.tablePA3價格.Pc14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc15Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc15Null()
            Me(Me.tablePA3價格.Pc15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc16Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc16Null()
            Me(Me.tablePA3價格.Pc16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1Null()
            Me(Me.tablePA3價格.P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1ANull() As Boolean
            Return Me.IsNull(Me.tablePA3價格.P1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1ANull()
            Me(Me.tablePA3價格.P1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2Null()
            Me(Me.tablePA3價格.P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2ANull() As Boolean
            Return Me.IsNull(Me.tablePA3價格.P2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2ANull()
            Me(Me.tablePA3價格.P2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.P3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3Null()
            Me(Me.tablePA3價格.P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3ANull() As Boolean
            Return Me.IsNull(Me.tablePA3價格.P3AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3ANull()
            Me(Me.tablePA3價格.P3AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PA4價格Row
        Inherits Global.System.Data.DataRow
        
        Private tablePA4價格 As PA4價格DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePA4價格 = CType(Me.Table,PA4價格DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Return CType(Me(Me.tablePA4價格.PP序號Column),Integer)
            End Get
            Set
                Me(Me.tablePA4價格.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 數量() As Integer
            Get
                Return CType(Me(Me.tablePA4價格.數量Column),Integer)
            End Get
            Set
                Me(Me.tablePA4價格.數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA4價格.P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA4價格' 中資料行 'P1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA4價格.P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA4價格.P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA4價格' 中資料行 'P2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA4價格.P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA4價格.P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA4價格' 中資料行 'P3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA4價格.P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA4價格.P1AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA4價格' 中資料行 'P1A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA4價格.P1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA4價格.P2AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA4價格' 中資料行 'P2A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA4價格.P2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA4價格.P3AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA4價格' 中資料行 'P3A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA4價格.P3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1Null() As Boolean
            Return Me.IsNull(Me.tablePA4價格.P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1Null()
            Me(Me.tablePA4價格.P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2Null() As Boolean
            Return Me.IsNull(Me.tablePA4價格.P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2Null()
            Me(Me.tablePA4價格.P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3Null() As Boolean
            Return Me.IsNull(Me.tablePA4價格.P3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3Null()
            Me(Me.tablePA4價格.P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1ANull() As Boolean
            Return Me.IsNull(Me.tablePA4價格.P1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1ANull()
            Me(Me.tablePA4價格.P1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2ANull() As Boolean
            Return Me.IsNull(Me.tablePA4價格.P2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2ANull()
            Me(Me.tablePA4價格.P2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3ANull() As Boolean
            Return Me.IsNull(Me.tablePA4價格.P3AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3ANull()
            Me(Me.tablePA4價格.P3AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VPP明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableVPP明細 As VPP明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVPP明細 = CType(Me.Table,VPP明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA1PP() As Integer
            Get
                Return CType(Me(Me.tableVPP明細.PA1PPColumn),Integer)
            End Get
            Set
                Me(Me.tableVPP明細.PA1PPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Return CType(Me(Me.tableVPP明細.PP序號Column),Integer)
            End Get
            Set
                Me(Me.tableVPP明細.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單位() As String
            Get
                Return CType(Me(Me.tableVPP明細.單位Column),String)
            End Get
            Set
                Me(Me.tableVPP明細.單位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 任意數量() As Boolean
            Get
                Return CType(Me(Me.tableVPP明細.任意數量Column),Boolean)
            End Get
            Set
                Me(Me.tableVPP明細.任意數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格表() As Byte
            Get
                Return CType(Me(Me.tableVPP明細.價格表Column),Byte)
            End Get
            Set
                Me(Me.tableVPP明細.價格表Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格區分() As Byte
            Get
                Return CType(Me(Me.tableVPP明細.價格區分Column),Byte)
            End Get
            Set
                Me(Me.tableVPP明細.價格區分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 類型() As Byte
            Get
                Return CType(Me(Me.tableVPP明細.類型Column),Byte)
            End Get
            Set
                Me(Me.tableVPP明細.類型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 免運費() As Boolean
            Get
                Return CType(Me(Me.tableVPP明細.免運費Column),Boolean)
            End Get
            Set
                Me(Me.tableVPP明細.免運費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 主說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.主說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '主說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.主說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 點數() As Decimal
            Get
                Return CType(Me(Me.tableVPP明細.點數Column),Decimal)
            End Get
            Set
                Me(Me.tableVPP明細.點數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公版() As Boolean
            Get
                Return CType(Me(Me.tableVPP明細.公版Column),Boolean)
            End Get
            Set
                Me(Me.tableVPP明細.公版Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大圖() As Boolean
            Get
                Return CType(Me(Me.tableVPP明細.大圖Column),Boolean)
            End Get
            Set
                Me(Me.tableVPP明細.大圖Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本才() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.基本才Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '基本才' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.基本才Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 檔名代號() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.檔名代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '檔名代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.檔名代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價參考() As Byte
            Get
                Return CType(Me(Me.tableVPP明細.計價參考Column),Byte)
            End Get
            Set
                Me(Me.tableVPP明細.計價參考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 參考序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.參考序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '參考序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.參考序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 倍率金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.倍率金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '倍率金額' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.倍率金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 耗材費() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.耗材費Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '耗材費' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.耗材費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印寬度() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.列印寬度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '列印寬度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.列印寬度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.M1序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 'M1序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.M1序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格位數() As Integer
            Get
                Return CType(Me(Me.tableVPP明細.價格位數Column),Integer)
            End Get
            Set
                Me(Me.tableVPP明細.價格位數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格取捨() As Byte
            Get
                Return CType(Me(Me.tableVPP明細.價格取捨Column),Byte)
            End Get
            Set
                Me(Me.tableVPP明細.價格取捨Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.順序Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 額外選單() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.額外選單Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '額外選單' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.額外選單Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 損耗寬度() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.損耗寬度Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '損耗寬度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.損耗寬度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 免運費金額() As Integer
            Get
                Return CType(Me(Me.tableVPP明細.免運費金額Column),Integer)
            End Get
            Set
                Me(Me.tableVPP明細.免運費金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 預設廠商() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPP明細.預設廠商Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'VPP明細' 中資料行 '預設廠商' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVPP明細.預設廠商Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.tableVPP明細.品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is主說明Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.主說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set主說明Null()
            Me(Me.tableVPP明細.主說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is基本才Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.基本才Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set基本才Null()
            Me(Me.tableVPP明細.基本才Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is檔名代號Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.檔名代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set檔名代號Null()
            Me(Me.tableVPP明細.檔名代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is參考序號Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.參考序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set參考序號Null()
            Me(Me.tableVPP明細.參考序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is倍率金額Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.倍率金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set倍率金額Null()
            Me(Me.tableVPP明細.倍率金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is說明Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set說明Null()
            Me(Me.tableVPP明細.說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is耗材費Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.耗材費Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set耗材費Null()
            Me(Me.tableVPP明細.耗材費Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is列印寬度Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.列印寬度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set列印寬度Null()
            Me(Me.tableVPP明細.列印寬度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM1序號Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.M1序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM1序號Null()
            Me(Me.tableVPP明細.M1序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableVPP明細.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is額外選單Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.額外選單Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set額外選單Null()
            Me(Me.tableVPP明細.額外選單Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is損耗寬度Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.損耗寬度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set損耗寬度Null()
            Me(Me.tableVPP明細.損耗寬度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is預設廠商Null() As Boolean
            Return Me.IsNull(Me.tableVPP明細.預設廠商Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set預設廠商Null()
            Me(Me.tableVPP明細.預設廠商Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
