' Extends the mapped VS2出貨明細 row with an unsaved selection flag, enum views of the stored 稅別 and
' 發票方式 bytes, and computed 小計 and 稅額 values.
Namespace A3訂單
Partial Public Class VS2出貨明細
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
   Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 稅別E() As Vic.E0_營業稅別
        Get
            ' Nullable .Value throws InvalidOperationException when 稅別 is Nothing, and the same
            ' holds for 發票方式 below.
            Return Vic.Func.EnumParse(Of Vic.E0_營業稅別)(稅別.Value)
        End Get
    End Property
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 發票方式E() As frm.A1.E0_發票方式
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E0_發票方式)(發票方式.Value)
        End Get
    End Property
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 稅額() As Decimal
        Get
            ' Both taxed branches read 稅率 from the linked v出貨單V, so a row with no header throws
            ' NullReferenceException; 內含 also throws DivideByZeroException when 稅率 is 0, and any
            ' other 稅別E value gives 0.
            Select Case 稅別E
                Case Vic.E0_營業稅別.內含
                    Return 小計 - 小計 / v出貨單V.稅率
                Case Vic.E0_營業稅別.外加
                    Return 小計 * v出貨單V.稅率
                Case Else
                    Return 0
            End Select

        End Get
    End Property
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 小計() As Decimal
        Get
            Return 金額 + O3金額
        End Get

    End Property


    ''' <summary>
    ''' Has no ColumnAttribute, so 選 is never saved and is False on every freshly loaded row.
    ''' </summary>
    Private m_check As Boolean
End Class
End Namespace
