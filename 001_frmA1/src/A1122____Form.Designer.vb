<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1122地址增修Form
    Inherits Pridania.frm基底增修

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
        Me.components = New System.ComponentModel.Container()
        Me.送貨稱呼TextBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.送貨稱呼Button = New System.Windows.Forms.Button()
        Me.送貨電話TextBox = New System.Windows.Forms.TextBox()
        Me.送貨接洽人TextBox = New System.Windows.Forms.TextBox()
        Me.送貨郵遞區號TextBox = New System.Windows.Forms.TextBox()
        Me.送貨地址TextBox = New System.Windows.Forms.TextBox()
        Me.送貨稱呼ComboBox = New System.Windows.Forms.ComboBox()
        Me.縣市鄉鎮TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.簡稱TextBox = New System.Windows.Forms.TextBox()
        Me.vvBtn複製客戶地址 = New System.Windows.Forms.Button()
        Me.送貨傳真TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PridaniaLabel客戶 = New Pridania.PridaniaLabel()
        Me.PridaniaRich備註 = New Pridania.PridaniaRich()
        Me.vvBtn郵區 = New System.Windows.Forms.Button()
        Me.PridaniaTextEmail = New Pridania.PridaniaText()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.Controls.Add(Me.PridaniaTextEmail)
        Me.vBas襯底Panel.Controls.Add(Me.vvBtn郵區)
        Me.vBas襯底Panel.Controls.Add(Me.PridaniaRich備註)
        Me.vBas襯底Panel.Controls.Add(Me.PridaniaLabel客戶)
        Me.vBas襯底Panel.Controls.Add(Me.送貨傳真TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.vvBtn複製客戶地址)
        Me.vBas襯底Panel.Controls.Add(Me.簡稱TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.縣市鄉鎮TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨電話TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨接洽人TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨稱呼ComboBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨郵遞區號TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨稱呼Button)
        Me.vBas襯底Panel.Controls.Add(Me.送貨地址TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.送貨稱呼TextBox)
        Me.vBas襯底Panel.Controls.Add(Me.Label3)
        Me.vBas襯底Panel.Controls.Add(Me.Label1)
        Me.vBas襯底Panel.Controls.Add(Me.Label48)
        Me.vBas襯底Panel.Controls.Add(Me.Label2)
        Me.vBas襯底Panel.Controls.Add(Me.Label47)
        Me.vBas襯底Panel.Controls.Add(Me.Label46)
        Me.vBas襯底Panel.Controls.Add(Me.Label36)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(804, 504)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 555)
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
        Me.vBas最底層Panel.Size = New System.Drawing.Size(804, 609)
        '
        '送貨稱呼TextBox
        '
        Me.送貨稱呼TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨稱呼TextBox.Location = New System.Drawing.Point(124, 99)
        Me.送貨稱呼TextBox.MaxLength = 40
        Me.送貨稱呼TextBox.Name = "送貨稱呼TextBox"
        Me.送貨稱呼TextBox.Size = New System.Drawing.Size(596, 31)
        Me.送貨稱呼TextBox.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(65, 306)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 28)
        Me.Label48.TabIndex = 102
        Me.Label48.Text = "地址:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(65, 264)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 28)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "郵區:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(65, 139)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 28)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "電話:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(65, 223)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 28)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "接洽:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(39, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 28)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "收件人:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '送貨稱呼Button
        '
        Me.送貨稱呼Button.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.送貨稱呼Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨稱呼Button.Location = New System.Drawing.Point(726, 99)
        Me.送貨稱呼Button.Name = "送貨稱呼Button"
        Me.送貨稱呼Button.Size = New System.Drawing.Size(32, 31)
        Me.送貨稱呼Button.TabIndex = 1
        Me.送貨稱呼Button.Text = "..."
        Me.送貨稱呼Button.UseVisualStyleBackColor = True
        '
        '送貨電話TextBox
        '
        Me.送貨電話TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨電話TextBox.Location = New System.Drawing.Point(124, 141)
        Me.送貨電話TextBox.MaxLength = 32
        Me.送貨電話TextBox.Name = "送貨電話TextBox"
        Me.送貨電話TextBox.Size = New System.Drawing.Size(202, 31)
        Me.送貨電話TextBox.TabIndex = 2
        '
        '送貨接洽人TextBox
        '
        Me.送貨接洽人TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨接洽人TextBox.Location = New System.Drawing.Point(123, 225)
        Me.送貨接洽人TextBox.MaxLength = 14
        Me.送貨接洽人TextBox.Name = "送貨接洽人TextBox"
        Me.送貨接洽人TextBox.Size = New System.Drawing.Size(202, 31)
        Me.送貨接洽人TextBox.TabIndex = 4
        '
        '送貨郵遞區號TextBox
        '
        Me.送貨郵遞區號TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨郵遞區號TextBox.Location = New System.Drawing.Point(124, 266)
        Me.送貨郵遞區號TextBox.MaxLength = 6
        Me.送貨郵遞區號TextBox.Name = "送貨郵遞區號TextBox"
        Me.送貨郵遞區號TextBox.Size = New System.Drawing.Size(129, 31)
        Me.送貨郵遞區號TextBox.TabIndex = 5
        '
        '送貨地址TextBox
        '
        Me.送貨地址TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨地址TextBox.Location = New System.Drawing.Point(259, 308)
        Me.送貨地址TextBox.MaxLength = 60
        Me.送貨地址TextBox.Name = "送貨地址TextBox"
        Me.送貨地址TextBox.Size = New System.Drawing.Size(499, 31)
        Me.送貨地址TextBox.TabIndex = 7
        '
        '送貨稱呼ComboBox
        '
        Me.送貨稱呼ComboBox.DropDownWidth = 200
        Me.送貨稱呼ComboBox.FormattingEnabled = True
        Me.送貨稱呼ComboBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨稱呼ComboBox.IntegralHeight = False
        Me.送貨稱呼ComboBox.Location = New System.Drawing.Point(340, 102)
        Me.送貨稱呼ComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.送貨稱呼ComboBox.Name = "送貨稱呼ComboBox"
        Me.送貨稱呼ComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.送貨稱呼ComboBox.Size = New System.Drawing.Size(380, 28)
        Me.送貨稱呼ComboBox.TabIndex = 0
        Me.送貨稱呼ComboBox.TabStop = False
        '
        '縣市鄉鎮TextBox
        '
        Me.縣市鄉鎮TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.縣市鄉鎮TextBox.Location = New System.Drawing.Point(124, 308)
        Me.縣市鄉鎮TextBox.MaxLength = 20
        Me.縣市鄉鎮TextBox.Name = "縣市鄉鎮TextBox"
        Me.縣市鄉鎮TextBox.Size = New System.Drawing.Size(129, 31)
        Me.縣市鄉鎮TextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(65, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 28)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "簡稱:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '簡稱TextBox
        '
        Me.簡稱TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.簡稱TextBox.Location = New System.Drawing.Point(124, 58)
        Me.簡稱TextBox.MaxLength = 12
        Me.簡稱TextBox.Name = "簡稱TextBox"
        Me.簡稱TextBox.Size = New System.Drawing.Size(202, 31)
        Me.簡稱TextBox.TabIndex = 0
        '
        'vvBtn複製客戶地址
        '
        Me.vvBtn複製客戶地址.Location = New System.Drawing.Point(362, 54)
        Me.vvBtn複製客戶地址.Name = "vvBtn複製客戶地址"
        Me.vvBtn複製客戶地址.Size = New System.Drawing.Size(147, 35)
        Me.vvBtn複製客戶地址.TabIndex = 109
        Me.vvBtn複製客戶地址.Text = "複製客戶地址"
        Me.vvBtn複製客戶地址.UseVisualStyleBackColor = True
        '
        '送貨傳真TextBox
        '
        Me.送貨傳真TextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.送貨傳真TextBox.Location = New System.Drawing.Point(123, 183)
        Me.送貨傳真TextBox.MaxLength = 32
        Me.送貨傳真TextBox.Name = "送貨傳真TextBox"
        Me.送貨傳真TextBox.Size = New System.Drawing.Size(202, 31)
        Me.送貨傳真TextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(64, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 28)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "傳真:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PridaniaLabel客戶
        '
        Me.PridaniaLabel客戶.Location = New System.Drawing.Point(67, 14)
        Me.PridaniaLabel客戶.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.PridaniaLabel客戶.Name = "PridaniaLabel客戶"
        Me.PridaniaLabel客戶.Size = New System.Drawing.Size(442, 31)
        Me.PridaniaLabel客戶.TabIndex = 112
        Me.PridaniaLabel客戶.TabStop = False
        Me.PridaniaLabel客戶.Text = "PridaniaLabel1"
        Me.PridaniaLabel客戶.vvDefault = ""
        Me.PridaniaLabel客戶.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PridaniaLabel客戶.vvFormatString = ""
        Me.PridaniaLabel客戶.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.PridaniaLabel客戶.vvMaskWidth = 383
        Me.PridaniaLabel客戶.vv標題文字 = "客戶:"
        Me.PridaniaLabel客戶.vv注釋文字 = ""
        Me.PridaniaLabel客戶.vv空白填值 = ""
        '
        'PridaniaRich備註
        '
        Me.PridaniaRich備註.Location = New System.Drawing.Point(63, 388)
        Me.PridaniaRich備註.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.PridaniaRich備註.MaxDropDownItems = 12
        Me.PridaniaRich備註.MaxLength = 200
        Me.PridaniaRich備註.Name = "PridaniaRich備註"
        Me.PridaniaRich備註.Size = New System.Drawing.Size(695, 82)
        Me.PridaniaRich備註.TabIndex = 8
        Me.PridaniaRich備註.vvDefault = ""
        Me.PridaniaRich備註.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PridaniaRich備註.vvForeColor = System.Drawing.Color.Empty
        Me.PridaniaRich備註.vvFormatString = ""
        Me.PridaniaRich備註.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.PridaniaRich備註.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PridaniaRich備註.vvMaskWidth = 636
        Me.PridaniaRich備註.vv修改項目 = True
        Me.PridaniaRich備註.vv標題文字 = "備註:"
        Me.PridaniaRich備註.vv注釋文字 = ""
        Me.PridaniaRich備註.vv空白填值 = ""
        '
        'vvBtn郵區
        '
        Me.vvBtn郵區.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn郵區.Location = New System.Drawing.Point(259, 267)
        Me.vvBtn郵區.Name = "vvBtn郵區"
        Me.vvBtn郵區.Size = New System.Drawing.Size(33, 31)
        Me.vvBtn郵區.TabIndex = 114
        Me.vvBtn郵區.Text = "..."
        Me.vvBtn郵區.UseVisualStyleBackColor = True
        '
        'PridaniaTextEmail
        '
        Me.PridaniaTextEmail.Location = New System.Drawing.Point(54, 347)
        Me.PridaniaTextEmail.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.PridaniaTextEmail.Modified = False
        Me.PridaniaTextEmail.Name = "PridaniaTextEmail"
        Me.PridaniaTextEmail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PridaniaTextEmail.Size = New System.Drawing.Size(704, 31)
        Me.PridaniaTextEmail.TabIndex = 115
        Me.PridaniaTextEmail.vvDefault = ""
        Me.PridaniaTextEmail.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PridaniaTextEmail.vvFormatString = ""
        Me.PridaniaTextEmail.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.PridaniaTextEmail.vvMaskWidth = 635
        Me.PridaniaTextEmail.vv允許符號 = ""
        Me.PridaniaTextEmail.vv標題文字 = "Email:"
        Me.PridaniaTextEmail.vv注釋文字 = ""
        Me.PridaniaTextEmail.vv空白填值 = ""
        '
        'A1122地址增修Form
        '
        Me.ClientSize = New System.Drawing.Size(804, 609)
        Me.Name = "A1122地址增修Form"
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
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 送貨稱呼Button As System.Windows.Forms.Button
    Friend WithEvents 送貨電話TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨接洽人TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨郵遞區號TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨地址TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 送貨稱呼ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 送貨稱呼TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 縣市鄉鎮TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 簡稱TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vvBtn複製客戶地址 As System.Windows.Forms.Button
    Friend WithEvents 送貨傳真TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PridaniaLabel客戶 As Pridania.PridaniaLabel
    Friend WithEvents PridaniaRich備註 As Pridania.PridaniaRich
    Friend WithEvents vvBtn郵區 As System.Windows.Forms.Button
    Friend WithEvents PridaniaTextEmail As Pridania.PridaniaText
End Class
