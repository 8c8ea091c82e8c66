Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PP印品Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 筆數() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.筆數Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '筆數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.筆數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP印品RowParent() As PP印品Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PP_PP")),PP印品Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PP_PP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA1主階Row() As PA1主階Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PA1_PP")),PA1主階Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PA1_PP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA2尾階Row() As PA2尾階Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PA2_PP")),PA2尾階Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PA2_PP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is階層SNull() As Boolean
            Return Me.IsNull(Me.tablePP印品.階層SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set階層SNull()
            Me(Me.tablePP印品.階層SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is父階層SNull() As Boolean
            Return Me.IsNull(Me.tablePP印品.父階層SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set父階層SNull()
            Me(Me.tablePP印品.父階層SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is階層數Null() As Boolean
            Return Me.IsNull(Me.tablePP印品.階層數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set階層數Null()
            Me(Me.tablePP印品.階層數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderNull() As Boolean
            Return Me.IsNull(Me.tablePP印品.OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderNull()
            Me(Me.tablePP印品.OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is檔名代號Null() As Boolean
            Return Me.IsNull(Me.tablePP印品.檔名代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set檔名代號Null()
            Me(Me.tablePP印品.檔名代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公版Null() As Boolean
            Return Me.IsNull(Me.tablePP印品.公版Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公版Null()
            Me(Me.tablePP印品.公版Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大圖Null() As Boolean
            Return Me.IsNull(Me.tablePP印品.大圖Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大圖Null()
            Me(Me.tablePP印品.大圖Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順序Null() As Boolean
            Return Me.IsNull(Me.tablePP印品.順序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順序Null()
            Me(Me.tablePP印品.順序Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is筆數Null() As Boolean
            Return Me.IsNull(Me.tablePP印品.筆數Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set筆數Null()
            Me(Me.tablePP印品.筆數Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPP印品Rows() As PP印品Row()
            If (Me.Table.ChildRelations("PP_PP") Is Nothing) Then
                Return New PP印品Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PP_PP")),PP印品Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PA3價格Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePA3價格 = CType(Me.Table,PA3價格DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Return CType(Me(Me.tablePA3價格.PP序號Column),Integer)
            End Get
            Set
                Me(Me.tablePA3價格.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 數量() As Integer
            Get
                Return CType(Me(Me.tablePA3價格.數量Column),Integer)
            End Get
            Set
                Me(Me.tablePA3價格.數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa4' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa5' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa6' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa7' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa11' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa12' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa13' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa14' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa15' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pa16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pa16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pa16' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pa16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb4' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb5' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb6' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb7' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb11' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb12' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb13' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb14' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb15' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pb16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pb16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pb16' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pb16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
