' Adds copy operations to the LINQ to SQL price-list data context. Copy印刷 copies one print price
' row to another paper thickness and print spec within the same process. It then replaces the
' target's tier rows in BYC牌價級數 with copies of the source's tiers. Copy廠商成本 reads the process's
' pricing formula and passes the vendor-cost copy to one of two routines.
Imports System.Data.Linq.Mapping
Imports Vic
Imports frm.A1.DC24

#Region " 製程價目、比價 "

Partial Public Class DC24製程價目DataContext

#Region " 紙張 "


#End Region

#Region " 印刷 "

    ''' <summary>
    ''' 印刷底價複製：來源 -> 目標
    ''' </summary>
    ''' <param name="nn來源製程序號">來源製程項目</param>
    ''' <param name="nn來源紙張厚薄">來源規格：紙張厚薄</param>
    ''' <param name="ss來源付印規格">來源規格：付印規格</param>
    ''' <param name="nn目標紙張厚薄">目標規格：紙張厚薄</param>
    ''' <param name="ss目標付印規格">目標規格：付印規格</param>
    Public Function Copy印刷(nn來源製程序號 As Integer,
                         nn來源紙張厚薄 As Byte, ss來源付印規格 As String,
                         nn目標紙張厚薄 As Byte, ss目標付印規格 As String) As Boolean

        Dim 來源製程序號 As Integer = nn來源製程序號
        Dim 來源付印規格 As String = ss來源付印規格
        Dim 目標付印規格 As String = ss目標付印規格

        Dim 來源紙張厚薄 As Byte = nn來源紙張厚薄
        Dim 目標紙張厚薄 As Byte = nn目標紙張厚薄

        ' The copy is refused only when both thickness and print spec match. A target that differs
        ' in just one of them is accepted.
        If 來源紙張厚薄 = 目標紙張厚薄 AndAlso
           來源付印規格 = 目標付印規格 Then

            Throw New ArgumentNullException("紙張厚薄、付印規格", "資料來源與目的不可完全相同")
        End If

        '#檢查：來源是否存在
        Dim r1 = (From r In B4A印刷牌價
                  Where r.製程序號 = 來源製程序號 AndAlso
                        r.紙張厚薄 = 來源紙張厚薄 AndAlso
                        r.付印規格 = 來源付印規格
                ).FirstOrDefault

        ' The source row must exist. If several rows share the same key, FirstOrDefault takes the
        ' first one.
        If r1 Is Nothing Then Throw New ArgumentNullException("紙張厚薄、付印規格", "不存在...")

        Dim 來源印刷序號 = r1.印刷序號

        ' Any failure is rethrown with the original exception as the inner exception. Changes
        ' already submitted by earlier SubmitChanges calls are not undone here.
        Try
            Dim r2 = (From r In B4A印刷牌價
                      Where r.製程序號 = 來源製程序號 AndAlso
                            r.紙張厚薄 = 目標紙張厚薄 AndAlso
                            r.付印規格 = 目標付印規格
                    ).FirstOrDefault
            ' If the target row is missing, it is created under the source's process number. If it
            ' exists, its four price fields are overwritten.
            If r2 Is Nothing Then
                r2 = New B4A印刷牌價 With {
                            .製程序號 = 來源製程序號,
                            .紙張厚薄 = 目標紙張厚薄,
                            .付印規格 = 目標付印規格
                            }
                Me.B4A印刷牌價.InsertOnSubmit(r2)
            End If

            r2.每令售價 = r1.每令售價
            r2.底價 = r1.底價
            r2.計價基數 = r1.計價基數
            r2.基本量 = r1.基本量

            ' The row is submitted before 印刷序號 is read. For a newly inserted row, that key only
            ' has a value after submit.
            Me.SubmitChanges()

            Dim 目標印刷序號 = r2.印刷序號


            '#複製：牌價、外包（刪→增）-------------------------------------------------------
            Dim r3() = (From r In Me.BYC牌價級數
                        Where r.價目序號 = 來源印刷序號
                        Select r).ToArray

            '刪除原先資料
            Dim r4() = (From r In Me.BYC牌價級數
                        Where r.價目序號 = 目標印刷序號
                        Select r).ToArray
            ' The target's old tiers are deleted first, so the target ends with exactly the
            ' source's tiers. It ends with none if the source has none.
            If r4.Count > 0 Then
                Me.BYC牌價級數.DeleteAllOnSubmit(r4)
                Me.SubmitChanges()
            End If

            '複製：來源 -> 目標
            If r3.Count > 0 Then
                ' Each copied tier is submitted on its own, one SubmitChanges per row.
                For i As Integer = 0 To r3.Count - 1
                    Dim r5 = r3(i)
                    Dim r6 = New BYC牌價級數
                    r6.底價 = r5.底價
                    r6.金額 = r5.金額
                    r6.起始數量 = r5.起始數量
                    r6.牌價等級 = r5.牌價等級

                    r6.價目序號 = 目標印刷序號

                    Me.BYC牌價級數.InsertOnSubmit(r6)
                    Me.SubmitChanges()
                Next
            End If
            '------------------------------------------------------------------------------------

        Catch ex As Exception
            Throw New Exception("複製失敗", ex)
        End Try

        Return True
    End Function

#End Region

    ''' <summary>
    ''' 廠商成本複製（依計價公式分別處理）：來源 -> 目標
    ''' </summary>
    ''' <param name="nn製程序號">來源製程項目</param>
    ''' <param name="ss來源廠代">來源規格：廠代</param>
    ''' <param name="ss目標廠代">目標規格：廠代</param>
    ''' <param name="Iss刪除">刪後增才會有作用，為檢查項目：是否刪除來源廠商</param>
    ''' <param name="Iss覆蓋">為檢查項目：如果存在是否覆蓋、只增不刪才會有作用</param>
    Public Function Copy廠商成本(nn製程序號 As Integer, ss來源廠代 As String, ss目標廠代 As String, Iss刪除 As Boolean, Iss覆蓋 As Boolean) As Boolean

        Dim 製程序號 As Integer = nn製程序號

        Dim 結果 As Boolean = False

        Dim r1 = (From r In Me.B0A製程科目
                  Where r.製程序號 = 製程序號).SingleOrDefault
        ' An unknown process number returns False without copying anything.
        If r1 Is Nothing Then Return 結果

        ' The stored formula number is cast to E2_計價公式. 不計價 goes to one routine, and every other
        ' value goes to the other routine, which also receives the formula.
        Dim _E2_計價公式 = CType(r1.計價公式, E2_計價公式)

        If _E2_計價公式 = E2_計價公式.不計價 Then
            subppCopy廠商成本_2(製程序號, ss來源廠代, ss目標廠代, Iss刪除, Iss覆蓋)
        Else
            subppCopy廠商成本_0134(製程序號, ss來源廠代, ss目標廠代, _E2_計價公式, Iss刪除, Iss覆蓋)
        End If

        Return 結果

    End Function


End Class

#End Region
