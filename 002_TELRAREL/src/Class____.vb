' Builds a hyphen-separated remote file name and a product-spec line for a print job from public
' fields that callers fill in after construction. The constructor blanks most fields and keeps
' only the tail sequence number. Get遠端檔名 joins the segments, checks them, and then converts
' full-width symbols through func全型轉半型 and func轉字碼. Get遠端檔名 also rewrites ssC3其他項目 in place by
' wrapping it in brackets, so calling it first changes what Get摘要 returns later.
Imports OKPublic

Public Class Class合版更名
    '分隔符號..
    Const C_分隔減號 As String = "-"
    Const C_分隔底線 As String = "_"
    '項目分隔..
    Const C_項目左括 As String = "["
    Const C_項目右括 As String = "]"

    Public ssA1客戶前導 As String = "北" '北海岸.. 來自 客戶資料
    Public ssA2美工前導 As String = "松" '來自 美工資料

    Public ssB1客戶簡稱 As String = "晨曦" '來自 客戶資料
    'C區,共用------------------------------------------------
    Public ssC1檔名品名 As String = "4季三杯雞(代寄)" '品名名稱
    Public ssC2串接名稱 As String = "大分類_分類1_分類2_分類3" '分類 名稱
    Public ssC3其他項目 As String = "(燙金_壓線)"
    Public ssC4訂單說明 As String = ""
    ''' <summary>
    ''' Must be non-zero, or Get遠端檔名 returns a warning text instead of a name.
    ''' </summary>
    Public nnC5尾階序號 As Integer = 0
    Public ssC6送貨地點 As String = ""

    '品名,細項目-------------------------
    Public ssD1檔名代號 As String = "J" '業務大項代碼
    Public ssE1種數 As String = "1"
    Public ssE2單雙面 As String = "單面"

    Public ssE3數量 As String = "5"
    Public ssE4單位 As String = "盒"
    Public ssE5尺寸 As String = "20x30公分"
    '其他備註------------------------------------------------------
    Public ssF1樣式 As String = "5"
    ''' <summary>
    ''' With the default "1M", the trailing "-1M" is dropped from the file name, and Val gives 1, so
    ''' Get品名規格 leaves it out.
    ''' </summary>
    Public ssF2模大 As String = "1M" '尾碼再加入 模大...

    ''' <summary>
    ''' Appended after the "-1M" trim, so the 250-character check counts it.
    ''' </summary>
    Public ss副檔名 As String = String.Empty

    '------------------------------------------------------
    Sub New(nn尾階序號 As Integer)
        '------------------------------------------------------
        ssA1客戶前導 = ""
        ssA2美工前導 = ""

        ssB1客戶簡稱 = ""

        '------------------------------------------------------
        ssC1檔名品名 = ""
        ssC2串接名稱 = ""
        ssC3其他項目 = ""
        ssC4訂單說明 = ""
        '------------------------------------------------------
        nnC5尾階序號 = nn尾階序號
        ssD1檔名代號 = "" '代號別名? 區分用途
        ssE1種數 = "1"
        ssE2單雙面 = "單面"
        ssE3數量 = "1"
        ssE4單位 = ""
        ssE5尺寸 = ""
        ssF1樣式 = ""
        ssF2模大 = "1M" '尾碼再加入 模大...

        ss副檔名 = String.Empty
    End Sub

