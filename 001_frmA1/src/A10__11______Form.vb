''' <summary>
''' Shows a hint text, passed to the constructor, in a label, and can show one optional checkbox.
''' When the form is first shown, the checkbox is hidden if its text is empty, or otherwise centred
''' across the backing panel at a fixed top offset.
''' </summary>
Public Class A10系統11印出一張報表Form

    Public Sub New(ByVal ss重點提示 As String)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        Me.v8重點提示Label.Text = ss重點提示
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
    End Sub
    Public Property v1CheckBox_Text() As String
        Get
            Return Me.vvChkA.Text
        End Get
        Set(ByVal ss顯示文字 As String)
            ' Setting any text shows the checkbox, but Form_Shown hides it again if that text is
            ' empty.
            Me.vvChkA.Visible = True
            Me.vvChkA.Text = ss顯示文字
        End Set
    End Property

    Public Property v1CheckBox_Checked() As Boolean
        Get
            Return Me.vvChkA.Checked
        End Get
        Set(ByVal bv_Checked As Boolean)
            Me.vvChkA.Checked = bv_Checked
        End Set
    End Property

    '-----------------------------------------------------------
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Me.Refresh()

        If String.IsNullOrEmpty(Me.vvChkA.Text) Then
            Me.vvChkA.Visible = False
            Exit Sub
        End If
        '----

        Dim ii寬度 As Integer = Me.vBas襯底Panel.Width
        Dim ii項目寬度 As Integer = Me.vvChkA.Width
        ' For a 400-wide panel and a 120-wide checkbox, the left edge is (400-120)/2 = 140. CInt
        ' rounds a half to even, so a 401-wide panel gives 140.5, which becomes 140.
        Dim ii項目左邊起點 As Integer = CInt((ii寬度 - ii項目寬度) / 2)

        Dim ii項目頂起點 As Integer = 145

        Me.vvChkA.BackColor = Me.vBas襯底Panel.BackColor
        Me.vvChkA.Location = New Point(ii項目左邊起點, ii項目頂起點)

    End Sub

End Class
