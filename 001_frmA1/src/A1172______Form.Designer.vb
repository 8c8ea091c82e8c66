<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1172增修假日日期Form
    Inherits Vic.frm最底層

    '窗體覆寫 Dispose 以清除元件清單。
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
        Me.vBas按鈕Panel = New System.Windows.Forms.Panel
        Me.vBas取消Button = New System.Windows.Forms.Button
        Me.vBas儲存Button = New System.Windows.Forms.Button
        Me.vBas標題Panel = New System.Windows.Forms.Panel
        Me.vBas標題Label = New System.Windows.Forms.Label
        Me.vBas襯底Panel = New System.Windows.Forms.Panel
        Me.vvChk工作日 = New System.Windows.Forms.CheckBox
        Me.VicDate假日日期 = New Vic.VicDate
        Me.VicText假日名稱 = New Vic.VicText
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
        Me.vBas最底層Panel.Size = New System.Drawing.Size(450, 283)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
        Me.vBas按鈕Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas按鈕Panel.Controls.Add(Me.vBas取消Button)
        Me.vBas按鈕Panel.Controls.Add(Me.vBas儲存Button)
        Me.vBas按鈕Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 229)
        Me.vBas按鈕Panel.Name = "vBas按鈕Panel"
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(450, 54)
        Me.vBas按鈕Panel.TabIndex = 0
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Location = New System.Drawing.Point(314, 8)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas取消Button.TabIndex = 1
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas儲存Button.Location = New System.Drawing.Point(181, 8)
        Me.vBas儲存Button.Name = "vBas儲存Button"
        Me.vBas儲存Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas儲存Button.TabIndex = 0
        Me.vBas儲存Button.Text = "儲 存"
        Me.vBas儲存Button.UseVisualStyleBackColor = True
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
        Me.vBas標題Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas標題Panel.Controls.Add(Me.vBas標題Label)
        Me.vBas標題Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.vBas標題Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Panel.Name = "vBas標題Panel"
        Me.vBas標題Panel.Size = New System.Drawing.Size(450, 51)
        Me.vBas標題Panel.TabIndex = 4
        '
        'vBas標題Label
        '
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(448, 49)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "新 增"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
        Me.vBas襯底Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas襯底Panel.Controls.Add(Me.vvChk工作日)
        Me.vBas襯底Panel.Controls.Add(Me.VicDate假日日期)
        Me.vBas襯底Panel.Controls.Add(Me.VicText假日名稱)
        Me.vBas襯底Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas襯底Panel.Location = New System.Drawing.Point(0, 51)
        Me.vBas襯底Panel.Name = "vBas襯底Panel"
        Me.vBas襯底Panel.Size = New System.Drawing.Size(450, 178)
        Me.vBas襯底Panel.TabIndex = 5
        '
        'vvChk工作日
        '
        Me.vvChk工作日.AutoSize = True
        Me.vvChk工作日.Location = New System.Drawing.Point(313, 51)
        Me.vvChk工作日.Name = "vvChk工作日"
        Me.vvChk工作日.Size = New System.Drawing.Size(91, 24)
        Me.vvChk工作日.TabIndex = 2
        Me.vvChk工作日.Text = "工作日"
        Me.vvChk工作日.UseVisualStyleBackColor = True
        '
        'VicDate假日日期
        '
        Me.VicDate假日日期.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicDate假日日期.Location = New System.Drawing.Point(44, 48)
        Me.VicDate假日日期.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicDate假日日期.Name = "VicDate假日日期"
        Me.VicDate假日日期.Size = New System.Drawing.Size(252, 31)
        Me.VicDate假日日期.TabIndex = 0
        Me.VicDate假日日期.Text = "2015/12/8"
        Me.VicDate假日日期.Value = New Date(2015, 12, 8, 0, 0, 0, 0)
        Me.VicDate假日日期.vvDefault = New Date(2015, 12, 1, 0, 0, 0, 0)
        Me.VicDate假日日期.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate假日日期.vvFormatString = ""
        Me.VicDate假日日期.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicDate假日日期.vvMaskWidth = 153
        Me.VicDate假日日期.vv標題文字 = "假日日期:"
        Me.VicDate假日日期.vv注釋文字 = ""
        Me.VicDate假日日期.vv空白填值 = ""
        '
        'VicText假日名稱
        '
        Me.VicText假日名稱.Location = New System.Drawing.Point(44, 98)
        Me.VicText假日名稱.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText假日名稱.MaxLength = 50
        Me.VicText假日名稱.Modified = False
        Me.VicText假日名稱.Name = "VicText假日名稱"
        Me.VicText假日名稱.Size = New System.Drawing.Size(360, 31)
        Me.VicText假日名稱.TabIndex = 1
        Me.VicText假日名稱.vvDefault = ""
        Me.VicText假日名稱.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText假日名稱.vvFormatString = ""
        Me.VicText假日名稱.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText假日名稱.vvMaskWidth = 261
        Me.VicText假日名稱.vv允許符號 = ""
        Me.VicText假日名稱.vv標題文字 = "假日名稱:"
        Me.VicText假日名稱.vv注釋文字 = ""
        Me.VicText假日名稱.vv空白填值 = ""
        '
        'A1172增修假日日期Form
        '
        Me.ClientSize = New System.Drawing.Size(450, 283)
        Me.Name = "A1172增修假日日期Form"
        Me.Text = "假日日期"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas標題Panel.ResumeLayout(False)
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas襯底Panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents vBas按鈕Panel As System.Windows.Forms.Panel
    Protected WithEvents vBas取消Button As System.Windows.Forms.Button
    Protected WithEvents vBas儲存Button As System.Windows.Forms.Button
    Protected Friend WithEvents vBas標題Panel As System.Windows.Forms.Panel
    Private WithEvents vBas標題Label As System.Windows.Forms.Label
    Protected Friend WithEvents vBas襯底Panel As System.Windows.Forms.Panel
    Friend WithEvents VicText假日名稱 As Vic.VicText
    Friend WithEvents VicDate假日日期 As Vic.VicDate
    Friend WithEvents vvChk工作日 As System.Windows.Forms.CheckBox
End Class
