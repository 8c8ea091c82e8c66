' Exposes stored backing fields of the partial customer class as read-only enum properties, each
' parsed again on every read through Vic.Func.EnumParse; 幣別 then turns the parsed currency enum
' back into text.
Namespace A3訂單
Partial Public Class X11客戶資料
    Public ReadOnly Property 營業稅別E As Vic.E0_營業稅別
        Get
            Return Vic.Func.EnumParse(Of Vic.E0_營業稅別)(_營業稅別)
        End Get
    End Property
    Public ReadOnly Property 結帳方式E As frm.A1.E0_結帳方式
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E0_結帳方式)(_結帳方式)
        End Get
    End Property
    Public ReadOnly Property 發票方式E As frm.A1.E0_發票方式
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E0_發票方式)(_發票方式)
        End Get
    End Property

    <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 帳款幣別E As frm.A1.E0_幣別
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E0_幣別)(_帳款幣別)
        End Get
    End Property
    <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 幣別 As String
        Get
            ' Goes through 帳款幣別E rather than returning _帳款幣別 directly, so the text is the parsed
            ' enum's ToString form.
            Return 帳款幣別E.ToString
        End Get
    End Property

End Class

End Namespace
