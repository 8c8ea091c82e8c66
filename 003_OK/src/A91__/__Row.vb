' Wraps typed dataset rows of the personnel table and the permission-level table in classes whose
' properties read and write the underlying row, turning database nulls into an empty string, zero
' or Nothing on read. A personnel wrapper also opens its own data context and loads the database
' record whose 序 matches the row, exposed read-only beside the editable row. Writes go only to the
' dataset row, never to that loaded record. Each class has a shared GetRow that builds a wrapper
' from a bound DataRowView.
Imports OK.A00系統
Namespace A91人事
	Public Class 人事Row
		''' <summary>
		''' The row all property reads and writes go to; ToDataRow hands out this same instance.
		''' </summary>
		Private m_row As Ds人事.X01人事Row
		''' <summary>
		''' Record loaded once in the constructor and not refreshed when the row changes.
		''' </summary>
		Private m_dr As X01人事
		Private m_dc As DC系統DataContext

		''' <summary>
		''' Each construction opens a new data context and runs a query, so GetRow on every
		''' selection change costs one query each time.
		''' </summary>
		Friend Sub New(ByVal row As Ds人事.X01人事Row)
			m_row = row
			m_dc = New DC系統DataContext(Vic.VFunction.ConnString)
			Dim n序 As Int32 = m_row.序
			' SingleOrDefault leaves m_dr as Nothing when no record has this 序, and throws when
			' more than one does.
			m_dr = (From r In m_dc.X01人事 Where r.序 = n序).SingleOrDefault
		End Sub

