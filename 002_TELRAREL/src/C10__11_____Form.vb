' Shows the rows of the passed BindingSource as check boxes, one bordered panel per distinct group
' value, so the user can pick processing items; rows whose 序 is in the passed list start ticked.
' Form_Shown collects the distinct groups in row order. For each group, subp產生一個群組 filters the
' source to that group, builds its controls and then clears the filter. Ret_LstCHK and Ret_Lst序
' are filled in step, so after OK the caller can pair each check box with its row's 序 by index.
' Check boxes that share a positive Tag act as a mutually exclusive set.
Imports OK.A22價目

Public Class C10傳檔11選加工項目Form
    Inherits frm最底層傳檔

    ''' <summary>
    ''' Parallel to Ret_Lst序: each check box sits at the same index as its row's 序 value.
    ''' </summary>
    Public Ret_LstCHK As New List(Of CheckBox)
    Public Ret_Lst序 As New List(Of Integer)

    Private m_bs對應 As BindingSource
    Private m_Lst群組 As New List(Of String)

    Private m_是否簡字 As Boolean = False

    Private m_Lst已選加工的序 As List(Of Integer)

    Public Sub New(ssFileName As String, bs對應 As BindingSource, Iss是否簡字 As Boolean, Lst已選加工的序 As List(Of Integer))

        InitializeComponent()
        Me.Text = " " & ssFileName
        vvLabel檔名.Text = ssFileName
   
        m_bs對應 = bs對應
        m_是否簡字 = Iss是否簡字
        m_Lst已選加工的序 = Lst已選加工的序
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        subp轉簡字Form()

        ' Both lists are emptied before Form_Shown refills them, so their indexes match only the
        ' controls built for this showing.
        Ret_Lst序.Clear()

        Ret_LstCHK.Clear()

        ' With no rows there is nothing to choose, so the form closes before any group is built.
        If m_bs對應.Count = 0 Then
            MsgBox("查無 加工項目可選 ...", , "禁止操作:")
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim ss群組 As String = ""

        Me.Cursor = Cursors.WaitCursor
        ' Raised while the controls are built, so forChkChannged ignores events until every group
        ' exists.
        vIs暫停動作 = True

        For I As Integer = 0 To m_bs對應.Count - 1
            ss群組 = Tak1_欄位值(m_bs對應, I, PAB欄位.加工群組.ToString, "")
            ' The linear search keeps groups in first-seen order, so rows in groups A, B, A give
            ' panels A then B.
            If m_Lst群組.FindIndex(Function(r) r = ss群組) < 0 Then
                m_Lst群組.Add(ss群組)
            End If
        Next

        For Each ss In m_Lst群組
            subp產生一個群組(ss)
        Next

        vIs暫停動作 = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub vvBtn確認_Click(sender As Object, e As EventArgs) Handles vvBtn確認.Click
        ' Setting DialogResult closes the modal form, and the caller then reads Ret_LstCHK and
        ' Ret_Lst序.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub vvBtn取消_Click(sender As Object, e As EventArgs) Handles vvBtn取消.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub subp產生一個群組(ssTit As String)
        Dim nnX As Integer
        Dim nn序 As Integer
        Dim ss篩選 As String
        Dim ssX As String

        ' Single quotes are doubled for the filter syntax, so group A'B yields the filter 加工群組 =
        ' 'A''B'.
        ss篩選 = PAB欄位.加工群組.ToString & " = '" & Replace(ssTit, "'", "''") & "'"
        m_bs對應.Filter = ss篩選

        Dim oPan群 As Panel = new群組vvPanel()

        Dim oLab As Label = new群組vvLabel(ssTit)
        Dim oFLP As FlowLayoutPanel = new群組vvFLP()
   
        ssX = ""

        nnX = 0
        nn序 = 0

        For I As Integer = 0 To m_bs對應.Count - 1

            ssX = Tak1_欄位值(m_bs對應, I, PAB欄位.加工項目.ToString, "")
            nnX = Tak1_欄位值(m_bs對應, I, PAB欄位.分組.ToString, 0)
            nn序 = Tak1_欄位值(m_bs對應, I, PAB欄位.序.ToString, 0)

            Dim oChk As CheckBox = new群組vvChk(ssX, nnX)
            ' Checked is set before the handler is attached, so these initial ticks do not run
            ' forChkChannged.
            oChk.Checked = m_Lst已選加工的序.Contains(nn序)

            oFLP.Controls.Add(oChk)
            AddHandler oChk.CheckedChanged, AddressOf forChkChannged

            Me.Ret_LstCHK.Add(oChk)
            Me.Ret_Lst序.Add(nn序)
        Next

        ' The list is added before the label, so the Top-docked label takes the top strip and the
        ' Fill-docked list takes the rest.
        oPan群.Controls.Add(oFLP)
        oPan群.Controls.Add(oLab)

        vvFlowLayoutPanelA.Controls.Add(oPan群)

        ' The filter is removed so that later counts and the next group's filter start from all
        ' rows.
        m_bs對應.Filter = Nothing
    End Sub

    Private Sub forChkChannged(sender As Object, e As EventArgs)

        If vIs暫停動作 Then Exit Sub

        Dim oChk_Sender As CheckBox = DirectCast(sender, CheckBox)
        ' Tag holds the row's 分組 value; a value of zero or less means the box belongs to no
        ' exclusive set.
        Dim nn序 As Integer = oChk_Sender.Tag

        If nn序 <= 0 Then Exit Sub

        ' With tags 2, 2, 0, ticking the first box disables the second; unticking it re-enables
        ' both boxes tagged 2, and the box tagged 0 is never touched.
        For Each o In Me.Ret_LstCHK
            If nn序 = CInt(o.Tag) Then

                If oChk_Sender.Checked Then   '如果Checked打勾，則關閉其它

                    If oChk_Sender IsNot o Then
                        o.Enabled = False
                    End If

                Else

                    o.Enabled = True  '如果沒有打勾，則打開其它
                End If

            End If
        Next
    End Sub

    Private Function new群組vvPanel() As Panel
        Dim o As Panel = New Panel
        With o
            .BorderStyle = BorderStyle.Fixed3D
            .Margin = New Padding(3, 3, 0, 0)
            .Size = New System.Drawing.Size(SYS.合版_加工群組寬度, SYS.合版_加工群組高度)
            .BackColor = Cor_唯讀
        End With
        Return o
    End Function

    Private Function new群組vvLabel(ssTit As String) As Label
        Dim o As Label = New Label
        With o
            .BackColor = System.Drawing.Color.Green
            .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            .Size = New System.Drawing.Size(193, 29)
            .Margin = New System.Windows.Forms.Padding(0, 0, 0, 0)
            .Dock = DockStyle.Top

            .Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
            .ForeColor = System.Drawing.Color.White

            .Location = New System.Drawing.Point(0, 0)
            .Text = ssTit
            .TextAlign = ContentAlignment.MiddleCenter
        End With
        Return o
    End Function

    Private Function new群組vvFLP() As FlowLayoutPanel
        Dim o As FlowLayoutPanel = New FlowLayoutPanel
        With o
            .Padding = New Padding(10, 6, 0, 0)
            .Dock = DockStyle.Fill
            .FlowDirection = FlowDirection.TopDown
            .WrapContents = False
            .AutoScroll = True
        End With
        Return o
    End Function

    Private Function new群組vvChk(ssTit As String, nnTag As Integer) As CheckBox
        Dim o As CheckBox = New CheckBox
        With o
            .AutoSize = True
            .Margin = New Padding(0, 0, 0, 5)
            .Text = ssTit
            .Tag = nnTag
            .UseVisualStyleBackColor = True
        End With
        Return o
    End Function

    Private Sub subp轉簡字Form()

        ' When the flag is off, the designer's traditional-character texts stay as they are.
        If m_是否簡字 = False Then Exit Sub

        vvBtn取消.Text = "取 消"
        vvBtn確認.Text = "确 定"


        vvLabel檔名.Text = "档名"

        Me.Text = " 请选 加工项目"
    End Sub

End Class
