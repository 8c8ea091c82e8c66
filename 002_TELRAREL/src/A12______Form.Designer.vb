Partial Class A12華山傳檔更名Form
    Inherits frm最底層傳檔

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.vvListBox大分類 = New System.Windows.Forms.ListBox()
        Me.vvLabel大分類 = New System.Windows.Forms.Label()
        Me.vvSplitContainer3分類1 = New System.Windows.Forms.SplitContainer()
        Me.vvListBox1 = New System.Windows.Forms.ListBox()
        Me.vvLabel分類1 = New System.Windows.Forms.Label()
        Me.vvListBox2 = New System.Windows.Forms.ListBox()
        Me.vvLabel分類2 = New System.Windows.Forms.Label()
        Me.vvSplitContainer4分類2 = New System.Windows.Forms.SplitContainer()
        Me.vvPanel秀圖圖片 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vvPictureBoxA = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.vvBtn放大圖片 = New System.Windows.Forms.Button()
        Me.vvLabel線 = New System.Windows.Forms.Label()
        Me.vvSplitContainer5分類3 = New System.Windows.Forms.SplitContainer()
        Me.vvListBox3 = New System.Windows.Forms.ListBox()
        Me.vvLabel分類3 = New System.Windows.Forms.Label()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.vvPanel單雙面 = New System.Windows.Forms.Panel()
        Me.VicNumeric種數 = New Vic.VicNumeric()
        Me.vvRdio2雙面 = New System.Windows.Forms.RadioButton()
        Me.vvRdio1單面 = New System.Windows.Forms.RadioButton()
        Me.vvLabel單雙面 = New System.Windows.Forms.Label()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.vvKeyPanel數量 = New System.Windows.Forms.Panel()
        Me.vvKeyLabel數量單位 = New System.Windows.Forms.Label()
        Me.vvKeyVicText數量 = New Vic.VicText()
        Me.vvKeyLabel數量 = New System.Windows.Forms.Label()
        Me.vvListBox數量 = New System.Windows.Forms.ListBox()
        Me.vvLabel數量 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.vvLabel訊息說明 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.vvBtn加工項目 = New System.Windows.Forms.Button()
        Me.vvLabel加工項目 = New System.Windows.Forms.Label()
        Me.vvLabel其他項目 = New System.Windows.Forms.Label()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.vvSplitContainer1群組 = New System.Windows.Forms.SplitContainer()
        Me.vvListBox群組 = New System.Windows.Forms.ListBox()
        Me.vvLabel群組 = New System.Windows.Forms.Label()
        Me.vvSplitContainer2大分類 = New System.Windows.Forms.SplitContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.VicRich訂單說明 = New Vic.VicRich()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.vvBtn選擇收貨人 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VicText送貨地址2 = New Vic.VicText()
        Me.VicMaskControler1 = New Vic.VicMaskControler(Me.components)
        Me.VicText縣市鄉鎮 = New Vic.VicText()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VicText連絡電話 = New Vic.VicText()
        Me.VicText收件人 = New Vic.VicText()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vvPanel地址 = New System.Windows.Forms.Panel()
        Me.vvLabel縣市鄉鎮 = New System.Windows.Forms.Label()
        Me.VicCombo郵遞區號鄉鎮 = New Vic.VicCombo()
        Me.VicCombo郵遞區號縣市 = New Vic.VicCombo()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.vvChk代寄 = New System.Windows.Forms.CheckBox()
        Me.VicText送貨地點 = New Vic.VicText()
        Me.VicSize尺寸 = New Vic.VicSize()
        Me.VicCombo送貨方式 = New Vic.VicCombo()
        Me.VicText郵遞區號 = New Vic.VicText()
        Me.VicText更名 = New Vic.VicText()
        Me.vvPanel襯底9 = New System.Windows.Forms.Panel()
        Me.vvPanel計算費用 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.vvBtn計算費用 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.vv9Label幣別 = New System.Windows.Forms.Label()
        Me.vv91Label總計 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.vv91Label稅額 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.vv91Label加工費 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vv91Label印刷費 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.vvBtn取消 = New System.Windows.Forms.Button()
        Me.vvBtn確定下單 = New System.Windows.Forms.Button()
        Me.vBas最底層Panel.SuspendLayout()
        Me.vvSplitContainer3分類1.Panel1.SuspendLayout()
        Me.vvSplitContainer3分類1.Panel2.SuspendLayout()
        Me.vvSplitContainer3分類1.SuspendLayout()
        Me.vvSplitContainer4分類2.Panel1.SuspendLayout()
        Me.vvSplitContainer4分類2.Panel2.SuspendLayout()
        Me.vvSplitContainer4分類2.SuspendLayout()
        Me.vvPanel秀圖圖片.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.vvPictureBoxA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.vvSplitContainer5分類3.Panel1.SuspendLayout()
        Me.vvSplitContainer5分類3.Panel2.SuspendLayout()
        Me.vvSplitContainer5分類3.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.vvPanel單雙面.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.vvKeyPanel數量.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.vvSplitContainer1群組.Panel1.SuspendLayout()
        Me.vvSplitContainer1群組.Panel2.SuspendLayout()
        Me.vvSplitContainer1群組.SuspendLayout()
        Me.vvSplitContainer2大分類.Panel1.SuspendLayout()
        Me.vvSplitContainer2大分類.Panel2.SuspendLayout()
        Me.vvSplitContainer2大分類.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.vvPanel地址.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.vvPanel襯底9.SuspendLayout()
        Me.vvPanel計算費用.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer7)
        '
        'vvListBox大分類
        '
        Me.vvListBox大分類.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBox大分類.FormattingEnabled = True
        Me.vvListBox大分類.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvListBox大分類.ItemHeight = 20
        Me.vvListBox大分類.Location = New System.Drawing.Point(0, 28)
        Me.vvListBox大分類.Name = "vvListBox大分類"
        Me.vvListBox大分類.Size = New System.Drawing.Size(215, 184)
        Me.vvListBox大分類.TabIndex = 8
        '
        'vvLabel大分類
        '
        Me.vvLabel大分類.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel大分類.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel大分類.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel大分類.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel大分類.Name = "vvLabel大分類"
        Me.vvLabel大分類.Size = New System.Drawing.Size(215, 28)
        Me.vvLabel大分類.TabIndex = 0
        Me.vvLabel大分類.Text = "大分類"
        Me.vvLabel大分類.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvSplitContainer3分類1
        '
        Me.vvSplitContainer3分類1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vvSplitContainer3分類1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvSplitContainer3分類1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.vvSplitContainer3分類1.Location = New System.Drawing.Point(0, 0)
        Me.vvSplitContainer3分類1.Name = "vvSplitContainer3分類1"
        '
        'vvSplitContainer3分類1.Panel1
        '
        Me.vvSplitContainer3分類1.Panel1.Controls.Add(Me.vvListBox1)
        Me.vvSplitContainer3分類1.Panel1.Controls.Add(Me.vvLabel分類1)
        '
        'vvSplitContainer3分類1.Panel2
        '
        Me.vvSplitContainer3分類1.Panel2.Controls.Add(Me.vvListBox2)
        Me.vvSplitContainer3分類1.Panel2.Controls.Add(Me.vvLabel分類2)
        Me.vvSplitContainer3分類1.Size = New System.Drawing.Size(576, 217)
        Me.vvSplitContainer3分類1.SplitterDistance = 245
        Me.vvSplitContainer3分類1.TabIndex = 0
        '
        'vvListBox1
        '
        Me.vvListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBox1.FormattingEnabled = True
        Me.vvListBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvListBox1.ItemHeight = 20
        Me.vvListBox1.Location = New System.Drawing.Point(0, 28)
        Me.vvListBox1.Name = "vvListBox1"
        Me.vvListBox1.Size = New System.Drawing.Size(241, 184)
        Me.vvListBox1.TabIndex = 6
        '
        'vvLabel分類1
        '
        Me.vvLabel分類1.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel分類1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel分類1.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel分類1.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel分類1.Name = "vvLabel分類1"
        Me.vvLabel分類1.Size = New System.Drawing.Size(241, 28)
        Me.vvLabel分類1.TabIndex = 5
        Me.vvLabel分類1.Text = "分類1"
        Me.vvLabel分類1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvListBox2
        '
        Me.vvListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBox2.FormattingEnabled = True
        Me.vvListBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvListBox2.ItemHeight = 20
        Me.vvListBox2.Location = New System.Drawing.Point(0, 28)
        Me.vvListBox2.Name = "vvListBox2"
        Me.vvListBox2.Size = New System.Drawing.Size(323, 184)
        Me.vvListBox2.TabIndex = 7
        '
        'vvLabel分類2
        '
        Me.vvLabel分類2.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel分類2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel分類2.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel分類2.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel分類2.Name = "vvLabel分類2"
        Me.vvLabel分類2.Size = New System.Drawing.Size(323, 28)
        Me.vvLabel分類2.TabIndex = 5
        Me.vvLabel分類2.Text = "分類2"
        Me.vvLabel分類2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvSplitContainer4分類2
        '
        Me.vvSplitContainer4分類2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vvSplitContainer4分類2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvSplitContainer4分類2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.vvSplitContainer4分類2.Location = New System.Drawing.Point(0, 0)
        Me.vvSplitContainer4分類2.Name = "vvSplitContainer4分類2"
        '
        'vvSplitContainer4分類2.Panel1
        '
        Me.vvSplitContainer4分類2.Panel1.Controls.Add(Me.vvPanel秀圖圖片)
        '
        'vvSplitContainer4分類2.Panel2
        '
        Me.vvSplitContainer4分類2.Panel2.Controls.Add(Me.vvSplitContainer5分類3)
        Me.vvSplitContainer4分類2.Size = New System.Drawing.Size(1006, 219)
        Me.vvSplitContainer4分類2.SplitterDistance = 203
        Me.vvSplitContainer4分類2.TabIndex = 0
        '
        'vvPanel秀圖圖片
        '
        Me.vvPanel秀圖圖片.Controls.Add(Me.Panel1)
        Me.vvPanel秀圖圖片.Controls.Add(Me.Panel9)
        Me.vvPanel秀圖圖片.Controls.Add(Me.vvLabel線)
        Me.vvPanel秀圖圖片.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel秀圖圖片.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel秀圖圖片.Name = "vvPanel秀圖圖片"
        Me.vvPanel秀圖圖片.Size = New System.Drawing.Size(199, 215)
        Me.vvPanel秀圖圖片.TabIndex = 112
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.vvPictureBoxA)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(198, 190)
        Me.Panel1.TabIndex = 6
        '
        'vvPictureBoxA
        '
        Me.vvPictureBoxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPictureBoxA.Location = New System.Drawing.Point(3, 3)
        Me.vvPictureBoxA.Name = "vvPictureBoxA"
        Me.vvPictureBoxA.Size = New System.Drawing.Size(192, 184)
        Me.vvPictureBoxA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.vvPictureBoxA.TabIndex = 1
        Me.vvPictureBoxA.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.vvBtn放大圖片)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(198, 25)
        Me.Panel9.TabIndex = 5
        '
        'vvBtn放大圖片
        '
        Me.vvBtn放大圖片.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvBtn放大圖片.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn放大圖片.Location = New System.Drawing.Point(0, 0)
        Me.vvBtn放大圖片.Name = "vvBtn放大圖片"
        Me.vvBtn放大圖片.Size = New System.Drawing.Size(198, 25)
        Me.vvBtn放大圖片.TabIndex = 6
        Me.vvBtn放大圖片.Text = "放大圖片"
        Me.vvBtn放大圖片.UseVisualStyleBackColor = True
        '
        'vvLabel線
        '
        Me.vvLabel線.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel線.Dock = System.Windows.Forms.DockStyle.Right
        Me.vvLabel線.Location = New System.Drawing.Point(198, 0)
        Me.vvLabel線.Name = "vvLabel線"
        Me.vvLabel線.Size = New System.Drawing.Size(1, 215)
        Me.vvLabel線.TabIndex = 3
        Me.vvLabel線.Text = "Label1"
        '
        'vvSplitContainer5分類3
        '
        Me.vvSplitContainer5分類3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vvSplitContainer5分類3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvSplitContainer5分類3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.vvSplitContainer5分類3.Location = New System.Drawing.Point(0, 0)
        Me.vvSplitContainer5分類3.Name = "vvSplitContainer5分類3"
        '
        'vvSplitContainer5分類3.Panel1
        '
        Me.vvSplitContainer5分類3.Panel1.Controls.Add(Me.vvListBox3)
        Me.vvSplitContainer5分類3.Panel1.Controls.Add(Me.vvLabel分類3)
        '
        'vvSplitContainer5分類3.Panel2
        '
        Me.vvSplitContainer5分類3.Panel2.Controls.Add(Me.SplitContainer5)
        Me.vvSplitContainer5分類3.Size = New System.Drawing.Size(799, 219)
        Me.vvSplitContainer5分類3.SplitterDistance = 276
        Me.vvSplitContainer5分類3.TabIndex = 0
        '
        'vvListBox3
        '
        Me.vvListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBox3.FormattingEnabled = True
        Me.vvListBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvListBox3.ItemHeight = 20
        Me.vvListBox3.Location = New System.Drawing.Point(0, 28)
        Me.vvListBox3.Name = "vvListBox3"
        Me.vvListBox3.Size = New System.Drawing.Size(272, 184)
        Me.vvListBox3.TabIndex = 7
        '
        'vvLabel分類3
        '
        Me.vvLabel分類3.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel分類3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel分類3.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel分類3.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel分類3.Name = "vvLabel分類3"
        Me.vvLabel分類3.Size = New System.Drawing.Size(272, 28)
        Me.vvLabel分類3.TabIndex = 5
        Me.vvLabel分類3.Text = "分類3"
        Me.vvLabel分類3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.vvPanel單雙面)
        Me.SplitContainer5.Panel1.Controls.Add(Me.vvLabel單雙面)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer5.Size = New System.Drawing.Size(519, 219)
        Me.SplitContainer5.SplitterDistance = 104
        Me.SplitContainer5.TabIndex = 0
        '
        'vvPanel單雙面
        '
        Me.vvPanel單雙面.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPanel單雙面.Controls.Add(Me.VicNumeric種數)
        Me.vvPanel單雙面.Controls.Add(Me.vvRdio2雙面)
        Me.vvPanel單雙面.Controls.Add(Me.vvRdio1單面)
        Me.vvPanel單雙面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel單雙面.Location = New System.Drawing.Point(0, 28)
        Me.vvPanel單雙面.Name = "vvPanel單雙面"
        Me.vvPanel單雙面.Size = New System.Drawing.Size(100, 187)
        Me.vvPanel單雙面.TabIndex = 7
        '
        'VicNumeric種數
        '
        Me.VicNumeric種數.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VicNumeric種數.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric種數.Location = New System.Drawing.Point(15, 96)
        Me.VicNumeric種數.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric種數.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.VicNumeric種數.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.VicNumeric種數.Name = "VicNumeric種數"
        Me.VicNumeric種數.Size = New System.Drawing.Size(74, 30)
        Me.VicNumeric種數.TabIndex = 3
        Me.VicNumeric種數.Text = "1"
        Me.VicNumeric種數.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VicNumeric種數.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.VicNumeric種數.vvBackColor = System.Drawing.Color.PowderBlue
        Me.VicNumeric種數.vvDefault = 1
        Me.VicNumeric種數.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VicNumeric種數.vvFormatString = ""
        Me.VicNumeric種數.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric種數.vvMaskTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VicNumeric種數.vvMaskWidth = 45
        Me.VicNumeric種數.vv標題文字 = ""
        Me.VicNumeric種數.vv注釋文字 = "種"
        Me.VicNumeric種數.vv空白填值 = "1"
        '
        'vvRdio2雙面
        '
        Me.vvRdio2雙面.AutoSize = True
        Me.vvRdio2雙面.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvRdio2雙面.Location = New System.Drawing.Point(17, 48)
        Me.vvRdio2雙面.Name = "vvRdio2雙面"
        Me.vvRdio2雙面.Size = New System.Drawing.Size(70, 24)
        Me.vvRdio2雙面.TabIndex = 1
        Me.vvRdio2雙面.TabStop = True
        Me.vvRdio2雙面.Text = "雙面"
        Me.vvRdio2雙面.UseVisualStyleBackColor = True
        '
        'vvRdio1單面
        '
        Me.vvRdio1單面.AutoSize = True
        Me.vvRdio1單面.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvRdio1單面.Location = New System.Drawing.Point(17, 15)
        Me.vvRdio1單面.Name = "vvRdio1單面"
        Me.vvRdio1單面.Size = New System.Drawing.Size(70, 24)
        Me.vvRdio1單面.TabIndex = 0
        Me.vvRdio1單面.TabStop = True
        Me.vvRdio1單面.Text = "單面"
        Me.vvRdio1單面.UseVisualStyleBackColor = True
        '
        'vvLabel單雙面
        '
        Me.vvLabel單雙面.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel單雙面.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel單雙面.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel單雙面.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel單雙面.Name = "vvLabel單雙面"
        Me.vvLabel單雙面.Size = New System.Drawing.Size(100, 28)
        Me.vvLabel單雙面.TabIndex = 6
        Me.vvLabel單雙面.Text = "單/雙"
        Me.vvLabel單雙面.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.vvKeyPanel數量)
        Me.SplitContainer6.Panel1.Controls.Add(Me.vvListBox數量)
        Me.SplitContainer6.Panel1.Controls.Add(Me.vvLabel數量)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.Panel6)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer6.Panel2.Controls.Add(Me.vvLabel加工項目)
        Me.SplitContainer6.Panel2.Controls.Add(Me.vvLabel其他項目)
        Me.SplitContainer6.Size = New System.Drawing.Size(411, 219)
        Me.SplitContainer6.SplitterDistance = 264
        Me.SplitContainer6.TabIndex = 0
        '
        'vvKeyPanel數量
        '
        Me.vvKeyPanel數量.Controls.Add(Me.vvKeyLabel數量單位)
        Me.vvKeyPanel數量.Controls.Add(Me.vvKeyVicText數量)
        Me.vvKeyPanel數量.Controls.Add(Me.vvKeyLabel數量)
        Me.vvKeyPanel數量.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvKeyPanel數量.Location = New System.Drawing.Point(0, 28)
        Me.vvKeyPanel數量.Name = "vvKeyPanel數量"
        Me.vvKeyPanel數量.Size = New System.Drawing.Size(260, 187)
        Me.vvKeyPanel數量.TabIndex = 12
        '
        'vvKeyLabel數量單位
        '
        Me.vvKeyLabel數量單位.Location = New System.Drawing.Point(61, 108)
        Me.vvKeyLabel數量單位.Name = "vvKeyLabel數量單位"
        Me.vvKeyLabel數量單位.Size = New System.Drawing.Size(90, 31)
        Me.vvKeyLabel數量單位.TabIndex = 11
        Me.vvKeyLabel數量單位.Text = "張"
        Me.vvKeyLabel數量單位.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vvKeyVicText數量
        '
        Me.vvKeyVicText數量.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.vvKeyVicText數量.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.vvKeyVicText數量.Location = New System.Drawing.Point(61, 72)
        Me.vvKeyVicText數量.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.vvKeyVicText數量.MaxLength = 6
        Me.vvKeyVicText數量.Modified = False
        Me.vvKeyVicText數量.Name = "vvKeyVicText數量"
        Me.vvKeyVicText數量.Size = New System.Drawing.Size(90, 31)
        Me.vvKeyVicText數量.TabIndex = 10
        Me.vvKeyVicText數量.Text = "1"
        Me.vvKeyVicText數量.vvDefault = ""
        Me.vvKeyVicText數量.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvKeyVicText數量.vvFormatString = ""
        Me.vvKeyVicText數量.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.vvKeyVicText數量.vvMaskWidth = 90
        Me.vvKeyVicText數量.vv允許符號 = ""
        Me.vvKeyVicText數量.vv標題文字 = ""
        Me.vvKeyVicText數量.vv注釋文字 = ""
        Me.vvKeyVicText數量.vv空白填值 = "0"
        Me.vvKeyVicText數量.vv管制鍵盤 = Vic.EE_Vic管制鍵盤.數字
        '
        'vvKeyLabel數量
        '
        Me.vvKeyLabel數量.AutoSize = True
        Me.vvKeyLabel數量.Location = New System.Drawing.Point(62, 45)
        Me.vvKeyLabel數量.Name = "vvKeyLabel數量"
        Me.vvKeyLabel數量.Size = New System.Drawing.Size(89, 20)
        Me.vvKeyLabel數量.TabIndex = 9
        Me.vvKeyLabel數量.Text = "訂購數量"
        '
        'vvListBox數量
        '
        Me.vvListBox數量.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBox數量.FormattingEnabled = True
        Me.vvListBox數量.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvListBox數量.ItemHeight = 20
        Me.vvListBox數量.Location = New System.Drawing.Point(0, 28)
        Me.vvListBox數量.Name = "vvListBox數量"
        Me.vvListBox數量.Size = New System.Drawing.Size(260, 184)
        Me.vvListBox數量.TabIndex = 8
        '
        'vvLabel數量
        '
        Me.vvLabel數量.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel數量.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel數量.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel數量.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel數量.Name = "vvLabel數量"
        Me.vvLabel數量.Size = New System.Drawing.Size(260, 28)
        Me.vvLabel數量.TabIndex = 7
        Me.vvLabel數量.Text = "數量"
        Me.vvLabel數量.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.vvLabel訊息說明)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 114)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(12)
        Me.Panel6.Size = New System.Drawing.Size(139, 101)
        Me.Panel6.TabIndex = 111
        '
        'vvLabel訊息說明
        '
        Me.vvLabel訊息說明.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvLabel訊息說明.Font = New System.Drawing.Font("標楷體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel訊息說明.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvLabel訊息說明.Location = New System.Drawing.Point(12, 12)
        Me.vvLabel訊息說明.Name = "vvLabel訊息說明"
        Me.vvLabel訊息說明.Size = New System.Drawing.Size(115, 77)
        Me.vvLabel訊息說明.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.vvBtn加工項目)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 71)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(20, 3, 20, 3)
        Me.Panel4.Size = New System.Drawing.Size(139, 43)
        Me.Panel4.TabIndex = 112
        '
        'vvBtn加工項目
        '
        Me.vvBtn加工項目.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvBtn加工項目.Location = New System.Drawing.Point(20, 3)
        Me.vvBtn加工項目.Name = "vvBtn加工項目"
        Me.vvBtn加工項目.Size = New System.Drawing.Size(99, 37)
        Me.vvBtn加工項目.TabIndex = 13
        Me.vvBtn加工項目.Text = "加工項目"
        Me.vvBtn加工項目.UseVisualStyleBackColor = True
        '
        'vvLabel加工項目
        '
        Me.vvLabel加工項目.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel加工項目.Location = New System.Drawing.Point(0, 28)
        Me.vvLabel加工項目.Name = "vvLabel加工項目"
        Me.vvLabel加工項目.Size = New System.Drawing.Size(139, 43)
        Me.vvLabel加工項目.TabIndex = 12
        Me.vvLabel加工項目.Tag = "共 {0} 項"
        Me.vvLabel加工項目.Text = "共 0 項"
        Me.vvLabel加工項目.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvLabel其他項目
        '
        Me.vvLabel其他項目.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel其他項目.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel其他項目.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel其他項目.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel其他項目.Name = "vvLabel其他項目"
        Me.vvLabel其他項目.Size = New System.Drawing.Size(139, 28)
        Me.vvLabel其他項目.TabIndex = 7
        Me.vvLabel其他項目.Text = "可加工項目"
        Me.vvLabel其他項目.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.SplitContainer8)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer7.Panel2.Controls.Add(Me.VicText更名)
        Me.SplitContainer7.Panel2.Controls.Add(Me.vvPanel襯底9)
        Me.SplitContainer7.Size = New System.Drawing.Size(1006, 691)
        Me.SplitContainer7.SplitterDistance = 440
        Me.SplitContainer7.TabIndex = 6
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.vvSplitContainer1群組)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.vvSplitContainer4分類2)
        Me.SplitContainer8.Size = New System.Drawing.Size(1006, 440)
        Me.SplitContainer8.SplitterDistance = 217
        Me.SplitContainer8.TabIndex = 6
        '
        'vvSplitContainer1群組
        '
        Me.vvSplitContainer1群組.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vvSplitContainer1群組.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvSplitContainer1群組.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.vvSplitContainer1群組.Location = New System.Drawing.Point(0, 0)
        Me.vvSplitContainer1群組.Name = "vvSplitContainer1群組"
        '
        'vvSplitContainer1群組.Panel1
        '
        Me.vvSplitContainer1群組.Panel1.Controls.Add(Me.vvListBox群組)
        Me.vvSplitContainer1群組.Panel1.Controls.Add(Me.vvLabel群組)
        '
        'vvSplitContainer1群組.Panel2
        '
        Me.vvSplitContainer1群組.Panel2.Controls.Add(Me.vvSplitContainer2大分類)
        Me.vvSplitContainer1群組.Size = New System.Drawing.Size(1006, 217)
        Me.vvSplitContainer1群組.SplitterDistance = 203
        Me.vvSplitContainer1群組.TabIndex = 0
        '
        'vvListBox群組
        '
        Me.vvListBox群組.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBox群組.FormattingEnabled = True
        Me.vvListBox群組.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvListBox群組.ItemHeight = 20
        Me.vvListBox群組.Location = New System.Drawing.Point(0, 28)
        Me.vvListBox群組.Name = "vvListBox群組"
        Me.vvListBox群組.Size = New System.Drawing.Size(199, 184)
        Me.vvListBox群組.TabIndex = 10
        '
        'vvLabel群組
        '
        Me.vvLabel群組.BackColor = System.Drawing.Color.SpringGreen
        Me.vvLabel群組.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel群組.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel群組.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel群組.Name = "vvLabel群組"
        Me.vvLabel群組.Size = New System.Drawing.Size(199, 28)
        Me.vvLabel群組.TabIndex = 9
        Me.vvLabel群組.Text = "群組名稱"
        Me.vvLabel群組.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvSplitContainer2大分類
        '
        Me.vvSplitContainer2大分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vvSplitContainer2大分類.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvSplitContainer2大分類.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.vvSplitContainer2大分類.Location = New System.Drawing.Point(0, 0)
        Me.vvSplitContainer2大分類.Name = "vvSplitContainer2大分類"
        '
        'vvSplitContainer2大分類.Panel1
        '
        Me.vvSplitContainer2大分類.Panel1.Controls.Add(Me.vvListBox大分類)
        Me.vvSplitContainer2大分類.Panel1.Controls.Add(Me.vvLabel大分類)
        '
        'vvSplitContainer2大分類.Panel2
        '
        Me.vvSplitContainer2大分類.Panel2.Controls.Add(Me.vvSplitContainer3分類1)
        Me.vvSplitContainer2大分類.Size = New System.Drawing.Size(799, 217)
        Me.vvSplitContainer2大分類.SplitterDistance = 219
        Me.vvSplitContainer2大分類.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Panel2.Size = New System.Drawing.Size(1002, 152)
        Me.Panel2.TabIndex = 37
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(6, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(990, 152)
        Me.Panel3.TabIndex = 36
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.VicRich訂單說明)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 98)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(990, 54)
        Me.Panel5.TabIndex = 113
        '
        'VicRich訂單說明
        '
        Me.VicRich訂單說明.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicRich訂單說明.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicRich訂單說明.Location = New System.Drawing.Point(0, 0)
        Me.VicRich訂單說明.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicRich訂單說明.MaxLength = 100
        Me.VicRich訂單說明.Name = "VicRich訂單說明"
        Me.VicRich訂單說明.Size = New System.Drawing.Size(990, 54)
        Me.VicRich訂單說明.TabIndex = 0
        Me.VicRich訂單說明.vvDefault = ""
        Me.VicRich訂單說明.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicRich訂單說明.vvForeColor = System.Drawing.Color.Empty
        Me.VicRich訂單說明.vvFormatString = ""
        Me.VicRich訂單說明.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicRich訂單說明.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicRich訂單說明.vvMaskWidth = 891
        Me.VicRich訂單說明.vv標題文字 = "訂單說明:"
        Me.VicRich訂單說明.vv注釋文字 = ""
        Me.VicRich訂單說明.vv空白填值 = ""
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29611!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.44503!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.6617!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.59716!))
        Me.TableLayoutPanel1.Controls.Add(Me.vvBtn選擇收貨人, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText送貨地址2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText縣市鄉鎮, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText連絡電話, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText收件人, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.vvPanel地址, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.77419!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.22581!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(990, 65)
        Me.TableLayoutPanel1.TabIndex = 109
        '
        'vvBtn選擇收貨人
        '
        Me.vvBtn選擇收貨人.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvBtn選擇收貨人.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn選擇收貨人.Location = New System.Drawing.Point(3, 30)
        Me.vvBtn選擇收貨人.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.vvBtn選擇收貨人.Name = "vvBtn選擇收貨人"
        Me.vvBtn選擇收貨人.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.vvBtn選擇收貨人.Size = New System.Drawing.Size(70, 32)
        Me.vvBtn選擇收貨人.TabIndex = 111
        Me.vvBtn選擇收貨人.Text = "選地址"
        Me.vvBtn選擇收貨人.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(547, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 0, 30, 3)
        Me.Label6.Size = New System.Drawing.Size(440, 30)
        Me.Label6.TabIndex = 108
        Me.Label6.Text = "地        址"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VicText送貨地址2
        '
        Me.VicText送貨地址2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText送貨地址2.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText送貨地址2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText送貨地址2.Location = New System.Drawing.Point(544, 30)
        Me.VicText送貨地址2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText送貨地址2.MaxLength = 60
        Me.VicText送貨地址2.Modified = False
        Me.VicText送貨地址2.Name = "VicText送貨地址2"
        Me.VicText送貨地址2.Size = New System.Drawing.Size(446, 31)
        Me.VicText送貨地址2.TabIndex = 3
        Me.VicText送貨地址2.vvDefault = ""
        Me.VicText送貨地址2.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText送貨地址2.vvFormatString = ""
        Me.VicText送貨地址2.vvMaskControl = Me.VicMaskControler1
        Me.VicText送貨地址2.vvMaskWidth = 446
        Me.VicText送貨地址2.vv允許符號 = ""
        Me.VicText送貨地址2.vv標題文字 = ""
        Me.VicText送貨地址2.vv注釋文字 = ""
        Me.VicText送貨地址2.vv空白填值 = ""
        '
        'VicText縣市鄉鎮
        '
        Me.VicText縣市鄉鎮.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText縣市鄉鎮.Location = New System.Drawing.Point(356, 30)
        Me.VicText縣市鄉鎮.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText縣市鄉鎮.MaxLength = 20
        Me.VicText縣市鄉鎮.Modified = False
        Me.VicText縣市鄉鎮.Name = "VicText縣市鄉鎮"
        Me.VicText縣市鄉鎮.Size = New System.Drawing.Size(188, 31)
        Me.VicText縣市鄉鎮.TabIndex = 2
        Me.VicText縣市鄉鎮.vvDefault = ""
        Me.VicText縣市鄉鎮.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText縣市鄉鎮.vvFormatString = ""
        Me.VicText縣市鄉鎮.vvMaskControl = Me.VicMaskControler1
        Me.VicText縣市鄉鎮.vvMaskWidth = 188
        Me.VicText縣市鄉鎮.vv允許符號 = ""
        Me.VicText縣市鄉鎮.vv標題文字 = ""
        Me.VicText縣市鄉鎮.vv注釋文字 = ""
        Me.VicText縣市鄉鎮.vv空白填值 = ""
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(209, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 3)
        Me.Label3.Size = New System.Drawing.Size(144, 30)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "電話"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VicText連絡電話
        '
        Me.VicText連絡電話.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText連絡電話.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText連絡電話.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText連絡電話.Location = New System.Drawing.Point(206, 30)
        Me.VicText連絡電話.Margin = New System.Windows.Forms.Padding(0, 0, 3, 7)
        Me.VicText連絡電話.MaxLength = 32
        Me.VicText連絡電話.Modified = False
        Me.VicText連絡電話.Name = "VicText連絡電話"
        Me.VicText連絡電話.Size = New System.Drawing.Size(147, 31)
        Me.VicText連絡電話.TabIndex = 1
        Me.VicText連絡電話.vvDefault = ""
        Me.VicText連絡電話.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText連絡電話.vvFormatString = ""
        Me.VicText連絡電話.vvMaskControl = Me.VicMaskControler1
        Me.VicText連絡電話.vvMaskWidth = 147
        Me.VicText連絡電話.vv允許符號 = ""
        Me.VicText連絡電話.vv標題文字 = ""
        Me.VicText連絡電話.vv注釋文字 = ""
        Me.VicText連絡電話.vv空白填值 = ""
        '
        'VicText收件人
        '
        Me.VicText收件人.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText收件人.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText收件人.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText收件人.Location = New System.Drawing.Point(76, 30)
        Me.VicText收件人.Margin = New System.Windows.Forms.Padding(0, 0, 3, 7)
        Me.VicText收件人.MaxLength = 12
        Me.VicText收件人.Modified = False
        Me.VicText收件人.Name = "VicText收件人"
        Me.VicText收件人.Size = New System.Drawing.Size(127, 31)
        Me.VicText收件人.TabIndex = 0
        Me.VicText收件人.vvDefault = ""
        Me.VicText收件人.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText收件人.vvFormatString = ""
        Me.VicText收件人.vvMaskControl = Me.VicMaskControler1
        Me.VicText收件人.vvMaskWidth = 127
        Me.VicText收件人.vv允許符號 = ""
        Me.VicText收件人.vv標題文字 = ""
        Me.VicText收件人.vv注釋文字 = ""
        Me.VicText收件人.vv空白填值 = ""
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(79, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 0, 10, 3)
        Me.Label2.Size = New System.Drawing.Size(124, 30)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "收件人"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'vvPanel地址
        '
        Me.vvPanel地址.Controls.Add(Me.vvLabel縣市鄉鎮)
        Me.vvPanel地址.Controls.Add(Me.VicCombo郵遞區號鄉鎮)
        Me.vvPanel地址.Controls.Add(Me.VicCombo郵遞區號縣市)
        Me.vvPanel地址.Location = New System.Drawing.Point(356, 0)
        Me.vvPanel地址.Margin = New System.Windows.Forms.Padding(0)
        Me.vvPanel地址.Name = "vvPanel地址"
        Me.vvPanel地址.Size = New System.Drawing.Size(188, 30)
        Me.vvPanel地址.TabIndex = 112
        '
        'vvLabel縣市鄉鎮
        '
        Me.vvLabel縣市鄉鎮.Location = New System.Drawing.Point(122, 4)
        Me.vvLabel縣市鄉鎮.Name = "vvLabel縣市鄉鎮"
        Me.vvLabel縣市鄉鎮.Size = New System.Drawing.Size(46, 15)
        Me.vvLabel縣市鄉鎮.TabIndex = 111
        Me.vvLabel縣市鄉鎮.Text = "縣市鄉鎮"
        Me.vvLabel縣市鄉鎮.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vvLabel縣市鄉鎮.Visible = False
        '
        'VicCombo郵遞區號鄉鎮
        '
        Me.VicCombo郵遞區號鄉鎮.DataSource = Nothing
        Me.VicCombo郵遞區號鄉鎮.DisplayMember = ""
        Me.VicCombo郵遞區號鄉鎮.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicCombo郵遞區號鄉鎮.DroppedDown = False
        Me.VicCombo郵遞區號鄉鎮.Location = New System.Drawing.Point(96, 0)
        Me.VicCombo郵遞區號鄉鎮.Margin = New System.Windows.Forms.Padding(0)
        Me.VicCombo郵遞區號鄉鎮.Name = "VicCombo郵遞區號鄉鎮"
        Me.VicCombo郵遞區號鄉鎮.SelectedIndex = -1
        Me.VicCombo郵遞區號鄉鎮.SelectedItem = Nothing
        Me.VicCombo郵遞區號鄉鎮.SelectedText = ""
        Me.VicCombo郵遞區號鄉鎮.SelectedValue = Nothing
        Me.VicCombo郵遞區號鄉鎮.Size = New System.Drawing.Size(92, 28)
        Me.VicCombo郵遞區號鄉鎮.TabIndex = 110
        Me.VicCombo郵遞區號鄉鎮.TabStop = False
        Me.VicCombo郵遞區號鄉鎮.ValueMember = ""
        Me.VicCombo郵遞區號鄉鎮.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo郵遞區號鄉鎮.vvFormatString = ""
        Me.VicCombo郵遞區號鄉鎮.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo郵遞區號鄉鎮.vvMaskWidth = 92
        Me.VicCombo郵遞區號鄉鎮.vv允許符號 = ""
        Me.VicCombo郵遞區號鄉鎮.vv標題文字 = ""
        Me.VicCombo郵遞區號鄉鎮.vv注釋文字 = ""
        Me.VicCombo郵遞區號鄉鎮.vv空白填值 = ""
        '
        'VicCombo郵遞區號縣市
        '
        Me.VicCombo郵遞區號縣市.DataSource = Nothing
        Me.VicCombo郵遞區號縣市.DisplayMember = ""
        Me.VicCombo郵遞區號縣市.Dock = System.Windows.Forms.DockStyle.Left
        Me.VicCombo郵遞區號縣市.DroppedDown = False
        Me.VicCombo郵遞區號縣市.Location = New System.Drawing.Point(0, 0)
        Me.VicCombo郵遞區號縣市.Margin = New System.Windows.Forms.Padding(0)
        Me.VicCombo郵遞區號縣市.Name = "VicCombo郵遞區號縣市"
        Me.VicCombo郵遞區號縣市.SelectedIndex = -1
        Me.VicCombo郵遞區號縣市.SelectedItem = Nothing
        Me.VicCombo郵遞區號縣市.SelectedText = ""
        Me.VicCombo郵遞區號縣市.SelectedValue = Nothing
        Me.VicCombo郵遞區號縣市.Size = New System.Drawing.Size(96, 28)
        Me.VicCombo郵遞區號縣市.TabIndex = 109
        Me.VicCombo郵遞區號縣市.TabStop = False
        Me.VicCombo郵遞區號縣市.ValueMember = ""
        Me.VicCombo郵遞區號縣市.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo郵遞區號縣市.vvFormatString = ""
        Me.VicCombo郵遞區號縣市.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo郵遞區號縣市.vvMaskWidth = 96
        Me.VicCombo郵遞區號縣市.vv允許符號 = ""
        Me.VicCombo郵遞區號縣市.vv標題文字 = ""
        Me.VicCombo郵遞區號縣市.vv注釋文字 = ""
        Me.VicCombo郵遞區號縣市.vv空白填值 = ""
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.vvChk代寄)
        Me.Panel8.Controls.Add(Me.VicText送貨地點)
        Me.Panel8.Controls.Add(Me.VicSize尺寸)
        Me.Panel8.Controls.Add(Me.VicCombo送貨方式)
        Me.Panel8.Controls.Add(Me.VicText郵遞區號)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(990, 33)
        Me.Panel8.TabIndex = 114
        '
        'vvChk代寄
        '
        Me.vvChk代寄.AutoSize = True
        Me.vvChk代寄.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChk代寄.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vvChk代寄.Location = New System.Drawing.Point(627, 4)
        Me.vvChk代寄.Name = "vvChk代寄"
        Me.vvChk代寄.Size = New System.Drawing.Size(73, 24)
        Me.vvChk代寄.TabIndex = 120
        Me.vvChk代寄.Text = "代寄"
        Me.vvChk代寄.UseVisualStyleBackColor = True
        '
        'VicText送貨地點
        '
        Me.VicText送貨地點.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText送貨地點.Location = New System.Drawing.Point(508, 1)
        Me.VicText送貨地點.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText送貨地點.Modified = False
        Me.VicText送貨地點.Name = "VicText送貨地點"
        Me.VicText送貨地點.ReadOnly = True
        Me.VicText送貨地點.Size = New System.Drawing.Size(107, 31)
        Me.VicText送貨地點.TabIndex = 118
        Me.VicText送貨地點.TabStop = False
        Me.VicText送貨地點.vvBackColor = System.Drawing.SystemColors.Control
        Me.VicText送貨地點.vvDefault = ""
        Me.VicText送貨地點.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText送貨地點.vvFormatString = ""
        Me.VicText送貨地點.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText送貨地點.vvMaskWidth = 107
        Me.VicText送貨地點.vv允許符號 = "-"
        Me.VicText送貨地點.vv標題文字 = ""
        Me.VicText送貨地點.vv注釋文字 = ""
        Me.VicText送貨地點.vv空白填值 = ""
        '
        'VicSize尺寸
        '
        Me.VicSize尺寸.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicSize尺寸.Location = New System.Drawing.Point(722, 1)
        Me.VicSize尺寸.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicSize尺寸.Name = "VicSize尺寸"
        Me.VicSize尺寸.Size = New System.Drawing.Size(275, 31)
        Me.VicSize尺寸.TabIndex = 117
        Me.VicSize尺寸.vAllowUnitChanged = False
        Me.VicSize尺寸.Visible = False
        Me.VicSize尺寸.vMaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.VicSize尺寸.vSize1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicSize尺寸.vSize2 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicSize尺寸.vvDefault = ""
        Me.VicSize尺寸.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicSize尺寸.vvFormatString = ""
        Me.VicSize尺寸.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicSize尺寸.vvMaskWidth = 216
        Me.VicSize尺寸.vv標題文字 = "尺寸:"
        Me.VicSize尺寸.vv注釋文字 = ""
        Me.VicSize尺寸.vv空白填值 = "0"
        '
        'VicCombo送貨方式
        '
        Me.VicCombo送貨方式.DataSource = Nothing
        Me.VicCombo送貨方式.DisplayMember = ""
        Me.VicCombo送貨方式.DroppedDown = False
        Me.VicCombo送貨方式.Location = New System.Drawing.Point(1, 2)
        Me.VicCombo送貨方式.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicCombo送貨方式.Name = "VicCombo送貨方式"
        Me.VicCombo送貨方式.SelectedIndex = -1
        Me.VicCombo送貨方式.SelectedItem = Nothing
        Me.VicCombo送貨方式.SelectedText = ""
        Me.VicCombo送貨方式.SelectedValue = Nothing
        Me.VicCombo送貨方式.Size = New System.Drawing.Size(503, 28)
        Me.VicCombo送貨方式.TabIndex = 0
        Me.VicCombo送貨方式.TabStop = False
        Me.VicCombo送貨方式.ValueMember = ""
        Me.VicCombo送貨方式.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo送貨方式.vvFormatString = ""
        Me.VicCombo送貨方式.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo送貨方式.vvMaskWidth = 404
        Me.VicCombo送貨方式.vv允許符號 = ""
        Me.VicCombo送貨方式.vv標題文字 = "送貨方式:"
        Me.VicCombo送貨方式.vv注釋文字 = ""
        Me.VicCombo送貨方式.vv空白填值 = ""
        Me.VicCombo送貨方式.vv遮罩模式 = Vic.EE_Vic遮罩模式.Left
        '
        'VicText郵遞區號
        '
        Me.VicText郵遞區號.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText郵遞區號.Location = New System.Drawing.Point(569, 5)
        Me.VicText郵遞區號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText郵遞區號.MaxLength = 6
        Me.VicText郵遞區號.Modified = False
        Me.VicText郵遞區號.Name = "VicText郵遞區號"
        Me.VicText郵遞區號.Size = New System.Drawing.Size(69, 25)
        Me.VicText郵遞區號.TabIndex = 116
        Me.VicText郵遞區號.Text = "郵遞區號"
        Me.VicText郵遞區號.vvDefault = ""
        Me.VicText郵遞區號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText郵遞區號.vvFormatString = ""
        Me.VicText郵遞區號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText郵遞區號.vvMaskWidth = 69
        Me.VicText郵遞區號.vv允許符號 = ""
        Me.VicText郵遞區號.vv標題文字 = ""
        Me.VicText郵遞區號.vv注釋文字 = ""
        Me.VicText郵遞區號.vv空白填值 = ""
        '
        'VicText更名
        '
        Me.VicText更名.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VicText更名.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText更名.Location = New System.Drawing.Point(0, 152)
        Me.VicText更名.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText更名.Modified = False
        Me.VicText更名.MultiLine = True
        Me.VicText更名.Name = "VicText更名"
        Me.VicText更名.ReadOnly = True
        Me.VicText更名.Size = New System.Drawing.Size(1002, 43)
        Me.VicText更名.TabIndex = 34
        Me.VicText更名.TabStop = False
        Me.VicText更名.vvBackColor = System.Drawing.SystemColors.Control
        Me.VicText更名.vvDefault = ""
        Me.VicText更名.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText更名.vvFormatString = ""
        Me.VicText更名.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText更名.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicText更名.vvMaskWidth = 1002
        Me.VicText更名.vv允許符號 = ""
        Me.VicText更名.vv標題文字 = ""
        Me.VicText更名.vv注釋文字 = ""
        Me.VicText更名.vv空白填值 = ""
        '
        'vvPanel襯底9
        '
        Me.vvPanel襯底9.BackColor = System.Drawing.Color.DodgerBlue
        Me.vvPanel襯底9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPanel襯底9.Controls.Add(Me.vvPanel計算費用)
        Me.vvPanel襯底9.Controls.Add(Me.Panel7)
        Me.vvPanel襯底9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvPanel襯底9.Location = New System.Drawing.Point(0, 195)
        Me.vvPanel襯底9.Name = "vvPanel襯底9"
        Me.vvPanel襯底9.Size = New System.Drawing.Size(1002, 48)
        Me.vvPanel襯底9.TabIndex = 33
        '
        'vvPanel計算費用
        '
        Me.vvPanel計算費用.BackColor = System.Drawing.Color.Lime
        Me.vvPanel計算費用.Controls.Add(Me.Label5)
        Me.vvPanel計算費用.Controls.Add(Me.vvBtn計算費用)
        Me.vvPanel計算費用.Controls.Add(Me.Label13)
        Me.vvPanel計算費用.Controls.Add(Me.Label12)
        Me.vvPanel計算費用.Controls.Add(Me.Label11)
        Me.vvPanel計算費用.Controls.Add(Me.vv9Label幣別)
        Me.vvPanel計算費用.Controls.Add(Me.vv91Label總計)
        Me.vvPanel計算費用.Controls.Add(Me.Label7)
        Me.vvPanel計算費用.Controls.Add(Me.vv91Label稅額)
        Me.vvPanel計算費用.Controls.Add(Me.Label4)
        Me.vvPanel計算費用.Controls.Add(Me.vv91Label加工費)
        Me.vvPanel計算費用.Controls.Add(Me.Label1)
        Me.vvPanel計算費用.Controls.Add(Me.vv91Label印刷費)
        Me.vvPanel計算費用.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvPanel計算費用.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel計算費用.Name = "vvPanel計算費用"
        Me.vvPanel計算費用.Size = New System.Drawing.Size(730, 46)
        Me.vvPanel計算費用.TabIndex = 34
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label5.Location = New System.Drawing.Point(729, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 46)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Label5"
        '
        'vvBtn計算費用
        '
        Me.vvBtn計算費用.Location = New System.Drawing.Point(585, 5)
        Me.vvBtn計算費用.Name = "vvBtn計算費用"
        Me.vvBtn計算費用.Size = New System.Drawing.Size(122, 37)
        Me.vvBtn計算費用.TabIndex = 11
        Me.vvBtn計算費用.Text = "計算費用"
        Me.vvBtn計算費用.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.Location = New System.Drawing.Point(443, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 20)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.Location = New System.Drawing.Point(345, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 20)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "+"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.Location = New System.Drawing.Point(234, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 20)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "+"
        '
        'vv9Label幣別
        '
        Me.vv9Label幣別.AutoSize = True
        Me.vv9Label幣別.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vv9Label幣別.Location = New System.Drawing.Point(491, 4)
        Me.vv9Label幣別.Name = "vv9Label幣別"
        Me.vv9Label幣別.Size = New System.Drawing.Size(58, 15)
        Me.vv9Label幣別.TabIndex = 7
        Me.vv9Label幣別.Text = "新台幣"
        '
        'vv91Label總計
        '
        Me.vv91Label總計.BackColor = System.Drawing.SystemColors.Info
        Me.vv91Label總計.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vv91Label總計.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vv91Label總計.Location = New System.Drawing.Point(469, 21)
        Me.vv91Label總計.Name = "vv91Label總計"
        Me.vv91Label總計.Size = New System.Drawing.Size(96, 25)
        Me.vv91Label總計.TabIndex = 6
        Me.vv91Label總計.Text = "999,999"
        Me.vv91Label總計.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(384, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "稅額"
        '
        'vv91Label稅額
        '
        Me.vv91Label稅額.BackColor = System.Drawing.SystemColors.Info
        Me.vv91Label稅額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vv91Label稅額.Location = New System.Drawing.Point(366, 21)
        Me.vv91Label稅額.Name = "vv91Label稅額"
        Me.vv91Label稅額.Size = New System.Drawing.Size(73, 25)
        Me.vv91Label稅額.TabIndex = 4
        Me.vv91Label稅額.Text = "99,999"
        Me.vv91Label稅額.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(273, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "加工費"
        '
        'vv91Label加工費
        '
        Me.vv91Label加工費.BackColor = System.Drawing.SystemColors.Info
        Me.vv91Label加工費.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vv91Label加工費.Location = New System.Drawing.Point(257, 22)
        Me.vv91Label加工費.Name = "vv91Label加工費"
        Me.vv91Label加工費.Size = New System.Drawing.Size(86, 25)
        Me.vv91Label加工費.TabIndex = 2
        Me.vv91Label加工費.Text = "999,999"
        Me.vv91Label加工費.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(161, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "印刷費"
        '
        'vv91Label印刷費
        '
        Me.vv91Label印刷費.BackColor = System.Drawing.SystemColors.Info
        Me.vv91Label印刷費.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vv91Label印刷費.Location = New System.Drawing.Point(145, 22)
        Me.vv91Label印刷費.Name = "vv91Label印刷費"
        Me.vv91Label印刷費.Size = New System.Drawing.Size(86, 25)
        Me.vv91Label印刷費.TabIndex = 0
        Me.vv91Label印刷費.Text = "999,999"
        Me.vv91Label印刷費.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.vvBtn取消)
        Me.Panel7.Controls.Add(Me.vvBtn確定下單)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(717, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(283, 46)
        Me.Panel7.TabIndex = 32
        '
        'vvBtn取消
        '
        Me.vvBtn取消.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vvBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vvBtn取消.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvBtn取消.Location = New System.Drawing.Point(150, 5)
        Me.vvBtn取消.Name = "vvBtn取消"
        Me.vvBtn取消.Size = New System.Drawing.Size(112, 37)
        Me.vvBtn取消.TabIndex = 30
        Me.vvBtn取消.Text = "取 消"
        Me.vvBtn取消.UseVisualStyleBackColor = True
        '
        'vvBtn確定下單
        '
        Me.vvBtn確定下單.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vvBtn確定下單.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvBtn確定下單.Location = New System.Drawing.Point(26, 5)
        Me.vvBtn確定下單.Name = "vvBtn確定下單"
        Me.vvBtn確定下單.Size = New System.Drawing.Size(112, 37)
        Me.vvBtn確定下單.TabIndex = 29
        Me.vvBtn確定下單.Text = "確定下單"
        Me.vvBtn確定下單.UseVisualStyleBackColor = True
        '
        'A12華山傳檔更名Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 691)
        Me.Name = "A12華山傳檔更名Form"
        Me.Text = "更名系統"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vvSplitContainer3分類1.Panel1.ResumeLayout(False)
        Me.vvSplitContainer3分類1.Panel2.ResumeLayout(False)
        Me.vvSplitContainer3分類1.ResumeLayout(False)
        Me.vvSplitContainer4分類2.Panel1.ResumeLayout(False)
        Me.vvSplitContainer4分類2.Panel2.ResumeLayout(False)
        Me.vvSplitContainer4分類2.ResumeLayout(False)
        Me.vvPanel秀圖圖片.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.vvPictureBoxA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.vvSplitContainer5分類3.Panel1.ResumeLayout(False)
        Me.vvSplitContainer5分類3.Panel2.ResumeLayout(False)
        Me.vvSplitContainer5分類3.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.vvPanel單雙面.ResumeLayout(False)
        Me.vvPanel單雙面.PerformLayout()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.vvKeyPanel數量.ResumeLayout(False)
        Me.vvKeyPanel數量.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.vvSplitContainer1群組.Panel1.ResumeLayout(False)
        Me.vvSplitContainer1群組.Panel2.ResumeLayout(False)
        Me.vvSplitContainer1群組.ResumeLayout(False)
        Me.vvSplitContainer2大分類.Panel1.ResumeLayout(False)
        Me.vvSplitContainer2大分類.Panel2.ResumeLayout(False)
        Me.vvSplitContainer2大分類.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.vvPanel地址.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.vvPanel襯底9.ResumeLayout(False)
        Me.vvPanel計算費用.ResumeLayout(False)
        Me.vvPanel計算費用.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
