<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統414送貨選單增修FormC
    Inherits frm基底增修傳檔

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
        Me.送貨稱呼TextBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.送貨縣市ComboBox = New System.Windows.Forms.ComboBox()
        Me.送貨鄉鎮ComboBox = New System.Windows.Forms.ComboBox()
        Me.送貨電話TextBox = New System.Windows.Forms.TextBox()
        Me.送貨接洽人TextBox = New System.Windows.Forms.TextBox()
        Me.送貨郵遞區號TextBox = New System.Windows.Forms.TextBox()
        Me.送貨地址TextBox = New System.Windows.Forms.TextBox()
        Me.送貨備註TextBox = New System.Windows.Forms.TextBox()
        Me.縣市鄉鎮TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.簡稱TextBox = New System.Windows.Forms.TextBox()
        Me.vvBtn複製客戶地址 = New System.Windows.Forms.Button()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.Controls.Add(Me.vvBtn複製客戶地址)
        Me.vBas襯底Panel.Controls.Add(Me.Label1)
        Me.vBas襯底Panel.Controls.Add(Me.簡稱TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.縣市鄉鎮TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.Label48)
        Me.vBas襯底Panel.Controls.Add(Me.Label2)
        Me.vBas襯底Panel.Controls.Add(Me.Label47)
        Me.vBas襯底Panel.Controls.Add(Me.送貨電話TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.Label46)
        Me.vBas襯底Panel.Controls.Add(Me.送貨鄉鎮ComboBox)
        Me.vBas襯底Panel.Controls.Add(Me.Label45)
        Me.vBas襯底Panel.Controls.Add(Me.送貨接洽人TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨縣市ComboBox)
        Me.vBas襯底Panel.Controls.Add(Me.Label36)
        Me.vBas襯底Panel.Controls.Add(Me.送貨郵遞區號TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨備註TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨地址TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨稱呼TextBox)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(804, 329)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 380)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(804, 54)
        Me.vBas按鈕Panel.TabIndex = 0
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.Size = New System.Drawing.Size(804, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(668, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(535, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(402, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(804, 434)
        '
        '送貨稱呼TextBox
        '
        Me.送貨稱呼TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨稱呼TextBox.Location = New System.Drawing.Point(124, 68)
        Me.送貨稱呼TextBox.MaxLength = 40
        Me.送貨稱呼TextBox.Name = "送貨稱呼TextBox"
        Me.送貨稱呼TextBox.Size = New System.Drawing.Size(634, 31)
        Me.送貨稱呼TextBox.TabIndex = 5
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(60, 232)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 28)
        Me.Label48.TabIndex = 102
        Me.Label48.Text = "地址:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(60, 190)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 28)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "郵區:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(60, 108)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 28)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "電話:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(60, 274)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 28)
        Me.Label45.TabIndex = 103
        Me.Label45.Text = "備註:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(60, 149)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 28)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "接洽:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(34, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 28)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "收件人:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '送貨縣市ComboBox
        '
        Me.送貨縣市ComboBox.FormattingEnabled = True
        Me.送貨縣市ComboBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨縣市ComboBox.Location = New System.Drawing.Point(259, 195)
        Me.送貨縣市ComboBox.Name = "送貨縣市ComboBox"
        Me.送貨縣市ComboBox.Size = New System.Drawing.Size(122, 28)
        Me.送貨縣市ComboBox.TabIndex = 2
        '
        '送貨鄉鎮ComboBox
        '
        Me.送貨鄉鎮ComboBox.FormattingEnabled = True
        Me.送貨鄉鎮ComboBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨鄉鎮ComboBox.Location = New System.Drawing.Point(387, 195)
        Me.送貨鄉鎮ComboBox.Name = "送貨鄉鎮ComboBox"
        Me.送貨鄉鎮ComboBox.Size = New System.Drawing.Size(122, 28)
        Me.送貨鄉鎮ComboBox.TabIndex = 3
        '
        '送貨電話TextBox
        '
        Me.送貨電話TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨電話TextBox.Location = New System.Drawing.Point(124, 110)
        Me.送貨電話TextBox.MaxLength = 32
        Me.送貨電話TextBox.Name = "送貨電話TextBox"
        Me.送貨電話TextBox.Size = New System.Drawing.Size(202, 31)
        Me.送貨電話TextBox.TabIndex = 6
        '
        '送貨接洽人TextBox
        '
        Me.送貨接洽人TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨接洽人TextBox.Location = New System.Drawing.Point(123, 151)
        Me.送貨接洽人TextBox.MaxLength = 14
        Me.送貨接洽人TextBox.Name = "送貨接洽人TextBox"
        Me.送貨接洽人TextBox.Size = New System.Drawing.Size(202, 31)
        Me.送貨接洽人TextBox.TabIndex = 7
        '
        '送貨郵遞區號TextBox
        '
        Me.送貨郵遞區號TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨郵遞區號TextBox.Location = New System.Drawing.Point(124, 192)
        Me.送貨郵遞區號TextBox.MaxLength = 6
        Me.送貨郵遞區號TextBox.Name = "送貨郵遞區號TextBox"
        Me.送貨郵遞區號TextBox.Size = New System.Drawing.Size(129, 31)
        Me.送貨郵遞區號TextBox.TabIndex = 8
        '
        '送貨地址TextBox
        '
        Me.送貨地址TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨地址TextBox.Location = New System.Drawing.Point(259, 234)
        Me.送貨地址TextBox.MaxLength = 60
        Me.送貨地址TextBox.Name = "送貨地址TextBox"
        Me.送貨地址TextBox.Size = New System.Drawing.Size(499, 31)
        Me.送貨地址TextBox.TabIndex = 10
        '
        '送貨備註TextBox
        '
        Me.送貨備註TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨備註TextBox.Location = New System.Drawing.Point(123, 276)
        Me.送貨備註TextBox.MaxLength = 60
        Me.送貨備註TextBox.Name = "送貨備註TextBox"
        Me.送貨備註TextBox.Size = New System.Drawing.Size(635, 31)
        Me.送貨備註TextBox.TabIndex = 11
        '
        '縣市鄉鎮TextBox
        '
        Me.縣市鄉鎮TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.縣市鄉鎮TextBox.Location = New System.Drawing.Point(124, 234)
        Me.縣市鄉鎮TextBox.MaxLength = 20
        Me.縣市鄉鎮TextBox.Name = "縣市鄉鎮TextBox"
        Me.縣市鄉鎮TextBox.Size = New System.Drawing.Size(129, 31)
        Me.縣市鄉鎮TextBox.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(60, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 28)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "簡稱:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '簡稱TextBox
        '
        Me.簡稱TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.簡稱TextBox.Location = New System.Drawing.Point(124, 27)
        Me.簡稱TextBox.MaxLength = 12
        Me.簡稱TextBox.Name = "簡稱TextBox"
        Me.簡稱TextBox.Size = New System.Drawing.Size(202, 31)
        Me.簡稱TextBox.TabIndex = 4
        '
        'vvBtn複製客戶地址
        '
        Me.vvBtn複製客戶地址.Location = New System.Drawing.Point(402, 25)
        Me.vvBtn複製客戶地址.Name = "vvBtn複製客戶地址"
        Me.vvBtn複製客戶地址.Size = New System.Drawing.Size(147, 35)
        Me.vvBtn複製客戶地址.TabIndex = 109
        Me.vvBtn複製客戶地址.Text = "複製客戶地址"
        Me.vvBtn複製客戶地址.UseVisualStyleBackColor = True
        '
        'A10系統414送貨選單增修FormC
        '
        Me.ClientSize = New System.Drawing.Size(804, 434)
        Me.Name = "A10系統414送貨選單增修FormC"
        Me.Text = " 送貨地點"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas襯底Panel.PerformLayout()
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 送貨縣市ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 送貨鄉鎮ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 送貨電話TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨接洽人TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨郵遞區號TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨地址TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨備註TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨稱呼TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 縣市鄉鎮TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 簡稱TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vvBtn複製客戶地址 As System.Windows.Forms.Button
End Class
