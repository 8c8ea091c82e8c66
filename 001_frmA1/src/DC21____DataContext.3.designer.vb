Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Linq
Imports System.Collections.Generic
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions

Imports Vic
Imports Vic.ClassTools.Tools
Imports frm.A1.DC21

Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

#Region " ------------ D09送貨方式 ------------ "

    ''' <summary>
    ''' D09送貨方式 
    ''' </summary>
    Public Sub Take_D09送貨方式_ComBox(ByVal cbo As VicCombo, ByVal ss客戶代號 As String,
                                       Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown)

        Dim sdStr() As String
        Dim x As String = cbo.Text
        sdStr = (From r In TOP_DC常駐.D09送貨方式 Order By r.順序 Where r.客戶代號 = ss客戶代號 Select r.送貨方式).ToArray
        Dim sdStr1() As String = (From r In TOP_DC常駐.D09送貨方式 Order By r.順序 Where r.客戶代號 < "0" Select r.送貨方式).ToArray '前面是空白或數字順序
        With cbo
            .Items.Clear()
            .Items.Add("送公司")
            .Items.Add("自取")
            .DropDownStyle = mode
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            .Items.AddRange(sdStr)
            .Items.AddRange(sdStr1)
            If String.IsNullOrEmpty(x) Then
                .SelectedIndex = 0
            Else
                If mode = ComboBoxStyle.DropDown Then
                    .Text = x
                Else
                    .vvFindString(x, 0)
                End If
            End If
        End With
    End Sub

#End Region

#Region " ------------ 貨運公司 ------------ "

    ''' <summary>
    ''' 貨運公司
    ''' </summary>
    Public Function Take_貨運公司_廠商代號(ByVal nnXL2序號 As Integer) As String
        Dim x廠商 As XL2貨運公司
        Take_貨運公司_廠商代號 = String.Empty
        x廠商 = XL2貨運公司.SingleOrDefault(Function(r) r.序 = nnXL2序號)
        If x廠商 IsNot Nothing Then
            Take_貨運公司_廠商代號 = x廠商.廠商代號
        End If
    End Function
    ''' <summary>
    ''' 貨運公司
    ''' </summary>
    Public Function Take_貨運公司_廠商簡稱(ByVal ss代號 As String) As String
        Dim x廠商 As LSX21廠商H
        Take_貨運公司_廠商簡稱 = ""
        If String.IsNullOrEmpty(ss代號) Then Exit Function
        x廠商 = LSX21廠商H.SingleOrDefault(Function(r) r.廠商代號 = ss代號)
        If x廠商 IsNot Nothing Then
            Take_貨運公司_廠商簡稱 = x廠商.廠商簡稱
        End If
    End Function
    ''' <summary>
    ''' 貨運公司
    ''' </summary>
    Public Function Take_貨運公司_自動貨號(ByVal nnXL2序號 As Integer) As Boolean
        Dim x廠商 As XL2貨運公司
        Take_貨運公司_自動貨號 = False
        x廠商 = XL2貨運公司.SingleOrDefault(Function(r) r.序 = nnXL2序號)
        If x廠商 IsNot Nothing Then
            Take_貨運公司_自動貨號 = x廠商.自動貨號
        End If
    End Function
    ''' <summary>
    ''' 貨運公司
    ''' </summary>
    Public Sub Take_貨運公司_連結廠商ComBox(ByVal cbo As VicCombo) '用於 材料生產線設定
        Dim x As String = cbo.Text
        Dim arr() As String = (From r In XL2貨運公司 Where r.停用 = False AndAlso r.自動貨號 = True Select r.廠商代號).Distinct.ToArray

        If arr.Count > 0 Then
            With cbo
                .Items.Clear()
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                Dim zX As String = ""
                For i As Integer = 0 To arr.Count - 1
                    zX = arr(i)
                    arr(i) = LSet(zX, 10) & TOP_DC常駐.Take_廠商_簡稱(zX)
                Next
                .Items.AddRange(arr)
                If String.IsNullOrEmpty(x) Then
                    .SelectedIndex = 0
                Else
                    .vvFindString(x, 0)
                End If
            End With
        Else
            With cbo
                .Items.Clear()
                .Items.Add("")
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                .SelectedIndex = 0
            End With
        End If
    End Sub
    ''' <summary>
    ''' 貨運公司
    ''' </summary>
    Public Sub Take_貨運公司_ComBox(ByVal cbo As VicCombo)

        Dim WW1 = (From r In XL2貨運公司 Where Not r.停用 Order By r.順序)
        Dim ss As List(Of XL2貨運公司) =
        (From r In WW1 Select r).ToList()

        ss.Insert(0, New XL2貨運公司 With {.貨運公司 = "未指定"})

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            .DisplayMember = "貨運公司"
            .ValueMember = "序"
            .DataSource = ss
        End With
    End Sub


#End Region






End Class
