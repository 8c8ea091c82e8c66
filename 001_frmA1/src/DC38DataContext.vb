' Wraps a LINQ to SQL context over the invoice database, exposing each mapped table or view as a
' property and adding helpers the forms call. The customer and vendor helpers generate the next
' code, look up a row by code or short name, insert and edit master rows, and rename a code both
' in the master table and in the invoice table that carries it. The detail helpers count lines per
' invoice or allowance. The amount rewriters sum those lines and recompute the header's sales, tax
' and total from the tax category, invoice format and rate. Rows these methods load and modify are
' tracked by the same instance that later calls SubmitChanges, while the rename helpers write
' through ExecuteCommand outside that tracking.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports frm.A1.DC38

''' <summary>
''' Derives from DataContext, so every query below is translated to SQL, and every entity it returns
''' is tracked until SubmitChanges writes the changes back.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="欣興發票")>  _
Public Class DC38電子發票DataContext
	Inherits System.Data.Linq.DataContext
	
	''' <summary>
	''' Shared by all instances so the attribute mapping metadata is built once rather than per
	''' context; the overloads that accept their own mapping source bypass it.
	''' </summary>
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
	
  #Region "公用函數"
  
	''' <summary>
	''' The default constructor reads the connection string from the application settings; the other
	''' overloads let a caller supply a connection string or an open connection, with or without a
	''' mapping source.
	''' </summary>
	Public Sub New()
		MyBase.New(Global.frm.A1.My.MySettings.Default.欣興發票ConnectionString1, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	#End Region
	
	''' <summary>
	''' Each table property returns the context's Table(Of T); queries over it are composed lazily
	''' and run when enumerated, and inserted or changed rows reach the database only on
	''' SubmitChanges.
	''' </summary>
	Public ReadOnly Property F12進折讓單() As System.Data.Linq.Table(Of F12進折讓單)
		Get
			Return Me.GetTable(Of F12進折讓單)
		End Get
	End Property
	
	Public ReadOnly Property F14銷折讓單() As System.Data.Linq.Table(Of F14銷折讓單)
		Get
			Return Me.GetTable(Of F14銷折讓單)
		End Get
	End Property
	
	Public ReadOnly Property F31發票期別() As System.Data.Linq.Table(Of F31發票期別)
		Get
			Return Me.GetTable(Of F31發票期別)
		End Get
	End Property
	
	Public ReadOnly Property F13銷項發票() As System.Data.Linq.Table(Of F13銷項發票)
		Get
			Return Me.GetTable(Of F13銷項發票)
		End Get
	End Property
	
	Public ReadOnly Property F11進項發票() As System.Data.Linq.Table(Of F11進項發票)
		Get
			Return Me.GetTable(Of F11進項發票)
		End Get
	End Property
	
	Public ReadOnly Property To進折月份() As System.Data.Linq.Table(Of To進折月份)
		Get
			Return Me.GetTable(Of To進折月份)
		End Get
	End Property
	
	Public ReadOnly Property To進項月份() As System.Data.Linq.Table(Of To進項月份)
		Get
			Return Me.GetTable(Of To進項月份)
		End Get
	End Property
	
	Public ReadOnly Property To銷折月份() As System.Data.Linq.Table(Of To銷折月份)
		Get
			Return Me.GetTable(Of To銷折月份)
		End Get
	End Property
	
	Public ReadOnly Property To銷項月份() As System.Data.Linq.Table(Of To銷項月份)
		Get
			Return Me.GetTable(Of To銷項月份)
		End Get
	End Property
	
	Public ReadOnly Property To總進銷月份全() As System.Data.Linq.Table(Of To總進銷月份全)
		Get
			Return Me.GetTable(Of To總進銷月份全)
		End Get
	End Property
	
	Public ReadOnly Property To進項月份全() As System.Data.Linq.Table(Of To進項月份全)
		Get
			Return Me.GetTable(Of To進項月份全)
		End Get
	End Property
	
	Public ReadOnly Property To銷項月份全() As System.Data.Linq.Table(Of To銷項月份全)
		Get
			Return Me.GetTable(Of To銷項月份全)
		End Get
	End Property
	
	Public ReadOnly Property To銷折客戶月份() As System.Data.Linq.Table(Of To銷折客戶月份)
		Get
			Return Me.GetTable(Of To銷折客戶月份)
		End Get
	End Property
	
	Public ReadOnly Property To進折廠商月份() As System.Data.Linq.Table(Of To進折廠商月份)
		Get
			Return Me.GetTable(Of To進折廠商月份)
		End Get
	End Property
	
	Public ReadOnly Property To銷項客戶月份() As System.Data.Linq.Table(Of To銷項客戶月份)
		Get
			Return Me.GetTable(Of To銷項客戶月份)
		End Get
	End Property
	
	Public ReadOnly Property To進項廠商月份() As System.Data.Linq.Table(Of To進項廠商月份)
		Get
			Return Me.GetTable(Of To進項廠商月份)
		End Get
	End Property
	
	Public ReadOnly Property To銷項月單全() As System.Data.Linq.Table(Of To銷項月單全)
		Get
			Return Me.GetTable(Of To銷項月單全)
		End Get
	End Property
	
	Public ReadOnly Property To銷項客戶月單() As System.Data.Linq.Table(Of To銷項客戶月單)
		Get
			Return Me.GetTable(Of To銷項客戶月單)
		End Get
	End Property
	
	Public ReadOnly Property To銷折客戶月單() As System.Data.Linq.Table(Of To銷折客戶月單)
		Get
			Return Me.GetTable(Of To銷折客戶月單)
		End Get
	End Property
	
	Public ReadOnly Property To進項月單全() As System.Data.Linq.Table(Of To進項月單全)
		Get
			Return Me.GetTable(Of To進項月單全)
		End Get
	End Property
	
	Public ReadOnly Property To進項廠商月單() As System.Data.Linq.Table(Of To進項廠商月單)
		Get
			Return Me.GetTable(Of To進項廠商月單)
		End Get
	End Property
	
	Public ReadOnly Property To進折廠商月單() As System.Data.Linq.Table(Of To進折廠商月單)
		Get
			Return Me.GetTable(Of To進折廠商月單)
		End Get
	End Property
	
	Public ReadOnly Property F11進項發票V() As System.Data.Linq.Table(Of F11進項發票V)
		Get
			Return Me.GetTable(Of F11進項發票V)
		End Get
	End Property
	
	Public ReadOnly Property F12進折讓單V() As System.Data.Linq.Table(Of F12進折讓單V)
		Get
			Return Me.GetTable(Of F12進折讓單V)
		End Get
	End Property
	
	Public ReadOnly Property F13銷項發票V() As System.Data.Linq.Table(Of F13銷項發票V)
		Get
			Return Me.GetTable(Of F13銷項發票V)
		End Get
	End Property
	
	Public ReadOnly Property X11客戶資料() As System.Data.Linq.Table(Of X11客戶資料)
		Get
			Return Me.GetTable(Of X11客戶資料)
		End Get
	End Property
	
	Public ReadOnly Property X21廠商資料() As System.Data.Linq.Table(Of X21廠商資料)
		Get
			Return Me.GetTable(Of X21廠商資料)
		End Get
	End Property
	
	Public ReadOnly Property F14銷折讓單V() As System.Data.Linq.Table(Of F14銷折讓單V)
		Get
			Return Me.GetTable(Of F14銷折讓單V)
		End Get
	End Property
	
	Public ReadOnly Property F31發票期別V() As System.Data.Linq.Table(Of F31發票期別V)
		Get
			Return Me.GetTable(Of F31發票期別V)
		End Get
	End Property
	
	Public ReadOnly Property X11客戶V() As System.Data.Linq.Table(Of X11客戶V)
		Get
			Return Me.GetTable(Of X11客戶V)
		End Get
	End Property
	
	Public ReadOnly Property X21廠商V() As System.Data.Linq.Table(Of X21廠商V)
		Get
			Return Me.GetTable(Of X21廠商V)
		End Get
	End Property
	
	Public ReadOnly Property F21進項明細() As System.Data.Linq.Table(Of F21進項明細)
		Get
			Return Me.GetTable(Of F21進項明細)
		End Get
	End Property
	
	Public ReadOnly Property F22進折明細() As System.Data.Linq.Table(Of F22進折明細)
		Get
			Return Me.GetTable(Of F22進折明細)
		End Get
	End Property
	
	Public ReadOnly Property F23銷項明細() As System.Data.Linq.Table(Of F23銷項明細)
		Get
			Return Me.GetTable(Of F23銷項明細)
		End Get
	End Property
	
	Public ReadOnly Property F24銷折明細() As System.Data.Linq.Table(Of F24銷折明細)
		Get
			Return Me.GetTable(Of F24銷折明細)
		End Get
	End Property
	
	#Region "客戶"
  
	''' <summary>
	''' Returns the next customer code for a prefix: it takes the greatest matching code, removes
	''' the prefix and anything after a dash, adds one and left-pads with zeros to the old width.
	''' Example: prefix "A" and greatest code "A0099-1" give "0099-1", then "0099", then 100, then
	''' "A0100". Returns an empty string when no code matches or the remainder is not numeric.
	''' </summary>
	Function GetNew客戶代號(ByVal ssGroup As String) As String
    '---------------------------------------------------------------
		Dim q = From r In Me.X11客戶資料 Order By r.客戶代號 Descending Select r
    
		If String.IsNullOrEmpty(ssGroup) Then
			q = From r In Me.X11客戶資料 Order By r.客戶代號 Descending Select r
		Else
			q = From r In Me.X11客戶資料 Where r.客戶代號.StartsWith(ssGroup) Order By r.客戶代號 Descending Select r
		End If
    
		' Ordering is by text, not by number, so "A99" sorts above "A100" and the first row is the
		' lexicographically largest code.
		Dim row As X11客戶資料 = q.FirstOrDefault
		If row Is Nothing Then Return String.Empty
    
		Dim ss新號 As String = row.客戶代號
		' The prefix is stripped only when the code is longer than it; a code equal to the prefix
		' goes on whole to the numeric check.
		If Not String.IsNullOrEmpty(ssGroup) AndAlso ss新號.Length > ssGroup.Length Then
			ss新號 = ss新號.Substring(ssGroup.Length)
		End If
		' Keeps the part before the first dash unless that part is empty, as with a code starting
		' with a dash; in that case the whole text goes on to the numeric check.
		If ss新號.Contains("-") Then
			If Not String.IsNullOrEmpty(ss新號.Split(New Char() {"-"c})(0)) Then
				ss新號 = ss新號.Split(New Char() {"-"c})(0)
			End If
		End If
		If Not IsNumeric(ss新號) Then Return String.Empty
    
		' PadLeft never shortens text, so when the number outgrows its width the code gets longer:
		' "999" becomes "1000".
		Dim dVal As Double = Val(ss新號) + 1
		ss新號 = dVal.ToString.PadLeft(ss新號.Length, "0"c)
		Return ssGroup & ss新號
	End Function
  
	''' <summary>
	''' True when at least one sales invoice carries this customer code.
	''' </summary>
	Function Take_客戶_是否銷項(ByVal ssNo As String) As Boolean
    '---------------------------------------------------------------
		Dim r = (From row In Me.F13銷項發票 Where row.客戶代號 = ssNo).FirstOrDefault
		Return (Not r Is Nothing)
	End Function
  
	''' <summary>
	''' Renames a customer code in the customer table and then in the sales invoices, using
	''' parameterised commands where {0} is the old code and {1} the new. Returns False without
	''' touching the database when either code is empty; failures are rethrown to the caller. These
	''' statements bypass change tracking, so entities this context has already loaded still hold
	''' the old code.
	''' </summary>
	Function Take_客戶_更改代號(ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
		Dim RetVal As Boolean = False
		If String.IsNullOrEmpty(ss代號old) OrElse String.IsNullOrEmpty(ss代號new) Then Return RetVal
    
		' 客戶
		Dim sSQL1st As String = "UPDATE [dbo].[X11客戶資料] SET [客戶代號] = {1} WHERE [客戶代號] = {0}"
		Dim sSQL2nd As String = "UPDATE [Tax].[F13銷項發票] SET [客戶代號] = {1} WHERE [客戶代號] = {0}"
    
		Try
			Me.ExecuteCommand(sSQL1st, ss代號old, ss代號new)
			' Each statement runs as its own command; if this one throws, the customer table has
			' already been updated by the first.
			Me.ExecuteCommand(sSQL2nd, ss代號old, ss代號new)
			RetVal = True
		Catch ex As Exception
			RetVal = False
			Throw ex
		End Try
    
		Return RetVal
	End Function
  
	''' <summary>
	''' Returns the short name from the customer view, or an empty string for an empty code or no
	''' match; SingleOrDefault throws if the view holds the code more than once.
	''' </summary>
	Function Take_客戶_簡稱(ByVal ss代號 As String) As String
    '---------------------------------------------------------------
		Dim RetVal As String = ""
		If String.IsNullOrEmpty(ss代號) Then Return RetVal
		Dim r = (From row In Me.X11客戶V Where row.客戶代號 = ss代號).SingleOrDefault
		If r IsNot Nothing Then
			RetVal = r.客戶簡稱
		End If
		Return RetVal
	End Function
  
	''' <summary>
	''' Same lookup as the short name, returning the tax ID field instead.
	''' </summary>
	Function Take_客戶_統一編號(ByVal ss代號 As String) As String
    '---------------------------------------------------------------
		Dim RetVal As String = ""
		If String.IsNullOrEmpty(ss代號) Then Return RetVal
		Dim r = (From row In Me.X11客戶V Where row.客戶代號 = ss代號).SingleOrDefault
		If r IsNot Nothing Then
			RetVal = r.統一編號
		End If
		Return RetVal
	End Function
  
	''' <summary>
	''' Same lookup again; the title is passed through IsNull with an empty default before being
	''' returned.
	''' </summary>
	Function Take_客戶_發票抬頭(ByVal ss代號 As String) As String
    '---------------------------------------------------------------
		Dim RetVal As String = ""
		If String.IsNullOrEmpty(ss代號) Then Return RetVal
		Dim r = (From row In Me.X11客戶V Where row.客戶代號 = ss代號).SingleOrDefault
		If r IsNot Nothing Then
			RetVal = Vic.VFunction.IsNull(r.發票抬頭, "")
		End If
		Return RetVal
	End Function
  
	''' <summary>
	''' Resolves the input as a code first and, only if no code matches, as a short name; a short
	''' name shared by several rows makes SingleOrDefault throw. When the row has any suspension
	''' date, whatever its value, the method shows a blocking message and returns Nothing, so
	''' callers treat suspended customers the same as missing ones.
	''' </summary>
	Function Take_客戶_Row(ByVal ss代號或簡稱 As String) As X11客戶V
    '---------------------------------------------------------------
		Dim r As X11客戶V = Nothing
		If Not String.IsNullOrEmpty(ss代號或簡稱) Then
			'---------優先代號
			r = (From row In Me.X11客戶V Where row.客戶代號 = ss代號或簡稱).SingleOrDefault
			'---------再比簡稱
			If r Is Nothing Then
				r = (From row In Me.X11客戶V Where row.客戶簡稱 = ss代號或簡稱).SingleOrDefault
			End If
		End If
    
		' Empty or unmatched input beeps and returns Nothing before the suspension check is
		' reached.
		If r Is Nothing Then System.Console.Beep() : Return r
		Dim d停止交易 As DateTime? = r.暫停交易
		If d停止交易.HasValue Then
			MsgBox("客戶代號: < " & r.客戶代號 & "> 已 暫停交易 ...   ", MsgBoxStyle.Critical, "禁止操作:")
			r = Nothing
		End If
		Return r
	End Function
  
	''' <summary>
	''' Inserts a customer only when neither the code nor the short name is taken, and returns True
	''' only after SubmitChanges succeeds. On a duplicate it returns False and, if IssShow is set,
	''' shows one message per clashing field, so both can appear. The wait cursor is reset in
	''' Finally on every path.
	''' </summary>
	Function Take_客戶_新增一筆(ByVal s01公司地址 As String, ByVal s02公司網址 As String, ByVal s03客戶分類 As String, ByVal s04客戶代號 As String, ByVal s05客戶簡稱 As String, ByVal s06客戶寶號 As String, ByVal s07負責人 As String, ByVal s08接洽人員 As String, ByVal s09統一編號 As String, ByVal s10備註 As String, ByVal s11發票抬頭 As String, ByVal s12郵遞區號 As String, ByVal s13傳真 As String, ByVal s14電子信箱 As String, ByVal s15電話 As String, ByVal s16縣市鄉鎮 As String, ByVal IssShow As Boolean) As Boolean
    '---------------------------------------------------------------
		Dim RetVal As Boolean = False
		Dim ss代號 As String = s04客戶代號
		Dim ss簡稱 As String = s05客戶簡稱
		Try
			Cursor.Current = Cursors.WaitCursor
			'----------檢查 客戶代號 一致沒有
			Dim row0 As X11客戶資料 = (From r In Me.X11客戶資料 Where r.客戶代號 = ss代號).FirstOrDefault
			'----------檢查 客戶簡稱 一致沒有
			Dim row1 As X11客戶資料 = (From r In Me.X11客戶資料 Where r.客戶簡稱 = ss簡稱).FirstOrDefault
			If (row0 Is Nothing) AndAlso (row1 Is Nothing) Then
				'----------開始新增
				Dim row As X11客戶資料 = New X11客戶資料
				With row
					.公司地址 = s01公司地址
					.公司網址 = s02公司網址
					.客戶分類 = s03客戶分類
					.客戶代號 = ss代號
					.客戶簡稱 = ss簡稱
					.客戶寶號 = s06客戶寶號
					.負責人 = s07負責人
					.接洽人員 = s08接洽人員
					.統一編號 = s09統一編號
					.備註 = s10備註
					.發票抬頭 = s11發票抬頭
					.郵遞區號 = s12郵遞區號
					.傳真 = s13傳真
					.電子信箱 = s14電子信箱
					.電話 = s15電話
					.縣市鄉鎮 = s16縣市鄉鎮
				End With
				Me.X11客戶資料.InsertOnSubmit(row)
				' SubmitChanges issues the INSERT; if it throws, the row stays queued in this
				' context, so a later SubmitChanges on the same instance tries it again.
				Me.SubmitChanges()
				RetVal = True
			Else
				If IssShow Then
					If (Not row0 Is Nothing) Then MsgBox("發票系統 新增客戶失敗 < 代號 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
					If (Not row1 Is Nothing) Then MsgBox("發票系統 新增客戶失敗 < 簡稱 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
				End If
			End If
		Catch ex As Exception
			' Errors go to the shared error writer and are not rethrown, so callers see only a
			' False result.
			Call App錯誤訊息.Write_錯誤訊息(ex)
		Finally
			Cursor.Current = Cursors.Default
		End Try
    
		Return RetVal
	End Function
  
	''' <summary>
	''' Updates every field except the code of the customer found by that code; the code itself
	''' changes only through Take_客戶_更改代號. Unlike the insert, the new short name is not checked
	''' against other customers. Returns False when the code is not found or an exception is logged.
	''' </summary>
	Function Take_客戶_修改資料(ByVal s01公司地址 As String, ByVal s02公司網址 As String, ByVal s03客戶分類 As String, ByVal s04客戶代號 As String, ByVal s05客戶簡稱 As String, ByVal s06客戶寶號 As String, ByVal s07負責人 As String, ByVal s08接洽人員 As String, ByVal s09統一編號 As String, ByVal s10備註 As String, ByVal s11發票抬頭 As String, ByVal s12郵遞區號 As String, ByVal s13傳真 As String, ByVal s14電子信箱 As String, ByVal s15電話 As String, ByVal s16縣市鄉鎮 As String) As Boolean
    '---------------------------------------------------------------
		Dim RetVal As Boolean = False
		Dim ss代號 As String = s04客戶代號
		Try
			Cursor.Current = Cursors.WaitCursor
			'----------------檢查 是否 已存在
			Dim r As X11客戶資料 = (From row In Me.X11客戶資料 Where row.客戶代號 = ss代號).FirstOrDefault
			'----------------開始修改
			If Not r Is Nothing Then
				With r
					.公司地址 = s01公司地址
					.公司網址 = s02公司網址
					.客戶分類 = s03客戶分類
					.客戶簡稱 = s05客戶簡稱
					.客戶寶號 = s06客戶寶號
					.負責人 = s07負責人
					.接洽人員 = s08接洽人員
					.統一編號 = s09統一編號
					.備註 = s10備註
					.發票抬頭 = s11發票抬頭
					.郵遞區號 = s12郵遞區號
					.傳真 = s13傳真
					.電子信箱 = s14電子信箱
					.電話 = s15電話
					.縣市鄉鎮 = s16縣市鄉鎮
				End With
				Me.SubmitChanges()
				RetVal = True
			End If
		Catch ex As Exception
			Call App錯誤訊息.Write_錯誤訊息(ex)
		Finally
			Cursor.Current = Cursors.Default
		End Try
    
		Return RetVal
	End Function
  
  #End Region
	
	#Region "廠商"
  
	''' <summary>
	''' Applies the scheme of GetNew客戶代號 to vendor codes: it takes the greatest matching code in
	''' text order, removes the prefix and dash suffix, then increments and zero-pads the number to
	''' the old width.
	''' </summary>
	Function GetNew廠商代號(ByVal ssGroup As String) As String
    '---------------------------------------------------------------
		Dim q = From r In Me.X21廠商資料 Order By r.廠商代號 Descending Select r
    
		If String.IsNullOrEmpty(ssGroup) Then
			q = From r In Me.X21廠商資料 Order By r.廠商代號 Descending Select r
		Else
			q = From r In Me.X21廠商資料 Where r.廠商代號.StartsWith(ssGroup) Order By r.廠商代號 Descending Select r
		End If
    
		Dim row As X21廠商資料 = q.FirstOrDefault
		If row Is Nothing Then Return String.Empty
    
		Dim ss新號 As String = row.廠商代號
		If Not String.IsNullOrEmpty(ssGroup) AndAlso ss新號.Length > ssGroup.Length Then
			ss新號 = ss新號.Substring(ssGroup.Length)
		End If
		If ss新號.Contains("-") Then
			If Not String.IsNullOrEmpty(ss新號.Split(New Char() {"-"c})(0)) Then
				ss新號 = ss新號.Split(New Char() {"-"c})(0)
			End If
		End If
		If Not IsNumeric(ss新號) Then Return String.Empty
    
		Dim dVal As Double = Val(ss新號) + 1
		ss新號 = dVal.ToString.PadLeft(ss新號.Length, "0"c)
		Return ssGroup & ss新號
	End Function
  
	''' <summary>
	''' True when at least one purchase invoice carries this vendor code.
	''' </summary>
	Function Take_廠商_是否進項(ByVal ssNo As String) As Boolean
    '---------------------------------------------------------------
		Dim r = (From row In Me.F11進項發票 Where row.廠商代號 = ssNo).FirstOrDefault
		Return (Not r Is Nothing)
	End Function
  
	''' <summary>
	''' Vendor counterpart of the customer rename: it updates the vendor table and then the purchase
	''' invoices, returns False on empty input and rethrows failures, and leaves already loaded
	''' entities holding the old code.
	''' </summary>
	Function Take_廠商_更改代號(ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
		Dim RetVal As Boolean = False
		If String.IsNullOrEmpty(ss代號old) OrElse String.IsNullOrEmpty(ss代號new) Then Return RetVal
    
		' 廠商
		Dim sSQL1st As String = "UPDATE [dbo].[X21廠商資料] SET [廠商代號] = {1} WHERE [廠商代號] = {0}"
		Dim sSQL2nd As String = "UPDATE [Tax].[F11進項發票] SET [廠商代號] = {1} WHERE [廠商代號] = {0}"
    
		Try
			Me.ExecuteCommand(sSQL1st, ss代號old, ss代號new)
			Me.ExecuteCommand(sSQL2nd, ss代號old, ss代號new)
			RetVal = True
		Catch ex As Exception
			RetVal = False
			Throw ex
		End Try
    
		Return RetVal
	End Function
  
	''' <summary>
	''' Returns the vendor short name, or an empty string for empty input or no match; duplicate
	''' codes in the view make SingleOrDefault throw.
	''' </summary>
	Function Take_廠商_簡稱(ByVal ss代號 As String) As String
    '---------------------------------------------------------------
		Dim RetVal As String = ""
		If String.IsNullOrEmpty(ss代號) Then Return RetVal
		Dim r = (From row In Me.X21廠商V Where row.廠商代號 = ss代號).SingleOrDefault
		If r IsNot Nothing Then
			RetVal = r.廠商簡稱
		End If
		Return RetVal
	End Function
  
	''' <summary>
	''' Same lookup, returning the vendor tax ID.
	''' </summary>
	Function Take_廠商_統一編號(ByVal ss代號 As String) As String
    '---------------------------------------------------------------
		Dim RetVal As String = ""
		If String.IsNullOrEmpty(ss代號) Then Return RetVal
		Dim r = (From row In Me.X21廠商V Where row.廠商代號 = ss代號).SingleOrDefault
		If r IsNot Nothing Then
			RetVal = r.統一編號
		End If
		Return RetVal
	End Function
  
	''' <summary>
	''' Same lookup, returning the invoice title with an empty default passed to IsNull.
	''' </summary>
	Function Take_廠商_發票抬頭(ByVal ss代號 As String) As String
    '---------------------------------------------------------------
		Dim RetVal As String = ""
		If String.IsNullOrEmpty(ss代號) Then Return RetVal
		Dim r = (From row In Me.X21廠商V Where row.廠商代號 = ss代號).SingleOrDefault
		If r IsNot Nothing Then
			RetVal = Vic.VFunction.IsNull(r.發票抬頭, "")
		End If
		Return RetVal
	End Function
  
	''' <summary>
	''' Tries the code first, then the short name; returns Nothing with a beep when neither matches,
	''' and Nothing after a blocking message when the vendor has a suspension date.
	''' </summary>
	Function Take_廠商_Row(ByVal ss代號或簡稱 As String) As X21廠商V
    '---------------------------------------------------------------
		Dim r As X21廠商V = Nothing
		If Not String.IsNullOrEmpty(ss代號或簡稱) Then
			'---------優先代號
			r = (From row In Me.X21廠商V Where row.廠商代號 = ss代號或簡稱).SingleOrDefault
			'---------再比簡稱
			If r Is Nothing Then
				r = (From row In Me.X21廠商V Where row.廠商簡稱 = ss代號或簡稱).SingleOrDefault
			End If
		End If
    
		If r Is Nothing Then System.Console.Beep() : Return r
		Dim d停止交易 As DateTime? = r.暫停交易
		If d停止交易.HasValue Then
			MsgBox("廠商代號: < " & r.廠商代號 & "> 已 暫停交易 ...   ", MsgBoxStyle.Critical, "禁止操作:")
			r = Nothing
		End If
		Return r
	End Function
  
	''' <summary>
	''' Vendor insert with the same rules as the customer one: code and short name must both be
	''' free, messages appear only when IssShow is set, and exceptions are logged and reported as
	''' False.
	''' </summary>
	Function Take_廠商_新增一筆(ByVal s01公司地址 As String, ByVal s02公司網址 As String, ByVal s03廠商分類 As String, ByVal s04廠商代號 As String, ByVal s05廠商簡稱 As String, ByVal s06廠商寶號 As String, ByVal s07負責人 As String, ByVal s08接洽人員 As String, ByVal s09統一編號 As String, ByVal s10備註 As String, ByVal s11發票抬頭 As String, ByVal s12郵遞區號 As String, ByVal s13傳真 As String, ByVal s14電子信箱 As String, ByVal s15電話 As String, ByVal s16縣市鄉鎮 As String, ByVal IssShow As Boolean) As Boolean
    '---------------------------------------------------------------
		Dim RetVal As Boolean = False
		Dim ss代號 As String = s04廠商代號
		Dim ss簡稱 As String = s05廠商簡稱
		Try
			Cursor.Current = Cursors.WaitCursor
			'----------------檢查 廠商代號 一致沒有
			Dim row0 As X21廠商資料 = (From r In Me.X21廠商資料 Where r.廠商代號 = ss代號).FirstOrDefault
			'----------------檢查 廠商簡稱 一致沒有
			Dim row1 As X21廠商資料 = (From r In Me.X21廠商資料 Where r.廠商簡稱 = ss簡稱).FirstOrDefault
			If (row0 Is Nothing) AndAlso (row1 Is Nothing) Then
				'----------------開始新增
				Dim row As X21廠商資料 = New X21廠商資料
				With row
					.公司地址 = s01公司地址
					.公司網址 = s02公司網址
					.廠商分類 = s03廠商分類
					.廠商代號 = ss代號
					.廠商簡稱 = ss簡稱
					.廠商寶號 = s06廠商寶號
					.負責人 = s07負責人
					.接洽人員 = s08接洽人員
					.統一編號 = s09統一編號
					.備註 = s10備註
					.發票抬頭 = s11發票抬頭
					.郵遞區號 = s12郵遞區號
					.傳真 = s13傳真
					.電子信箱 = s14電子信箱
					.電話 = s15電話
					.縣市鄉鎮 = s16縣市鄉鎮
				End With
				Me.X21廠商資料.InsertOnSubmit(row)
				Me.SubmitChanges()
				RetVal = True
			Else
				If IssShow Then
					If (Not row0 Is Nothing) Then MsgBox("發票系統 新增廠商失敗 < 代號 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
					If (Not row1 Is Nothing) Then MsgBox("發票系統 新增廠商失敗 < 簡稱 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
				End If
			End If
		Catch ex As Exception
			Call App錯誤訊息.Write_錯誤訊息(ex)
		Finally
			Cursor.Current = Cursors.Default
		End Try
    
		Return RetVal
	End Function
  
	''' <summary>
	''' Edits a vendor found by code, leaving the code unchanged and the short name unchecked;
	''' returns False when the vendor is not found or an exception is logged.
	''' </summary>
	Function Take_廠商_修改資料(ByVal s01公司地址 As String, ByVal s02公司網址 As String, ByVal s03廠商分類 As String, ByVal s04廠商代號 As String, ByVal s05廠商簡稱 As String, ByVal s06廠商寶號 As String, ByVal s07負責人 As String, ByVal s08接洽人員 As String, ByVal s09統一編號 As String, ByVal s10備註 As String, ByVal s11發票抬頭 As String, ByVal s12郵遞區號 As String, ByVal s13傳真 As String, ByVal s14電子信箱 As String, ByVal s15電話 As String, ByVal s16縣市鄉鎮 As String) As Boolean
    '---------------------------------------------------------------
		Dim RetVal As Boolean = False
		Dim ss代號 As String = s04廠商代號
		Try
			Cursor.Current = Cursors.WaitCursor
			'----------------檢查 是否 已存在
			Dim r As X21廠商資料 = (From row In Me.X21廠商資料 Where row.廠商代號 = ss代號).FirstOrDefault
			'----------------開始修改
			If Not r Is Nothing Then
				With r
					.公司地址 = s01公司地址
					.公司網址 = s02公司網址
					.廠商分類 = s03廠商分類
					.廠商簡稱 = s05廠商簡稱
					.廠商寶號 = s06廠商寶號
					.負責人 = s07負責人
					.接洽人員 = s08接洽人員
					.統一編號 = s09統一編號
					.備註 = s10備註
					.發票抬頭 = s11發票抬頭
					.郵遞區號 = s12郵遞區號
					.傳真 = s13傳真
					.電子信箱 = s14電子信箱
					.電話 = s15電話
					.縣市鄉鎮 = s16縣市鄉鎮
				End With
				Me.SubmitChanges()
				RetVal = True
			End If
		Catch ex As Exception
			Call App錯誤訊息.Write_錯誤訊息(ex)
		Finally
			Cursor.Current = Cursors.Default
		End Try
    
		Return RetVal
	End Function
  
  #End Region
	
  #Region "先算發票明細比數"
  
	''' <summary>
	''' Counts the purchase detail lines of one invoice; Count runs as a SQL COUNT, so no rows are
	''' loaded.
	''' </summary>
	Function Take_筆數_F21進項(ByVal ss發票號碼 As String) As Integer
    '---------------------------------------------------------------
		Dim iCount As Integer = (From r In Me.F21進項明細 Where r.發票號碼 = ss發票號碼 Select r).Count
		Return iCount
	End Function
  
	''' <summary>
	''' Counts the detail lines of one purchase allowance in the same way.
	''' </summary>
	Function Take_筆數_F22進折(ByVal ss折讓單號碼 As String) As Integer
    '---------------------------------------------------------------
		Dim iCount As Integer = (From r In Me.F22進折明細 Where r.折讓單號碼 = ss折讓單號碼 Select r).Count
		Return iCount
	End Function
  
	''' <summary>
	''' Counts the detail lines of one sales invoice.
	''' </summary>
	Function Take_筆數_F23銷項(ByVal ss發票號碼 As String) As Integer
    '---------------------------------------------------------------
		Dim iCount As Integer = (From r In Me.F23銷項明細 Where r.發票號碼 = ss發票號碼 Select r).Count
		Return iCount
	End Function
  
	''' <summary>
	''' Counts the detail lines of one sales allowance.
	''' </summary>
	Function Take_筆數_F24銷折(ByVal ss折讓單號碼 As String) As Integer
    '---------------------------------------------------------------
		Dim iCount As Integer = (From r In Me.F24銷折明細 Where r.折讓單號碼 = ss折讓單號碼 Select r).Count
		Return iCount
	End Function
  
  #End Region
	
  #Region "改寫金額"
  
	''' <summary>
	''' Recomputes a purchase invoice header from its detail lines. The line amounts are summed and
	''' rounded by RoundTo, then split by tax category and format: zero-rated or exempt invoices get
	''' no tax, the two-part register format treats the sum as tax-included, and other formats treat
	''' it as the net amount and add tax. Nothing is written when the sum is zero or less, which
	''' includes having no lines, or when the header is missing.
	''' </summary>
	Sub Take_改寫金額_F11進項(ByVal ss發票號碼 As String)
    '---------------------------------------------------------------
		Dim rowsF21 As F21進項明細() _
				= (From r In Me.F21進項明細 Where r.發票號碼 = ss發票號碼 Select r).ToArray
		Dim dRow21 As Decimal = 0D
		' The lines are loaded and summed in memory, not on the server.
		For i As Integer = 0 To rowsF21.Length - 1
			dRow21 += rowsF21(i).金額
		Next
    
		If dRow21 > 0D Then
			Dim rowF11 As F11進項發票 = (From r In Me.F11進項發票 Where r.發票號碼 = ss發票號碼).SingleOrDefault
			If Not rowF11 Is Nothing Then
				Dim e0發票格式 As E0_發票格式代號 = rowF11.格式代號
				' The category is matched against these two literal strings; any other value falls
				' into the taxed branch.
				If rowF11.課稅別 = "零稅率" OrElse rowF11.課稅別 = "免稅" Then
					rowF11.銷售額 = Vic.VFunction.RoundTo(dRow21, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
					rowF11.營業稅 = 0
					rowF11.總計 = rowF11.銷售額
				Else
					' Example with a rate of 0.05: lines summing to 1050 give a total of 1050,
					' sales of 1050 / 1.05 = 1000 and tax of 1050 − 1000 = 50; deriving tax by
					' subtraction keeps sales plus tax equal to the total.
					If e0發票格式 = E0_發票格式代號.二收進項 Then
						'  二聯收銀機,總額外加5%
						rowF11.總計 = Vic.VFunction.RoundTo(dRow21, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF11.銷售額 = Vic.VFunction.RoundTo(dRow21 / (1D + rowF11.稅率), Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF11.營業稅 = rowF11.總計 - rowF11.銷售額
					Else
						'  三聯式一般發票 的總額是 未稅額
						rowF11.銷售額 = Vic.VFunction.RoundTo(dRow21, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF11.營業稅 = Vic.VFunction.RoundTo(dRow21 * rowF11.稅率, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF11.總計 = rowF11.營業稅 + rowF11.銷售額
					End If
				End If
				' Only the header fields set above have changed; the detail lines were read, not
				' modified.
				Me.SubmitChanges()
			End If
		End If
	End Sub
  
	''' <summary>
	''' Recomputes a purchase allowance's amount and tax from its detail lines, taking the tax
	''' category, format and rate from the purchase invoice named on the allowance rather than from
	''' the allowance itself. It runs only when the line sum is above zero and the allowance exists;
	''' no total is stored on the allowance.
	''' </summary>
	Sub Take_改寫金額_F12進折(ByVal ss折讓單號碼 As String)
    '---------------------------------------------------------------
		Dim rowsF22 As F22進折明細() _
				= (From r In Me.F22進折明細 Where r.折讓單號碼 = ss折讓單號碼 Select r).ToArray
		Dim dRow22 As Decimal = 0D
		For i As Integer = 0 To rowsF22.Length - 1
			dRow22 += rowsF22(i).金額
		Next
    
		If dRow22 > 0D Then
			Dim rowF12 As F12進折讓單 = (From r In Me.F12進折讓單 Where r.折讓單號碼 = ss折讓單號碼).SingleOrDefault
			Dim rowF12V As F12進折讓單V = (From r In Me.F12進折讓單V Where r.折讓單號碼 = ss折讓單號碼).SingleOrDefault
			If Not rowF12 Is Nothing Then
				Dim ss發票號碼 As String = Vic.VFunction.IsNull(rowF12.發票號碼, "")
				Dim rowF11 = (From r In Me.F11進項發票 Where r.發票號碼 = ss發票號碼).SingleOrDefault
				Dim e0發票格式 As E0_發票格式代號 = rowF11.格式代號
				If rowF11.課稅別 = "零稅率" OrElse rowF11.課稅別 = "免稅" Then
					rowF12.折讓金額 = Vic.VFunction.RoundTo(dRow22, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
					rowF12.折讓稅額 = 0
				Else
					' Example with a rate of 0.05: lines summing to 525 are rounded first, so the
					' amount is 525 / 1.05 = 500 and the tax is 525 − 500 = 25, keeping amount
					' plus tax equal to the rounded sum.
					If e0發票格式 = E0_發票格式代號.二收進項 Then
						'  二聯收銀機,總額外加5%
						dRow22 = Vic.VFunction.RoundTo(dRow22, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF12.折讓金額 = Vic.VFunction.RoundTo(dRow22 / (1D + rowF11.稅率), Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF12.折讓稅額 = dRow22 - rowF12.折讓金額
					Else
						'  三聯式一般發票 的總額是 未稅額
						rowF12.折讓金額 = Vic.VFunction.RoundTo(dRow22, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						' Here the tax is rounded from the unrounded line sum, not from the
						' rounded amount.
						rowF12.折讓稅額 = Vic.VFunction.RoundTo(dRow22 * rowF11.稅率, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
					End If
				End If
				Me.SubmitChanges()
			End If
		End If
	End Sub
  
	''' <summary>
	''' Sales counterpart of the purchase rewrite, except that the format code and rate come from
	''' the invoice's linked period row rather than from the invoice itself.
	''' </summary>
	Sub Take_改寫金額_F13銷項(ByVal ss發票號碼 As String)
    '---------------------------------------------------------------
		Dim rowsF23 As F23銷項明細() _
				= (From r In Me.F23銷項明細 Where r.發票號碼 = ss發票號碼 Select r).ToArray
		Dim dRow23 As Decimal = 0D
		For i As Integer = 0 To rowsF23.Length - 1
			dRow23 += rowsF23(i).金額
		Next
    
		If dRow23 > 0D Then
			Dim rowF13 As F13銷項發票 = (From r In Me.F13銷項發票 Where r.發票號碼 = ss發票號碼).SingleOrDefault
			' The period row supplies the format and rate, so an invoice without one is skipped
			' entirely.
			If Not rowF13 Is Nothing AndAlso Not rowF13.vF31發票期別 Is Nothing Then
				Dim e0發票格式 As E0_發票格式代號 = rowF13.vF31發票期別.格式代號
				If rowF13.課稅別 = "零稅率" OrElse rowF13.課稅別 = "免稅" Then
					rowF13.銷售額 = Vic.VFunction.RoundTo(dRow23, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
					rowF13.營業稅 = 0
					rowF13.總計 = rowF13.銷售額
				Else
					' In the two-part sales format the sum is the tax-included total, split the
					' same way as in the purchase rewrite.
					If e0發票格式 = E0_發票格式代號.二聯銷項 Then
						'  二聯收銀機,總額外加5%
						rowF13.總計 = Vic.VFunction.RoundTo(dRow23, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF13.銷售額 = Vic.VFunction.RoundTo(dRow23 / (1D + rowF13.vF31發票期別.稅率), Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF13.營業稅 = rowF13.總計 - rowF13.銷售額
					Else
						'  三聯式一般發票 的總額是 未稅額
						rowF13.銷售額 = Vic.VFunction.RoundTo(dRow23, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF13.營業稅 = Vic.VFunction.RoundTo(dRow23 * rowF13.vF31發票期別.稅率, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF13.總計 = rowF13.營業稅 + rowF13.銷售額
					End If
				End If
				Me.SubmitChanges()
			End If
		End If
	End Sub
  
	''' <summary>
	''' Recomputes a sales allowance from its lines, reading the tax category from the referenced
	''' sales invoice and the format and rate from that invoice's period row; rounding and splitting
	''' follow the purchase allowance rules.
	''' </summary>
	Sub Take_改寫金額_F14銷折(ByVal ss折讓單號碼 As String)
    '---------------------------------------------------------------
		Dim rowsF24 As F24銷折明細() _
				= (From r In Me.F24銷折明細 Where r.折讓單號碼 = ss折讓單號碼 Select r).ToArray
		Dim dRow24 As Decimal = 0D
		For i As Integer = 0 To rowsF24.Length - 1
			dRow24 += rowsF24(i).金額
		Next
    
		If dRow24 > 0D Then
			Dim rowF14 As F14銷折讓單 = (From r In Me.F14銷折讓單 Where r.折讓單號碼 = ss折讓單號碼).SingleOrDefault
			Dim rowF14V As F14銷折讓單V = (From r In Me.F14銷折讓單V Where r.折讓單號碼 = ss折讓單號碼).SingleOrDefault
			If Not rowF14 Is Nothing Then
				Dim ss發票號碼 As String = Vic.VFunction.IsNull(rowF14.發票號碼, "")
				Dim rowF13 = (From r In Me.F13銷項發票 Where r.發票號碼 = ss發票號碼).SingleOrDefault
				Dim e0發票格式 As E0_發票格式代號 = rowF13.vF31發票期別.格式代號
				If rowF13.課稅別 = "零稅率" OrElse rowF13.課稅別 = "免稅" Then
					rowF14.折讓金額 = Vic.VFunction.RoundTo(dRow24, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
					rowF14.折讓稅額 = 0
				Else
					If e0發票格式 = E0_發票格式代號.二聯銷項 Then
						'  二聯收銀機,總額外加5%
						dRow24 = Vic.VFunction.RoundTo(dRow24, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF14.折讓金額 = Vic.VFunction.RoundTo(dRow24 / (1D + rowF13.vF31發票期別.稅率), Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF14.折讓稅額 = dRow24 - rowF14.折讓金額
					Else
						'  三聯式一般發票 的總額是 未稅額
						rowF14.折讓金額 = Vic.VFunction.RoundTo(dRow24, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
						rowF14.折讓稅額 = Vic.VFunction.RoundTo(dRow24 * rowF13.vF31發票期別.稅率, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入)
					End If
				End If
				' Only the allowance's amount and tax fields have changed before this submit.
				Me.SubmitChanges()
			End If
		End If
	End Sub
  
  #End Region
	
End Class
