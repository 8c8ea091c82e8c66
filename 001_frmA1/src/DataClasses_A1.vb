' A LINQ to SQL data context over personnel, permission, sales-group, company and department
' tables, with a few hand-written helper methods. The Update methods send raw SQL through
' ExecuteCommand, where {0}/{1} placeholders become command parameters, and report whether any row
' matched. Update部門名稱 finds or inserts a department row and returns its key. Take_取出_指定權限 resolves
' a login's permission level and tests a bit mask against the stored value for one item. The 權限等級
' and 權限內容 entities below are linked one-to-many by 代號, and both raise change notifications so the
' context can track edits.
Imports System.Data.Linq.Mapping
Imports frm.A1.DC22

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")> _
Public Class DC22使用權限DataContext
	Inherits Global.System.Data.Linq.DataContext
	
	''' <summary>
	''' One shared attribute-based mapping source, used by every constructor that is not given its
	''' own, so the mapping metadata is built once rather than per context.
	''' </summary>
	Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
	
	#Region "可延伸性方法定義"
   ''' <summary>
   ''' 改變組別
   ''' </summary>
   Public Function Update客戶員工_組別(ss組別Old As String, ss組別New As String) As Boolean
     Dim cc As String
     Dim sb組別 As String
     Dim sb客戶 As String

     Dim ok As Boolean = False

     sb組別 = "UPDATE dbo.X03業務分組 SET 組別     = {1} WHERE 組別     = {0}"
     sb客戶 = "UPDATE dbo.X11客戶資料 SET 業務組別 = {1} WHERE 業務組別 = {0}"
     ' Both statements go out as one batch, so the count is the total over both tables: renaming a
     ' group with 1 X03 row and 5 customers gives 6, which yields True.
     cc = sb組別 & " ; " & sb客戶

     Try
       ' Argument order must match the placeholders: {0} is the old group and {1} the new one, in
       ' both statements.
       ok = ExecuteCommand(cc, ss組別Old, ss組別New) <> 0
     Catch ex As Exception
       ' A database failure reaches the caller as an exception; False only ever means that no rows
       ' matched.
       Throw ex
     End Try
     Return ok

   End Function

   ''' <summary>
   ''' 客戶-管理客戶 變更客戶-組別
   ''' </summary>
   Public Function Update客戶_組別(ss代號 As String, ss組別 As String) As Boolean
     Dim sb客戶 As String

     Dim ok As Boolean = False

     ' Only the one customer whose 客戶代號 equals ss代號 is moved; an unknown code returns False.
     sb客戶 = "UPDATE dbo.X11客戶資料 SET 業務組別 = {1} WHERE 客戶代號 = {0}"

     Try
       ok = ExecuteCommand(sb客戶, ss代號, ss組別) <> 0
     Catch ex As Exception
       Throw ex
     End Try
     Return ok

   End Function

   ''' <summary>
   ''' 改變主要業務-目前修改業務組別
   ''' </summary>
   Public Function Update客戶_服務業務(ss組別 As String, nn序 As Integer) As Boolean
     Dim sb客戶 As String
     Dim ok As Boolean = False
     ' Every customer of group ss組別 gets the same 服務業務 value nn序; a group with no customers
     ' returns False.
     sb客戶 = "UPDATE X11客戶資料 SET 服務業務 = {1} WHERE (業務組別 = {0})"
     Try
       ok = ExecuteCommand(sb客戶, ss組別, nn序) <> 0
     Catch ex As Exception
       Throw ex
     End Try
     Return ok
   End Function
   ''' <summary>
   ''' 改變商家特助-目前修改業務組別
   ''' </summary>
   Public Function Update客戶_助理業務(ss組別 As String, nn序 As Integer) As Boolean
     Dim sb客戶 As String
     Dim ok As Boolean = False
     ' Works the same way as Update客戶_服務業務, but writes the 助理業務 column instead.
     sb客戶 = "UPDATE X11客戶資料 SET 助理業務 = {1} WHERE (業務組別 = {0})"
     Try
       ok = ExecuteCommand(sb客戶, ss組別, nn序) <> 0
     Catch ex As Exception
       Throw ex
     End Try
     Return ok
   End Function

   ''' <summary>
   ''' Returns Nothing for a null, empty or whitespace-only name; otherwise it returns the 序 of the
   ''' matching row, creating that row first if needed.
   ''' </summary>
   Public Function Update部門名稱(ss部門 As String) As Integer?
     Dim 部門 As String = ss部門
     Update部門名稱 = Nothing
     部門 = 部門.Trim
     If Not String.IsNullOrEmpty(部門) Then
       ' Lookup and insert use the same truncated key, so a seven-character name and its first six
       ' characters resolve to the same row.
       If 部門.Length > 6 Then
         部門 = 部門.Substring(0, 6)   '切掉後面
       End If
       Dim rr = (From r In Me.X92部門
                 Where r.部門 = 部門
               ).FirstOrDefault

       If rr Is Nothing Then
         rr = New X92部門
         rr.部門 = 部門
         ' New departments are placed at the root.
         rr.X91序號 = 0                                'Root
         ' The new row's 順序 goes one past the current highest: if the largest 順序 is 4 it gets 5,
         ' and in an empty table it gets 1.
         Dim nn順序 = (From r In Me.X92部門
                       Order By r.順序 Descending
                     ).Take(1).ToList
         If nn順序.Count = 1 Then
           rr.順序 = nn順序(0).順序 + 1
         Else
           rr.順序 = 1
         End If

         Me.X92部門.InsertOnSubmit(rr)
         ' The insert is committed here, before 序 is read for the return value.
         Me.SubmitChanges()
         Update部門名稱 = rr.序
       Else
         Update部門名稱 = rr.序
       End If
     End If

   End Function

   ''' <summary>
   ''' Returns False when the account is not found or its level has no row for ss項目.
   ''' </summary>
   Public Function Take_取出_指定權限(ssLoginOn As String, ss項目 As String, nnValue As Integer) As Boolean
     Take_取出_指定權限 = False
     Dim rr = (From r In Me.X01人事
               Where r.帳號 = ssLoginOn
             ).FirstOrDefault
     If rr IsNot Nothing Then
       ' The account's 權限 column holds a level 代號; together with ss項目 it selects one 權限內容 row by
       ' its composite key.
       Dim iv = (From r In Me.權限內容
                 Where r.代號 = rr.權限 AndAlso
                       r.項目 = ss項目
               ).FirstOrDefault
       If iv IsNot Nothing Then
         ' This is a bit test that passes when any bit of nnValue is set: a stored value of 5
         ' (binary 101) gives True for nnValue 4 and False for nnValue 2.
         Take_取出_指定權限 = ((iv.權限 And nnValue) <> 0)
       End If
     End If

   End Function

	#End Region
	

	
	Public Sub New()
		' The parameterless constructor takes its connection string from the application settings.
		MyBase.New(Global.frm.A1.My.MySettings.Default.華山彩印ConnectionString, mappingSource)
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
	
	''' <summary>
	''' Each table property returns the context's tracked table; queries written against it are
	''' translated to SQL and run on enumeration.
	''' </summary>
	Public ReadOnly Property 權限內容() As System.Data.Linq.Table(Of 權限內容)
		Get
			Return Me.GetTable(Of 權限內容)
		End Get
	End Property
	
	Public ReadOnly Property 權限等級() As System.Data.Linq.Table(Of 權限等級)
		Get
			Return Me.GetTable(Of 權限等級)
		End Get
	End Property
	
	Public ReadOnly Property 操作紀錄() As System.Data.Linq.Table(Of 操作紀錄)
		Get
			Return Me.GetTable(Of 操作紀錄)
		End Get
	End Property
	
	Public ReadOnly Property 異動紀錄() As System.Data.Linq.Table(Of 異動紀錄)
		Get
			Return Me.GetTable(Of 異動紀錄)
		End Get
	End Property
	
	Public ReadOnly Property X01人事() As System.Data.Linq.Table(Of X01人事)
		Get
			Return Me.GetTable(Of X01人事)
		End Get
	End Property
	
	Public ReadOnly Property X02分組人員() As System.Data.Linq.Table(Of X02分組人員)
		Get
			Return Me.GetTable(Of X02分組人員)
		End Get
	End Property
	
	Public ReadOnly Property X03業務分組() As System.Data.Linq.Table(Of X03業務分組)
		Get
			Return Me.GetTable(Of X03業務分組)
		End Get
	End Property
	
	Public ReadOnly Property X91公司() As System.Data.Linq.Table(Of X91公司)
		Get
			Return Me.GetTable(Of X91公司)
		End Get
	End Property
	
	Public ReadOnly Property X92部門() As System.Data.Linq.Table(Of X92部門)
		Get
			Return Me.GetTable(Of X92部門)
		End Get
	End Property
	
	Public ReadOnly Property LS操作() As System.Data.Linq.Table(Of LS操作)
		Get
			Return Me.GetTable(Of LS操作)
		End Get
	End Property
End Class


Namespace DC22
	''' <summary>
	''' One row per permission level and item, keyed by both 代號 and 項目.
	''' </summary>
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.權限內容")> _
	Public Class 權限內容
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _代號 As Integer
		
		Private _項目 As String
		
		Private _權限 As Integer
		
		''' <summary>
		''' Holds the parent level reference; it is loaded on demand or set through v權限等級.
		''' </summary>
		Private _v權限等級 As System.Data.Linq.EntityRef(Of 權限等級)
		
		#Region "可延伸性方法定義"
		
		#End Region
		
		Public Sub New()
			MyBase.New
			Me._v權限等級 = New System.Data.Linq.EntityRef(Of 權限等級)()
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 代號() As Integer
			Get
				Return Me._代號
			End Get
			Set
				' The key cannot be changed directly once the parent reference is loaded or
				' assigned, since it must match that parent; reassign v權限等級 instead.
				If ((Me._代號 = value)  _
							= false) Then
					If Me._v權限等級.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					' The changing notice goes out before the write so the change tracker can keep
					' the original value.
					Me.SendPropertyChanging
					Me._代號 = value
					Me.SendPropertyChanged("代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 項目() As String
			Get
				Return Me._項目
			End Get
			Set
				If (String.Equals(Me._項目, value) = false) Then
					Me.SendPropertyChanging
					Me._項目 = value
					Me.SendPropertyChanged("項目")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限", DbType:="Int NOT NULL")>  _
		Public Property 權限() As Integer
			Get
				Return Me._權限
			End Get
			Set
				If ((Me._權限 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._權限 = value
					Me.SendPropertyChanged("權限")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Because of DeleteOnNull, setting this to Nothing marks the row for deletion on the next
		''' submit, not just orphaning it.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_權限內容", Storage:="_v權限等級", ThisKey:="代號", OtherKey:="代號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property v權限等級() As 權限等級
			Get
				Return Me._v權限等級.Entity
			End Get
			Set
				Dim previousValue As 權限等級 = Me._v權限等級.Entity
				' Also runs when the reference was never loaded, so the first assignment always
				' goes through.
				If (((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._v權限等級.HasLoadedOrAssignedValue = false)) _
							= true) Then
					Me.SendPropertyChanging
					' The row is detached from the old parent's collection before it joins the new
					' one, so no parent lists it twice.
					If (Not (previousValue) Is Nothing) Then
						Me._v權限等級.Entity = Nothing
						previousValue.db權限內容.Remove(Me)
					End If
					Me._v權限等級.Entity = value
					If (Not (value) Is Nothing) Then
						value.db權限內容.Add(Me)
						' The foreign key is copied from the parent, and it is reset to 0 when the
						' parent is cleared.
						Me._代號 = value.代號
					Else
						Me._代號 = 0
					End If
					Me.SendPropertyChanged("v權限等級")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			' Events are raised only when a handler is attached.
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	''' <summary>
	''' A permission level; 代號 is an identity key referenced by both 權限內容 and X01人事.
	''' </summary>
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.權限等級")> _
	Public Class 權限等級
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _代號 As Integer
		
		Private _等級 As String
		
		Private _描述 As String
		
		Private _跨區 As Boolean
		
		Private _db權限內容 As System.Data.Linq.EntitySet(Of 權限內容)
		
		Private _db人事 As System.Data.Linq.EntitySet(Of X01人事)
		
		#Region "可延伸性方法定義"
		
		#End Region
		
		Public Sub New()
			MyBase.New
			' The callbacks keep each child's back reference in step when items are added to or
			' removed from these collections.
			Me._db權限內容 = New System.Data.Linq.EntitySet(Of 權限內容)(AddressOf Me.attach_db權限內容, AddressOf Me.detach_db權限內容)
			Me._db人事 = New System.Data.Linq.EntitySet(Of X01人事)(AddressOf Me.attach_db人事, AddressOf Me.detach_db人事)
		End Sub
		
		''' <summary>
		''' AutoSync OnInsert reads the database-assigned value back into 代號 after the insert, so
		''' children added before submitting pick it up through their reference.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 代號() As Integer
			Get
				Return Me._代號
			End Get
			Set
				If ((Me._代號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._代號 = value
					Me.SendPropertyChanged("代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 等級() As String
			Get
				Return Me._等級
			End Get
			Set
				If (String.Equals(Me._等級, value) = false) Then
					Me.SendPropertyChanging
					Me._等級 = value
					Me.SendPropertyChanged("等級")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_描述", DbType:="NVarChar(30)")>  _
		Public Property 描述() As String
			Get
				Return Me._描述
			End Get
			Set
				If (String.Equals(Me._描述, value) = false) Then
					Me.SendPropertyChanging
					Me._描述 = value
					Me.SendPropertyChanged("描述")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跨區", DbType:="Bit NOT NULL")>  _
		Public Property 跨區() As Boolean
			Get
				Return Me._跨區
			End Get
			Set
				If ((Me._跨區 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._跨區 = value
					Me.SendPropertyChanged("跨區")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_權限內容", Storage:="_db權限內容", ThisKey:="代號", OtherKey:="代號")>  _
		Public Property db權限內容() As System.Data.Linq.EntitySet(Of 權限內容)
			Get
				Return Me._db權限內容
			End Get
			Set
				' Assign replaces the collection contents, which runs the attach and detach
				' callbacks for each affected child.
				Me._db權限內容.Assign(value)
			End Set
		End Property
		
		''' <summary>
		''' This links personnel through their 權限 column, the same value that Take_取出_指定權限 matches
		''' against 權限內容.代號.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_X01人事", Storage:="_db人事", ThisKey:="代號", OtherKey:="權限")>  _
		Public Property db人事() As System.Data.Linq.EntitySet(Of X01人事)
			Get
				Return Me._db人事
			End Get
			Set
				Me._db人事.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		''' <summary>
		''' Setting the child's reference runs its setter, which copies this 代號 into the child's
		''' key.
		''' </summary>
		Private Sub attach_db權限內容(ByVal entity As 權限內容)
			Me.SendPropertyChanging
			entity.v權限等級 = Me
		End Sub
		
		Private Sub detach_db權限內容(ByVal entity As 權限內容)
			Me.SendPropertyChanging
			' Clearing the reference of a 權限內容 child triggers its DeleteOnNull rule, so removing
			' it from this collection deletes the row on submit.
			entity.v權限等級 = Nothing
		End Sub
		
		Private Sub attach_db人事(ByVal entity As X01人事)
			Me.SendPropertyChanging
			' Setting the person's reference to this level ties that person to this level.
			entity.v權限等級 = Me
		End Sub
		
		Private Sub detach_db人事(ByVal entity As X01人事)
			Me.SendPropertyChanging
			entity.v權限等級 = Nothing
		End Sub
	End Class
	
End Namespace
