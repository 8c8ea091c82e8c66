<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class S03傳檔記錄Form
    Inherits frm最底層傳檔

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.m_Bs傳檔 = New Mono.BindingSource(Me.components)
        Me.vvPanel傳檔紀錄 = New System.Windows.Forms.Panel
        Me.vvDgv傳擋紀錄 = New Vic.VDataGridView
        Me.日期DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.檔名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.狀態DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.VicRich備註 = New Vic.VicRich
        Me.Label11 = New System.Windows.Forms.Label
        Me.VicRich訂單說明 = New Vic.VicRich
        Me.vvPanel速查 = New System.Windows.Forms.Panel
        Me.vvLabelTit = New System.Windows.Forms.Label
        Me.vvBtn重新整理傳檔紀錄 = New System.Windows.Forms.Button
        Me.VicDate日期 = New Vic.VicDate
        Me.vvRb今天 = New System.Windows.Forms.RadioButton
        Me.vvRb前天 = New System.Windows.Forms.RadioButton
        Me.vvRb指定日期 = New System.Windows.Forms.RadioButton
        Me.vvRb昨天 = New System.Windows.Forms.RadioButton
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.m_Bs傳檔, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvPanel傳檔紀錄.SuspendLayout()
        CType(Me.vvDgv傳擋紀錄, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.vvPanel速查.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vvPanel傳檔紀錄)
        Me.vBas最底層Panel.Location = New System.Drawing.Point(10, 10)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(986, 671)
        '
        'm_Bs傳檔
        '
        Me.m_Bs傳檔.DataSource = GetType(OK.A3訂單.OT傳檔)
        '
        'vvPanel傳檔紀錄
        '
        Me.vvPanel傳檔紀錄.Controls.Add(Me.vvDgv傳擋紀錄)
        Me.vvPanel傳檔紀錄.Controls.Add(Me.Panel3)
        Me.vvPanel傳檔紀錄.Controls.Add(Me.vvPanel速查)
        Me.vvPanel傳檔紀錄.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel傳檔紀錄.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel傳檔紀錄.Name = "vvPanel傳檔紀錄"
        Me.vvPanel傳檔紀錄.Size = New System.Drawing.Size(986, 671)
        Me.vvPanel傳檔紀錄.TabIndex = 3
        '
        'vvDgv傳擋紀錄
        '
        Me.vvDgv傳擋紀錄.AllowUserToAddRows = False
        Me.vvDgv傳擋紀錄.AllowUserToDeleteRows = False
        Me.vvDgv傳擋紀錄.AutoGenerateColumns = False
        Me.vvDgv傳擋紀錄.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgv傳擋紀錄.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgv傳擋紀錄.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.日期DataGridViewTextBoxColumn, Me.檔名DataGridViewTextBoxColumn, Me.狀態DataGridViewTextBoxColumn})
        Me.vvDgv傳擋紀錄.DataSource = Me.m_Bs傳檔
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgv傳擋紀錄.DefaultCellStyle = DataGridViewCellStyle1
        Me.vvDgv傳擋紀錄.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgv傳擋紀錄.Location = New System.Drawing.Point(0, 107)
        Me.vvDgv傳擋紀錄.MultiSelect = False
        Me.vvDgv傳擋紀錄.Name = "vvDgv傳擋紀錄"
        Me.vvDgv傳擋紀錄.ReadOnly = True
        Me.vvDgv傳擋紀錄.RowHeadersVisible = False
        Me.vvDgv傳擋紀錄.RowHeadersWidth = 26
        Me.vvDgv傳擋紀錄.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgv傳擋紀錄.RowTemplate.Height = 30
        Me.vvDgv傳擋紀錄.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgv傳擋紀錄.Size = New System.Drawing.Size(986, 564)
        Me.vvDgv傳擋紀錄.TabIndex = 15
        '
        '日期DataGridViewTextBoxColumn
        '
        Me.日期DataGridViewTextBoxColumn.DataPropertyName = "日期"
        Me.日期DataGridViewTextBoxColumn.HeaderText = "時間"
        Me.日期DataGridViewTextBoxColumn.Name = "日期DataGridViewTextBoxColumn"
        Me.日期DataGridViewTextBoxColumn.ReadOnly = True
        Me.日期DataGridViewTextBoxColumn.Width = 74
        '
        '檔名DataGridViewTextBoxColumn
        '
        Me.檔名DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.檔名DataGridViewTextBoxColumn.DataPropertyName = "檔名"
        Me.檔名DataGridViewTextBoxColumn.HeaderText = "檔名"
        Me.檔名DataGridViewTextBoxColumn.Name = "檔名DataGridViewTextBoxColumn"
        Me.檔名DataGridViewTextBoxColumn.ReadOnly = True
        '
        '狀態DataGridViewTextBoxColumn
        '
        Me.狀態DataGridViewTextBoxColumn.DataPropertyName = "狀態"
        Me.狀態DataGridViewTextBoxColumn.HeaderText = "狀態"
        Me.狀態DataGridViewTextBoxColumn.Name = "狀態DataGridViewTextBoxColumn"
        Me.狀態DataGridViewTextBoxColumn.ReadOnly = True
        Me.狀態DataGridViewTextBoxColumn.Width = 74
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.VicRich備註)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.VicRich訂單說明)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Panel3.Size = New System.Drawing.Size(986, 61)
        Me.Panel3.TabIndex = 14
        '
        'VicRich備註
        '
        Me.VicRich備註.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_Bs傳檔, "備註", True))
        Me.VicRich備註.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicRich備註.Location = New System.Drawing.Point(517, 0)
        Me.VicRich備註.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicRich備註.Name = "VicRich備註"
        Me.VicRich備註.ReadOnly = True
        Me.VicRich備註.Size = New System.Drawing.Size(469, 61)
        Me.VicRich備註.TabIndex = 18
        Me.VicRich備註.TabStop = False
        Me.VicRich備註.vvBackColor = System.Drawing.SystemColors.Control
        Me.VicRich備註.vvDefault = ""
        Me.VicRich備註.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicRich備註.vvForeColor = System.Drawing.Color.Empty
        Me.VicRich備註.vvFormatString = ""
        Me.VicRich備註.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicRich備註.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicRich備註.vvMaskWidth = 410
        Me.VicRich備註.vv標題文字 = "備註:"
        Me.VicRich備註.vv注釋文字 = ""
        Me.VicRich備註.vv空白填值 = ""
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Location = New System.Drawing.Point(496, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 61)
        Me.Label11.TabIndex = 19
        '
        'VicRich訂單說明
        '
        Me.VicRich訂單說明.Dock = System.Windows.Forms.DockStyle.Left
        Me.VicRich訂單說明.Location = New System.Drawing.Point(10, 0)
        Me.VicRich訂單說明.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicRich訂單說明.Name = "VicRich訂單說明"
        Me.VicRich訂單說明.ReadOnly = True
        Me.VicRich訂單說明.Size = New System.Drawing.Size(486, 61)
        Me.VicRich訂單說明.TabIndex = 13
        Me.VicRich訂單說明.TabStop = False
        Me.VicRich訂單說明.vvBackColor = System.Drawing.SystemColors.Control
        Me.VicRich訂單說明.vvDefault = ""
        Me.VicRich訂單說明.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicRich訂單說明.vvForeColor = System.Drawing.Color.Empty
        Me.VicRich訂單說明.vvFormatString = ""
        Me.VicRich訂單說明.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicRich訂單說明.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicRich訂單說明.vvMaskWidth = 387
        Me.VicRich訂單說明.vv標題文字 = "訂單說明:"
        Me.VicRich訂單說明.vv注釋文字 = ""
        Me.VicRich訂單說明.vv空白填值 = ""
        '
        'vvPanel速查
        '
        Me.vvPanel速查.Controls.Add(Me.vvLabelTit)
        Me.vvPanel速查.Controls.Add(Me.vvBtn重新整理傳檔紀錄)
        Me.vvPanel速查.Controls.Add(Me.VicDate日期)
        Me.vvPanel速查.Controls.Add(Me.vvRb今天)
        Me.vvPanel速查.Controls.Add(Me.vvRb前天)
        Me.vvPanel速查.Controls.Add(Me.vvRb指定日期)
        Me.vvPanel速查.Controls.Add(Me.vvRb昨天)
        Me.vvPanel速查.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvPanel速查.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel速查.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.vvPanel速查.Name = "vvPanel速查"
        Me.vvPanel速查.Size = New System.Drawing.Size(986, 46)
        Me.vvPanel速查.TabIndex = 12
        '
        'vvLabelTit
        '
        Me.vvLabelTit.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabelTit.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelTit.Location = New System.Drawing.Point(0, 0)
        Me.vvLabelTit.Name = "vvLabelTit"
        Me.vvLabelTit.Size = New System.Drawing.Size(201, 46)
        Me.vvLabelTit.TabIndex = 16
        Me.vvLabelTit.Text = "傳 檔 記 錄"
        Me.vvLabelTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvBtn重新整理傳檔紀錄
        '
        Me.vvBtn重新整理傳檔紀錄.Location = New System.Drawing.Point(876, 6)
        Me.vvBtn重新整理傳檔紀錄.Name = "vvBtn重新整理傳檔紀錄"
        Me.vvBtn重新整理傳檔紀錄.Size = New System.Drawing.Size(107, 35)
        Me.vvBtn重新整理傳檔紀錄.TabIndex = 15
        Me.vvBtn重新整理傳檔紀錄.Text = "重新整理"
        Me.vvBtn重新整理傳檔紀錄.UseVisualStyleBackColor = True
        '
        'VicDate日期
        '
        Me.VicDate日期.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicDate日期.Location = New System.Drawing.Point(738, 8)
        Me.VicDate日期.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicDate日期.Name = "VicDate日期"
        Me.VicDate日期.Size = New System.Drawing.Size(129, 31)
        Me.VicDate日期.TabIndex = 4
        Me.VicDate日期.Text = "2010/5/12"
        Me.VicDate日期.Value = New Date(2010, 5, 12, 0, 0, 0, 0)
        Me.VicDate日期.vvDefault = New Date(2010, 5, 12, 0, 0, 0, 0)
        Me.VicDate日期.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate日期.vvFormatString = ""
        Me.VicDate日期.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicDate日期.vvMaskWidth = 129
        Me.VicDate日期.vv標題文字 = ""
        Me.VicDate日期.vv注釋文字 = ""
        Me.VicDate日期.vv空白填值 = ""
        '
        'vvRb今天
        '
        Me.vvRb今天.AutoSize = True
        Me.vvRb今天.Location = New System.Drawing.Point(231, 11)
        Me.vvRb今天.Margin = New System.Windows.Forms.Padding(15, 10, 0, 0)
        Me.vvRb今天.Name = "vvRb今天"
        Me.vvRb今天.Size = New System.Drawing.Size(110, 24)
        Me.vvRb今天.TabIndex = 5
        Me.vvRb今天.Text = "今天(三)"
        Me.vvRb今天.UseVisualStyleBackColor = True
        '
        'vvRb前天
        '
        Me.vvRb前天.AutoSize = True
        Me.vvRb前天.Location = New System.Drawing.Point(491, 11)
        Me.vvRb前天.Margin = New System.Windows.Forms.Padding(20, 10, 0, 0)
        Me.vvRb前天.Name = "vvRb前天"
        Me.vvRb前天.Size = New System.Drawing.Size(110, 24)
        Me.vvRb前天.TabIndex = 7
        Me.vvRb前天.Text = "前天(一)"
        Me.vvRb前天.UseVisualStyleBackColor = True
        '
        'vvRb指定日期
        '
        Me.vvRb指定日期.AutoSize = True
        Me.vvRb指定日期.Location = New System.Drawing.Point(621, 11)
        Me.vvRb指定日期.Margin = New System.Windows.Forms.Padding(20, 10, 0, 0)
        Me.vvRb指定日期.Name = "vvRb指定日期"
        Me.vvRb指定日期.Size = New System.Drawing.Size(120, 24)
        Me.vvRb指定日期.TabIndex = 11
        Me.vvRb指定日期.Text = "指定日期:"
        Me.vvRb指定日期.UseVisualStyleBackColor = True
        '
        'vvRb昨天
        '
        Me.vvRb昨天.AutoSize = True
        Me.vvRb昨天.Location = New System.Drawing.Point(361, 11)
        Me.vvRb昨天.Margin = New System.Windows.Forms.Padding(20, 10, 0, 0)
        Me.vvRb昨天.Name = "vvRb昨天"
        Me.vvRb昨天.Size = New System.Drawing.Size(110, 24)
        Me.vvRb昨天.TabIndex = 6
        Me.vvRb昨天.Text = "昨天(二)"
        Me.vvRb昨天.UseVisualStyleBackColor = True
        '
        'S03傳檔記錄Form
        '
        Me.ClientSize = New System.Drawing.Size(1006, 691)
        Me.Name = "S03傳檔記錄Form"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = "傳檔記錄"
        Me.vBas最底層Panel.ResumeLayout(False)
        CType(Me.m_Bs傳檔, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvPanel傳檔紀錄.ResumeLayout(False)
        CType(Me.vvDgv傳擋紀錄, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.vvPanel速查.ResumeLayout(False)
        Me.vvPanel速查.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents m_Bs傳檔 As System.Windows.Forms.BindingSource
    Friend WithEvents vvPanel傳檔紀錄 As System.Windows.Forms.Panel
    Friend WithEvents vvDgv傳擋紀錄 As Vic.VDataGridView
    Friend WithEvents 日期DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 檔名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 狀態DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents VicRich備註 As Vic.VicRich
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents VicRich訂單說明 As Vic.VicRich
    Friend WithEvents vvPanel速查 As System.Windows.Forms.Panel
    Friend WithEvents vvBtn重新整理傳檔紀錄 As System.Windows.Forms.Button
    Friend WithEvents VicDate日期 As Vic.VicDate
    Friend WithEvents vvRb今天 As System.Windows.Forms.RadioButton
    Friend WithEvents vvRb前天 As System.Windows.Forms.RadioButton
    Friend WithEvents vvRb指定日期 As System.Windows.Forms.RadioButton
    Friend WithEvents vvRb昨天 As System.Windows.Forms.RadioButton
    Friend WithEvents vvLabelTit As System.Windows.Forms.Label
End Class
