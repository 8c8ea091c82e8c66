' Read-only bindable properties on the partial VG111到貨明細 class, each computed from its backing
' fields.
Imports System.ComponentModel
Namespace DC68
Partial Public Class VG111到貨明細

    ''' <summary>
    ''' RefreshProperties.Repaint makes a property grid redraw when this value changes, and the same
    ''' attribute pair marks all three properties.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
    Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
    Public ReadOnly Property 总额RMB() As Double
        Get
            ' Sums _到貨未稅RMB and _到貨稅额RMB, each passed through IsNull with a zero fallback.
            Return Vic.VFunction.IsNull(_到貨未稅RMB, 0.0F) + Vic.VFunction.IsNull(_到貨稅额RMB, 0.0F)
        End Get
    End Property

End Class
End Namespace
