' Shows a bar chart of amounts passed in as "amount,name" strings, and prints or previews a
' screenshot of it. The constructor stores the strings and collects the designer labels into
' parallel lists, one slot per index. When the form is shown, subp劃長條圖 fills the slots and sizes
' the bars, percentages and scale labels. The print buttons capture the form's screen area into
' m_Image, and the PrintPage handler draws that bitmap.
Imports System.Drawing.Printing

Partial Public Class A10系統15統計圖_1_長條Form
    Inherits Vic.frm最底層

    '首頁取得資料，帶入此
    Private m_list級距 As New List(Of Label)
    ''' <summary>
    ''' m_list名稱, m_list金額 and m_list比率 each hold 24 labels filled in the same order, so index k in
    ''' all three refers to one bar slot.
    ''' </summary>
    Private m_list名稱 As New List(Of Label)
    Private m_list金額 As New List(Of Label)
    Private m_list比率 As New List(Of Label)

    '---------------------------------------------------------------------------------------------------------------
    Public Sub New(ByVal cTit As String, ByVal ssLst金額與名稱 As List(Of String))
        MyBase.New()

        '此為 Windows Form 設計工具所需的呼叫。
        InitializeComponent()

        vvLabel標題.Text = cTit
        m_Lst金額與名稱 = ssLst金額與名稱

        ' The 14 scale labels along the axis are separate from the 24 bar slots and get their text
        ' at the end of subp劃長條圖.
        With m_list級距
            .Add(vvLabel金額00)
            .Add(vvLabel金額01)
            .Add(vvLabel金額02)
            .Add(vvLabel金額03)
            .Add(vvLabel金額04)
            .Add(vvLabel金額05)
            .Add(vvLabel金額06)
            .Add(vvLabel金額07)
            .Add(vvLabel金額08)
            .Add(vvLabel金額09)
            .Add(vvLabel金額10)
            .Add(vvLabel金額11)
            .Add(vvLabel金額12)
            .Add(vvLabel金額13)
        End With

        With m_list名稱
            .Add(vvLabel名稱00)
            .Add(vvLabel名稱01)
            .Add(vvLabel名稱02)
            .Add(vvLabel名稱03)
            .Add(vvLabel名稱04)
            .Add(vvLabel名稱05)
            .Add(vvLabel名稱06)
            .Add(vvLabel名稱07)
            .Add(vvLabel名稱08)
            .Add(vvLabel名稱09)
            .Add(vvLabel名稱10)
            .Add(vvLabel名稱11)
            .Add(vvLabel名稱12)
            .Add(vvLabel名稱13)
            .Add(vvLabel名稱14)
            .Add(vvLabel名稱15)
            .Add(vvLabel名稱16)
            .Add(vvLabel名稱17)
            .Add(vvLabel名稱18)
            .Add(vvLabel名稱19)
            .Add(vvLabel名稱20)
            .Add(vvLabel名稱21)
            .Add(vvLabel名稱22)
            .Add(vvLabel名稱23)
        End With

        With m_list金額
            .Add(vvLabelG00)
            .Add(vvLabelG01)
            .Add(vvLabelG02)
            .Add(vvLabelG03)
            .Add(vvLabelG04)
            .Add(vvLabelG05)
            .Add(vvLabelG06)
            .Add(vvLabelG07)
            .Add(vvLabelG08)
            .Add(vvLabelG09)
            .Add(vvLabelG10)
            .Add(vvLabelG11)
            .Add(vvLabelG12)
            .Add(vvLabelG13)
            .Add(vvLabelG14)
            .Add(vvLabelG15)
            .Add(vvLabelG16)
            .Add(vvLabelG17)
            .Add(vvLabelG18)
            .Add(vvLabelG19)
            .Add(vvLabelG20)
            .Add(vvLabelG21)
            .Add(vvLabelG22)
            .Add(vvLabelG23)
        End With

        With m_list比率
            .Add(vvLabelP00)
            .Add(vvLabelP01)
            .Add(vvLabelP02)
            .Add(vvLabelP03)
            .Add(vvLabelP04)
            .Add(vvLabelP05)
            .Add(vvLabelP06)
            .Add(vvLabelP07)
            .Add(vvLabelP08)
            .Add(vvLabelP09)
            .Add(vvLabelP10)
            .Add(vvLabelP11)
            .Add(vvLabelP12)
            .Add(vvLabelP13)
            .Add(vvLabelP14)
            .Add(vvLabelP15)
            .Add(vvLabelP16)
            .Add(vvLabelP17)
            .Add(vvLabelP18)
            .Add(vvLabelP19)
            .Add(vvLabelP20)
            .Add(vvLabelP21)
            .Add(vvLabelP22)
            .Add(vvLabelP23)
        End With

        ' Every slot starts empty, with Tag 0. Later code treats Tag 0 as an unused slot, both for
        ' the maximum and for finding the last filled bar.
        For kk As Integer = 0 To m_list名稱.Count - 1
            m_list名稱(kk).Text = ""
            m_list金額(kk).Visible = False
            m_list比率(kk).Visible = False
            m_list金額(kk).Tag = 0
        Next

    End Sub
    '---------------------------------------------------------------------------------------------------------------
    Private Sub Form_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        subp劃長條圖()
    End Sub
    '按離開
    Private Sub vbtn離開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    Private Sub subp劃長條圖()
        '標的上緣為五百零七........................................
        Dim ll上緣 As Integer = 507
        ' With more entries than slots, the first (Count - 24) entries are summed into ll其他. For
        ' example, 30 entries put indices 0 to 5 into that sum.
        Dim li可劃格數 As Integer = m_list名稱.Count
        Dim ll其他 As Int64 = 0
        If m_Lst金額與名稱.Count > li可劃格數 Then
            For k As Integer = 0 To m_Lst金額與名稱.Count - li可劃格數 - 1
                ll其他 += CLng(m_Lst金額與名稱(k).Split(",")(0))
            Next
        End If

        Dim ll總金額 As Int64 = 0
        For k As Integer = 0 To m_Lst金額與名稱.Count - 1
            ll總金額 += CLng(m_Lst金額與名稱(k).Split(",")(0))
        Next
        vvLabel總金額數字.Text = ll總金額.ToString("#,0")
        ' A zero total would make every percentage a division by zero, so the chart is left empty.
        If ll總金額 = 0 Then
            System.Console.Beep()
            Exit Sub
        End If

        Dim ll金額 As Int64 = 0
        Dim ls名稱 As String = ""
        Dim j As Integer = 0
        ' The entries are read from last to first, so the final entry fills slot 0. When the last
        ' slot is reached and ll其他 is above 0, that slot shows "其他" with the summed amount.
        For k As Integer = m_Lst金額與名稱.Count - 1 To 0 Step -1
            ls名稱 = m_Lst金額與名稱(k).Split(",")(1)
            ll金額 = m_Lst金額與名稱(k).Split(",")(0)

            If j = li可劃格數 - 1 Then
                If ll其他 > 0 Then
                    m_list名稱(j).Text = "其他"
                    m_list金額(j).Tag = ll其他
                    m_list金額(j).Visible = True
                    Exit For
                End If
                m_list名稱(j).Text = ls名稱
                m_list金額(j).Tag = ll金額
                m_list金額(j).Visible = True
                Exit For
            End If

            m_list名稱(j).Text = ls名稱
            m_list金額(j).Tag = ll金額
            m_list金額(j).Visible = True

            j += 1

        Next

        ' Unused slots keep Tag 0, so the maximum comes only from filled slots.
        Dim ll劃格最大值 As Int64 = 0
        Dim ll格值 As Int64 = 0
        For k As Integer = 0 To m_list金額.Count - 1
            ll格值 = m_list金額(k).Tag
            ll劃格最大值 = Math.Max(ll格值, ll劃格最大值)
        Next
        '計算每每Cm代表的金額數
        Dim ll每Cm的金額數 As Int64 = ll劃格最大值 / ll上緣
        'Label 內Text 的高度
        Dim li字體偏移Y As Integer = 15
        Dim lj As Integer = 0
        Dim li百分率 As Integer = 0
        Dim ll每格代表的金額數 As Int64 = 0

        ' Each bar's height is its amount divided by the amount per pixel, and the bar is placed
        ' so its bottom sits on the panel's bottom edge. If the per-pixel value rounded to 0
        ' because the maximum was under about 254, the bar gets height 0.
        For k As Integer = 0 To m_list金額.Count - 1

            ll每格代表的金額數 = m_list金額(k).Tag
            If ll每格代表的金額數 > 0 Then
                'LabelB 高度 ll每格代表的金額數 * 計算出對應長條圖中的高度
                Dim ll格高度 As Int64 = IIf(ll每Cm的金額數 = 0, 0, ll每格代表的金額數 / ll每Cm的金額數)
                m_list金額(k).Height = ll格高度
                m_list金額(k).Location = New Point(m_list金額(k).Location.X, vvPanel圖底.Height - ll格高度)

                Dim lal比率 As Label = m_list比率(k)
                lal比率.Visible = True
                ' The percentage is rounded to an Integer. The last filled slot, found because the
                ' next slot's Tag is 0 or because it is slot 23, takes 100 minus the running sum,
                ' so the shown values add to 100. For example, 1, 1, 1 gives 33, 33, 34.
                li百分率 = (ll每格代表的金額數 * 100) / ll總金額

                If k = m_list金額.Count - 1 Then
                    li百分率 = IIf(lj >= 100, 0, 100 - lj)
                Else
                    If m_list金額(k + 1).Tag = 0 Then
                        li百分率 = IIf(lj >= 100, 0, 100 - lj)
                    End If
                End If
                lj += li百分率
                lal比率.Text = li百分率.ToString & "%"
                ' The percentage label sits li字體偏移Y (15) pixels above the top of its bar.
                lal比率.Location = New Point(0, vvPanel圖底.Height - ll格高度 - li字體偏移Y)
            End If
        Next

        For k As Integer = 0 To m_list級距.Count - 1
            ' Scale label k shows the amount at k label-heights above the base. For example, 2000
            ' per pixel with a label height of 36 gives 0, 72,000, 144,000 and so on.
            m_list級距(k).Text = (ll每Cm的金額數 * vvLabel金額00.Height * k).ToString("#,0").PadLeft(11)

        Next
    End Sub

