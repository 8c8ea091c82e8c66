<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1111印刷方式Form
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A1111印刷方式Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.vvTBarA = New Vic.VBindingToolBar
        Me.bs印刷方式 = New System.Windows.Forms.BindingSource(Me.components)
        Me.vCount = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.vbtn新增 = New System.Windows.Forms.ToolStripButton
        Me.vbtn修改 = New System.Windows.Forms.ToolStripButton
        Me.vbtn刪除 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.vbtn最上 = New System.Windows.Forms.ToolStripButton
        Me.vbtn上移 = New System.Windows.Forms.ToolStripButton
        Me.vbtn下移 = New System.Windows.Forms.ToolStripButton
        Me.vbtn自動排序 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.vbtn離開 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.vvDgvA = New Vic.VDataGridView
        Me.vvA印刷名稱Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vvA印刷方式Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vvA前版數Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vvA後版數Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvTBarA.SuspendLayout()
        CType(Me.bs印刷方式, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer1)
        Me.vBas最底層Panel.Controls.Add(Me.vvTBarA)
        '
        'vvTBarA
        '
        Me.vvTBarA.AddNewItem = Nothing
        Me.vvTBarA.BindingSource = Me.bs印刷方式
        Me.vvTBarA.CountItem = Me.vCount
        Me.vvTBarA.CountItemFormat = "{0}筆"
        Me.vvTBarA.DeleteItem = Nothing
        Me.vvTBarA.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvTBarA.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.vvTBarA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vCount, Me.BindingNavigatorSeparator, Me.vbtn新增, Me.vbtn修改, Me.vbtn刪除, Me.ToolStripSeparator1, Me.vbtn最上, Me.vbtn上移, Me.vbtn下移, Me.vbtn自動排序, Me.ToolStripSeparator2, Me.vbtn離開})
        Me.vvTBarA.Location = New System.Drawing.Point(0, 0)
        Me.vvTBarA.MoveFirstItem = Nothing
        Me.vvTBarA.MoveLastItem = Nothing
        Me.vvTBarA.MoveNextItem = Nothing
        Me.vvTBarA.MovePreviousItem = Nothing
        Me.vvTBarA.Name = "vvTBarA"
        Me.vvTBarA.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.vvTBarA.PositionItem = Nothing
        Me.vvTBarA.Size = New System.Drawing.Size(1006, 39)
        Me.vvTBarA.TabIndex = 0
        Me.vvTBarA.Text = "VBindingToolBar1"
        '
        'bs印刷方式
        '
        Me.bs印刷方式.DataSource = GetType(DC11系統設定DataContext)
        '
        'vCount
        '
        Me.vCount.AutoSize = False
        Me.vCount.Name = "vCount"
        Me.vCount.Size = New System.Drawing.Size(90, 23)
        Me.vCount.Text = "{0}筆"
        Me.vCount.ToolTipText = "總筆數"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Margin = New System.Windows.Forms.Padding(0, 1, 4, 2)
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 28)
        '
        'vbtn新增
        '
        Me.vbtn新增.Image = CType(resources.GetObject("vbtn新增.Image"), System.Drawing.Image)
        Me.vbtn新增.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn新增.Name = "vbtn新增"
        Me.vbtn新增.RightToLeftAutoMirrorImage = True
        Me.vbtn新增.Size = New System.Drawing.Size(77, 28)
        Me.vbtn新增.Text = "新增"
        '
        'vbtn修改
        '
        Me.vbtn修改.Image = CType(resources.GetObject("vbtn修改.Image"), System.Drawing.Image)
        Me.vbtn修改.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn修改.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn修改.Name = "vbtn修改"
        Me.vbtn修改.Size = New System.Drawing.Size(77, 28)
        Me.vbtn修改.Text = "修改"
        '
        'vbtn刪除
        '
        Me.vbtn刪除.Image = CType(resources.GetObject("vbtn刪除.Image"), System.Drawing.Image)
        Me.vbtn刪除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn刪除.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn刪除.Name = "vbtn刪除"
        Me.vbtn刪除.Size = New System.Drawing.Size(77, 28)
        Me.vbtn刪除.Text = "刪除"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'vbtn最上
        '
        Me.vbtn最上.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn最上.Image = CType(resources.GetObject("vbtn最上.Image"), System.Drawing.Image)
        Me.vbtn最上.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn最上.Margin = New System.Windows.Forms.Padding(12, 1, 0, 2)
        Me.vbtn最上.Name = "vbtn最上"
        Me.vbtn最上.Size = New System.Drawing.Size(53, 28)
        Me.vbtn最上.Text = "最上"
        '
        'vbtn上移
        '
        Me.vbtn上移.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn上移.Image = CType(resources.GetObject("vbtn上移.Image"), System.Drawing.Image)
        Me.vbtn上移.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn上移.Margin = New System.Windows.Forms.Padding(4, 1, 0, 2)
        Me.vbtn上移.Name = "vbtn上移"
        Me.vbtn上移.Size = New System.Drawing.Size(53, 28)
        Me.vbtn上移.Text = "上移"
        '
        'vbtn下移
        '
        Me.vbtn下移.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn下移.Image = CType(resources.GetObject("vbtn下移.Image"), System.Drawing.Image)
        Me.vbtn下移.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn下移.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.vbtn下移.Name = "vbtn下移"
        Me.vbtn下移.Size = New System.Drawing.Size(53, 28)
        Me.vbtn下移.Text = "下移"
        '
        'vbtn自動排序
        '
        Me.vbtn自動排序.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn自動排序.Image = CType(resources.GetObject("vbtn自動排序.Image"), System.Drawing.Image)
        Me.vbtn自動排序.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn自動排序.Name = "vbtn自動排序"
        Me.vbtn自動排序.Size = New System.Drawing.Size(93, 28)
        Me.vbtn自動排序.Text = "自動排序"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'vbtn離開
        '
        Me.vbtn離開.Image = CType(resources.GetObject("vbtn離開.Image"), System.Drawing.Image)
        Me.vbtn離開.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn離開.Margin = New System.Windows.Forms.Padding(30, 1, 4, 2)
        Me.vbtn離開.Name = "vbtn離開"
        Me.vbtn離開.Size = New System.Drawing.Size(77, 28)
        Me.vbtn離開.Text = "離開"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 39)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvDgvA)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1006, 637)
        Me.SplitContainer1.SplitterDistance = 512
        Me.SplitContainer1.TabIndex = 1
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vvA印刷名稱Column, Me.vvA印刷方式Column, Me.vvA前版數Column, Me.vvA後版數Column})
        Me.vvDgvA.DataMember = "印刷方式"
        Me.vvDgvA.DataSource = Me.bs印刷方式
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle1
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.Location = New System.Drawing.Point(0, 0)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersVisible = False
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(508, 633)
        Me.vvDgvA.TabIndex = 0
        '
        'vvA印刷名稱Column
        '
        Me.vvA印刷名稱Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.vvA印刷名稱Column.DataPropertyName = "印刷名稱"
        Me.vvA印刷名稱Column.HeaderText = "印刷方式"
        Me.vvA印刷名稱Column.Name = "vvA印刷名稱Column"
        Me.vvA印刷名稱Column.ReadOnly = True
        Me.vvA印刷名稱Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vvA印刷方式Column
        '
        Me.vvA印刷方式Column.DataPropertyName = "印刷方式"
        Me.vvA印刷方式Column.HeaderText = "對應政策"
        Me.vvA印刷方式Column.Name = "vvA印刷方式Column"
        Me.vvA印刷方式Column.ReadOnly = True
        Me.vvA印刷方式Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vvA印刷方式Column.Width = 110
        '
        'vvA前版數Column
        '
        Me.vvA前版數Column.DataPropertyName = "前版數"
        Me.vvA前版數Column.HeaderText = "前版數"
        Me.vvA前版數Column.Name = "vvA前版數Column"
        Me.vvA前版數Column.ReadOnly = True
        Me.vvA前版數Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vvA前版數Column.Width = 80
        '
        'vvA後版數Column
        '
        Me.vvA後版數Column.DataPropertyName = "後版數"
        Me.vvA後版數Column.HeaderText = "後版數"
        Me.vvA後版數Column.Name = "vvA後版數Column"
        Me.vvA後版數Column.ReadOnly = True
        Me.vvA後版數Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vvA後版數Column.Width = 80
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(486, 633)
        Me.Panel2.TabIndex = 3
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.LightYellow
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.59329!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 78.40671!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label46, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label47, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label48, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label52, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label49, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label44, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label50, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label54, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label51, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label55, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label43, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label53, 1, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 45)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(484, 586)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(108, 520)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(368, 31)
        Me.Label46.TabIndex = 21
        Me.Label46.Text = "根據 成品規格 的 每台頁數 自動換算"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(6, 524)
        Me.Label47.Margin = New System.Windows.Forms.Padding(5, 0, 3, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(89, 20)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "輪轉其他"
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(6, 37)
        Me.Label48.Margin = New System.Windows.Forms.Padding(5, 0, 3, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 20)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "單面"
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(108, 33)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(368, 31)
        Me.Label52.TabIndex = 13
        Me.Label52.Text = "只印刷單面即可"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(6, 134)
        Me.Label49.Margin = New System.Windows.Forms.Padding(5, 0, 3, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(69, 20)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "前後版"
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(108, 130)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(368, 31)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "正面反面２組版"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(6, 231)
        Me.Label50.Margin = New System.Windows.Forms.Padding(5, 0, 3, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(59, 20)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "輪轉2"
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(108, 227)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(367, 31)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "前後共用１組版,印刷數量為總數的 1/2"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(6, 328)
        Me.Label51.Margin = New System.Windows.Forms.Padding(5, 0, 3, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 20)
        Me.Label51.TabIndex = 7
        Me.Label51.Text = "輪轉4"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(108, 324)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(367, 31)
        Me.Label55.TabIndex = 16
        Me.Label55.Text = "前後共用１組版,印刷數量為總數的 1/4"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(6, 425)
        Me.Label43.Margin = New System.Windows.Forms.Padding(5, 0, 3, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(59, 20)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "輪轉8"
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(108, 421)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(367, 31)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "前後共用１組版,印刷數量為總數的 1/8"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label56.Location = New System.Drawing.Point(0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(484, 45)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "對應政策 說明:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A1111印刷方式Form
        '
        Me.ClientSize = New System.Drawing.Size(1006, 676)
        Me.Name = "A1111印刷方式Form"
        Me.Text = "設定 印刷方式"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas最底層Panel.PerformLayout()
        CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvTBarA.ResumeLayout(False)
        Me.vvTBarA.PerformLayout()
        CType(Me.bs印刷方式, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvTBarA As Vic.VBindingToolBar
    Friend WithEvents vCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vbtn新增 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn刪除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn修改 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn離開 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents bs印刷方式 As System.Windows.Forms.BindingSource
    Friend WithEvents vbtn下移 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn上移 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vbtn最上 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvA印刷名稱Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA印刷方式Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA前版數Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA後版數Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vbtn自動排序 As System.Windows.Forms.ToolStripButton
End Class
