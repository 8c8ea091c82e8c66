' Adds read-only bindable properties to VG41付款明細. On each get they pass _廠商代號, and for 廠商 also
' _廠商簡稱, to Data_東莞 helpers and return the result.
Imports System.ComponentModel

Namespace DC68
Partial Public Class VG41付款明細

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property
End Class
End Namespace
