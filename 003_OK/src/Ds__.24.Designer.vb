Option Strict Off
Option Explicit On

Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B2A面積牌價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB2A面積牌價 As B2A面積牌價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB2A面積牌價 = CType(Me.Table,B2A面積牌價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 面積序號 As Integer
            Get
                Return CType(Me(Me.tableB2A面積牌價.面積序號Column),Integer)
            End Get
            Set
                Me(Me.tableB2A面積牌價.面積序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號 As Integer
            Get
                Return CType(Me(Me.tableB2A面積牌價.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableB2A面積牌價.製程序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作類別 As String
            Get
                Try 
                    Return CType(Me(Me.tableB2A面積牌價.工作類別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2A面積牌價' 中資料行 '工作類別' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2A面積牌價.工作類別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價別 As Byte
            Get
                Return CType(Me(Me.tableB2A面積牌價.價別Column),Byte)
            End Get
            Set
                Me(Me.tableB2A面積牌價.價別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價依據 As Byte
            Get
                Return CType(Me(Me.tableB2A面積牌價.單價依據Column),Byte)
            End Get
            Set
                Me(Me.tableB2A面積牌價.單價依據Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銷售基價 As Decimal
            Get
                Return CType(Me(Me.tableB2A面積牌價.銷售基價Column),Decimal)
            End Get
            Set
                Me(Me.tableB2A面積牌價.銷售基價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本價 As Decimal
            Get
                Return CType(Me(Me.tableB2A面積牌價.基本價Column),Decimal)
            End Get
            Set
                Me(Me.tableB2A面積牌價.基本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本面積 As Decimal
            Get
                Return CType(Me(Me.tableB2A面積牌價.基本面積Column),Decimal)
            End Get
            Set
                Me(Me.tableB2A面積牌價.基本面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序 As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB2A面積牌價.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2A面積牌價' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2A面積牌價.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本價 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB2A面積牌價.成本價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B2A面積牌價' 中資料行 '成本價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB2A面積牌價.成本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B0A製程科目Row As B0A製程科目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_B2A面積牌價_B0A製程科目")),B0A製程科目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_B2A面積牌價_B0A製程科目"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作類別Null() As Boolean
            Return Me.IsNull(Me.tableB2A面積牌價.工作類別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作類別Null()
            Me(Me.tableB2A面積牌價.工作類別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableB2A面積牌價.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableB2A面積牌價.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本價Null() As Boolean
            Return Me.IsNull(Me.tableB2A面積牌價.成本價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本價Null()
            Me(Me.tableB2A面積牌價.成本價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBYC牌價級數Rows() As BYC牌價級數Row()
            If (Me.Table.ChildRelations("BYC牌價級數_B2A面積牌價") Is Nothing) Then
                Return New BYC牌價級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BYC牌價級數_B2A面積牌價")),BYC牌價級數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBXC成本級數Rows() As BXC成本級數Row()
            If (Me.Table.ChildRelations("BXC_B2A") Is Nothing) Then
                Return New BXC成本級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BXC_B2A")),BXC成本級數Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B3A紙張牌價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB3A紙張牌價 As B3A紙張牌價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB3A紙張牌價 = CType(Me.Table,B3A紙張牌價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙張序號 As Integer
            Get
                Return CType(Me(Me.tableB3A紙張牌價.紙張序號Column),Integer)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.紙張序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號 As Integer
            Get
                Return CType(Me(Me.tableB3A紙張牌價.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.製程序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 磅數 As String
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.磅數Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '磅數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.磅數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙別名稱 As String
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.紙別名稱Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '紙別名稱' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.紙別名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 來紙規格 As String
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.來紙規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '來紙規格' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.來紙規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 來紙尺寸 As String
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.來紙尺寸Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '來紙尺寸' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.來紙尺寸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 裝訂紙類 As Byte
            Get
                Return CType(Me(Me.tableB3A紙張牌價.裝訂紙類Column),Byte)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.裝訂紙類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 條數 As Decimal
            Get
                Return CType(Me(Me.tableB3A紙張牌價.條數Column),Decimal)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.條數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基重 As String
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.基重Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '基重' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.基重Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 令重 As Decimal
            Get
                Return CType(Me(Me.tableB3A紙張牌價.令重Column),Decimal)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.令重Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價別 As Byte
            Get
                Return CType(Me(Me.tableB3A紙張牌價.價別Column),Byte)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.價別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價 As Decimal
            Get
                Return CType(Me(Me.tableB3A紙張牌價.單價Column),Decimal)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.牌價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '牌價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.牌價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 折扣比 As Integer
            Get
                Return CType(Me(Me.tableB3A紙張牌價.折扣比Column),Integer)
            End Get
            Set
                Me(Me.tableB3A紙張牌價.折扣比Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本單價 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.成本單價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '成本單價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.成本單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本折扣 As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB3A紙張牌價.成本折扣Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B3A紙張牌價' 中資料行 '成本折扣' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB3A紙張牌價.成本折扣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本備註 As String
            Get
                If Me.Is成本備註Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableB3A紙張牌價.成本備註Column),String)
                End If
            End Get
            Set
                Me(Me.tableB3A紙張牌價.成本備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B0A製程科目Row As B0A製程科目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_B3A紙張牌價_B0A製程科目")),B0A製程科目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_B3A紙張牌價_B0A製程科目"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is磅數Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.磅數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set磅數Null()
            Me(Me.tableB3A紙張牌價.磅數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紙別名稱Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.紙別名稱Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紙別名稱Null()
            Me(Me.tableB3A紙張牌價.紙別名稱Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is來紙規格Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.來紙規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set來紙規格Null()
            Me(Me.tableB3A紙張牌價.來紙規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is來紙尺寸Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.來紙尺寸Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set來紙尺寸Null()
            Me(Me.tableB3A紙張牌價.來紙尺寸Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is基重Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.基重Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set基重Null()
            Me(Me.tableB3A紙張牌價.基重Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is牌價Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.牌價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set牌價Null()
            Me(Me.tableB3A紙張牌價.牌價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本單價Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.成本單價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本單價Null()
            Me(Me.tableB3A紙張牌價.成本單價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本折扣Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.成本折扣Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本折扣Null()
            Me(Me.tableB3A紙張牌價.成本折扣Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本備註Null() As Boolean
            Return Me.IsNull(Me.tableB3A紙張牌價.成本備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本備註Null()
            Me(Me.tableB3A紙張牌價.成本備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBYC牌價級數Rows() As BYC牌價級數Row()
            If (Me.Table.ChildRelations("BYC牌價級數_B3A紙張牌價") Is Nothing) Then
                Return New BYC牌價級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BYC牌價級數_B3A紙張牌價")),BYC牌價級數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBXD紙張成本Rows() As BXD紙張成本Row()
            If (Me.Table.ChildRelations("BXD紙張成本_B3A紙張牌價") Is Nothing) Then
                Return New BXD紙張成本Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BXD紙張成本_B3A紙張牌價")),BXD紙張成本Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBXC成本級數Rows() As BXC成本級數Row()
            If (Me.Table.ChildRelations("BXC_B3A") Is Nothing) Then
                Return New BXC成本級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BXC_B3A")),BXC成本級數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDV牌價成本Rows() As DV牌價成本Row()
            If (Me.Table.ChildRelations("B3A紙張牌價_DV牌價成本") Is Nothing) Then
                Return New DV牌價成本Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("B3A紙張牌價_DV牌價成本")),DV牌價成本Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B4A印刷牌價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB4A印刷牌價 As B4A印刷牌價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB4A印刷牌價 = CType(Me.Table,B4A印刷牌價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 印刷序號 As Integer
            Get
                Return CType(Me(Me.tableB4A印刷牌價.印刷序號Column),Integer)
            End Get
            Set
                Me(Me.tableB4A印刷牌價.印刷序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號 As Integer
            Get
                Return CType(Me(Me.tableB4A印刷牌價.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableB4A印刷牌價.製程序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙張厚薄 As Byte
            Get
                Return CType(Me(Me.tableB4A印刷牌價.紙張厚薄Column),Byte)
            End Get
            Set
                Me(Me.tableB4A印刷牌價.紙張厚薄Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 付印規格 As String
            Get
                Try 
                    Return CType(Me(Me.tableB4A印刷牌價.付印規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4A印刷牌價' 中資料行 '付印規格' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4A印刷牌價.付印規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價基數 As Integer
            Get
                Return CType(Me(Me.tableB4A印刷牌價.計價基數Column),Integer)
            End Get
            Set
                Me(Me.tableB4A印刷牌價.計價基數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 每令售價 As Integer
            Get
                Return CType(Me(Me.tableB4A印刷牌價.每令售價Column),Integer)
            End Get
            Set
                Me(Me.tableB4A印刷牌價.每令售價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本量 As Integer
            Get
                Return CType(Me(Me.tableB4A印刷牌價.基本量Column),Integer)
            End Get
            Set
                Me(Me.tableB4A印刷牌價.基本量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 自訂牌價 As String
            Get
                Try 
                    Return CType(Me(Me.tableB4A印刷牌價.自訂牌價Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4A印刷牌價' 中資料行 '自訂牌價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4A印刷牌價.自訂牌價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本價 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB4A印刷牌價.成本價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B4A印刷牌價' 中資料行 '成本價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB4A印刷牌價.成本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B0A製程科目Row As B0A製程科目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_B4A印刷牌價_B0A製程科目")),B0A製程科目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_B4A印刷牌價_B0A製程科目"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is付印規格Null() As Boolean
            Return Me.IsNull(Me.tableB4A印刷牌價.付印規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set付印規格Null()
            Me(Me.tableB4A印刷牌價.付印規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is自訂牌價Null() As Boolean
            Return Me.IsNull(Me.tableB4A印刷牌價.自訂牌價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set自訂牌價Null()
            Me(Me.tableB4A印刷牌價.自訂牌價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本價Null() As Boolean
            Return Me.IsNull(Me.tableB4A印刷牌價.成本價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本價Null()
            Me(Me.tableB4A印刷牌價.成本價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBYC牌價級數Rows() As BYC牌價級數Row()
            If (Me.Table.ChildRelations("BYC牌價級數_B4A印刷牌價") Is Nothing) Then
                Return New BYC牌價級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BYC牌價級數_B4A印刷牌價")),BYC牌價級數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBXC成本級數Rows() As BXC成本級數Row()
            If (Me.Table.ChildRelations("BXC_B4A") Is Nothing) Then
                Return New BXC成本級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BXC_B4A")),BXC成本級數Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class B5A裝訂牌價Row
        Inherits Global.System.Data.DataRow
        
        Private tableB5A裝訂牌價 As B5A裝訂牌價DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB5A裝訂牌價 = CType(Me.Table,B5A裝訂牌價DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 裝訂序號 As Integer
            Get
                Return CType(Me(Me.tableB5A裝訂牌價.裝訂序號Column),Integer)
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.裝訂序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號 As Integer
            Get
                Return CType(Me(Me.tableB5A裝訂牌價.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.製程序號Column) = value
            End Set
        End Property
        
    End Class
    
End Class
