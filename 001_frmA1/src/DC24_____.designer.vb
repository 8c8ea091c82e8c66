Option Strict Off
Option Explicit On

Partial Public Class DC24製程價目DataContext
	Inherits System.Data.Linq.DataContext
	
	Public Sub Set印刷_付印規格(ByVal ss製程名稱 As String, ByVal ee紙張厚薄 As Vic.E2_紙張厚薄, ByVal cbo As Vic.VicCombo)
		Dim 製程 As frm.A1.DC24.B0A製程科目
		Dim ko付印規格 As New List(Of String)
		'-------------------------------------------------------------------------------
		'  1. 先填入原值
		'-------------------------------------------------------------------------------
		Dim 原值 As String = cbo.Text
		'-------------------------------------------------------------------------------
		'  2. 載入第三層
		'-------------------------------------------------------------------------------
		製程 = (From r In Me.B0A製程科目 Where r.製程名稱 = ss製程名稱 Select r).FirstOrDefault
		If Not 製程 Is Nothing Then
			If 製程.計價公式E = Vic.E2_計價公式.B4印刷 Then
				Dim t() As String = (From r In Me.B4A印刷牌價 Where r.製程序號 = 製程.製程序號 _
										AndAlso r.紙張厚薄 = ee紙張厚薄 Select r.付印規格).Distinct.OrderBy(Function(r) r).ToArray
				ko付印規格.AddRange(t)
			End If
		End If

		With cbo
			.Items.Clear()
			.Items.AddRange(ko付印規格.ToArray)
			.DropDownStyle = ComboBoxStyle.DropDown
			.vvBackColor = Color.Gold
			.MaxDropDownItems = 20
			If Not String.IsNullOrEmpty(原值) Then .Text = 原值
		End With
	End Sub

	Public Sub Set上光類別(ByVal cbo As Vic.VicCombo, Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown)

		'-------------------------------------------------------------------------------
		'  1. 先填入原值
		'-------------------------------------------------------------------------------
		Dim 原值 As String = cbo.Text
		Dim s上光類別 As String = ""

		'-------------------------------------------------------------------------------
		'  1. 先填入空白
		'-------------------------------------------------------------------------------
		Dim ko上光類別 As New List(Of String)

		Dim ar() As String = Dim_Module.SYS.產品資料_製程名稱_上光類別.Split(",")
		For i As Integer = 0 To ar.Count - 1
			Dim r0 As frm.A1.DC24.B0A製程科目
			s上光類別 = ar(i)
			'-------------------------------------------------------------------------------
			'  3. 載入第三層
			'-------------------------------------------------------------------------------
			r0 = (From r1 In Me.B0A製程科目 Where r1.製程名稱 = s上光類別 Select r1).FirstOrDefault
			If Not r0 Is Nothing Then
				Select Case r0.計價公式E
					Case Vic.E2_計價公式.一般牌價
						Dim t() As String = (From r1 In Me.B1A一般牌價 Where r1.製程序號 = r0.製程序號 Order By r1.順序.Value Select r1.工作類別).ToArray
						ko上光類別.AddRange(t)

					Case Vic.E2_計價公式.面積牌價
						Dim t() As String = (From r1 In Me.B2A面積牌價 Where r1.製程序號 = r0.製程序號 Order By r1.順序.Value Select r1.工作類別).ToArray
						ko上光類別.AddRange(t)
				End Select
			End If
		Next

		With cbo
			.Items.Clear()
			.Items.Add("")
			.Items.AddRange(ko上光類別.ToArray)
			.DropDownStyle = mode
			.vvBackColor = Color.Gold
			.MaxDropDownItems = 20
			If Not String.IsNullOrEmpty(原值) Then .Text = 原值
		End With
	End Sub

	Public Sub Set浪紙類別(ByVal cbo As Vic.VicCombo, Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown)

		'-------------------------------------------------------------------------------
		'  1. 先填入原值
		'-------------------------------------------------------------------------------
		Dim 原值 As String = cbo.Text
		Dim s浪紙類別 As String = ""

		'-------------------------------------------------------------------------------
		'  1. 先填入空白
		'-------------------------------------------------------------------------------
		Dim ko浪紙類別 As New List(Of String)

		Dim ar() As String = Dim_Module.SYS.產品資料_製程名稱_浪紙類別.Split(",")
		For i As Integer = 0 To ar.Count - 1
			Dim r0 As frm.A1.DC24.B0A製程科目
			s浪紙類別 = ar(i)
			'-------------------------------------------------------------------------------
			'  3. 載入第三層
			'-------------------------------------------------------------------------------
			r0 = (From r1 In Me.B0A製程科目 Where r1.製程名稱 = s浪紙類別 Select r1).FirstOrDefault
			If Not r0 Is Nothing Then
				Select Case r0.計價公式E
					Case Vic.E2_計價公式.一般牌價
						Dim t() As String = (From r1 In Me.B1A一般牌價 Where r1.製程序號 = r0.製程序號 Order By r1.順序.Value Select r1.工作類別).ToArray
						ko浪紙類別.AddRange(t)

					Case Vic.E2_計價公式.面積牌價
						Dim t() As String = (From r1 In Me.B2A面積牌價 Where r1.製程序號 = r0.製程序號 Order By r1.順序.Value Select r1.工作類別).ToArray
						ko浪紙類別.AddRange(t)
				End Select
			End If
		Next

		With cbo
			.Items.Clear()
			.Items.Add("")
			.Items.AddRange(ko浪紙類別.ToArray)
			.DropDownStyle = mode
			.vvBackColor = Color.Gold
			.MaxDropDownItems = 20
			If Not String.IsNullOrEmpty(原值) Then .Text = 原值
		End With
	End Sub

	Public Sub Set工作說明(ByVal ss製程名稱 As String, ByVal cbo As Vic.VicCombo)
		subp工作說明(ss製程名稱, "工作說明", cbo)
	End Sub
	Public Sub Set請款備註(ByVal ss製程名稱 As String, ByVal cbo As Vic.VicCombo)
		subp工作說明(ss製程名稱, "請款備註", cbo)
	End Sub
	Public Sub Set指送地點(ByVal ss製程名稱 As String, ByVal cbo As Vic.VicCombo)
		subp工作說明(ss製程名稱, "指送地點", cbo)
	End Sub
	Private Sub subp工作說明(ByVal ss製程名稱 As String, ByVal ss欄位名稱 As String, ByVal cbo As Vic.VicCombo)
		Dim r0 As frm.A1.DC24.B0A製程科目
		'-------------------------------------------------------------------------------
		'  1. 先填入原值
		'-------------------------------------------------------------------------------
		Dim 原值 As String = cbo.Text

		'-------------------------------------------------------------------------------
		'  1. 先填入空白
		'-------------------------------------------------------------------------------
		Dim ko As String() = {}

		'-------------------------------------------------------------------------------
		'  3. 載入第三層
		'-------------------------------------------------------------------------------
		r0 = (From r In Me.B0A製程科目 Where r.製程名稱 = ss製程名稱 Select r).FirstOrDefault
		If Not r0 Is Nothing Then
			Me.Refresh(System.Data.Linq.RefreshMode.OverwriteCurrentValues, r0)
			Select Case ss欄位名稱
				Case "工作說明"
					ko = Vic.VFunction.IsNull(r0.工作說明, "").Split(vbLf)
				Case "請款備註"
					ko = Vic.VFunction.IsNull(r0.請款備註, "").Split(vbLf)
				Case "指送地點"
					ko = Vic.VFunction.IsNull(r0.指送地點, "").Split(vbLf)
			End Select

		End If

		With cbo
			.Items.Clear()
			If ko.Count = 0 OrElse Not String.IsNullOrEmpty(ko(0)) Then
				cbo.Items.Add("")
			End If
			cbo.Items.AddRange(ko)

			.DropDownStyle = ComboBoxStyle.DropDown
			.vvBackColor = Color.Gold
			.MaxDropDownItems = 20
			If Not String.IsNullOrEmpty(原值) Then .Text = 原值
		End With
	End Sub

	Public Sub Take_B0A製程科目_重編順序()
		'----------------------------------------------------------------------
		'  1. 載入作業
		'----------------------------------------------------------------------
		Dim B0A() As frm.A1.DC24.B0A製程科目 = (From r In B0A製程科目 Order By r.製程順序 Select r).ToArray
		'----------------------------------------------------------------------
		'  2. 重編【製程順序】
		'----------------------------------------------------------------------
		Dim B0 As frm.A1.DC24.B0A製程科目
		For i As Integer = 0 To B0A.Count - 1
			B0 = B0A(i)
			B0.製程順序 = i + 1
			Me.SubmitChanges()
		Next
	End Sub
End Class
