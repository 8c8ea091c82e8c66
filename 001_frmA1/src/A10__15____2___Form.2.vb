' Draws a bar chart of up to 24 items on fixed designer labels, and prints or previews a
' screenshot of it. Each input string holds an amount, a name and a second value, separated by
' commas. The constructor pairs the label sets slot by slot and blanks them. When the form is
' first shown, subp劃長條圖 fills the slots from the end of the list and merges any overflow into one
' "其他" slot. It then scales both bar series to a shared pixel scale and labels the axis. The print
' and preview buttons capture the form's screen area and send that image to a landscape page.
Imports Pridania.Win.Forms6
Partial Public Class A10系統15統計圖_2_長條Form
    Inherits Vic.frm最底層

    ''' <summary>
    ''' Axis labels for the value scale (14 of them); their text is written at the end of subp劃長條圖.
    ''' </summary>
    Dim m_list級距 As New List(Of Label)
    Dim m_list名稱 As New List(Of Label)
    ''' <summary>
    ''' Main bars, one per slot; Tag holds the slot's amount, and Tag 0 marks a slot with no data.
    ''' </summary>
    Dim m_list金額 As New List(Of Label)
    Dim m_list比率 As New List(Of Label)
    ''' <summary>
    ''' Second bar series per slot; Tag holds the third comma field, and the bar is drawn on the
    ''' same scale as the main bars.
    ''' </summary>
    Dim m_list毛利 As New List(Of Label)
    ''' <summary>
    ''' Each string in ssLst金額與名稱 is read later as "amount,name,second value" (fields 0, 1, 2).
    ''' Because the lists are filled in designer order, index i in the name, amount, percent and
    ''' second-value lists always refers to the same slot.
    ''' </summary>
    Public Sub New(ByVal cTit As String, ByVal ssName1 As String, ByVal ssName2 As String, ByVal ssLst金額與名稱 As List(Of String))
        InitializeComponent()
        vvLabel標題.Text = cTit
        vvLabel欄位名稱1.Text = ssName1
        vvLabel欄位名稱2.Text = ssName2
        m_Lst金額與名稱 = ssLst金額與名稱

        m_list級距.Add(vvLabel金額00)
        m_list級距.Add(vvLabel金額01)
        m_list級距.Add(vvLabel金額02)
        m_list級距.Add(vvLabel金額03)
        m_list級距.Add(vvLabel金額04)
        m_list級距.Add(vvLabel金額05)
        m_list級距.Add(vvLabel金額06)
        m_list級距.Add(vvLabel金額07)
        m_list級距.Add(vvLabel金額08)
        m_list級距.Add(vvLabel金額09)
        m_list級距.Add(vvLabel金額10)
        m_list級距.Add(vvLabel金額11)
        m_list級距.Add(vvLabel金額12)
        m_list級距.Add(vvLabel金額13)

        m_list名稱.Add(vvLabel名稱00)
        m_list名稱.Add(vvLabel名稱01)
        m_list名稱.Add(vvLabel名稱02)
        m_list名稱.Add(vvLabel名稱03)
        m_list名稱.Add(vvLabel名稱04)
        m_list名稱.Add(vvLabel名稱05)
        m_list名稱.Add(vvLabel名稱06)
        m_list名稱.Add(vvLabel名稱07)
        m_list名稱.Add(vvLabel名稱08)
        m_list名稱.Add(vvLabel名稱09)
        m_list名稱.Add(vvLabel名稱10)
        m_list名稱.Add(vvLabel名稱11)
        m_list名稱.Add(vvLabel名稱12)
        m_list名稱.Add(vvLabel名稱13)
        m_list名稱.Add(vvLabel名稱14)
        m_list名稱.Add(vvLabel名稱15)
        m_list名稱.Add(vvLabel名稱16)
        m_list名稱.Add(vvLabel名稱17)
        m_list名稱.Add(vvLabel名稱18)
        m_list名稱.Add(vvLabel名稱19)
        m_list名稱.Add(vvLabel名稱20)
        m_list名稱.Add(vvLabel名稱21)
        m_list名稱.Add(vvLabel名稱22)
        m_list名稱.Add(vvLabel名稱23)

        m_list金額.Add(vvLabelG00)
        m_list金額.Add(vvLabelG01)
        m_list金額.Add(vvLabelG02)
        m_list金額.Add(vvLabelG03)
        m_list金額.Add(vvLabelG04)
        m_list金額.Add(vvLabelG05)
        m_list金額.Add(vvLabelG06)
        m_list金額.Add(vvLabelG07)
        m_list金額.Add(vvLabelG08)
        m_list金額.Add(vvLabelG09)
        m_list金額.Add(vvLabelG10)
        m_list金額.Add(vvLabelG11)
        m_list金額.Add(vvLabelG12)
        m_list金額.Add(vvLabelG13)
        m_list金額.Add(vvLabelG14)
        m_list金額.Add(vvLabelG15)
        m_list金額.Add(vvLabelG16)
        m_list金額.Add(vvLabelG17)
        m_list金額.Add(vvLabelG18)
        m_list金額.Add(vvLabelG19)
        m_list金額.Add(vvLabelG20)
        m_list金額.Add(vvLabelG21)
        m_list金額.Add(vvLabelG22)
        m_list金額.Add(vvLabelG23)

        m_list比率.Add(vvLabelP00)
        m_list比率.Add(vvLabelP01)
        m_list比率.Add(vvLabelP02)
        m_list比率.Add(vvLabelP03)
        m_list比率.Add(vvLabelP04)
        m_list比率.Add(vvLabelP05)
        m_list比率.Add(vvLabelP06)
        m_list比率.Add(vvLabelP07)
        m_list比率.Add(vvLabelP08)
        m_list比率.Add(vvLabelP09)
        m_list比率.Add(vvLabelP10)
        m_list比率.Add(vvLabelP11)
        m_list比率.Add(vvLabelP12)
        m_list比率.Add(vvLabelP13)
        m_list比率.Add(vvLabelP14)
        m_list比率.Add(vvLabelP15)
        m_list比率.Add(vvLabelP16)
        m_list比率.Add(vvLabelP17)
        m_list比率.Add(vvLabelP18)
        m_list比率.Add(vvLabelP19)
        m_list比率.Add(vvLabelP20)
        m_list比率.Add(vvLabelP21)
        m_list比率.Add(vvLabelP22)
        m_list比率.Add(vvLabelP23)

        m_list毛利.Add(vvLabelR00)
        m_list毛利.Add(vvLabelR01)
        m_list毛利.Add(vvLabelR02)
        m_list毛利.Add(vvLabelR03)
        m_list毛利.Add(vvLabelR04)
        m_list毛利.Add(vvLabelR05)
        m_list毛利.Add(vvLabelR06)
        m_list毛利.Add(vvLabelR07)
        m_list毛利.Add(vvLabelR08)
        m_list毛利.Add(vvLabelR09)
        m_list毛利.Add(vvLabelR10)
        m_list毛利.Add(vvLabelR11)
        m_list毛利.Add(vvLabelR12)
        m_list毛利.Add(vvLabelR13)
        m_list毛利.Add(vvLabelR14)
        m_list毛利.Add(vvLabelR15)
        m_list毛利.Add(vvLabelR16)
        m_list毛利.Add(vvLabelR17)
        m_list毛利.Add(vvLabelR18)
        m_list毛利.Add(vvLabelR19)
        m_list毛利.Add(vvLabelR20)
        m_list毛利.Add(vvLabelR21)
        m_list毛利.Add(vvLabelR22)
        m_list毛利.Add(vvLabelR23)

        ' The loop is bounded by the 24 name labels; the amount, percent and second-value lists
        ' must hold at least as many. Setting the amount Tag to 0 lets the drawing pass detect
        ' unused slots.
        For i00 As Integer = 0 To m_list名稱.Count - 1
            m_list名稱(i00).Text = ""
            m_list金額(i00).Visible = False
            m_list比率(i00).Visible = False
            m_list毛利(i00).Visible = False
            m_list金額(i00).Tag = 0
        Next
    End Sub

    ''' <summary>
    ''' The bars are laid out once, when the form is first displayed.
    ''' </summary>
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        subp劃長條圖()
    End Sub

    Private Sub vbtn離開_Click(sender As System.Object, e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub

    Private Sub subp劃長條圖()
        Dim Max0 As Long : Dim Max1 As Long : Dim l02 As Long
        Dim i00 As Integer : Dim i01 As Integer : Dim l0a As Long : Dim l03 As Long : Dim l0d As Long
        Dim Line0 As Integer = 507
        Dim info0 As String
        Dim QtyR As Long
        Dim Qty0 As Long
        Dim Qty1 As Long
        Dim pi0 As Integer
        Dim cnt0 As Integer = m_list名稱.Count
        Dim qtyX As Long = 0
        Dim qtyR0 As Long = 0
        ' Only the last 23 entries get slots of their own; entries 0 to Count-24 are summed into
        ' the "其他" slot. Example: 30 entries means slots 0–22 take entries 29 down to 7, and qtyX
        ' sums entries 0–6.
        If m_Lst金額與名稱.Count > cnt0 Then
            For I0 As Integer = 0 To m_Lst金額與名稱.Count - cnt0
                qtyX = qtyX + CLng(m_Lst金額與名稱(I0).Split(",")(0))
                qtyR0 = qtyR0 + CLng(m_Lst金額與名稱(I0).Split(",")(2))
            Next
        End If
        ' The grand total covers every entry, merged or not, so percentages are shares of the
        ' whole list.
        QtyR = 0
        For I0 As Integer = 0 To m_Lst金額與名稱.Count - 1
            QtyR = QtyR + CLng(m_Lst金額與名稱(I0).Split(",")(0))
        Next
        vvLabel總金額數字.Text = QtyR.ToString("#,0")
        ' With a zero total, it beeps and stops, and every bar stays hidden from the constructor's
        ' reset.
        If QtyR = 0 Then
            System.Console.Beep()
            Exit Sub
        End If
        Qty0 = 0
        info0 = ""
        Qty1 = 0
        i00 = 0
        ' Walking backwards puts the last list entry in slot 0. The loop stops either when the
        ' list runs out or at the final slot.
        For i1 As Integer = m_Lst金額與名稱.Count - 1 To 0 Step -1
            info0 = m_Lst金額與名稱(i1).Split(",")(1)
            Qty0 = m_Lst金額與名稱(i1).Split(",")(0)
            Qty1 = m_Lst金額與名稱(i1).Split(",")(2)
            ' The final slot shows "其他" only when there was overflow. With exactly 24 entries,
            ' qtyX is 0 and entry 0 is shown under its own name.
            If i00 = cnt0 - 1 Then
                If qtyX > 0 Then
                    m_list名稱(i00).Text = "其他"
                    m_list金額(i00).Tag = qtyX
                    m_list毛利(i00).Tag = qtyR0
                Else
                    m_list名稱(i00).Text = info0
                    m_list金額(i00).Tag = Qty0
                    m_list毛利(i00).Tag = Qty1
                End If
                m_list金額(i00).Visible = True
                m_list毛利(i00).Visible = True
                Exit For
            Else
                m_list名稱(i00).Text = info0
                m_list金額(i00).Tag = Qty0
                m_list金額(i00).Visible = True
                m_list毛利(i00).Tag = Qty1
                m_list毛利(i00).Visible = True
            End If
            i00 = i00 + 1
        Next
        Max0 = 0
        l02 = 0
        l03 = 0
        For i00 = 0 To m_list金額.Count - 1
            l02 = m_list金額(i00).Tag
            Max0 = Math.Max(l02, Max0)
        Next
        ' Max1 is the amount per pixel, so the largest bar comes out about 507 pixels tall.
        ' Example: a maximum of 100,000 gives 100000/507 ≈ 197.2, stored as 197. A maximum below
        ' 254 rounds to 0, and every bar height then becomes 0.
        Max1 = Max0 / Line0
        ''長條 色塊 : 高度 與間隔 , 公式為 : 100 %
        i00 = 15
        '' 資料 控制項 機制 : 空白上從 0 開始迴圈 , 高度 與間隔 , Me.Panel圖底.Height
        i01 = 0
        pi0 = 0
        l0a = 0
        l0d = 0
        l02 = 0
        l03 = 0
        For I0 As Integer = 0 To m_list金額.Count - 1
            l0a = m_list金額(I0).Tag
            If l0a > 0 Then
                ' Bar height is the amount divided by the amount per pixel; setting Y to the panel
                ' height minus that height keeps every bar standing on the panel's bottom edge.
                l02 = IIf(Max1 = 0, 0, l0a / Max1)
                With m_list金額(I0)
                    .Height = l02
                    .Location = New Point(.Location.X, vvPanel圖底.Height - l02)
                End With
                With m_list比率(I0)
                    .Visible = True
                    ' The share is rounded to a whole percent. Example: 30,000 of a 120,000 total
                    ' gives 25.
                    pi0 = l0a * 100 / QtyR
                    ' The last filled slot takes 100 minus the running sum instead, so the shown
                    ' percentages add up to 100 despite rounding. It relies on unused slots having
                    ' Tag 0.
                    If I0 = m_list金額.Count - 1 Then
                        pi0 = IIf(i01 >= 100, 0, 100 - i01)
                    ElseIf m_list金額(I0 + 1).Tag = 0 Then
                        pi0 = IIf(i01 >= 100, 0, 100 - i01)
                    End If
                    i01 = i01 + pi0
                    .Text = pi0.ToString & "%"
                    ' The percent label sits i00 (15) pixels above the top of its bar.
                    .Location = New Point(0, vvPanel圖底.Height - l02 - i00)
                End With
            Else
                m_list金額(I0).Visible = False
                m_list比率(I0).Visible = False
            End If
            l0d = m_list毛利(I0).Tag
            If l0d > 0 Then
                l03 = IIf(Max1 = 0, 0, l0d / Max1)
                With m_list毛利(I0)
                    .Height = l03
                    .Location = New Point(.Location.X, vvPanel圖底.Height - l03)
                End With
            Else
                m_list毛利(I0).Visible = False
            End If
        Next
        ' Each axis label shows the amount at i00 label-heights above the base. Example: Max1 197
        ' and label height 36 give 21,276 for index 3. PadLeft right-aligns the numbers.
        For i00 = 0 To m_list級距.Count - 1
            m_list級距(i00).Text = (Max1 * vvLabel金額00.Height * i00).ToString("#,0").PadLeft(11)
        Next
    End Sub

    Private Sub vvBtn列印_Click(sender As System.Object, e As System.EventArgs) Handles vvBtn列印.Click
        subp本劃面輸出(False)
    End Sub

    Private Sub vvBtn預覽_Click(sender As System.Object, e As System.EventArgs) Handles vvBtn預覽.Click
        subp本劃面輸出(True)
    End Sub

    ''' <summary>
    ''' The title is extended with the footer text only for the capture and is restored at the end,
    ''' whether or not anything prints.
    ''' </summary>
    Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
        Dim change0 As String = Me.Text
        Me.Text = Me.Text & "  ( " & Data_Module.Data_報表頁尾("列印:") & " )"
        ' The capture happens before the print dialog opens, so the dialog is not in the image.
        m_Image = subp截取本畫面()
        Dim result As DialogResult = Me.vvPrintDialogA.ShowDialog() '' 顯示列印對話視窗
        If result = DialogResult.OK Then
            Me.Refresh()
            Dim pd As New Printing.PrintDocument
            AddHandler pd.PrintPage, AddressOf subpDoc_PrintPage '' 建立可能列印的文字和繪圖方法
            pd.PrinterSettings = vvPrintDialogA.PrinterSettings
            ' Landscape is forced on the page whatever the dialog returned, to fit the wide form
            ' image.
            pd.PrinterSettings.DefaultPageSettings.Landscape = True
            If pd.PrinterSettings.IsValid Then   '' 準備好後列印
                If Iss預覽 Then
                    Dim view0 As New PrintPreviewDialog
                    view0.Document = pd
                    view0.ShowDialog()
                Else
                    pd.Print()
                End If
            Else
                MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
            End If
        End If
        Me.Text = change0
    End Sub

    ''' <summary>
    ''' CopyFromScreen copies the screen pixels at the form's position and size, so anything
    ''' covering the form at that moment is captured too.
    ''' </summary>
    Private Function subp截取本畫面() As Bitmap
        Dim graphics0 As Graphics = Me.CreateGraphics()
        Dim size0 As Size = Me.Size
        m_Image = New Bitmap(size0.Width, size0.Height, graphics0)
        Dim memoryGraphics As Graphics = Graphics.FromImage(m_Image)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, size0)
        Return m_Image
    End Function

    ''' <summary>
    ''' The whole page is the captured form image offset to 33,33. HasMorePages is left unset, so
    ''' output is one page.
    ''' </summary>
    Private Sub subpDoc_PrintPage(ByVal sender As Object, ByVal Events0 As Printing.PrintPageEventArgs)
        '' PrintPage事件,WHAT要印的東西都在這裡 This is where we do the printing.
        Events0.Graphics.DrawImage(m_Image, x:=33, y:=33)
    End Sub

End Class
