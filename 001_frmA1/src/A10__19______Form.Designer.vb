<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統19秀出異動記錄Form
    Inherits Vic.frm基底增修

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
        Me.VicLabel操作項目 = New Vic.VicLabel()
        Me.VicLabel使用電腦 = New Vic.VicLabel()
        Me.VicLabel操作姓名 = New Vic.VicLabel()
        Me.VicLabel異動時間 = New Vic.VicLabel()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel異動時間)
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel操作項目)
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel使用電腦)
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel操作姓名)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(512, 195)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 246)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(512, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
        Me.vBas標題Panel.Size = New System.Drawing.Size(512, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(376, 8)
        Me.vBas取消Button.Text = "關 閉"
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(243, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(110, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(512, 300)
        '
        'VicLabel操作項目
        '
        Me.VicLabel操作項目.Location = New System.Drawing.Point(20, 138)
        Me.VicLabel操作項目.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel操作項目.Name = "VicLabel操作項目"
        Me.VicLabel操作項目.Size = New System.Drawing.Size(466, 31)
        Me.VicLabel操作項目.TabIndex = 5
        Me.VicLabel操作項目.TabStop = False
        Me.VicLabel操作項目.vvDefault = ""
        Me.VicLabel操作項目.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel操作項目.vvFormatString = ""
        Me.VicLabel操作項目.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel操作項目.vvMaskWidth = 407
        Me.VicLabel操作項目.vv標題文字 = "備註:"
        Me.VicLabel操作項目.vv注釋文字 = ""
        Me.VicLabel操作項目.vv空白填值 = ""
        '
        'VicLabel使用電腦
        '
        Me.VicLabel使用電腦.Location = New System.Drawing.Point(20, 100)
        Me.VicLabel使用電腦.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel使用電腦.Name = "VicLabel使用電腦"
        Me.VicLabel使用電腦.Size = New System.Drawing.Size(466, 31)
        Me.VicLabel使用電腦.TabIndex = 4
        Me.VicLabel使用電腦.TabStop = False
        Me.VicLabel使用電腦.vvDefault = ""
        Me.VicLabel使用電腦.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel使用電腦.vvFormatString = ""
        Me.VicLabel使用電腦.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel使用電腦.vvMaskWidth = 407
        Me.VicLabel使用電腦.vv標題文字 = "電腦:"
        Me.VicLabel使用電腦.vv注釋文字 = ""
        Me.VicLabel使用電腦.vv空白填值 = ""
        '
        'VicLabel操作姓名
        '
        Me.VicLabel操作姓名.Location = New System.Drawing.Point(20, 62)
        Me.VicLabel操作姓名.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel操作姓名.Name = "VicLabel操作姓名"
        Me.VicLabel操作姓名.Size = New System.Drawing.Size(466, 31)
        Me.VicLabel操作姓名.TabIndex = 3
        Me.VicLabel操作姓名.TabStop = False
        Me.VicLabel操作姓名.vvDefault = ""
        Me.VicLabel操作姓名.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel操作姓名.vvFormatString = ""
        Me.VicLabel操作姓名.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel操作姓名.vvMaskWidth = 407
        Me.VicLabel操作姓名.vv標題文字 = "姓名:"
        Me.VicLabel操作姓名.vv注釋文字 = ""
        Me.VicLabel操作姓名.vv空白填值 = ""
        '
        'VicLabel異動時間
        '
        Me.VicLabel異動時間.Location = New System.Drawing.Point(20, 24)
        Me.VicLabel異動時間.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel異動時間.Name = "VicLabel異動時間"
        Me.VicLabel異動時間.Size = New System.Drawing.Size(466, 31)
        Me.VicLabel異動時間.TabIndex = 6
        Me.VicLabel異動時間.TabStop = False
        Me.VicLabel異動時間.vvDefault = ""
        Me.VicLabel異動時間.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel異動時間.vvFormatString = ""
        Me.VicLabel異動時間.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel異動時間.vvMaskWidth = 407
        Me.VicLabel異動時間.vv標題文字 = "時間:"
        Me.VicLabel異動時間.vv注釋文字 = ""
        Me.VicLabel異動時間.vv空白填值 = ""
        '
        'frm基底製程異動C
        '
        Me.ClientSize = New System.Drawing.Size(512, 300)
        Me.Name = "frm基底製程異動C"
        Me.Text = " 資料 異動記錄"
        Me.v1操作模式 = Vic.E0_操作模式.檢視模式
        Me.v1標題文字 = "顯 示"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VicLabel操作項目 As Vic.VicLabel
    Friend WithEvents VicLabel使用電腦 As Vic.VicLabel
    Friend WithEvents VicLabel操作姓名 As Vic.VicLabel
    Friend WithEvents VicLabel異動時間 As Vic.VicLabel

End Class
