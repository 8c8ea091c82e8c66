<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1143郵遞區號選單Form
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.bs郵遞區號 = New System.Windows.Forms.BindingSource(Me.components)
        Me.vvDgvA = New Vic.VDataGridView()
        Me.郵遞區號DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鄉鎮DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vBtn取消 = New System.Windows.Forms.Button()
        Me.vBtn確定 = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.vvListBoxA = New System.Windows.Forms.ListBox()
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.bs郵遞區號, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer1)
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(511, 688)
        '
        'bs郵遞區號
        '
        Me.bs郵遞區號.DataSource = GetType(frm.A1.DC11.X32郵遞區號鄉鎮)
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.郵遞區號DataGridViewTextBoxColumn, Me.鄉鎮DataGridViewTextBoxColumn})
        Me.vvDgvA.DataSource = Me.bs郵遞區號
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle13.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle13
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
        Me.vvDgvA.Size = New System.Drawing.Size(343, 626)
        Me.vvDgvA.TabIndex = 1
        '
        '郵遞區號DataGridViewTextBoxColumn
        '
        Me.郵遞區號DataGridViewTextBoxColumn.DataPropertyName = "郵遞區號"
        Me.郵遞區號DataGridViewTextBoxColumn.HeaderText = "郵遞區號"
        Me.郵遞區號DataGridViewTextBoxColumn.Name = "郵遞區號DataGridViewTextBoxColumn"
        Me.郵遞區號DataGridViewTextBoxColumn.ReadOnly = True
        Me.郵遞區號DataGridViewTextBoxColumn.Width = 120
        '
        '鄉鎮DataGridViewTextBoxColumn
        '
        Me.鄉鎮DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.鄉鎮DataGridViewTextBoxColumn.DataPropertyName = "鄉鎮"
        Me.鄉鎮DataGridViewTextBoxColumn.HeaderText = "市鄉鎮"
        Me.鄉鎮DataGridViewTextBoxColumn.Name = "鄉鎮DataGridViewTextBoxColumn"
        Me.鄉鎮DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vBtn取消)
        Me.Panel1.Controls.Add(Me.vBtn確定)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(511, 58)
        Me.Panel1.TabIndex = 2
        '
        'vBtn取消
        '
        Me.vBtn取消.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBtn取消.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn取消.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn取消.Location = New System.Drawing.Point(374, 8)
        Me.vBtn取消.Name = "vBtn取消"
        Me.vBtn取消.Size = New System.Drawing.Size(81, 41)
        Me.vBtn取消.TabIndex = 1
        Me.vBtn取消.Text = "取消"
        Me.vBtn取消.UseVisualStyleBackColor = True
        '
        'vBtn確定
        '
        Me.vBtn確定.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBtn確定.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.vBtn確定.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn確定.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn確定.Location = New System.Drawing.Point(260, 8)
        Me.vBtn確定.Margin = New System.Windows.Forms.Padding(3, 3, 6, 3)
        Me.vBtn確定.Name = "vBtn確定"
        Me.vBtn確定.Size = New System.Drawing.Size(81, 41)
        Me.vBtn確定.TabIndex = 0
        Me.vBtn確定.Text = "確定"
        Me.vBtn確定.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 58)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvListBoxA)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.vvDgvA)
        Me.SplitContainer1.Size = New System.Drawing.Size(511, 630)
        Me.SplitContainer1.SplitterDistance = 160
        Me.SplitContainer1.TabIndex = 3
        '
        'vvListBoxA
        '
        Me.vvListBoxA.BackColor = System.Drawing.Color.Gold
        Me.vvListBoxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvListBoxA.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvListBoxA.FormattingEnabled = True
        Me.vvListBoxA.ItemHeight = 27
        Me.vvListBoxA.Location = New System.Drawing.Point(0, 0)
        Me.vvListBoxA.Name = "vvListBoxA"
        Me.vvListBoxA.Size = New System.Drawing.Size(156, 625)
        Me.vvListBoxA.TabIndex = 0
        '
        'A1143郵遞區號選單Form
        '
        Me.ClientSize = New System.Drawing.Size(511, 688)
        Me.Name = "A1143郵遞區號選單Form"
        Me.Text = "請選擇一個郵遞區號"
        Me.vBas最底層Panel.ResumeLayout(False)
        CType(Me.bs郵遞區號, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents bs郵遞區號 As System.Windows.Forms.BindingSource
    Friend WithEvents 郵遞區號DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 鄉鎮DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vBtn取消 As System.Windows.Forms.Button
    Friend WithEvents vBtn確定 As System.Windows.Forms.Button
    Friend WithEvents vvListBoxA As System.Windows.Forms.ListBox
End Class
