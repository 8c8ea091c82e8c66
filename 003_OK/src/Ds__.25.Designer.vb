Partial Public Class Ds價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B5A裝訂牌價Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 裝訂方式() As String
            Get
                Try 
                    Return CType(Me(Me.tableB5A裝訂牌價.裝訂方式Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B5A裝訂牌價' 中資料行 '裝訂方式' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.裝訂方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 裝訂紙類() As Byte
            Get
                Return CType(Me(Me.tableB5A裝訂牌價.裝訂紙類Column),Byte)
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.裝訂紙類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 每台售價() As Decimal
            Get
                Return CType(Me(Me.tableB5A裝訂牌價.每台售價Column),Decimal)
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.每台售價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本價() As Integer
            Get
                Return CType(Me(Me.tableB5A裝訂牌價.基本價Column),Integer)
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.基本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB5A裝訂牌價.順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B5A裝訂牌價' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本價() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB5A裝訂牌價.成本價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B5A裝訂牌價' 中資料行 '成本價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB5A裝訂牌價.成本價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B0A製程科目Row() As B0A製程科目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_B5A裝訂牌價_B0A製程科目")),B0A製程科目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_B5A裝訂牌價_B0A製程科目"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is裝訂方式Null() As Boolean
            Return Me.IsNull(Me.tableB5A裝訂牌價.裝訂方式Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set裝訂方式Null()
            Me(Me.tableB5A裝訂牌價.裝訂方式Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tableB5A裝訂牌價.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tableB5A裝訂牌價.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成本價Null() As Boolean
            Return Me.IsNull(Me.tableB5A裝訂牌價.成本價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成本價Null()
            Me(Me.tableB5A裝訂牌價.成本價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBYC牌價級數Rows() As BYC牌價級數Row()
            If (Me.Table.ChildRelations("BYC牌價級數_B5A裝訂牌價") Is Nothing) Then
                Return New BYC牌價級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BYC牌價級數_B5A裝訂牌價")),BYC牌價級數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBXC成本級數Rows() As BXC成本級數Row()
            If (Me.Table.ChildRelations("BXC_B5A") Is Nothing) Then
                Return New BXC成本級數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BXC_B5A")),BXC成本級數Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BYB科目折數Row
        Inherits Global.System.Data.DataRow
        
        Private tableBYB科目折數 As BYB科目折數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBYB科目折數 = CType(Me.Table,BYB科目折數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號() As Integer
            Get
                Return CType(Me(Me.tableBYB科目折數.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableBYB科目折數.製程序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價等級() As String
            Get
                Return CType(Me(Me.tableBYB科目折數.牌價等級Column),String)
            End Get
            Set
                Me(Me.tableBYB科目折數.牌價等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始數量() As Decimal
            Get
                Return CType(Me(Me.tableBYB科目折數.起始數量Column),Decimal)
            End Get
            Set
                Me(Me.tableBYB科目折數.起始數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 折數() As Decimal
            Get
                Return CType(Me(Me.tableBYB科目折數.折數Column),Decimal)
            End Get
            Set
                Me(Me.tableBYB科目折數.折數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B0A製程科目Row() As B0A製程科目Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BYB科目折數_B0A製程科目")),B0A製程科目Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BYB科目折數_B0A製程科目"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BXD紙張成本Row
        Inherits Global.System.Data.DataRow
        
        Private tableBXD紙張成本 As BXD紙張成本DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBXD紙張成本 = CType(Me.Table,BXD紙張成本DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紙張序號() As Integer
            Get
                Return CType(Me(Me.tableBXD紙張成本.紙張序號Column),Integer)
            End Get
            Set
                Me(Me.tableBXD紙張成本.紙張序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableBXD紙張成本.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableBXD紙張成本.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單價() As Decimal
            Get
                Return CType(Me(Me.tableBXD紙張成本.單價Column),Decimal)
            End Get
            Set
                Me(Me.tableBXD紙張成本.單價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBXD紙張成本.牌價Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BXD紙張成本' 中資料行 '牌價' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBXD紙張成本.牌價Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 折扣比() As Integer
            Get
                Return CType(Me(Me.tableBXD紙張成本.折扣比Column),Integer)
            End Get
            Set
                Me(Me.tableBXD紙張成本.折扣比Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableBXD紙張成本.備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BXD紙張成本' 中資料行 '備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBXD紙張成本.備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 異動日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBXD紙張成本.異動日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BXD紙張成本' 中資料行 '異動日期' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBXD紙張成本.異動日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3A紙張牌價Row() As B3A紙張牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BXD紙張成本_B3A紙張牌價")),B3A紙張牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BXD紙張成本_B3A紙張牌價"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is牌價Null() As Boolean
            Return Me.IsNull(Me.tableBXD紙張成本.牌價Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set牌價Null()
            Me(Me.tableBXD紙張成本.牌價Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備註Null() As Boolean
            Return Me.IsNull(Me.tableBXD紙張成本.備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備註Null()
            Me(Me.tableBXD紙張成本.備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is異動日期Null() As Boolean
            Return Me.IsNull(Me.tableBXD紙張成本.異動日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set異動日期Null()
            Me(Me.tableBXD紙張成本.異動日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B0A製程科目Row
        Inherits Global.System.Data.DataRow
        
        Private tableB0A製程科目 As B0A製程科目DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB0A製程科目 = CType(Me.Table,B0A製程科目DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程序號() As Integer
            Get
                Return CType(Me(Me.tableB0A製程科目.製程序號Column),Integer)
            End Get
            Set
                Me(Me.tableB0A製程科目.製程序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程順序() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableB0A製程科目.製程順序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0A製程科目' 中資料行 '製程順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0A製程科目.製程順序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程大綱() As Byte
            Get
                Return CType(Me(Me.tableB0A製程科目.製程大綱Column),Byte)
            End Get
            Set
                Me(Me.tableB0A製程科目.製程大綱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 製程名稱() As String
            Get
                Return CType(Me(Me.tableB0A製程科目.製程名稱Column),String)
            End Get
            Set
                Me(Me.tableB0A製程科目.製程名稱Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價公式() As Byte
            Get
                Return CType(Me(Me.tableB0A製程科目.計價公式Column),Byte)
            End Get
            Set
                Me(Me.tableB0A製程科目.計價公式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 發包方式() As Byte
            Get
                Return CType(Me(Me.tableB0A製程科目.發包方式Column),Byte)
            End Get
            Set
                Me(Me.tableB0A製程科目.發包方式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商分類() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0A製程科目.廠商分類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0A製程科目' 中資料行 '廠商分類' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0A製程科目.廠商分類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 進度管理() As Boolean
            Get
                Return CType(Me(Me.tableB0A製程科目.進度管理Column),Boolean)
            End Get
            Set
                Me(Me.tableB0A製程科目.進度管理Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 折數依據() As Byte
            Get
                Return CType(Me(Me.tableB0A製程科目.折數依據Column),Byte)
            End Get
            Set
                Me(Me.tableB0A製程科目.折數依據Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 工作說明() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0A製程科目.工作說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0A製程科目' 中資料行 '工作說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0A製程科目.工作說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 請款備註() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0A製程科目.請款備註Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0A製程科目' 中資料行 '請款備註' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0A製程科目.請款備註Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 指送地點() As String
            Get
                Try 
                    Return CType(Me(Me.tableB0A製程科目.指送地點Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'B0A製程科目' 中資料行 '指送地點' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableB0A製程科目.指送地點Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is製程順序Null() As Boolean
            Return Me.IsNull(Me.tableB0A製程科目.製程順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set製程順序Null()
            Me(Me.tableB0A製程科目.製程順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is廠商分類Null() As Boolean
            Return Me.IsNull(Me.tableB0A製程科目.廠商分類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set廠商分類Null()
            Me(Me.tableB0A製程科目.廠商分類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is工作說明Null() As Boolean
            Return Me.IsNull(Me.tableB0A製程科目.工作說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set工作說明Null()
            Me(Me.tableB0A製程科目.工作說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is請款備註Null() As Boolean
            Return Me.IsNull(Me.tableB0A製程科目.請款備註Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set請款備註Null()
            Me(Me.tableB0A製程科目.請款備註Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is指送地點Null() As Boolean
            Return Me.IsNull(Me.tableB0A製程科目.指送地點Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set指送地點Null()
            Me(Me.tableB0A製程科目.指送地點Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBYB科目折數Rows() As BYB科目折數Row()
            If (Me.Table.ChildRelations("FK_BYB科目折數_B0A製程科目") Is Nothing) Then
                Return New BYB科目折數Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BYB科目折數_B0A製程科目")),BYB科目折數Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB5A裝訂牌價Rows() As B5A裝訂牌價Row()
            If (Me.Table.ChildRelations("FK_B5A裝訂牌價_B0A製程科目") Is Nothing) Then
                Return New B5A裝訂牌價Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_B5A裝訂牌價_B0A製程科目")),B5A裝訂牌價Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB4A印刷牌價Rows() As B4A印刷牌價Row()
            If (Me.Table.ChildRelations("FK_B4A印刷牌價_B0A製程科目") Is Nothing) Then
                Return New B4A印刷牌價Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_B4A印刷牌價_B0A製程科目")),B4A印刷牌價Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB3A紙張牌價Rows() As B3A紙張牌價Row()
            If (Me.Table.ChildRelations("FK_B3A紙張牌價_B0A製程科目") Is Nothing) Then
                Return New B3A紙張牌價Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_B3A紙張牌價_B0A製程科目")),B3A紙張牌價Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB2A面積牌價Rows() As B2A面積牌價Row()
            If (Me.Table.ChildRelations("FK_B2A面積牌價_B0A製程科目") Is Nothing) Then
                Return New B2A面積牌價Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_B2A面積牌價_B0A製程科目")),B2A面積牌價Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetB1A一般牌價Rows() As B1A一般牌價Row()
            If (Me.Table.ChildRelations("FK_B1A一般牌價_B0A製程科目") Is Nothing) Then
                Return New B1A一般牌價Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_B1A一般牌價_B0A製程科目")),B1A一般牌價Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BYC牌價級數Row
        Inherits Global.System.Data.DataRow
        
        Private tableBYC牌價級數 As BYC牌價級數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBYC牌價級數 = CType(Me.Table,BYC牌價級數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價目序號() As Integer
            Get
                Return CType(Me(Me.tableBYC牌價級數.價目序號Column),Integer)
            End Get
            Set
                Me(Me.tableBYC牌價級數.價目序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 牌價等級() As String
            Get
                Return CType(Me(Me.tableBYC牌價級數.牌價等級Column),String)
            End Get
            Set
                Me(Me.tableBYC牌價級數.牌價等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始數量() As Decimal
            Get
                Return CType(Me(Me.tableBYC牌價級數.起始數量Column),Decimal)
            End Get
            Set
                Me(Me.tableBYC牌價級數.起始數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 金額() As Decimal
            Get
                Return CType(Me(Me.tableBYC牌價級數.金額Column),Decimal)
            End Get
            Set
                Me(Me.tableBYC牌價級數.金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1A一般牌價Row() As B1A一般牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BYC牌價級數_B1A一般牌價")),B1A一般牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BYC牌價級數_B1A一般牌價"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2A面積牌價Row() As B2A面積牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BYC牌價級數_B2A面積牌價")),B2A面積牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BYC牌價級數_B2A面積牌價"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B4A印刷牌價Row() As B4A印刷牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BYC牌價級數_B4A印刷牌價")),B4A印刷牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BYC牌價級數_B4A印刷牌價"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B5A裝訂牌價Row() As B5A裝訂牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BYC牌價級數_B5A裝訂牌價")),B5A裝訂牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BYC牌價級數_B5A裝訂牌價"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3A紙張牌價Row() As B3A紙張牌價Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BYC牌價級數_B3A紙張牌價")),B3A紙張牌價Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BYC牌價級數_B3A紙張牌價"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BXC成本級數Row
        Inherits Global.System.Data.DataRow
        
        Private tableBXC成本級數 As BXC成本級數DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBXC成本級數 = CType(Me.Table,BXC成本級數DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價目序號() As Integer
            Get
                Return CType(Me(Me.tableBXC成本級數.價目序號Column),Integer)
            End Get
            Set
                Me(Me.tableBXC成本級數.價目序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 廠商代號() As String
            Get
                Return CType(Me(Me.tableBXC成本級數.廠商代號Column),String)
            End Get
            Set
                Me(Me.tableBXC成本級數.廠商代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 起始數量() As Decimal
            Get
                Return CType(Me(Me.tableBXC成本級數.起始數量Column),Decimal)
            End Get
            Set
                Me(Me.tableBXC成本級數.起始數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成本價() As Decimal
            Get
                Return CType(Me(Me.tableBXC成本級數.成本價Column),Decimal)
            End Get
            Set
                Me(Me.tableBXC成本級數.成本價Column) = value
            End Set
        End Property
    End Class
    
End Class
