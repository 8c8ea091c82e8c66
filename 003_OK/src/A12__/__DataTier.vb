' Serves as the data tier for customers (X11客戶資料) and their delivery locations (X12送貨地點).
' Initialize builds one typed DataSet and two table adapters, plus a customer BindingSource with a
' child BindingSource that follows the FK relation. Fill methods load rows through the adapters,
' forms bind controls through BindingTo客戶 and BindingTo送貨, and Update methods write each table
' back. Initialize must run before any other member, since every other member uses the fields it
' creates. Code-number helpers and LINQ lookups open their own DataContext on VFunction.ConnString
' instead of using the adapters.
Imports System.Data.SqlClient
Imports Vic.DataV
Imports OK.A12客戶.Reports
Imports OK.Ds客戶TableAdapters
Imports System.Linq
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms
Imports Vic

Namespace A12客戶
    Public Class 客戶DataTier
		Inherits Vic.DataTierBase

		''' <summary>
		''' Name of the DataSet relation between customers and delivery locations; bs送貨 uses it as
		''' its DataMember so it lists only the current customer's locations.
		''' </summary>
		Const C_FK_X11_X12 As String = "FK_X11客戶資料_X12送貨地點"

		Public Sub New()

		End Sub
		Public Sub New(connb As VConnStringBuilder)
			Me.New()
			Me.ConnectionBuilder = connb
		End Sub


#Region " DataSet and TableAdapter and BindingSource "

		''' <summary>
		''' 這個 TierService 所用的所有資料 都放在 DataSet 裡
		''' </summary>
		''' <remarks></remarks>
		Friend WithEvents ds客戶 As Ds客戶
        Friend WithEvents ta送貨 As ta送貨地點
        Friend WithEvents ta客戶 As ta客戶資料
        Friend WithEvents bs客戶 As BindingSource
        Friend WithEvents bs送貨 As BindingSource

		Protected Overrides Function Initialize() As System.Data.DataSet

			ds客戶 = New Ds客戶
			ds客戶.DataSetName = "ds客戶"

			ta客戶 = New ta客戶資料
			ta送貨 = New ta送貨地點

			bs客戶 = New BindingSource(ds客戶, ds客戶.X11客戶資料.TableName)
			' The child source is built on bs客戶 rather than on the DataSet, so moving to another
			' customer changes which delivery rows it shows; bs客戶 must exist first.
			bs送貨 = New BindingSource(bs客戶, C_FK_X11_X12)

			bs送貨.Sort = "稱呼"

			Return ds客戶
		End Function

#End Region

