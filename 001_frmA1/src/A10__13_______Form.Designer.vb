<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統13設定印表機邊界Form
    Inherits Vic.frm基底增修

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.VicCombo本機點陣印表機 = New Vic.VicCombo
        Me.VicNumeric1左邊界 = New Vic.VicNumeric
        Me.VicNumeric2上邊界 = New Vic.VicNumeric
        Me.VicNumeric4下邊界 = New Vic.VicNumeric
        Me.VicNumeric3右邊界 = New Vic.VicNumeric
        Me.VicNumeric5行高度 = New Vic.VicNumeric
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.Khaki
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric5行高度)
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric3右邊界)
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric4下邊界)
        Me.vBas襯底Panel.Controls.Add(Me.VicCombo本機點陣印表機)
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric1左邊界)
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric2上邊界)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(710, 284)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Goldenrod
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 335)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(710, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.Gold
        Me.vBas標題Panel.Size = New System.Drawing.Size(710, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(574, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(441, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(308, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(710, 389)
        '
        'VicCombo本機點陣印表機
        '
        Me.VicCombo本機點陣印表機.DataSource = Nothing
        Me.VicCombo本機點陣印表機.DisplayMember = ""
        Me.VicCombo本機點陣印表機.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VicCombo本機點陣印表機.DroppedDown = False
        Me.VicCombo本機點陣印表機.Location = New System.Drawing.Point(21, 46)
        Me.VicCombo本機點陣印表機.Margin = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.VicCombo本機點陣印表機.Name = "VicCombo本機點陣印表機"
        Me.VicCombo本機點陣印表機.SelectedIndex = -1
        Me.VicCombo本機點陣印表機.SelectedItem = Nothing
        Me.VicCombo本機點陣印表機.SelectedText = ""
        Me.VicCombo本機點陣印表機.SelectedValue = Nothing
        Me.VicCombo本機點陣印表機.Size = New System.Drawing.Size(666, 28)
        Me.VicCombo本機點陣印表機.TabIndex = 143
        Me.VicCombo本機點陣印表機.ValueMember = ""
        Me.VicCombo本機點陣印表機.vvBackColor = System.Drawing.Color.PowderBlue
        Me.VicCombo本機點陣印表機.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo本機點陣印表機.vvFormatString = ""
        Me.VicCombo本機點陣印表機.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo本機點陣印表機.vvMaskWidth = 407
        Me.VicCombo本機點陣印表機.vv允許符號 = ""
        Me.VicCombo本機點陣印表機.vv標題文字 = "本機( 出貨單 )專用印表機:"
        Me.VicCombo本機點陣印表機.vv注釋文字 = ""
        Me.VicCombo本機點陣印表機.vv空白填值 = ""
        '
        'VicNumeric1左邊界
        '
        Me.VicNumeric1左邊界.DecimalPlaces = 1
        Me.VicNumeric1左邊界.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric1左邊界.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.VicNumeric1左邊界.Location = New System.Drawing.Point(21, 148)
        Me.VicNumeric1左邊界.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric1左邊界.Name = "VicNumeric1左邊界"
        Me.VicNumeric1左邊界.Size = New System.Drawing.Size(206, 31)
        Me.VicNumeric1左邊界.TabIndex = 145
        Me.VicNumeric1左邊界.Text = "0"
        Me.VicNumeric1左邊界.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric1左邊界.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric1左邊界.vvFormatString = ""
        Me.VicNumeric1左邊界.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric1左邊界.vvMaskWidth = 78
        Me.VicNumeric1左邊界.vv標題文字 = "左邊界:"
        Me.VicNumeric1左邊界.vv注釋文字 = "公厘"
        Me.VicNumeric1左邊界.vv空白填值 = "0"
        '
        'VicNumeric2上邊界
        '
        Me.VicNumeric2上邊界.DecimalPlaces = 1
        Me.VicNumeric2上邊界.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric2上邊界.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.VicNumeric2上邊界.Location = New System.Drawing.Point(250, 94)
        Me.VicNumeric2上邊界.Margin = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.VicNumeric2上邊界.Name = "VicNumeric2上邊界"
        Me.VicNumeric2上邊界.Size = New System.Drawing.Size(209, 31)
        Me.VicNumeric2上邊界.TabIndex = 144
        Me.VicNumeric2上邊界.Text = "0"
        Me.VicNumeric2上邊界.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric2上邊界.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric2上邊界.vvFormatString = ""
        Me.VicNumeric2上邊界.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric2上邊界.vvMaskWidth = 81
        Me.VicNumeric2上邊界.vv標題文字 = "上邊界:"
        Me.VicNumeric2上邊界.vv注釋文字 = "公厘"
        Me.VicNumeric2上邊界.vv空白填值 = "0"
        '
        'VicNumeric4下邊界
        '
        Me.VicNumeric4下邊界.DecimalPlaces = 1
        Me.VicNumeric4下邊界.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric4下邊界.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.VicNumeric4下邊界.Location = New System.Drawing.Point(250, 205)
        Me.VicNumeric4下邊界.Margin = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.VicNumeric4下邊界.Name = "VicNumeric4下邊界"
        Me.VicNumeric4下邊界.Size = New System.Drawing.Size(209, 31)
        Me.VicNumeric4下邊界.TabIndex = 146
        Me.VicNumeric4下邊界.Text = "0"
        Me.VicNumeric4下邊界.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric4下邊界.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric4下邊界.vvFormatString = ""
        Me.VicNumeric4下邊界.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric4下邊界.vvMaskWidth = 81
        Me.VicNumeric4下邊界.vv標題文字 = "下邊界:"
        Me.VicNumeric4下邊界.vv注釋文字 = "公厘"
        Me.VicNumeric4下邊界.vv空白填值 = "0"
        '
        'VicNumeric3右邊界
        '
        Me.VicNumeric3右邊界.DecimalPlaces = 1
        Me.VicNumeric3右邊界.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric3右邊界.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.VicNumeric3右邊界.Location = New System.Drawing.Point(494, 148)
        Me.VicNumeric3右邊界.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric3右邊界.Name = "VicNumeric3右邊界"
        Me.VicNumeric3右邊界.Size = New System.Drawing.Size(206, 31)
        Me.VicNumeric3右邊界.TabIndex = 147
        Me.VicNumeric3右邊界.Text = "0"
        Me.VicNumeric3右邊界.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric3右邊界.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric3右邊界.vvFormatString = ""
        Me.VicNumeric3右邊界.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric3右邊界.vvMaskWidth = 78
        Me.VicNumeric3右邊界.vv標題文字 = "右邊界:"
        Me.VicNumeric3右邊界.vv注釋文字 = "公厘"
        Me.VicNumeric3右邊界.vv空白填值 = "0"
        '
        'VicNumeric5行高度
        '
        Me.VicNumeric5行高度.DecimalPlaces = 3
        Me.VicNumeric5行高度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric5行高度.Location = New System.Drawing.Point(250, 148)
        Me.VicNumeric5行高度.Margin = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.VicNumeric5行高度.Name = "VicNumeric5行高度"
        Me.VicNumeric5行高度.Size = New System.Drawing.Size(209, 31)
        Me.VicNumeric5行高度.TabIndex = 148
        Me.VicNumeric5行高度.Text = "0"
        Me.VicNumeric5行高度.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric5行高度.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric5行高度.vvFormatString = ""
        Me.VicNumeric5行高度.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric5行高度.vvMaskWidth = 81
        Me.VicNumeric5行高度.vv標題文字 = "行高度:"
        Me.VicNumeric5行高度.vv注釋文字 = "公厘"
        Me.VicNumeric5行高度.vv空白填值 = "0"
        '
        'A10系統16設定印表機邊界Form
        '
        Me.ClientSize = New System.Drawing.Size(710, 389)
        Me.Name = "A10系統16設定印表機邊界Form"
        Me.Text = "設定 ( 出貨單 ) 專用 印表機"
        Me.v1操作模式 = Vic.E0_操作模式.儲存結束
        Me.v1標題文字 = "設定 ( 出貨單 ) 專用 印表機"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VicCombo本機點陣印表機 As Vic.VicCombo
    Friend WithEvents VicNumeric1左邊界 As Vic.VicNumeric
    Friend WithEvents VicNumeric2上邊界 As Vic.VicNumeric
    Friend WithEvents VicNumeric5行高度 As Vic.VicNumeric
    Friend WithEvents VicNumeric3右邊界 As Vic.VicNumeric
    Friend WithEvents VicNumeric4下邊界 As Vic.VicNumeric
End Class
