' Adds two account lookups to the data context, each checking VF41收款明細 first and VG41付款明細 only
' when the first gives nothing; one tests an account's 币別 against a given value, and the other
' returns the 币別 itself.
Partial Public Class DC68東莞帳款DataContext

    '檢查帳號是否為幣別
    Public Function Take_帳款_帳號_是否幣別(ByVal ss帳號 As String, ByVal ss币別 As String) As Boolean
        ' Defaults to True, so an empty account, or one found in neither view, passes the check.
        Take_帳款_帳號_是否幣別 = True
        If Not String.IsNullOrEmpty(ss帳號) Then
            Dim r1 = VF41收款明細.FirstOrDefault(Function(r) r.帳號 = ss帳號)

            If Not r1 Is Nothing Then
                Take_帳款_帳號_是否幣別 = (r1.币別 = ss币別)
            Else
                Dim r2 = VG41付款明細.FirstOrDefault(Function(r) r.帳號 = ss帳號)

                If Not r2 Is Nothing Then
                    Take_帳款_帳號_是否幣別 = (r2.币別 = ss币別)
                End If
            End If
        End If
    End Function

    Public Function Take_帳款_帳號_幣別(ByVal ss帳號 As String) As String
        Take_帳款_帳號_幣別 = String.Empty
        If Not String.IsNullOrEmpty(ss帳號) Then
            Dim r1 = VF41收款明細.FirstOrDefault(Function(r) r.帳號 = ss帳號)

            If Not r1 Is Nothing Then
                Take_帳款_帳號_幣別 = Vic.VFunction.IsNull(r1.币別.Trim, "")
            End If
            If String.IsNullOrEmpty(Take_帳款_帳號_幣別) Then
                Dim r2 = VG41付款明細.FirstOrDefault(Function(r) r.帳號 = ss帳號)

                If Not r2 Is Nothing Then
                    Take_帳款_帳號_幣別 = Vic.VFunction.IsNull(r2.币別.Trim, "")
                End If
            End If
        End If
        ' When no 币別 is found, including for an empty account, the result is three spaces rather
        ' than an empty string.
        If String.IsNullOrEmpty(Take_帳款_帳號_幣別) Then
            Take_帳款_帳號_幣別 = Space(3)
        End If
    End Function
End Class