#Region " Change ConnectionString "

		''' <summary>
		''' 改變資料庫 讀入各個 TableAdapter
		''' </summary>
		''' <remarks>離開此程式前 檢查資料是否儲存</remarks>
		Protected Overrides Sub ChangeConnString()
			' 讀入新資料庫
			ta客戶.Connection.ConnectionString = ConnectionBuilder.ConnectionString
			' Both adapters get the same connection string, so customers and delivery locations
			' always come from one database.
			ta送貨.Connection.ConnectionString = ConnectionBuilder.ConnectionString
		End Sub

		''' <summary>
		''' 將資料傳入 ds客戶 中所有的 Table
		''' </summary>
		''' <returns>傳回 客戶 Table 的筆數, -1 表示失敗!</returns>
		''' <remarks></remarks>
		Public Overrides Function FillAll() As Integer
			Try
				' Clearing first means the returned count covers only rows loaded by this call.
				ds客戶.Clear()

				Dim cnt As Integer
				' 塞入 客戶資料
				cnt = FillBy(客戶表列.客戶)
				' 塞入 送貨地點
				cnt += FillBy(客戶表列.送貨地點)

				' The result adds the visible customer count to the delivery row count, so it is
				' not a count of customers alone.
				Return cnt
			Catch ex As Exception
				Throw ex
			End Try
		End Function

		''' <summary>
		''' 整體 Dataset, 給查詢及報表用
		''' </summary>
		''' <remarks>查詢 和 報表使用</remarks>
		Public ReadOnly Property DataSet() As Ds客戶
			Get
				Return ds客戶
			End Get
		End Property
#End Region

#Region " Filter "

		Private m_filter As String
		Private m_count As String

		Public Property Filter客戶筆數() As Integer
			Get
				Return m_count
			End Get
			Set(ByVal Value As Integer)
				' Negative values are clamped, e.g. -5 is stored as 0, before the adapter gets
				' them.
				m_count = Math.Max(Value, 0)
				ta客戶.FilterCount = m_count
			End Set
		End Property

		Public Property Filter客戶() As String
			Get
				Return m_filter
			End Get
			Set(ByVal value As String)
				m_filter = value
				ta客戶.Filter = value
			End Set
		End Property

	
#End Region

#Region " BindingSource and Control Binding "

		''' <summary>
		''' 客戶資料 ==>> ds客戶.X11客戶資料 的 BindingSource
		''' </summary>
		''' <remarks>[客戶資料.客戶 得到目前資料的 Row]</remarks>
		Public ReadOnly Property BindingSource客戶() As BindingSource
			Get
				Return bs客戶
			End Get
		End Property

		''' <summary>
		''' 送貨地點 ==>> ds客戶.X12送貨地點 的 BindingSource
		''' </summary>
		''' <remarks>[客戶資料.送貨地點 得到目前資料的 Row]</remarks>
		Public ReadOnly Property BindingSource送貨地點() As BindingSource
			Get
				Return bs送貨
			End Get
		End Property

		Private m_select As Boolean
		Public Property AllowColumn選() As Boolean
			Get
				Return m_select
			End Get
			Set(ByVal value As Boolean)
				' Returning when the value is unchanged keeps the column from being added twice or
				' removed when it was never added.
				If value = m_select Then Return
				m_select = value
				If m_select Then
					AddColumn選(ds客戶.X11客戶資料)
				Else
					RemoveColumn選(ds客戶.X11客戶資料)
				End If
			End Set
		End Property

#End Region

#Region " 客戶資料 "

#Region " 客戶資料 : Fill "

        ''' <summary>
        ''' Loads one customer by number and, when include is True, that customer's delivery rows
        ''' too; with clear False the rows merge into what is already loaded. Returns True only if
        ''' at least one customer row was filled.
        ''' </summary>
        Function FillBy代號(cno As String, Optional ByVal include As Boolean = True, Optional ByVal clear As Boolean = False) As Boolean
            Try
                Dim cnt As Integer
                With ta客戶
                    .ClearBeforeFill = clear
                    cnt = .FillByNo(ds客戶.X11客戶資料, cno)
                    ' ClearBeforeFill is set back to True so later Fill calls on the shared
                    ' adapter clear the table as usual.
                    .ClearBeforeFill = True
                End With

                If include Then ' 同時也 Fill 送貨地點
                    With ta送貨
                        .ClearBeforeFill = clear
                        .FillBy客代(ds客戶.X12送貨地點, cno)
                        .ClearBeforeFill = True
                    End With
                End If
                Return cnt > 0
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        Function FillBy(table As 客戶表列) As Integer
            Try
                Dim cnt As Integer
                With ds客戶
                    Select Case table
                        Case 客戶表列.客戶
                            ' Binding is suspended while the table fills so bound controls do not
                            ' react to each row as it arrives.
                            bs客戶.SuspendBinding()
                            cnt = ta客戶.Fill(.X11客戶資料)
                            bs客戶.ResumeBinding()
                            ' The returned count is replaced by the number of rows the
                            ' BindingSource exposes, not the number the adapter reported.
                            cnt = bs客戶.Count
                        Case 客戶表列.送貨地點
                            bs送貨.SuspendBinding()
                            cnt = ta送貨.Fill(.X12送貨地點)
                            bs送貨.ResumeBinding()

                    End Select
                End With
                Return cnt
            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region


