' Adds sales stock-movement helpers to the data context. Fun_銷貨_Add_MS3 writes negative-quantity
' MS3材料異動 rows with status 102, tied to the caller's 關聯序號. Fun_銷貨_Del_MS3 removes those rows by
' the same status and link. Fun_銷貨_摘要 builds matching display text. A product counts as an
' assembly when M3材料組件 has rows whose parent is its M1 number, and an assembly is broken out into
' its recipe components. Each method logs exceptions and returns its default value.
Partial Public Class DC材料DataContext

    Function Fun_銷貨_Add_MS3(nnM1序號 As Integer?, nn數量 As Decimal, nn位置序號 As Integer, dd日期 As Date,
                            nn關聯序號 As Integer, ss備註 As String) As Integer
        Dim nnMS3序號 As Integer = 0
        ' A missing product number becomes 0, which skips all work and returns 0.
        If nnM1序號 Is Nothing Then
            nnM1序號 = 0
        End If
        ' Location numbers below 1 are forced to 1.
        If nn位置序號 < 1 Then
            nn位置序號 = 1
        End If
        Dim bHasQd As Boolean

        If nnM1序號 > 0 Then
            Try
                bHasQd = (From dr In Me.M3材料組件 Where dr.M1序號P = nnM1序號).Count > 0
                If bHasQd Then '組合件 加入配件 數量
                    Dim v配件 = (From r In Me.M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault
                    If v配件 Is Nothing Then Exit Try
                    ' Only components whose 出庫類別E is 銷貨 are written. Example: a component used at
                    ' 2 per assembly and nn數量=3 gives 數量=-6.
                    For Each ooM3 In v配件.db材料配方
                        If ooM3.v商品材料.出庫類別E = EE_出庫類別.銷貨 Then
                            Dim oo As New MS3材料異動
                            With oo
                                .M1序號 = ooM3.M1序號C
                                .MS1序號 = nn位置序號
                                .日期 = dd日期
                                .數量 = -(ooM3.數量 * nn數量)
                                .異動狀態 = 102
                                .關聯序號 = nn關聯序號
                                .備註 = ss備註
                            End With
                            Me.MS3材料異動.InsertOnSubmit(oo)
                            ' Each row is submitted on its own, so oo.序號 holds the
                            ' database-assigned number. An exception on a later component leaves
                            ' earlier rows saved. The return value is the number of the last row
                            ' written, or 0 if none was written.
                            Me.SubmitChanges()
                            nnMS3序號 = oo.序號
                            Call frm.A1.Lib_異動_鎖定.Add_異動紀錄(frm.A1.Lib_異動_鎖定.E0_SQLTable.MS3材料異動, oo.序號, Vic.E_DataAction.Add, Nothing)
                        End If
                    Next

                Else '加入附件 數量
                    Dim v商品材料 = (From r In Me.M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault
                    If v商品材料 Is Nothing Then Exit Try
                    If v商品材料.出庫類別E = EE_出庫類別.銷貨 Then
                        Dim oo As New MS3材料異動
                        With oo
                            .M1序號 = nnM1序號
                            .MS1序號 = nn位置序號
                            .日期 = dd日期
                            .數量 = -nn數量
                            .異動狀態 = 102
                            .關聯序號 = nn關聯序號
                            .備註 = ss備註
                        End With
                        Me.MS3材料異動.InsertOnSubmit(oo)
                        Me.SubmitChanges()
                        nnMS3序號 = oo.序號
                        Call frm.A1.Lib_異動_鎖定.Add_異動紀錄(frm.A1.Lib_異動_鎖定.E0_SQLTable.MS3材料異動, oo.序號, Vic.E_DataAction.Add, Nothing)
                    End If
                End If

            Catch ex As Exception
                Call App錯誤訊息.Write_錯誤訊息(ex)
            End Try
        End If
        Return nnMS3序號
    End Function

    Function Fun_銷貨_Del_MS3(nn關聯序號 As Integer) As Boolean
        Dim bOK As Boolean = False
        Try
            '依組合件狀態
            Dim v材料異動 = From dr In Me.MS3材料異動
               Where dr.異動狀態 = 102 AndAlso dr.關聯序號 = nn關聯序號
               Select dr
            ' Returns True only when at least one status-102 row with this link existed and the
            ' delete was submitted.
            If v材料異動.Count > 0 Then
                Me.MS3材料異動.DeleteAllOnSubmit(v材料異動)
                Me.SubmitChanges()
                bOK = True
            End If
        Catch ex As Exception
            Call App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return bOK
    End Function

    Function Fun_銷貨_摘要(nnM1序號 As Integer, nn數量 As Decimal) As String
        Dim ss摘要 As String = ""
        Try
            ' Unlike Fun_銷貨_Add_MS3, this lists every recipe component without filtering on 出庫類別E.
            ' An unknown product number returns "".
            Dim bHasQd = (From dr In Me.M3材料組件 Where dr.M1序號P = nnM1序號).Count > 0
            Dim v配件 = (From r In Me.M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault
            If v配件 Is Nothing Then Exit Try
            If bHasQd Then '組合件 加入配件 數量
                ss摘要 = "配件:"
                For Each ooM3 In v配件.db材料配方
                    Dim d配件數 = ooM3.數量 * nn數量
                    ' "#0.########" keeps up to eight decimals and drops trailing zeros. For
                    ' example, 0.5×4 prints "2" and 1.5 prints "1.5".
                    ss摘要 += String.Concat("  ", ooM3.v商品材料.品名規格, "x", d配件數.ToString("#0.########"))
                Next
            Else
                ss摘要 = String.Concat(v配件.品名規格, "x", nn數量.ToString("#0.########"))
            End If
        Catch ex As Exception
            Call App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return ss摘要
    End Function

End Class
