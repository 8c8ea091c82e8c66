<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class S01設定參數Form
    Inherits TELRAREL.frm最底層傳檔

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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.vvPanel輸入帳號 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.VicText查貨密碼 = New Vic.VicText
        Me.VicText客戶代號 = New Vic.VicText
        Me.vvBtn取得客戶簡稱 = New System.Windows.Forms.Button
        Me.vvGroupBox後續動作 = New System.Windows.Forms.GroupBox
        Me.VicLabel指定路徑 = New Vic.VicLabel
        Me.vvBtn瀏覽 = New System.Windows.Forms.Button
        Me.vvRdio3指定路徑 = New System.Windows.Forms.RadioButton
        Me.vvRdio2來源路徑 = New System.Windows.Forms.RadioButton
        Me.vvRdio1無 = New System.Windows.Forms.RadioButton
        Me.VicLabel傳檔網址 = New Vic.VicLabel
        Me.VicLabel傳檔密碼 = New Vic.VicLabel
        Me.VicLabel傳檔帳號 = New Vic.VicLabel
        Me.VicLabel傳檔簡稱 = New Vic.VicLabel
        Me.vvBtn關閉 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.vvLabelTit = New System.Windows.Forms.Label
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.vvPanel輸入帳號.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.vvGroupBox後續動作.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.Panel2)
        Me.vBas最底層Panel.Location = New System.Drawing.Point(10, 62)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(890, 427)
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.vvPanel輸入帳號)
        Me.Panel2.Controls.Add(Me.vvGroupBox後續動作)
        Me.Panel2.Controls.Add(Me.VicLabel傳檔網址)
        Me.Panel2.Controls.Add(Me.VicLabel傳檔密碼)
        Me.Panel2.Controls.Add(Me.VicLabel傳檔帳號)
        Me.Panel2.Controls.Add(Me.VicLabel傳檔簡稱)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(890, 427)
        Me.Panel2.TabIndex = 1
        '
        'vvPanel輸入帳號
        '
        Me.vvPanel輸入帳號.BackColor = System.Drawing.Color.Blue
        Me.vvPanel輸入帳號.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPanel輸入帳號.Controls.Add(Me.Panel12)
        Me.vvPanel輸入帳號.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel輸入帳號.Name = "vvPanel輸入帳號"
        Me.vvPanel輸入帳號.Padding = New System.Windows.Forms.Padding(4)
        Me.vvPanel輸入帳號.Size = New System.Drawing.Size(422, 214)
        Me.vvPanel輸入帳號.TabIndex = 47
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Gold
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.VicText查貨密碼)
        Me.Panel12.Controls.Add(Me.VicText客戶代號)
        Me.Panel12.Controls.Add(Me.vvBtn取得客戶簡稱)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(4, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(412, 204)
        Me.Panel12.TabIndex = 3
        '
        'VicText查貨密碼
        '
        Me.VicText查貨密碼.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText查貨密碼.Location = New System.Drawing.Point(23, 67)
        Me.VicText查貨密碼.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicText查貨密碼.Modified = False
        Me.VicText查貨密碼.Name = "VicText查貨密碼"
        Me.VicText查貨密碼.Size = New System.Drawing.Size(365, 31)
        Me.VicText查貨密碼.TabIndex = 1
        Me.VicText查貨密碼.vvDefault = ""
        Me.VicText查貨密碼.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText查貨密碼.vvFormatString = ""
        Me.VicText查貨密碼.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText查貨密碼.vvMaskWidth = 266
        Me.VicText查貨密碼.vv允許符號 = ""
        Me.VicText查貨密碼.vv標題文字 = "查貨密碼:"
        Me.VicText查貨密碼.vv注釋文字 = ""
        Me.VicText查貨密碼.vv空白填值 = ""
        '
        'VicText客戶代號
        '
        Me.VicText客戶代號.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VicText客戶代號.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText客戶代號.Location = New System.Drawing.Point(23, 26)
        Me.VicText客戶代號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicText客戶代號.Modified = False
        Me.VicText客戶代號.Name = "VicText客戶代號"
        Me.VicText客戶代號.Size = New System.Drawing.Size(365, 31)
        Me.VicText客戶代號.TabIndex = 0
        Me.VicText客戶代號.vvDefault = ""
        Me.VicText客戶代號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText客戶代號.vvFormatString = ""
        Me.VicText客戶代號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText客戶代號.vvMaskWidth = 266
        Me.VicText客戶代號.vv允許符號 = "-_"
        Me.VicText客戶代號.vv標題文字 = "客戶代號:"
        Me.VicText客戶代號.vv注釋文字 = ""
        Me.VicText客戶代號.vv空白填值 = ""
        Me.VicText客戶代號.vv管制鍵盤 = Vic.EE_Vic管制鍵盤.只能輸入英數組_與符號
        '
        'vvBtn取得客戶簡稱
        '
        Me.vvBtn取得客戶簡稱.Font = New System.Drawing.Font("標楷體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn取得客戶簡稱.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvBtn取得客戶簡稱.Location = New System.Drawing.Point(37, 120)
        Me.vvBtn取得客戶簡稱.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.vvBtn取得客戶簡稱.Name = "vvBtn取得客戶簡稱"
        Me.vvBtn取得客戶簡稱.Size = New System.Drawing.Size(336, 57)
        Me.vvBtn取得客戶簡稱.TabIndex = 2
        Me.vvBtn取得客戶簡稱.Text = "線上取得 (登入帳號)"
        Me.vvBtn取得客戶簡稱.UseVisualStyleBackColor = True
        '
        'vvGroupBox後續動作
        '
        Me.vvGroupBox後續動作.Controls.Add(Me.VicLabel指定路徑)
        Me.vvGroupBox後續動作.Controls.Add(Me.vvBtn瀏覽)
        Me.vvGroupBox後續動作.Controls.Add(Me.vvRdio3指定路徑)
        Me.vvGroupBox後續動作.Controls.Add(Me.vvRdio2來源路徑)
        Me.vvGroupBox後續動作.Controls.Add(Me.vvRdio1無)
        Me.vvGroupBox後續動作.Location = New System.Drawing.Point(18, 234)
        Me.vvGroupBox後續動作.Name = "vvGroupBox後續動作"
        Me.vvGroupBox後續動作.Size = New System.Drawing.Size(854, 173)
        Me.vvGroupBox後續動作.TabIndex = 46
        Me.vvGroupBox後續動作.TabStop = False
        Me.vvGroupBox後續動作.Text = "< 傳檔完畢,後續動作... >"
        '
        'VicLabel指定路徑
        '
        Me.VicLabel指定路徑.Location = New System.Drawing.Point(105, 131)
        Me.VicLabel指定路徑.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel指定路徑.Name = "VicLabel指定路徑"
        Me.VicLabel指定路徑.Size = New System.Drawing.Size(659, 31)
        Me.VicLabel指定路徑.TabIndex = 41
        Me.VicLabel指定路徑.TabStop = False
        Me.VicLabel指定路徑.vvDefault = ""
        Me.VicLabel指定路徑.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel指定路徑.vvFormatString = ""
        Me.VicLabel指定路徑.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel指定路徑.vvMaskWidth = 560
        Me.VicLabel指定路徑.vv標題ForeColor = System.Drawing.Color.MediumBlue
        Me.VicLabel指定路徑.vv標題文字 = "指定路徑:"
        Me.VicLabel指定路徑.vv注釋文字 = ""
        Me.VicLabel指定路徑.vv空白填值 = ""
        '
        'vvBtn瀏覽
        '
        Me.vvBtn瀏覽.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vvBtn瀏覽.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvBtn瀏覽.Location = New System.Drawing.Point(767, 131)
        Me.vvBtn瀏覽.Name = "vvBtn瀏覽"
        Me.vvBtn瀏覽.Size = New System.Drawing.Size(68, 31)
        Me.vvBtn瀏覽.TabIndex = 40
        Me.vvBtn瀏覽.Text = "瀏覽"
        Me.vvBtn瀏覽.UseVisualStyleBackColor = True
        '
        'vvRdio3指定路徑
        '
        Me.vvRdio3指定路徑.AutoSize = True
        Me.vvRdio3指定路徑.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvRdio3指定路徑.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvRdio3指定路徑.Location = New System.Drawing.Point(37, 104)
        Me.vvRdio3指定路徑.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.vvRdio3指定路徑.Name = "vvRdio3指定路徑"
        Me.vvRdio3指定路徑.Size = New System.Drawing.Size(320, 24)
        Me.vvRdio3指定路徑.TabIndex = 38
        Me.vvRdio3指定路徑.TabStop = True
        Me.vvRdio3指定路徑.Text = "移至 指定的路徑\當日資料夾-OK"
        Me.vvRdio3指定路徑.UseVisualStyleBackColor = True
        '
        'vvRdio2來源路徑
        '
        Me.vvRdio2來源路徑.AutoSize = True
        Me.vvRdio2來源路徑.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvRdio2來源路徑.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvRdio2來源路徑.Location = New System.Drawing.Point(37, 67)
        Me.vvRdio2來源路徑.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.vvRdio2來源路徑.Name = "vvRdio2來源路徑"
        Me.vvRdio2來源路徑.Size = New System.Drawing.Size(320, 24)
        Me.vvRdio2來源路徑.TabIndex = 37
        Me.vvRdio2來源路徑.TabStop = True
        Me.vvRdio2來源路徑.Text = "移至 來源檔路徑\當日資料夾-OK"
        Me.vvRdio2來源路徑.UseVisualStyleBackColor = True
        '
        'vvRdio1無
        '
        Me.vvRdio1無.AutoSize = True
        Me.vvRdio1無.Checked = True
        Me.vvRdio1無.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvRdio1無.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvRdio1無.Location = New System.Drawing.Point(37, 30)
        Me.vvRdio1無.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.vvRdio1無.Name = "vvRdio1無"
        Me.vvRdio1無.Size = New System.Drawing.Size(50, 24)
        Me.vvRdio1無.TabIndex = 36
        Me.vvRdio1無.TabStop = True
        Me.vvRdio1無.Text = "無"
        Me.vvRdio1無.UseVisualStyleBackColor = True
        '
        'VicLabel傳檔網址
        '
        Me.VicLabel傳檔網址.Location = New System.Drawing.Point(437, 67)
        Me.VicLabel傳檔網址.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel傳檔網址.Name = "VicLabel傳檔網址"
        Me.VicLabel傳檔網址.Size = New System.Drawing.Size(435, 31)
        Me.VicLabel傳檔網址.TabIndex = 43
        Me.VicLabel傳檔網址.TabStop = False
        Me.VicLabel傳檔網址.Visible = False
        Me.VicLabel傳檔網址.vvDefault = ""
        Me.VicLabel傳檔網址.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel傳檔網址.vvFormatString = ""
        Me.VicLabel傳檔網址.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel傳檔網址.vvMaskWidth = 336
        Me.VicLabel傳檔網址.vv標題文字 = "傳檔網址:"
        Me.VicLabel傳檔網址.vv注釋文字 = ""
        Me.VicLabel傳檔網址.vv空白填值 = ""
        '
        'VicLabel傳檔密碼
        '
        Me.VicLabel傳檔密碼.Location = New System.Drawing.Point(437, 149)
        Me.VicLabel傳檔密碼.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel傳檔密碼.Name = "VicLabel傳檔密碼"
        Me.VicLabel傳檔密碼.Size = New System.Drawing.Size(435, 31)
        Me.VicLabel傳檔密碼.TabIndex = 42
        Me.VicLabel傳檔密碼.TabStop = False
        Me.VicLabel傳檔密碼.Visible = False
        Me.VicLabel傳檔密碼.vvDefault = ""
        Me.VicLabel傳檔密碼.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel傳檔密碼.vvFormatString = ""
        Me.VicLabel傳檔密碼.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel傳檔密碼.vvMaskWidth = 336
        Me.VicLabel傳檔密碼.vv標題文字 = "傳檔密碼:"
        Me.VicLabel傳檔密碼.vv注釋文字 = ""
        Me.VicLabel傳檔密碼.vv空白填值 = ""
        '
        'VicLabel傳檔帳號
        '
        Me.VicLabel傳檔帳號.Location = New System.Drawing.Point(437, 108)
        Me.VicLabel傳檔帳號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel傳檔帳號.Name = "VicLabel傳檔帳號"
        Me.VicLabel傳檔帳號.Size = New System.Drawing.Size(435, 31)
        Me.VicLabel傳檔帳號.TabIndex = 41
        Me.VicLabel傳檔帳號.TabStop = False
        Me.VicLabel傳檔帳號.Visible = False
        Me.VicLabel傳檔帳號.vvDefault = ""
        Me.VicLabel傳檔帳號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel傳檔帳號.vvFormatString = ""
        Me.VicLabel傳檔帳號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel傳檔帳號.vvMaskWidth = 336
        Me.VicLabel傳檔帳號.vv標題文字 = "傳檔帳號:"
        Me.VicLabel傳檔帳號.vv注釋文字 = ""
        Me.VicLabel傳檔帳號.vv空白填值 = ""
        '
        'VicLabel傳檔簡稱
        '
        Me.VicLabel傳檔簡稱.Location = New System.Drawing.Point(437, 26)
        Me.VicLabel傳檔簡稱.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel傳檔簡稱.Name = "VicLabel傳檔簡稱"
        Me.VicLabel傳檔簡稱.Size = New System.Drawing.Size(435, 31)
        Me.VicLabel傳檔簡稱.TabIndex = 40
        Me.VicLabel傳檔簡稱.TabStop = False
        Me.VicLabel傳檔簡稱.vvDefault = ""
        Me.VicLabel傳檔簡稱.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel傳檔簡稱.vvFormatString = ""
        Me.VicLabel傳檔簡稱.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel傳檔簡稱.vvMaskWidth = 336
        Me.VicLabel傳檔簡稱.vv標題文字 = "傳檔簡稱:"
        Me.VicLabel傳檔簡稱.vv注釋文字 = ""
        Me.VicLabel傳檔簡稱.vv空白填值 = ""
        '
        'vvBtn關閉
        '
        Me.vvBtn關閉.Location = New System.Drawing.Point(786, 3)
        Me.vvBtn關閉.Name = "vvBtn關閉"
        Me.vvBtn關閉.Size = New System.Drawing.Size(87, 37)
        Me.vvBtn關閉.TabIndex = 48
        Me.vvBtn關閉.Text = "關閉"
        Me.vvBtn關閉.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.vvBtn關閉)
        Me.Panel1.Controls.Add(Me.vvLabelTit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 52)
        Me.Panel1.TabIndex = 1
        '
        'vvLabelTit
        '
        Me.vvLabelTit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvLabelTit.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelTit.Location = New System.Drawing.Point(0, 0)
        Me.vvLabelTit.Name = "vvLabelTit"
        Me.vvLabelTit.Size = New System.Drawing.Size(890, 52)
        Me.vvLabelTit.TabIndex = 0
        Me.vvLabelTit.Text = "設 定 參 數"
        Me.vvLabelTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S01設定參數Form
        '
        Me.ClientSize = New System.Drawing.Size(910, 499)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Name = "S01設定參數Form"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = " 設定參數"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.vBas最底層Panel, 0)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.vvPanel輸入帳號.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.vvGroupBox後續動作.ResumeLayout(False)
        Me.vvGroupBox後續動作.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents vvPanel輸入帳號 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents VicText查貨密碼 As Vic.VicText
    Friend WithEvents VicText客戶代號 As Vic.VicText
    Friend WithEvents vvBtn取得客戶簡稱 As System.Windows.Forms.Button
    Friend WithEvents vvGroupBox後續動作 As System.Windows.Forms.GroupBox
    Friend WithEvents VicLabel指定路徑 As Vic.VicLabel
    Friend WithEvents vvBtn瀏覽 As System.Windows.Forms.Button
    Friend WithEvents vvRdio3指定路徑 As System.Windows.Forms.RadioButton
    Friend WithEvents vvRdio2來源路徑 As System.Windows.Forms.RadioButton
    Friend WithEvents vvRdio1無 As System.Windows.Forms.RadioButton
    Friend WithEvents VicLabel傳檔網址 As Vic.VicLabel
    Friend WithEvents VicLabel傳檔密碼 As Vic.VicLabel
    Friend WithEvents VicLabel傳檔帳號 As Vic.VicLabel
    Friend WithEvents VicLabel傳檔簡稱 As Vic.VicLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vvLabelTit As System.Windows.Forms.Label
    Friend WithEvents vvBtn關閉 As System.Windows.Forms.Button
End Class
