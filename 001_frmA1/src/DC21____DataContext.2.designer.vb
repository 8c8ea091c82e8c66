Imports Vic

Partial Public Class DC21常駐資料DataContext
    Inherits Global.System.Data.Linq.DataContext

#Region "   [X21廠商資料]   -----------------------------------------------------------------"
    Public Function Take_廠商_稅列成本(ByVal ss代號 As String) As Boolean
        Dim o As Boolean = False
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = r.稅列成本
            End If
        End If
        Return o
    End Function


    Public Function Take_廠商_幣別TW(ByVal ss代號 As String) As String    '[帳款幣別] TW
        Dim o As String = "TW"
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = Mai_轉換幣別TW(CType(r.帳款幣別, E0_幣別))
            End If
        End If
        Return o
    End Function


    Public Function Take_廠商_幣別(ByVal ss代號 As String) As E0_幣別      '[帳款幣別] E0
        Dim o As E0_幣別 = Dim_Module.SYS.參數A_E1決算幣別
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = CType(r.帳款幣別, E0_幣別)
            End If
        End If
        Return o
    End Function

    Public Function Take_廠商_東莞_中心幣別E(ByVal ss代號 As String) As EI_中心幣別      '[帳款幣別E0] 0 有 可翻成 EI  1以上 是ZZ以下
        '新增欄位
        'EI_法幣3知轉換使用
        Dim o As EI_中心幣別 = EI_中心幣別.RMB
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then

                If r.帳款幣別 < 4 Then
                    o = CType(CInt(r.帳款幣別), EI_中心幣別)
                End If
            End If
        End If
        Return o
    End Function

    Public Function Take_廠商_東莞_中心匯率(ByVal ss代號 As String) As Decimal        '[東莞中心匯率]
        Dim o As Decimal = 1
        Dim s中心幣別E As EI_中心幣別 = Take_廠商_東莞_中心幣別E(ss代號)
        Select Case s中心幣別E
            Case EI_中心幣別.RMB : o = SYS.東莞_中心匯率0_RMB
            Case EI_中心幣別.USD : o = SYS.東莞_中心匯率1_USD

            Case EI_中心幣別.HKD : o = SYS.東莞_中心匯率2_HKD
            Case EI_中心幣別.TWD : o = SYS.東莞_中心匯率3_TWD
            Case EI_中心幣別.VND : o = SYS.東莞_中心匯率4_VND
        End Select
        Return o
    End Function


    Public Function Take_廠商_營業稅別(ByVal ss代號 As String) As Vic.E0_營業稅別      '[營業稅別]
        Dim o As Vic.E0_營業稅別
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = CType(r.營業稅別, Vic.E0_營業稅別)
            End If
        End If
        Return o
    End Function
    Public Function Take_廠商_營業稅率(ByVal ss代號 As String) As Decimal        '[營業稅率]
        Dim o As Decimal
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = r.營業稅率
            End If
        End If
        Return o
    End Function
    Public Function Take_廠商_發包方式(ByVal ss代號 As String) As Vic.E0_發包方式      '[發包方式]
        Dim o As Vic.E0_發包方式
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = CType(r.發包方式, Vic.E0_發包方式)
            End If
        End If
        Return o
    End Function
    Public Function Take_廠商_統一編號(ByVal ss代號 As String) As String      '[統一編號]
        Dim o As String = ""
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).SingleOrDefault
            If r IsNot Nothing Then
                o = r.統一編號
            End If
        End If
        Return o
    End Function
    Public Function Take_廠商_String(ByVal ss代號 As String, ByVal ss欄位名稱 As String) As String      '[String]
        Dim o As String = String.Empty
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim s As String = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X21廠商資料] WHERE [廠商代號] = {0}"
            Try
                Dim r = ExecuteQuery(Of String)(s, ss代號).ToList
                If r.Count = 1 Then o = VFUNCTION.IsNull(r(0), "")
            Catch ex As Exception
                o = String.Empty
                Throw ex
            End Try
        End If
        Return o
    End Function
    Public Function Take_廠商_採購分帳S(ByVal ss代號 As String) As String      '[採購分帳]X，N無對應
        '採購前請確認 [稅列成本]才可送出PO單
        Dim o As String = "X"
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).FirstOrDefault
            If r IsNot Nothing Then
                If r.稅列成本 Then
                    o = "N"
                Else
                    o = "X"
                End If
            End If
        End If
        Return o
    End Function
    Public Function Take_廠商_寶號(ByVal ss代號 As String) As String       '[寶號]
        Dim s欄位 As String = ""
        Return Take_廠商_String(ss代號, s欄位)
    End Function
    Public Function Take_廠商_發票抬頭(ByVal ss代號 As String) As String       '[發票抬頭]
        Dim s欄位 As String = ""
        Return Take_廠商_String(ss代號, s欄位)
    End Function
    Public Function Take_廠商_支付方式(ByVal ss代號 As String) As String       '[支付方式]
        Dim s欄位 As String = ""
        Return Take_廠商_String(ss代號, s欄位)
    End Function
    Public Function Take_廠商_支票抬頭(ByVal ss代號 As String) As String       '[支票抬頭]
        Dim s欄位 As String = ""
        Return Take_廠商_String(ss代號, s欄位)
    End Function
    Public Function Take_廠商_電話(ByVal ss代號 As String) As String       '[電話]
        Dim s欄位 As String = ""
        Return Take_廠商_String(ss代號, s欄位)
    End Function
    Public Function Take_廠商_傳真(ByVal ss代號 As String) As String       '[傳真]
        Dim s欄位 As String = ""
        Return Take_廠商_String(ss代號, s欄位)
    End Function

    Public Sub Take_廠商_接洽人員_ComBox(ByVal cbo As ComboBox, ByVal ss代號 As String)
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim s As String = "SELECT TOP (1) [接洽人員] FROM [dbo].[X21廠商資料] WHERE [廠商代號] = {0}"
            Try
                Dim r = ExecuteQuery(Of String)(s, ss代號).ToList
                If r.Count = 1 Then
                    If Not String.IsNullOrEmpty(VFUNCTION.IsNull(r(0), "")) Then
                        cbo.Items.AddRange(r(0).Split(CChar(vbLf)))
                    End If
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    Public Sub Take_廠商_接洽人員_ComBox(ByVal cbo As VicCombo, ByVal ss代號 As String)  '[接洽人員] 
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim s As String = "SELECT TOP (1) [接洽人員] FROM [dbo].[X21廠商資料] WHERE [廠商代號] = {0}"
            Try
                Dim r = ExecuteQuery(Of String)(s, ss代號).ToList
                If r.Count = 1 Then
                    If Not String.IsNullOrEmpty(VFUNCTION.IsNull(r(0), "")) Then
                        cbo.Items.AddRange(r(0).Split(CChar(vbLf)))
                    End If
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    Public Function Take_廠商_W_稅列成本(ByVal ss代號 As String, ByVal vvChk As Boolean) As Boolean
        '稅列成本 採購貼上程式後 改變的欄位
        Dim o As Boolean = False
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim s As String = CStr(IIf(vvChk = True, "1", "0"))
            Dim v As String = "UPDATE [dbo].[X21廠商資料] SET 稅列成本 = {1} WHERE [廠商代號] = {0}"
            Try
                ExecuteCommand(v, ss代號, s)

                Dim r = (From rr In LSX21廠商 Where rr.廠商代號 = ss代號).Single
                Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, r)
                o = True
            Catch ex As Exception
                o = False
                Throw ex
            End Try
        End If
        Return o
    End Function

    Public Function Take_廠商_W_Chang代號(ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
        '只變更舊代號
        Dim o As Boolean = False
        If Not String.IsNullOrEmpty(ss代號old) AndAlso Not String.IsNullOrEmpty(ss代號new) Then
            Dim v As String = "UPDATE [dbo].[X21廠商資料] SET [廠商代號] = {1} WHERE [廠商代號] = {0}"
            Try
                ExecuteCommand(v, ss代號old, ss代號new)
                o = True
            Catch ex As Exception
                o = False
                Throw ex
            End Try
        End If
        Return o
    End Function
#End Region

End Class
