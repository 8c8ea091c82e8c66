' Extends the LINQ to SQL data context with purchase-order helpers: building the next order
' number, reading a barcode row's image bytes, checking whether a barcode already has an order
' (optionally warning the user), and writing settlement sequence numbers to barcode rows. Each
' method queries its own table on its own, and only the last one writes to the database.
Partial Public Class DC65東莞採購DataContext
    Public Function New採購單號(ByVal ss廠代 As String) As String
        Dim s採購單號 As String = ""
        Dim ss鍵 As String = Data_東莞.Data_東莞_廠商分帳_X(ss廠代) + Mai_現在時間.Year.ToString
        Dim q As System.Linq.IQueryable(Of String) = Nothing
        Dim s最大號 As String = ""
        Dim n最大号 As Integer = 0
        ' Descending order makes First the highest matching number; its first ten characters are
        ' kept and their last five incremented, so a top number whose tenth-place suffix reads
        ' "00041" yields a new suffix of "00042".
        q = From r In D26採購單號 _
            Where r.採購單號 Like ss鍵 + "*" _
            Select r.採購單號 _
            Order By 採購單號 Descending
        If q.Count > 0 Then
            s最大號 = Left(q.First, 10)
            n最大号 = Val(Right(s最大號, 5)) + 1
            s採購單號 = ss鍵 + n最大号.ToString("00000")
        Else
            s採購單號 = ss鍵 + "00001"
        End If
        Return s採購單號
    End Function
    Public Function Take_採購明細_低圖Array(ByVal nn條碼號 As Integer) As Byte()
        Dim s圖片Arr As Byte() = Nothing
        Dim r As DC65.D27採購明細V = (From W In D27採購明細V Where W.條碼號 = nn條碼號).FirstOrDefault
        If r IsNot Nothing Then
            s圖片Arr = r.本圖ToArray
        End If
        Return s圖片Arr
    End Function
    Public Function Take_採購_是否已開立(ByVal nn條碼號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim ss As String
        Dim r As DC65.D27採購條碼 = (From W In D27採購條碼 Where W.條碼號 = nn條碼號).FirstOrDefault
        Dim b已開採購 As Boolean = False
        If r IsNot Nothing Then
            ' Overwriting cached values ensures the order number in the message matches the
            ' database.
            Me.Refresh(System.Data.Linq.RefreshMode.OverwriteCurrentValues, r)
            b已開採購 = True
            If b已開採購 Then
                If IssShow Then
                    ss = "已开立 采购单 < " + r.採購單號 + " >" + vbLf + _
                                  "< 请勿 " + ss動作 + " >"
                    MsgBox(ss, MsgBoxStyle.OkOnly, "禁止操作:")
                End If
            End If
        End If
        Return b已開採購
    End Function
    Public Function Take_寫入_D27結帳筆號(ByVal nnArrD27() As Integer, ByVal Iss關帳 As Boolean)
        Dim r As DC65.D27採購條碼
        Dim i As Boolean = False
        Dim n結帳筆數 As Integer = 0
        For n As Integer = 0 To nnArrD27.Count - 1
            n結帳筆數 = nnArrD27(n)
            r = (From W In D27採購條碼 Where W.序 = n結帳筆數).SingleOrDefault
            If r IsNot Nothing Then
                If Iss關帳 Then
                    ' Closing stores each row's 1-based array position; reopening resets it to
                    ' zero, and every found row is submitted at once.
                    r.結帳筆號 = n + 1
                Else
                    r.結帳筆號 = 0
                End If
                Me.SubmitChanges()
            End If
        Next
        Return i
    End Function
End Class
