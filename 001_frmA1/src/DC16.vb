' Looks up pricing rows for the 5開 print size (P5K1價目) and die-cut rows (P5L1刀模) from this data
' context. Each lookup filters by its keys, keeps the rows whose start threshold is at or below
' the requested amount, and sorts them descending so the first row is the applicable tier.
' Customer-price rows are the ones with an empty 廠商代號. Vendor-cost 5開 rows are the ones with an
' empty 牌價等級.
Partial Public Class DC16第2成本DataContext
	'專用於 5開 , 4開以下請用多表版 , 就不須重定義
	Public Function Take_P5K_是否設定() As Boolean
		Dim oBOOL As Boolean = False
		' True when any 5開 row exists, whatever its grade, thickness or vendor.
		oBOOL = Not P5K1價目.FirstOrDefault(Function(r) r.付印規格 = "5開") Is Nothing
		Return oBOOL
	End Function
	Public Function Take_P5K_客戶售價(ByVal ss牌價等級 As String _
																		, ByVal ee厚薄 As Vic.E2_紙張厚薄 _
																		, ByVal nn數量 As Integer) As DC16.P5K1價目

		Dim ooA_Ps As List(Of DC16.P5K1價目)
		Dim rrAns As DC16.P5K1價目 = Nothing
		' 牌價等級 + 紙張厚薄 + 廠商 + 數量

		ooA_Ps = (From r In P5K1價目
						 Where r.付印規格 = "5開" _
						 AndAlso r.紙張厚薄 = ee厚薄 _
						 AndAlso r.牌價等級 = ss牌價等級 _
						 AndAlso r.廠商代號 = String.Empty _
						 AndAlso r.起始數量 <= nn數量 _
						 Select r _
						 Order By r.起始數量 Descending).ToList

		' Item 0 is the highest tier not above nn數量. For example, tiers 0, 500 and 1000 with a
		' quantity of 700 pick the 500 tier. A quantity below every tier returns Nothing.
		If ooA_Ps.Count > 0 Then rrAns = ooA_Ps(0)

		Return rrAns
	End Function

	Public Function Take_P5K_廠商成本(ByVal ss廠商代號 As String _
																		, ByVal ee厚薄 As Vic.E2_紙張厚薄 _
																		, ByVal nn數量 As Integer) As DC16.P5K1價目

		Dim ooA_Ps As List(Of DC16.P5K1價目)
		Dim rrAns As DC16.P5K1價目 = Nothing
		' 牌價等級 + 紙張厚薄 + 廠商 + 數量
		If String.IsNullOrEmpty(ss廠商代號) Then
			'沒廠商代號 , 就不必查價目了
		Else
			ooA_Ps = (From r In P5K1價目
							 Where r.付印規格 = "5開" _
							 AndAlso r.紙張厚薄 = ee厚薄 _
							 AndAlso r.牌價等級 = String.Empty _
							 AndAlso r.廠商代號 = ss廠商代號 _
							 AndAlso r.起始數量 <= nn數量 _
																Select r _
							 Order By r.起始數量 Descending).ToList

			If ooA_Ps.Count > 0 Then rrAns = ooA_Ps(0)
		End If
		' Nothing when the vendor code is empty or no tier matches.
		Return rrAns
	End Function

	' 刀模 # 客戶售價 # 單模 # per fTY_BX_KB_Enter
	' 但 # P5L 提供了 廠商 , 所以ㄧ直都有廠商號碼 , 不會進入 客戶售價
	Public Function Take_P5L刀模_客戶售價(ByVal nn才數 As Decimal _
																		, ByVal nn順序 As Integer _
																		, ByVal nn模數 As Integer) As Integer
		Dim ooA_Ps As List(Of DC16.P5L1刀模)
		Dim rr刀模 As DC16.P5L1刀模
		Dim nnAns As Integer = 0

		' 廠商 + 順序  , 再依 nn才數 找小於合等於, 按大到小 first ,不是找 between 
		ooA_Ps = (From r In P5L1刀模
																Where r.廠商代號 = String.Empty _
																AndAlso r.順序 = nn順序 _
																AndAlso r.起始才 <= nn才數 _
																Select r _
																	Order By r.起始才 Descending).ToList

		If ooA_Ps.Count > 0 Then
			rr刀模 = ooA_Ps(0)
			' The first die costs 單模價 and each extra die adds 每模加. For example, 100 + (3 − 1) × 30
			' = 160 for three dies. A die count of 1 or less gets 單模價 alone.
			If nn模數 > 1 Then
				nnAns = rr刀模.單模價 + (nn模數 - 1) * rr刀模.每模加
			Else
				nnAns = rr刀模.單模價
			End If
		End If

		' 0 when no tier row matches.
		Return nnAns
	End Function
	' 刀模 # 廠商成本 # per fTY_BX_KB_Enter
	Public Function Take_P5L刀模_廠商成本(ByVal ss廠商代號 As String _
																		, ByVal nn才數 As Decimal _
																		, ByVal nn順序 As Integer _
																		, ByVal nn模數 As Integer) As Integer
		Dim ooA_Ps As List(Of DC16.P5L1刀模)
		Dim rr刀模 As DC16.P5L1刀模
		Dim nnAns As Integer = 0

		' 廠商 + 順序  , 再依 nn才數 找小於合等於, 按大到小 first ,不是找 between 
		ooA_Ps = (From r In P5L1刀模
																Where r.廠商代號 = ss廠商代號 _
																AndAlso r.順序 = nn順序 _
																AndAlso r.起始才 <= nn才數 _
																Select r _
																	Order By r.起始才 Descending).ToList

		' Unlike Take_P5K_廠商成本, an empty vendor code is not screened out here.
		If ooA_Ps.Count > 0 Then
			rr刀模 = ooA_Ps(0)
			If nn模數 > 1 Then
				nnAns = rr刀模.單模價 + (nn模數 - 1) * rr刀模.每模加
			Else
				nnAns = rr刀模.單模價
			End If
		End If

		Return nnAns
	End Function

End Class
