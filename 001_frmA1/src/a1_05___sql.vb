' Extends the materials data context with stock, supplier-link, category and safety-stock helpers
' that query and change its tables through LINQ to SQL. Sales postings insert one negative stock
' movement per material, and a separate method removes all sales movements for a related number.
' Safety-stock balancing loops over open warehouses (those whose 關閉 is null) or over all
' materials, and calls one private helper that inserts or deletes a single row. That helper
' submits each change at once. The picture methods open their own context on the image connection
' string for each call.
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq

Partial Public Class DC62東莞材料DataContext

    Public Function Take_材料_總庫存(ByVal nnM1序號 As Integer) As Integer
        Dim nn庫存 As Integer = 0
        ' A null total from the balance function becomes zero. CInt then rounds the Decimal to the
        ' nearest integer, with ties going to even, so 2.5 gives 2 and 3.5 gives 4.
        nn庫存 = CInt(Vic.VFunction.IsNull(Lvfn_材料料號總結餘(nnM1序號), Decimal.Zero))
        Return nn庫存
    End Function

    Public Sub Take_寫入_調整MO採購(ByVal nnMO序號 As Integer)
        Lsp_調整MO採購(nnMO序號)
    End Sub

    ''' <summary>
    ''' 庫存異動，回傳值 MS3 序號，0表示失敗
    ''' </summary>
    ''' <param name="nnM1序號">料號</param>
    ''' <param name="nn數量">數量</param>
    ''' <param name="nn位置序號">庫存位置序號</param>
    ''' <param name="dd日期">異動日期</param>
    ''' <param name="nn關聯序號">關聯序號，既有銷貨單號序號 </param>
    ''' <param name="ss備註">摘要說明，ex.銷貨之產品名稱與數量</param>
    Public Function Fun_銷貨_Add_MS3(ByVal nnM1序號 As Integer?, ByVal nn數量 As Decimal, ByVal nn位置序號 As Integer, _
                                ByVal dd日期 As Date, ByVal nn關聯序號 As Integer, ByVal ss備註 As String) As Integer
        Dim nnM3序號 As Integer = 0
        ' A missing material number becomes 0, so the positive check below skips the insert and
        ' the method returns 0.
        If nnM1序號 Is Nothing Then nnM1序號 = 0
        ' A position of 0 or -5, for example, is stored as 1.
        If nn位置序號 < 1 Then nn位置序號 = 1 '異動鎖定用
        If nnM1序號 > 0 Then
            Try
                ' SingleOrDefault throws if two rows share the number; the catch below logs it and
                ' 0 is returned.
                Dim item As DC62.M1商品材料 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault
                ' Unknown or non-stockable materials get no movement, and the method returns 0
                ' without logging anything.
                If Not item Is Nothing AndAlso item.可庫存 Then
                    Dim rMS3 As New DC62.MS3材料異動
                    With rMS3
                        .M1序號 = nnM1序號
                        .MS1序號 = nn位置序號
                        .日期 = dd日期
                        .數量 = nn數量 * -1 '銷貨扣庫存，所以負號
                        .異動狀態 = 102 '102銷貨、103盤盈
                        .關聯序號 = nn關聯序號
                        .備註 = ss備註
                    End With

                    MS3材料異動.InsertOnSubmit(rMS3)
                    Me.SubmitChanges()
                    ' The new number is read only after SubmitChanges, so it holds the value the
                    ' database stored.
                    nnM3序號 = rMS3.序號
                    Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.MS3材料異動, rMS3.序號, Vic.E_DataAction.新增, "")
                End If
            Catch ex As Exception
                ' If only the change-log call failed, the row is already saved and its number is
                ' still returned, not 0.
                App錯誤訊息.Write_錯誤訊息(ex)
            End Try
        End If
        Return nnM3序號
    End Function

    ''' <summary>
    ''' 刪除銷貨單號的庫存異量，可能一個單號可能多筆產品訂單
    ''' </summary>
    ''' <param name="nn關聯序號"></param>
    Public Function Fun_銷貨_Del_MS3(ByVal nn關聯序號 As Integer) As Boolean
        Dim bb刪除 As Boolean = False
        Try
            ' Only sales-type movements (102) are matched, and one related number can match
            ' several rows, one per product line.
            Dim itemDels = From dr In MS3材料異動 Where dr.異動狀態 = 102 AndAlso dr.關聯序號 = nn關聯序號 Select dr

            ' False is returned both when nothing matched and when an error was logged.
            If itemDels.Count > 0 Then
                MS3材料異動.DeleteAllOnSubmit(itemDels)
                Me.SubmitChanges()
                bb刪除 = True
            End If

        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return bb刪除
    End Function


    ''' <summary>
    ''' 銷貨異動摘要
    ''' </summary>
    ''' <param name="nnM1序號">料號</param>
    ''' <param name="nn數量">數量</param>
    Public Function Fun_銷貨_摘要(ByVal nnM1序號 As Integer, ByVal nn數量 As Decimal) As String
        Dim ss摘要 As String = ""
        Try
            Dim rM1 As DC62.M1商品材料 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault
            ' For a name "A" and quantity 2.50 the result is "Ax2.5", and for 3 it is "Ax3".
            ' Trailing zeros are dropped, up to eight decimals.
            If rM1 IsNot Nothing Then ss摘要 = rM1.品名規格 & "x" & nn數量.ToString("#0.########")
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return ss摘要
    End Function
    ''' <summary>
    ''' Creates the supplier–material link for a purchase only if the pair is absent. It returns
    ''' True only on insert, and it has no catch, so query or submit errors reach the caller.
    ''' </summary>
    Public Function Fun_材料_Add_M2廠商材料(ByVal MO As DC62.MO材料採購) As Boolean
        Dim bb新增 As Boolean = False
        ' A null supplier code is looked up and stored as an empty string.
        Dim ss廠商代號 As String = Vic.VFunction.IsNull(MO.廠商代號, "")
        Dim nnM1序號 As Integer = MO.M1序號
        Dim rM1 As DC62.M1商品材料 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault
        Dim rM2 As DC62.M2廠商材料

        rM2 = (From r In M2廠商材料 Where r.廠商代號 = ss廠商代號 AndAlso r.M1序號 = nnM1序號).SingleOrDefault
        If rM2 Is Nothing Then
            rM2 = New DC62.M2廠商材料
            rM2.廠商代號 = ss廠商代號
            rM2.M1序號 = nnM1序號
            rM2.單價 = MO.單價
            ' A missing material still gets a link row, with an empty name and code.
            If rM1 Is Nothing Then
                rM2.品名規格 = ""
                rM2.編號 = ""
            Else
                rM2.品名規格 = Vic.VFunction.IsNull(rM1.品名規格, "")
                rM2.編號 = Vic.VFunction.IsNull(rM1.料號, "")
            End If

            M2廠商材料.InsertOnSubmit(rM2)
            Me.SubmitChanges()
            bb新增 = True
        End If

        Return bb新增
    End Function
    ''' <summary>
    ''' Refills the second combo with the distinct 分類2 values of materials in the chosen 分類1. If the
    ''' first combo is empty or nothing matches, the second combo keeps its old items.
    ''' </summary>
    Public Sub Take_材料_分類1找分類2(ByVal cbo分類1 As Vic.VicCombo, ByVal cbo分類2 As Vic.VicCombo)
        Dim ss分類1 As String = cbo分類1.Text
        If Not String.IsNullOrEmpty(ss分類1) Then
            Dim ssAry() As String = (From r In M1商品材料 Where r.分類 = ss分類1 Order By r.分類2 Select r.分類2 Distinct).ToArray
            If ssAry.Count > 0 Then

                ' The current text is kept before the items are cleared, so the earlier choice can
                ' be selected again if it is still listed.
                Dim ss分類2 As String = cbo分類2.Text


                With cbo分類2
                    .Items.Clear()
                    ' The blank first entry lets the user leave the second category unselected.
                    .Items.Add("")
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .vvBackColor = Color.Gold
                    .MaxDropDownItems = 20

                    .Items.AddRange(ssAry)
                    If Not String.IsNullOrEmpty(ss分類2) Then .Text = ss分類2
                End With
            End If

        End If
    End Sub

    ''' <summary>
    ''' 新增或刪除，所有倉庫安全庫存
    ''' </summary>
    ''' <param name="nnM1序號">材料</param>
    Public Sub Take_材料_平衡_安全存量_M1材料(ByVal nnM1序號 As Integer, ByVal ee異動 As Vic.E_DataAction)
        Dim nnMS1序號Ary() As Integer = (From r In MS1倉庫 Where r.關閉 Is Nothing Select r.序號).ToArray
        Dim nnMS1序號 As Integer = 0
        ' A material number of zero or below changes nothing.
        If nnM1序號 > 0 Then
            For ii As Integer = 0 To nnMS1序號Ary.Count - 1
                nnMS1序號 = nnMS1序號Ary(ii)
                Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, ee異動)
            Next
        End If
    End Sub


    ''' <summary>
    ''' 新增或刪除，所有產品安全庫存
    ''' </summary>
    ''' <param name="nnMS1序號">0表示，全部倉庫，方法為呼叫新增或刪除</param>
    Public Sub Take_材料_平衡_安全存量_MS1倉庫(ByVal nnMS1序號 As Integer, ByVal ee異動 As Vic.E_DataAction)
        Dim nnM1序號Ary() As Integer = (From r In M1商品材料 Select r.序號).ToArray
        Dim nnM1序號 As Integer = 0
        Dim nnMS1序號Ary() As Integer
        Dim nn位置 As Integer

        ' For 0 the passed action is ignored: every material and open-warehouse pair is deleted,
        ' then inserted. Each row therefore ends up present with only its keys set. This can cost
        ' up to two submits per pair.
        If nnMS1序號 = 0 Then
            nnMS1序號Ary = (From r In MS1倉庫 Where r.關閉 Is Nothing Select r.序號).ToArray
            For nn位置 = 0 To nnMS1序號Ary.Count - 1
                nnMS1序號 = nnMS1序號Ary(nn位置)
                For nnM1位置 As Integer = 0 To nnM1序號Ary.Count - 1
                    nnM1序號 = nnM1序號Ary(nnM1位置)
                    Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, Vic.E_DataAction.刪除)
                    Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, Vic.E_DataAction.新增)
                Next
            Next
        Else
            For ii As Integer = 0 To nnM1序號Ary.Count - 1
                nnM1序號 = nnM1序號Ary(ii)
                Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, ee異動)
            Next
        End If


    End Sub
    ''' <summary>
    ''' Makes one material–warehouse row present for 新增 or absent for 刪除. Repeated calls change
    ''' nothing, and any other action does nothing.
    ''' </summary>
    Private Sub Take_材料_平衡_安全存量(ByVal nnM1序號 As Integer, ByVal nnMS1序號 As Integer, ByVal ee異動 As Vic.E_DataAction)
        Dim rMS2 As DC62.MS2安全存量 = (From r In MS2安全存量 Where r.M1序號 = nnM1序號 AndAlso r.MS1序號 = nnMS1序號).SingleOrDefault
        If ee異動 = Vic.E_DataAction.新增 Then
            If rMS2 Is Nothing Then
                rMS2 = New DC62.MS2安全存量
                rMS2.M1序號 = nnM1序號
                rMS2.MS1序號 = nnMS1序號
                MS2安全存量.InsertOnSubmit(rMS2)
                Me.SubmitChanges()
            End If
        End If
        If ee異動 = Vic.E_DataAction.刪除 Then
            If rMS2 IsNot Nothing Then
                MS2安全存量.DeleteOnSubmit(rMS2)
                Me.SubmitChanges()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the picture from the image database; Nothing is returned when no row exists for the
    ''' number.
    ''' </summary>
    Public Function Take_材料_本圖_讀取(ByVal nnPP序號 As Integer) As Binary
        Dim bi As Binary = Nothing
        Using dbPP As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            Dim item As DC611.M1圖檔 = (From r In dbPP.M1圖檔 Where r.M1序號 = nnPP序號).SingleOrDefault
            If item IsNot Nothing Then
                bi = item.本圖
            End If
        End Using
        Return bi
    End Function
    Public Sub Take_材料_本圖_寫入(ByVal nnPP序號 As Integer, ByVal value As Binary)

        Using dbPP As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            Dim item As DC611.M1圖檔 = (From r In dbPP.M1圖檔 Where r.M1序號 = nnPP序號).SingleOrDefault
            ' A row is created on first write, so this method both inserts and updates.
            If item Is Nothing Then
                item = New DC611.M1圖檔
                item.M1序號 = nnPP序號
                dbPP.M1圖檔.InsertOnSubmit(item)
            End If

            item.本圖 = value
            dbPP.SubmitChanges()
        End Using
    End Sub

    Public Function Take_First庫存位置() As Integer
        Dim nnMS1序號 As Integer = 0
        ' No ordering is applied, so which open warehouse comes first depends on the database. The
        ' result is 0 when none is open.
        Dim itemAry() As DC62.MS1倉庫 = (From r In MS1倉庫 Where r.關閉.HasValue = False Select r).ToArray
        If itemAry.Count() > 0 Then
            nnMS1序號 = itemAry(0).序號
        End If
        Return nnMS1序號
    End Function
End Class