#Region "對應 Dr 當成唯讀參數"
		''' <summary>
		''' May be Nothing; see the constructor.
		''' </summary>
		Public ReadOnly Property C欄位() As X01人事
			Get
				Return m_dr
			End Get
		End Property

		Public ReadOnly Property 序() As Integer
			Get
				Return m_row.序
			End Get
		End Property
#End Region

#Region "對應 Dr 當成可寫參數"
		Public Property 代號() As String
			Get
				Return m_row.代號
			End Get
			Set(ByVal Value As String)
				m_row.代號 = Value
			End Set
		End Property

		Public Property 姓名() As String
			Get
				Return m_row.姓名
			End Get
			Set(ByVal Value As String)
				m_row.姓名 = Value
			End Set
		End Property

		''' <summary>
		''' This null-to-empty getter pattern repeats below: a null reads as "", but writing "" back
		''' stores an empty string rather than a null.
		''' </summary>
		Public Property 暱稱() As String
			Get
				If m_row.Is暱稱Null Then Return String.Empty
				Return m_row.暱稱
			End Get
			Set(ByVal Value As String)
				m_row.暱稱 = Value
			End Set
		End Property

		Public Property 身分證號() As String
			Get
				If m_row.Is身分證號Null Then Return String.Empty
				Return m_row.身分證號
			End Get
			Set(ByVal Value As String)
				m_row.身分證號 = Value
			End Set
		End Property

		''' <summary>
		''' Clearing is done with Set出生日期Null, because the typed row column itself cannot hold
		''' Nothing.
		''' </summary>
		Public Property 出生日期() As Date?
			Get
				If m_row.Is出生日期Null Then Return Nothing
				Return m_row.出生日期
			End Get
			Set(ByVal value As Date?)
				If value.HasValue Then
					m_row.出生日期 = value
				Else
					m_row.Set出生日期Null()
				End If
			End Set
		End Property

		Public Property 性別() As Boolean
			Get
				Return m_row.性別
			End Get
			Set(ByVal Value As Boolean)
				m_row.性別 = Value
			End Set
		End Property

		''' <summary>
		''' Read-only, converting the stored value through EnumParse; to change it, edit the
		''' underlying row.
		''' </summary>
		Public ReadOnly Property 學歷() As frm.A1.E0_學歷
			Get
				Return Vic.Func.EnumParse(Of frm.A1.E0_學歷)(m_row.學歷)
			End Get
		End Property

		Public Property 婚姻() As Boolean
			Get
				Return m_row.婚姻
			End Get
			Set(ByVal Value As Boolean)
				m_row.婚姻 = Value
			End Set
		End Property

		Public Property 住家電話() As String
			Get
				If m_row.Is住家電話Null Then Return String.Empty
				Return m_row.住家電話
			End Get
			Set(ByVal Value As String)
				m_row.住家電話 = Value
			End Set
		End Property

		Public Property 行動電話() As String
			Get
				If m_row.Is行動電話Null Then Return String.Empty
				Return m_row.行動電話
			End Get
			Set(ByVal Value As String)
				m_row.行動電話 = Value
			End Set
		End Property

		Public Property 郵遞區號() As String
			Get
				If m_row.Is郵遞區號Null Then Return String.Empty
				Return m_row.郵遞區號
			End Get
			Set(ByVal Value As String)
				m_row.郵遞區號 = Value
			End Set
		End Property

		Public Property 縣市鄉鎮() As String
			Get
				If m_row.Is縣市鄉鎮Null Then Return String.Empty
				Return m_row.縣市鄉鎮
			End Get
			Set(ByVal Value As String)
				m_row.縣市鄉鎮 = Value
			End Set
		End Property

		Public Property 通訊地址() As String
			Get
				If m_row.Is通訊地址Null Then Return String.Empty
				Return m_row.通訊地址
			End Get
			Set(ByVal Value As String)
				m_row.通訊地址 = Value
			End Set
		End Property

		Public Property 電子信箱() As String
			Get
				If m_row.Is電子信箱Null Then Return String.Empty
				Return m_row.電子信箱
			End Get
			Set(ByVal Value As String)
				m_row.電子信箱 = Value
			End Set
		End Property

		Public Property 連絡人() As String
			Get
				If m_row.Is連絡人Null Then Return String.Empty
				Return m_row.連絡人
			End Get
			Set(ByVal Value As String)
				m_row.連絡人 = Value
			End Set
		End Property

		Public Property 連絡人關係() As String
			Get
				If m_row.Is連絡人關係Null Then Return String.Empty
				Return m_row.連絡人關係
			End Get
			Set(ByVal Value As String)
				m_row.連絡人關係 = Value
			End Set
		End Property

		Public Property 連絡人電話() As String
			Get
				If m_row.Is連絡人電話Null Then Return String.Empty
				Return m_row.連絡人電話
			End Get
			Set(ByVal Value As String)
				m_row.連絡人電話 = Value
			End Set
		End Property

		''' <summary>
		''' A null department reads as 0, so callers cannot tell 0 apart from a missing value.
		''' </summary>
		Public Property 部門() As Integer
			Get
				If m_row.Is部門Null Then Return 0
				Return m_row.部門
			End Get
			Set(ByVal Value As Integer)
				m_row.部門 = Value
			End Set
		End Property

		Public Property 分機號碼() As String
			Get
				If m_row.Is分機號碼Null Then Return String.Empty
				Return m_row.分機號碼
			End Get
			Set(ByVal Value As String)
				m_row.分機號碼 = Value
			End Set
		End Property

		Public Property 職稱() As String
			Get
				If m_row.Is職稱Null Then Return String.Empty
				Return m_row.職稱
			End Get
			Set(ByVal Value As String)
				m_row.職稱 = Value
			End Set
		End Property

		Public Property 帳號() As String
			Get
				Return m_row.帳號
			End Get
			Set(ByVal Value As String)
				m_row.帳號 = Value
			End Set
		End Property

		Public Property 密碼() As String
			Get
				Return m_row.密碼
			End Get
			Set(ByVal Value As String)
				m_row.密碼 = Value
			End Set
		End Property

		Public Property 權限代號() As Integer
			Get
				Return m_row.權限
			End Get
			Set(ByVal Value As Integer)
				m_row.權限 = Value
			End Set
		End Property

		Public ReadOnly Property 權限等級() As String
			Get
				If m_row.Is權限等級Null Then Return String.Empty
				Return m_row.權限等級
			End Get
		End Property

		Public ReadOnly Property 權限描述() As String
			Get
				If m_row.Is權限描述Null Then Return String.Empty
				Return m_row.權限描述
			End Get
		End Property

		Public Property 到職日期() As Date
			Get
				Return m_row.到職日期
			End Get
			Set(ByVal Value As Date)
				m_row.到職日期 = Value
			End Set
		End Property

		''' <summary>
		''' Clearing the date is always allowed. Setting one needs 權限代號 already at 0: for example
		''' with 權限代號 = 3, assigning a date throws ApplicationException and leaves the row
		''' unchanged, so callers must set 權限代號 to 0 first.
		''' </summary>
		Public Property 離職日期() As Date?
			Get
				If m_row.Is離職日期Null Then Return Nothing
				Return m_row.離職日期
			End Get
			Set(ByVal value As Date?)
				'先檢查權限才能改變日期
				If value.HasValue Then
					If Me.權限代號 = 0 Then
						m_row.離職日期 = value
					Else
						Throw New ApplicationException("權限等級未解除，無法設為離職")
					End If
				Else
					m_row.Set離職日期Null()
				End If
			End Set
		End Property

		Public Property 備註() As String
			Get
				If m_row.Is備註Null Then Return String.Empty
				Return m_row.備註
			End Get
			Set(ByVal Value As String)
				m_row.備註 = Value
			End Set
		End Property

		''' <summary>
		''' True only when the photo column is not null; the photo data itself is not exposed here.
		''' </summary>
		Public ReadOnly Property 相片() As Boolean
			Get
				Return Not m_row.Is相片Null
			End Get
		End Property

		Public Property 檔名前導() As String
			Get
				If m_row.Is檔名前導Null Then Return String.Empty
				Return m_row.檔名前導
			End Get
			Set(ByVal Value As String)
				m_row.檔名前導 = Value
			End Set
		End Property

		Public ReadOnly Property 資料權限() As frm.A1.E1_資料權限
			Get
				Return Vic.Func.EnumParse(Of frm.A1.E1_資料權限)(m_row.資料權限)
			End Get
		End Property
