' Wraps one typed Ds印工.W3印工明細Row, a detail record that belongs to a W2印工班別Row, reading and writing
' its columns directly. The parent shift row is reached through the typed relation property. 班別Row
' wraps that parent, and 開工時間 and 完工時間 fall back to the parent's times when the detail's own are
' null. Enum and integer values are stored in byte columns, which limits the values the setters
' accept. GetRow builds a wrapper from a bound DataRowView.
Namespace A41印工
Public Class 印工明細Row
    Private m_row As Ds印工.W3印工明細Row
    Friend Sub New(ByVal row As Ds印工.W3印工明細Row)
        m_row = row
    End Sub

#Region " 主鍵 "
    Public ReadOnly Property 序 As Integer
        Get
            Return m_row.序
        End Get
    End Property
#End Region
    ''' <summary>
    ''' A new 班別Row is built on each access over the parent row. Writes through it change the
    ''' parent, which every detail of that shift shares.
    ''' </summary>
    Public ReadOnly Property 班別Row As 班別Row
        Get
            Return New 班別Row(m_row.W2印工班別Row)
        End Get
    End Property
    Public ReadOnly Property 印工序號 As Integer
        Get
            Return m_row.印工序號
        End Get
    End Property
    Public Property 印刷序號 As Integer
        Get
            Return m_row.印刷序號
        End Get
        Set(ByVal value As Integer)
            m_row.印刷序號 = value
        End Set
    End Property
    Public Property 組別 As String
        Get
            Return m_row.組別
        End Get
        Set(ByVal value As String)
            m_row.組別 = value
        End Set
    End Property
    Public Property 開工時間 As Date
        Get
            ' A null start time reads as the parent shift's 上班時間. For example, under a shift
            ' starting at 08:00 this returns 08:00. Reading does not write that value into the
            ' row.
            If m_row.Is開工時間Null Then Return m_row.W2印工班別Row.上班時間
            Return m_row.開工時間
        End Get
        Set(ByVal value As Date)
            m_row.開工時間 = value
        End Set
    End Property
    Public Property 完工時間 As Date
        Get
            ' This reads the parent's 下班時間 column directly, not through 班別Row.下班時間, so that
            ' property's fallback to 上班時間 does not apply here.
            If m_row.Is完工時間Null Then Return m_row.W2印工班別Row.下班時間
            Return m_row.完工時間
        End Get
        Set(ByVal value As Date)
            m_row.完工時間 = value
        End Set
    End Property
    Public Property 完成數量 As Integer
        Get
            Return m_row.完成數量
        End Get
        Set(ByVal value As Integer)
            m_row.完成數量 = value
        End Set
    End Property
    Public Property 完成版數 As Integer
        Get
            Return m_row.完成版數
        End Get
        Set(ByVal value As Integer)
            m_row.完成版數 = value
        End Set
    End Property
    Public Property 金額比率 As Decimal
        Get
            Return m_row.金額比率
        End Get
        Set(ByVal value As Decimal)
            m_row.金額比率 = value
        End Set
    End Property
    Public Property 留版狀態 As E1_留版狀態
        Get
            Return Vic.Func.EnumParse(Of E1_留版狀態)(m_row.留版狀態)
        End Get
        Set(ByVal value As E1_留版狀態)
            ' The enum is kept in a byte column; CByte throws OverflowException for a value
            ' outside 0 to 255.
            m_row.留版狀態 = CByte(value)
        End Set
    End Property
    Public Property 異常原因 As Integer
        Get
            Return m_row.異常原因
        End Get
        Set(ByVal value As Integer)
            ' The Integer is narrowed to a byte, so 256 or -1 throws OverflowException instead of
            ' being stored.
            m_row.異常原因 = CByte(value)
        End Set
    End Property
    Public Property 分批生產 As Boolean
        Get
            Return m_row.分批生產
        End Get
        Set(ByVal value As Boolean)
            m_row.分批生產 = value
        End Set
    End Property
    Public Property 完工 As Boolean
        Get
            Return m_row.完工
        End Get
        Set(ByVal value As Boolean)
            m_row.完工 = value
        End Set
    End Property
    Public ReadOnly Property 工單編號 As String
        Get
            Return m_row.工單編號
        End Get
    End Property
    Public ReadOnly Property 客戶 As String
        Get
            Return m_row.客戶
        End Get
    End Property
    Public ReadOnly Property 工單名稱 As String
        Get
            If m_row.Is工單名稱Null Then Return String.Empty
            Return m_row.工單名稱
        End Get
    End Property
    Public ReadOnly Property 印版來源 As String
        Get
            If m_row.Is印版來源Null Then Return String.Empty
            Return m_row.印版來源
        End Get
    End Property
    Public ReadOnly Property 項目 As String
        Get
            If m_row.Is項目Null Then Return String.Empty
            Return m_row.項目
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
    Public ReadOnly Property 工作說明 As String
        Get
            If m_row.Is工作說明Null Then Return String.Empty
            Return m_row.工作說明
        End Get
    End Property
    ''' <summary>
    ''' 計算所屬機台的實際印刷金額
    ''' </summary>
    Public ReadOnly Property 印刷金額 As Integer
        Get
            ' If the column holds a fractional amount, Convert.ToInt32 rounds to the nearest
            ' integer, with ties going to the even number: 12.5 gives 12 and 13.5 gives 14.
            Return Convert.ToInt32(m_row.印刷金額)
        End Get
    End Property
    Public ReadOnly Property 班別 As String
        Get
            Return m_row.班別
        End Get
    End Property
    Public Property 工時 As Integer
        Get
            Return m_row.工時
        End Get
        Set(ByVal value As Integer)
            m_row.工時 = value
        End Set
    End Property

    ''' <summary>
    ''' 標示此印工明細發生的年/週/班次明細的序號，用來作為工時的參考值
    ''' </summary>
    Public Property 排班序號 As Integer
        Get
            ' A null column reads as 0, but the setter stores the value as given, so setting 0
            ' stores 0 rather than restoring null. The 二手 and 三手 setters in 班別Row behave
            ' differently.
            If m_row.Is排班序號Null Then Return 0
            Return m_row.排班序號
        End Get
        Set(ByVal value As Integer)
            m_row.排班序號 = value
        End Set
    End Property
#Region " 內部 "
    ''' <summary>
    ''' Exposes the raw detail row to code in the assembly.
    ''' </summary>
    Friend ReadOnly Property DataRow As Ds印工.W3印工明細Row
        Get
            Return m_row
        End Get
    End Property
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a W3印工明細Row. Otherwise it returns a
    ''' new wrapper on each call.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 印工明細Row
        Dim dr_view As DataRowView = TryCast(row, DataRowView)
        If dr_view IsNot Nothing Then
            Dim dr As Ds印工.W3印工明細Row = TryCast(dr_view.Row, Ds印工.W3印工明細Row)
            If dr IsNot Nothing Then
                Return New 印工明細Row(dr)
            End If
        End If
        Return Nothing
    End Function
#End Region

End Class
End Namespace
