<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C10傳檔13指定材料Form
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

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vBtn取消 = New System.Windows.Forms.Button()
        Me.vBtn確定 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vvPanel條件 = New System.Windows.Forms.Panel()
        Me.VicText品名規格 = New Vic.VicText()
        Me.vvDgvA = New Vic.VDataGridView()
        Me.m_Bs材料 = New Mono.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.vvLabel備註 = New System.Windows.Forms.Label()
        Me.vvLabel1 = New System.Windows.Forms.Label()
        Me.料號DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.品名規格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vv單價Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vv單位Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vv基本價Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.vvPanel條件.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_Bs材料, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vvDgvA)
        Me.vBas最底層Panel.Controls.Add(Me.Panel6)
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1016, 696)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.vBtn取消)
        Me.Panel3.Controls.Add(Me.vBtn確定)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(792, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(222, 59)
        Me.Panel3.TabIndex = 363
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 59)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Label1"
        '
        'vBtn取消
        '
        Me.vBtn取消.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBtn取消.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn取消.Location = New System.Drawing.Point(125, 11)
        Me.vBtn取消.Name = "vBtn取消"
        Me.vBtn取消.Size = New System.Drawing.Size(86, 35)
        Me.vBtn取消.TabIndex = 2
        Me.vBtn取消.Text = "取消"
        Me.vBtn取消.UseVisualStyleBackColor = True
        '
        'vBtn確定
        '
        Me.vBtn確定.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBtn確定.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.vBtn確定.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn確定.Location = New System.Drawing.Point(20, 12)
        Me.vBtn確定.Name = "vBtn確定"
        Me.vBtn確定.Size = New System.Drawing.Size(86, 35)
        Me.vBtn確定.TabIndex = 1
        Me.vBtn確定.Text = "確定"
        Me.vBtn確定.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SpringGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vvPanel條件)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 61)
        Me.Panel1.TabIndex = 364
        '
        'vvPanel條件
        '
        Me.vvPanel條件.Controls.Add(Me.VicText品名規格)
        Me.vvPanel條件.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel條件.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel條件.Name = "vvPanel條件"
        Me.vvPanel條件.Size = New System.Drawing.Size(792, 59)
        Me.vvPanel條件.TabIndex = 364
        '
        'VicText品名規格
        '
        Me.VicText品名規格.Location = New System.Drawing.Point(113, 16)
        Me.VicText品名規格.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText品名規格.Modified = False
        Me.VicText品名規格.Name = "VicText品名規格"
        Me.VicText品名規格.Size = New System.Drawing.Size(567, 31)
        Me.VicText品名規格.TabIndex = 4
        Me.VicText品名規格.vvDefault = ""
        Me.VicText品名規格.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText品名規格.vvFormatString = ""
        Me.VicText品名規格.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText品名規格.vvMaskWidth = 269
        Me.VicText品名規格.vv允許符號 = ""
        Me.VicText品名規格.vv標題文字 = "搜尋品名:"
        Me.VicText品名規格.vv注釋文字 = "(含有)  請按[Enter]"
        Me.VicText品名規格.vv空白填值 = ""
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.料號DataGridViewTextBoxColumn, Me.品名規格DataGridViewTextBoxColumn, Me.vv單價Column, Me.vv單位Column, Me.vv基本價Column})
        Me.vvDgvA.DataSource = Me.m_Bs材料
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle3
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.Location = New System.Drawing.Point(0, 94)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersVisible = False
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(1016, 602)
        Me.vvDgvA.TabIndex = 365
        '
        'm_Bs材料
        '
        Me.m_Bs材料.DataSource = GetType(M1商品材料)
        Me.m_Bs材料.Sort = "料號"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.vvLabel備註)
        Me.Panel6.Controls.Add(Me.vvLabel1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 61)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1016, 33)
        Me.Panel6.TabIndex = 366
        '
        'vvLabel備註
        '
        Me.vvLabel備註.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_Bs材料, "備註", True))
        Me.vvLabel備註.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvLabel備註.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel備註.ForeColor = System.Drawing.Color.MediumBlue
        Me.vvLabel備註.Location = New System.Drawing.Point(60, 0)
        Me.vvLabel備註.Name = "vvLabel備註"
        Me.vvLabel備註.Size = New System.Drawing.Size(956, 33)
        Me.vvLabel備註.TabIndex = 6
        Me.vvLabel備註.Text = "注意的事項"
        Me.vvLabel備註.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vvLabel1
        '
        Me.vvLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel1.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel1.Name = "vvLabel1"
        Me.vvLabel1.Size = New System.Drawing.Size(60, 33)
        Me.vvLabel1.TabIndex = 5
        Me.vvLabel1.Text = "備註:"
        Me.vvLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '料號DataGridViewTextBoxColumn
        '
        Me.料號DataGridViewTextBoxColumn.DataPropertyName = "料號"
        Me.料號DataGridViewTextBoxColumn.HeaderText = "商品編號"
        Me.料號DataGridViewTextBoxColumn.Name = "料號DataGridViewTextBoxColumn"
        Me.料號DataGridViewTextBoxColumn.ReadOnly = True
        Me.料號DataGridViewTextBoxColumn.Width = 200
        '
        '品名規格DataGridViewTextBoxColumn
        '
        Me.品名規格DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.品名規格DataGridViewTextBoxColumn.DataPropertyName = "品名規格"
        Me.品名規格DataGridViewTextBoxColumn.HeaderText = "品名規格"
        Me.品名規格DataGridViewTextBoxColumn.Name = "品名規格DataGridViewTextBoxColumn"
        Me.品名規格DataGridViewTextBoxColumn.ReadOnly = True
        '
        'vv單價Column
        '
        Me.vv單價Column.DataPropertyName = "單價1"
        Me.vv單價Column.HeaderText = "單價"
        Me.vv單價Column.Name = "vv單價Column"
        Me.vv單價Column.ReadOnly = True
        '
        'vv單位Column
        '
        Me.vv單位Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.vv單位Column.DataPropertyName = "單位"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.vv單位Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.vv單位Column.HeaderText = "單位"
        Me.vv單位Column.Name = "vv單位Column"
        Me.vv單位Column.ReadOnly = True
        Me.vv單位Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vv單位Column.Width = 55
        '
        'vv基本價Column
        '
        Me.vv基本價Column.DataPropertyName = "基本價1"
        Me.vv基本價Column.HeaderText = "基本價"
        Me.vv基本價Column.Name = "vv基本價Column"
        Me.vv基本價Column.ReadOnly = True
        '
        'C10傳檔13指定材料Form
        '
        Me.CancelButton = Me.vBtn取消
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "A22採購指定商品Form"
        Me.Text = "請指定一項商品"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.vvPanel條件.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_Bs材料, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vBtn取消 As System.Windows.Forms.Button
    Friend WithEvents vBtn確定 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents vvPanel條件 As System.Windows.Forms.Panel
    Friend WithEvents VicText品名規格 As Vic.VicText
    Friend WithEvents m_Bs材料 As Mono.BindingSource
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents vvLabel備註 As System.Windows.Forms.Label
    Friend WithEvents vvLabel1 As System.Windows.Forms.Label
    Friend WithEvents 料號DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 品名規格DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vv單價Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vv單位Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vv基本價Column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