#Region " 客戶資料 : Find "

		''' <summary>
		''' 用客戶代號 查出 客戶資料 Row
		''' </summary>
		''' <remarks>[用到 ds.FindBy...]</remarks>
		Public Function FindBy客戶代號(no As String) As 客戶Row
			' Searches only rows already in the DataSet, not the database; Nothing means the
			' number is not loaded.
			Dim dr = ds客戶.X11客戶資料.FindBy客戶代號(no)
			If dr IsNot Nothing Then
				Return New 客戶Row(dr)
			End If
			Return Nothing
		End Function

		''' <summary>
		''' 將 bs客戶 目前所在的資料 轉為 客戶RowClass 以方便讀取欄位
		''' </summary>
		''' <returns>客戶Row | Nothing 表示沒資料</returns>
		''' <remarks>使用 RowClass 以方便讀取所有欄位</remarks>
		Public Function Current客戶Row() As 客戶Row
			Dim drv = bs客戶.Current
			If drv Is Nothing Then Return Nothing
            ' Current is a DataRowView because bs客戶 is bound to a DataTable; its Row is cast to
            ' the typed customer row.
            Return New 客戶Row(CType(DirectCast(drv, DataRowView).Row, Ds客戶.X11客戶資料Row))
        End Function

#End Region


#Region " 代號變更 "

		''' <summary>
		''' Checks both numbers against the database, then renames through the adapter. Nothing in
		''' the DataSet is updated here.
		''' </summary>
		Public Function Change客戶代號(oldNo As String, newNo As String) As Boolean

			If String.IsNullOrEmpty(oldNo) OrElse String.IsNullOrEmpty(newNo) Then
				Throw New Exception("客戶代號不得空白!")
			End If
			' IsExist代號 returns False on a query error, so such an error reads as "not found" in
			' these checks.
			If IsExist代號(oldNo) = False Then
				Throw New Exception("原客戶代號不存在，無法變更!")
			End If

			If IsExist代號(newNo) Then
				Throw New Exception("新客戶代號已存在，不能變更!")
			End If

			Try
				' The adapter takes the new number first and the old one second.
				ta客戶.Change代號(newNo, oldNo)
				Return True
			Catch ex As Exception
				Throw ex
			End Try


		End Function

#End Region


#End Region ' 客戶資料

#Region " 新增客戶 "

		''' <summary>
		''' Takes the highest number starting with group, strips group, and adds one with the same
		''' width: for group "A", last "A0099" gives "0099", then 100, padded to "0100", returning
		''' "A0100". Past "A9999" the result becomes "A10000". Returns empty when nothing matches or
		''' the rest is not numeric.
		''' </summary>
		Function GetNew客戶代號(group As String) As String
			Dim no As String

			no = ta客戶.GetLastNo(String.Format("{0}%", group))

			If no Is Nothing Then Return String.Empty

			If Not String.IsNullOrEmpty(group) Then
				no = no.Replace(group, "")
			End If

			If Not IsNumeric(no) Then Return String.Empty

			no = (Val(no) + 1).ToString.PadLeft(no.Length, "0"c)

			Return group + no

		End Function

		''' <summary>
		''' Same increment rule as GetNew客戶代號, but it finds the highest 傳檔帳號 with a LINQ query
		''' sorted descending on its own DataContext.
		''' </summary>
		Function GetNew傳檔帳號(group As String) As String
			Dim no As String

			Dim likestr = String.Format("{0}*", group)

			Using dc As New DC客戶DataContext(Vic.VFunction.ConnString)

				Dim dr = (From dt In dc.X11客戶資料 Where dt.傳檔帳號 Like likestr Order By dt.傳檔帳號 Descending Select dt).FirstOrDefault
				If dr Is Nothing Then Return String.Empty

				no = dr.傳檔帳號

				If Not String.IsNullOrEmpty(group) Then
					no = dr.傳檔帳號.Replace(group, "")
				End If

			End Using

			If Not IsNumeric(no) Then Return String.Empty

			no = (Val(no) + 1).ToString.PadLeft(no.Length, "0"c)

			Return group + no

		End Function

#End Region

#Region " Buinding 客戶資料 控制項 "


		Function BindingTo客戶(control As Control, field As 客戶欄位) As Binding
			Dim col As DataColumn = ds客戶.X11客戶資料.Columns(field.ToString)
			' For labels showing these coded fields, Tag is set to a type before binding; other
			' fields and other controls leave Tag unchanged.
			If TypeOf control Is Label OrElse TypeOf control Is VicLabel Then
				Select Case field
					Case 客戶欄位.結帳方式
						control.Tag = GetType(frm.A1.E0_結帳方式)
					Case 客戶欄位.交易控制
						control.Tag = GetType(frm.A1.E1_交易控制)
					Case 客戶欄位.帳款幣別
						control.Tag = GetType(frm.A1.E0_幣別)
					Case 客戶欄位.發票方式
						control.Tag = GetType(frm.A1.E0_發票方式)
					Case 客戶欄位.營業稅別
						control.Tag = GetType(E0_營業稅別)
				End Select
			End If
			Return BindingToControl(control, bs客戶, col)
		End Function

		Function BindingTo送貨(control As Control, field As 送貨欄位) As Binding
			Dim col As DataColumn = ds客戶.X12送貨地點.Columns(field.ToString)
			Return BindingToControl(control, bs送貨, col)
		End Function

		Public Sub AddNew客戶()
			' Any pending edit or unsaved new row is cancelled first, so only one new row is open
			' at a time.
			bs客戶.CancelEdit()
			bs客戶.AddNew()
		End Sub

		Public Sub Delete客戶()
			' The removal is saved at once, together with any other pending changes in the
			' customer table.
			bs客戶.RemoveCurrent()
			Update客戶()
		End Sub

		Public Sub CancelEdit客戶()
			bs客戶.CancelEdit()
		End Sub

		Public Function Update客戶() As Boolean
			' Ending the edit first commits values still being typed in bound controls, so Update
			' sees them.
			VFunction.vEndEdit(bs客戶)
			Try
				ta客戶.Update(ds客戶.X11客戶資料)
				Return True
			Catch ex As Data.DBConcurrencyException
				' On a concurrency conflict the user is warned and False is returned instead of
				' throwing.
				MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
				Return False
			Catch ex As Exception
				Throw ex
			End Try
		End Function

		Function IsExist代號(no As String) As Boolean
			Try
				Return ta客戶.Query代號(no)
			Catch ex As Exception
				Return False
			End Try
		End Function

		Function IsExist簡稱(name As String) As Boolean
			Try
				Return ta客戶.Query簡稱(name)
			Catch ex As Exception
				Return False
			End Try
		End Function
#End Region

#Region " 送貨地點 "

#Region " 送貨地點 : New "

		Public Sub AddNew送貨()
			bs送貨.CancelEdit()
			bs送貨.AddNew()
		End Sub

		Public Sub Delete送貨()
			bs送貨.RemoveCurrent()
			Update送貨()
		End Sub

		Public Sub CancelEdit送貨()
			bs送貨.CancelEdit()
		End Sub

		Public Function Update送貨() As Boolean
			VFunction.vEndEdit(bs送貨)
			Try
				ta送貨.Update(ds客戶.X12送貨地點)
				' After saving, rows from GetData are merged back so values the database set on
				' save appear in the local table.
				ds客戶.X12送貨地點.Merge(ta送貨.GetData)
				Return True
			Catch ex As Data.DBConcurrencyException
				MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
				Return False
			Catch ex As Exception
				Throw ex
			End Try
		End Function

#End Region

		''' <summary>
		''' Checks the name only among the current customer's delivery locations; with no current
		''' customer, or on error, returns False.
		''' </summary>
		Public Function IsExist送貨簡稱(name As String) As Boolean
			Try
                Dim r = Current客戶Row()
                If r Is Nothing Then Return False

				Return ta送貨.Query簡稱(r.客戶代號, name)
			Catch ex As Exception
				Return False
			End Try
		End Function

        Function Get送貨簡稱(cno As String, name As String) As String
            Dim r As X12送貨地點
            Using dc As New DC客戶DataContext(Vic.VFunction.ConnString)

                ' SingleOrDefault returns Nothing when there is no match, giving an empty result,
                ' and throws when several rows match.
                r = (From dt In dc.X12送貨地點 Where dt.客戶代號 = cno AndAlso dt.稱呼 = name Select dt).SingleOrDefault

                If r Is Nothing Then Return ""

            End Using

            Return r.簡稱
        End Function

		Public Sub 送貨MoveUp()
			' Reorders delivery rows through the 順序 column, in the order the child source presents
			' them.
			DataTierBase.RowMoveUp(bs送貨, "順序")
		End Sub

		Public Sub 送貨MoveDown()
			DataTierBase.RowMoveDown(bs送貨, "順序")
		End Sub

#End Region

#Region "  BindingSource Event "

        Public Event 送貨ListChanged As ListChangedEventHandler
        ''' <summary>
        ''' Re-raised with Me as sender so listeners see the data tier rather than the internal
        ''' BindingSource.
        ''' </summary>
        Private Sub bs送貨地點_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bs送貨.ListChanged
            RaiseEvent 送貨ListChanged(Me, e)
        End Sub

        Public Event 客戶PositionChanged As EventHandler
        Private Sub bs客戶_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs客戶.PositionChanged
            RaiseEvent 客戶PositionChanged(Me, e)
        End Sub

#End Region ' BindingSource Event

	End Class
End Namespace
