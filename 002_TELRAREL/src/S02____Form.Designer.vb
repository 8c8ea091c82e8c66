<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class S02出貨記錄Form
    Inherits TELRAREL.frm最底層傳檔

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents vvLabelTit As System.Windows.Forms.Label

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.vvLabelTit = New System.Windows.Forms.Label
        Me.vvPanel出貨記錄 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.vvDgvVS1出貨 = New Vic.VDataGridView
        Me.出貨單號DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.出貨日期DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.送貨名稱DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.收件人DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.電話DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.貨號 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.m_BsVS1出貨 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.vvDgvVS2出貨 = New Vic.VDataGridView
        Me.品名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.摘要DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vB數量Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vB單價Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vB金額Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vB另計Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.db出貨明細 = New System.Windows.Forms.BindingSource(Me.components)
        Me.vvDgvVS3另計 = New Vic.VDataGridView
        Me.項目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.摘要DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vC數量Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.單位DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vC單價Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vC金額Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Db另計費用BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.VicDate出貨年月 = New Vic.VicDate
        Me.vvBtn重新整理出貨紀錄 = New System.Windows.Forms.Button
        Me.vBas最底層Panel.SuspendLayout()
        Me.vvPanel出貨記錄.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.vvDgvVS1出貨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_BsVS1出貨, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.vvDgvVS2出貨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.db出貨明細, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvDgvVS3另計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Db另計費用BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vvPanel出貨記錄)
        Me.vBas最底層Panel.Padding = New System.Windows.Forms.Padding(10)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(981, 667)
        '
        'vvLabelTit
        '
        Me.vvLabelTit.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabelTit.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelTit.Location = New System.Drawing.Point(0, 0)
        Me.vvLabelTit.Name = "vvLabelTit"
        Me.vvLabelTit.Size = New System.Drawing.Size(337, 46)
        Me.vvLabelTit.TabIndex = 0
        Me.vvLabelTit.Text = "出 貨 記 錄"
        Me.vvLabelTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvPanel出貨記錄
        '
        Me.vvPanel出貨記錄.Controls.Add(Me.SplitContainer1)
        Me.vvPanel出貨記錄.Controls.Add(Me.Panel5)
        Me.vvPanel出貨記錄.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel出貨記錄.Location = New System.Drawing.Point(10, 10)
        Me.vvPanel出貨記錄.Name = "vvPanel出貨記錄"
        Me.vvPanel出貨記錄.Size = New System.Drawing.Size(961, 647)
        Me.vvPanel出貨記錄.TabIndex = 3
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 46)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvDgvVS1出貨)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(961, 601)
        Me.SplitContainer1.SplitterDistance = 292
        Me.SplitContainer1.TabIndex = 16
        '
        'vvDgvVS1出貨
        '
        Me.vvDgvVS1出貨.AllowUserToAddRows = False
        Me.vvDgvVS1出貨.AllowUserToDeleteRows = False
        Me.vvDgvVS1出貨.AutoGenerateColumns = False
        Me.vvDgvVS1出貨.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvVS1出貨.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvVS1出貨.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.出貨單號DataGridViewTextBoxColumn1, Me.出貨日期DataGridViewTextBoxColumn, Me.送貨名稱DataGridViewTextBoxColumn, Me.收件人DataGridViewTextBoxColumn, Me.電話DataGridViewTextBoxColumn, Me.貨號})
        Me.vvDgvVS1出貨.DataSource = Me.m_BsVS1出貨
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvVS1出貨.DefaultCellStyle = DataGridViewCellStyle4
        Me.vvDgvVS1出貨.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvVS1出貨.Location = New System.Drawing.Point(0, 0)
        Me.vvDgvVS1出貨.MultiSelect = False
        Me.vvDgvVS1出貨.Name = "vvDgvVS1出貨"
        Me.vvDgvVS1出貨.ReadOnly = True
        Me.vvDgvVS1出貨.RowHeadersVisible = False
        Me.vvDgvVS1出貨.RowHeadersWidth = 26
        Me.vvDgvVS1出貨.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvVS1出貨.RowTemplate.Height = 30
        Me.vvDgvVS1出貨.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvVS1出貨.Size = New System.Drawing.Size(957, 288)
        Me.vvDgvVS1出貨.TabIndex = 1
        '
        '出貨單號DataGridViewTextBoxColumn1
        '
        Me.出貨單號DataGridViewTextBoxColumn1.DataPropertyName = "出貨單號"
        Me.出貨單號DataGridViewTextBoxColumn1.HeaderText = "出貨單號"
        Me.出貨單號DataGridViewTextBoxColumn1.Name = "出貨單號DataGridViewTextBoxColumn1"
        Me.出貨單號DataGridViewTextBoxColumn1.ReadOnly = True
        Me.出貨單號DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.出貨單號DataGridViewTextBoxColumn1.Width = 110
        '
        '出貨日期DataGridViewTextBoxColumn
        '
        Me.出貨日期DataGridViewTextBoxColumn.DataPropertyName = "出貨日期"
        Me.出貨日期DataGridViewTextBoxColumn.HeaderText = "出貨日期"
        Me.出貨日期DataGridViewTextBoxColumn.Name = "出貨日期DataGridViewTextBoxColumn"
        Me.出貨日期DataGridViewTextBoxColumn.ReadOnly = True
        Me.出貨日期DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.出貨日期DataGridViewTextBoxColumn.Width = 110
        '
        '送貨名稱DataGridViewTextBoxColumn
        '
        Me.送貨名稱DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.送貨名稱DataGridViewTextBoxColumn.DataPropertyName = "送貨名稱"
        Me.送貨名稱DataGridViewTextBoxColumn.HeaderText = "送貨方式"
        Me.送貨名稱DataGridViewTextBoxColumn.Name = "送貨名稱DataGridViewTextBoxColumn"
        Me.送貨名稱DataGridViewTextBoxColumn.ReadOnly = True
        Me.送貨名稱DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '收件人DataGridViewTextBoxColumn
        '
        Me.收件人DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.收件人DataGridViewTextBoxColumn.DataPropertyName = "收件人"
        Me.收件人DataGridViewTextBoxColumn.HeaderText = "收件人"
        Me.收件人DataGridViewTextBoxColumn.Name = "收件人DataGridViewTextBoxColumn"
        Me.收件人DataGridViewTextBoxColumn.ReadOnly = True
        Me.收件人DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '電話DataGridViewTextBoxColumn
        '
        Me.電話DataGridViewTextBoxColumn.DataPropertyName = "電話"
        Me.電話DataGridViewTextBoxColumn.HeaderText = "電話"
        Me.電話DataGridViewTextBoxColumn.Name = "電話DataGridViewTextBoxColumn"
        Me.電話DataGridViewTextBoxColumn.ReadOnly = True
        Me.電話DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.電話DataGridViewTextBoxColumn.Width = 150
        '
        '貨號
        '
        Me.貨號.DataPropertyName = "貨號"
        Me.貨號.HeaderText = "貨號"
        Me.貨號.Name = "貨號"
        Me.貨號.ReadOnly = True
        Me.貨號.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.貨號.Width = 120
        '
        'm_BsVS1出貨
        '
        Me.m_BsVS1出貨.DataSource = GetType(OK.A3訂單.VS1出貨單)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.vvDgvVS2出貨)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.vvDgvVS3另計)
        Me.SplitContainer2.Size = New System.Drawing.Size(961, 305)
        Me.SplitContainer2.SplitterDistance = 137
        Me.SplitContainer2.TabIndex = 2
        '
        'vvDgvVS2出貨
        '
        Me.vvDgvVS2出貨.AllowUserToAddRows = False
        Me.vvDgvVS2出貨.AllowUserToDeleteRows = False
        Me.vvDgvVS2出貨.AutoGenerateColumns = False
        Me.vvDgvVS2出貨.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvVS2出貨.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvVS2出貨.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.品名DataGridViewTextBoxColumn, Me.摘要DataGridViewTextBoxColumn, Me.vB數量Column, Me.vB單價Column, Me.vB金額Column, Me.vB另計Column})
        Me.vvDgvVS2出貨.DataSource = Me.db出貨明細
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvVS2出貨.DefaultCellStyle = DataGridViewCellStyle5
        Me.vvDgvVS2出貨.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvVS2出貨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvDgvVS2出貨.Location = New System.Drawing.Point(0, 0)
        Me.vvDgvVS2出貨.MultiSelect = False
        Me.vvDgvVS2出貨.Name = "vvDgvVS2出貨"
        Me.vvDgvVS2出貨.ReadOnly = True
        Me.vvDgvVS2出貨.RowHeadersVisible = False
        Me.vvDgvVS2出貨.RowHeadersWidth = 26
        Me.vvDgvVS2出貨.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvVS2出貨.RowTemplate.Height = 30
        Me.vvDgvVS2出貨.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvVS2出貨.Size = New System.Drawing.Size(957, 133)
        Me.vvDgvVS2出貨.TabIndex = 2
        '
        '品名DataGridViewTextBoxColumn
        '
        Me.品名DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.品名DataGridViewTextBoxColumn.DataPropertyName = "品名"
        Me.品名DataGridViewTextBoxColumn.HeaderText = "品名"
        Me.品名DataGridViewTextBoxColumn.Name = "品名DataGridViewTextBoxColumn"
        Me.品名DataGridViewTextBoxColumn.ReadOnly = True
        '
        '摘要DataGridViewTextBoxColumn
        '
        Me.摘要DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.摘要DataGridViewTextBoxColumn.DataPropertyName = "摘要"
        Me.摘要DataGridViewTextBoxColumn.HeaderText = "摘要"
        Me.摘要DataGridViewTextBoxColumn.Name = "摘要DataGridViewTextBoxColumn"
        Me.摘要DataGridViewTextBoxColumn.ReadOnly = True
        '
        'vB數量Column
        '
        Me.vB數量Column.DataPropertyName = "數量"
        Me.vB數量Column.HeaderText = "數量"
        Me.vB數量Column.Name = "vB數量Column"
        Me.vB數量Column.ReadOnly = True
        '
        'vB單價Column
        '
        Me.vB單價Column.DataPropertyName = "單價"
        Me.vB單價Column.HeaderText = "單價"
        Me.vB單價Column.Name = "vB單價Column"
        Me.vB單價Column.ReadOnly = True
        '
        'vB金額Column
        '
        Me.vB金額Column.DataPropertyName = "金額"
        Me.vB金額Column.HeaderText = "金額"
        Me.vB金額Column.Name = "vB金額Column"
        Me.vB金額Column.ReadOnly = True
        Me.vB金額Column.Width = 140
        '
        'vB另計Column
        '
        Me.vB另計Column.DataPropertyName = "O3金額"
        Me.vB另計Column.HeaderText = "另計"
        Me.vB另計Column.Name = "vB另計Column"
        Me.vB另計Column.ReadOnly = True
        '
        'db出貨明細
        '
        Me.db出貨明細.DataMember = "db出貨明細V"
        Me.db出貨明細.DataSource = Me.m_BsVS1出貨
        '
        'vvDgvVS3另計
        '
        Me.vvDgvVS3另計.AllowUserToAddRows = False
        Me.vvDgvVS3另計.AllowUserToDeleteRows = False
        Me.vvDgvVS3另計.AutoGenerateColumns = False
        Me.vvDgvVS3另計.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvVS3另計.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvVS3另計.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.項目DataGridViewTextBoxColumn, Me.摘要DataGridViewTextBoxColumn1, Me.vC數量Column, Me.單位DataGridViewTextBoxColumn, Me.vC單價Column, Me.vC金額Column})
        Me.vvDgvVS3另計.DataSource = Me.Db另計費用BindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvVS3另計.DefaultCellStyle = DataGridViewCellStyle6
        Me.vvDgvVS3另計.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvVS3另計.Location = New System.Drawing.Point(0, 0)
        Me.vvDgvVS3另計.MultiSelect = False
        Me.vvDgvVS3另計.Name = "vvDgvVS3另計"
        Me.vvDgvVS3另計.ReadOnly = True
        Me.vvDgvVS3另計.RowHeadersVisible = False
        Me.vvDgvVS3另計.RowHeadersWidth = 26
        Me.vvDgvVS3另計.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvVS3另計.RowTemplate.Height = 30
        Me.vvDgvVS3另計.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvVS3另計.Size = New System.Drawing.Size(957, 160)
        Me.vvDgvVS3另計.TabIndex = 1
        '
        '項目DataGridViewTextBoxColumn
        '
        Me.項目DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.項目DataGridViewTextBoxColumn.DataPropertyName = "項目"
        Me.項目DataGridViewTextBoxColumn.HeaderText = "項目"
        Me.項目DataGridViewTextBoxColumn.Name = "項目DataGridViewTextBoxColumn"
        Me.項目DataGridViewTextBoxColumn.ReadOnly = True
        '
        '摘要DataGridViewTextBoxColumn1
        '
        Me.摘要DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.摘要DataGridViewTextBoxColumn1.DataPropertyName = "摘要"
        Me.摘要DataGridViewTextBoxColumn1.HeaderText = "摘要"
        Me.摘要DataGridViewTextBoxColumn1.Name = "摘要DataGridViewTextBoxColumn1"
        Me.摘要DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'vC數量Column
        '
        Me.vC數量Column.DataPropertyName = "數量"
        Me.vC數量Column.HeaderText = "數量"
        Me.vC數量Column.Name = "vC數量Column"
        Me.vC數量Column.ReadOnly = True
        '
        '單位DataGridViewTextBoxColumn
        '
        Me.單位DataGridViewTextBoxColumn.DataPropertyName = "單位"
        Me.單位DataGridViewTextBoxColumn.HeaderText = "單位"
        Me.單位DataGridViewTextBoxColumn.Name = "單位DataGridViewTextBoxColumn"
        Me.單位DataGridViewTextBoxColumn.ReadOnly = True
        '
        'vC單價Column
        '
        Me.vC單價Column.DataPropertyName = "單價"
        Me.vC單價Column.HeaderText = "單價"
        Me.vC單價Column.Name = "vC單價Column"
        Me.vC單價Column.ReadOnly = True
        '
        'vC金額Column
        '
        Me.vC金額Column.DataPropertyName = "金額"
        Me.vC金額Column.HeaderText = "金額"
        Me.vC金額Column.Name = "vC金額Column"
        Me.vC金額Column.ReadOnly = True
        '
        'Db另計費用BindingSource
        '
        Me.Db另計費用BindingSource.DataMember = "db另計費用"
        Me.Db另計費用BindingSource.DataSource = Me.db出貨明細
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.vvLabelTit)
        Me.Panel5.Controls.Add(Me.VicDate出貨年月)
        Me.Panel5.Controls.Add(Me.vvBtn重新整理出貨紀錄)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(961, 46)
        Me.Panel5.TabIndex = 15
        '
        'VicDate出貨年月
        '
        Me.VicDate出貨年月.Format = Vic.EE_Vic日月年.年月
        Me.VicDate出貨年月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicDate出貨年月.Location = New System.Drawing.Point(368, 8)
        Me.VicDate出貨年月.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicDate出貨年月.Name = "VicDate出貨年月"
        Me.VicDate出貨年月.ShowUpDown = True
        Me.VicDate出貨年月.Size = New System.Drawing.Size(269, 31)
        Me.VicDate出貨年月.TabIndex = 15
        Me.VicDate出貨年月.Text = "2010/5/12"
        Me.VicDate出貨年月.Value = New Date(2010, 5, 12, 0, 0, 0, 0)
        Me.VicDate出貨年月.vvDefault = New Date(2010, 5, 12, 0, 0, 0, 0)
        Me.VicDate出貨年月.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate出貨年月.vvFormatString = ""
        Me.VicDate出貨年月.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicDate出貨年月.vvMaskWidth = 170
        Me.VicDate出貨年月.vv標題文字 = "出貨月份:"
        Me.VicDate出貨年月.vv注釋文字 = ""
        Me.VicDate出貨年月.vv空白填值 = ""
        '
        'vvBtn重新整理出貨紀錄
        '
        Me.vvBtn重新整理出貨紀錄.Location = New System.Drawing.Point(674, 6)
        Me.vvBtn重新整理出貨紀錄.Name = "vvBtn重新整理出貨紀錄"
        Me.vvBtn重新整理出貨紀錄.Size = New System.Drawing.Size(107, 35)
        Me.vvBtn重新整理出貨紀錄.TabIndex = 14
        Me.vvBtn重新整理出貨紀錄.Text = "重新整理"
        Me.vvBtn重新整理出貨紀錄.UseVisualStyleBackColor = True
        '
        'S02出貨記錄Form
        '
        Me.ClientSize = New System.Drawing.Size(981, 667)
        Me.Name = "S02出貨記錄Form"
        Me.Text = "出貨記錄"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vvPanel出貨記錄.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.vvDgvVS1出貨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_BsVS1出貨, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.vvDgvVS2出貨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.db出貨明細, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvDgvVS3另計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Db另計費用BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvPanel出貨記錄 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents VicDate出貨年月 As Vic.VicDate
    Friend WithEvents vvBtn重新整理出貨紀錄 As System.Windows.Forms.Button
    Friend WithEvents m_BsVS1出貨 As System.Windows.Forms.BindingSource
    Friend WithEvents db出貨明細 As System.Windows.Forms.BindingSource
    Friend WithEvents Db另計費用BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents vvDgvVS1出貨 As Vic.VDataGridView
    Friend WithEvents 出貨單號DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出貨日期DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 送貨名稱DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 收件人DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 電話DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 貨號 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents vvDgvVS2出貨 As Vic.VDataGridView
    Friend WithEvents 品名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 摘要DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vB數量Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vB單價Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vB金額Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vB另計Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvDgvVS3另計 As Vic.VDataGridView
    Friend WithEvents 項目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 摘要DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vC數量Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 單位DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vC單價Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vC金額Column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
