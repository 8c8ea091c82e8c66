' Checks a customer code and password against the customer transfer table and copies the matching
' record into the shared T_ fields of T_Module, or resets those fields to defaults. Sub_客戶目前餘額
' then reads T_客戶簡稱, T_結帳方式, T_客戶代號 and T_不秀金額 to show or hide the balance labels, so the lookup
' must run first.
Imports OK
Imports Vic.VFunction

Public Module Lib_傳檔

    Public Function Sub_取得_傳檔簡稱(dc As DC傳檔DataContext, ss客戶代號 As String, ss查貨密碼 As String) As Boolean
        Dim bl確定 = False
        Try
            Cursor.Current = Cursors.WaitCursor
            ' SingleOrDefault throws if more than one row has this code; the Catch then logs it,
            ' the function returns False, and the shared fields keep their earlier values.
            T_X11客戶傳檔 = (From r In dc.LSX11客戶傳檔 Where r.客戶代號 = ss客戶代號).SingleOrDefault
            If T_X11客戶傳檔 Is Nothing Then
                bl確定 = False
            ElseIf T_X11客戶傳檔.查貨密碼 = ss查貨密碼 Then
                bl確定 = True
            Else
                bl確定 = False
            End If
            ' A missing record and a wrong password both fall to the reset branch below.
            If bl確定 = True Then
                With T_X11客戶傳檔
                    '=== 主要檔 
                    T_客戶代號 = .客戶代號   '客戶代號
                    T_客戶簡稱 = .客戶簡稱.Trim
                    T_傳檔網址 = .傳檔網址
                    T_傳檔帳號 = .傳檔帳號
                    T_傳檔密碼 = .傳檔密碼
                    T_美工序號 = .美工人員
                    T_不秀金額 = .不秀金額
                    T_結帳方式 = .結帳方式
                    T_特別注意 = IIf(String.IsNullOrEmpty(.客戶出貨備註), "", .客戶出貨備註)
                    T_聯絡電話 = .電話
                    T_郵遞區號 = .郵遞區號
                    T_縣市鄉鎮 = .縣市鄉鎮
                    T_公司地址 = .公司地址
                    T_營業稅別 = .營業稅別
                    T_營業稅率 = .營業稅率
                    T_客戶前導 = .檔名前導.Trim
                    ' Both prefixes take the same 檔名前導 value.
                    T_美工前導 = .檔名前導.Trim
                    T_送貨方式 = .送貨方式
                    T_等級名稱 = .等級名稱.Trim
                    If .啟用等級 = True Then
                        T_價格序號 = .價格序號
                    Else
                        ' A price index of 0 fails the 1 to 16 check below, so turning 啟用等級 off
                        ' always leads to the message.
                        T_價格序號 = 0
                    End If
                    Dim rr As SS送貨方式
                    rr = (From r In dc.SS送貨方式 Where r.名稱 = "代寄").FirstOrDefault
                    ' If no row is named "代寄", T_送貨代寄 keeps its previous value.
                    If rr IsNot Nothing Then
                        T_送貨代寄 = rr.序號
                    End If
                    ' For example, an index of 0 or 17 shows the message and clears the short name
                    ' and credentials, yet bl確定 stays True and the other fields keep the record's
                    ' values. The empty short name then makes Sub_客戶目前餘額 hide its labels.
                    If T_價格序號 < 1 OrElse T_價格序號 > 16 Then
                        If T_是否_開啟簡体字 Then
                            Call MsgBox(" 很抱歉 !!  查无 贵宝号 的 传档价目表 ....", MsgBoxStyle.Information, "提示:")
                        Else
                            Call MsgBox(" 很抱歉 !!  查無 貴寶號 的 傳檔價目表 ....", MsgBoxStyle.Information, "提示:")
                        End If
                        T_客戶簡稱 = ""
                        T_傳檔網址 = ""
                        T_傳檔帳號 = ""
                        T_傳檔密碼 = ""
                    End If
                End With
            Else
                ' T_結帳方式 and T_送貨代寄 are not reset here and keep their earlier values.
                T_客戶代號 = ""
                T_客戶簡稱 = ""
                T_傳檔網址 = ""
                T_傳檔帳號 = ""
                T_傳檔密碼 = ""
                T_美工序號 = 0
                T_不秀金額 = False
                T_特別注意 = ""
                T_聯絡電話 = ""
                T_郵遞區號 = ""
                T_縣市鄉鎮 = ""
                T_公司地址 = ""
                T_營業稅別 = Vic.E0_營業稅別.應稅
                T_營業稅率 = 0.05
                T_客戶前導 = ""
                T_美工前導 = ""
                T_價格序號 = 0
                T_等級名稱 = ""
                T_送貨方式 = 0
            End If
        Catch ex As Exception
            ' The exception is logged and not rethrown, so the caller only sees the returned flag.
            App錯誤訊息.Write_錯誤訊息(ex)
        Finally
            Cursor.Current = Cursors.Default
        End Try
        Return bl確定
    End Function


    ''' <summary>
    ''' Both labels are visible only when a short name is set, 結帳方式 is 餘額管理 and 不秀金額 is False. A
    ''' null balance counts as 0, and the format shows 12345.5 as "12,345.5".
    ''' </summary>
    Public Sub Sub_客戶目前餘額(vvTLabel餘額1 As ToolStripLabel, vvTLabel餘額2 As ToolStripLabel)
        Dim vv餘額 As Decimal? = 0
        Dim bl開啟 As Boolean = False
        If Not String.IsNullOrEmpty(T_客戶簡稱) Then
            If T_結帳方式 = frm.A1.E0_結帳方式.餘額管理 Then
                Using dc = New OK.DC訂單DataContext(ConnString)
                    vv餘額 = dc.Get目前餘額(T_客戶代號)
                    If vv餘額 Is Nothing Then vv餘額 = 0
                    If T_不秀金額 = False Then bl開啟 = True
                End Using
            End If
        End If
        vvTLabel餘額1.Visible = bl開啟
        vvTLabel餘額2.Visible = bl開啟
        If bl開啟 Then vvTLabel餘額2.Text = vv餘額.Value.ToString("#,0.####")
    End Sub

End Module
