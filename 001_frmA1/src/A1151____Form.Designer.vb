<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1151預設項目Form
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

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A1151預設項目Form))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.vPan項目 = New System.Windows.Forms.Panel()
        Me.ListBox選項 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vLal標題1 = New System.Windows.Forms.Label()
        Me.vPan資料 = New System.Windows.Forms.Panel()
        Me.vvDgvA = New Vic.VDataGridView()
        Me.vvA欄位資料Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bs預設項目 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vLal標題 = New System.Windows.Forms.Label()
        Me.vLal線 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vTbar項目 = New Vic.VBindingToolBar()
        Me.vCount = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.vbtn新增 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn修改 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn刪除 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.vBtn排序 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn最上 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn上移 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn下移 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.vbtn離開 = New System.Windows.Forms.ToolStripButton()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.vPan項目.SuspendLayout()
        Me.vPan資料.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs預設項目, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.vTbar項目, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vTbar項目.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1006, 691)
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.vPan項目)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.vPan資料)
        Me.SplitContainer1.Size = New System.Drawing.Size(1006, 691)
        Me.SplitContainer1.SplitterDistance = 281
        Me.SplitContainer1.TabIndex = 1
        '
        'vPan項目
        '
        Me.vPan項目.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vPan項目.Controls.Add(Me.ListBox選項)
        Me.vPan項目.Controls.Add(Me.Label2)
        Me.vPan項目.Controls.Add(Me.vLal標題1)
        Me.vPan項目.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vPan項目.Location = New System.Drawing.Point(0, 0)
        Me.vPan項目.Name = "vPan項目"
        Me.vPan項目.Size = New System.Drawing.Size(277, 687)
        Me.vPan項目.TabIndex = 2
        '
        'ListBox選項
        '
        Me.ListBox選項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox選項.Font = New System.Drawing.Font("標楷體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox選項.FormattingEnabled = True
        Me.ListBox選項.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ListBox選項.ItemHeight = 30
        Me.ListBox選項.Location = New System.Drawing.Point(0, 40)
        Me.ListBox選項.Name = "ListBox選項"
        Me.ListBox選項.Size = New System.Drawing.Size(275, 634)
        Me.ListBox選項.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(275, 1)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Label1"
        '
        'vLal標題1
        '
        Me.vLal標題1.BackColor = System.Drawing.Color.Cyan
        Me.vLal標題1.Dock = System.Windows.Forms.DockStyle.Top
        Me.vLal標題1.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vLal標題1.ForeColor = System.Drawing.Color.Blue
        Me.vLal標題1.Location = New System.Drawing.Point(0, 0)
        Me.vLal標題1.Name = "vLal標題1"
        Me.vLal標題1.Size = New System.Drawing.Size(275, 39)
        Me.vLal標題1.TabIndex = 2
        Me.vLal標題1.Text = "選單項目"
        Me.vLal標題1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vPan資料
        '
        Me.vPan資料.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vPan資料.Controls.Add(Me.vvDgvA)
        Me.vPan資料.Controls.Add(Me.Panel1)
        Me.vPan資料.Controls.Add(Me.Label1)
        Me.vPan資料.Controls.Add(Me.vTbar項目)
        Me.vPan資料.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vPan資料.Location = New System.Drawing.Point(0, 0)
        Me.vPan資料.Name = "vPan資料"
        Me.vPan資料.Size = New System.Drawing.Size(717, 687)
        Me.vPan資料.TabIndex = 3
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.ColumnHeadersVisible = False
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vvA欄位資料Column})
        Me.vvDgvA.DataSource = Me.bs預設項目
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("細明體", 12.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle1
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.Location = New System.Drawing.Point(0, 87)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(715, 598)
        Me.vvDgvA.TabIndex = 6
        '
        'vvA欄位資料Column
        '
        Me.vvA欄位資料Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.vvA欄位資料Column.DataPropertyName = "欄位資料"
        Me.vvA欄位資料Column.HeaderText = "欄位資料"
        Me.vvA欄位資料Column.Name = "vvA欄位資料Column"
        Me.vvA欄位資料Column.ReadOnly = True
        Me.vvA欄位資料Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'bs預設項目
        '
        Me.bs預設項目.DataSource = GetType(frm.A1.DC21.預設項目)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.vLal標題)
        Me.Panel1.Controls.Add(Me.vLal線)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(715, 47)
        Me.Panel1.TabIndex = 5
        '
        'vLal標題
        '
        Me.vLal標題.BackColor = System.Drawing.SystemColors.Control
        Me.vLal標題.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vLal標題.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vLal標題.ForeColor = System.Drawing.Color.Blue
        Me.vLal標題.Location = New System.Drawing.Point(0, 0)
        Me.vLal標題.Name = "vLal標題"
        Me.vLal標題.Size = New System.Drawing.Size(715, 46)
        Me.vLal標題.TabIndex = 1
        Me.vLal標題.Text = "Label1"
        Me.vLal標題.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vLal線
        '
        Me.vLal線.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vLal線.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vLal線.Location = New System.Drawing.Point(0, 46)
        Me.vLal線.Name = "vLal線"
        Me.vLal線.Size = New System.Drawing.Size(715, 1)
        Me.vLal線.TabIndex = 2
        Me.vLal線.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(715, 1)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'vTbar項目
        '
        Me.vTbar項目.AddNewItem = Nothing
        Me.vTbar項目.BindingSource = Me.bs預設項目
        Me.vTbar項目.CountItem = Me.vCount
        Me.vTbar項目.CountItemFormat = "{0}筆"
        Me.vTbar項目.DeleteItem = Nothing
        Me.vTbar項目.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vTbar項目.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.vTbar項目.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vCount, Me.BindingNavigatorSeparator, Me.vbtn新增, Me.vbtn修改, Me.vbtn刪除, Me.ToolStripSeparator1, Me.vBtn排序, Me.vbtn最上, Me.vbtn上移, Me.vbtn下移, Me.ToolStripSeparator2, Me.vbtn離開})
        Me.vTbar項目.Location = New System.Drawing.Point(0, 0)
        Me.vTbar項目.MoveFirstItem = Nothing
        Me.vTbar項目.MoveLastItem = Nothing
        Me.vTbar項目.MoveNextItem = Nothing
        Me.vTbar項目.MovePreviousItem = Nothing
        Me.vTbar項目.Name = "vTbar項目"
        Me.vTbar項目.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.vTbar項目.PositionItem = Nothing
        Me.vTbar項目.Size = New System.Drawing.Size(715, 39)
        Me.vTbar項目.TabIndex = 3
        Me.vTbar項目.Text = "VBindingToolBar1"
        '
        'vCount
        '
        Me.vCount.AutoSize = False
        Me.vCount.Name = "vCount"
        Me.vCount.Size = New System.Drawing.Size(70, 28)
        Me.vCount.Text = "{0}筆"
        Me.vCount.ToolTipText = "總筆數"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Margin = New System.Windows.Forms.Padding(0, 1, 1, 2)
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 28)
        '
        'vbtn新增
        '
        Me.vbtn新增.Image = CType(resources.GetObject("vbtn新增.Image"), System.Drawing.Image)
        Me.vbtn新增.Margin = New System.Windows.Forms.Padding(5, 1, 4, 2)
        Me.vbtn新增.Name = "vbtn新增"
        Me.vbtn新增.RightToLeftAutoMirrorImage = True
        Me.vbtn新增.Size = New System.Drawing.Size(77, 28)
        Me.vbtn新增.Text = "新增"
        '
        'vbtn修改
        '
        Me.vbtn修改.Image = CType(resources.GetObject("vbtn修改.Image"), System.Drawing.Image)
        Me.vbtn修改.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn修改.Margin = New System.Windows.Forms.Padding(6, 1, 4, 2)
        Me.vbtn修改.Name = "vbtn修改"
        Me.vbtn修改.Size = New System.Drawing.Size(77, 28)
        Me.vbtn修改.Text = "修改"
        '
        'vbtn刪除
        '
        Me.vbtn刪除.Image = CType(resources.GetObject("vbtn刪除.Image"), System.Drawing.Image)
        Me.vbtn刪除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn刪除.Margin = New System.Windows.Forms.Padding(6, 1, 4, 2)
        Me.vbtn刪除.Name = "vbtn刪除"
        Me.vbtn刪除.Size = New System.Drawing.Size(77, 28)
        Me.vbtn刪除.Text = "刪除"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'vBtn排序
        '
        Me.vBtn排序.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vBtn排序.Image = CType(resources.GetObject("vBtn排序.Image"), System.Drawing.Image)
        Me.vBtn排序.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vBtn排序.Margin = New System.Windows.Forms.Padding(4, 1, 0, 2)
        Me.vBtn排序.Name = "vBtn排序"
        Me.vBtn排序.Size = New System.Drawing.Size(53, 28)
        Me.vBtn排序.Text = "排序"
        '
        'vbtn最上
        '
        Me.vbtn最上.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn最上.Image = CType(resources.GetObject("vbtn最上.Image"), System.Drawing.Image)
        Me.vbtn最上.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn最上.Margin = New System.Windows.Forms.Padding(4, 1, 0, 2)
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
        Me.vbtn下移.Margin = New System.Windows.Forms.Padding(4, 1, 0, 2)
        Me.vbtn下移.Name = "vbtn下移"
        Me.vbtn下移.Size = New System.Drawing.Size(53, 28)
        Me.vbtn下移.Text = "下移"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Margin = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'vbtn離開
        '
        Me.vbtn離開.Image = CType(resources.GetObject("vbtn離開.Image"), System.Drawing.Image)
        Me.vbtn離開.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn離開.Margin = New System.Windows.Forms.Padding(8, 1, 4, 2)
        Me.vbtn離開.Name = "vbtn離開"
        Me.vbtn離開.Size = New System.Drawing.Size(77, 28)
        Me.vbtn離開.Text = "離開"
        '
        'A1151預設項目Form
        '
        Me.ClientSize = New System.Drawing.Size(1006, 691)
        Me.Font = New System.Drawing.Font("細明體", 12.0!)
        Me.Name = "A1151預設項目Form"
        Me.Text = " 設定 預設項目"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.vPan項目.ResumeLayout(False)
        Me.vPan資料.ResumeLayout(False)
        Me.vPan資料.PerformLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs預設項目, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.vTbar項目, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vTbar項目.ResumeLayout(False)
        Me.vTbar項目.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents vPan資料 As System.Windows.Forms.Panel
    Friend WithEvents vLal線 As System.Windows.Forms.Label
    Friend WithEvents vLal標題 As System.Windows.Forms.Label
    Friend WithEvents ListBox選項 As System.Windows.Forms.ListBox
    Friend WithEvents vPan項目 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents vLal標題1 As System.Windows.Forms.Label
    Friend WithEvents vTbar項目 As Vic.VBindingToolBar
    Friend WithEvents vCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vbtn離開 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents vbtn上移 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn下移 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vbtn最上 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vbtn新增 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn修改 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn刪除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents bs預設項目 As System.Windows.Forms.BindingSource
    Friend WithEvents vvA欄位資料Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBtn排序 As System.Windows.Forms.ToolStripButton
End Class
