' Maintains lists of preset text entries (預設項目 rows), grouped by a field name. The caller fills
' In_Arr選單標題 with the field names to show in the list box. Picking a name loads that name's rows,
' ordered by 順序, into bs預設項目 through subp更新資料. The add, edit, delete, move and sort handlers
' change tracked rows in the private context m_DcA, submit at once, then renumber or reload and
' set m_Iss異動. Edits and deletes first ask In_Lst項目異動 how many records use the old value, and run
' its follow-up after saving. On closing after any change, the shared TOP_DC常駐 context is rebuilt
' and the dialog returns OK.
Imports System.Data.Linq
Imports Vic

Public Class A1151預設項目Form
    ''' <summary>
    ''' 系統現有的 項目
    ''' </summary>
    Public In_Arr選單標題() As String

    ''' <summary>
    ''' 對應In_Arr選單標題 的長度
    ''' </summary>
    Public In_Arr資料長度() As Integer = {}

    ''' <summary>
    ''' 有些要再排序的資料 設定如此
    ''' </summary>
    Public In_Iss再排序 As Boolean = True
    ''' <summary>
    ''' 項目異動 清單
    ''' </summary>
    Public In_Lst項目異動 As List(Of SYS_項目異動)

    ''' <summary>
    ''' All reads and writes on this form go through this context, and the grid is bound to its
    ''' queries, so edits to a bound row become pending changes here.
    ''' </summary>
    Private m_DcA As New DC21常駐資料DataContext(VFunction.ConnString)

    ''' <summary>
    ''' Maximum text length handed to the entry dialog; recomputed on every reload for the selected
    ''' field name.
    ''' </summary>
    Private m_長度 As Integer = 0
    ''' <summary>
    ''' Set after each successful submit and read when the form closes.
    ''' </summary>
    Private m_Iss異動 As Boolean = False


    ''' <summary>
    ''' A new shared context is created so that later screens reread preset rows instead of using
    ''' values cached before this form's changes; DialogResult OK tells the caller to refresh.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If m_Iss異動 Then
            TOP_DC常駐 = Nothing
            TOP_DC常駐 = New DC21常駐資料DataContext(VFunction.ConnString)
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ListBox選項.Items.AddRange(In_Arr選單標題)
        If In_Iss再排序 Then
            ListBox選項.Sorted = True
        End If

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' vIs完成Shown stays False while Load fills and sorts the list box, so those selection events do
    ''' nothing; setting SelectedIndex here then fires the first real load.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        vIs完成Shown = True
        ListBox選項.SelectedIndex = 0

    End Sub

    Private Sub vbtn離開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Passing 0 reselects no particular row, so the grid starts on its first row.
    ''' </summary>
    Private Sub ListBox選項_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox選項.SelectedIndexChanged
        If Not vIs完成Shown Then Exit Sub

        subp更新資料(0)

    End Sub
    ''' <summary>
    ''' The label text set here is the key for every later query, insert and duplicate check on this
    ''' form. nn序 is the 序 of the row to reselect after reloading; with 0, or a 序 not in the list,
    ''' the position stays at the start. For example, with rows whose 序 are 7, 3 and 9 in display
    ''' order, nn序 = 9 moves the position to 2.
    ''' </summary>
    Private Sub subp更新資料(ByVal nn序 As Integer)
        Me.Cursor = Cursors.WaitCursor

        vLal標題.Text = ListBox選項.Text

        ' The query is bound directly, so its rows are tracked by m_DcA and changes made through
        ' bs預設項目.Current can be submitted later.
        Dim mq報表來源 = From r In m_DcA.預設項目 Where r.欄位名稱 = vLal標題.Text _
                         Order By r.順序

        bs預設項目.DataSource = mq報表來源
        bs預設項目.ResetBindings(False)

        vvA欄位資料Column.HeaderText = vLal標題.Text

        m_長度 = subp欄位長度(vLal標題.Text)

        '重定 contact的 顯示 指針
        Dim bs指標 As BindingSource = bs預設項目
        ' A linear scan is enough here because one field name's list is what is loaded.
        If nn序 > 0 Then
            Dim r預設項目 As DC21.預設項目
            For kk = 0 To bs指標.Count - 1
                r預設項目 = bs指標.Item(kk)
                If r預設項目.序 = nn序 Then
                    bs指標.Position = kk
                    Exit For
                End If
            Next

        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Lookup order: first a length given by the caller for this name, then the fixed table, then
    ''' the default 36. For example, with In_Arr選單標題 = {"A","B"} and In_Arr資料長度 = {20}, "A" gets 20.
    ''' "B" has index 1, which is outside the lengths array, so it falls through to the table; a
    ''' name found nowhere gets 36.
    ''' </summary>
    Private Function subp欄位長度(ByVal ss欄位名稱 As String) As Integer

        Dim nn長度 As Integer = 36
        Dim Iss = True

        If In_Arr資料長度.Length > 0 Then
            Dim ll如果 = System.Array.IndexOf(In_Arr選單標題, ss欄位名稱)
            If ll如果 > -1 AndAlso ll如果 < In_Arr資料長度.Length Then
                nn長度 = In_Arr資料長度(ll如果)
                Iss = False
            End If
        End If

        If Iss Then
            ' Select Case True runs only the first Case that is true. For names listed twice, such
            ' as 系統_公司寶號, the earlier value is the one returned.
            Select Case True
                Case ss欄位名稱 = "工務姓名"
                    nn長度 = 8
                Case ss欄位名稱 = "公司寶號"
                    nn長度 = 36
                Case ss欄位名稱 = "出貨方式"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷工單備註"
                    nn長度 = 100
                Case ss欄位名稱 = "印刷加工備註"
                    nn長度 = 100
                Case ss欄位名稱 = "印刷印版來源"
                    nn長度 = 30
                Case ss欄位名稱 = "印刷印版到位"
                    nn長度 = 100
                Case ss欄位名稱 = "印刷印後版務"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷色序備註"
                    nn長度 = 100
                Case ss欄位名稱 = "印刷估價備註"
                    nn長度 = 200
                Case ss欄位名稱 = "印刷底片來源"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷看印人員"
                    nn長度 = 100
                Case ss欄位名稱 = "印刷計價基數"
                    nn長度 = 4
                Case ss欄位名稱 = "印刷留版紀錄"
                    nn長度 = 100
                Case ss欄位名稱 = "印刷紙別名稱"
                    nn長度 = 14
                Case ss欄位名稱 = "印刷紙張到位"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷紙張磅數"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷項目"
                    nn長度 = 10
                Case ss欄位名稱 = "印刷塑膠材質"
                    nn長度 = 14
                Case ss欄位名稱 = "印刷塑膠厚度"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷數量單位"
                    nn長度 = 6
                Case ss欄位名稱 = "材料分類"
                    nn長度 = 10
                Case ss欄位名稱 = "材料單位"
                    nn長度 = 4
                Case ss欄位名稱 = "客戶分類"
                    nn長度 = 8
                Case ss欄位名稱 = "原始工單底片位置"
                    nn長度 = 20
                Case ss欄位名稱 = "原始工單摘要記錄"
                    nn長度 = 100
                Case ss欄位名稱 = "員工職稱"
                    nn長度 = 6
                Case ss欄位名稱 = "庫存紙入庫備註"
                    nn長度 = 100
                Case ss欄位名稱 = "庫存紙出庫備註"
                    nn長度 = 100
                Case ss欄位名稱 = "庫存紙存放位置"
                    nn長度 = 12
                Case ss欄位名稱 = "紙張來紙備註"
                    nn長度 = 100
                Case ss欄位名稱 = "紙張採購備註"
                    nn長度 = 100
                Case ss欄位名稱 = "帳款付款備註"
                    nn長度 = 100
                Case ss欄位名稱 = "帳款收款備註"
                    nn長度 = 100
                Case ss欄位名稱 = "帳款折讓原因"
                    nn長度 = 12
                Case ss欄位名稱 = "帳款沖銷備註"
                    nn長度 = 100
                Case ss欄位名稱 = "產品分類"
                    nn長度 = 10
                Case ss欄位名稱 = "票據代收帳號"
                    nn長度 = 20
                Case ss欄位名稱 = "牌價等級"
                    nn長度 = 8
                Case ss欄位名稱 = "業務姓名"
                    nn長度 = 8
                Case ss欄位名稱 = "廠商分類"
                    nn長度 = 20
                Case ss欄位名稱 = "報價幣別"
                    nn長度 = 8

                Case ss欄位名稱 = "系統_客戶分類"
                    nn長度 = 8
                Case ss欄位名稱 = "系統_傳檔網址"
                    nn長度 = 36
                Case ss欄位名稱 = "系統_公司寶號"
                    nn長度 = 20
                Case ss欄位名稱 = "系統_廠商分類"
                    ' This length and the two material-category lengths below depend on Mai_軟體識別:
                    ' 20 when it equals "H", otherwise 8.
                    nn長度 = If(Mai_軟體識別 = "H", 20, 8)
                Case ss欄位名稱 = "系統_員工職稱"
                    nn長度 = 8
                Case ss欄位名稱 = "系統_材料分類"
                    nn長度 = If(Mai_軟體識別 = "H", 20, 8)
                Case ss欄位名稱 = "系統_材料分類2"
                    nn長度 = If(Mai_軟體識別 = "H", 20, 8)
                Case ss欄位名稱 = "系統_領料部門"
                    nn長度 = 8

                Case ss欄位名稱 = "產品_產品型式"
                    nn長度 = 16
                Case ss欄位名稱 = "產品_庫存位置"
                    nn長度 = 12

                Case ss欄位名稱 = "估價_牌價等級"
                    nn長度 = 8
                Case ss欄位名稱 = "估價_規格描述"
                    nn長度 = 36
                Case ss欄位名稱 = "估價_估價備註"
                    nn長度 = 36

                Case ss欄位名稱 = "工單_工單備註"
                    nn長度 = 36
                Case ss欄位名稱 = "工單_印刷項目"
                    nn長度 = 10
                Case ss欄位名稱 = "工單_紙張磅數"
                    nn長度 = 8
                Case ss欄位名稱 = "工單_紙別名稱"
                    nn長度 = 14
                Case ss欄位名稱 = "工單_塑膠厚度"
                    nn長度 = 8
                Case ss欄位名稱 = "工單_塑膠材質"
                    nn長度 = 10
                Case ss欄位名稱 = "工單_數量單位"
                    nn長度 = 4
                Case ss欄位名稱 = "工單_加工備註"
                    nn長度 = 36
                Case ss欄位名稱 = "工單_用版方式"
                    nn長度 = 20
                Case ss欄位名稱 = "工單_刀模方式"
                    nn長度 = 20
                Case ss欄位名稱 = "工單_印刷色樣"
                    nn長度 = 20
                Case ss欄位名稱 = "工單_印刷顏色"
                    nn長度 = 36

                Case ss欄位名稱 = "訂單_另計項目"
                    nn長度 = 36
                Case ss欄位名稱 = "訂單_客戶類別"
                    nn長度 = 50

                Case ss欄位名稱 = "業務_特別費分類"
                    nn長度 = 8
                Case ss欄位名稱 = "業務_派車車號"
                    nn長度 = 12

                Case ss欄位名稱 = "印刷_印版來源"
                    nn長度 = 8
                Case ss欄位名稱 = "印刷_看印人員"
                    nn長度 = 20

                Case ss欄位名稱 = "紙張_送達地點"
                    nn長度 = 14

                Case ss欄位名稱 = "帳款_收款備註"
                    nn長度 = 36
                Case ss欄位名稱 = "帳款_付款備註"
                    nn長度 = 36
                Case ss欄位名稱 = "帳款_沖銷備註"
                    nn長度 = 36
                Case ss欄位名稱 = "帳款_支付方式"
                    nn長度 = 8

                Case ss欄位名稱 = "系統_公司寶號"
                    nn長度 = 36
                Case ss欄位名稱 = "系統_員工部門"
                    nn長度 = 6
                Case ss欄位名稱 = "系統_員工職稱"
                    nn長度 = 6
                Case ss欄位名稱 = "系統_客戶分類"
                    nn長度 = 8
                Case ss欄位名稱 = "系統_廠商分類"
                    nn長度 = 20

                Case ss欄位名稱 = "專利_代理人"
                    nn長度 = 8
                Case ss欄位名稱 = "專利_回執現況"
                    nn長度 = 20
                Case ss欄位名稱 = "專利_來文字號"
                    nn長度 = 20
                Case ss欄位名稱 = "專利_來文單位"
                    nn長度 = 20
                Case ss欄位名稱 = "專利_委辦內容"
                    nn長度 = 50
                Case ss欄位名稱 = "專利_承辦員"
                    nn長度 = 20

                Case ss欄位名稱 = "紙箱_另計摘要"
                    nn長度 = 50
                Case ss欄位名稱 = "紙箱_注意事項"
                    nn長度 = 100
                Case ss欄位名稱 = "紙箱_紙箱紙層"
                    nn長度 = 10

            End Select

        End If
        Return nn長度

    End Function

    ''' <summary>
    ''' The new row copies the current row's 順序. After subp重編順序 sorts by 順序 and then 序, it therefore
    ''' sits next to the current row, with 序 deciding which of the two comes first. With no current
    ''' row, 順序 is 0 and the row goes first. The current row's text is offered as the dialog's
    ''' starting text.
    ''' </summary>
    Private Sub vbtn新增_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn新增.Click
        Dim ss舊欄位資料 As String = ""
        Dim nn新順序 As Integer = 0
        Dim nn舊序 As Integer = 0
        If bs預設項目.Position > -1 Then
            ss舊欄位資料 = VFunction.IsNull(CType(bs預設項目.Current, DC21.預設項目).欄位資料, "").TrimEnd
            nn新順序 = VFunction.IsNull(CType(bs預設項目.Current, DC21.預設項目).順序, 0)
            nn舊序 = CType(bs預設項目.Current, DC21.預設項目).序
        End If

        Dim frm視窗 As A1152增修項目Form = New A1152增修項目Form(vLal標題.Text, ss舊欄位資料, m_長度)
        frm視窗.v1操作模式 = E0_操作模式.新增

        If frm視窗.ShowDialog() = Windows.Forms.DialogResult.OK Then


            Try
                Cursor.Current = Cursors.WaitCursor

                Dim ss新資料 As String = frm視窗.VicTextA.Text

                Dim Is進行 As Boolean = True
                ' The duplicate check compares against every loaded row of this field name except
                ' the row whose 序 equals nn舊序.
                For kk = 0 To bs預設項目.Count - 1
                    Dim dc As DC21.預設項目
                    dc = bs預設項目.Item(kk)
                    If dc.序 <> nn舊序 Then
                        If dc.欄位名稱 = vLal標題.Text AndAlso dc.欄位資料 = ss新資料 Then
                            MsgBox("請勿重複 !!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示:")
                            Is進行 = False
                            Exit For
                        End If
                    End If
                Next

                If Is進行 Then

                    Dim r預設項目 As New DC21.預設項目
                    r預設項目.順序 = nn新順序
                    r預設項目.欄位名稱 = vLal標題.Text
                    r預設項目.欄位資料 = frm視窗.VicTextA.Text.TrimEnd
                    m_DcA.預設項目.InsertOnSubmit(r預設項目)
                    m_DcA.SubmitChanges()

                    ' The new row's 序 is kept so that the reload after renumbering selects the
                    ' inserted row.
                    nn舊序 = r預設項目.序
                    subp重編順序()
                    subp更新資料(nn舊序)
                    m_Iss異動 = True

                End If


            Catch ex As Exception
                ' On a failure the error is logged and the form closes; m_Iss異動 is set only after
                ' a submit that succeeded.
                Write_錯誤訊息(ex)
                Me.Close()

            Finally
                Cursor.Current = Cursors.Default
            End Try


        End If

    End Sub
    Private Sub vbtn修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn修改.Click
        Dim ss舊欄位資料 As String = ""
        Dim nn序 As Integer = 0
        If bs預設項目.Position < 0 Then
            Console.Beep()
            Exit Sub
        End If
        Dim r預設項目 = CType(bs預設項目.Current, DC21.預設項目)
        ss舊欄位資料 = VFunction.IsNull(r預設項目.欄位資料, "").TrimEnd
        nn序 = r預設項目.序

        ' The value 暫停交易 is protected: it can be neither edited (here) nor deleted (in
        ' vbtn刪除_Click).
        If ss舊欄位資料 = "暫停交易" Then
            MsgBox("這是系統 關鍵資料 請勿修改 !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示:")
            Exit Sub
        End If

        ' Usage is checked before the dialog opens, so a user who declines never sees the editor.
        If Not subp是否異動(vLal標題.Text, False, ss舊欄位資料) Then Exit Sub

        Dim frm視窗 As A1152增修項目Form = New A1152增修項目Form(vLal標題.Text, ss舊欄位資料, m_長度)
        frm視窗.v1操作模式 = E0_操作模式.修改

        If frm視窗.ShowDialog() = Windows.Forms.DialogResult.OK Then


            Try
                Cursor.Current = Cursors.WaitCursor

                Dim ss新資料 As String = frm視窗.VicTextA.Text

                Dim Is進行 As Boolean = True
                For kk = 0 To bs預設項目.Count - 1
                    Dim dc As DC21.預設項目
                    dc = bs預設項目.Item(kk)
                    If dc.序 <> nn序 Then
                        If dc.欄位名稱 = vLal標題.Text AndAlso dc.欄位資料 = ss新資料 Then
                            MsgBox("請勿重複 !!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示:")
                            Is進行 = False
                            Exit For
                        End If
                    End If
                Next

                If Is進行 Then
                    ' Assigning to the tracked row and submitting writes the change. ResetBindings
                    ' then repaints the grid without a requery, so 順序 and the row position stay
                    ' unchanged.
                    r預設項目.欄位資料 = ss新資料
                    m_DcA.SubmitChanges()

                    bs預設項目.ResetBindings(False)
                    m_Iss異動 = True
                    ' Follow-up runs only after the preset row is saved, with both the old and the
                    ' new text, so related records can be matched by the old value.
                    subp異動後處理(vLal標題.Text, False, ss舊欄位資料, ss新資料)
                End If

            Catch ex As Exception
                Write_錯誤訊息(ex)
                Me.Close()

            Finally
                Cursor.Current = Cursors.Default
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Order: confirm usage, remember the grid position, delete and submit, run follow-up, reload,
    ''' then restore the position. Unlike add, this does not renumber, so a gap in 順序 remains;
    ''' ordering only needs relative values, so the gap has no effect on the display.
    ''' </summary>
    Private Sub vbtn刪除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn刪除.Click
        Dim ss舊欄位資料 As String = ""
        If bs預設項目.Position < 0 Then
            Console.Beep()
            Exit Sub
        End If
        Dim r預設項目 = CType(bs預設項目.Current, DC21.預設項目)
        ss舊欄位資料 = VFunction.IsNull(r預設項目.欄位資料, "").TrimEnd

        If ss舊欄位資料 = "暫停交易" Then
            MsgBox("這是系統 關鍵資料 請勿刪除 !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示:")
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            If subp是否異動(vLal標題.Text, True, ss舊欄位資料) Then
                Me.Cursor = Cursors.WaitCursor
                Dim lst指標 = Dgv_指標_記錄(bs預設項目, vvDgvA)

                m_DcA.預設項目.DeleteOnSubmit(r預設項目)
                m_DcA.SubmitChanges()
                subp異動後處理(vLal標題.Text, True, ss舊欄位資料, "")

                subp更新資料(0)
                Dgv_指標_還原(bs預設項目, vvDgvA, lst指標, True)
                m_Iss異動 = True
            End If
        Catch ex As Exception
            ' Unlike the other editing handlers, a failure here is logged without closing the
            ' form.
            Write_錯誤訊息(ex)

        Finally
            Cursor = Cursors.Default

        End Try

    End Sub
    Private Sub vvDgvA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvDgvA.DoubleClick
        vbtn修改.PerformClick()
    End Sub

    ''' <summary>
    ''' Swaps 順序 with the row above and reselects the moved row by 序. Example: A (順序 1) and B (順序
    ''' 2), with B current at position 1; after the swap B = 1 and A = 2, so the reload shows B at
    ''' position 0. Position ≤ 0 covers both the top row and no selection. The swap only changes the
    ''' display when the two 順序 values differ.
    ''' </summary>
    Private Sub vbtn上移_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn上移.Click
        With bs預設項目

            Try
                Cursor.Current = Cursors.WaitCursor
                With bs預設項目
                    If .Position <= 0 OrElse .Position >= .Count Then
                        Console.Beep()
                        Exit Sub
                    End If
                    Dim r來源, r目的 As DC21.預設項目
                    r來源 = bs預設項目.Current
                    r目的 = bs預設項目.Item(.Position - 1)
                    Dim nn序 = r來源.序
                    Dim nn移 As Integer = r來源.順序
                    r來源.順序 = r目的.順序
                    r目的.順序 = nn移

                    m_DcA.SubmitChanges()
                    subp更新資料(nn序)
                    m_Iss異動 = True
                End With


            Catch ex As Exception
                Write_錯誤訊息(ex)
                Me.Close()

            Finally
                Cursor.Current = Cursors.Default
            End Try


        End With


    End Sub
    Private Sub vbtn下移_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn下移.Click
        With bs預設項目

            Try
                Cursor.Current = Cursors.WaitCursor
                With bs預設項目
                    ' Position ≥ Count - 1 rejects the last row, and Position < 0 rejects an empty
                    ' list.
                    If .Position < 0 OrElse .Position >= .Count - 1 Then
                        Console.Beep()
                        Exit Sub
                    End If
                    Dim r來源, r目的 As DC21.預設項目
                    r來源 = bs預設項目.Current
                    r目的 = bs預設項目.Item(.Position + 1)
                    Dim nn序 = r來源.序
                    Dim nn移 As Integer = r來源.順序
                    r來源.順序 = r目的.順序
                    r目的.順序 = nn移

                    m_DcA.SubmitChanges()
                    subp更新資料(nn序)
                    m_Iss異動 = True
                End With


            Catch ex As Exception
                Write_錯誤訊息(ex)
                Me.Close()

            Finally
                Cursor.Current = Cursors.Default
            End Try

        End With
    End Sub
    ''' <summary>
    ''' Setting 順序 to 0 puts the row ahead of every renumbered row, because renumbering starts at 1.
    ''' If another row also holds 0, which the automatic sort gives its first row, 序 breaks the tie.
    ''' </summary>
    Private Sub vbtn最上_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn最上.Click

        Try
            Cursor.Current = Cursors.WaitCursor
            With bs預設項目
                If bs預設項目.Position < 0 Then
                    Console.Beep()
                    Exit Sub
                End If

                Dim r來源 As DC21.預設項目
                r來源 = bs預設項目.Current
                '必須先 取得原來主值，改變指標會使來源資料改變
                Dim nn序 = r來源.序

                r來源.順序 = 0

                m_DcA.SubmitChanges()
                subp重編順序()
                subp更新資料(nn序)
                m_Iss異動 = True
            End With


        Catch ex As Exception
            Write_錯誤訊息(ex)
            Me.Close()

        Finally
            Cursor.Current = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Rebinds to rows ordered by 順序 and then 序, and writes 1..n in that order, turning ties and
    ''' gaps into a strict sequence. Example: (順序, 序) pairs (0,9), (2,3), (2,4), (5,1) become 順序 1,
    ''' 2, 3, 4 in that order. It does not call ResetBindings, so callers reload with subp更新資料
    ''' afterward.
    ''' </summary>
    Private Sub subp重編順序()

        Dim mq報表來源 = From r In m_DcA.預設項目 Where r.欄位名稱 = vLal標題.Text _
                               Order By r.順序, r.序

        bs預設項目.DataSource = mq報表來源

        For kk = 0 To bs預設項目.Count - 1
            Dim r預設項目 As DC21.預設項目
            r預設項目 = bs預設項目.Item(kk)
            r預設項目.順序 = kk + 1
        Next

        m_DcA.SubmitChanges()

    End Sub

    ''' <summary>
    ''' Reorders the whole list by the text itself, as sorted by the database query, after the user
    ''' confirms the row count.
    ''' </summary>
    Private Sub vBtn排序_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBtn排序.Click

        Dim nn筆數 As Integer = bs預設項目.Count
        If nn筆數 = 0 Then
            Console.Beep()
            Exit Sub
        End If

        If MsgBoxResult.Yes <> MsgBox("共 " & nn筆數.ToString & " 筆 < 是否 自動排序 > ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "提示:") Then Exit Sub

        Try
            Dim nn主要序 As Integer

            Cursor.Current = Cursors.WaitCursor


            Dim mq預設項目 = From r In m_DcA.預設項目 Where r.欄位名稱 = vLal標題.Text _
                             Select r Order By r.欄位資料

            bs預設項目.DataSource = mq預設項目
            bs預設項目.ResetBindings(False)

            ' Keys are collected first so that the loop below can fetch each row by 序, independent
            ' of the binding source.
            Dim lst主要 As New List(Of Integer)
            For ff = 0 To bs預設項目.Count - 1
                Dim r預設項目 = CType(bs預設項目.Item(ff), DC21.預設項目)
                lst主要.Add(r預設項目.序)
            Next
            nn主要序 = 0

            For kk = 0 To lst主要.Count - 1

                nn主要序 = lst主要(kk)
                Dim r預設項目 = (From r In m_DcA.預設項目 Where r.序 = nn主要序).SingleOrDefault
                ' Numbering here starts at 0, unlike subp重編順序, so the first row in text order gets
                ' 0, the second 1, and so on; each row is submitted separately.
                r預設項目.順序 = kk
                m_DcA.SubmitChanges()
            Next


            m_Iss異動 = True
            ' The bound rows are overwritten with database values, and then the selection handler
            ' is called directly to requery the list in the new 順序.
            m_DcA.Refresh(RefreshMode.OverwriteCurrentValues, bs預設項目)
            ListBox選項_SelectedIndexChanged(Me, e)

        Catch ex As Exception
            Write_錯誤訊息(ex)

        Finally
            Cursor.Current = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Uses only the first entry whose name and delete flag match, because of Exit For. Returns
    ''' False only when that entry reports more than zero affected records and the user answers
    ''' anything but Yes. With no list, no match, or a zero count, it returns True.
    ''' </summary>
    Private Function subp是否異動(ByVal ss項目名稱 As String, ByVal Iss刪除 As Boolean, ByVal ss舊資料 As String) As Boolean
        Dim Isp繼續 As Boolean = True
        If In_Lst項目異動 IsNot Nothing Then
            For Each rr項目異動 In In_Lst項目異動


                If rr項目異動.A1項目名稱 = ss項目名稱 AndAlso rr項目異動.A2是否刪除 = Iss刪除 Then
                    Dim nn筆數 = rr項目異動.Get_影響筆數(ss舊資料)
                    If nn筆數 > 0 Then
                        Dim ss顯示 As String = ""
                        If rr項目異動.A2是否刪除 Then
                            ss顯示 = " 這個項目已經使用在 < " & nn筆數.ToString & " > 筆資料 , 是否確定 一併刪除 ?"
                        Else
                            ss顯示 = " 這個項目已經使用在 < " & nn筆數.ToString & " > 筆資料 , 是否確定 一併修改 ?"
                        End If

                        If MsgBoxResult.Yes <> MsgBox(ss顯示, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "警告:") Then
                            Isp繼續 = False
                        End If
                    End If
                    Exit For
                End If
            Next
        End If

        Return Isp繼續

    End Function
    ''' <summary>
    ''' Matches entries the same way as subp是否異動 and calls Set_後處理 with the old and new text; a
    ''' count is shown only when it is above zero. Because the preset row is already submitted, an
    ''' exception raised here reaches the caller's Catch after the row change has been saved.
    ''' </summary>
    Private Sub subp異動後處理(ByVal ss項目名稱 As String, ByVal Iss刪除 As Boolean, ByVal ss舊資料 As String, ByVal ss新資料 As String)
        If In_Lst項目異動 IsNot Nothing Then
            For Each rr項目異動 In In_Lst項目異動

                If rr項目異動.A1項目名稱 = ss項目名稱 AndAlso rr項目異動.A2是否刪除 = Iss刪除 Then
                    Dim nn筆數 = rr項目異動.Set_後處理(ss舊資料, ss新資料)
                    If nn筆數 > 0 Then
                        Dim ss顯示 As String = ""
                        If rr項目異動.A2是否刪除 Then
                            ss顯示 = " 已刪除 < " & nn筆數.ToString & " > 筆資料"
                        Else
                            ss顯示 = " 已修改 < " & nn筆數.ToString & " > 筆資料"
                        End If

                        MsgBox(ss顯示, MsgBoxStyle.OkOnly, "提示:")
                    End If
                    Exit For
                End If
            Next

        End If

    End Sub


End Class
