Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統24輸入伺服器Form
    Inherits Vic.frm基底增修
#Region "Windows 窗體設計工具產生的程式碼"

    '表單覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows 窗體設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows 窗體設計工具所需的程序
    '可以使用 Windows 窗體設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.VicTextDATA = New Vic.VicText()
        Me.VicTextPASS = New Vic.VicText()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.Khaki
        Me.vBas襯底Panel.Controls.Add(Me.VicTextPASS)
        Me.vBas襯底Panel.Controls.Add(Me.VicTextDATA)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(631, 183)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Goldenrod
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 234)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(631, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.Gold
        Me.vBas標題Panel.Size = New System.Drawing.Size(631, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(495, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(362, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(229, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(631, 288)
        '
        'VicTextDATA
        '
        Me.VicTextDATA.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicTextDATA.Location = New System.Drawing.Point(78, 46)
        Me.VicTextDATA.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicTextDATA.Modified = False
        Me.VicTextDATA.Name = "VicTextDATA"
        Me.VicTextDATA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VicTextDATA.Size = New System.Drawing.Size(494, 35)
        Me.VicTextDATA.TabIndex = 0
        Me.VicTextDATA.vvDefault = ""
        Me.VicTextDATA.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicTextDATA.vvFormatString = ""
        Me.VicTextDATA.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicTextDATA.vvMaskWidth = 270
        Me.VicTextDATA.vv允許符號 = ""
        Me.VicTextDATA.vv標題文字 = "DATA="
        Me.VicTextDATA.vv注釋文字 = "(ServerName)"
        Me.VicTextDATA.vv空白填值 = ""
        '
        'VicTextPASS
        '
        Me.VicTextPASS.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicTextPASS.Location = New System.Drawing.Point(78, 99)
        Me.VicTextPASS.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicTextPASS.Modified = False
        Me.VicTextPASS.Name = "VicTextPASS"
        Me.VicTextPASS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VicTextPASS.Size = New System.Drawing.Size(494, 35)
        Me.VicTextPASS.TabIndex = 1
        Me.VicTextPASS.vvDefault = ""
        Me.VicTextPASS.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicTextPASS.vvFormatString = ""
        Me.VicTextPASS.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicTextPASS.vvMaskWidth = 270
        Me.VicTextPASS.vv允許符號 = ""
        Me.VicTextPASS.vv標題文字 = "PASS="
        Me.VicTextPASS.vv注釋文字 = "(PassWord)  "
        Me.VicTextPASS.vv空白填值 = ""
        '
        'A10系統24輸入伺服器Form
        '
        Me.ClientSize = New System.Drawing.Size(631, 288)
        Me.Name = "A10系統24輸入伺服器Form"
        Me.v1操作模式 = Vic.E0_操作模式.修改
        Me.v1標題文字 = "請輸入 SQL Server  連線資料"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents VicTextDATA As Vic.VicText
    Public WithEvents VicTextPASS As Vic.VicText
#End Region
End Class
