' Offers lookup helpers over the X41產品分類 and X42產品資料 tables, plus one routine that renumbers 順序 in
' X41產品分類. Each lookup searches its table by key and returns a neutral default when nothing
' matches: an empty string, 0 or False. Only Take_插入X41順序 changes data, and it saves its changes
' itself through SubmitChanges.
Partial Public Class DC15產品資料DataContext

    ''' <summary>
    ''' Splits on commas and trims each part, then appends two spaces and the matching category's
    ''' 註解; for example "A, B" becomes "A  noteA" and "B" when only A matches.
    ''' </summary>
    Function Take_分類與註解(ByVal ss分類 As String) As String()
        Dim aa As New List(Of String)
        If ss分類.Contains(",") Then
            Dim ss() As String = ss分類.Split(","c)
            For I As Integer = 0 To ss.Length - 1
                aa.Add(ss(I).Trim)
            Next
        Else
            aa.Add(ss分類.Trim)
        End If

        For i As Integer = 0 To aa.Count - 1
            Dim ss分類Item As String = aa(i)
            Dim nspc = X41產品分類.FirstOrDefault(Function(r) r.產品分類 = ss分類Item)
            If nspc IsNot Nothing Then
                aa(i) = ss分類Item & "  " & Vic.VFunction.IsNull(nspc.註解, "").Trim
            End If
        Next


        Return aa.ToArray
    End Function
    Function Take_X42序號(ByVal ssITEM As String) As Integer
        Take_X42序號 = 0
        Dim nspc = X42產品資料.FirstOrDefault(Function(r) r.產品編號 = ssITEM)
        If nspc IsNot Nothing Then
            Take_X42序號 = nspc.序號
        End If


    End Function
    ''' <summary>
    ''' Returns an empty string when the value is null or not positive, or when no X42 row has that
    ''' 序號.
    ''' </summary>
    Function Take_產品分類(ByVal nnX42 As Integer?) As String
        Take_產品分類 = String.Empty
        If nnX42.HasValue AndAlso nnX42.Value > 0 Then
            Dim nspc = X42產品資料.SingleOrDefault(Function(r) r.序號 = nnX42.Value)

            If nspc IsNot Nothing Then
                Take_產品分類 = Vic.VFunction.IsNull(nspc.產品分類, "")
            End If
        End If

    End Function
    Function Take_IsExist產品編號(ByVal ssITEM As String) As Boolean
        Take_IsExist產品編號 = False
        Dim nspc = X42產品資料.SingleOrDefault(Function(r) r.產品編號 = ssITEM)
        Take_IsExist產品編號 = nspc IsNot Nothing
    End Function
    Function Take_IsExist分類(ByVal ss分類 As String) As Boolean
        Take_IsExist分類 = False
        Dim nspc = X41產品分類.FirstOrDefault(Function(r) r.產品分類 = ss分類)
        Take_IsExist分類 = nspc IsNot Nothing
    End Function
    ''' <summary>
    ''' Returns the last code in sorted order that starts with the prefix, or an empty string if
    ''' none match; Like wildcards in the prefix still act as a pattern.
    ''' </summary>
    Function Take_Get產品編號最大值(ByVal ssITEM左 As String) As String
        Take_Get產品編號最大值 = String.Empty
        If String.IsNullOrEmpty(ssITEM左) = False Then
            Dim ssLike As String = ssITEM左 & "*"
            Dim zz = Aggregate nspc In X42產品資料 Where nspc.產品編號 Like ssLike Into ToArray(nspc.產品編號)
            If zz.Count > 0 Then
                ' Sorting is by string, so "A10" comes before "A9" and "A9" is returned.
                Array.Sort(zz)
                Take_Get產品編號最大值 = zz.Last
            End If
        End If
    End Function
    ''' <summary>
    ''' Rows whose 順序 is not positive are left out, so the result is 0 when none remain.
    ''' </summary>
    Function Take_Get分類順序最大值() As Integer
        Take_Get分類順序最大值 = 0
        Dim zz = Aggregate nspc As DC15.X41產品分類 In X41產品分類 _
                Where nspc.順序.Value > 0 _
                Into slot = ToArray(nspc.順序)

        If zz.Count > 0 Then
            Array.Sort(zz)
            Take_Get分類順序最大值 = zz.Last
        End If
    End Function

    ''' <summary>
    ''' Both 序 values must exist, since the matching rows are used without a null check.
    ''' </summary>
    Sub Take_插入X41順序(ByVal nn目前序號 As Integer, ByVal nn新的序號 As Integer)
        Dim aac = (From r In X41產品分類 Select r Order By r.順序).ToArray
        ' Tables with fewer than four rows are left unchanged.
        If aac.Count < 4 Then Exit Sub
        Dim nnZero列 As Integer = 0
        Dim nnNow順序 As Integer
        Dim nspcItem As DC15.X41產品分類 = aac.SingleOrDefault(Function(r) r.序 = nn目前序號)
        Dim nspcInsert As DC15.X41產品分類 = aac.SingleOrDefault(Function(r) r.序 = nn新的序號)
        nnNow順序 = nspcItem.順序
        For I As Integer = 0 To aac.Count - 1
            If aac(I).序 = nn目前序號 Then
                nnZero列 = I
                Exit For
            End If
        Next
        ' The target row takes the current row's place. For rows 1..4 with the current row at 2
        ' and the target at 4, the target becomes 2, the current row 3 and the row in between 4.
        nspcInsert.順序 = nspcItem.順序
        nnNow順序 += 1
        nspcItem.順序 = nnNow順序
        ' Only rows after the current row are renumbered, skipping the target row, which is
        ' already placed.
        For I As Integer = nnZero列 + 1 To aac.Count - 1
            If aac(I).序 <> nn新的序號 Then
                nnNow順序 += 1
                aac(I).順序 = nnNow順序
            End If
        Next
        SubmitChanges()
        nspcItem = Nothing
        nspcInsert = Nothing
        aac = Nothing
    End Sub


End Class
