' Maps two database tables to LINQ to SQL entity classes: a personnel record linked to a
' department row, and a vendor-material row keyed by vendor code plus sequence number. Every
' mapped setter follows the same order: compare with the stored value, raise PropertyChanging,
' write the backing field, then raise PropertyChanged with the property name. A change tracker
' listening to these events therefore sees each change before the old value is overwritten.
' Assigning a value equal to the current one raises nothing. The personnel class keeps its
' department key and department reference in step, and the vendor-material class adds an unmapped
' enum view of its currency byte.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Namespace DC51
	<Table(Name:="dbo.X01人事資料")> _
	Public Partial Class X01人事資料
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' One shared instance with an empty property name is reused for every PropertyChanging
		''' event, since that event only signals that some property is about to change; no args
		''' object is allocated per setter call.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _代號 As String
		
		Private _姓名 As String
		
		Private _檔名前導 As String
		
		Private _身分證號 As String
		
		Private _出生日期 As System.Nullable(Of Date)
		
		Private _性別 As Boolean
		
		Private _學歷 As Byte
		
		Private _婚姻 As Boolean
		
		Private _住家電話 As String
		
		Private _行動電話 As String
		
		Private _郵遞區號 As String
		
		Private _縣市鄉鎮 As String
		
		Private _通訊地址 As String
		
		Private _電子信箱 As String
		
		Private _連絡人 As String
		
		Private _連絡人關係 As String
		
		Private _連絡人電話 As String
		
		Private _部門 As System.Nullable(Of Integer)
		
		Private _分機號碼 As String
		
		Private _職稱 As String
		
		Private _帳號 As String
		
		Private _密碼 As String
		
		Private _權限 As Integer
		
		Private _資料權限 As Byte
		
		Private _到職日期 As Date
		
		Private _離職日期 As System.Nullable(Of Date)
		
		Private _備註 As String
		
		Private _相片 As System.Data.Linq.Binary
		
		''' <summary>
		''' Holds the department row matching the foreign key in _部門; once this reference is loaded
		''' or assigned, the key can only be changed through vX92公司部門.
		''' </summary>
		Private _vX92公司部門 As EntityRef(Of X92公司部門)
		
		Public Sub New()
			MyBase.New
			' Starts the department reference with no loaded or assigned value, so 部門 can still be
			' set directly until an entity is attached.
			Me._vX92公司部門 = New EntityRef(Of X92公司部門)
		End Sub
		
		''' <summary>
		''' The database generates this identity key on insert and AutoSync copies it back into _序
		''' afterwards, so a new object holds its default of 0 until it has been inserted.
		''' </summary>
		<Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序() As Integer
			Get
				Return Me._序
			End Get
			Set
				' Only a real change raises events, so assigning the same number again leaves the
				' object unmarked.
				If (Me._序 <> value) Then
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
				End If
			End Set
		End Property
		
		<Column(Storage:="_代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 代號() As String
			Get
				Return Me._代號
			End Get
			Set
				' Shared String.Equals compares ordinally and treats two Nothing values as equal,
				' but Nothing and an empty string as different, so switching between them counts
				' as a change.
				If (String.Equals(Me._代號, value) = false) Then
					Me.SendPropertyChanging
					Me._代號 = value
					Me.SendPropertyChanged("代號")
				End If
			End Set
		End Property
		
		<Column(Storage:="_姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 姓名() As String
			Get
				Return Me._姓名
			End Get
			Set
				If (String.Equals(Me._姓名, value) = false) Then
					Me.SendPropertyChanging
					Me._姓名 = value
					Me.SendPropertyChanged("姓名")
				End If
			End Set
		End Property
		
		<Column(Storage:="_檔名前導", DbType:="NVarChar(2)")>  _
		Public Property 檔名前導() As String
			Get
				Return Me._檔名前導
			End Get
			Set
				If (String.Equals(Me._檔名前導, value) = false) Then
					Me.SendPropertyChanging
					Me._檔名前導 = value
					Me.SendPropertyChanged("檔名前導")
				End If
			End Set
		End Property
		
		<Column(Storage:="_身分證號", DbType:="VarChar(20)")>  _
		Public Property 身分證號() As String
			Get
				Return Me._身分證號
			End Get
			Set
				If (String.Equals(Me._身分證號, value) = false) Then
					Me.SendPropertyChanging
					Me._身分證號 = value
					Me.SendPropertyChanged("身分證號")
				End If
			End Set
		End Property
		
		<Column(Storage:="_出生日期", DbType:="Date")>  _
		Public Property 出生日期() As System.Nullable(Of Date)
			Get
				Return Me._出生日期
			End Get
			Set
				' Nullable Equals treats two empty values as equal and an empty value as unequal
				' to any date, so both clearing and setting the birth date count as changes.
				If (Me._出生日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._出生日期 = value
					Me.SendPropertyChanged("出生日期")
				End If
			End Set
		End Property
		
		<Column(Storage:="_性別", DbType:="Bit NOT NULL")>  _
		Public Property 性別() As Boolean
			Get
				Return Me._性別
			End Get
			Set
				If ((Me._性別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._性別 = value
					Me.SendPropertyChanged("性別")
				End If
			End Set
		End Property
		
		<Column(Storage:="_學歷", DbType:="TinyInt NOT NULL")>  _
		Public Property 學歷() As Byte
			Get
				Return Me._學歷
			End Get
			Set
				If ((Me._學歷 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._學歷 = value
					Me.SendPropertyChanged("學歷")
				End If
			End Set
		End Property
		
		<Column(Storage:="_婚姻", DbType:="Bit NOT NULL")>  _
		Public Property 婚姻() As Boolean
			Get
				Return Me._婚姻
			End Get
			Set
				If ((Me._婚姻 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._婚姻 = value
					Me.SendPropertyChanged("婚姻")
				End If
			End Set
		End Property
		
		<Column(Storage:="_住家電話", DbType:="NVarChar(16)")>  _
		Public Property 住家電話() As String
			Get
				Return Me._住家電話
			End Get
			Set
				If (String.Equals(Me._住家電話, value) = false) Then
					Me.SendPropertyChanging
					Me._住家電話 = value
					Me.SendPropertyChanged("住家電話")
				End If
			End Set
		End Property
		
		<Column(Storage:="_行動電話", DbType:="NVarChar(16)")>  _
		Public Property 行動電話() As String
			Get
				Return Me._行動電話
			End Get
			Set
				If (String.Equals(Me._行動電話, value) = false) Then
					Me.SendPropertyChanging
					Me._行動電話 = value
					Me.SendPropertyChanged("行動電話")
				End If
			End Set
		End Property
		
		<Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
		Public Property 郵遞區號() As String
			Get
				Return Me._郵遞區號
			End Get
			Set
				If (String.Equals(Me._郵遞區號, value) = false) Then
					Me.SendPropertyChanging
					Me._郵遞區號 = value
					Me.SendPropertyChanged("郵遞區號")
				End If
			End Set
		End Property
		
		<Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
		Public Property 縣市鄉鎮() As String
			Get
				Return Me._縣市鄉鎮
			End Get
			Set
				If (String.Equals(Me._縣市鄉鎮, value) = false) Then
					Me.SendPropertyChanging
					Me._縣市鄉鎮 = value
					Me.SendPropertyChanged("縣市鄉鎮")
				End If
			End Set
		End Property
		
		<Column(Storage:="_通訊地址", DbType:="NVarChar(60)")>  _
		Public Property 通訊地址() As String
			Get
				Return Me._通訊地址
			End Get
			Set
				If (String.Equals(Me._通訊地址, value) = false) Then
					Me.SendPropertyChanging
					Me._通訊地址 = value
					Me.SendPropertyChanged("通訊地址")
				End If
			End Set
		End Property
		
		<Column(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
		Public Property 電子信箱() As String
			Get
				Return Me._電子信箱
			End Get
			Set
				If (String.Equals(Me._電子信箱, value) = false) Then
					Me.SendPropertyChanging
					Me._電子信箱 = value
					Me.SendPropertyChanged("電子信箱")
				End If
			End Set
		End Property
		
		<Column(Storage:="_連絡人", DbType:="NVarChar(12)")>  _
		Public Property 連絡人() As String
			Get
				Return Me._連絡人
			End Get
			Set
				If (String.Equals(Me._連絡人, value) = false) Then
					Me.SendPropertyChanging
					Me._連絡人 = value
					Me.SendPropertyChanged("連絡人")
				End If
			End Set
		End Property
		
		<Column(Storage:="_連絡人關係", DbType:="NVarChar(4)")>  _
		Public Property 連絡人關係() As String
			Get
				Return Me._連絡人關係
			End Get
			Set
				If (String.Equals(Me._連絡人關係, value) = false) Then
					Me.SendPropertyChanging
					Me._連絡人關係 = value
					Me.SendPropertyChanged("連絡人關係")
				End If
			End Set
		End Property
		
		<Column(Storage:="_連絡人電話", DbType:="NVarChar(32)")>  _
		Public Property 連絡人電話() As String
			Get
				Return Me._連絡人電話
			End Get
			Set
				If (String.Equals(Me._連絡人電話, value) = false) Then
					Me.SendPropertyChanging
					Me._連絡人電話 = value
					Me.SendPropertyChanged("連絡人電話")
				End If
			End Set
		End Property
		
		<Column(Storage:="_部門", DbType:="Int")>  _
		Public Property 部門() As System.Nullable(Of Integer)
			Get
				Return Me._部門
			End Get
			Set
				' The key may be changed directly only while no department entity is loaded or
				' assigned; otherwise ForeignKeyReferenceAlreadyHasValueException is thrown before
				' any event fires, and callers must set vX92公司部門 instead, which writes _部門 itself.
				If (Me._部門.Equals(value) = false) Then
					If Me._vX92公司部門.HasLoadedOrAssignedValue Then
						Throw New ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._部門 = value
					Me.SendPropertyChanged("部門")
				End If
			End Set
		End Property
		
		<Column(Storage:="_分機號碼", DbType:="VarChar(4)")>  _
		Public Property 分機號碼() As String
			Get
				Return Me._分機號碼
			End Get
			Set
				If (String.Equals(Me._分機號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._分機號碼 = value
					Me.SendPropertyChanged("分機號碼")
				End If
			End Set
		End Property
		
		<Column(Storage:="_職稱", DbType:="NVarChar(8)")>  _
		Public Property 職稱() As String
			Get
				Return Me._職稱
			End Get
			Set
				If (String.Equals(Me._職稱, value) = false) Then
					Me.SendPropertyChanging
					Me._職稱 = value
					Me.SendPropertyChanged("職稱")
				End If
			End Set
		End Property
		
		<Column(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
		Public Property 帳號() As String
			Get
				Return Me._帳號
			End Get
			Set
				If (String.Equals(Me._帳號, value) = false) Then
					Me.SendPropertyChanging
					Me._帳號 = value
					Me.SendPropertyChanged("帳號")
				End If
			End Set
		End Property
		
		<Column(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
		Public Property 密碼() As String
			Get
				Return Me._密碼
			End Get
			Set
				If (String.Equals(Me._密碼, value) = false) Then
					Me.SendPropertyChanging
					Me._密碼 = value
					Me.SendPropertyChanged("密碼")
				End If
			End Set
		End Property
		
		<Column(Storage:="_權限", DbType:="Int NOT NULL")>  _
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
		
		<Column(Storage:="_資料權限", DbType:="TinyInt NOT NULL")>  _
		Public Property 資料權限() As Byte
			Get
				Return Me._資料權限
			End Get
			Set
				If ((Me._資料權限 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._資料權限 = value
					Me.SendPropertyChanged("資料權限")
				End If
			End Set
		End Property
		
		<Column(Storage:="_到職日期", DbType:="Date NOT NULL")>  _
		Public Property 到職日期() As Date
			Get
				Return Me._到職日期
			End Get
			Set
				' Date.Compare returns 0 only for identical tick counts, so two values on the same
				' day with different times count as a change even though the column type is Date.
				If (Date.Compare(Me._到職日期, value) <> 0) Then
					Me.SendPropertyChanging
					Me._到職日期 = value
					Me.SendPropertyChanged("到職日期")
				End If
			End Set
		End Property
		
		<Column(Storage:="_離職日期", DbType:="Date")>  _
		Public Property 離職日期() As System.Nullable(Of Date)
			Get
				Return Me._離職日期
			End Get
			Set
				If (Me._離職日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._離職日期 = value
					Me.SendPropertyChanged("離職日期")
				End If
			End Set
		End Property
		
		<Column(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
		Public Property 備註() As String
			Get
				Return Me._備註
			End Get
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me.SendPropertyChanging
					Me._備註 = value
					Me.SendPropertyChanged("備註")
				End If
			End Set
		End Property
		
		''' <summary>
		''' UpdateCheck.Never leaves the photo out of the original-value comparison used to detect
		''' update conflicts, so a concurrent change to this column alone does not cause a conflict.
		''' </summary>
		<Column(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
		Public Property 相片() As System.Data.Linq.Binary
			Get
				Return Me._相片
			End Get
			Set
				' Object.Equals defers to Binary's own equality, which compares contents, so
				' assigning a new Binary holding the same bytes raises nothing.
				If (Object.Equals(Me._相片, value) = false) Then
					Me.SendPropertyChanging
					Me._相片 = value
					Me.SendPropertyChanged("相片")
				End If
			End Set
		End Property
		
		''' <summary>
		''' ThisKey 部門 refers to OtherKey 序 on the department table, and IsForeignKey marks this
		''' side as the child that holds the key.
		''' </summary>
		<Association(Name:="X92公司部門_X01人事資料", Storage:="_vX92公司部門", ThisKey:="部門", OtherKey:="序", IsForeignKey:=true)>  _
		Public Property vX92公司部門() As X92公司部門
			Get
				' Returns the entity held by the EntityRef; for an object loaded by a DataContext
				' with deferred loading, the first read can fetch the department row.
				Return Me._vX92公司部門.Entity
			End Get
			Set
				Dim previousValue As X92公司部門 = Me._vX92公司部門.Entity
				' The body also runs when nothing has been loaded or assigned yet, so even a first
				' assignment of Nothing records an assigned value and from then on blocks the 部門
				' setter.
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._vX92公司部門.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					' Detaches from the previous department: the reference is cleared first, then
					' this record is removed from that department's dbX01人事資料 collection, so
					' neither side still points at the other.
					If (Not (previousValue) Is Nothing) Then
						Me._vX92公司部門.Entity = Nothing
						previousValue.dbX01人事資料.Remove(Me)
					End If
					Me._vX92公司部門.Entity = value
					If (Not (value) Is Nothing) Then
						' Joins the new department's collection and copies its 序 straight into the
						' key field, bypassing the guarded 部門 setter; for example, assigning a
						' department whose 序 is 5 leaves 部門 at 5.
						value.dbX01人事資料.Add(Me)
						Me._部門 = CType(value.序,System.Nullable(Of Integer))
					Else
						' Clearing the reference also clears the foreign key, leaving 部門 without a
						' value.
						Me._部門 = CType(Nothing,System.Nullable(Of Integer))
					End If
					' One PropertyChanged is raised, naming the association; no separate
					' notification for 部門 is sent even though its field changed.
					Me.SendPropertyChanged("vX92公司部門")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Called by every setter before its field is written, so a subscriber such as a change
		''' tracker can capture original values first.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		''' <summary>
		''' Called after the field is written, so listeners read the new value; a new args object is
		''' created per call because the name varies.
		''' </summary>
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Table(Name:="Stock.LM2廠商材料")> _
	Public Partial Class LM2廠商材料
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Shared empty-name args reused for every PropertyChanging event, as in X01人事資料.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _廠商代號 As String
		
		Private _M1序號 As Integer
		
		Private _廠商品名 As String
		
		Private _廠商料號 As String
		
		Private _廠商單價 As Decimal
		
		Private _廠商簡稱 As String
		
		Private _帳款幣別 As System.Nullable(Of Byte)
		
		Private _料號 As String
		
		Private _品名規格 As String
		
		Private _分類 As String
		
		Private _分類2 As String
		
		Private _單位 As String
		
		Private _停售 As System.Nullable(Of Boolean)
		
		Private _組件 As System.Nullable(Of Boolean)
		
		Private _領料部門 As String
		
		''' <summary>
		''' No associations are mapped on this class, so the constructor has no references to
		''' initialise.
		''' </summary>
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' 廠商代號 and M1序號 together form the primary key; neither is generated by the database, so
		''' both must be set before insert.
		''' </summary>
		<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Part of the composite key; because the database does not generate it, an unset value is
		''' saved as its default of 0.
		''' </summary>
		<Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property M1序號() As Integer
			Get
				Return Me._M1序號
			End Get
			Set
				If ((Me._M1序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._M1序號 = value
					Me.SendPropertyChanged("M1序號")
				End If
			End Set
		End Property
		
		<Column(Storage:="_廠商品名", DbType:="NVarChar(60)")>  _
		Public Property 廠商品名() As String
			Get
				Return Me._廠商品名
			End Get
			Set
				If (String.Equals(Me._廠商品名, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商品名 = value
					Me.SendPropertyChanged("廠商品名")
				End If
			End Set
		End Property
		
		<Column(Storage:="_廠商料號", DbType:="NVarChar(20)")>  _
		Public Property 廠商料號() As String
			Get
				Return Me._廠商料號
			End Get
			Set
				If (String.Equals(Me._廠商料號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商料號 = value
					Me.SendPropertyChanged("廠商料號")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Mapped to SmallMoney, so the decimal must fit that SQL Server type's range and
		''' four-decimal scale when saved.
		''' </summary>
		<Column(Storage:="_廠商單價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 廠商單價() As Decimal
			Get
				Return Me._廠商單價
			End Get
			Set
				If ((Me._廠商單價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._廠商單價 = value
					Me.SendPropertyChanged("廠商單價")
				End If
			End Set
		End Property
		
		<Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
		Public Property 廠商簡稱() As String
			Get
				Return Me._廠商簡稱
			End Get
			Set
				If (String.Equals(Me._廠商簡稱, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商簡稱 = value
					Me.SendPropertyChanged("廠商簡稱")
				End If
			End Set
		End Property
		
		<Column(Storage:="_帳款幣別", DbType:="TinyInt")>  _
		Public Property 帳款幣別() As System.Nullable(Of Byte)
			Get
				Return Me._帳款幣別
			End Get
			Set
				If (Me._帳款幣別.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._帳款幣別 = value
					Me.SendPropertyChanged("帳款幣別")
				End If
			End Set
		End Property
		
		<Column(Storage:="_料號", DbType:="NVarChar(20)")>  _
		Public Property 料號() As String
			Get
				Return Me._料號
			End Get
			Set
				If (String.Equals(Me._料號, value) = false) Then
					Me.SendPropertyChanging
					Me._料號 = value
					Me.SendPropertyChanged("料號")
				End If
			End Set
		End Property
		
		<Column(Storage:="_品名規格", DbType:="NVarChar(60)")>  _
		Public Property 品名規格() As String
			Get
				Return Me._品名規格
			End Get
			Set
				If (String.Equals(Me._品名規格, value) = false) Then
					Me.SendPropertyChanging
					Me._品名規格 = value
					Me.SendPropertyChanged("品名規格")
				End If
			End Set
		End Property
		
		<Column(Storage:="_分類", DbType:="NVarChar(20)")>  _
		Public Property 分類() As String
			Get
				Return Me._分類
			End Get
			Set
				If (String.Equals(Me._分類, value) = false) Then
					Me.SendPropertyChanging
					Me._分類 = value
					Me.SendPropertyChanged("分類")
				End If
			End Set
		End Property
		
		<Column(Storage:="_分類2", DbType:="NVarChar(20)")>  _
		Public Property 分類2() As String
			Get
				Return Me._分類2
			End Get
			Set
				If (String.Equals(Me._分類2, value) = false) Then
					Me.SendPropertyChanging
					Me._分類2 = value
					Me.SendPropertyChanged("分類2")
				End If
			End Set
		End Property
		
		<Column(Storage:="_單位", DbType:="NVarChar(4)")>  _
		Public Property 單位() As String
			Get
				Return Me._單位
			End Get
			Set
				If (String.Equals(Me._單位, value) = false) Then
					Me.SendPropertyChanging
					Me._單位 = value
					Me.SendPropertyChanged("單位")
				End If
			End Set
		End Property
		
		<Column(Storage:="_停售", DbType:="Bit")>  _
		Public Property 停售() As System.Nullable(Of Boolean)
			Get
				Return Me._停售
			End Get
			Set
				' As a nullable Boolean, Nothing, True and False are three distinct values, and
				' moving between any two of them raises the events.
				If (Me._停售.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._停售 = value
					Me.SendPropertyChanged("停售")
				End If
			End Set
		End Property
		
		<Column(Storage:="_組件", DbType:="Bit")>  _
		Public Property 組件() As System.Nullable(Of Boolean)
			Get
				Return Me._組件
			End Get
			Set
				If (Me._組件.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._組件 = value
					Me.SendPropertyChanged("組件")
				End If
			End Set
		End Property
		
		<Column(Storage:="_領料部門", DbType:="NVarChar(20)")>  _
		Public Property 領料部門() As String
			Get
				Return Me._領料部門
			End Get
			Set
				If (String.Equals(Me._領料部門, value) = false) Then
					Me.SendPropertyChanging
					Me._領料部門 = value
					Me.SendPropertyChanged("領料部門")
				End If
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
		''' Bindable marks this computed property for data binding; it has no Column attribute, so
		''' it is neither loaded nor saved.
		''' </summary>
		<Global.System.ComponentModel.BindableAttribute(true)>  _
		Public ReadOnly Property 帳款幣別E() As E0_幣別
			Get
				' When a currency byte is stored, it is passed to Vic.Func.EnumParse to get the
				' E0_幣別 value; when the column is empty, the setting Dim_Module.SYS.參數A_E1決算幣別 is
				' returned instead.
				If Me._帳款幣別.HasValue Then
					Return Vic.Func.EnumParse(Of E0_幣別)(CType(Me._帳款幣別,Byte))
				Else
					Return Dim_Module.SYS.參數A_E1決算幣別
				End If
			End Get
		End Property
	End Class
	
End Namespace
