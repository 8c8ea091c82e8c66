' Copies the cost-tier rows (BXC成本級數) of every price entry under one process from a source vendor
' code to a target vendor code. The process's price serials are collected first, by the table the
' pricing formula selects. Depending on the flags, the target's existing tiers for those serials
' are deleted first, and tiers already present are either left alone or overwritten.
Partial Public Class DC24製程價目DataContext
    Inherits System.Data.Linq.DataContext

    Private Sub subppCopy廠商成本_0134(ByVal nn製程序號 As Integer, ByVal ss來源廠代 As String, ByVal ss目標廠代 As String, _
                                       ByVal ee計價公式 As Vic.E2_計價公式, ByVal Iss刪除 As Boolean, ByVal Iss覆蓋 As Boolean)
        Dim r As DC24.BXC成本級數
        Dim pp來源 As DC24.BXC成本級數

        ' Starts empty, so for _03份數累計 no serials are found and the method deletes and copies
        ' nothing.
        Dim nn價目序號() As Integer = New Integer() {}
        Select Case ee計價公式
            Case Vic.E2_計價公式._01一般牌價 : nn價目序號 = (From i As DC24.B1A一般牌價 In Me.B1A一般牌價 Where i.製程序號 = nn製程序號 Select i.一般序號).ToArray
            Case Vic.E2_計價公式._02面積牌價 : nn價目序號 = (From i As DC24.B2A面積牌價 In Me.B2A面積牌價 Where i.製程序號 = nn製程序號 Select i.面積序號).ToArray
            Case Vic.E2_計價公式._03份數累計
            Case Vic.E2_計價公式._04印刷牌價 : nn價目序號 = (From i As DC24.B4A印刷牌價 In Me.B4A印刷牌價 Where i.製程序號 = nn製程序號 Select i.印刷序號).ToArray
            Case Vic.E2_計價公式._05裝訂牌價 : nn價目序號 = (From i As DC24.B5A裝訂牌價 In Me.B5A裝訂牌價 Where i.製程序號 = nn製程序號 Select i.裝訂序號).ToArray
        End Select

        ' The deletion is submitted before the source rows are read. So if the source and target
        ' codes are equal, the source rows are deleted too and nothing is copied.
        If Iss刪除 Then
            Dim rr() As DC24.BXC成本級數 = (From i As DC24.BXC成本級數 In _
                                            Me.BXC成本級數 Where i.廠商代號 = ss目標廠代 AndAlso nn價目序號.Contains(i.價目序號) _
                                            Select i).ToArray

            If rr.Count > 0 Then
                Me.BXC成本級數.DeleteAllOnSubmit(rr)
                Me.SubmitChanges()
            End If
        End If

        Dim ps() As DC24.BXC成本級數 = _
            (From i As DC24.BXC成本級數 In Me.BXC成本級數 Where i.廠商代號 = ss來源廠代 AndAlso nn價目序號.Contains(i.價目序號) Select i).ToArray
        Dim n As Integer = 0
        For n = 0 To ps.Count - 1
            pp來源 = ps(n)
            ' A tier matches on vendor, price serial and start quantity. For example, source tier
            ' 7/100 matches only the target's tier 7/100.
            r = Me.BXC成本級數.FirstOrDefault(Function(i) _
                                                  i.廠商代號 = ss目標廠代 AndAlso _
                                                  i.價目序號 = pp來源.價目序號 AndAlso _
                                                  i.起始數量 = pp來源.起始數量)

            If r Is Nothing Then
                r = New DC24.BXC成本級數
                With r
                    .成本價 = pp來源.成本價 : .底價 = pp來源.底價
                    .起始數量 = pp來源.起始數量 : .基本面積 = pp來源.基本面積
                    .基本量 = pp來源.基本量 : .基本價 = pp來源.基本價
                    ' Only the date part of the current time is stored.
                    .異動日期 = Vic.Mai_Module.Mai_現在時間().Date
                    .價目序號 = pp來源.價目序號 : .廠商代號 = ss目標廠代
                End With
                ' Submitting each insert at once lets a later source row with the same key find
                ' this row and take the overwrite path.
                Me.BXC成本級數.InsertOnSubmit(r)
                Me.SubmitChanges()

            ElseIf Iss覆蓋 Then
                ' Key fields and 起始數量 are kept because they already match. Without the overwrite
                ' flag, an existing tier is left unchanged.
                With r
                    .成本價 = pp來源.成本價 : .底價 = pp來源.底價
                    .基本面積 = pp來源.基本面積
                    .基本量 = pp來源.基本量 : .基本價 = pp來源.基本價
                    .異動日期 = Vic.Mai_Module.Mai_現在時間().Date
                End With
                Me.SubmitChanges()
            End If
        Next n
    End Sub
End Class
