' Shows one picture, loaded from the full path or address passed to the constructor. The
' constructor stores that path and a simplified-script flag, and either shows the path in the
' label or hides the label. Load retitles the form when the flag is set, and Shown then loads the
' picture.
Imports Vic
Imports Vic.VicTool
Imports Vic.VicControl

Public Class A10系統41秀出網路圖檔Form
#Region "私用"
    Private m_完整檔名 As String = ""
    Private m_是否簡字 As Boolean = False
#End Region
    Public Sub New(ByVal ss完整檔名 As String, ByVal Iss秀出檔名 As Boolean, ByVal Iss是否簡字 As Boolean)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_完整檔名 = ss完整檔名
        Me.m_是否簡字 = Iss是否簡字
        If Iss秀出檔名 Then
            vvLabel網址.Text = ss完整檔名
        Else
            vvLabel網址.Visible = False
        End If
    End Sub
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.subp轉簡字Form()
    End Sub
    ''' <summary>
    ''' This runs after the window is first displayed. Any load failure is silently swallowed, and
    ''' Finally always restores the cursor.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor
            vvPictureBoxA.Image = Nothing
            If String.IsNullOrEmpty(m_完整檔名) = False Then
                vvPictureBoxA.Load(m_完整檔名)
            End If
        Catch ex As Exception
        Finally
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
        End Try
    End Sub
    Private Sub subp轉簡字Form()
        If Me.m_是否簡字 = False Then Exit Sub
        Me.Text = "看图"
    End Sub
End Class
