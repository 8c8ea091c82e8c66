' Wraps one vendor row of a typed DataSet so callers read and write its columns through
' properties, with nullable text columns read back as empty strings. Construction also opens a
' LINQ to SQL data context on the shared connection string and loads the matching database entity
' by vendor code, which C欄位 exposes. Every setter writes only to the DataSet row, so the loaded
' entity does not see those edits. GetRow is the entry point for bound data: it unwraps a
' DataRowView into a wrapper, or returns Nothing when the object has another shape.
Imports System.Data.Linq

Namespace A13廠商
Public Class 廠商Row
  Private m_row As Ds廠商.X21廠商資料Row
  Private m_dr As X21廠商資料
  Private m_dc As DC廠商DataContext
  Friend Sub New(ByVal row As Ds廠商.X21廠商資料Row)
    m_row = row
    m_dc = New DC廠商DataContext(Vic.VFunction.ConnString)
    ' SingleOrDefault gives Nothing when no entity has this vendor code and throws if more than
    ' one does. The query runs during construction, so each new wrapper costs one database round
    ' trip.
    m_dr = m_dc.X21廠商資料.SingleOrDefault(Function(r) r.廠商代號 = m_row.廠商代號)
  End Sub
  ''' <summary>
  ''' Returns the entity loaded at construction, which may be Nothing. Later edits made through this
  ''' wrapper's setters are not reflected here.
  ''' </summary>
  Public ReadOnly Property C欄位() As X21廠商資料
    Get
      Return m_dr
    End Get
  End Property
  Public Property 廠商代號() As String
    Get
      Return m_row.廠商代號
    End Get
    Set(ByVal value As String)
      m_row.廠商代號 = value
    End Set
  End Property
  Public Property 廠商簡稱() As String
    Get
      Return m_row.廠商簡稱
    End Get
    Set(ByVal value As String)
      m_row.廠商簡稱 = value
    End Set
  End Property
  Public Property 廠商寶號() As String
    Get
      ' A null column reads as String.Empty, because reading a null column directly from a typed
      ' row throws an exception.
      If m_row.Is廠商寶號Null Then Return String.Empty
      Return m_row.廠商寶號
    End Get
    Set(ByVal value As String)
      ' The value is stored unchanged, so an empty string is kept as empty text rather than null,
      ' unlike 採購備註 and 廠商表尾.
      m_row.廠商寶號 = value
    End Set
  End Property
  Public Property 廠商分類() As String
    Get
      If m_row.Is廠商分類Null Then Return String.Empty
      Return m_row.廠商分類
    End Get
    Set(ByVal value As String)
      m_row.廠商分類 = value
    End Set
  End Property
  Public Property 發票抬頭() As String
    Get
      If m_row.Is發票抬頭Null Then Return String.Empty
      Return m_row.發票抬頭
    End Get
    Set(ByVal value As String)
      m_row.發票抬頭 = value
    End Set
  End Property
  Public Property 支票抬頭() As String
    Get
      If m_row.Is支票抬頭Null Then Return String.Empty
      Return m_row.支票抬頭
    End Get
    Set(ByVal value As String)
      m_row.支票抬頭 = value
    End Set
  End Property
  Public Property 統一編號() As String
    Get
      If m_row.Is統一編號Null Then Return String.Empty
      Return m_row.統一編號
    End Get
    Set(ByVal value As String)
      m_row.統一編號 = value
    End Set
  End Property
  Public Property 負責人() As String
    Get
      If m_row.Is負責人Null Then Return String.Empty
      Return m_row.負責人
    End Get
    Set(ByVal value As String)
      m_row.負責人 = value
    End Set
  End Property
  Public Property 電話() As String
    Get
      If m_row.Is電話Null Then Return String.Empty
      Return m_row.電話
    End Get
    Set(ByVal value As String)
      m_row.電話 = value
    End Set
  End Property
  Public Property 傳真() As String
    Get
      If m_row.Is傳真Null Then Return String.Empty
      Return m_row.傳真
    End Get
    Set(ByVal value As String)
      m_row.傳真 = value
    End Set
  End Property
  Public Property 接洽人員() As String
    Get
      If m_row.Is接洽人員Null Then Return String.Empty
      Return m_row.接洽人員
    End Get
    Set(ByVal value As String)
      m_row.接洽人員 = value
    End Set
  End Property
  Public Property 郵遞區號() As String
    Get
      If m_row.Is郵遞區號Null Then Return String.Empty
      Return m_row.郵遞區號
    End Get
    Set(ByVal value As String)
      m_row.郵遞區號 = value
    End Set
  End Property
  Public Property 縣市鄉鎮() As String
    Get
      If m_row.Is縣市鄉鎮Null Then Return String.Empty
      Return m_row.縣市鄉鎮
    End Get
    Set(ByVal value As String)
      m_row.縣市鄉鎮 = value
    End Set
  End Property
  Public Property 公司地址() As String
    Get
      If m_row.Is公司地址Null Then Return String.Empty
      Return m_row.公司地址
    End Get
    Set(ByVal value As String)
      m_row.公司地址 = value
    End Set
  End Property
  Public Property 公司網址() As String
    Get
      If m_row.Is公司網址Null Then Return String.Empty
      Return m_row.公司網址
    End Get
    Set(ByVal value As String)
      m_row.公司網址 = value
    End Set
  End Property
  Public Property 電子信箱() As String
    Get
      If m_row.Is電子信箱Null Then Return String.Empty
      Return m_row.電子信箱
    End Get
    Set(ByVal value As String)
      m_row.電子信箱 = value
    End Set
  End Property
  Public Property 備註() As String
    Get
      If m_row.Is備註Null Then Return String.Empty
      Return m_row.備註
    End Get
    Set(ByVal value As String)
      m_row.備註 = value
    End Set
  End Property
  ''' <summary>
  ''' Read-only: the stored column value is converted to the enum by EnumParse, and this property
  ''' offers no way to set it.
  ''' </summary>
  Public ReadOnly Property 營業稅別() As Vic.E0_營業稅別
    Get
      Return Vic.Func.EnumParse(Of Vic.E0_營業稅別)(m_row.營業稅別)
    End Get
  End Property
  Public Property 營業稅率() As Decimal
    Get
      Return m_row.營業稅率
    End Get
    Set(ByVal value As Decimal)
      m_row.營業稅率 = value
    End Set
  End Property
  Public Property 帳款幣別() As Byte
    Get
      Return m_row.帳款幣別
    End Get
    Set(ByVal value As Byte)
      m_row.帳款幣別 = value
    End Set
  End Property
  Public Property 結帳日() As Byte
    Get
      Return m_row.結帳日
    End Get
    Set(ByVal value As Byte)
      m_row.結帳日 = value
    End Set
  End Property
  Public Property 發包方式() As Vic.E0_發包方式
    Get
      Return Vic.Func.EnumParse(Of Vic.E0_發包方式)(m_row.發包方式)
    End Get
    Set(ByVal value As Vic.E0_發包方式)
      m_row.發包方式 = value
    End Set
  End Property
  Public Property 暫停交易() As Date?
    Get
      ' Null maps to Nothing in both directions: a null column reads as Nothing, and assigning
      ' Nothing calls Set暫停交易Null instead of storing a date.
      If m_row.Is暫停交易Null Then Return Nothing
      Return CType(m_row.暫停交易, Date?)
    End Get
    Set(ByVal value As Date?)
      If value IsNot Nothing Then
        m_row.暫停交易 = value
      Else
        m_row.Set暫停交易Null()
      End If
    End Set
  End Property
  Public ReadOnly Property 標示圖() As Boolean
    Get
      ' The result is True when the column is null and False when it holds a value.
      Return m_row.Is標示圖Null
    End Get
  End Property
  Public Property 採購備註() As String
    Get
      If m_row.Is採購備註Null Then Return String.Empty
      Return m_row.採購備註
    End Get
    Set(ByVal value As String)
      ' Nothing and "" are both stored as a database null, so a round trip of "" goes to null and
      ' reads back as "" through the getter.
      If String.IsNullOrEmpty(value) Then
        m_row.Set採購備註Null()
      Else
        m_row.採購備註 = value
      End If
    End Set
  End Property
  Public Property 廠商表尾() As String
    Get
      If m_row.Is廠商表尾Null Then Return String.Empty
      Return m_row.廠商表尾
    End Get
    Set(ByVal value As String)
      If String.IsNullOrEmpty(value) Then
        m_row.Set廠商表尾Null()
      Else
        m_row.廠商表尾 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Expects the item that data binding supplies, such as a grid row's DataRowView. Any other
  ''' object, including Nothing, yields Nothing rather than an exception.
  ''' </summary>
  Public Shared Function GetRow(ByVal row As Object) As 廠商Row
    Dim r0 = TryCast(row, DataRowView)
    If r0 Is Nothing Then Return Nothing

    ' A view whose row belongs to a different table fails this cast, and Nothing is returned.
    Dim r1 = TryCast(r0.Row, Ds廠商.X21廠商資料Row)
    If r1 Is Nothing Then Return Nothing

    Return New 廠商Row(r1)
  End Function
End Class
End Namespace
