' A dialog that lists image files by name, shows the full path of the selected file, and lets the
' user open that file or delete it after confirmation. The constructor takes the file paths and a
' folder. Each displayed path is that folder joined with the selected name, so opening and
' deleting act on files inside that folder.
Imports Vic

Public Class A10系統22選檔秀圖Form
    Inherits Vic.frm基底增修

    Private aFiles() As String = New String() {}
    Private sPath As String

    ''' <summary>
    ''' The list shows only file names, and paths are rebuilt from ssPath, so the names are expected
    ''' to lie in that folder.
    ''' </summary>
    Public Sub New(ByVal aaFiles() As String, ByVal ssPath As String)
        InitializeComponent()

        aFiles = aaFiles
        sPath = ssPath

    End Sub
    ''' <summary>
    ''' Lets the caller hide the delete button; it is visible unless set to False.
    ''' </summary>
    Public WriteOnly Property v1可否刪除() As Boolean
        Set(ByVal Value As Boolean)
            vButton刪除.Visible = Value
        End Set
    End Property

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor

        '---

        If aFiles.Length > 0 Then
            Dim oFile As System.IO.FileInfo
            oFile = My.Computer.FileSystem.GetFileInfo(aFiles(0))
            ' Shows the first file's directory until a selection replaces it with a full path.
            vLabel檔名.Text = oFile.DirectoryName
        Else
            vLabel檔名.Text = ""
        End If

        vListBox1.Items.Clear()
        For Each sFile As String In aFiles
            vListBox1.Items.Add(My.Computer.FileSystem.GetName(sFile))
        Next sFile
        ' Sorting is turned on after the items are added, so they display alphabetically rather
        ' than in the order passed in.
        vListBox1.Sorted = True

        If vListBox1.Items.Count > 0 Then
            ' Selecting the first item raises SelectedIndexChanged, which overwrites the directory
            ' label with that item's full path.
            vListBox1.SelectedIndex = 0
        End If

        '---

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub vListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vListBox1.DoubleClick
        vButton開啟.PerformClick()
    End Sub

    Private Sub vListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vListBox1.SelectedIndexChanged
        If vListBox1.SelectedIndex < 0 Then
            vLabel檔名.Text = String.Empty
        Else
            ' The label text is the path used by both open and delete, e.g. folder "C:\img" and
            ' item "a.jpg" give "C:\img\a.jpg".
            vLabel檔名.Text = My.Computer.FileSystem.CombinePath(sPath, CType(vListBox1.SelectedItem, String))
        End If
    End Sub

    Private Sub vButton開啟_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vButton開啟.Click
        If String.IsNullOrEmpty(vLabel檔名.Text) Then
            Console.Beep()
            Return
        End If

        Me.Cursor = Cursors.WaitCursor

        ' A message box is shown only when Func.StartOpen returns False.
        If Not Func.StartOpen(vLabel檔名.Text) Then
            MsgBox("開啟檔案失敗: " & vLabel檔名.Text, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub vButton刪除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vButton刪除.Click
        If String.IsNullOrEmpty(vLabel檔名.Text) Then
            Console.Beep()
            Return
        End If

        Dim oFrm刪除 As New A10系統12提示重大刪除Form(EE_刪除的Form面積.小)

        oFrm刪除.v1標題文字 = "是否確定 < 刪除圖檔 > ?"

        ' The file is deleted only when the confirmation dialog returns OK.
        If oFrm刪除.ShowDialog = Windows.Forms.DialogResult.OK Then

            Me.Cursor = Cursors.WaitCursor

            Try
                My.Computer.FileSystem.DeleteFile(vLabel檔名.Text)

                Dim iItem As Integer = vListBox1.SelectedIndex
                ' The list item is removed only after DeleteFile succeeds; if deletion throws, the
                ' list is left unchanged.
                vListBox1.Items.RemoveAt(iItem)
                If vListBox1.Items.Count = 0 Then
                    vLabel檔名.Text = ""
                End If
            Catch ex As Exception
                MsgBox("刪除檔案失敗: " & vLabel檔名.Text, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly)
            End Try

            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
