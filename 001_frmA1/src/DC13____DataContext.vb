' Extends the vendor data context with lookups and small writes keyed by vendor code. New codes
' are derived from the highest existing code in a group, and a usage count over related tables,
' chosen by the program's software identity, guards against deleting a vendor that is still
' referenced. Monthly account rows are read to block edits on closed or written-off months and
' written to set the closed flag. The remaining methods each read one setting from a per-vendor
' side table through a single-row query and fall back to a fixed default when the vendor has no
' row, while the save methods insert that row on first use and submit at once.
Imports VIC.Mai_Module
Imports VIC.VFunction

Partial Public Class DC13廠商資料DataContext

#Region " _函數 "

    '新 工單 or 材料 => 廠商 ID ...
    Public Function GetNew廠商代號(ByVal ssGroup As String) As String
        ' Picks the existing vendor with the highest code, limited to codes starting with ssGroup
        ' when a group is given, and hands that code with the group to Data_字首代號累加1號 to build the
        ' next one. Codes are compared as strings, so with "A9" and "A10" under group "A" the row
        ' chosen is "A9", because the character 9 sorts after 1.
        Dim Cls_r As DC13.X21廠商資料
        If String.IsNullOrEmpty(ssGroup) Then
            Cls_r = (From r In Me.X21廠商資料 Order By r.廠商代號 Descending).FirstOrDefault
        Else
            Cls_r = (From r In Me.X21廠商資料 Where r.廠商代號.StartsWith(ssGroup) Order By r.廠商代號 Descending).FirstOrDefault
        End If
        ' No vendor matches, either because the table is empty or because no code starts with the
        ' group, so no code can be derived and the caller receives an empty string rather than a
        ' first number.
        If Cls_r Is Nothing Then Return String.Empty
        Dim ssID As String = Cls_r.廠商代號
        ' A row whose code is Nothing is handled the same way as no row at all.
        If ssID Is Nothing Then
            Return String.Empty
        Else
            ' ssGroup may be Nothing or empty here when the ungrouped branch above chose the row.
            Return Data_字首代號累加1號(ssGroup, ssID)
        End If
    End Function

    '取出廠商有在使用中 訂單的筆數... 
    Public Function Take_訂單筆數(ByVal ss代號 As String, ByVal Iss刪除審核 As Boolean) As Integer
        ' Counts the rows that still refer to the vendor code in the tables relevant to the
        ' current software identity, querying one table at a time in the listed order. With
        ' Iss刪除審核 False every table is queried and the total is returned. With it True the method
        ' stops at the first table holding any row, shows a blocking dialog naming that kind of
        ' record, and returns that table's count, which equals the running total because every
        ' earlier table had to be zero.
        Dim iCount As Integer = 0
        ' An empty code is answered with 0 before any query runs, so it never counts as in use.
        If String.IsNullOrEmpty(ss代號) Then Return iCount
        ' ExecuteQuery in Take_廠商成本筆數 replaces each {0} with a command parameter carrying the
        ' vendor code.
        Dim ssSQL1 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B1C工單一般明細 WHERE [廠商代號] = {0}"
        Dim ssSQL2 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B2C工單面積明細 WHERE [廠商代號] = {0}"
        Dim ssSQL3 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B3C工單紙張明細 WHERE [廠商代號] = {0}"
        Dim ssSQL4 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B4C工單印刷明細 WHERE [廠商代號] = {0}"
        Dim ssSQL5 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B5C工單裝訂明細 WHERE [廠商代號] = {0}"
        Dim ssSQL6 As String = "SELECT COUNT(*) AS 筆數 FROM  Stock.紙張採購 WHERE [廠商代號] = {0}"
        Dim ssSQL7 As String = "SELECT COUNT(*) AS 筆數 FROM  Stock.材料進貨 WHERE [廠商代號] = {0}"
        Dim ssSQL8 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B9C工單明細 WHERE [廠商代號] = {0}"
        Dim ssSQL9 As String = "SELECT COUNT(*) AS 筆數 FROM  Paper.B1紙張採購 WHERE [廠商代號] = {0}"
        Dim ssSQL10 As String = "SELECT COUNT(*) AS 筆數 FROM  Stock.MO材料採購 WHERE [廠商代號] = {0}"
        Dim ssSQL11 As String = "SELECT COUNT(*) AS 筆數 FROM  Stock.M2廠商材料 WHERE [廠商代號] = {0}"
        Dim ssSQL12 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B9B估價明細 WHERE [廠商代號] = {0}"
        Dim ssSQL13 As String = "SELECT COUNT(*) AS 筆數 FROM  Box.T31訂單資料 WHERE [廠商代號] = {0}"
        Dim ssSQL14 As String = "SELECT COUNT(*) AS 筆數 FROM  Box.T33製造流程 WHERE [廠商代號] = {0}"

        Dim iSum As Integer = 0
        Dim ssMsg As String
        ' The identity decides which tables are consulted: "B" checks the first seven queries, "C"
        ' the eighth through twelfth, "E" the last two, and "D" or any other value checks none, so
        ' the result is 0 for them.
        Select Case VIC.Mai_Module.Mai_軟體識別
            Case "B" '-------------------------------------------------------------
                iSum = Take_廠商成本筆數(ssSQL1, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ' Tables one to five share the 工單成本 label in this message, so the dialog
                        ' does not say which of them holds the rows.
                        ssMsg = "< " & ss代號 & " >  已有 工單成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL2, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 工單成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL3, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 工單成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL4, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 工單成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL5, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 工單成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL6, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 紙張採購: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL7, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 材料採購: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
            Case "C" '-------------------------------------------------------------
                iSum = Take_廠商成本筆數(ssSQL8, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 工單成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL9, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 紙張採購: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL10, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 材料採購: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL11, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 廠商材料: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL12, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 估價成本: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
            ' Nothing is queried for "D", so a vendor is never reported as in use and deletion is
            ' not blocked by this check.
            Case "D" '-------------------------------------------------------------

            Case "E" '-------------------------------------------------------------
                iSum = Take_廠商成本筆數(ssSQL13, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 訂單資料: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
                iSum = Take_廠商成本筆數(ssSQL14, ss代號)
                iCount += iSum
                If Iss刪除審核 Then
                    If iSum > 0 Then
                        ssMsg = "< " & ss代號 & " >  已有 製造流程: " & iSum.ToString & " 筆 , 請勿刪除!!"
                        MsgBox(ssMsg, vbCritical, "禁止操作:")
                        Return iSum
                    End If
                End If
        End Select
        ' Reached only when no check returned early, so with the audit flag on this is 0, and with
        ' it off it is the sum, for example 3 rows in one table and 2 in another give 5.
        Return iCount
    End Function

#Region " X21廠商資料 關帳[B] "
    '取出廠商有在使用中 成本的筆數... 
    Private Function Take_廠商成本筆數(ByVal ssSQL As String, ByVal ParamArray ssArgs() As Object) As Integer
        ' Runs one count query and accepts its result only when exactly one row comes back and
        ' that value is positive; no rows, several rows or a zero count all give 0. Database
        ' errors are rethrown, so Take_訂單筆數 stops at the failing table and neither returns a count
        ' nor shows its dialog.
        Dim iCount As Integer = 0
        ' An empty SQL string returns 0 without touching the database.
        If String.IsNullOrEmpty(ssSQL) Then Return iCount

        Try
            Dim cls_List As List(Of Integer) = Me.ExecuteQuery(Of Integer)(ssSQL, ssArgs).ToList
            If cls_List.Count = 1 Then
                If cls_List.Item(0) > 0 Then
                    iCount = cls_List.Item(0)
                End If
            End If
        Catch ex As Exception
            iCount = 0
            Throw ex
        End Try

        Return iCount
    End Function
#End Region

#End Region

#Region " X23廠商帳務[關帳] "
    '取出廠商月份帳務資料 => 是否已關帳 => 如果已關帳 就不可修改 帳務
#End Region

    ''' <summary>
    ''' Reports whether the vendor's account for month ssYYMM is locked, comparing the month with 月份
    ''' as an exact string, so callers must pass the same text format that was stored. With no row
    ''' the month counts as open. 沖銷 is tested first, so when both flags are set the message names
    ''' the write-off rather than the closing. SingleOrDefault throws if the vendor has more than
    ''' one row for the month.
    ''' </summary>
    Public Function Take_廠商關帳_廠商月份(ByVal ss代號 As String, ByVal ssYYMM As String, ByVal IsShow As Boolean) As Boolean

        Dim IsLockON As Boolean = False
        Dim Cls_X21 As DC13.X23廠商帳務 = (From r As DC13.X23廠商帳務 In Me.X23廠商帳務
                                      Where r.廠商代號 = ss代號 AndAlso r.月份 = ssYYMM
                                     ).SingleOrDefault
        If Cls_X21 Is Nothing Then Return IsLockON

        Dim ssMsg As String = ""
        Dim ssMsg2 As String
        If Cls_X21.沖銷 Then
            ssMsg = "廠商 < {0}  {1} 月份 >  帳款 已沖銷 " & Environment.NewLine & Environment.NewLine &
                         "            請勿異動 ..."
        ElseIf Cls_X21.關帳 Then
            ssMsg = "廠商 < {0}  {1} 月份 >  帳款 已關帳 " & Environment.NewLine & Environment.NewLine &
                         "            請勿異動 ..."
        End If
        If Not String.IsNullOrEmpty(ssMsg) Then
            ' The short name is looked up only when a dialog is shown, and is joined to the code
            ' with a space to fill the {0} slot, while the month fills {1}.
            If IsShow Then
                Dim ss簡稱 As String = TOP_DC常駐.Take_廠商_簡稱(ss代號)
                ssMsg2 = String.Format(ssMsg, ss代號 & Space(1) & ss簡稱, ssYYMM)
                MsgBox(ssMsg2, vbCritical, "禁止操作:")
            End If
            ' The result does not depend on IsShow, so callers that suppress the dialog still get
            ' True.
            IsLockON = True
        End If
        Return IsLockON
    End Function

    ''' <summary>
    ''' Sets or clears the closed flag for one vendor month, creating the row with only its code and
    ''' month when none exists, and saves at once through SubmitChanges, which also sends any other
    ''' pending changes on this context. 沖銷 is left untouched, so clearing 關帳 does not unlock a
    ''' month that Take_廠商關帳_廠商月份 still sees as written off.
    ''' </summary>
    Public Sub Take_寫入_關帳廠商月份(ByVal ss代號 As String, ByVal ssYYMM As String, ByVal Iss關帳 As Boolean)
        Dim Cls_X21 As DC13.X23廠商帳務 = (From r As DC13.X23廠商帳務 In Me.X23廠商帳務
                                      Where r.廠商代號 = ss代號 AndAlso r.月份 = ssYYMM
                                     ).SingleOrDefault
        If Cls_X21 Is Nothing Then
            Cls_X21 = New DC13.X23廠商帳務
            Cls_X21.廠商代號 = ss代號
            Cls_X21.月份 = ssYYMM
            Me.X23廠商帳務.InsertOnSubmit(Cls_X21)
        End If
        Cls_X21.關帳 = Iss關帳
        Me.SubmitChanges()
    End Sub

#Region " X25廠商紙箱 "

    ''' <summary>
    ''' Returns the unit-price decimal places set for the vendor, or 2 when the vendor has no
    ''' X25廠商紙箱 row; like every lookup in this file it uses SingleOrDefault, which throws if the
    ''' vendor has more than one row.
    ''' </summary>
    Public Function Take_廠商紙箱_單價小數位數(ByVal ss代號 As String) As Integer
        Dim iDigits As Integer = 2
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            iDigits = Cls_X17.單張單價小數
        End If
        Return iDigits
    End Function

    ''' <summary>
    ''' Same lookup for the amount decimal places, whose default is 0 rather than the 2 used for
    ''' unit prices.
    ''' </summary>
    Public Function Take_廠商紙箱_金額小數位數(ByVal ss代號 As String) As Integer
        Dim iDigits As Integer = 0
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            iDigits = Cls_X17.單筆金額小數
        End If
        Return iDigits
    End Function

    ''' <summary>
    ''' The stored 尺寸單位 is cast straight to E0_紙箱尺寸單位, and CType on an enumeration does not check
    ''' that the number is a defined member; vendors without a row get 台分.
    ''' </summary>
    Public Function Take_廠商紙箱_尺寸單位(ByVal ss代號 As String) As E0_紙箱尺寸單位
        Dim E0_單位 As E0_紙箱尺寸單位 = E0_紙箱尺寸單位.台分
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            E0_單位 = CType(Cls_X17.尺寸單位, E0_紙箱尺寸單位)
        End If
        Return E0_單位
    End Function

    ''' <summary>
    ''' Trim size defaults to 4 when no row exists; a stored value, zero included, replaces the
    ''' default.
    ''' </summary>
    Public Function Take_廠商紙箱_修邊尺寸(ByVal ss代號 As String) As Decimal
        Dim d修邊 As Decimal = CDec(4)
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            d修邊 = Cls_X17.修邊尺寸
        End If
        Return d修邊
    End Function

    ''' <summary>
    ''' Shortest length defaults to 198 for a vendor without a row; otherwise the stored value is
    ''' returned as is.
    ''' </summary>
    Public Function Take_廠商紙箱_最短長度(ByVal ss代號 As String) As Decimal
        Dim d最短長度 As Decimal = CDec(198)
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            d最短長度 = Cls_X17.最短長度
        End If
        Return d最短長度
    End Function

    ''' <summary>
    ''' Maximum cut count defaults to 4; unlike the port lookup below, a stored 0 or negative value
    ''' is returned unchanged.
    ''' </summary>
    Public Function Take_廠商紙箱_最大剖數(ByVal ss代號 As String) As Integer
        Dim i最大剖數 As Integer = 4
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            i最大剖數 = Cls_X17.最大剖數
        End If
        Return i最大剖數
    End Function

    ''' <summary>
    ''' Returns the stored 廠商紙幅 text, or an empty string when there is no row; no IsNull fallback is
    ''' applied to the column here, unlike the string lookups that follow.
    ''' </summary>
    Public Function Take_廠商紙箱_廠商紙幅(ByVal ss代號 As String) As String
        Dim ss廠商紙幅 As String = ""
        Dim Cls_X17 As DC13.X25廠商紙箱 = (From r As DC13.X25廠商紙箱 In Me.X25廠商紙箱
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X17 Is Nothing Then
            ss廠商紙幅 = Cls_X17.廠商紙幅
        End If
        Return ss廠商紙幅
    End Function
#End Region

#Region " X25廠商合版 "

    ''' <summary>
    ''' Production mode defaults to 不傳檔 for vendors without an X25廠商合版 row; a stored number is cast
    ''' to EH_生產方式 without a membership check.
    ''' </summary>
    Public Function Take_廠商合版_生產方式(ByVal ss代號 As String) As EH_生產方式
        Dim E0_生產方式 As EH_生產方式 = EH_生產方式.不傳檔
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            E0_生產方式 = CType(Cls_X25.生產方式, EH_生產方式)
        End If
        Return E0_生產方式
    End Function

    ''' <summary>
    ''' This and the other string lookups in the group pass the column through IsNull with "" as the
    ''' fallback, and return String.Empty when the vendor has no row.
    ''' </summary>
    Public Function Take_廠商合版_生產網址(ByVal ss代號 As String) As String
        Dim s生產網址 As String = String.Empty
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            s生產網址 = IsNull(Cls_X25.生產網址, "")
        End If
        Return s生產網址
    End Function

    Public Function Take_廠商合版_生產帳號(ByVal ss代號 As String) As String
        Dim s生產帳號 As String = String.Empty
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            s生產帳號 = IsNull(Cls_X25.生產帳號, "")
        End If
        Return s生產帳號
    End Function

    ''' <summary>
    ''' Returns the stored 生產密碼 column for the vendor in the same way as the address and account
    ''' lookups.
    ''' </summary>
    Public Function Take_廠商合版_生產密碼(ByVal ss代號 As String) As String
        Dim s生產密碼 As String = String.Empty
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            s生產密碼 = IsNull(Cls_X25.生產密碼, "")
        End If
        Return s生產密碼
    End Function

    ''' <summary>
    ''' Port defaults to 21; for an existing row the column goes through IsNull with 0, and any
    ''' value below 1 is then replaced by 21, so the result is at least 1. A stored 0 gives 21,
    ''' while a stored 2121 is returned as 2121.
    ''' </summary>
    Public Function Take_廠商合版_生產阜號(ByVal ss代號 As String) As Integer
        Dim i生產阜號 As Integer = 21
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            i生產阜號 = IsNull(Cls_X25.生產埠號, 0)
            If i生產阜號 < 1 Then i生產阜號 = 21
        End If
        Return i生產阜號
    End Function

    Public Function Take_廠商合版_共用資料夾(ByVal ss代號 As String) As String
        Dim s共用資料夾 As String = String.Empty
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            s共用資料夾 = IsNull(Cls_X25.共用資料夾, "")
        End If
        Return s共用資料夾
    End Function

    Public Function Take_廠商合版_更名參數(ByVal ss代號 As String) As String
        Dim s更名參數 As String = String.Empty
        Dim Cls_X25 As DC13.X25廠商合版 = (From r As DC13.X25廠商合版 In Me.X25廠商合版
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            s更名參數 = IsNull(Cls_X25.更名參數, "")
        End If
        Return s更名參數
    End Function
#End Region

#Region " X25其他資料 "

    ''' <summary>
    ''' Returns whether the vendor is flagged to use the second company name, or False when it has
    ''' no X25其他資料 row.
    ''' </summary>
    Public Function Take_廠商其他_第二名稱(ByVal ss代號 As String) As Boolean
        Dim b第二名稱 As Boolean = False
        Dim Cls_X25 As DC13.X25其他資料 = (From r As DC13.X25其他資料 In Me.X25其他資料
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            b第二名稱 = Cls_X25.第二名稱
        End If
        Return b第二名稱
    End Function

    ''' <summary>
    ''' Chooses SYS.參數_A1第二名稱 only when the vendor's row has 第二名稱 set and that parameter is
    ''' non-empty, and otherwise SYS.參數_A1公司名稱. For example, a flagged vendor whose second-name
    ''' parameter is empty still gets the main company name, as does a vendor with no row.
    ''' </summary>
    Public Function Take_廠商其他_正確公司名稱(ByVal ss代號 As String) As String
        Dim ss公司名稱 As String = ""

        Dim Cls_X25 As DC13.X25其他資料 = (From r As DC13.X25其他資料 In Me.X25其他資料
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Cls_X25 Is Nothing Then
            ss公司名稱 = SYS.參數_A1公司名稱
        Else
            If Cls_X25.第二名稱 Then
                If String.IsNullOrEmpty(SYS.參數_A1第二名稱) Then
                    ss公司名稱 = SYS.參數_A1公司名稱
                Else
                    ss公司名稱 = SYS.參數_A1第二名稱
                End If
            Else
                ss公司名稱 = SYS.參數_A1公司名稱
            End If
        End If
        Return ss公司名稱
    End Function

    ''' <summary>
    ''' Stores the second-name flag, inserting a row with only the vendor code when none exists, and
    ''' submits immediately so later reads through Take_廠商其他_正確公司名稱 see the new setting.
    ''' </summary>
    Public Sub Save_廠商其他_第二名稱(ByVal ss代號 As String, ByVal Iss使用第二名稱 As Boolean)
        Dim Cls_X25 As DC13.X25其他資料 = (From r As DC13.X25其他資料 In Me.X25其他資料
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Cls_X25 Is Nothing Then
            Cls_X25 = New DC13.X25其他資料
            Cls_X25.廠商代號 = ss代號
            Me.X25其他資料.InsertOnSubmit(Cls_X25)
        End If
        Cls_X25.第二名稱 = Iss使用第二名稱
        Me.SubmitChanges()
    End Sub

#End Region

#Region " X25東莞其他 "

    ''' <summary>
    ''' Settlement policy defaults to 月結 when the vendor has no X25東莞其他 row; a stored number is cast
    ''' to EI_結帳政策 without a membership check.
    ''' </summary>
    Public Function Take_東莞其他_結帳政策(ByVal ss代號 As String) As EI_結帳政策
        Dim E0_結帳政策 As EI_結帳政策 = EI_結帳政策.月結
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            E0_結帳政策 = CType(Cls_X25.結帳政策, EI_結帳政策)
        End If
        Return E0_結帳政策
    End Function

    ''' <summary>
    ''' Returns the stored 簽核人員 number, or 0 when there is no row; Take_東莞其他_簽核人員S turns the same
    ''' number into a name.
    ''' </summary>
    Public Function Take_東莞其他_簽核人員(ByVal ss代號 As String) As Integer
        Dim i簽核人員 As Integer = 0
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            i簽核人員 = Cls_X25.簽核人員
        End If
        Return i簽核人員
    End Function

    ''' <summary>
    ''' Passes the stored 簽核人員 number to TOP_DC常駐.Take_員工_姓名 and returns its answer, even when that
    ''' number is 0; without a row the lookup is skipped and the result is empty.
    ''' </summary>
    Public Function Take_東莞其他_簽核人員S(ByVal ss代號 As String) As String
        Dim ss簽核人員 As String = ""
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            ss簽核人員 = TOP_DC常駐.Take_員工_姓名(Cls_X25.簽核人員)
        End If
        Return ss簽核人員
    End Function

    ''' <summary>
    ''' Formats the signing date as year, month, day and 24-hour time, where the slash in the custom
    ''' format becomes the current culture's date separator; the result is empty when there is no
    ''' row or no date.
    ''' </summary>
    Public Function Take_東莞其他_簽核日期(ByVal ss代號 As String) As String
        Dim ss簽核日期 As String = ""
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            If Cls_X25.簽核日期.HasValue Then
                Dim D0日期 As DateTime = Cls_X25.簽核日期.Value
                ss簽核日期 = D0日期.ToString("yyyy/MM/dd HH:mm")
            End If
        End If
        Return ss簽核日期
    End Function

    ''' <summary>
    ''' Signed status comes only from whether 簽核日期 holds a value, so a row with a person number but
    ''' no date counts as unsigned.
    ''' </summary>
    Public Function Take_東莞其他_是否簽核(ByVal ss代號 As String) As Boolean
        Dim b是否 As Boolean = False
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            b是否 = Cls_X25.簽核日期.HasValue
        End If

        Return b是否
    End Function

    ''' <summary>
    ''' Refreshes the stored 圖檔 flag from Gra_東莞.Gra_東莞2_廠商圖_是否 for the vendor, creating the row
    ''' with only its code if needed, and submits at once; Take_東莞其他_圖檔_取出 reads this stored flag
    ''' and does not call that check itself.
    ''' </summary>
    Public Function Take_東莞其他_圖檔_寫入(ByVal ss代號 As String) As Boolean
        Dim b圖檔 As Boolean = False
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Cls_X25 Is Nothing Then
            Cls_X25 = New DC13.X25東莞其他
            Cls_X25.廠商代號 = ss代號
            Me.X25東莞其他.InsertOnSubmit(Cls_X25)
        End If
        Cls_X25.圖檔 = Gra_東莞.Gra_東莞2_廠商圖_是否(ss代號)
        Me.SubmitChanges()

        Return b圖檔
    End Function

    ''' <summary>
    ''' Returns the 圖檔 flag stored by Take_東莞其他_圖檔_寫入, or False when the vendor has no row, so it
    ''' reflects the check only as of the last write.
    ''' </summary>
    Public Function Take_東莞其他_圖檔_取出(ByVal ss代號 As String) As Boolean
        Dim b圖檔 As Boolean = False
        Dim Cls_X25 As DC13.X25東莞其他 = (From r As DC13.X25東莞其他 In Me.X25東莞其他
                                      Where r.廠商代號 = ss代號
                                     ).SingleOrDefault
        If Not Cls_X25 Is Nothing Then
            b圖檔 = Cls_X25.圖檔
        End If

        Return b圖檔
    End Function

#End Region

End Class