#End Region

		''' <summary>
		''' Returns Nothing when the argument is not a DataRowView or its row belongs to another
		''' table, so callers must check before use.
		''' </summary>
		Public Shared Function GetRow(ByVal row As Object) As 人事Row
			Dim r As DataRowView = TryCast(row, DataRowView)
			If r IsNot Nothing Then
				Dim rr As Ds人事.X01人事Row = TryCast(r.Row, Ds人事.X01人事Row)
				If rr IsNot Nothing Then Return New 人事Row(rr)
			End If
			Return Nothing
		End Function

		''' <summary>
		''' Returns the wrapped row itself, so edits made through it and through the properties land
		''' on the same data.
		''' </summary>
		Public Function ToDataRow() As DataRow
			Return m_row
		End Function
	End Class

	''' <summary>
	''' Wraps a permission-level row; unlike 人事Row it opens no data context and runs no query.
	''' </summary>
	Public Class 權限Row
		Private m_row As Ds人事.Z01權限等級Row

		Friend Sub New(ByVal row As Ds人事.Z01權限等級Row)
			m_row = row
		End Sub

		''' <summary>
		''' The key is read-only through this wrapper.
		''' </summary>
		Public ReadOnly Property 代號() As Integer
			Get
				Return m_row.代號
			End Get
		End Property

		Public Property 等級() As String
			Get
				Return m_row.等級
			End Get
			Set(ByVal Value As String)
				m_row.等級 = Value
			End Set
		End Property

		Public Property 描述() As String
			Get
				If m_row.Is描述Null Then Return String.Empty
				Return m_row.描述
			End Get
			Set(ByVal Value As String)
				m_row.描述 = Value
			End Set
		End Property

		Public Property 跨區() As Boolean
			Get
				Return m_row.跨區
			End Get
			Set(ByVal Value As Boolean)
				m_row.跨區 = Value
			End Set
		End Property

		''' <summary>
		''' Same rules as 人事Row.GetRow: Nothing for any other input, and a new wrapper on each call.
		''' </summary>
		Public Shared Function GetRow(ByVal row As Object) As 權限Row
			Dim r As DataRowView = TryCast(row, DataRowView)
			If r IsNot Nothing Then
				Dim rr As Ds人事.Z01權限等級Row = TryCast(r.Row, Ds人事.Z01權限等級Row)
				If rr IsNot Nothing Then Return New 權限Row(rr)
			End If
			Return Nothing
		End Function
	End Class

End Namespace
