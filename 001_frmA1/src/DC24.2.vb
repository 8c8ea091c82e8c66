' Copies one process's paper cost rows from a source vendor code to a target vendor code,
' optionally clearing or overwriting the target's rows, and submits each change immediately.
Imports Vic

Partial Public Class DC24製程價目DataContext
    Inherits System.Data.Linq.DataContext

#Region "廠商版本"
    Private Sub subppCopy廠商成本_2(ByVal nn製程序號 As Integer, ByVal ss來源廠代 As String, ByVal ss目標廠代 As String, ByVal Iss刪除 As Boolean, ByVal Iss覆蓋 As Boolean)
        ' The paper serial numbers under this process limit every query below, so if none match,
        ' nothing is deleted or copied.
        Dim ar紙張序號 = (From r In Me.B3A紙張牌價
                      Where r.製程序號 = nn製程序號
                      Select r.紙張序號).ToArray
        ' Delete mode clears the target's matching rows first, so the loop below inserts rather
        ' than updates them.
        If Iss刪除 Then
            Dim ar = (From r In BXD紙張成本
                      Where r.廠商代號 = ss目標廠代 AndAlso ar紙張序號.Contains(r.紙張序號)
                      Select r).ToArray
            If ar.Count > 0 Then
                BXD紙張成本.DeleteAllOnSubmit(ar)
                SubmitChanges()
            End If
        End If
        Dim ar來源 = (From r In BXD紙張成本
                    Where r.廠商代號 = ss來源廠代 AndAlso ar紙張序號.Contains(r.紙張序號)
                    Select r).ToArray
        Dim src As DC24.BXD紙張成本
        For k As Integer = 0 To ar來源.Count - 1
            src = ar來源(k)
            ' New target rows copy the discount, price and remark. Overwrite updates only the
            ' discount, price and change date, and keeps the target's remark.
            Dim Mr = BXD紙張成本.FirstOrDefault(Function(r) r.廠商代號 = ss目標廠代 AndAlso r.紙張序號 = src.紙張序號)
            If Mr Is Nothing Then
                Mr = New DC24.BXD紙張成本
                With Mr
                    .折扣比 = src.折扣比
                    .紙張序號 = src.紙張序號
                    .異動日期 = Mai_現在時間.Date
                    .備註 = src.備註
                    .單價 = src.單價
                    .廠商代號 = ss目標廠代
                End With
                BXD紙張成本.InsertOnSubmit(Mr)
                SubmitChanges()
            ElseIf Iss覆蓋 Then
                With Mr
                    .折扣比 = src.折扣比
                    .異動日期 = Mai_現在時間.Date
                    .單價 = src.單價
                End With
                SubmitChanges()
            End If
        Next
    End Sub
#End Region
End Class
