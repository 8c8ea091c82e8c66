' Maps each row of Gra.D21出貨單號V to an object whose column properties report edits through
' INotifyPropertyChanging and INotifyPropertyChanged. Each mapped property has a private field
' named in its Column Storage argument. LINQ to SQL fills those fields directly when it loads a
' row, so loading raises no events, while code that assigns a property goes through the setter.
' Every setter compares the new value with the field, and only on a difference calls
' SendPropertyChanging, stores the value and calls SendPropertyChanged with the property's name.
' The unmapped members at the end add a selection flag, enum text for three Byte codes and two
' strings built from 出貨單號.
Namespace DC54
	<System.Data.Linq.Mapping.Table(Name:="Gra.D21出貨單號V")>
	Public Class D21出貨單號V
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged


		''' <summary>
		''' One shared instance serves every PropertyChanging event of every object of this class,
		''' so a Changing listener never learns which property is about to change. LINQ to SQL's
		''' change tracker only needs the signal, so it can copy the original values before the
		''' first edit.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

		''' <summary>
		''' The backing fields below are the Storage targets of the Column attributes. Renaming one
		''' without changing its Storage string breaks the mapping.
		''' </summary>
		Private _出貨單號 As Integer

		Private _裝箱號碼 As Integer

		Private _出貨日期 As Date

		Private _應收月份 As String

		Private _應收年度 As String

		Private _客戶代號 As String

		Private _客戶簡稱 As String

		Private _客戶稅別 As Byte

		Private _客戶稅率 As Decimal

		Private _服務業務 As Integer

		Private _服務姓名 As String

		Private _結帳方式 As Byte

		Private _發票方式 As Byte

		Private _單據備註 As String

		Private _送貨方式 As String

		Private _X12序號 As Integer

		Private _發票號碼 As String

		Private _發票日期 As System.Nullable(Of Date)

		Private _稅前 As Integer

		Private _稅額 As Integer

		Private _稅後 As Integer

		Private _成本 As Integer

		Private _毛利 As Integer

		Private _筆數 As Integer

		Private _折讓 As Integer

		Private _早班車 As Boolean

		Private _訂單控制 As Byte

		Private _已印出 As Boolean

		Private _已備貨 As Boolean

		Private _已出貨 As Boolean

		Private _已簽回 As Boolean

		Private _已沖銷 As Boolean

		Private _稱呼 As String

		Private _簡稱 As String

		Private _電話 As String

		Private _傳真 As String

		Private _接洽人 As String

		Private _郵遞區號 As String

		Private _縣市鄉鎮 As String

		Private _送貨地址 As String

		Private _XL2序號 As Integer

		Private _貨運公司 As String

		Private _廠商代號 As String

		Private _廠商簡稱 As String

		''' <summary>
		''' All fields keep their type defaults here: Integer and Byte fields are 0, Boolean fields
		''' are False, Date fields are 0001-01-01 and String fields are Nothing. This includes the
		''' NOT NULL string columns, until something assigns them.
		''' </summary>
		Public Sub New()
			MyBase.New
		End Sub

		''' <summary>
		''' 出貨單號 is the only member marked IsPrimaryKey. LINQ to SQL uses it for object identity and
		''' as the key in the WHERE clause of updates and deletes. Code128 and Code128數字 also derive
		''' their text from it.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_出貨單號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 出貨單號 As Integer
			Get
				Return Me._出貨單號
			End Get
			Set
				' The setter pattern used throughout: if the value is equal, nothing happens and
				' no event fires. Otherwise Changing fires before the store, so listeners still
				' see the old value, and Changed fires after it with the property's name.
				If ((Me._出貨單號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._出貨單號 = value
					Me.SendPropertyChanged("出貨單號")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_裝箱號碼", DbType:="Int NOT NULL")>  _
		Public Property 裝箱號碼 As Integer
			Get
				Return Me._裝箱號碼
			End Get
			Set
				If ((Me._裝箱號碼 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._裝箱號碼 = value
					Me.SendPropertyChanged("裝箱號碼")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_出貨日期", DbType:="Date NOT NULL")>  _
		Public Property 出貨日期 As Date
			Get
				Return Me._出貨日期
			End Get
			Set
				' DateTime.Compare compares ticks only and ignores Kind. A value with the same
				' ticks but a different Kind therefore counts as equal, and neither the field nor
				' the events change.
				If (DateTime.Compare(Me._出貨日期, value) <> 0) Then
					Me.SendPropertyChanging
					Me._出貨日期 = value
					Me.SendPropertyChanged("出貨日期")
				End If
			End Set
		End Property

		''' <summary>
		''' Char(4) is fixed width, so SQL Server returns shorter stored values padded with spaces.
		''' For example, "123" is read back as "123 ". Assigning "123" afterwards then counts as a
		''' change under the ordinal String.Equals test.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 應收月份 As String
			Get
				Return Me._應收月份
			End Get
			Set
				' The shared String.Equals accepts Nothing on either side, so Nothing compared
				' with Nothing is equal. Nothing compared with "" is not equal, so replacing
				' Nothing with an empty string raises both events.
				If (String.Equals(Me._應收月份, value) = false) Then
					Me.SendPropertyChanging
					Me._應收月份 = value
					Me.SendPropertyChanged("應收月份")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_應收年度", DbType:="Char(2)")>  _
		Public Property 應收年度 As String
			Get
				Return Me._應收年度
			End Get
			Set
				If (String.Equals(Me._應收年度, value) = false) Then
					Me.SendPropertyChanging
					Me._應收年度 = value
					Me.SendPropertyChanged("應收年度")
				End If
			End Set
		End Property

		''' <summary>
		''' The setters never check the declared lengths or nullability. A 9-character 客戶代號 or a
		''' Nothing here is accepted by this class, and only the database can refuse it on submit.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶代號 As String
			Get
				Return Me._客戶代號
			End Get
			Set
				If (String.Equals(Me._客戶代號, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱 As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶簡稱 = value
					Me.SendPropertyChanged("客戶簡稱")
				End If
			End Set
		End Property

		''' <summary>
		''' TinyInt covers 0 to 255, the same range as Byte. E0 and EH enum text for three of these
		''' Byte columns is produced by the S properties near the end.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_客戶稅別", DbType:="TinyInt NOT NULL")>  _
		Public Property 客戶稅別 As Byte
			Get
				Return Me._客戶稅別
			End Get
			Set
				If ((Me._客戶稅別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._客戶稅別 = value
					Me.SendPropertyChanged("客戶稅別")
				End If
			End Set
		End Property

		''' <summary>
		''' Decimal(5,2) holds values from -999.99 to 999.99 with two decimal places. The Decimal
		''' field itself can carry more digits than the column keeps.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_客戶稅率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 客戶稅率 As Decimal
			Get
				Return Me._客戶稅率
			End Get
			Set
				' Decimal.Compare compares numeric value and ignores scale. For example, replacing
				' 5.0 with 5.00 counts as equal and raises nothing.
				If (Decimal.Compare(Me._客戶稅率, value) <> 0) Then
					Me.SendPropertyChanging
					Me._客戶稅率 = value
					Me.SendPropertyChanged("客戶稅率")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
		Public Property 服務業務 As Integer
			Get
				Return Me._服務業務
			End Get
			Set
				If ((Me._服務業務 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._服務業務 = value
					Me.SendPropertyChanged("服務業務")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
		Public Property 服務姓名 As String
			Get
				Return Me._服務姓名
			End Get
			Set
				If (String.Equals(Me._服務姓名, value) = false) Then
					Me.SendPropertyChanging
					Me._服務姓名 = value
					Me.SendPropertyChanged("服務姓名")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>  _
		Public Property 結帳方式 As Byte
			Get
				Return Me._結帳方式
			End Get
			Set
				If ((Me._結帳方式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._結帳方式 = value
					Me.SendPropertyChanged("結帳方式")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")>  _
		Public Property 發票方式 As Byte
			Get
				Return Me._發票方式
			End Get
			Set
				If ((Me._發票方式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._發票方式 = value
					Me.SendPropertyChanged("發票方式")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_單據備註", DbType:="NVarChar(50)")>  _
		Public Property 單據備註 As String
			Get
				Return Me._單據備註
			End Get
			Set
				If (String.Equals(Me._單據備註, value) = false) Then
					Me.SendPropertyChanging
					Me._單據備註 = value
					Me.SendPropertyChanged("單據備註")
				End If
			End Set
		End Property

		''' <summary>
		''' 送貨方式 is one of three String columns declared NOT NULL with CanBeNull false; the others
		''' are 應收月份 and 客戶代號.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
		Public Property 送貨方式 As String
			Get
				Return Me._送貨方式
			End Get
			Set
				If (String.Equals(Me._送貨方式, value) = false) Then
					Me.SendPropertyChanging
					Me._送貨方式 = value
					Me.SendPropertyChanged("送貨方式")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
		Public Property X12序號 As Integer
			Get
				Return Me._X12序號
			End Get
			Set
				If ((Me._X12序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._X12序號 = value
					Me.SendPropertyChanged("X12序號")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_發票號碼", DbType:="VarChar(20)")>  _
		Public Property 發票號碼 As String
			Get
				Return Me._發票號碼
			End Get
			Set
				If (String.Equals(Me._發票號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._發票號碼 = value
					Me.SendPropertyChanged("發票號碼")
				End If
			End Set
		End Property

		''' <summary>
		''' 發票日期 is the only nullable Date column; the DbType of the other Date column says NOT
		''' NULL.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_發票日期", DbType:="Date")>  _
		Public Property 發票日期 As System.Nullable(Of Date)
			Get
				Return Me._發票日期
			End Get
			Set
				' Nullable.Equals treats two empty values as equal and an empty value as unequal
				' to any date. When both sides hold a date, it compares the dates themselves.
				If (Me._發票日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._發票日期 = value
					Me.SendPropertyChanged("發票日期")
				End If
			End Set
		End Property

		''' <summary>
		''' 稅前, 稅額, 稅後, 成本, 毛利, 筆數 and 折讓 are stored as they are given. Nothing in this class
		''' computes one from another or checks that they agree.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_稅前", DbType:="Int NOT NULL")>  _
		Public Property 稅前 As Integer
			Get
				Return Me._稅前
			End Get
			Set
				If ((Me._稅前 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._稅前 = value
					Me.SendPropertyChanged("稅前")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_稅額", DbType:="Int NOT NULL")>  _
		Public Property 稅額 As Integer
			Get
				Return Me._稅額
			End Get
			Set
				If ((Me._稅額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._稅額 = value
					Me.SendPropertyChanged("稅額")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_稅後", DbType:="Int NOT NULL")>  _
		Public Property 稅後 As Integer
			Get
				Return Me._稅後
			End Get
			Set
				If ((Me._稅後 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._稅後 = value
					Me.SendPropertyChanged("稅後")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_成本", DbType:="Int NOT NULL")>  _
		Public Property 成本 As Integer
			Get
				Return Me._成本
			End Get
			Set
				If ((Me._成本 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本 = value
					Me.SendPropertyChanged("成本")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_毛利", DbType:="Int NOT NULL")>  _
		Public Property 毛利 As Integer
			Get
				Return Me._毛利
			End Get
			Set
				If ((Me._毛利 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._毛利 = value
					Me.SendPropertyChanged("毛利")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_筆數", DbType:="Int NOT NULL")>  _
		Public Property 筆數 As Integer
			Get
				Return Me._筆數
			End Get
			Set
				If ((Me._筆數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._筆數 = value
					Me.SendPropertyChanged("筆數")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_折讓", DbType:="Int NOT NULL")>  _
		Public Property 折讓 As Integer
			Get
				Return Me._折讓
			End Get
			Set
				If ((Me._折讓 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓 = value
					Me.SendPropertyChanged("折讓")
				End If
			End Set
		End Property

		''' <summary>
		''' The Bit columns map to Boolean and use the same equality gate as the numeric setters.
		''' </summary>
		<System.Data.Linq.Mapping.Column(Storage:="_早班車", DbType:="Bit NOT NULL")>  _
		Public Property 早班車 As Boolean
			Get
				Return Me._早班車
			End Get
			Set
				If ((Me._早班車 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._早班車 = value
					Me.SendPropertyChanged("早班車")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")>  _
		Public Property 訂單控制 As Byte
			Get
				Return Me._訂單控制
			End Get
			Set
				If ((Me._訂單控制 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._訂單控制 = value
					Me.SendPropertyChanged("訂單控制")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_已印出", DbType:="Bit NOT NULL")>  _
		Public Property 已印出 As Boolean
			Get
				Return Me._已印出
			End Get
			Set
				If ((Me._已印出 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已印出 = value
					Me.SendPropertyChanged("已印出")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_已備貨", DbType:="Bit NOT NULL")>  _
		Public Property 已備貨 As Boolean
			Get
				Return Me._已備貨
			End Get
			Set
				If ((Me._已備貨 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已備貨 = value
					Me.SendPropertyChanged("已備貨")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_已出貨", DbType:="Bit NOT NULL")>  _
		Public Property 已出貨 As Boolean
			Get
				Return Me._已出貨
			End Get
			Set
				If ((Me._已出貨 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已出貨 = value
					Me.SendPropertyChanged("已出貨")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_已簽回", DbType:="Bit NOT NULL")>  _
		Public Property 已簽回 As Boolean
			Get
				Return Me._已簽回
			End Get
			Set
				If ((Me._已簽回 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已簽回 = value
					Me.SendPropertyChanged("已簽回")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_已沖銷", DbType:="Bit NOT NULL")>  _
		Public Property 已沖銷 As Boolean
			Get
				Return Me._已沖銷
			End Get
			Set
				If ((Me._已沖銷 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已沖銷 = value
					Me.SendPropertyChanged("已沖銷")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_稱呼", DbType:="NVarChar(40)")>  _
		Public Property 稱呼 As String
			Get
				Return Me._稱呼
			End Get
			Set
				If (String.Equals(Me._稱呼, value) = false) Then
					Me.SendPropertyChanging
					Me._稱呼 = value
					Me.SendPropertyChanged("稱呼")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_簡稱", DbType:="NVarChar(12)")>  _
		Public Property 簡稱 As String
			Get
				Return Me._簡稱
			End Get
			Set
				If (String.Equals(Me._簡稱, value) = false) Then
					Me.SendPropertyChanging
					Me._簡稱 = value
					Me.SendPropertyChanged("簡稱")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_電話", DbType:="NVarChar(32)")>  _
		Public Property 電話 As String
			Get
				Return Me._電話
			End Get
			Set
				If (String.Equals(Me._電話, value) = false) Then
					Me.SendPropertyChanging
					Me._電話 = value
					Me.SendPropertyChanged("電話")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_傳真", DbType:="NVarChar(32)")>  _
		Public Property 傳真 As String
			Get
				Return Me._傳真
			End Get
			Set
				If (String.Equals(Me._傳真, value) = false) Then
					Me.SendPropertyChanging
					Me._傳真 = value
					Me.SendPropertyChanged("傳真")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_接洽人", DbType:="NVarChar(14)")>  _
		Public Property 接洽人 As String
			Get
				Return Me._接洽人
			End Get
			Set
				If (String.Equals(Me._接洽人, value) = false) Then
					Me.SendPropertyChanging
					Me._接洽人 = value
					Me.SendPropertyChanged("接洽人")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
		Public Property 郵遞區號 As String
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

		<System.Data.Linq.Mapping.Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
		Public Property 縣市鄉鎮 As String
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

		<System.Data.Linq.Mapping.Column(Storage:="_送貨地址", DbType:="NVarChar(60)")>  _
		Public Property 送貨地址 As String
			Get
				Return Me._送貨地址
			End Get
			Set
				If (String.Equals(Me._送貨地址, value) = false) Then
					Me.SendPropertyChanging
					Me._送貨地址 = value
					Me.SendPropertyChanged("送貨地址")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_XL2序號", DbType:="Int NOT NULL")>  _
		Public Property XL2序號 As Integer
			Get
				Return Me._XL2序號
			End Get
			Set
				If ((Me._XL2序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._XL2序號 = value
					Me.SendPropertyChanged("XL2序號")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_貨運公司", DbType:="NVarChar(50)")>  _
		Public Property 貨運公司 As String
			Get
				Return Me._貨運公司
			End Get
			Set
				If (String.Equals(Me._貨運公司, value) = false) Then
					Me.SendPropertyChanging
					Me._貨運公司 = value
					Me.SendPropertyChanged("貨運公司")
				End If
			End Set
		End Property

		<System.Data.Linq.Mapping.Column(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
		Public Property 廠商代號 As String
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

		<System.Data.Linq.Mapping.Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
		Public Property 廠商簡稱 As String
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

		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		''' <summary>
		''' Overridable, so a subclass can hook every pending change in one place. Each column
		''' setter calls it before writing its field.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()

			' PropertyChangingEvent is the hidden delegate field that VB generates for the event.
			' It is Nothing while no handler is attached, so the test skips the raise when nobody
			' listens.
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If

		End Sub

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Unlike the Changing side, this creates fresh event args carrying propertyName. Each
		''' setter passes a literal that must equal the property's name, or a binding listening for
		''' that name will not refresh.
		''' </summary>
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)

			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If

		End Sub

		''' <summary>
		''' This field has no Column attribute, so LINQ to SQL neither loads nor saves it. Every
		''' object, whether newly created or loaded, starts with False.
		''' </summary>
		Private m_選 As Boolean = False

		<System.ComponentModel.Bindable(true)>  _
		Public Property 選 As Boolean
			Get
				Return m_選
			End Get
			Set
				' This setter raises neither event, so a change to 選 is not reported to listeners
				' through this class's events, and change tracking never sees it.
				m_選 = value
			End Set
		End Property

		''' <summary>
		''' This read-only text is computed on each read from 結帳方式. The 結帳方式 setter raises its
		''' change under the name "結帳方式", never "結帳方式S".
		''' </summary>
		<System.ComponentModel.Bindable(true), _
		System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)>  _
		Public ReadOnly Property 結帳方式S As String
			Get
				' The cast reinterprets the stored Byte as E0_結帳方式, and ToString returns that
				' enum's text for the number.
				Return CType(Me.結帳方式,E0_結帳方式).ToString
			End Get
		End Property

		<System.ComponentModel.Bindable(true), _
		System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)>  _
		Public ReadOnly Property 發票方式S As String
			Get
				' The same conversion as 結帳方式S, applied to 發票方式 through E0_發票方式.
				Return CType(Me.發票方式,E0_發票方式).ToString
			End Get
		End Property

		<System.ComponentModel.Bindable(true), _
		System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)>  _
		Public ReadOnly Property 訂單控制S As String
			Get
				' The same conversion again, applied to 訂單控制 through EH_訂單控制.
				Return CType(Me.訂單控制,EH_訂單控制).ToString
			End Get
		End Property

		''' <summary>
		''' Rebuilt on every read from the current 出貨單號, with no caching. For example, 出貨單號 12345
		''' passes the text "12345" to FontEncoder.Code128 together with the arguments 0 and False.
		''' </summary>
		Public ReadOnly Property Code128() As String
			Get
				' A new FontEncoder is created for each read; no instance is kept on the object.
				Dim fe As New FontEncoder
				Return fe.Code128(Me.出貨單號.ToString, 0, False)
			End Get
		End Property
		''' <summary>
		''' Returns the same digits that Code128 hands to the encoder, for example "12345", so the
		''' two can be shown side by side.
		''' </summary>
		Public ReadOnly Property Code128數字() As String
			Get
				Return Me.出貨單號.ToString
			End Get
		End Property
	End Class
End Namespace
