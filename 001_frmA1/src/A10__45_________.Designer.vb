<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統45基底製程異動_多筆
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
        Me.bs異動紀錄 = New System.Windows.Forms.BindingSource(Me.components)
        Me.vvDgvA = New Vic.VDataGridView()
        Me.序DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvA時間Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.電腦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvA動作Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvA資料表 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvAKeyValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvA備註Coumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.bs異動紀錄, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vvDgvA)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1262, 676)
        '
        'bs異動紀錄
        '
        Me.bs異動紀錄.DataSource = GetType(frm.A1.DC22.異動紀錄)
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序DataGridViewTextBoxColumn, Me.vvA時間Column, Me.電腦, Me.vvA動作Column, Me.vvA資料表, Me.vvAKeyValue, Me.vvA備註Coumn})
        Me.vvDgvA.DataSource = Me.bs異動紀錄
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
        Me.vvDgvA.Size = New System.Drawing.Size(1262, 676)
        Me.vvDgvA.TabIndex = 1
        Me.vvDgvA.vRowHight = 26
        '
        '序DataGridViewTextBoxColumn
        '
        Me.序DataGridViewTextBoxColumn.DataPropertyName = "序"
        Me.序DataGridViewTextBoxColumn.HeaderText = "序"
        Me.序DataGridViewTextBoxColumn.Name = "序DataGridViewTextBoxColumn"
        Me.序DataGridViewTextBoxColumn.ReadOnly = True
        '
        'vvA時間Column
        '
        Me.vvA時間Column.DataPropertyName = "時間"
        Me.vvA時間Column.HeaderText = "时间"
        Me.vvA時間Column.Name = "vvA時間Column"
        Me.vvA時間Column.ReadOnly = True
        Me.vvA時間Column.Width = 180
        '
        '電腦
        '
        Me.電腦.DataPropertyName = "電腦"
        Me.電腦.HeaderText = "电脑"
        Me.電腦.Name = "電腦"
        Me.電腦.ReadOnly = True
        Me.電腦.Width = 120
        '
        'vvA動作Column
        '
        Me.vvA動作Column.DataPropertyName = "動作"
        Me.vvA動作Column.HeaderText = "动作"
        Me.vvA動作Column.Name = "vvA動作Column"
        Me.vvA動作Column.ReadOnly = True
        Me.vvA動作Column.Width = 76
        '
        'vvA資料表
        '
        Me.vvA資料表.DataPropertyName = "資料表S"
        Me.vvA資料表.HeaderText = "资料表"
        Me.vvA資料表.Name = "vvA資料表"
        Me.vvA資料表.ReadOnly = True
        Me.vvA資料表.Width = 140
        '
        'vvAKeyValue
        '
        Me.vvAKeyValue.DataPropertyName = "KeyValue"
        Me.vvAKeyValue.HeaderText = "KeyValue"
        Me.vvAKeyValue.Name = "vvAKeyValue"
        Me.vvAKeyValue.ReadOnly = True
        Me.vvAKeyValue.Width = 120
        '
        'vvA備註Coumn
        '
        Me.vvA備註Coumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.vvA備註Coumn.DataPropertyName = "備註"
        Me.vvA備註Coumn.HeaderText = "备注"
        Me.vvA備註Coumn.Name = "vvA備註Coumn"
        Me.vvA備註Coumn.ReadOnly = True
        '
        'A10系統45基底製程異動_多筆
        '
        Me.ClientSize = New System.Drawing.Size(1262, 676)
        Me.Name = "A10系統45基底製程異動_多筆"
        Me.Text = "异动纪录"
        Me.vBas最底層Panel.ResumeLayout(False)
        CType(Me.bs異動紀錄, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents bs異動紀錄 As System.Windows.Forms.BindingSource
    Friend WithEvents vvA使用者 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA姓名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 序DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA時間Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 電腦 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA動作Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA資料表 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvAKeyValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA備註Coumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
