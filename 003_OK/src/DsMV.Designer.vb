Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PA3價格Row
        Inherits Global.System.Data.DataRow
        
        Private tablePA3價格 As PA3價格DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc4' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc5' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc6' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc7' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc11' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc12' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc13' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc14' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc15' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pc16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.Pc16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'Pc16' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.Pc16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'P1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.P1AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'P1A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.P1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'P2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.P2AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'P2A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.P2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'P3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA3價格.P3AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA3價格' 中資料行 'P3A' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA3價格.P3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa1Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa1Null()
            Me(Me.tablePA3價格.Pa1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa2Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa2Null()
            Me(Me.tablePA3價格.Pa2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa3Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa3Null()
            Me(Me.tablePA3價格.Pa3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa4Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa4Null()
            Me(Me.tablePA3價格.Pa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa5Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa5Null()
            Me(Me.tablePA3價格.Pa5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa6Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa6Null()
            Me(Me.tablePA3價格.Pa6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa7Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa7Null()
            Me(Me.tablePA3價格.Pa7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa8Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa8Null()
            Me(Me.tablePA3價格.Pa8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa9Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa9Null()
            Me(Me.tablePA3價格.Pa9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa10Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa10Null()
            Me(Me.tablePA3價格.Pa10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa11Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa11Null()
            Me(Me.tablePA3價格.Pa11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa12Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa12Null()
            Me(Me.tablePA3價格.Pa12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa13Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa13Null()
            Me(Me.tablePA3價格.Pa13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa14Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa14Null()
            Me(Me.tablePA3價格.Pa14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa15Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa15Null()
            Me(Me.tablePA3價格.Pa15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPa16Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pa16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPa16Null()
            Me(Me.tablePA3價格.Pa16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb1Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb1Null()
            Me(Me.tablePA3價格.Pb1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb2Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb2Null()
            Me(Me.tablePA3價格.Pb2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb3Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb3Null()
            Me(Me.tablePA3價格.Pb3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb4Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb4Null()
            Me(Me.tablePA3價格.Pb4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb5Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb5Null()
            Me(Me.tablePA3價格.Pb5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb6Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb6Null()
            Me(Me.tablePA3價格.Pb6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb7Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb7Null()
            Me(Me.tablePA3價格.Pb7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb8Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb8Null()
            Me(Me.tablePA3價格.Pb8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb9Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb9Null()
            Me(Me.tablePA3價格.Pb9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb10Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb10Null()
            Me(Me.tablePA3價格.Pb10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb11Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb11Null()
            Me(Me.tablePA3價格.Pb11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb12Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb12Null()
            Me(Me.tablePA3價格.Pb12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb13Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb13Null()
            Me(Me.tablePA3價格.Pb13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb14Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb14Null()
            Me(Me.tablePA3價格.Pb14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb15Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb15Null()
            Me(Me.tablePA3價格.Pb15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPb16Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pb16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPb16Null()
            Me(Me.tablePA3價格.Pb16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc1Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc1Null()
            Me(Me.tablePA3價格.Pc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc2Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc2Null()
            Me(Me.tablePA3價格.Pc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc3Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc3Null()
            Me(Me.tablePA3價格.Pc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc4Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc4Null()
            Me(Me.tablePA3價格.Pc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc5Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc5Null()
            Me(Me.tablePA3價格.Pc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc6Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc6Null()
            Me(Me.tablePA3價格.Pc6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc7Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc7Null()
            Me(Me.tablePA3價格.Pc7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc8Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc8Null()
            Me(Me.tablePA3價格.Pc8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc9Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc9Null()
            Me(Me.tablePA3價格.Pc9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc10Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc10Null()
            Me(Me.tablePA3價格.Pc10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc11Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc11Null()
            Me(Me.tablePA3價格.Pc11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc12Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc12Null()
            Me(Me.tablePA3價格.Pc12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc13Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPc13Null()
            Me(Me.tablePA3價格.Pc13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPc14Null() As Boolean
            Return Me.IsNull(Me.tablePA3價格.Pc14Column)
        End Function
        
    End Class
    
End Class
