' Adds four read-only, bindable string properties to D22工單製作V. Each one computes display text from
' a stored field, through helpers in Data_東莞 or Data_Module or through a conversion to EI_訂單分帳.
Imports System.ComponentModel

Namespace DC64
Partial Public Class D22工單製作V
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 訂單分帳S() As String
        Get
            Return CType(_訂單分帳, EI_訂單分帳).ToString
        End Get

    End Property

    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get

    End Property

    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both 客戶代號 and 客戶簡稱, whereas 代號 above passes only 客戶代號.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 進度出貨S() As String
        Get
            Return Data_Module.Data_進度東莞(_進度出貨)
        End Get
    End Property


End Class
End Namespace
