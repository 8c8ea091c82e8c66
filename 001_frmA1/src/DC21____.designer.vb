Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports Vic.DB.Utility


Partial Public Class DC21常駐資料DataContext
	Inherits System.Data.Linq.DataContext
	
	Public Sub Take_隸屬部門_ComBox(ByVal cbo As Vic.VicCombo, Optional ByVal nnDefaPoint As Integer = 0)
		Using db As New DC22使用權限DataContext(Connection.ConnectionString)
			Dim qSrc = From r In db.X91公司
					   Where r.停用 = False
			Dim nnCount = (From r In qSrc).Count
			If nnCount = 0 Then
				Dim k1 As New DC22.X91公司
				k1.名稱 = "總公司"
				k1.簡稱 = "總公司"
				db.X91公司.InsertOnSubmit(k1)
				db.SubmitChanges()
			End If
			Dim nnCount2 = (From r In db.X92部門).Count
			If nnCount2 = 0 Then
				Dim k2 As New DC22.X92部門
				k2.X91序號 = 0
				k2.部門 = "業務部"
				db.X92部門.InsertOnSubmit(k2)
				db.SubmitChanges()
			End If
			If nnCount > 1 Then
				Dim qDP = From dr In db.X92部門
						  Where dr.v公司.停用 = False
						  Order By dr.v公司.序號, dr.部門
				Dim q1 = From dr In qDP
						 Select dr.序, 部門 = dr.v公司.簡稱 & " " & dr.部門
				With cbo
					.DropDownStyle = ComboBoxStyle.DropDownList
					.Items.Clear()
					.DisplayMember = "部門"
					.ValueMember = "序"
					.DataSource = q1
					.SelectedIndex = nnDefaPoint
				End With
			Else
				Dim qDP = From dr In db.X92部門
						  Where dr.v公司.停用 = False
						  Order By dr.v公司.序號, dr.部門
				Dim q1 = From dr In qDP
						 Select dr.序, dr.部門
				If q1.Count > 0 Then
					With cbo
						.DropDownStyle = ComboBoxStyle.DropDownList
						.Items.Clear()
						.DisplayMember = "部門"
						.ValueMember = "序"
						.DataSource = q1
						.SelectedIndex = nnDefaPoint
					End With
				End If
			End If
		End Using
	End Sub
	Public Sub Take_隸屬部門_ComBox(ByVal cbo As ComboBox, Optional ByVal nnDefaPoint As Integer = 0)
		Using db As New DC22使用權限DataContext(Connection.ConnectionString)
			Dim qSrc = From r In db.X91公司
					   Where r.停用 = False
			Dim nnCount = (From r In qSrc).Count
			If nnCount > 1 Then
				Dim qDP = From dr In db.X92部門
						  Where dr.v公司.停用 = False
						  Order By dr.v公司.序號, dr.部門
				Dim q1 = From dr In qDP
						 Select dr.序, 部門 = dr.v公司.簡稱 & " " & dr.部門
				With cbo
					.DropDownStyle = ComboBoxStyle.DropDownList
					.Items.Clear()
					.DisplayMember = "部門"
					.ValueMember = "序"
					.DataSource = q1
					.SelectedIndex = nnDefaPoint
				End With
			Else
				Dim qDP = From dr In db.X92部門
						  Where dr.v公司.停用 = False
						  Order By dr.v公司.序號, dr.部門
				Dim q1 = From dr In qDP
						 Select dr.序, dr.部門
				With cbo
					.DropDownStyle = ComboBoxStyle.DropDownList
					.Items.Clear()
					.DisplayMember = "部門"
					.ValueMember = "序"
					.DataSource = q1
					.SelectedIndex = nnDefaPoint
				End With
			End If
		End Using
	End Sub
	Public Function Take_製程_工單項目順序_B(ByVal ee計價公式 As Vic.E2_計價公式, ByVal ss工單編號 As String, ByVal ss製程名稱 As String, ByVal ee製程大綱 As Vic.E2_製程大綱, ByVal nn製程順序 As Integer) As Integer
		Dim nn As Integer = 0

		Dim ssSQL As String = ""
		Select Case ee計價公式
			Case Vic.E2_計價公式.一般
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B1C工單一般明細] " &
						"WHERE [工單編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.面積
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B2C工單面積明細] " &
						"WHERE [工單編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.紙張
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B3C工單紙張明細] " &
						"WHERE [工單編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.印刷
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B4C工單印刷明細] " &
						"WHERE [工單編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.裝訂
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B5C工單裝訂明細] " &
						"WHERE [工單編號] = '{0}' AND [製程名稱] = '{1}'"
		End Select
		ssSQL = String.Format(ssSQL, If(ss工單編號, "").Replace("'", "''"), If(ss製程名稱, "").Replace("'", "''"))
		nn = subp製程項目順序(ssSQL, ss製程名稱, ee製程大綱, nn製程順序)
		Return nn
	End Function
	Public Function Take_製程_估價項目順序_B(ByVal ee計價公式 As Vic.E2_計價公式, ByVal ss估價編號 As String, ByVal ss製程名稱 As String, ByVal ee製程大綱 As Vic.E2_製程大綱, ByVal nn製程順序 As Integer) As Integer
		Dim nn As Integer = 0

		Dim ssSQL As String = ""
		Select Case ee計價公式
			Case Vic.E2_計價公式.一般
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B1B估價一般明細] " &
						"WHERE [估價編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.面積
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B2B估價面積明細] " &
						"WHERE [估價編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.紙張
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B3B估價紙張明細] " &
						"WHERE [估價編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.印刷
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B4B估價印刷明細] " &
						"WHERE [估價編號] = '{0}' AND [製程名稱] = '{1}'"
			Case Vic.E2_計價公式.裝訂
				ssSQL = "SELECT MAX(項目順序) FROM [dbo].[B5B估價裝訂明細] " &
						"WHERE [估價編號] = '{0}' AND [製程名稱] = '{1}'"
		End Select
		ssSQL = String.Format(ssSQL, If(ss估價編號, "").Replace("'", "''"), If(ss製程名稱, "").Replace("'", "''"))
		nn = subp製程項目順序(ssSQL, ss製程名稱, ee製程大綱, nn製程順序)
		Return nn
	End Function
	Public Function Take_製程_工單項目順序(ByVal ss工單編號 As String, ByVal ss製程名稱 As String, ByVal ee製程大綱 As Vic.E2_製程大綱, ByVal nn製程順序 As Integer) As Integer
		Dim nn As Integer = 0

		Dim ssSQL As String = "SELECT MAX(項目順序) FROM [dbo].[B9C工單明細] " &
						"WHERE [工單編號] = '{0}' AND [製程名稱] = '{1}'"
		ssSQL = String.Format(ssSQL, If(ss工單編號, "").Replace("'", "''"), If(ss製程名稱, "").Replace("'", "''"))
		nn = subp製程項目順序(ssSQL, ss製程名稱, ee製程大綱, nn製程順序)
		Return nn
	End Function
	Public Function Take_製程_估價項目順序(ByVal ss估價編號 As String, ByVal ss製程名稱 As String, ByVal ee製程大綱 As Vic.E2_製程大綱, ByVal nn製程順序 As Integer) As Integer
		Dim nn As Integer = 0

		Dim ssSQL As String = "SELECT MAX(項目順序) FROM [dbo].[B9B估價明細] " &
						"WHERE [估價編號] = '{0}' AND [製程名稱] = '{1}'"
		ssSQL = String.Format(ssSQL, If(ss估價編號, "").Replace("'", "''"), If(ss製程名稱, "").Replace("'", "''"))
		nn = subp製程項目順序(ssSQL, ss製程名稱, ee製程大綱, nn製程順序)
		Return nn
	End Function
	Private Function subp製程項目順序(ByVal ssSQL As String, ByVal ss製程名稱 As String, ByVal ee製程大綱 As Vic.E2_製程大綱, ByVal nn製程順序 As Integer) As Integer
		Dim nnTotal As Integer = 0
		Try
			Dim sSQL = "SELECT MAX(製程順序) FROM [dbo].[B0A製程科目] " &
						"WHERE [製程名稱] = '{0}'"
			sSQL = String.Format(sSQL, If(ss製程名稱, "").Replace("'", "''"))
			Dim nn順序 As Integer = 0
			Dim qCntd = Me.ExecuteQuery(Of Integer?)(sSQL).ToList
			If qCntd.Count = 1 Then
				nn順序 = Vic.VFunction.IsNull(qCntd(0), 0)
			End If
			If nn順序 > 0 Then
				nn製程順序 = nn順序
			End If

			Dim ssXX As String = (CInt(ee製程大綱) + 1).ToString("0")
			Dim ssYYY As String = nn製程順序.ToString("000")

			Dim nnCNT As Integer = 0
			Dim qCNT = Me.ExecuteQuery(Of Integer?)(ssSQL).ToList
			If qCNT.Count = 1 Then
				nnCNT = Vic.VFunction.IsNull(qCNT(0), 0)
			End If
			If nnCNT > 1000000 Then nnCNT = nnCNT Mod 1000
			Dim ssNNN As String = (nnCNT + 1).ToString("000")

			nnTotal = CInt(ssXX & ssYYY & ssNNN)
		Catch ex As Exception
			nnTotal = 0
			Throw ex
		End Try
		Return nnTotal
	End Function
	'工單 item 順序
	Public Function Take_製程_工單項目順序_I(ByVal ss工單編號 As String, ByVal nn工單組別 As Integer, ByVal ss製程名稱 As String) As Integer
		Dim nn As Integer = 0
		Try
			Dim ssXX As String = nn工單組別.ToString
			Dim ssYY As String = "01"
			Dim ssNN As String = "01"

			Dim sSQL = "SELECT MAX(製程順序) FROM [dbo].[B0A製程科目] " &
						"WHERE [製程名稱] = '{0}'"
			sSQL = String.Format(sSQL, If(ss製程名稱, "").Replace("'", "''"))
			Dim nn順序 As Integer = 0
			Dim qCntd = Me.ExecuteQuery(Of Integer?)(sSQL).ToList
			If qCntd.Count = 1 Then
				nn順序 = Vic.VFunction.IsNull(qCntd(0), 0)
			End If
			If nn順序 > 0 Then
				ssYY = (nn順序 + 100).ToString
			End If
			sSQL = "SELECT MAX(項目順序) FROM [East].[D39工單明細] " &
						"WHERE [工單編號] = '{0}' AND [工單組別] = {1} AND [製程名稱] = '{2}'"
			sSQL = String.Format(sSQL, If(ss工單編號, "").Replace("'", "''"), nn工單組別.ToString, If(ss製程名稱, "").Replace("'", "''"))
			Dim nn項目順序 As Integer = 0
			Dim qCNT = Me.ExecuteQuery(Of Integer?)(sSQL).ToList
			If qCNT.Count = 1 Then
				nn項目順序 = Vic.VFunction.IsNull(qCNT(0), 0)
				ssNN = ((nn項目順序 Mod 100) + 1).ToString("00")
			End If
			nn = CInt(ssXX & ssYY & ssNN)
		Catch ex As Exception
			nn = 0
			Throw ex
		End Try
		Return nn
	End Function
	Public Function Take_順序_最大加1(ByVal ss資料表 As String, ByVal ss條件 As String) As Integer
		Dim nn As Integer = 1

		Dim ssSQL As String = ""
		If String.IsNullOrEmpty(ss條件) Then
			ssSQL = "SELECT TOP (1) [順序] FROM {0} ORDER BY [順序] DESC"
			ssSQL = String.Format(ssSQL, ss資料表)
		Else
			ssSQL = "SELECT TOP (1) [順序] FROM {0} WHERE {1} ORDER BY [順序] DESC"
			ssSQL = String.Format(ssSQL, ss資料表, ss條件)
		End If
		Try
			Dim qCNT = Me.ExecuteQuery(Of Integer?)(ssSQL).ToList
			If qCNT.Count = 1 Then
				nn = Vic.VFunction.IsNull(qCNT(0), 0) + 1
			End If
		Catch ex As Exception
			nn = 0
			Throw ex
		End Try
		Return nn
	End Function
	'合併版本中, 取得主要等級是哪一個!
	Public Function Take_合版_主要等級(ByVal nn價格序號 As Integer) As String
		Dim ss As String = ""
		' 補救: 主要等級是哪一個!
		Dim ssSQL As String
		ssSQL = "SELECT TOP (1) [等級名稱] FROM [dbo].[XL1客戶等級] " &
					"WHERE ([價格序號] = {0})"
		ssSQL = String.Format(ssSQL, nn價格序號)
		Try
			Dim qCNT = Me.ExecuteQuery(Of String)(ssSQL).ToList
			If qCNT.Count = 1 Then
				ss = Vic.VFunction.IsNull(qCNT(0), "")
			End If
		Catch ex As Exception
			ss = ""
			Throw ex
		End Try
		Return ss
	End Function
	Public Function Take_貨運公司_貨運公司(ByVal nnXL2序號 As Integer) As String
		Dim ss = "未指定"
		Dim q = From r In XL2貨運公司
				Where r.序 = nnXL2序號
				Select r
		Dim dr = q.SingleOrDefault
		If dr IsNot Nothing Then
			ss = dr.貨運公司
		End If
		Return ss
	End Function
	Public Function Take_貨運公司_查貨網址(ByVal nnXL2序號 As Integer) As String
		Dim ss = String.Empty
		Dim q = From r In XL2貨運公司
				Where r.序 = nnXL2序號
				Select r
		Dim dr = q.SingleOrDefault
		If dr IsNot Nothing Then
			ss = dr.查貨網址
		End If
		Return ss
	End Function

End Class
