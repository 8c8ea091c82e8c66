' Wraps one typed Ds印工.W2印工班別Row so callers work with plain properties. Every getter reads a
' column of that row and every setter writes straight back to it, so changes land in the row
' itself. Nullable columns become defaults on read: empty text for strings, 0 for numbers, and
' 上班時間 in place of a missing 下班時間. GetRow turns a bound DataRowView into a wrapper, and
' 印工明細Row.班別Row builds one over a detail row's parent.
Namespace A41印工
Public Class 班別Row
    ''' <summary>
    ''' The only state is this row reference, so two wrappers over the same row see each other's
    ''' writes.
    ''' </summary>
    Private m_row As Ds印工.W2印工班別Row
    ''' <summary>
    ''' Friend, so code outside the assembly gets instances only through GetRow or 印工明細Row.班別Row.
    ''' </summary>
    Friend Sub New(ByVal row As Ds印工.W2印工班別Row)
        m_row = row
    End Sub
#Region " 主鍵 "
    Public ReadOnly Property 印工序號 As Integer
        Get
            Return m_row.印工序號
        End Get
    End Property
#End Region
    Public Property 機台序號 As Integer
        Get
            Return m_row.機台序號
        End Get
        Set(ByVal value As Integer)
            m_row.機台序號 = value
        End Set
    End Property
    Public ReadOnly Property 機台 As String
        Get
            ' Reading a null column through a typed row property throws, so the null test must
            ' come first.
            If m_row.Is機台Null Then Return String.Empty
            Return m_row.機台
        End Get
    End Property
    Public Property 班別序號 As Integer
        Get
            Return m_row.班別序號
        End Get
        Set(ByVal value As Integer)
            m_row.班別序號 = value
        End Set
    End Property
    Public ReadOnly Property 班別 As String
        Get
            If m_row.Is班別Null Then Return String.Empty
            Return m_row.班別
        End Get
    End Property
    Public Property 上班時間 As Date
        Get
            Return m_row.上班時間
        End Get
        Set(ByVal value As Date)
            m_row.上班時間 = value

        End Set
    End Property
    Public Property 下班時間 As Date
        Get
            ' With no end time, the start time is returned, so a shift starting at 08:00 with no
            ' end reports 08:00 to 08:00, a zero-length span.
            If m_row.Is下班時間Null Then Return m_row.上班時間
            Return m_row.下班時間
        End Get
        Set(ByVal value As Date)
            m_row.下班時間 = value
        End Set
    End Property
    Public Property 工時 As Integer
        Get
            Return m_row.工時
        End Get
        Set(ByVal value As Integer)
            m_row.工時 = value
        End Set
    End Property
    Public Property 領機 As Integer
        Get
            Return m_row.領機
        End Get
        Set(ByVal value As Integer)
            m_row.領機 = value
        End Set
    End Property
    Public Property 二手 As Integer
        Get
            If m_row.Is二手Null Then Return 0
            Return m_row.二手
        End Get
        Set(ByVal value As Integer)
            ' A 0 is stored as DBNull and a null column reads back as 0, so 0 round-trips as "no
            ' 二手".
            If value = 0 Then
                m_row.Set二手Null()
            Else
                m_row.二手 = value
            End If
        End Set
    End Property
    Public Property 三手 As Integer
        Get
            If m_row.Is三手Null Then Return 0
            Return m_row.三手
        End Get
        Set(ByVal value As Integer)
            ' Follows the same 0-to-null rule as 二手.
            If value = 0 Then
                m_row.Set三手Null()
            Else
                m_row.三手 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 計算所屬明細的實際人數
    ''' </summary>
    Public ReadOnly Property 人數 As Integer
        Get
            If m_row.Is人數Null Then Return 0
            Return m_row.人數
        End Get
    End Property
    ''' <summary>
    ''' 印工紀錄單的領機即為該班次機台註冊的領機
    ''' </summary>
    Public ReadOnly Property 領機姓名 As String
        Get
            Return m_row.領機姓名
        End Get
    End Property
    Public ReadOnly Property 二手姓名 As String
        Get
            If m_row.Is二手姓名Null Then Return String.Empty
            Return m_row.二手姓名
        End Get
    End Property
    Public ReadOnly Property 三手姓名 As String
        Get
            If m_row.Is三手姓名Null Then Return String.Empty
            Return m_row.三手姓名
        End Get
    End Property
    ''' <summary>
    ''' 取得此班別的所屬明細發生次數，可用來判斷是否分批
    ''' </summary>
    Public ReadOnly Property 明細 As Integer
        Get
            Return m_row.明細
        End Get
    End Property
    Public ReadOnly Property 上班日期 As String
        Get
            Return m_row.上班日期
        End Get
    End Property
#Region " 內部 "
    ''' <summary>
    ''' Gives code in the assembly the raw row, for work the properties do not cover.
    ''' </summary>
    Friend ReadOnly Property DataRow As Ds印工.W2印工班別Row
        Get
            Return m_row
        End Get
    End Property
    ''' <summary>
    ''' Takes an untyped item, such as a bound control's current item, and returns Nothing unless it
    ''' is a DataRowView over a W2印工班別Row. Each call builds a new wrapper over the same row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 班別Row
        Dim dr_view As DataRowView = TryCast(row, DataRowView)
        If dr_view IsNot Nothing Then
            Dim dr As Ds印工.W2印工班別Row = TryCast(dr_view.Row, Ds印工.W2印工班別Row)
            If dr IsNot Nothing Then
                Return New 班別Row(dr)
            End If
        End If
        Return Nothing
    End Function
#End Region
End Class
End Namespace
