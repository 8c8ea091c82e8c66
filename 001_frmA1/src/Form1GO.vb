''' <summary>
''' Edits nine text boxes: one button blanks them all, one passes the first eight to Pass_Module for
''' writing, and one fills all nine from the string array Pass_Module returns.
''' </summary>
Public Class Form1GO


    Private Sub vvBtn清除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn清除.Click
        Me.VicText0抬頭.Text = ""
        Me.VicText1資料庫.Text = ""
        Me.VicText2產品.Text = ""
        Me.VicText3主機.Text = ""
        Me.VicText4帳號.Text = ""
        Me.VicText5密碼.Text = ""
        Me.VicText6UserID.Text = ""
        Me.VicText7Module.Text = ""
        Me.VicText8硬體ID.Text = ""
    End Sub

    Private Sub vvBtn寫入_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn寫入.Click
        ' The hardware ID box is not passed, so writing never stores it, and a False result shows
        ' no message at all.
        If Pass_Module.Fun_密碼鎖_寫入(Me.VicText0抬頭.Text, Me.VicText1資料庫.Text, Me.VicText2產品.Text, Me.VicText3主機.Text, Me.VicText4帳號.Text, Me.VicText5密碼.Text, Me.VicText6UserID.Text, Me.VicText7Module.Text) = True Then
            MsgBox(" 寫入成功 ...")
        End If
    End Sub

    Private Sub vvBtn讀取_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn讀取.Click
        Dim ss As String()

        ss = Pass_Module.Fun_密碼鎖_讀取()
        ' The returned array needs at least nine elements, indexes 0 to 8; a shorter one throws at
        ' the first missing index.
        Me.VicText0抬頭.Text = ss(0)
        Me.VicText1資料庫.Text = ss(1)
        Me.VicText2產品.Text = ss(2)
        Me.VicText3主機.Text = ss(3)
        Me.VicText4帳號.Text = ss(4)
        Me.VicText5密碼.Text = ss(5)
        Me.VicText6UserID.Text = ss(6)
        Me.VicText7Module.Text = ss(7)
        Me.VicText8硬體ID.Text = ss(8)
    End Sub
End Class