#Region " 印出"

    Private Sub vvBtn列印_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn列印.Click
        subp本劃面輸出(False)
    End Sub

    Private Sub vvBtn預覽_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn預覽.Click
        subp本劃面輸出(True)
    End Sub

    'Iss預覽為True時，顯示"列印預覽視窗"。Iss預覽為False時，直接列印。
    Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
        ' The caption gets the print footer text only while the screenshot is taken, and it is
        ' restored at the end on every path.
        Dim ls原文字 As String = MyBase.Text
        MyBase.Text = MyBase.Text & "  ( " & Data_報表頁尾("列印:") & " )"

        ' The capture happens before the print dialog opens, so the dialog does not appear in the
        ' image.
        m_Image = subp截取本畫面()
        Dim lo As DialogResult = vvPrintDialogA.ShowDialog
        If lo = Windows.Forms.DialogResult.OK Then
            Me.Refresh()

            Dim lpd As New PrintDocument
            AddHandler lpd.PrintPage, AddressOf subpDoc_PrintPage

            Dim ldoT As PrinterSettings = vvPrintDialogA.PrinterSettings
            lpd.PrinterSettings = ldoT
            ' Landscape is set on the settings chosen in the dialog, so it applies to both preview
            ' and printing.
            lpd.PrinterSettings.DefaultPageSettings.Landscape = True

            If lpd.PrinterSettings.IsValid Then
                If Iss預覽 Then
                    '顯示"列印預覽視窗"
                    Dim ll列印預覽 As New PrintPreviewDialog
                    ll列印預覽.Document = lpd
                    ll列印預覽.ShowDialog()
                Else
                    '直接列印
                    lpd.Print()
                End If
            Else
                MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
            End If
        End If
        MyBase.Text = ls原文字
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    Private Function subp截取本畫面() As Bitmap
        Dim g As Graphics
        Dim sz As Size

        ' The form's Graphics only supplies the bitmap's resolution. The pixels are then copied
        ' from the screen at the form's outer location and size, so the borders and anything
        ' covering the form are included.
        g = Me.CreateGraphics
        sz = Me.Size
        m_Image = New Bitmap(sz.Width, sz.Height, g)
        g = Graphics.FromImage(m_Image)
        g.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, sz)
        '回傳截取畫面
        Return m_Image
    End Function
    '---------------------------------------------------------------------------------------------------------------
    Private Sub subpDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The whole image is drawn once at offset 33,33 in the page's default units. HasMorePages
        ' is never set, so the output is one page.
        e.Graphics.DrawImage(m_Image, 33, 33)
    End Sub
#End Region

End Class
