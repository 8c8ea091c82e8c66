' Looks up a user account in the DC22使用權限 database when the object is built. It copies the
' person's 序, 代號 and 姓名, and opens a row in 操作紀錄 or reuses an open one for this computer. The
' permission rows for the user's 權限 value are kept as a query that Get權限值 and Has權限 read later.
' LogOut closes the row that the constructor recorded. IsOK reports whether construction found the
' account and was not blocked by an open login on another computer.
Imports System.Data.Linq
Imports System.Windows.Forms
Imports System.Linq.Expressions
Imports Vic

Public Class USER_Class
    Private m_序號 As Integer = 0
    Private m_代號 As String = ""
    Private m_姓名 As String = ""
    Private m_帳號 As String = ""
    Private m_IsOk As Boolean = True
    ''' <summary>
    ''' One context is shared by the constructor, LogOut and every permission lookup, so rows read
    ''' in the constructor can be changed and submitted later through it.
    ''' </summary>
    Private m_dc As DC22使用權限DataContext
    Private m_user As DC22.X01人事 = Nothing


    Private m_hasLevel As Boolean = False
    ''' <summary>
    ''' Deferred LINQ query over 權限內容, so each Get權限值 call runs it again through m_dc rather than
    ''' reading a stored list.
    ''' </summary>
    Private m_dtLevel As IEnumerable(Of DC22.權限內容)
    ''' <summary>
    ''' Key 序 of this session's 操作紀錄 row; zero means there is no row for LogOut to close.
    ''' </summary>
    Private m_loginRecord As Integer = 0


    ''' <summary>
    ''' With nn啟用權限 below 2 or an empty account, construction stops early: IsOK stays True, no user
    ''' is loaded and no login row is written, so permission checks see no levels.
    ''' </summary>
    Public Sub New(ByVal ss帳號 As String, ByVal nn啟用權限 As Integer)
        m_dc = New DC22使用權限DataContext(Vic.VFunction.ConnString)
        m_帳號 = ss帳號.ToUpper
        m_序號 = 0
        m_代號 = ""
        m_姓名 = ""
        m_IsOk = True
        m_user = Nothing
        m_hasLevel = False
        m_loginRecord = 0

        ' 否則要從資料庫中看是否登入....
        If nn啟用權限 < 2 Then
            ' 什麼事點沒有....
            Exit Sub
        End If

        If String.IsNullOrEmpty(m_帳號) Then
            ' 什麼事點沒有....
            Exit Sub
        End If

        ' The account is compared in upper case on both sides. SingleOrDefault throws if two rows
        ' match, and any exception sets IsOK to False before it is rethrown to the caller.
        Try
            ' Try to find the user record

            m_user = m_dc.X01人事.SingleOrDefault(Function(r) r.帳號.ToUpper = m_帳號)

            If m_user Is Nothing Then
                m_IsOk = False
                MessageBox.Show("未登入有效帳號...", "登入", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' 由使用者帳號取得... 代號 姓名等資料

            m_序號 = m_user.序
            m_代號 = m_user.代號
            m_姓名 = m_user.姓名

            ' 由使用者帳號取得其所屬的權限內容(nn權限代號)
            m_hasLevel = Get權限內容(m_user.權限)

            ' Only a row without 登出時間 counts as a live login; more than one such row for this user
            ' makes SingleOrDefault throw.
            Dim myLogin As DC22.操作紀錄 = m_dc.操作紀錄.SingleOrDefault(Function(r) r.使用者 = m_序號 AndAlso Not r.登出時間.HasValue)
            If myLogin IsNot Nothing Then
                ' 已登入電腦....不能重複登入...要求使用者登出....
                ' 這裡會碰到大麻煩....你的 Windows Update會自動重新啟動....然後....重新登入時....卻發現....已登入....???
                ' 不登出....出差在外....無法處理業務.........卻......但沒有給自己切斷重登的機會....XD

                If myLogin.電腦名稱 <> My.Computer.Name Then
                    ' 切換電腦登入時要求... 在原電腦上要先登出系統
                    MsgBox(String.Format("已在其他電腦({0}) 登入....", myLogin.電腦名稱), MsgBoxStyle.Critical, "登入")
                    ' m_loginRecord stays zero here, so a later LogOut leaves the other computer's
                    ' row open.
                    m_IsOk = False
                    Exit Sub
                End If
                ' 使用者已登入...則記錄該記錄編號....
                m_loginRecord = myLogin.序

            Else
                ' 原先沒有登入記錄....則新增一筆登入記錄
                Dim newLogin As DC22.操作紀錄 = New DC22.操作紀錄
                newLogin.使用者 = m_序號
                newLogin.電腦名稱 = My.Computer.Name
                newLogin.登入時間 = Mai_現在時間()
                m_dc.操作紀錄.InsertOnSubmit(newLogin)
                m_dc.SubmitChanges()
                ' 序 is read only after SubmitChanges has written the row.
                m_loginRecord = newLogin.序
            End If

        Catch ex As ApplicationException
            m_IsOk = False
            Throw ex
        Catch ex As Exception
            m_IsOk = False
            Throw ex
        End Try

    End Sub


    ''' <summary>
    ''' Returns True only when the recorded row was found and stamped with 登出時間. A second call
    ''' returns False because m_loginRecord has been reset to zero.
    ''' </summary>
    Public Function LogOut() As Boolean
        Dim nn As Integer = 0
        Try
            If m_loginRecord > 0 Then
                Dim myLogin As DC22.操作紀錄 = m_dc.操作紀錄.SingleOrDefault(Function(r) r.序 = m_loginRecord)

                If myLogin IsNot Nothing Then
                    myLogin.登出時間 = Mai_現在時間()
                    m_dc.SubmitChanges()
                    m_loginRecord = 0
                    nn = -1
                End If

            End If

        Catch ex As Exception
            nn = 0
            Throw ex
        End Try
        Return nn <> 0
    End Function


    ''' <summary>
    ''' A 權限 value of zero or less means the user has no permission set. m_hasLevel then turns every
    ''' Has權限 check into an allow.
    ''' </summary>
    Private Function Get權限內容(ByVal nn權限代號 As Integer) As Boolean
        m_dtLevel = Nothing
        If nn權限代號 > 0 Then

            m_dtLevel = From r In m_dc.權限內容 Where r.代號 = nn權限代號 Select r
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns 0 both when no permission set applies and when the item has no row.
    ''' </summary>
    Public Function Get權限值(ByVal item As String) As Integer
        If Not m_hasLevel Then
            Return 0
        End If

        Dim flag As DC22.權限內容 = m_dtLevel.SingleOrDefault(Function(r) r.項目 = item)
        If flag Is Nothing Then
            Return 0
        End If

        Return flag.權限
    End Function

    ''' <summary>
    ''' Without a permission set everything is allowed. Otherwise item is turned into its enum value
    ''' through its name and tested as a bit mask: with item worth 4, a stored value of 6 gives 6
    ''' And 4 = 4, so True, while 2 gives 0, so False. An item worth 0 always passes.
    ''' </summary>
    Public Function Has權限(Of T)(listName As String, item As T) As Boolean
        If Not m_hasLevel Then
            Return True
        End If

        ' 檢查是否有該權限....
        Dim nn As Integer = CInt([Enum].Parse(GetType(T), item.ToString))
        Dim listValue As Integer = Get權限值(listName)

        Return ((listValue And nn) = nn)
    End Function

    Public ReadOnly Property Is業務跨組() As Boolean
        Get
            If m_user Is Nothing Then
                Return False
            End If
            ' True when the user belongs to more than one db分組 row.
            Return (m_user.db分組.Count > 1)
        End Get
    End Property
    Public ReadOnly Property 業務組別() As String
        Get
            If m_user Is Nothing Then
                Return ""
            End If
            Dim ss() As String
            With m_user.db分組
                Select Case .Count
                    Case 0
                        Return ""
                    Case 1
                        Return .First.組別.ToString
                    Case Else
                        ' Group values are joined with no separator, so groups 1 and 3 give "13".
                        ss = .Select(Function(r) CType(r.組別, String)).ToArray()
                        Return String.Join("", ss)
                End Select
            End With

        End Get
    End Property

    Public ReadOnly Property 部門序號() As Integer
        Get
            If m_user Is Nothing Then
                Return 0
            End If
            If m_user.v部門 Is Nothing Then
                Return 0
            End If
            Return m_user.v部門.序
        End Get
    End Property

    Public ReadOnly Property 公司序號() As Integer
        Get
            If m_user Is Nothing Then
                Return 0
            End If
            If m_user.v部門 Is Nothing Then
                Return 0
            End If
            Return m_user.v部門.X91序號
        End Get
    End Property

    ''' <summary>
    ''' Returns 全部 when no user was loaded, including the early exits in the constructor.
    ''' </summary>
    Public ReadOnly Property 資料權限() As E1_資料權限
        Get
            If m_user Is Nothing Then
                Return E1_資料權限.全部
            End If
            Return m_user.資料權限
        End Get
    End Property

    Public ReadOnly Property 需要權限() As Boolean
        Get
            Return m_hasLevel
        End Get
    End Property

    Public ReadOnly Property 人事序號() As Integer
        Get
            Return m_序號
        End Get
    End Property
    Public ReadOnly Property 人事姓名() As String
        Get
            Return m_姓名
        End Get
    End Property
    Public ReadOnly Property 人事代號() As String
        Get
            Return m_代號
        End Get
    End Property
    Public ReadOnly Property 人事帳號() As String
        Get
            Return m_帳號
        End Get
    End Property
    Public ReadOnly Property IsOK() As Boolean
        Get
            Return m_IsOk
        End Get
    End Property
End Class
