' Shows one change-log record for reading only. The constructor keeps the record, and Load puts
' its action in the title, then its time, computer, note and user name in labels.
Imports Vic
Imports Vic.VicTool
Imports Vic.VicControl
Imports frm.A1.DC221

Public Class A10系統45基底製程異動
#Region "私用:"
    Private m_異動紀錄 As 異動紀錄
#End Region
#Region "原生時間"
    Public Sub New(ByVal oo異動紀錄 As 異動紀錄)
        InitializeComponent()
        m_異動紀錄 = oo異動紀錄
    End Sub
    Private Sub From_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An action other than these three leaves the title unchanged.
        Select Case m_異動紀錄.動作
            Case emT異動紀錄動作._新增
                v1標題文字 = "動作 < 新增 >"
            Case emT異動紀錄動作._修改
                v1標題文字 = "動作 < 修改 >"
            Case emT異動紀錄動作._刪除
                v1標題文字 = "動作 < 刪除 >"
        End Select
        VicLabel異動時間.Text = m_異動紀錄.時間.ToString("yyyy/MM/dd  HH:mm")
        VicLabel使用電腦.Text = m_異動紀錄.電腦
        VicLabel操作項目.Text = m_異動紀錄.備註
        ' A record without a user clears the name rather than looking up an employee.
        If m_異動紀錄.使用者.HasValue Then
            VicLabel操作姓名.Text = TOP_DC常駐.Take_員工_姓名(m_異動紀錄.使用者.Value)
        Else
            VicLabel操作姓名.Text = ""
        End If
    End Sub
#End Region
End Class
