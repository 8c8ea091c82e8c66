' Adds read-only bindable properties to the partial class VF41收款明細. They are computed on every get
' from the class's stored fields and are not cached, so they always reflect the current values.
Imports System.ComponentModel

Namespace DC68
Partial Public Class VF41收款明細

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get

    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 訂單分帳S() As String
        Get
            Return CType(_分帳, EI_訂單分帳).ToString
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 訂單分帳S1() As String
        Get
            ' Takes the first character of the EI_訂單分帳 name. If _分帳 holds a value not defined in
            ' the enum, ToString returns its digits instead, so 12 gives "1".
            Return CType(_分帳, EI_訂單分帳).ToString.Substring(0, 1)
        End Get
    End Property
End Class
End Namespace
