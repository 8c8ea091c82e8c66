' Read-only display properties turn a customer record's stored codes into text for data-bound
' views. Customer code and short name come from Data_東莞 lookups, while payment method and order
' split are shown as enum names.
Imports Vic.VFunction

Namespace DC68


    Partial Public Class VF31應收月份
         
        ''' <summary>
        ''' Bindable and Repaint attributes mark these properties for data binding and redraw of
        ''' property views when they change.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
            Get
                Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 支付方式S() As String
            Get
                ' Val turns text that does not start with a number into 0 before the cast to
                ' EI_付款政策. A number with no enum member prints as its digits.
                Return CType(Val(IsNull(Me._支付方式, "")), EI_付款政策).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 訂單分帳S() As String
            Get
                Return CType(Me._分帳, EI_訂單分帳).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 訂單分帳S1() As String
            Get
                ' Keeps only the first character of the enum name, so an undefined value such as
                ' 12 shows as "1".
                Return CType(Me._分帳, EI_訂單分帳).ToString.Substring(0, 1)
            End Get
        End Property
    End Class

End Namespace
