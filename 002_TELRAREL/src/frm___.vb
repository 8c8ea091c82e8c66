''' <summary>
''' Confirmation dialog shown before an order is placed: the confirm button returns OK and the
''' cancel button returns Cancel, and when the constructor flag is true the load handler switches
''' all captions to simplified characters.
''' </summary>
Public Class C10傳檔12確認下單Form

    Private m_是否簡字 As Boolean = False
    Sub New(ByVal Iss是否簡字 As Boolean)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_是否簡字 = Iss是否簡字
    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        subp轉簡字Form()
    End Sub

    Private Sub vvBtn確認_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn確認.Click
        ' Setting DialogResult on a form opened with ShowDialog closes it and hands this result to
        ' the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub vvBtn取消_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn取消.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub subp轉簡字Form()
        ' When the flag is false, the designer's original captions stay unchanged.
        If m_是否簡字 = False Then Exit Sub

        Me.vvBtn取消.Text = "取消下单"
        Me.vvBtn確認.Text = "确认下单"
        Me.Label1.Text = "请确认下单内容是否正确，如果正确请按下单 ，如果有误请取消下单。"
        Me.Text = " 请再确认一次 ..."

    End Sub


End Class
