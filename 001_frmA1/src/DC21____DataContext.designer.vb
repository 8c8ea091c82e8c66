Option Strict Off
Option Explicit On

Imports Vic

Partial Public Class DC21常駐資料DataContext
	Inherits Global.System.Data.Linq.DataContext
	
    Public Sub Take_預設項目_ListBox(ByVal Lst As ListBox, ByVal oo欄位名稱 As Object)
        Dim SS欄位名稱 As String = oo欄位名稱.ToString()
        Dim val As IOrderedQueryable(Of DC21.預設項目) = From r In TOP_DC常駐.預設項目 Where r.欄位名稱 = SS欄位名稱 Order By r.順序
        Dim Dt As DataTable = val.ToDataTable
        With Lst
            .Items.Clear()
            .BackColor = Color.Gold
            For Each Dr As DataRow In Dt.Rows
                .Items.Add(Dr("欄位資料"))
            Next
        End With
    End Sub
    Public Sub Take_預設項目_M9分類管理(ByVal cbo分類1 As Vic.VicCombo, ByVal cbo分類2 As Vic.VicCombo)
        Dim SS分類1 As String = cbo分類1.Text
        If String.IsNullOrEmpty(SS分類1) Then
            '清空項目 、結束
            TOP_DC常駐.Take_預設項目_ComBox(cbo分類2, "系統_材料分類2", ComboBoxStyle.DropDownList, "")
            Exit Sub
        End If

        Dim Val As IOrderedQueryable(Of DC21.M9分類管理) = (From r In TOP_DC常駐.M9分類管理 Where r.欄位資料1 = SS分類1 Order By r.順序)
        If Val.Count <= 0 Then
            '清空項目 、結束
            TOP_DC常駐.Take_預設項目_ComBox(cbo分類2, "系統_材料分類2", ComboBoxStyle.DropDownList, "")
            Exit Sub
        End If

        '開始帶入選單項目
        Dim SS分類2 As String = cbo分類2.Text
        Dim Dt As DataTable = Val.ToDataTable
        With cbo分類2
            .Items.Clear()
            .Items.Add("")
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            For Each Dr As DataRow In Dt.Rows
                .Items.Add(Dr("欄位資料2"))
            Next
            If Not String.IsNullOrEmpty(SS分類2) Then .Text = SS分類2
        End With
    End Sub
    '預設項目設定視窗
    Public Sub Set_預設項目(ByVal cbo As ComboBox, ByVal oo欄位名稱 As Object, Optional ByVal oo欄位名稱2 As Object = Nothing)
        Dim SS欄位名稱 As String = oo欄位名稱.ToString
        Dim Li欄位名稱 As New List(Of String)
        Li欄位名稱.Add(SS欄位名稱)
        If oo欄位名稱2 IsNot Nothing Then
            Dim SS欄位名稱2 As String = oo欄位名稱2.ToString
            Li欄位名稱.Add(SS欄位名稱2)
        End If
        Dim F As New A1151預設項目Form
        F.In_Arr選單標題 = Li欄位名稱.ToArray
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            If cbo.Visible = False Then Exit Sub
            Dim F1 As ComboBoxStyle = cbo.DropDownStyle
            Dim F2 As Color = cbo.BackColor
            TOP_DC常駐.Take_預設項目_ComBox(cbo, SS欄位名稱, F1, "")
            cbo.BackColor = F2
            cbo.DroppedDown = True
        End If
    End Sub
    Public Sub Set_預設項目(ByVal cbo As Vic.VicCombo, ByVal oo欄位名稱 As Object, Optional ByVal oo欄位名稱2 As Object = Nothing)
        Dim SS欄位名稱 As String = oo欄位名稱.ToString
        Dim Li欄位名稱 As New List(Of String)
        Li欄位名稱.Add(SS欄位名稱)
        If oo欄位名稱2 IsNot Nothing Then
            Dim SS欄位名稱2 As String = oo欄位名稱2.ToString
            Li欄位名稱.Add(SS欄位名稱2)
        End If
        Dim F As New A1151預設項目Form
        F.In_Arr選單標題 = Li欄位名稱.ToArray
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            If cbo.Visible = False Then Exit Sub
            Dim F1 As ComboBoxStyle = cbo.DropDownStyle
            Dim F2 As Color = cbo.vvBackColor
            TOP_DC常駐.Take_預設項目_ComBox(cbo, SS欄位名稱, F1, "")
            cbo.vvBackColor = F2
            cbo.DroppedDown = True
        End If
    End Sub

    '取得 列印項目 印製次序
    Public Function Take_預設項目_印刷項目_順序(ByVal ss資料 As String) As Integer
        Dim SS欄位名稱 As String = "印刷項目"
        Dim SS欄位資料 As String = ss資料
        Dim I抓順序 As Integer = 32767
        Dim Val As IOrderedQueryable(Of DC21.預設項目) = From r In TOP_DC常駐.預設項目 Where r.欄位名稱 = SS欄位名稱 AndAlso r.欄位資料 = SS欄位資料 Order By r.順序
        Dim DT As List(Of DC21.預設項目) = Val.ToList
        If DT.Count > 0 Then
            If DT(0).順序.HasValue Then
                I抓順序 = DT(0).順序.Value
            End If
        End If
        Return I抓順序
    End Function


    '取得陣列資料
    Public Function Take_預設項目_欄位資料(ByVal oo欄位名稱 As Object) As String()
        Dim SSAry(-1) As String
        Dim SS欄位名稱 As String = oo欄位名稱.ToString
        Dim Val As String() = (From r In TOP_DC常駐.預設項目 Where r.欄位名稱 = SS欄位名稱 Order By r.順序 Select r.欄位資料).ToArray
        If Val.Count > 0 Then SSAry = Val
        Return SSAry
    End Function

    '寫入預設資料
    Public Function Take_預設項目_寫入_欄位資料(ByVal oo欄位名稱 As Object, ByVal ss資料 As String) As String
        Dim SS欄位資料 As String = ss資料.Trim
        If String.IsNullOrEmpty(SS欄位資料) Then
            Return SS欄位資料
        End If
        Try
            Dim SS欄位名稱 As String = oo欄位名稱.ToString.Trim

            Dim Val As DC21.預設項目 = TOP_DC常駐.預設項目.FirstOrDefault(Function(r) r.欄位名稱 = SS欄位名稱 AndAlso r.欄位資料 = SS欄位資料)
            If Val Is Nothing Then
                Val = New DC21.預設項目
                Val.欄位名稱 = SS欄位名稱
                Val.欄位資料 = SS欄位資料

                Dim Li抓順序 As List(Of DC21.預設項目) = (From r In TOP_DC常駐.預設項目 Order By r.順序 Descending Take 1).ToList
                If Li抓順序.Count = 1 Then
                    Val.順序 = Li抓順序(0).順序 + 1
                Else
                    Val.順序 = 1
                End If

                TOP_DC常駐.預設項目.InsertOnSubmit(Val)
                TOP_DC常駐.SubmitChanges()
            End If
        Catch ex As Exception
        Finally

        End Try

        Return SS欄位資料
    End Function
    '淨空 預設項目  欄位名稱
    Public Function Take_預設項目_淨空_欄位名稱(ByVal ss欄位名稱 As String) As Integer
        Dim s欄位名稱 As String = ss欄位名稱
        Dim I結果 As Integer = 0
        If String.IsNullOrEmpty(s欄位名稱) Then
            Return I結果
        End If
        Try
            Dim DA() As DC21.預設項目 = (From r In TOP_DC常駐.預設項目 Where r.欄位名稱 = s欄位名稱).ToArray
            Dim F As Integer = DA.Count
            If F > 0 Then
                TOP_DC常駐.預設項目.DeleteAllOnSubmit(DA)
                TOP_DC常駐.SubmitChanges()
                I結果 = F
            End If
        Catch ex As Exception
        End Try
        Return I結果
    End Function

End Class
