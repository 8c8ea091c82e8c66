' Adds shipment write-back and customer balance lookups to the data context. A shipment's D21 tax
' fields go to Lsp_調整D21出貨, then its D22 lines are renumbered in D11/D12 order; the array overload
' repeats this for each number. The balance functions return a Tm36 amount as a whole number.
Partial Public Class DC54合版出貨DataContext

#Region " Take 寫入 "
    ''' <summary> Take 寫入 "調整D21出貨" </summary>
    Public Sub Take_寫入_調整D21出貨(ByVal nn出貨單號 As Integer)
        ' SingleOrDefault throws on duplicate D21 numbers; no match does nothing.
        Dim rr = (From r In D21出貨單號 Where r.出貨單號 = nn出貨單號).SingleOrDefault
        If rr IsNot Nothing Then
            With rr
                Lsp_調整D21出貨(nn出貨單號, .客戶稅別, .客戶稅率)
            End With
            '   D22出貨明細V、D22出貨明細
            Dim r2 = (From r In D22出貨明細V Where r.出貨單號 = nn出貨單號 Select r Order By r.D11序號, r.D12序號).ToArray()
            Dim nn序號 As Integer = 0
            For i As Integer = 0 To r2.Count - 1
                nn序號 = r2(i).D22序號
                ' Each view row maps back to its table row through D22序號 = 序.
                Dim r1 = (From r In D22出貨明細 Where r.序 = nn序號).SingleOrDefault
                If r1 IsNot Nothing Then
                    ' Position becomes a 1-based 順序, so the third row gets 3; SubmitChanges runs
                    ' per row.
                    r1.順序 = i + 1
                    Me.SubmitChanges()
                End If
            Next
        End If
    End Sub
    Public Sub Take_寫入_調整D21出貨(ByVal Arr出貨單號() As Integer)
        Dim nn出貨單號 As Integer = 0
        For i As Integer = 0 To Arr出貨單號.Count - 1
            nn出貨單號 = Arr出貨單號(i)
            Take_寫入_調整D21出貨(nn出貨單號)
        Next
    End Sub
    ''' <summary> Take 寫入 "調整D23裝箱" </summary>
    Public Sub Take_寫入_調整D23裝箱(ByVal nn裝箱號碼 As Integer)
        Lsp_調整D23裝箱(nn裝箱號碼)
    End Sub
#End Region

    ''' <summary> Take 客戶 訂單餘額 </summary>
    Public Function Take_客戶_訂單餘額(ByVal ss客代 As String) As Integer
        Dim nn As Integer = 0
        Dim nD As Decimal?
        Dim r2 = (From r In Tm36客戶交易金額 Where r.客戶代號 = ss客代).FirstOrDefault
        If r2 IsNot Nothing Then
            nD = r2.訂單餘額
            If nD.HasValue = True Then
                ' Convert.ToInt32 rounds ties to even (2.5 gives 2, 3.5 gives 4); no row or a null
                ' balance yields 0.
                nn = Convert.ToInt32(r2.訂單餘額.Value)
            End If
        End If
        Return nn
    End Function
    ''' <summary> Take 客戶 銷貨餘額 </summary>
    Public Function Take_客戶_銷貨餘額(ByVal ss客代 As String) As Integer
        Dim nn As Integer = 0
        Dim nD As Decimal?
        Dim r2 = (From r In Tm36客戶交易金額 Where r.客戶代號 = ss客代).FirstOrDefault
        If r2 IsNot Nothing Then
            nD = r2.銷貨餘額
            If nD.HasValue = True Then
                ' Same rounding and zero default as the order balance.
                nn = Convert.ToInt32(r2.銷貨餘額.Value)
            End If
        End If
        Return nn
    End Function
End Class
