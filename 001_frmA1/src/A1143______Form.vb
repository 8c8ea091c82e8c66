''' <summary>
''' A postal-code picker dialog. Load fills the list box with each distinct county value from the
''' postal-code table, ordered by postal code. Choosing a county rebinds bs郵遞區號 to that county's
''' rows. Once shown, the form preselects a county and row from the constructor's postal code, or
''' else from its county/town text. Confirming copies the current row into the two public return
''' fields. Load resets those fields to empty, and vIs完成Shown keeps selection handling idle until
''' Shown runs.
''' </summary>
Public Class A1143郵遞區號選單Form

    Public Sub New(ss郵遞區號 As String, ss縣市鄉鎮 As String)

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        In_ss郵遞區號 = ss郵遞區號
        In_ss縣市鄉鎮 = ss縣市鄉鎮
    End Sub
    Public Ret_ss郵遞區號 As String
    Public Ret_ss縣市鄉鎮 As String
    Dim In_ss郵遞區號 As String
    Dim In_ss縣市鄉鎮 As String
    '----------------------------------
    Dim m_DcA As New DC11系統設定DataContext(Vic.VFunction.ConnString)
    Dim m_X32 As DC11.X32郵遞區號鄉鎮
    Dim m_qX32 As System.Linq.IOrderedQueryable(Of DC11.X32郵遞區號鄉鎮)
    Dim m_ss縣市 As String = ""
    '----------------------------------
    Sub Form_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Ret_ss郵遞區號 = ""
        Ret_ss縣市鄉鎮 = ""
        '------------------------------------------
        Dim az1() As String = m_DcA.X32郵遞區號鄉鎮.OrderBy(Function(r) r.郵遞區號).Select(Function(r) r.縣市).ToArray
        '------------------------------------------
        Dim az2 As New List(Of String)
        ' Removes duplicates but keeps first-seen order, so each county appears at the position of
        ' its lowest postal code; rows A-100, B-200, A-300 give A, B.
        For I As Integer = 0 To az1.Length - 1
            If az2.IndexOf(az1(I)) < 0 Then az2.Add(az1(I))
        Next
        vvListBoxA.DataSource = az2.ToArray
        If vvListBoxA.Items.Count > 0 Then vvListBoxA.SelectedIndex = 0
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        vIs完成Shown = True
        '------------------------------------------
        If Not String.IsNullOrEmpty(In_ss郵遞區號) AndAlso In_ss郵遞區號.Length = 3 Then
            m_X32 = m_DcA.X32郵遞區號鄉鎮.FirstOrDefault(Function(r) r.郵遞區號 = In_ss郵遞區號)
            If m_X32 IsNot Nothing Then
                vvListBoxA.Text = m_X32.縣市
                ' The explicit call makes sure bs郵遞區號 holds this county's rows before the loop
                ' below searches them for the matching code.
                vvListBoxA_SelectedIndexChanged(Me, e)
                '-----------------------------------------------
                For I As Integer = 0 To bs郵遞區號.Count - 1
                    If DirectCast(bs郵遞區號(I), DC11.X32郵遞區號鄉鎮).郵遞區號 = m_X32.郵遞區號 Then
                        bs郵遞區號.Position = I
                        vvDgvA.FirstDisplayedScrollingRowIndex = I
                        Exit For
                    End If
                Next
            End If
        ElseIf Not String.IsNullOrEmpty(In_ss縣市鄉鎮) Then
            Dim azt As String = ""
            ' The first two characters are the county key, so input such as "ABCDE" searches
            ' counties containing "AB".
            If In_ss縣市鄉鎮.Length > 1 Then azt = In_ss縣市鄉鎮.Substring(0, 2)
            If Not String.IsNullOrEmpty(azt) Then
                m_X32 = m_DcA.X32郵遞區號鄉鎮.FirstOrDefault(Function(r) r.縣市.Contains(azt))
                If m_X32 IsNot Nothing Then
                    vvListBoxA.Text = m_X32.縣市
                    vvListBoxA_SelectedIndexChanged(Me, e)
                    '-----------------------------------------------
                    If In_ss縣市鄉鎮.Length > 4 Then
                        azt = In_ss縣市鄉鎮.Substring(3, 2)
                        For I As Integer = 0 To bs郵遞區號.Count - 1
                            If DirectCast(bs郵遞區號(I), DC11.X32郵遞區號鄉鎮).鄉鎮.Contains(azt) Then
                                bs郵遞區號.Position = I
                                vvDgvA.FirstDisplayedScrollingRowIndex = I
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If
        End If
        ' Rebinds for whatever county is selected now, which covers the case where nothing was
        ' preselected.
        vvListBoxA_SelectedIndexChanged(Me, e)
    End Sub
    Private Sub vvListBoxA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vvListBoxA.SelectedIndexChanged
        ' Blocks the event that Load raises by setting SelectedIndex to 0.
        If vIs完成Shown = False Then Return
        If vvListBoxA.SelectedIndex > -1 Then
            m_ss縣市 = vvListBoxA.Items(vvListBoxA.SelectedIndex)
            m_qX32 = (From r In m_DcA.X32郵遞區號鄉鎮 Where r.縣市 = m_ss縣市 Select r).OrderBy(Function(r) r.郵遞區號)
            bs郵遞區號.DataSource = m_qX32
        Else
            ' With no county selected, binding to the row type leaves the grid with its columns
            ' but no rows.
            bs郵遞區號.DataSource = GetType(DC11.X32郵遞區號鄉鎮)
        End If
    End Sub
    Private Sub vvDgvA_KeyDown(sender As Object, e As KeyEventArgs) Handles vvDgvA.KeyDown
        If e.KeyCode = Keys.Enter Then vBtn確定.PerformClick()
    End Sub
    Private Sub vvDgvA_DoubleClick(sender As Object, e As EventArgs) Handles vvDgvA.DoubleClick
        vBtn確定.PerformClick()
    End Sub
    Private Sub vBtn確定_Click(sender As Object, e As EventArgs) Handles vBtn確定.Click
        ' An empty list leaves both return fields as the empty strings set in Load.
        If bs郵遞區號.Count > 0 Then
            m_X32 = bs郵遞區號.Current
            Ret_ss郵遞區號 = Vic.VFunction.IsNull(m_X32.郵遞區號, "").Trim()
            ' Trims county and town and joins them with no separator; a null part counts as empty.
            Ret_ss縣市鄉鎮 = Vic.VFunction.IsNull(m_X32.縣市, "").Trim() + Vic.VFunction.IsNull(m_X32.鄉鎮, "").Trim()
        End If
    End Sub
End Class
