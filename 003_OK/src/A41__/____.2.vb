' Gives read-only access to one typed Ds印工.B4C組別Row. Every property reads its column on each call,
' and none writes, so the wrapper cannot change the row. GetRow builds a wrapper from a bound
' DataRowView.
Namespace A41印工
Public Class 印刷組別Row
    ''' <summary>
    ''' The wrapped row; there are no setters and no other state.
    ''' </summary>
    Private m_row As Ds印工.B4C組別Row
    Friend Sub New(ByVal row As Ds印工.B4C組別Row)
        m_row = row
    End Sub

#Region " 主鍵 "
    Public ReadOnly Property 印刷序號 As Integer
        Get
            Return m_row.印刷序號
        End Get
    End Property
#End Region

    Public ReadOnly Property 台號編台 As Integer
        Get
            ' CInt converts the column value to Integer. A fractional value is rounded, and a
            ' value outside the Integer range throws OverflowException.
            Return CInt(m_row.台號編台)
        End Get
    End Property
    Public ReadOnly Property 項目順序 As Integer
        Get
            Return m_row.項目順序
        End Get
    End Property
    Public ReadOnly Property 印刷項目 As String
        Get
            Return m_row.印刷項目
        End Get
    End Property
    Public ReadOnly Property 組別 As String
        Get
            Return m_row.組別
        End Get
    End Property
    Public ReadOnly Property 版數 As Integer
        Get
            Return m_row.版數
        End Get
    End Property
    Public ReadOnly Property 印刷正數 As Integer
        Get
            Return m_row.印刷正數
        End Get
    End Property
    Public ReadOnly Property 付印數量 As Integer
        Get
            Return m_row.付印數量
        End Get
    End Property
    Public ReadOnly Property 進度 As Integer
        Get
            Return m_row.進度
        End Get
    End Property
    Public ReadOnly Property 完成數量 As Integer
        Get
            Return m_row.完成數量
        End Get
    End Property
    Public ReadOnly Property 工單名稱 As String
        Get
            Return m_row.工單名稱
        End Get
    End Property
    Public ReadOnly Property 客戶 As String
        Get
            Return m_row.客戶
        End Get
    End Property
    Public ReadOnly Property 印版來源 As String
        Get
            Return m_row.印版來源
        End Get
    End Property
    Public ReadOnly Property 工作說明 As String
        Get
            ' Only 工作說明 and 廠商代號 test for null here. A null column behind any other property would
            ' throw when read through the typed row.
            If m_row.Is工作說明Null Then Return String.Empty
            Return m_row.工作說明
        End Get
    End Property
    Public ReadOnly Property 廠商代號 As String
        Get
            If m_row.Is廠商代號Null Then Return String.Empty
            Return m_row.廠商代號
        End Get
    End Property
    Public ReadOnly Property 台號 As Integer
        Get
            Return m_row.台號
        End Get
    End Property
#Region " 內部 "
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView whose row is a B4C組別Row. Otherwise it
    ''' returns a new wrapper on every call.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 印刷組別Row
        Dim dr_view As DataRowView = TryCast(row, DataRowView)
        If dr_view IsNot Nothing Then
            Dim dr As Ds印工.B4C組別Row = TryCast(dr_view.Row, Ds印工.B4C組別Row)
            If dr IsNot Nothing Then
                Return New 印刷組別Row(dr)
            End If
        End If
        Return Nothing
    End Function
#End Region

End Class
End Namespace
