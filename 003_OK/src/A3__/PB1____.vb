' Extends the partial order class with a bindable enum-typed view over the stored 計價方式 value.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace A3訂單
Partial Public Class PB1加工群組
    <Bindable(True), Browsable(True)> Public Property 計價方式E() As frm.A1.E3_計價方式
        Get
            ' Reads convert the stored value on each access, so the enum stays in step with it.
            Return Vic.Func.EnumParse(Of frm.A1.E3_計價方式)(計價方式)
        End Get
        Set(ByVal value As frm.A1.E3_計價方式)
            計價方式 = value
        End Set
    End Property
End Class
End Namespace
