<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統19秀出鎖定資料Form
    Inherits Pridania.frm最底層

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
        Me.vBas按鈕Panel = New System.Windows.Forms.Panel()
        Me.vBas取消Button = New System.Windows.Forms.Button()
        Me.vBas標題Panel = New System.Windows.Forms.Panel()
        Me.vBas標題Label = New System.Windows.Forms.Label()
        Me.vBas襯底Panel = New System.Windows.Forms.Panel()
        Me.PridaniaLabel操作項目 = New Pridania.PridaniaLabel()
        Me.PridaniaLabel使用電腦 = New Pridania.PridaniaLabel()
        Me.PridaniaLabel操作姓名 = New Pridania.PridaniaLabel()
        Me.vvTimerA = New System.Windows.Forms.Timer(Me.components)
        Me.vBas最底層Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas標題Panel.SuspendLayout()
        Me.vBas襯底Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vBas襯底Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas標題Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas按鈕Panel)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(545, 272)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Goldenrod
        Me.vBas按鈕Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas按鈕Panel.Controls.Add(Me.vBas取消Button)
        Me.vBas按鈕Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 218)
        Me.vBas按鈕Panel.Name = "vBas按鈕Panel"
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(545, 54)
        Me.vBas按鈕Panel.TabIndex = 0
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Location = New System.Drawing.Point(409, 8)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas取消Button.TabIndex = 1
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
        Me.vBas標題Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas標題Panel.Controls.Add(Me.vBas標題Label)
        Me.vBas標題Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.vBas標題Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Panel.Name = "vBas標題Panel"
        Me.vBas標題Panel.Size = New System.Drawing.Size(545, 51)
        Me.vBas標題Panel.TabIndex = 4
        '
        'vBas標題Label
        '
        Me.vBas標題Label.BackColor = System.Drawing.Color.Gold
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(543, 49)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "新 增"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.Khaki
        Me.vBas襯底Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas襯底Panel.Controls.Add(Me.PridaniaLabel操作項目)
        Me.vBas襯底Panel.Controls.Add(Me.PridaniaLabel使用電腦)
        Me.vBas襯底Panel.Controls.Add(Me.PridaniaLabel操作姓名)
        Me.vBas襯底Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas襯底Panel.Location = New System.Drawing.Point(0, 51)
        Me.vBas襯底Panel.Name = "vBas襯底Panel"
        Me.vBas襯底Panel.Size = New System.Drawing.Size(545, 167)
        Me.vBas襯底Panel.TabIndex = 5
        '
        'PridaniaLabel操作項目
        '
        Me.PridaniaLabel操作項目.Location = New System.Drawing.Point(20, 105)
        Me.PridaniaLabel操作項目.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.PridaniaLabel操作項目.Name = "PridaniaLabel操作項目"
        Me.PridaniaLabel操作項目.Size = New System.Drawing.Size(502, 31)
        Me.PridaniaLabel操作項目.TabIndex = 5
        Me.PridaniaLabel操作項目.TabStop = False
        Me.PridaniaLabel操作項目.vvDefault = ""
        Me.PridaniaLabel操作項目.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PridaniaLabel操作項目.vvFormatString = ""
        Me.PridaniaLabel操作項目.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.PridaniaLabel操作項目.vvMaskWidth = 403
        Me.PridaniaLabel操作項目.vv標題文字 = "操作項目:"
        Me.PridaniaLabel操作項目.vv注釋文字 = ""
        Me.PridaniaLabel操作項目.vv空白填值 = ""
        '
        'PridaniaLabel使用電腦
        '
        Me.PridaniaLabel使用電腦.Location = New System.Drawing.Point(20, 67)
        Me.PridaniaLabel使用電腦.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.PridaniaLabel使用電腦.Name = "PridaniaLabel使用電腦"
        Me.PridaniaLabel使用電腦.Size = New System.Drawing.Size(502, 31)
        Me.PridaniaLabel使用電腦.TabIndex = 4
        Me.PridaniaLabel使用電腦.TabStop = False
        Me.PridaniaLabel使用電腦.vvDefault = ""
        Me.PridaniaLabel使用電腦.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PridaniaLabel使用電腦.vvFormatString = ""
        Me.PridaniaLabel使用電腦.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.PridaniaLabel使用電腦.vvMaskWidth = 403
        Me.PridaniaLabel使用電腦.vv標題文字 = "使用電腦:"
        Me.PridaniaLabel使用電腦.vv注釋文字 = ""
        Me.PridaniaLabel使用電腦.vv空白填值 = ""
        '
        'PridaniaLabel操作姓名
        '
        Me.PridaniaLabel操作姓名.Location = New System.Drawing.Point(20, 29)
        Me.PridaniaLabel操作姓名.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.PridaniaLabel操作姓名.Name = "PridaniaLabel操作姓名"
        Me.PridaniaLabel操作姓名.Size = New System.Drawing.Size(502, 31)
        Me.PridaniaLabel操作姓名.TabIndex = 3
        Me.PridaniaLabel操作姓名.TabStop = False
        Me.PridaniaLabel操作姓名.vvDefault = ""
        Me.PridaniaLabel操作姓名.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PridaniaLabel操作姓名.vvFormatString = ""
        Me.PridaniaLabel操作姓名.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.PridaniaLabel操作姓名.vvMaskWidth = 403
        Me.PridaniaLabel操作姓名.vv標題文字 = "操作姓名:"
        Me.PridaniaLabel操作姓名.vv注釋文字 = ""
        Me.PridaniaLabel操作姓名.vv空白填值 = ""
        '
        'vvTimerA
        '
        Me.vvTimerA.Interval = 1000
        '
        'A10系統X99秀出鎖定資料Form
        '
        Me.ClientSize = New System.Drawing.Size(545, 272)
        Me.Name = "A10系統X99秀出鎖定資料Form"
        Me.Text = "資料 編輯中..."
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas標題Panel.ResumeLayout(False)
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents vBas按鈕Panel As System.Windows.Forms.Panel
    Protected WithEvents vBas取消Button As System.Windows.Forms.Button
    Protected Friend WithEvents vBas標題Panel As System.Windows.Forms.Panel
    Private WithEvents vBas標題Label As System.Windows.Forms.Label
    Protected Friend WithEvents vBas襯底Panel As System.Windows.Forms.Panel
    Friend WithEvents PridaniaLabel操作項目 As Pridania.PridaniaLabel
    Friend WithEvents PridaniaLabel使用電腦 As Pridania.PridaniaLabel
    Friend WithEvents PridaniaLabel操作姓名 As Pridania.PridaniaLabel
    Friend WithEvents vvTimerA As System.Windows.Forms.Timer
End Class
