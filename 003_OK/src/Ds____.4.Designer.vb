Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PA3價格DataTable
        Inherits Global.System.Data.TypedTableBase(Of PA3價格Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3A
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As PA3價格Row
            Get
                Return CType(Me.Rows(index),PA3價格Row)
            End Get
        End Property
        
        Public Event PA3價格RowChanging As PA3價格RowChangeEventHandler
        
        Public Event PA3價格RowChanged As PA3價格RowChangeEventHandler
        
        Public Event PA3價格RowDeleting As PA3價格RowChangeEventHandler
        
        Public Event PA3價格RowDeleted As PA3價格RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPA3價格Row(ByVal row As PA3價格Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPA3價格Row( _
                    ByVal PP序號 As Integer,  _
                    ByVal 數量 As Integer,  _
                    ByVal Pa1 As Decimal,  _
                    ByVal Pa2 As Decimal,  _
                    ByVal Pa3 As Decimal,  _
                    ByVal Pa4 As Decimal,  _
                    ByVal Pa5 As Decimal,  _
                    ByVal Pa6 As Decimal,  _
                    ByVal Pa7 As Decimal,  _
                    ByVal Pa8 As Decimal,  _
                    ByVal Pa9 As Decimal,  _
                    ByVal Pa10 As Decimal,  _
                    ByVal Pa11 As Decimal,  _
                    ByVal Pa12 As Decimal,  _
                    ByVal Pa13 As Decimal,  _
                    ByVal Pa14 As Decimal,  _
                    ByVal Pa15 As Decimal,  _
                    ByVal Pa16 As Decimal,  _
                    ByVal Pb1 As Decimal,  _
                    ByVal Pb2 As Decimal,  _
                    ByVal Pb3 As Decimal,  _
                    ByVal Pb4 As Decimal,  _
                    ByVal Pb5 As Decimal,  _
                    ByVal Pb6 As Decimal,  _
                    ByVal Pb7 As Decimal,  _
                    ByVal Pb8 As Decimal,  _
                    ByVal Pb9 As Decimal,  _
                    ByVal Pb10 As Decimal,  _
                    ByVal Pb11 As Decimal,  _
                    ByVal Pb12 As Decimal,  _
                    ByVal Pb13 As Decimal,  _
                    ByVal Pb14 As Decimal,  _
                    ByVal Pb15 As Decimal,  _
                    ByVal Pb16 As Decimal,  _
                    ByVal Pc1 As Decimal,  _
                    ByVal Pc2 As Decimal,  _
                    ByVal Pc3 As Decimal,  _
                    ByVal Pc4 As Decimal,  _
                    ByVal Pc5 As Decimal,  _
                    ByVal Pc6 As Decimal,  _
                    ByVal Pc7 As Decimal,  _
                    ByVal Pc8 As Decimal,  _
                    ByVal Pc9 As Decimal,  _
                    ByVal Pc10 As Decimal,  _
                    ByVal Pc11 As Decimal,  _
                    ByVal Pc12 As Decimal,  _
                    ByVal Pc13 As Decimal,  _
                    ByVal Pc14 As Decimal,  _
                    ByVal Pc15 As Decimal,  _
                    ByVal Pc16 As Decimal,  _
                    ByVal P1 As String,  _
                    ByVal P1A As String,  _
                    ByVal P2 As String,  _
                    ByVal P2A As String,  _
                    ByVal P3 As String,  _
                    ByVal P3A As String) As PA3價格Row
            Dim rowPA3價格Row As PA3價格Row = CType(Me.NewRow,PA3價格Row)
            Dim columnValuesArray() As Object = New Object() {PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A}
            rowPA3價格Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPA3價格Row)
            Return rowPA3價格Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPP序號數量(ByVal PP序號 As Integer, ByVal 數量 As Integer) As PA3價格Row
            Return CType(Me.Rows.Find(New Object() {PP序號, 數量}),PA3價格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PA3價格DataTable = CType(MyBase.Clone,PA3價格DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PA3價格DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPP序號 = MyBase.Columns("PP序號")
            Me.column數量 = MyBase.Columns("數量")
            Me.columnPa1 = MyBase.Columns("Pa1")
            Me.columnPa2 = MyBase.Columns("Pa2")
            Me.columnPa3 = MyBase.Columns("Pa3")
            Me.columnPa4 = MyBase.Columns("Pa4")
            Me.columnPa5 = MyBase.Columns("Pa5")
            Me.columnPa6 = MyBase.Columns("Pa6")
            Me.columnPa7 = MyBase.Columns("Pa7")
            Me.columnPa8 = MyBase.Columns("Pa8")
            Me.columnPa9 = MyBase.Columns("Pa9")
            Me.columnPa10 = MyBase.Columns("Pa10")
            Me.columnPa11 = MyBase.Columns("Pa11")
            Me.columnPa12 = MyBase.Columns("Pa12")
            Me.columnPa13 = MyBase.Columns("Pa13")
            Me.columnPa14 = MyBase.Columns("Pa14")
            Me.columnPa15 = MyBase.Columns("Pa15")
            Me.columnPa16 = MyBase.Columns("Pa16")
            Me.columnPb1 = MyBase.Columns("Pb1")
            Me.columnPb2 = MyBase.Columns("Pb2")
            Me.columnPb3 = MyBase.Columns("Pb3")
            Me.columnPb4 = MyBase.Columns("Pb4")
            Me.columnPb5 = MyBase.Columns("Pb5")
            Me.columnPb6 = MyBase.Columns("Pb6")
            Me.columnPb7 = MyBase.Columns("Pb7")
            Me.columnPb8 = MyBase.Columns("Pb8")
            Me.columnPb9 = MyBase.Columns("Pb9")
            Me.columnPb10 = MyBase.Columns("Pb10")
            Me.columnPb11 = MyBase.Columns("Pb11")
            Me.columnPb12 = MyBase.Columns("Pb12")
            Me.columnPb13 = MyBase.Columns("Pb13")
            Me.columnPb14 = MyBase.Columns("Pb14")
            Me.columnPb15 = MyBase.Columns("Pb15")
            Me.columnPb16 = MyBase.Columns("Pb16")
            Me.columnPc1 = MyBase.Columns("Pc1")
            Me.columnPc2 = MyBase.Columns("Pc2")
            Me.columnPc3 = MyBase.Columns("Pc3")
            Me.columnPc4 = MyBase.Columns("Pc4")
            Me.columnPc5 = MyBase.Columns("Pc5")
            Me.columnPc6 = MyBase.Columns("Pc6")
            Me.columnPc7 = MyBase.Columns("Pc7")
            Me.columnPc8 = MyBase.Columns("Pc8")
            Me.columnPc9 = MyBase.Columns("Pc9")
            Me.columnPc10 = MyBase.Columns("Pc10")
            Me.columnPc11 = MyBase.Columns("Pc11")
            Me.columnPc12 = MyBase.Columns("Pc12")
            Me.columnPc13 = MyBase.Columns("Pc13")
            Me.columnPc14 = MyBase.Columns("Pc14")
            Me.columnPc15 = MyBase.Columns("Pc15")
            Me.columnPc16 = MyBase.Columns("Pc16")
            Me.columnP1 = MyBase.Columns("P1")
            Me.columnP1A = MyBase.Columns("P1A")
            Me.columnP2 = MyBase.Columns("P2")
            Me.columnP2A = MyBase.Columns("P2A")
            Me.columnP3 = MyBase.Columns("P3")
            Me.columnP3A = MyBase.Columns("P3A")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPP序號 = New Global.System.Data.DataColumn("PP序號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP序號)
            Me.column數量 = New Global.System.Data.DataColumn("數量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column數量)
            Me.columnPa1 = New Global.System.Data.DataColumn("Pa1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa1)
            Me.columnPa2 = New Global.System.Data.DataColumn("Pa2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa2)
            Me.columnPa3 = New Global.System.Data.DataColumn("Pa3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa3)
            Me.columnPa4 = New Global.System.Data.DataColumn("Pa4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa4)
            Me.columnPa5 = New Global.System.Data.DataColumn("Pa5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa5)
            Me.columnPa6 = New Global.System.Data.DataColumn("Pa6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa6)
            Me.columnPa7 = New Global.System.Data.DataColumn("Pa7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa7)
            Me.columnPa8 = New Global.System.Data.DataColumn("Pa8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa8)
            Me.columnPa9 = New Global.System.Data.DataColumn("Pa9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa9)
            Me.columnPa10 = New Global.System.Data.DataColumn("Pa10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa10)
            Me.columnPa11 = New Global.System.Data.DataColumn("Pa11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa11)
            Me.columnPa12 = New Global.System.Data.DataColumn("Pa12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa12)
            Me.columnPa13 = New Global.System.Data.DataColumn("Pa13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa13)
            Me.columnPa14 = New Global.System.Data.DataColumn("Pa14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa14)
            Me.columnPa15 = New Global.System.Data.DataColumn("Pa15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa15)
            Me.columnPa16 = New Global.System.Data.DataColumn("Pa16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPa16)
            Me.columnPb1 = New Global.System.Data.DataColumn("Pb1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb1)
            Me.columnPb2 = New Global.System.Data.DataColumn("Pb2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb2)
            Me.columnPb3 = New Global.System.Data.DataColumn("Pb3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb3)
            Me.columnPb4 = New Global.System.Data.DataColumn("Pb4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb4)
            Me.columnPb5 = New Global.System.Data.DataColumn("Pb5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb5)
            Me.columnPb6 = New Global.System.Data.DataColumn("Pb6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb6)
            Me.columnPb7 = New Global.System.Data.DataColumn("Pb7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb7)
            Me.columnPb8 = New Global.System.Data.DataColumn("Pb8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb8)
            Me.columnPb9 = New Global.System.Data.DataColumn("Pb9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb9)
            Me.columnPb10 = New Global.System.Data.DataColumn("Pb10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb10)
            Me.columnPb11 = New Global.System.Data.DataColumn("Pb11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb11)
            Me.columnPb12 = New Global.System.Data.DataColumn("Pb12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb12)
            Me.columnPb13 = New Global.System.Data.DataColumn("Pb13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb13)
            Me.columnPb14 = New Global.System.Data.DataColumn("Pb14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb14)
            Me.columnPb15 = New Global.System.Data.DataColumn("Pb15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb15)
            Me.columnPb16 = New Global.System.Data.DataColumn("Pb16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPb16)
            Me.columnPc1 = New Global.System.Data.DataColumn("Pc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc1)
            Me.columnPc2 = New Global.System.Data.DataColumn("Pc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc2)
            Me.columnPc3 = New Global.System.Data.DataColumn("Pc3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc3)
            Me.columnPc4 = New Global.System.Data.DataColumn("Pc4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc4)
            Me.columnPc5 = New Global.System.Data.DataColumn("Pc5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc5)
            Me.columnPc6 = New Global.System.Data.DataColumn("Pc6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc6)
            Me.columnPc7 = New Global.System.Data.DataColumn("Pc7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc7)
            Me.columnPc8 = New Global.System.Data.DataColumn("Pc8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc8)
            Me.columnPc9 = New Global.System.Data.DataColumn("Pc9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc9)
            Me.columnPc10 = New Global.System.Data.DataColumn("Pc10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc10)
            Me.columnPc11 = New Global.System.Data.DataColumn("Pc11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc11)
            Me.columnPc12 = New Global.System.Data.DataColumn("Pc12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc12)
            Me.columnPc13 = New Global.System.Data.DataColumn("Pc13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc13)
            Me.columnPc14 = New Global.System.Data.DataColumn("Pc14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc14)
            Me.columnPc15 = New Global.System.Data.DataColumn("Pc15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc15)
            Me.columnPc16 = New Global.System.Data.DataColumn("Pc16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc16)
            Me.columnP1 = New Global.System.Data.DataColumn("P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1)
            Me.columnP1A = New Global.System.Data.DataColumn("P1A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1A)
            Me.columnP2 = New Global.System.Data.DataColumn("P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2)
            Me.columnP2A = New Global.System.Data.DataColumn("P2A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2A)
            Me.columnP3 = New Global.System.Data.DataColumn("P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3)
            Me.columnP3A = New Global.System.Data.DataColumn("P3A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3A)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPP序號, Me.column數量}, true))
            Me.columnPP序號.AllowDBNull = false
            Me.column數量.AllowDBNull = false
            Me.columnPa1.DefaultValue = CType(0,Decimal)
            Me.columnPa2.DefaultValue = CType(0,Decimal)
            Me.columnPa3.DefaultValue = CType(0,Decimal)
            Me.columnPa4.DefaultValue = CType(0,Decimal)
            Me.columnPa5.DefaultValue = CType(0,Decimal)
            Me.columnPa6.DefaultValue = CType(0,Decimal)
            Me.columnPa7.DefaultValue = CType(0,Decimal)
            Me.columnPa8.DefaultValue = CType(0,Decimal)
            Me.columnPa9.DefaultValue = CType(0,Decimal)
            Me.columnPa10.DefaultValue = CType(0,Decimal)
            Me.columnPa11.DefaultValue = CType(0,Decimal)
            Me.columnPa12.DefaultValue = CType(0,Decimal)
            Me.columnPa13.DefaultValue = CType(0,Decimal)
            Me.columnPa14.DefaultValue = CType(0,Decimal)
            Me.columnPa15.DefaultValue = CType(0,Decimal)
            Me.columnPa16.DefaultValue = CType(0,Decimal)
            Me.columnPb1.DefaultValue = CType(0,Decimal)
            Me.columnPb2.DefaultValue = CType(0,Decimal)
            Me.columnPb3.DefaultValue = CType(0,Decimal)
            Me.columnPb4.DefaultValue = CType(0,Decimal)
            Me.columnPb5.DefaultValue = CType(0,Decimal)
            Me.columnPb6.DefaultValue = CType(0,Decimal)
            Me.columnPb7.DefaultValue = CType(0,Decimal)
            Me.columnPb8.DefaultValue = CType(0,Decimal)
            Me.columnPb9.DefaultValue = CType(0,Decimal)
            Me.columnPb10.DefaultValue = CType(0,Decimal)
            Me.columnPb11.DefaultValue = CType(0,Decimal)
            Me.columnPb12.DefaultValue = CType(0,Decimal)
            Me.columnPb13.DefaultValue = CType(0,Decimal)
            Me.columnPb14.DefaultValue = CType(0,Decimal)
            Me.columnPb15.DefaultValue = CType(0,Decimal)
            Me.columnPb16.DefaultValue = CType(0,Decimal)
            Me.columnPc1.DefaultValue = CType(0,Decimal)
            Me.columnPc2.DefaultValue = CType(0,Decimal)
            Me.columnPc3.DefaultValue = CType(0,Decimal)
            Me.columnPc4.DefaultValue = CType(0,Decimal)
            Me.columnPc5.DefaultValue = CType(0,Decimal)
            Me.columnPc6.DefaultValue = CType(0,Decimal)
            Me.columnPc7.DefaultValue = CType(0,Decimal)
            Me.columnPc8.DefaultValue = CType(0,Decimal)
            Me.columnPc9.DefaultValue = CType(0,Decimal)
            Me.columnPc10.DefaultValue = CType(0,Decimal)
            Me.columnPc11.DefaultValue = CType(0,Decimal)
            Me.columnPc12.DefaultValue = CType(0,Decimal)
            Me.columnPc13.DefaultValue = CType(0,Decimal)
            Me.columnPc14.DefaultValue = CType(0,Decimal)
            Me.columnPc15.DefaultValue = CType(0,Decimal)
            Me.columnPc16.DefaultValue = CType(0,Decimal)
            Me.columnP1.MaxLength = 100
            Me.columnP1A.MaxLength = 100
            Me.columnP2.MaxLength = 100
            Me.columnP2A.MaxLength = 100
            Me.columnP3.MaxLength = 100
            Me.columnP3A.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPA3價格Row() As PA3價格Row
            Return CType(Me.NewRow,PA3價格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PA3價格Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PA3價格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PA3價格RowChangedEvent) Is Nothing) Then
                RaiseEvent PA3價格RowChanged(Me, New PA3價格RowChangeEvent(CType(e.Row,PA3價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PA3價格RowChangingEvent) Is Nothing) Then
                RaiseEvent PA3價格RowChanging(Me, New PA3價格RowChangeEvent(CType(e.Row,PA3價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PA3價格RowDeletedEvent) Is Nothing) Then
                RaiseEvent PA3價格RowDeleted(Me, New PA3價格RowChangeEvent(CType(e.Row,PA3價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PA3價格RowDeletingEvent) Is Nothing) Then
                RaiseEvent PA3價格RowDeleting(Me, New PA3價格RowChangeEvent(CType(e.Row,PA3價格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePA3價格Row(ByVal row As PA3價格Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds合版價目 = New Ds合版價目()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PA3價格DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
