' Lists the current customer's transfer records (OT傳檔) for one chosen day, newest first, and shows
' the order description linked to the selected row. On Shown it switches captions to simplified
' Chinese when enabled, selects "today", then formats the grid columns and fills it. The radio
' buttons and the date picker both set the day and end in vFillByDate, which rebinds m_Bs傳檔 and
' refreshes the description.
Option Explicit On 

Imports OK.A3訂單
Imports Vic.Vfunction
Imports Vic.Func
Imports Vic.VControl
Imports A1VB.Rep_A1VB

Public Class S03傳檔記錄Form
    Dim m_Dc傳擋紀錄 As New OK.DC訂單DataContext(Vic.VFunction.ConnString)
    Private Sub Form_Shown(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles Me.Shown
        Cursor.Current = Cursors.WaitCursor
        Call subp轉簡字Form傳擋紀錄()
        ' Checking this fires vvRb_CheckedChanged, which sets the date and fills the grid before
        ' the column formats below are applied.
        vvRb今天.Checked = True
        Call subp傳檔紀錄INI()
        Cursor.Current = Cursors.Default
        vIs完成Shown = True

    End Sub
    Private Sub subp轉簡字Form傳擋紀錄()
        If T_是否_開啟簡体字 = False Then Exit Sub
        Me.Text = " 传档纪录 "
        vvLabelTit.Text = "传 档 纪 录"
        日期DataGridViewTextBoxColumn.HeaderText = "时间"
        檔名DataGridViewTextBoxColumn.HeaderText = "档名"
        狀態DataGridViewTextBoxColumn.HeaderText = "状态"
        VicRich備註.vv標題文字 = "备注:"
        VicRich訂單說明.vv標題文字 = "订单说明:"

    End Sub
    Private Sub subp傳檔紀錄INI()
        vSetFormat(日期DataGridViewTextBoxColumn, _
                   Vic.E_FormatString.日期時間時秒)
        vSetFormat(狀態DataGridViewTextBoxColumn, GetType(OK.E1_傳檔狀態))
        vFillByDate()
    End Sub

    Private Sub vvRb_CheckedChanged(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles vvRb今天.CheckedChanged, _
                                    vvRb昨天.CheckedChanged, _
                                    vvRb前天.CheckedChanged, _
                                    vvRb指定日期.CheckedChanged
        Dim rb As RadioButton = sender
        ' The button being unchecked also raises CheckedChanged; skipping it keeps this to one
        ' fill per switch.
        If rb.Checked = False Then Exit Sub

        If rb Is vvRb今天 Then
            VicDate日期.Value = Mai_現在時間()

        ElseIf rb Is vvRb昨天 Then
            VicDate日期.Value = Mai_現在時間.AddDays(-1)

        ElseIf rb Is vvRb前天 Then
            VicDate日期.Value = Mai_現在時間.AddDays(-2)

        End If

        ' For vvRb指定日期 the picker keeps whatever date it already has.
        Call vFillByDate()


    End Sub

    Private Sub VicDate日期_vvValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VicDate日期.ValueChanged
        ' Only user edits count, so the date set by the radio handler does not start a second
        ' fill.
        If VicDate日期.Focused = False Then Exit Sub
        If vvRb指定日期.Checked = False Then
            vvRb指定日期.PerformClick()
        Else
            Call vFillByDate()
        End If
    End Sub

    Private Sub vFillByDate()
        ' The time part is dropped so that records at any time on that day match.
        Dim dd As Date = VicDate日期.Value.Value.Date
        Me.Cursor = Cursors.WaitCursor
        Dim seltDr = From dr In m_Dc傳擋紀錄.OT傳檔 _
                     Where dr.日期.Date = dd _
                     AndAlso dr.客戶代號 = T_客戶代號 _
                     Order By dr.日期 Descending _
                     Select dr

        m_Bs傳檔.DataSource = seltDr
        ' Refreshes the description for the first row, or clears it when the result is empty.
        Call m_Bs傳檔_PositionChanged(Me, New EventArgs)
        Call Dgv_更新自動折行(vvDgv傳擋紀錄, 30)
        Me.Cursor = Cursors.Default
        If m_Bs傳檔.Count = 0 Then Console.Beep(100, 100)
    End Sub

    Private Sub m_Bs傳檔_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Bs傳檔.PositionChanged
        If m_Bs傳檔.Current Is Nothing Then
            VicRich訂單說明.Text = ""
            Exit Sub
        End If
        Dim dr As OT傳檔 = m_Bs傳檔.Current
        ' When no linked order is found, the description is cleared.
        Dim pp As PP合版 = dr.ToPP合版
        If pp Is Nothing Then
            VicRich訂單說明.Text = ""

        Else
            VicRich訂單說明.Text = pp.說明

        End If
    End Sub

    Private Sub vvBtn重新整理傳檔紀錄_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn重新整理傳檔紀錄.Click
        Call subp傳檔紀錄INI()
    End Sub
End Class
