''' <summary>
''' Shows one customer's shipment records for a chosen month in three grids, with extra charges in a
''' panel that hides itself when there are none. When the form is shown, it switches captions to
''' simplified Chinese if that option is on, sets the month picker to the current month, and runs
''' the load routine. The refresh button runs the same routine again. The routine formats the
''' columns, hides money columns when amounts are suppressed, and rebinds the shipment list through
''' the one data context this form holds.
''' </summary>
Public Class S02出貨記錄Form
    Inherits frm最底層傳檔

    Private Sub Form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Cursor.Current = Cursors.WaitCursor
        subp轉簡字Form出貨記錄()
        ' Day 1 is used so the picker holds only a month; the load routine reads it back as a
        ' year-month string.
        VicDate出貨年月.Value = New Date(Mai_現在時間.Year, Mai_現在時間.Month, 1)
        subp出貨紀錄INI()
        Cursor.Current = Cursors.Default
        ' This flag is set only after the first load has finished.
        vIs完成Shown = True
    End Sub
    Private Sub subp轉簡字Form出貨記錄()
        If Not T_是否_開啟簡体字 Then Exit Sub
        Text = " 出货记录 "
        vvLabelTit.Text = "出 货 记 录"
        VicDate出貨年月.vv標題文字 = "出货月份:"
        出貨單號DataGridViewTextBoxColumn1.HeaderText = "出货单号"
        出貨日期DataGridViewTextBoxColumn.HeaderText = "出货日期"
        送貨名稱DataGridViewTextBoxColumn.HeaderText = "送货方式"
        電話DataGridViewTextBoxColumn.HeaderText = "电话"
        貨號.HeaderText = "货号"
        vB數量Column.HeaderText = "数量"
        vB單價Column.HeaderText = "单价"
        vB金額Column.HeaderText = "金额"
        vB另計Column.HeaderText = "另计"
        項目DataGridViewTextBoxColumn.HeaderText = "项目"
        vC數量Column.HeaderText = "数量"
        單位DataGridViewTextBoxColumn.HeaderText = "单位"
        vC單價Column.HeaderText = "单价"
        vC金額Column.HeaderText = "金额"
    End Sub

    Private Sub subp出貨紀錄INI()
        Dim 月份年月 As String
        Cursor = Cursors.WaitCursor
        '-------------------------------------------------------------
        '--　初始 出貨紀錄
        Vic.Func.vSetFormat(vB數量Column, Vic.E_FormatString.數量)
        Vic.Func.vSetFormat(vC數量Column, Vic.E_FormatString.數量)
        ' When amounts are suppressed, the money columns are hidden and are not formatted at all.
        If T_不秀金額 Then
            vB單價Column.Visible = False
            vB金額Column.Visible = False
            vB另計Column.Visible = False
            vC單價Column.Visible = False
            vC金額Column.Visible = False
        Else
            Vic.Func.vSetFormat(vB單價Column, Vic.E_FormatString.金額)
            Vic.Func.vSetFormat(vB金額Column, Vic.E_FormatString.金額)
            Vic.Func.vSetFormat(vB另計Column, Vic.E_FormatString.金額)
            Vic.Func.vSetFormat(vC單價Column, Vic.E_FormatString.金額)
            Vic.Func.vSetFormat(vC金額Column, Vic.E_FormatString.金額)
        End If
        Rep_A1VB.Dgv_關閉排序(vvDgvVS1出貨)
        Rep_A1VB.Dgv_關閉排序(vvDgvVS2出貨)
        Rep_A1VB.Dgv_關閉排序(vvDgvVS3另計)

        月份年月 = VicDate出貨年月.vvGet年月()
        ' Only rows whose customer code matches and whose receivable month equals the picked month
        ' are shown, newest shipment number first.
        m_BsVS1出貨.DataSource = (From dr In m_Dc出貨紀錄.VS1出貨單
             Where dr.客戶代號 = T_客戶代號 AndAlso dr.應收月份 = 月份年月
             Order By dr.出貨單號 Descending
             Select dr)
        '--　初始 出貨紀錄
        '-------------------------------------------------------------
        Cursor = Cursors.Default
        ' An empty result gives a 100 Hz, 100 ms beep and no message.
        If m_BsVS1出貨.Count = 0 Then
            System.Console.Beep(100, 100)
        End If
    End Sub
    Private Sub Db另計費用BindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Db另計費用BindingSource.ListChanged
        ' Only a Reset changes the panel, so single adds or removals leave its collapsed state as
        ' it is.
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
            If Db另計費用BindingSource.Count = 0 Then
                SplitContainer2.Panel2Collapsed = True
            Else
                SplitContainer2.Panel2Collapsed = False
            End If
        End If
    End Sub
    Private Sub vvBtn重新整理出貨紀錄_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn重新整理出貨紀錄.Click
        subp出貨紀錄INI()
    End Sub
    ''' <summary>
    ''' A single context is created with the form and is reused by every refresh.
    ''' </summary>
    Dim m_Dc出貨紀錄 As New OK.DC訂單DataContext(Vic.VFunction.ConnString)
End Class
