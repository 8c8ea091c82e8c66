' Changes the login password, and in one mode the account name too, depending on a permission
' setting read from Dim_Module.SYS when the form is created. At setting 0 the form refuses to
' open, at 1 it checks and replaces a single shared password held by SYS, and at other values
' Form_Load fetches the X01帳號 row whose 序 matches the constructor's employee number. At setting 2
' the save handler checks the input in order and then writes that row back through the same
' DataContext.
Imports Vic.VFunction
Imports System.Data.Linq.SqlClient
Public Class A10系統34更改密碼Form
    ''' <summary>
    ''' One DataContext for the form's lifetime keeps the row fetched in Form_Load tracked, so
    ''' SubmitChanges in the save handler updates it.
    ''' </summary>
    Private m_dc As New DC11系統設定DataContext(Vic.VFunction.ConnString)

    Private m_X01帳號 As frm.A1.DC11.X01帳號
    ''' <summary>
    ''' With zero or less no lookup is made, so Form_Load reports the account as missing.
    ''' </summary>
    Private m_員工序號 As Integer = 0
    Private m_Vic密碼 As String = Dim_Module.SYS.參數_D3單一密碼
    Private m_Vic權限 As Integer = Dim_Module.SYS.參數_D1啟用權限
    Public Sub New(ByVal nn員工序號 As Integer)
        MyBase.New()
        Me.InitializeComponent()
        m_員工序號 = nn員工序號
    End Sub
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        If m_Vic權限 = 0 Then
            MsgBox("請勿設定密碼 , 請聯絡 貴公司的系統管理員 ...", MsgBoxStyle.Exclamation, Me.Text)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        End If
        ' The shared-password mode has no per-employee account, so the account fields are hidden.
        If m_Vic權限 = 1 Then
            Me.VicLabel員工代號.Visible = False
            Me.VicLabel員工姓名.Visible = False
            Me.VicLabel舊帳號.Visible = False
            Me.VicText新帳號.Visible = False
        Else
            ' SingleOrDefault gives Nothing when no row matches and throws if several share the
            ' same 序.
            If m_員工序號 > 0 Then m_X01帳號 = (From r In m_dc.X01帳號 Where r.序 = m_員工序號).SingleOrDefault
            If m_X01帳號 Is Nothing Then
                MsgBox("您的帳號不存在 , 請聯絡 貴公司的系統管理員 ...", MsgBoxStyle.Exclamation, Me.Text)
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End If

            With m_X01帳號
                Me.VicLabel員工代號.Text = .代號
                Me.VicLabel員工姓名.Text = .姓名
                Me.VicLabel舊帳號.Text = .帳號
                ' The new-account box starts as the current account, and the save handler compares
                ' it with VicLabel舊帳號 to detect a rename.
                Me.VicText新帳號.Text = .帳號
            End With
        End If
        Me.VicText舊密碼.Text = ""
        Me.VicText新密碼1.Text = ""
        Me.VicText新密碼2.Text = ""
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each failed check sets DialogResult to None so the dialog stays open on the field to
    ''' correct.
    ''' </summary>
    Private Sub Form_v1儲存Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.v1儲存Click

        ' Trimming writes back into the boxes, so both the checks and the saved values use the
        ' trimmed text, and " ab " is stored as "ab".
        Me.VicText新密碼1.Text = Me.VicText新密碼1.Text.Trim
        Me.VicText新密碼2.Text = Me.VicText新密碼2.Text.Trim
        Me.VicText新帳號.Text = Me.VicText新帳號.Text.Trim
        Me.VicText舊密碼.Text = Me.VicText舊密碼.Text.Trim

        If m_Vic權限 = 2 AndAlso String.IsNullOrEmpty(Me.VicText新帳號.Text) Then
            MsgBox("帳號請勿空白... ", MsgBoxStyle.Exclamation, Me.Text)
            Me.VicText新帳號.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        ' The duplicate check runs only on a rename, because otherwise the user's own row would
        ' always match.
        If m_Vic權限 = 2 AndAlso Me.VicLabel舊帳號.Text <> Me.VicText新帳號.Text AndAlso
            (From r In m_dc.X01帳號 Where r.帳號 = Me.VicText新帳號.Text).Count > 0 Then
            MsgBox("帳號重複... ", MsgBoxStyle.Exclamation, Me.Text)
            Me.VicText新帳號.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        If m_Vic權限 = 2 AndAlso Me.VicText舊密碼.Text <> m_X01帳號.密碼 Then
            MsgBox("密碼錯誤，請重新輸入...", MsgBoxStyle.Exclamation, Me.Text)
            Me.VicText舊密碼.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        If m_Vic權限 = 1 AndAlso Me.VicText舊密碼.Text <> m_Vic密碼 Then
            MsgBox("密碼錯誤，請重新輸入...", MsgBoxStyle.Exclamation, Me.Text)
            Me.VicText舊密碼.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        ' Two empty boxes pass this check, since "" equals "".
        If Me.VicText新密碼1.Text <> Me.VicText新密碼2.Text Then
            MsgBox("新密碼 確認失敗，請重新輸入...", MsgBoxStyle.Exclamation, Me.Text)
            Me.VicText新密碼1.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            If m_Vic權限 = 2 Then
                m_X01帳號.帳號 = Me.VicText新帳號.Text
                m_X01帳號.密碼 = Me.VicText新密碼1.Text
                ' If SubmitChanges throws, the error is shown and DialogResult None keeps the
                ' dialog open.
                m_dc.SubmitChanges()
                MsgBox("變更成功 ... " & vbCrLf & "請使用 ( 新帳號 與 新密碼 ) 重新登入...", , Me.Text)
            End If
            If m_Vic權限 = 1 Then
                ' The shared password is saved through SYS, not through a database row as at
                ' setting 2.
                SYS.SetValue(2128, Me.VicText新密碼1.Text, Nothing)
                MsgBox("變更成功 ... " & vbCrLf & "請使用 ( 新密碼 ) 重新登入...", , Me.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Me.DialogResult = Windows.Forms.DialogResult.None
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
