' Adds data-bindable, editable state to the Td01待出訂單 row: a selection flag, shipping quantity,
' packing counts, weight, delivery method and a shipment note. Values set through the properties
' are kept in the private m_ fields. 剩餘數量 is recomputed from _未出數量 and 出貨數量 on every read and
' whenever 出貨數量 is set. The read-only 代號, 客戶 and 訂單 properties work out their values from _客戶代號,
' _客戶簡稱 and the _X42序號 fields on each get, without caching.
Imports frm.A1.DC63
Namespace DC63
Partial Public Class Td01待出訂單

    ''' <summary>
    ''' Every backing field starts at False, an empty string or zero, so a new row is unselected and
    ''' has nothing to ship until edited.
    ''' </summary>
    Private m_select As Boolean = False
    Private m_送貨方式 As String = ""
    Private m_出貨數量 As Integer = 0
    Private m_剩餘數量 As Integer = 0
    Private m_件數 As Integer = 0
    Private m_每件 As Integer = 0
    Private m_備品 As Integer = 0
    Private m_回收 As Integer = 0
    Private m_尾數 As Integer = 0
    Private m_公斤 As Decimal = 0

    Private m_出貨備註 As String = ""
    <ComponentModel.Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_select
        End Get
        Set(ByVal value As Boolean)
            m_select = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 出貨數量() As Integer
        Get
            Return m_出貨數量
        End Get
        Set(ByVal value As Integer)
            m_出貨數量 = value
            ' The remainder is not clamped, so shipping more than is unshipped gives a negative
            ' value: with 100 unshipped, setting 120 yields -20.
            m_剩餘數量 = _未出數量 - m_出貨數量
        End Set
    End Property
    Public ReadOnly Property 剩餘數量() As Integer
        Get
            ' The getter recomputes the remainder as well, so a later change to _未出數量 still shows
            ' up: with 100 unshipped and 30 shipped, it returns 70.
            m_剩餘數量 = _未出數量 - m_出貨數量
            Return m_剩餘數量
        End Get
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 件數() As Integer
        Get
            Return m_件數
        End Get
        Set(ByVal value As Integer)
            m_件數 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
      Public Property 每件() As Integer
        Get
            Return m_每件
        End Get
        Set(ByVal value As Integer)
            m_每件 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 備品() As Integer
        Get
            Return m_備品
        End Get
        Set(ByVal value As Integer)
            m_備品 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 回收() As Integer
        Get
            Return m_回收
        End Get
        Set(ByVal value As Integer)
            m_回收 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 尾數() As Integer
        Get
            Return m_尾數
        End Get
        Set(ByVal value As Integer)
            m_尾數 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 公斤() As Decimal
        Get
            Return m_公斤
        End Get
        Set(ByVal value As Decimal)
            m_公斤 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 送貨方式() As String
        Get
            Return m_送貨方式
        End Get
        Set(ByVal value As String)
            m_送貨方式 = value
        End Set
    End Property
    <ComponentModel.Bindable(True)> _
    Public Property 出貨備註S() As String
        Get
            ' A null or empty shipment note falls back to 訂單備註, so setting the note to an empty
            ' string shows the order note again instead of a blank.
            If String.IsNullOrEmpty(m_出貨備註) Then Return 訂單備註
            Return m_出貨備註
        End Get
        Set(ByVal value As String)
            m_出貨備註 = value
        End Set
    End Property
    ''' <summary>
    ''' Repaint asks bound property views to redraw because this value is derived on each read
    ''' rather than stored.
    ''' </summary>
    <ComponentModel.Bindable(True)> _
    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property
    <ComponentModel.Bindable(True)> _
    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property
    <ComponentModel.Bindable(True)> _
     <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 訂單() As Boolean
        Get
            ' This is True only when _X42序號A equals _X42序號B, and the comparison runs again on each
            ' read.
            Return _X42序號A = _X42序號B
        End Get

    End Property
End Class
End Namespace
