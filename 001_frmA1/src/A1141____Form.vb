' Shows the postal-code and township rows from a LINQ to SQL DataContext in a grid through the
' BindingSource bs郵遞區號, and lets the user add, edit or delete them. Add and edit open a modal
' A1142增修郵區Form that shares the same DataContext and BindingSource. Around each change the grid
' pointer is saved with Dgv_指標_記錄 and restored with Dgv_指標_還原. Any successful change sets
' Ret_是否異動, which FormClosing turns into the dialog result for the caller. A menu action rewrites
' five county names across every row, then reloads through a new DataContext.
Imports Vic
Imports Vic.VFunction
Imports Vic.Dgv_Module
Imports frm.A1.DC11


Public Class A1141郵遞區號Form
    ''' <summary>
    ''' Set True after a confirmed add, edit or delete; FormClosing returns OK when it is True and
    ''' Cancel when it is False.
    ''' </summary>
    Public Ret_是否異動 As Boolean = False
    ''' <summary>
    ''' The add and edit dialogs get this same context, so their changes and this form's queries
    ''' share one change tracker until the rewrite action replaces it.
    ''' </summary>
    Dim m_Dc郵區 As New DC11系統設定DataContext(Vic.VFunction.ConnString)
    Dim m_has新增 As Boolean = True
    Dim m_has修改 As Boolean = True
    Dim m_has刪除 As Boolean = True
    ''' <summary>
    ''' The constructor receives this as a String, and assigning it to Int32 converts it implicitly,
    ''' so the caller must pass numeric text.
    ''' </summary>
    Dim m_縣市鄉鎮長度 As Int32 = 0
    Sub New(ByVal has新增 As Boolean, ByVal has修改 As Boolean, ByVal has刪除 As Boolean,
            ByVal nn縣市鄉鎮長度 As String)

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_has新增 = has新增
        m_has修改 = has修改
        m_has刪除 = has刪除
        m_縣市鄉鎮長度 = nn縣市鄉鎮長度

        ' This is an ordinal string comparison, so any identifier that sorts before "H" shows the
        ' button.
        vvBtn其他.Visible = (Mai_軟體識別 < "H")
    End Sub
    Private Sub Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Ret_是否異動 = True Then
            Me.DialogResult = vbOK
        Else
            Me.DialogResult = vbCancel
        End If
    End Sub

    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' Loads every row and sorts the grid by postal code.
        bs郵遞區號.DataSource = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                               Select r)
        bs郵遞區號.Sort = "郵遞區號"

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        vbtn新增.Visible = m_has新增
        vbtn修改.Visible = m_has修改
        vbtn刪除.Visible = m_has刪除
        ' Cleared here, so only changes made after the form is shown affect the dialog result.
        Ret_是否異動 = False
    End Sub

    Private Sub vbtn離開_Click(sender As System.Object, e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub

    Private Sub vbtn新增_Click(sender As System.Object, e As System.EventArgs) Handles vbtn新增.Click
        ' The pointer is captured before the dialog so the grid can return to it after the data is
        ' rebound.
        Dim ar As ArrayList = Dgv_指標_記錄(bs郵遞區號, vvDgvA)
        Dim f_A1141 As New A1142增修郵區Form(E0_操作模式.新增, m_Dc郵區, bs郵遞區號, m_縣市鄉鎮長度)
        If f_A1141.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim n郵遞區號 As String = f_A1141.VicText郵遞區號.Text

            ' The source is re-queried so the new row appears in sorted order.
            bs郵遞區號.DataSource = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                   Select r)
            bs郵遞區號.Sort = "郵遞區號"
            Dgv_指標_還原(bs郵遞區號, vvDgvA, ar, True)
            ' This runs after the restore, so the new row wins. For example, if the new code sorts
            ' to index 5, Position becomes 5.
            For i As Int32 = 0 To bs郵遞區號.Count - 1
                If n郵遞區號 = DirectCast(bs郵遞區號(i), X32郵遞區號鄉鎮).郵遞區號 Then
                    bs郵遞區號.Position = i
                    Exit For
                End If
            Next

            Ret_是否異動 = True
        End If
    End Sub
    Private Sub vbtn修改_Click(sender As System.Object, e As System.EventArgs) Handles vbtn修改.Click
        Dim ar As ArrayList = Dgv_指標_記錄(bs郵遞區號, vvDgvA)
        Dim f_A1141 As New A1142增修郵區Form(E0_操作模式.修改, m_Dc郵區, bs郵遞區號, m_縣市鄉鎮長度)
        If f_A1141.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim n郵遞區號 As String = f_A1141.VicText郵遞區號.Text
            ' If the dialog changed the key, the row's sort place may move, so the source is
            ' re-queried and the pointer follows the code. Otherwise the same entity is still
            ' bound, and ResetBindings only repaints its values.
            If f_A1141.Ret_改主索引 = True Then
                bs郵遞區號.DataSource = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                       Select r)
                bs郵遞區號.Sort = "郵遞區號"
                For i As Int32 = 0 To bs郵遞區號.Count - 1
                    If n郵遞區號 = DirectCast(bs郵遞區號(i), X32郵遞區號鄉鎮).郵遞區號 Then
                        bs郵遞區號.Position = i
                        Exit For
                    End If
                Next
            Else
                bs郵遞區號.ResetBindings(False)
            End If

            Ret_是否異動 = True
            ' Here the saved pointer is restored after positioning, which is the reverse of the
            ' add path.
            Dgv_指標_還原(bs郵遞區號, vvDgvA, ar, True)
        End If

    End Sub

    Private Sub vbtn刪除_Click(sender As System.Object, e As System.EventArgs) Handles vbtn刪除.Click
        Dim ar As ArrayList = Dgv_指標_記錄(bs郵遞區號, vvDgvA)
        Dim nRet As MsgBoxResult = MsgBox("是否 刪除 ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "提示:")
        If nRet = vbYes Then
            Dim uo As New uo
            Dim nR As X32郵遞區號鄉鎮 = bs郵遞區號.Current
            ' The trimmed county name is kept before the delete so other rows of that county can
            ' still be looked up afterwards.
            uo.azs = nR.縣市.Trim
            m_Dc郵區.X32郵遞區號鄉鎮.DeleteOnSubmit(nR)
            m_Dc郵區.SubmitChanges()
            ' Once the row is committed, this checks whether any township row still names the
            ' county. If none does, the county row in X31 is deleted too.
            Dim ss As X32郵遞區號鄉鎮 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                          Where r.縣市.Trim = uo.azs
                                          Select r).FirstOrDefault
            If ss Is Nothing Then
                Dim s1 As X31郵遞區號縣市 = (From r In m_Dc郵區.X31郵遞區號縣市
                                               Where r.縣市.Trim = uo.azs
                                               Select r).FirstOrDefault

                m_Dc郵區.X31郵遞區號縣市.DeleteOnSubmit(s1)
                m_Dc郵區.SubmitChanges()
            End If

            ' The deleted entity is dropped from the bound list directly, without re-querying.
            bs郵遞區號.RemoveCurrent()
            bs郵遞區號.ResetBindings(False)

            Ret_是否異動 = True
            Dgv_指標_還原(bs郵遞區號, vvDgvA, ar, True)
        End If
    End Sub
    '-----2014/08/04------修改地址...
    Friend Class uo
        Public azs As String
    End Class
    ''' <summary>
    ''' Takes a county and a township and returns them as a two-element array in that order. Nothing
    ''' or empty input becomes "", and both values are trimmed.
    ''' </summary>
    Private Function subp鄉鎮地址(ByVal ssAddr1 As String,
                                  ByVal ssAddr2 As String) As String()

        Dim n鄉鎮地址 As String = If(String.IsNullOrEmpty(ssAddr1) = True, "", ssAddr1).Trim
        Dim n鄉鎮區 As String = If(String.IsNullOrEmpty(ssAddr2) = True, "", ssAddr2).Trim
        ' When the length check below fails, the trimmed originals are returned unchanged.
        Dim nx() As String = {n鄉鎮地址, n鄉鎮區}

        ' A rewrite needs both strings to be at least three characters long. It happens only when
        ' the county is one of the five listed names and the township's third character is 市, 巿, 鄉
        ' or 鎮. In that case the township is cut to its first two characters plus 區. For example,
        ' ("台北縣", "板橋市") becomes ("新北市", "板橋區"), while "三地門鄉" is left alone because its third
        ' character is 門. None of the new county names appears in a later test, so at most one
        ' rewrite applies.
        If n鄉鎮地址.Length > 2 AndAlso n鄉鎮區.Length > 2 Then
            If n鄉鎮地址 = "台北縣" AndAlso n鄉鎮區.Substring(2, 1) = "市" Then
                n鄉鎮地址 = "新北市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台北縣" AndAlso n鄉鎮區.Substring(2, 1) = "巿" Then
                n鄉鎮地址 = "新北市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台北縣" AndAlso n鄉鎮區.Substring(2, 1) = "鄉" Then
                n鄉鎮地址 = "新北市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台北縣" AndAlso n鄉鎮區.Substring(2, 1) = "鎮" Then
                n鄉鎮地址 = "新北市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "桃園縣" AndAlso n鄉鎮區.Substring(2, 1) = "市" Then
                n鄉鎮地址 = "桃園市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "桃園縣" AndAlso n鄉鎮區.Substring(2, 1) = "巿" Then
                n鄉鎮地址 = "桃園市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "桃園縣" AndAlso n鄉鎮區.Substring(2, 1) = "鄉" Then
                n鄉鎮地址 = "桃園市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "桃園縣" AndAlso n鄉鎮區.Substring(2, 1) = "鎮" Then
                n鄉鎮地址 = "桃園市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台中縣" AndAlso n鄉鎮區.Substring(2, 1) = "市" Then
                n鄉鎮地址 = "台中市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台中縣" AndAlso n鄉鎮區.Substring(2, 1) = "巿" Then
                n鄉鎮地址 = "台中市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台中縣" AndAlso n鄉鎮區.Substring(2, 1) = "鄉" Then
                n鄉鎮地址 = "台中市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台中縣" AndAlso n鄉鎮區.Substring(2, 1) = "鎮" Then
                n鄉鎮地址 = "台中市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台南縣" AndAlso n鄉鎮區.Substring(2, 1) = "市" Then
                n鄉鎮地址 = "台南市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台南縣" AndAlso n鄉鎮區.Substring(2, 1) = "巿" Then
                n鄉鎮地址 = "台南市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台南縣" AndAlso n鄉鎮區.Substring(2, 1) = "鄉" Then
                n鄉鎮地址 = "台南市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "台南縣" AndAlso n鄉鎮區.Substring(2, 1) = "鎮" Then
                n鄉鎮地址 = "台南市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "高雄縣" AndAlso n鄉鎮區.Substring(2, 1) = "市" Then
                n鄉鎮地址 = "高雄市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "高雄縣" AndAlso n鄉鎮區.Substring(2, 1) = "巿" Then
                n鄉鎮地址 = "高雄市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "高雄縣" AndAlso n鄉鎮區.Substring(2, 1) = "鄉" Then
                n鄉鎮地址 = "高雄市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If
            If n鄉鎮地址 = "高雄縣" AndAlso n鄉鎮區.Substring(2, 1) = "鎮" Then
                n鄉鎮地址 = "高雄市" : n鄉鎮區 = n鄉鎮區.Substring(0, 2) & "區"
            End If


            nx(0) = n鄉鎮地址 : nx(1) = n鄉鎮區
        End If
        Return nx
    End Function
    Private Sub 調整直轄市ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 調整直轄市ToolStripMenuItem.Click
        Dim nMsg As String = " 是否改寫地址 (台北縣/桃園縣/台中縣/台南縣/高雄縣) ?"
        Dim nR As MsgBoxResult = MsgBox(nMsg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "提示:")
        ' Any answer other than Yes leaves the data untouched.
        If nR <> vbYes Then Exit Sub

        ' All rows are loaded into an array first, so the table is not enumerated while its
        ' entities are being modified.
        Dim qq = (From r In m_Dc郵區.X32郵遞區號鄉鎮).ToArray
        For i As Int32 = 0 To qq.Length - 1
            Dim r As X32郵遞區號鄉鎮 = qq(i)
            Dim na() As String = subp鄉鎮地址(r.縣市, r.鄉鎮)
            r.縣市 = na(0) : r.鄉鎮 = na(1)
            ' Each row is committed separately, so a failure partway through keeps the rows
            ' already saved.
            m_Dc郵區.SubmitChanges()
        Next

        ' A new context discards the cached entities, so the reload reads the rewritten values
        ' from the database.
        m_Dc郵區 = Nothing
        m_Dc郵區 = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        bs郵遞區號.DataSource = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                               Select r)
        bs郵遞區號.Sort = "郵遞區號"

        MsgBox(" 修 改 完 成 .. ", MsgBoxStyle.OkOnly, "提示:")
    End Sub
End Class
