' Reads and writes images in the 系統設定相片 table under the fixed 序號 keys 2001, 2101 and 2102, turning
' stored bytes into Image or Bitmap objects through GRA_Module, and also checks passwords and
' disables UI items. Every image method takes an optional ByRef data context: when none is given
' it creates one from Vic.VFunction.ConnString and hands it back through the argument, so one
' context can be reused across calls. Setters call SubmitChanges only on a context they created
' themselves. Getters return Nothing when the row or its 相片 is missing.
Partial Public Class SYS_Class

    ''' <summary>
    ''' The delegates differ only in the key they carry: a String for 工單編號 and ITEM, an Integer for
    ''' the 序號 keys.
    ''' </summary>
    Public Delegate Sub Go列印工單EventEventHandler(ByVal sender As Object, ByVal ss工單編號 As String)
    Public Delegate Sub Go工單EventEventHandler(ByVal sender As Object, ByVal ss工單編號 As String)
    Public Delegate Sub Go產品EventITEMEventHandler(ByVal sender As Object, ByVal ssITEM As String)
    Public Delegate Sub Go製程EventEventHandler(ByVal sender As Object, ByVal nnB9C序號 As Integer)
    Public Delegate Sub Go訂單EventEventHandler(ByVal sender As Object, ByVal nnO2序號 As Integer)
    Public Delegate Sub Go配方EventEventHandler(ByVal sender As Object, ByVal nnM1序號 As Integer)

    ''' <summary>
    ''' Because dc is ByRef, the context created here is handed back to the caller's variable, so a
    ''' later call with it does not open another.
    ''' </summary>
    Public Function GetBitmap2001(Optional ByRef dc As DC11系統設定DataContext = Nothing) As System.Drawing.Bitmap
        Dim out As System.Drawing.Bitmap = Nothing
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        ' Only the first row with 序號 2001 is used, whichever copy rs(0) gives.
        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2001 Select r
        If rs.Count > 0 Then
            Dim oo As DC11.系統設定相片 = rs(0)
            If oo.相片 IsNot Nothing Then
                out = GRA_Module.Gra_BinaryToBitmap(oo.相片.ToArray)
            End If
        End If
        Return out
    End Function

    ''' <summary>
    ''' Update-or-insert for key 2101: a missing row is created with that 序號 and queued with
    ''' InsertOnSubmit, so nothing reaches the database until SubmitChanges runs.
    ''' </summary>
    Public Sub SetImage2101(ByVal ooImage As System.Drawing.Image, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bSubmit As Boolean = False
        If dc Is Nothing Then
            bSubmit = True
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2101 Select r
        Dim oo As DC11.系統設定相片
        If rs.Count = 0 Then
            oo = New DC11.系統設定相片
            oo.序號 = 2101
            dc.系統設定相片.InsertOnSubmit(oo)
        Else
            oo = rs(0)
        End If

        ' Passing Nothing clears the stored bytes but keeps the row, so later getters find it and
        ' return Nothing.
        If ooImage Is Nothing Then
            oo.相片 = Nothing
        Else
            oo.相片 = GRA_Module.Gra_BinaryFrImage(ooImage)
        End If
        ' When the caller supplied dc, the change stays pending on that context, and the caller
        ' must call SubmitChanges, which lets several settings be saved in one submit.
        If bSubmit Then
            dc.SubmitChanges()
        End If
    End Sub

    ''' <summary>
    ''' Matches GetBitmap2101 except that the bytes go through Gra_BinaryToImage instead of
    ''' Gra_BinaryToBitmap.
    ''' </summary>
    Public Function GetImage2101(Optional ByRef dc As DC11系統設定DataContext = Nothing) As System.Drawing.Image
        Dim out As System.Drawing.Image = Nothing
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2101 Select r
        If rs.Count > 0 Then
            Dim oo As DC11.系統設定相片 = rs(0)
            If oo.相片 IsNot Nothing Then
                out = GRA_Module.Gra_BinaryToImage(oo.相片.ToArray)
            End If
        End If
        Return out
    End Function

    Public Function GetBitmap2101(Optional ByRef dc As DC11系統設定DataContext = Nothing) As System.Drawing.Bitmap
        Dim out As System.Drawing.Bitmap = Nothing
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2101 Select r
        If rs.Count > 0 Then
            Dim oo As DC11.系統設定相片 = rs(0)
            If oo.相片 IsNot Nothing Then
                out = GRA_Module.Gra_BinaryToBitmap(oo.相片.ToArray)
            End If
        End If
        Return out
    End Function

    ''' <summary>
    ''' Works like SetImage2101, but for key 2102.
    ''' </summary>
    Public Sub SetImage2102(ByVal ooImage As System.Drawing.Image, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bSubmit As Boolean = False
        If dc Is Nothing Then
            bSubmit = True
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2102 Select r
        Dim oo As DC11.系統設定相片
        If rs.Count = 0 Then
            oo = New DC11.系統設定相片
            oo.序號 = 2102
            dc.系統設定相片.InsertOnSubmit(oo)
        Else
            oo = rs(0)
        End If

        If ooImage Is Nothing Then
            oo.相片 = Nothing
        Else
            oo.相片 = GRA_Module.Gra_BinaryFrImage(ooImage)
        End If
        If bSubmit Then
            dc.SubmitChanges()
        End If
    End Sub

    Public Function GetImage2102(Optional ByRef dc As DC11系統設定DataContext = Nothing) As System.Drawing.Image
        Dim out As System.Drawing.Image = Nothing
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2102 Select r
        If rs.Count > 0 Then
            Dim oo As DC11.系統設定相片 = rs(0)
            If oo.相片 IsNot Nothing Then
                out = GRA_Module.Gra_BinaryToImage(oo.相片.ToArray)
            End If
        End If
        Return out
    End Function

    Public Function GetBitmap2102(Optional ByRef dc As DC11系統設定DataContext = Nothing) As System.Drawing.Bitmap
        Dim out As System.Drawing.Bitmap = Nothing
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        End If

        Dim rs = From r In dc.系統設定相片 Where r.序號 = 2102 Select r
        If rs.Count > 0 Then
            Dim oo As DC11.系統設定相片 = rs(0)
            If oo.相片 IsNot Nothing Then
                out = GRA_Module.Gra_BinaryToBitmap(oo.相片.ToArray)
            End If
        End If
        Return out
    End Function

    ''' <summary>
    ''' Returns OK_回叫訊息 unchanged when the password passes, or otherwise the message for the first
    ''' rule it breaks: missing input, then length, then allowed characters, then mix.
    ''' </summary>
    Public Function CheckPassword(ByVal pw As String) As String
        Dim OK_回叫訊息 As String = ""
        ' A length setting of 0 turns off every check, so even an empty password is accepted.
        If 參數_D4密碼長度 = 0 Then Return OK_回叫訊息
        '密碼原則 參數_D5密碼原則


        '檢查必輸入(No Blank input password!).
        If String.IsNullOrEmpty(pw) Then
            Return "未輸入密碼"
        End If

        '檢查長度(Length must be at least 參數_D4密碼長度).
        If pw.Length < 參數_D4密碼長度 Then
            Return String.Format("密碼字數最少需{0}位數", 參數_D4密碼長度)
        End If

        '檢查字串僅可為數字大小寫(Only number or charactor(upper or lower)).
        Dim flagNum As Integer
        Dim flagLow As Integer
        Dim flagUp As Integer

        '若不在以下條件則有誤.
        For Each c As Char In pw
            If Char.IsLower(c) Then
                flagLow = 1
            ElseIf Char.IsUpper(c) Then
                flagUp = 1
            ElseIf Char.IsDigit(c) Then
                flagNum = 1
            Else
                Return "密碼字元必須是數字或英文字母大小寫"
            End If
        Next

        If 參數_D5密碼原則 Then
            ' Each class counts once however often it occurs: with 參數_D5密碼原則 on, "abc123" gives
            ' 1+0+1 = 2 and passes, while "abcdef" gives 1 and fails.
            If flagLow + flagUp + flagNum < 2 Then
                Return "密碼必須是數字或英文字母大小寫任 2 種以上所組合"
            End If
        End If

        Return OK_回叫訊息
    End Function

    ''' <summary>
    ''' A True flag leaves the control as it is; this never sets Enabled or Visible back to True.
    ''' </summary>
    Public Sub IsDisable(ByVal control As Control, ByVal flag As Boolean)
        If Not flag Then
            control.Enabled = False
            If 參數_D2隱藏功能 Then
                control.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This overload exists because ToolStripItem does not derive from Control; the logic is the
    ''' same.
    ''' </summary>
    Public Sub IsDisable(ByVal control As ToolStripItem, ByVal flag As Boolean)
        If Not flag Then
            control.Enabled = False
            If 參數_D2隱藏功能 Then
                control.Visible = False
            End If
        End If
    End Sub
End Class