#Region "遠端檔名.."
    Public Function Get遠端檔名() As String '檔名
        Dim ss檔名 As String = String.Empty
        Dim nn數量 As Integer
        '-------------------------------------------------------------
        Dim ss摘要 As String = ""
        ' The four branches cover every combination of note and delivery place. Only the place
        ' text is written into the name, and the note shows up only as the fixed word "(說明)".
        If Not String.IsNullOrEmpty(Me.ssC4訂單說明) AndAlso Not String.IsNullOrEmpty(Me.ssC6送貨地點) Then
            ss摘要 = String.Format("(說明+{0})", Me.ssC6送貨地點) '備註別名
        ElseIf Not String.IsNullOrEmpty(Me.ssC4訂單說明) AndAlso String.IsNullOrEmpty(Me.ssC6送貨地點) Then
            ss摘要 = "(說明)" '備註別名
        ElseIf String.IsNullOrEmpty(Me.ssC4訂單說明) AndAlso Not String.IsNullOrEmpty(Me.ssC6送貨地點) Then
            ss摘要 = String.Format("({0})", Me.ssC6送貨地點) '備註別名
        Else
            ss摘要 = ""
        End If
        '-------------------------------------------------------------
        Dim ss尾階 As String = Me.nnC5尾階序號.ToString
        Dim ss單雙面 As String = "_"
        ' VB compares Nothing as equal to "", so an empty or Nothing value keeps "_". "雙面" gives
        ' "W", and any other non-empty text gives "V".
        If Me.ssE2單雙面 > "" Then ss單雙面 = CStr(IIf(Me.ssE2單雙面 = "雙面", "W", "V"))
        ' Val reads leading digits, so "5盒" gives 5. Text with no leading number gives 0, which
        ' later triggers the quantity warning.
        nn數量 = Val(Me.ssE3數量)
        Dim ss數量 As String = nn數量.ToString '不用補 0 .. 因只靠 代號關連更名批次.. 不靠排序
        '-------------------------------------------------------------
        If Not String.IsNullOrEmpty(Me.ssC3其他項目) AndAlso Not Me.ssC3其他項目.StartsWith(C_項目左括) Then
            If Me.ssC3其他項目.StartsWith(C_分隔底線) Then
                Me.ssC3其他項目 = Me.ssC3其他項目.Substring(1)
            End If
            Me.ssC3其他項目 = C_項目左括 + Me.ssC3其他項目 + C_項目右括
        End If
        ' Example: A1="N", A2="S", B1="K", C1="P", C2="_X", C3="Y", no note or place, D1="J",
        ' E1="1", E2="雙面", E3="5", F1="", F2="1M" gives "NS-K-P_X[Y]-J-1W5-1M", which the next
        ' step trims to "NS-K-P_X[Y]-J-1W5".
        ss檔名 = Me.ssA1客戶前導 + Me.ssA2美工前導 + C_分隔減號 + Me.ssB1客戶簡稱 + C_分隔減號 + Me.ssC1檔名品名 +
            Me.ssC2串接名稱 + Me.ssC3其他項目 + ss摘要 + C_分隔減號 +
            Me.ssD1檔名代號 + C_分隔減號 +
            Me.ssE1種數 + ss單雙面 + ss數量 + C_分隔減號 + Me.ssF1樣式 + Me.ssF2模大
        '-------------------------------------------------------------
        If ss檔名.EndsWith("-1M") Then
            ss檔名 = ss檔名.Substring(0, ss檔名.Length - 3)
        End If
        '-------------------------------------------------------------


        ss檔名 += Me.ss副檔名 '.kdp ... 或 .jpg
        '已知檢查.. 品名 為空...

        If String.IsNullOrEmpty(Me.ssB1客戶簡稱) Then
            ss檔名 = " 請指定 客戶 ..."
        ElseIf String.IsNullOrEmpty(Me.ssC1檔名品名) Then
            ss檔名 = " 請指定 舊檔 ..."
        ElseIf nn數量 = 0 Then
            ss檔名 = " 尚未設定 數量 ... "
        ElseIf Me.nnC5尾階序號 = 0 Then
            ss檔名 = " 尚未設定 尾階 ..."
        ElseIf Me.ssC1檔名品名.Contains(C_分隔減號) Then
            MsgBox("原始檔名 請勿含有 減號 符號 ...", MsgBoxStyle.Critical, "禁止操作:")
            ss檔名 = String.Empty
        ElseIf ss檔名.Length > 250 Then
            MsgBox("檔名長度 請勿超過 250 個字 !! ", MsgBoxStyle.Critical, "禁止操作:")
            ss檔名 = String.Empty
        End If
        '-------------------------------------------------------------
        Return Me.func全型轉半型(ss檔名)
    End Function

    ''' <summary>
    ''' 抓出.. 擷取的資料內容小部份(else end_of_file).. 可能要顯示給 使用者, 確認是否正確讀取...
    ''' </summary>
    Public Function Get摘要() As String
        Dim ss摘要 As String = String.Empty

        If String.IsNullOrEmpty(Me.ssC4訂單說明) Then
            ss摘要 = Me.ssC1檔名品名 + " " + Me.ssC3其他項目
        Else
            ss摘要 = Me.ssC4訂單說明 + " " + Me.ssC1檔名品名 + " " + Me.ssC3其他項目
        End If
        Return ss摘要
    End Function

    ''' <summary>
    ''' 說明: 全型轉半型
    ''' </summary>
    ''' <param name="ss檔名全">全型</param>
    ''' <returns>半型</returns>
    Private Function func全型轉半型(ss檔名全 As String) As String
        ' Processes one UTF-16 character at a time. Nothing or empty input returns "".
        Dim ss半檔名 As String = ""
        Dim ss單byte As String = ""
        Dim ss換成 As String = ""
        If Not String.IsNullOrEmpty(ss檔名全) Then
            For nn As Integer = 0 To ss檔名全.Length - 1
                ss單byte = ss檔名全.Substring(nn, 1)
                ss換成 = Me.func轉字碼(ss單byte)
                ss半檔名 += ss換成
            Next
        End If
        Return ss半檔名
    End Function

    ''' <summary>
    ''' 說明: 全型轉半型
    ''' </summary>
    ''' <param name="ssByte">全型</param>
    ''' <returns>半型</returns>
    Private Function func轉字碼(ssByte As String) As String
        ' Characters not listed are returned unchanged. No mapping produces "-", so conversion
        ' never adds a segment separator. Several symbols, such as full-width minus, slash, @ and
        ' ～, become "_" rather than their half-width form, and "＊" becomes "x".
        Dim ss換成 As String = ssByte
        Select Case ssByte
            Case "　" '全型空白
                ss換成 = " "
            Case "～"
                ss換成 = "_"
            Case "＠"
                ss換成 = "_"
            Case "＃"
                ss換成 = "#"
            Case "＄"
                ss換成 = "$"
            Case "︿"
                ss換成 = "^"
            Case "＆"
                ss換成 = "&"
            Case "（"
                ss換成 = "("
            Case "）"
                ss換成 = ")"
            Case "［"
                ss換成 = "["
            Case "］"
                ss換成 = "]"
            Case "｛"
                ss換成 = "{"
            Case "｝"
                ss換成 = "}"
            Case "＋"
                ss換成 = "+"
            Case "－"
                ss換成 = "_"
            Case "＊"
                ss換成 = "x"
            Case "／"
                ss換成 = "_"
            Case "＿"
                ss換成 = "_"
            Case "＝"
                ss換成 = "="
            Case "，"
                ss換成 = ","
            Case "、"
                ss換成 = "_"
            Case Else
        End Select

        Return ss換成
    End Function
#End Region

    ''' <summary>
    ''' Example: C2="_大_小", E5="20 x 30", E3="5", E4="盒", E2="單面", F1="", F2="2M", E1="1" gives "大_小
    ''' 20x30 5盒 單面 (2M) X 1".
    ''' </summary>
    Public Function Get品名規格() As String
        Dim ss品名規格 As String = ""
        Dim nn數量 As Integer
        '-------------------------------------------------------------
        nn數量 = Val(Me.ssE3數量)
        Dim ss數量 As String = nn數量.ToString '不用補 0 .. 因只靠 代號關連更名批次.. 不靠排序
        '-------------------------------------------------------------
        Dim ss品名串接 As String = Me.ssC2串接名稱
        If ss品名串接.StartsWith(C_分隔底線) Then
            ss品名串接 = ss品名串接.Substring(1)
        End If

        '-------------------------------------------------------------
        Dim ss尺寸 As String = Me.ssE5尺寸.Replace(" ", "")

        If ss尺寸 > "" Then
            ss尺寸 = " " + ss尺寸
        End If

        '-------------------------------------------------------------
        ss品名規格 = ss品名串接 + ss尺寸 + " " + ss數量 + Me.ssE4單位.Trim()
        '-------------------------------------------------------------
        If Me.ssE2單雙面 > "" Then
            ss品名規格 += " " + Me.ssE2單雙面
        End If
        If Me.ssF1樣式 > "" Then
            ss品名規格 += " (" + Me.ssF1樣式 + ")"
        End If
        ' Val("2M") is 2, so only mold sizes above 1 are shown. The default "1M" is omitted.
        If Val(Me.ssF2模大) > 1 Then
            ss品名規格 += " (" + Me.ssF2模大 + ")"
        End If
        ss品名規格 += " X " + Me.ssE1種數
        '-------------------------------------------------------------
        Return ss品名規格
    End Function

    ''' <summary>
    ''' Calls Contains on the argument, so a Nothing argument raises an exception.
    ''' </summary>
    Public Function func減號to底線(ssTxt As String) As String
        '-------------------------------------------------------------
        If ssTxt.Contains(C_分隔減號) Then
            ssTxt = ssTxt.Replace(C_分隔減號, C_分隔底線)
        End If
        Return ssTxt
    End Function

End Class
