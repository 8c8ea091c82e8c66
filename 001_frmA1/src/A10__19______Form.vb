''' <summary>
''' Fills a read-only view of one change record when the form loads, mapping its action to a caption
''' and showing its time, computer, remark and user name.
''' </summary>
Public Class A10系統19秀出異動記錄Form

    Private m_異動紀錄 As frm.A1.DC221.異動紀錄

    Public Sub New(ByVal oo異動紀錄 As frm.A1.DC221.異動紀錄)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        Me.m_異動紀錄 = oo異動紀錄
    End Sub

    Private Sub From_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Any action other than these three leaves the caption unchanged.
        Select Case m_異動紀錄.動作
            Case frm.A1.DC221.異動紀錄.E0_動作.新增
                Me.v1標題文字 = "動作 < 新增 >"
            Case frm.A1.DC221.異動紀錄.E0_動作.修改
                Me.v1標題文字 = "動作 < 修改 >"
            Case frm.A1.DC221.異動紀錄.E0_動作.刪除
                Me.v1標題文字 = "動作 < 刪除 >"
        End Select

        VicLabel異動時間.Text = m_異動紀錄.時間.ToString("yyyy/MM/dd  HH:mm")
        VicLabel使用電腦.Text = m_異動紀錄.電腦
        VicLabel操作項目.Text = m_異動紀錄.備註

        ' The user is nullable, so without a value the name label is blanked rather than looked
        ' up.
        If m_異動紀錄.使用者.HasValue = True Then
            VicLabel操作姓名.Text = Dim_Module.TOP_DC常駐.Take_員工_姓名(m_異動紀錄.使用者.Value)
        Else
            VicLabel操作姓名.Text = ""
        End If

    End Sub

End Class
