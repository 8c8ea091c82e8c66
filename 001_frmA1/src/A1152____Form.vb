' Defines a field's change rules and a one-line edit dialog. SYS_項目異動 fills caller values into its
' SQL format templates, with single quotes doubled. A3 uses {0} to count affected rows, and A4
' uses {0} for the old value and {1} for the new one to run a follow-up command. Both return 0
' when the template is empty or the count is not positive. A1152增修項目Form edits one text value and
' sizes itself to the maximum length.
Imports System.Windows.Forms
Public Class SYS_項目異動
    Public [A1項目名稱] As String = ""
    Public [A2是否刪除] As Boolean = False
    Public [A3計算影響筆數SQL] As String = ""
    Public [A4異動後處理的SQL] As String = ""

    Public Function [Get_影響筆數](ByVal ss資料 As String) As Integer
        Dim ll結果 As Integer = 0
        If String.IsNullOrEmpty([A3計算影響筆數SQL]) = False Then
            Dim ln數量 As Integer
            ' Doubling single quotes keeps the value intact inside a quoted literal in the
            ' template.
            Dim ssSQL = String.Format([A3計算影響筆數SQL], If(ss資料, "").Replace("'", "''"))
            ' Only the first value of the query result is read.
            ln數量 = TOP_DC常駐.ExecuteQuery(Of Integer)(ssSQL)(0)
            If ln數量 > 0 Then
                ll結果 = ln數量
            End If
        End If
        Return ll結果
    End Function
    Public Function [Set_後處理](ByVal ss舊資料 As String, ByVal ss新資料 As String) As Integer
        Dim ll結果 As Integer = 0
        If String.IsNullOrEmpty([A4異動後處理的SQL]) = False Then
            Dim ln數量 As Integer
            Dim ssSQL = String.Format([A4異動後處理的SQL], If(ss舊資料, "").Replace("'", "''"), If(ss新資料, "").Replace("'", "''"))
            ln數量 = TOP_DC常駐.ExecuteCommand(ssSQL)
            If ln數量 > 0 Then
                ll結果 = ln數量
            End If
        End If
        Return ll結果
    End Function
End Class
Public Class A1152增修項目Form
    Private m_長度 As Integer = 0
    Private m_字寬 As Integer = 20
    Sub New(ByVal ssTit As String, ByVal ssData As String, ByVal nnWidth As Integer)
        MyBase.new()
        InitializeComponent()
        Me.VicTextA.vv標題文字 = ssTit & ":"
        Me.VicTextA.MaxLength = nnWidth
        If nnWidth > 8 Then
            ' Widths above 36 are capped at 36, and each character past 8 adds m_字寬 pixels. For
            ' example, a width of 20 widens the form by (20-8)*20 = 240.
            Dim lnX As Integer = IIf([nnWidth] > 36, 36, [nnWidth])
            Me.Size = New Size(Me.Size.Width + (lnX - 8) * Me.m_字寬, Me.Size.Height)
            Me.VicTextA.Size = New Size(Me.Size.Width - 60, Me.VicTextA.Size.Height)
        End If
        ' Preset text longer than the maximum length is cut so that it fits.
        If ssData.Length > nnWidth Then
            ssData = ssData.Substring(0, nnWidth)
        End If
        Me.VicTextA.Text = ssData
    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.VicTextA.Focus()
    End Sub

    Private Sub Form_v1儲存Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.v1儲存Click
        ' Trailing spaces are trimmed before the blank check, so input made only of spaces counts
        ' as empty.
        Me.VicTextA.Text = Me.VicTextA.Text.TrimEnd()
        If String.IsNullOrEmpty(Me.VicTextA.Text) Then
            MsgBox("請勿空白...", MsgBoxStyle.Critical, "警告:")
            ' Resetting DialogResult to None keeps a modal dialog from closing on blank input.
            Me.DialogResult = DialogResult.None
            Exit Sub
        End If
    End Sub


End Class
