<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1161客戶等級Form
    Inherits Vic.frm最底層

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.vvDgvA = New Vic.VDataGridView()
        Me.價格序號 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.啟用等級DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.等級名稱DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級代碼DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsXL1客戶等級 = New Mono.BindingSource(Me.components)
        Me.vvPanel移動 = New System.Windows.Forms.Panel()
        Me.vvLabel價格序號 = New System.Windows.Forms.Label()
        Me.vvLabel客戶等級 = New System.Windows.Forms.Label()
        Me.vBtn下移 = New System.Windows.Forms.Button()
        Me.vBtn上移 = New System.Windows.Forms.Button()
        Me.vvPanel編輯 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.vvPane1C = New System.Windows.Forms.Panel()
        Me.VicRich出貨備註 = New Vic.VicRich()
        Me.vvPanel超額 = New System.Windows.Forms.Panel()
        Me.vvPane1B = New System.Windows.Forms.Panel()
        Me.VicRich提醒文字 = New Vic.VicRich()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.VicNumeric鎖定 = New Vic.VicNumeric()
        Me.VicNumeric提醒 = New Vic.VicNumeric()
        Me.vvPane1A = New System.Windows.Forms.Panel()
        Me.vvChk啟用等級 = New System.Windows.Forms.CheckBox()
        Me.vvLabel免運費 = New System.Windows.Forms.Label()
        Me.vvChk是否會員 = New System.Windows.Forms.CheckBox()
        Me.VicText業積點數 = New Vic.VicText()
        Me.VicText等級代碼 = New Vic.VicText()
        Me.vvLabel免加工費 = New System.Windows.Forms.Label()
        Me.vvChk加工免費 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VicText等級名稱 = New Vic.VicText()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vBtn離開 = New System.Windows.Forms.Button()
        Me.vvPanel修改 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vvBtn取消 = New System.Windows.Forms.Button()
        Me.vvBtn儲存 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsXL1客戶等級, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvPanel移動.SuspendLayout()
        Me.vvPanel編輯.SuspendLayout()
        Me.vvPane1C.SuspendLayout()
        Me.vvPanel超額.SuspendLayout()
        Me.vvPane1B.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.vvPane1A.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.vvPanel修改.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1016, 676)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvDgvA)
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvPanel移動)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.vvPanel編輯)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1016, 676)
        Me.SplitContainer1.SplitterDistance = 264
        Me.SplitContainer1.TabIndex = 0
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.價格序號, Me.啟用等級DataGridViewCheckBoxColumn, Me.等級名稱DataGridViewTextBoxColumn, Me.等級代碼DataGridViewTextBoxColumn})
        Me.vvDgvA.DataSource = Me.bsXL1客戶等級
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle1
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvDgvA.Location = New System.Drawing.Point(0, 49)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersVisible = False
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(260, 623)
        Me.vvDgvA.TabIndex = 7
        '
        '價格序號
        '
        Me.價格序號.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.價格序號.DataPropertyName = "價格序號"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.價格序號.DefaultCellStyle = DataGridViewCellStyle2
        Me.價格序號.HeaderText = "序"
        Me.價格序號.Name = "價格序號"
        Me.價格序號.ReadOnly = True
        Me.價格序號.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.價格序號.Width = 35
        '
        '啟用等級DataGridViewCheckBoxColumn
        '
        Me.啟用等級DataGridViewCheckBoxColumn.DataPropertyName = "啟用等級"
        Me.啟用等級DataGridViewCheckBoxColumn.HeaderText = "啟用"
        Me.啟用等級DataGridViewCheckBoxColumn.Name = "啟用等級DataGridViewCheckBoxColumn"
        Me.啟用等級DataGridViewCheckBoxColumn.ReadOnly = True
        Me.啟用等級DataGridViewCheckBoxColumn.Width = 59
        '
        '等級名稱DataGridViewTextBoxColumn
        '
        Me.等級名稱DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.等級名稱DataGridViewTextBoxColumn.DataPropertyName = "等級名稱"
        Me.等級名稱DataGridViewTextBoxColumn.HeaderText = "等級名稱"
        Me.等級名稱DataGridViewTextBoxColumn.Name = "等級名稱DataGridViewTextBoxColumn"
        Me.等級名稱DataGridViewTextBoxColumn.ReadOnly = True
        Me.等級名稱DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '等級代碼DataGridViewTextBoxColumn
        '
        Me.等級代碼DataGridViewTextBoxColumn.DataPropertyName = "等級代碼"
        Me.等級代碼DataGridViewTextBoxColumn.HeaderText = "代碼"
        Me.等級代碼DataGridViewTextBoxColumn.Name = "等級代碼DataGridViewTextBoxColumn"
        Me.等級代碼DataGridViewTextBoxColumn.ReadOnly = True
        Me.等級代碼DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.等級代碼DataGridViewTextBoxColumn.Width = 59
        '
        'bsXL1客戶等級
        '
        Me.bsXL1客戶等級.DataSource = GetType(frm.A1.DC21.XL1客戶等級)
        '
        'vvPanel移動
        '
        Me.vvPanel移動.BackColor = System.Drawing.Color.Gold
        Me.vvPanel移動.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPanel移動.Controls.Add(Me.vvLabel價格序號)
        Me.vvPanel移動.Controls.Add(Me.vvLabel客戶等級)
        Me.vvPanel移動.Controls.Add(Me.vBtn下移)
        Me.vvPanel移動.Controls.Add(Me.vBtn上移)
        Me.vvPanel移動.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvPanel移動.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel移動.Name = "vvPanel移動"
        Me.vvPanel移動.Size = New System.Drawing.Size(260, 49)
        Me.vvPanel移動.TabIndex = 6
        '
        'vvLabel價格序號
        '
        Me.vvLabel價格序號.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vvLabel價格序號.Location = New System.Drawing.Point(10, 9)
        Me.vvLabel價格序號.Name = "vvLabel價格序號"
        Me.vvLabel價格序號.Size = New System.Drawing.Size(36, 31)
        Me.vvLabel價格序號.TabIndex = 116
        Me.vvLabel價格序號.Text = "17"
        Me.vvLabel價格序號.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvLabel客戶等級
        '
        Me.vvLabel客戶等級.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vvLabel客戶等級.Location = New System.Drawing.Point(52, 9)
        Me.vvLabel客戶等級.Name = "vvLabel客戶等級"
        Me.vvLabel客戶等級.Size = New System.Drawing.Size(36, 31)
        Me.vvLabel客戶等級.TabIndex = 115
        Me.vvLabel客戶等級.Text = "17"
        Me.vvLabel客戶等級.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBtn下移
        '
        Me.vBtn下移.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn下移.Location = New System.Drawing.Point(173, 7)
        Me.vBtn下移.Margin = New System.Windows.Forms.Padding(16, 3, 3, 3)
        Me.vBtn下移.Name = "vBtn下移"
        Me.vBtn下移.Size = New System.Drawing.Size(59, 33)
        Me.vBtn下移.TabIndex = 3
        Me.vBtn下移.Text = "下移"
        Me.vBtn下移.UseVisualStyleBackColor = True
        '
        'vBtn上移
        '
        Me.vBtn上移.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn上移.Location = New System.Drawing.Point(105, 7)
        Me.vBtn上移.Name = "vBtn上移"
        Me.vBtn上移.Size = New System.Drawing.Size(59, 33)
        Me.vBtn上移.TabIndex = 2
        Me.vBtn上移.Text = "上移"
        Me.vBtn上移.UseVisualStyleBackColor = True
        '
        'vvPanel編輯
        '
        Me.vvPanel編輯.BackColor = System.Drawing.Color.Khaki
        Me.vvPanel編輯.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPanel編輯.Controls.Add(Me.Label4)
        Me.vvPanel編輯.Controls.Add(Me.vvPane1C)
        Me.vvPanel編輯.Controls.Add(Me.vvPanel超額)
        Me.vvPanel編輯.Controls.Add(Me.vvPane1A)
        Me.vvPanel編輯.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel編輯.Location = New System.Drawing.Point(0, 49)
        Me.vvPanel編輯.Name = "vvPanel編輯"
        Me.vvPanel編輯.Size = New System.Drawing.Size(744, 623)
        Me.vvPanel編輯.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 379)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(742, 1)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Label4"
        '
        'vvPane1C
        '
        Me.vvPane1C.Controls.Add(Me.VicRich出貨備註)
        Me.vvPane1C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPane1C.Location = New System.Drawing.Point(0, 379)
        Me.vvPane1C.Name = "vvPane1C"
        Me.vvPane1C.Padding = New System.Windows.Forms.Padding(10, 30, 10, 30)
        Me.vvPane1C.Size = New System.Drawing.Size(742, 242)
        Me.vvPane1C.TabIndex = 113
        '
        'VicRich出貨備註
        '
        Me.VicRich出貨備註.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicRich出貨備註.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicRich出貨備註.Location = New System.Drawing.Point(10, 30)
        Me.VicRich出貨備註.Margin = New System.Windows.Forms.Padding(2, 0, 0, 7)
        Me.VicRich出貨備註.MaxDropDownItems = 12
        Me.VicRich出貨備註.Name = "VicRich出貨備註"
        Me.VicRich出貨備註.Size = New System.Drawing.Size(722, 182)
        Me.VicRich出貨備註.TabIndex = 98
        Me.VicRich出貨備註.vvDefault = ""
        Me.VicRich出貨備註.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicRich出貨備註.vvForeColor = System.Drawing.Color.Empty
        Me.VicRich出貨備註.vvFormatString = ""
        Me.VicRich出貨備註.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicRich出貨備註.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicRich出貨備註.vvMaskWidth = 623
        Me.VicRich出貨備註.vv修改項目 = True
        Me.VicRich出貨備註.vv標題文字 = "出貨備註:"
        Me.VicRich出貨備註.vv注釋文字 = ""
        Me.VicRich出貨備註.vv空白填值 = ""
        '
        'vvPanel超額
        '
        Me.vvPanel超額.Controls.Add(Me.vvPane1B)
        Me.vvPanel超額.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvPanel超額.Location = New System.Drawing.Point(0, 136)
        Me.vvPanel超額.Name = "vvPanel超額"
        Me.vvPanel超額.Size = New System.Drawing.Size(742, 243)
        Me.vvPanel超額.TabIndex = 112
        '
        'vvPane1B
        '
        Me.vvPane1B.Controls.Add(Me.VicRich提醒文字)
        Me.vvPane1B.Controls.Add(Me.Panel27)
        Me.vvPane1B.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvPane1B.Location = New System.Drawing.Point(0, 6)
        Me.vvPane1B.Name = "vvPane1B"
        Me.vvPane1B.Padding = New System.Windows.Forms.Padding(10)
        Me.vvPane1B.Size = New System.Drawing.Size(742, 237)
        Me.vvPane1B.TabIndex = 109
        '
        'VicRich提醒文字
        '
        Me.VicRich提醒文字.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicRich提醒文字.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicRich提醒文字.Location = New System.Drawing.Point(10, 111)
        Me.VicRich提醒文字.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicRich提醒文字.MaxDropDownItems = 12
        Me.VicRich提醒文字.Name = "VicRich提醒文字"
        Me.VicRich提醒文字.Size = New System.Drawing.Size(722, 116)
        Me.VicRich提醒文字.TabIndex = 97
        Me.VicRich提醒文字.vvDefault = ""
        Me.VicRich提醒文字.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicRich提醒文字.vvForeColor = System.Drawing.Color.Empty
        Me.VicRich提醒文字.vvFormatString = ""
        Me.VicRich提醒文字.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicRich提醒文字.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicRich提醒文字.vvMaskWidth = 623
        Me.VicRich提醒文字.vv修改項目 = True
        Me.VicRich提醒文字.vv標題文字 = "提醒文字:"
        Me.VicRich提醒文字.vv注釋文字 = ""
        Me.VicRich提醒文字.vv空白填值 = ""
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.VicNumeric鎖定)
        Me.Panel27.Controls.Add(Me.VicNumeric提醒)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(10, 10)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(722, 101)
        Me.Panel27.TabIndex = 98
        '
        'VicNumeric鎖定
        '
        Me.VicNumeric鎖定.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric鎖定.Location = New System.Drawing.Point(0, 48)
        Me.VicNumeric鎖定.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric鎖定.Maximum = New Decimal(New Integer() {900000, 0, 0, 0})
        Me.VicNumeric鎖定.Name = "VicNumeric鎖定"
        Me.VicNumeric鎖定.Size = New System.Drawing.Size(704, 31)
        Me.VicNumeric鎖定.TabIndex = 96
        Me.VicNumeric鎖定.Text = "0"
        Me.VicNumeric鎖定.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric鎖定.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric鎖定.vvFormatString = ""
        Me.VicNumeric鎖定.vvIsWidthFixed = True
        Me.VicNumeric鎖定.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric鎖定.vvMaskWidth = 90
        Me.VicNumeric鎖定.vv標題文字 = "超額額度:"
        Me.VicNumeric鎖定.vv注釋文字 = "禁止接受訂單 ( 0表示: 忽略超額,永遠接受訂單 )"
        Me.VicNumeric鎖定.vv空白填值 = "0"
        '
        'VicNumeric提醒
        '
        Me.VicNumeric提醒.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric提醒.Location = New System.Drawing.Point(0, 9)
        Me.VicNumeric提醒.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric提醒.Maximum = New Decimal(New Integer() {900000, 0, 0, 0})
        Me.VicNumeric提醒.Name = "VicNumeric提醒"
        Me.VicNumeric提醒.Size = New System.Drawing.Size(719, 31)
        Me.VicNumeric提醒.TabIndex = 95
        Me.VicNumeric提醒.Text = "0"
        Me.VicNumeric提醒.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric提醒.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric提醒.vvFormatString = ""
        Me.VicNumeric提醒.vvIsWidthFixed = True
        Me.VicNumeric提醒.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric提醒.vvMaskWidth = 90
        Me.VicNumeric提醒.vv標題文字 = "超額額度:"
        Me.VicNumeric提醒.vv注釋文字 = "印出提醒文字 ( 0表示: 一但超過額度就,印出提醒文字 )"
        Me.VicNumeric提醒.vv空白填值 = "0"
        '
        'vvPane1A
        '
        Me.vvPane1A.Controls.Add(Me.vvChk啟用等級)
        Me.vvPane1A.Controls.Add(Me.vvLabel免運費)
        Me.vvPane1A.Controls.Add(Me.vvChk是否會員)
        Me.vvPane1A.Controls.Add(Me.VicText業積點數)
        Me.vvPane1A.Controls.Add(Me.VicText等級代碼)
        Me.vvPane1A.Controls.Add(Me.vvLabel免加工費)
        Me.vvPane1A.Controls.Add(Me.vvChk加工免費)
        Me.vvPane1A.Controls.Add(Me.Label3)
        Me.vvPane1A.Controls.Add(Me.VicText等級名稱)
        Me.vvPane1A.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvPane1A.Location = New System.Drawing.Point(0, 0)
        Me.vvPane1A.Name = "vvPane1A"
        Me.vvPane1A.Size = New System.Drawing.Size(742, 136)
        Me.vvPane1A.TabIndex = 109
        '
        'vvChk啟用等級
        '
        Me.vvChk啟用等級.AutoSize = True
        Me.vvChk啟用等級.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChk啟用等級.Location = New System.Drawing.Point(20, 54)
        Me.vvChk啟用等級.Name = "vvChk啟用等級"
        Me.vvChk啟用等級.Size = New System.Drawing.Size(132, 28)
        Me.vvChk啟用等級.TabIndex = 118
        Me.vvChk啟用等級.Text = "啟用等級"
        Me.vvChk啟用等級.UseVisualStyleBackColor = True
        '
        'vvLabel免運費
        '
        Me.vvLabel免運費.AutoSize = True
        Me.vvLabel免運費.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvLabel免運費.Location = New System.Drawing.Point(528, 40)
        Me.vvLabel免運費.Name = "vvLabel免運費"
        Me.vvLabel免運費.Size = New System.Drawing.Size(149, 20)
        Me.vvLabel免運費.TabIndex = 117
        Me.vvLabel免運費.Text = "(用於: 免運費)"
        '
        'vvChk是否會員
        '
        Me.vvChk是否會員.AutoSize = True
        Me.vvChk是否會員.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvChk是否會員.Location = New System.Drawing.Point(418, 39)
        Me.vvChk是否會員.Name = "vvChk是否會員"
        Me.vvChk是否會員.Size = New System.Drawing.Size(111, 24)
        Me.vvChk是否會員.TabIndex = 116
        Me.vvChk是否會員.Text = "是否會員"
        Me.vvChk是否會員.UseVisualStyleBackColor = True
        '
        'VicText業積點數
        '
        Me.VicText業積點數.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VicText業積點數.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText業積點數.Location = New System.Drawing.Point(157, 91)
        Me.VicText業積點數.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText業積點數.MaxLength = 5
        Me.VicText業積點數.Modified = False
        Me.VicText業積點數.Name = "VicText業積點數"
        Me.VicText業積點數.Size = New System.Drawing.Size(238, 31)
        Me.VicText業積點數.TabIndex = 115
        Me.VicText業積點數.vvDefault = ""
        Me.VicText業積點數.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText業積點數.vvFormatString = ""
        Me.VicText業積點數.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText業積點數.vvMaskWidth = 139
        Me.VicText業積點數.vv允許符號 = "."
        Me.VicText業積點數.vv允許英文 = False
        Me.VicText業積點數.vv標題文字 = "業積點數:"
        Me.VicText業積點數.vv注釋文字 = ""
        Me.VicText業積點數.vv空白填值 = ""
        Me.VicText業積點數.vv管制鍵盤 = Vic.EE_Vic管制鍵盤.只許英文和數字
        '
        'VicText等級代碼
        '
        Me.VicText等級代碼.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VicText等級代碼.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText等級代碼.Location = New System.Drawing.Point(157, 53)
        Me.VicText等級代碼.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText等級代碼.MaxLength = 4
        Me.VicText等級代碼.Modified = False
        Me.VicText等級代碼.Name = "VicText等級代碼"
        Me.VicText等級代碼.Size = New System.Drawing.Size(238, 31)
        Me.VicText等級代碼.TabIndex = 114
        Me.VicText等級代碼.vvDefault = ""
        Me.VicText等級代碼.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText等級代碼.vvFormatString = ""
        Me.VicText等級代碼.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText等級代碼.vvMaskWidth = 139
        Me.VicText等級代碼.vv允許符號 = ""
        Me.VicText等級代碼.vv標題文字 = "等級代碼:"
        Me.VicText等級代碼.vv注釋文字 = ""
        Me.VicText等級代碼.vv空白填值 = ""
        Me.VicText等級代碼.vv管制鍵盤 = Vic.EE_Vic管制鍵盤.只許英文和數字
        '
        'vvLabel免加工費
        '
        Me.vvLabel免加工費.AutoSize = True
        Me.vvLabel免加工費.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvLabel免加工費.Location = New System.Drawing.Point(528, 75)
        Me.vvLabel免加工費.Name = "vvLabel免加工費"
        Me.vvLabel免加工費.Size = New System.Drawing.Size(209, 20)
        Me.vvLabel免加工費.TabIndex = 113
        Me.vvLabel免加工費.Text = "(用於: 加工項目免費)"
        '
        'vvChk加工免費
        '
        Me.vvChk加工免費.AutoSize = True
        Me.vvChk加工免費.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvChk加工免費.Location = New System.Drawing.Point(418, 74)
        Me.vvChk加工免費.Name = "vvChk加工免費"
        Me.vvChk加工免費.Size = New System.Drawing.Size(111, 24)
        Me.vvChk加工免費.TabIndex = 111
        Me.vvChk加工免費.Text = "加工免費"
        Me.vvChk加工免費.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label3.Location = New System.Drawing.Point(0, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(742, 1)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Label3"
        '
        'VicText等級名稱
        '
        Me.VicText等級名稱.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText等級名稱.Location = New System.Drawing.Point(157, 15)
        Me.VicText等級名稱.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText等級名稱.MaxLength = 8
        Me.VicText等級名稱.Modified = False
        Me.VicText等級名稱.Name = "VicText等級名稱"
        Me.VicText等級名稱.Size = New System.Drawing.Size(238, 31)
        Me.VicText等級名稱.TabIndex = 103
        Me.VicText等級名稱.vvDefault = ""
        Me.VicText等級名稱.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText等級名稱.vvFormatString = ""
        Me.VicText等級名稱.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText等級名稱.vvMaskWidth = 139
        Me.VicText等級名稱.vv允許符號 = ""
        Me.VicText等級名稱.vv標題文字 = "等級名稱:"
        Me.VicText等級名稱.vv注釋文字 = ""
        Me.VicText等級名稱.vv空白填值 = ""
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vBtn離開)
        Me.Panel1.Controls.Add(Me.vvPanel修改)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(744, 49)
        Me.Panel1.TabIndex = 0
        '
        'vBtn離開
        '
        Me.vBtn離開.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBtn離開.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn離開.Location = New System.Drawing.Point(663, 7)
        Me.vBtn離開.Margin = New System.Windows.Forms.Padding(16, 3, 3, 3)
        Me.vBtn離開.Name = "vBtn離開"
        Me.vBtn離開.Size = New System.Drawing.Size(69, 33)
        Me.vBtn離開.TabIndex = 8
        Me.vBtn離開.Text = "離開"
        Me.vBtn離開.UseVisualStyleBackColor = True
        '
        'vvPanel修改
        '
        Me.vvPanel修改.Controls.Add(Me.Label2)
        Me.vvPanel修改.Controls.Add(Me.vvBtn取消)
        Me.vvPanel修改.Controls.Add(Me.vvBtn儲存)
        Me.vvPanel修改.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvPanel修改.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel修改.Name = "vvPanel修改"
        Me.vvPanel修改.Size = New System.Drawing.Size(188, 47)
        Me.vvPanel修改.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Location = New System.Drawing.Point(187, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1, 47)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'vvBtn取消
        '
        Me.vvBtn取消.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvBtn取消.Location = New System.Drawing.Point(100, 7)
        Me.vvBtn取消.Margin = New System.Windows.Forms.Padding(16, 3, 3, 3)
        Me.vvBtn取消.Name = "vvBtn取消"
        Me.vvBtn取消.Size = New System.Drawing.Size(69, 33)
        Me.vvBtn取消.TabIndex = 3
        Me.vvBtn取消.Text = "取消"
        Me.vvBtn取消.UseVisualStyleBackColor = True
        '
        'vvBtn儲存
        '
        Me.vvBtn儲存.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvBtn儲存.Location = New System.Drawing.Point(20, 7)
        Me.vvBtn儲存.Name = "vvBtn儲存"
        Me.vvBtn儲存.Size = New System.Drawing.Size(69, 33)
        Me.vvBtn儲存.TabIndex = 2
        Me.vvBtn儲存.Text = "儲存"
        Me.vvBtn儲存.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(742, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "設定 客戶等級 與 信用額度"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A1161客戶等級Form
        '
        Me.ClientSize = New System.Drawing.Size(1016, 676)
        Me.Name = "A1161客戶等級Form"
        Me.Text = "設定 客戶等級 與 信用額度"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsXL1客戶等級, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvPanel移動.ResumeLayout(False)
        Me.vvPanel編輯.ResumeLayout(False)
        Me.vvPane1C.ResumeLayout(False)
        Me.vvPanel超額.ResumeLayout(False)
        Me.vvPane1B.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.vvPane1A.ResumeLayout(False)
        Me.vvPane1A.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.vvPanel修改.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
   Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
   Friend WithEvents vvPanel移動 As System.Windows.Forms.Panel
   Friend WithEvents vBtn下移 As System.Windows.Forms.Button
   Friend WithEvents vBtn上移 As System.Windows.Forms.Button
   Friend WithEvents vvDgvA As Vic.VDataGridView
   Friend WithEvents Panel1 As System.Windows.Forms.Panel
   Friend WithEvents vvPanel編輯 As System.Windows.Forms.Panel
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents vvPanel修改 As System.Windows.Forms.Panel
   Friend WithEvents vvBtn取消 As System.Windows.Forms.Button
   Friend WithEvents vvBtn儲存 As System.Windows.Forms.Button
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents vvPane1A As System.Windows.Forms.Panel
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents VicText等級名稱 As Vic.VicText
   Friend WithEvents vvPanel超額 As System.Windows.Forms.Panel
   Friend WithEvents vvPane1B As System.Windows.Forms.Panel
   Friend WithEvents VicRich提醒文字 As Vic.VicRich
   Friend WithEvents Panel27 As System.Windows.Forms.Panel
   Friend WithEvents VicNumeric鎖定 As Vic.VicNumeric
   Friend WithEvents VicNumeric提醒 As Vic.VicNumeric
   Friend WithEvents vvPane1C As System.Windows.Forms.Panel
   Friend WithEvents VicRich出貨備註 As Vic.VicRich
   Friend WithEvents Label4 As System.Windows.Forms.Label
   Friend WithEvents vvChk加工免費 As System.Windows.Forms.CheckBox
   Friend WithEvents VicText等級代碼 As Vic.VicText
   Friend WithEvents vvLabel客戶等級 As System.Windows.Forms.Label
   Friend WithEvents VicText業積點數 As Vic.VicText
   Friend WithEvents vvLabel免加工費 As System.Windows.Forms.Label
   Friend WithEvents vvLabel免運費 As System.Windows.Forms.Label
   Friend WithEvents vvChk是否會員 As System.Windows.Forms.CheckBox
   Friend WithEvents vvLabel價格序號 As System.Windows.Forms.Label
   Friend WithEvents vBtn離開 As System.Windows.Forms.Button
   Friend WithEvents bsXL1客戶等級 As System.Windows.Forms.BindingSource
   Friend WithEvents vvChk啟用等級 As System.Windows.Forms.CheckBox
   Friend WithEvents 價格序號 As System.Windows.Forms.DataGridViewTextBoxColumn
   Friend WithEvents 啟用等級DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
   Friend WithEvents 等級名稱DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
   Friend WithEvents 等級代碼DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
