' Maps payroll summary rows and the personnel table to .NET objects for LINQ to SQL. Each class
' carries a TableAttribute that names its table. Each mapped property carries a ColumnAttribute
' whose Storage names the private field that LINQ to SQL reads and writes directly when it loads
' rows, so the setters are not called during loading. The three Wag payroll classes declare no
' primary key and raise no change events, so LINQ to SQL can query them but refuses to insert,
' update or delete them. X01人事資料 is the editable entity: its identity key 序 is filled back after
' insert, and every mapped setter raises PropertyChanging before the field write and
' PropertyChanged after it. It also adds unmapped, bindable properties for a selection flag, a
' barcode built from 序, and seniority text computed from the hire date.
Imports Pridania

Namespace DC36

''' <summary>
''' Monthly payroll totals from Wag.Tot薪資_月結; with no IsPrimaryKey column these objects are only
''' read, never tracked for changes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.Tot薪資_月結")> _
Public Class Tot薪資_月結
	
	''' <summary>
	''' Backing field named by the Storage argument of the 年度 column; LINQ to SQL fills it straight
	''' from the database, bypassing the property setter.
	''' </summary>
	Private _年度 As String
	
	Private _月份 As String
	
	''' <summary>
	''' Amounts are Nullable(Of Integer) because the Int columns allow NULL, so a NULL amount reads
	''' back as Nothing, distinct from 0.
	''' </summary>
	Private _基本薪資 As System.Nullable(Of Integer)
	
	Private _全勤獎金 As System.Nullable(Of Integer)
	
	Private _總津貼 As System.Nullable(Of Integer)
	
	Private _總加班費 As System.Nullable(Of Integer)
	
	Private _應領金額 As System.Nullable(Of Integer)
	
	Private _應扣金額 As System.Nullable(Of Integer)
	
	Private _實領金額 As System.Nullable(Of Integer)
	
	Private _公司負擔 As System.Nullable(Of Integer)
	
	Private _退休金 As System.Nullable(Of Integer)
	
	Private _勞保個人 As System.Nullable(Of Integer)
	
	Private _勞保公司 As System.Nullable(Of Integer)
	
	Private _健保個人 As System.Nullable(Of Integer)
	
	Private _健保公司 As System.Nullable(Of Integer)
	
	''' <summary>
	''' LINQ to SQL needs a parameterless constructor to create instances while reading rows; it
	''' sets nothing, so every amount starts as Nothing and each string as Nothing.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' NChar(4) is fixed-length, so a shorter value read back from the database is right-padded
	''' with spaces to four characters; CanBeNull false tells LINQ to SQL the column never holds
	''' NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NChar(4) NOT NULL", CanBeNull:=false)>  _
	Public Property 年度() As String
		Get
			Return Me._年度
		End Get
		Set
			' The shared two-argument String.Equals accepts Nothing on either side; Nothing and an
			' empty string count as different, so replacing one with the other does assign.
			If (String.Equals(Me._年度, value) = false) Then
				Me._年度 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Seven-character fixed-length text, padded with spaces on read when the stored value is
	''' shorter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="NChar(7) NOT NULL", CanBeNull:=false)>  _
	Public Property 月份() As String
		Get
			Return Me._月份
		End Get
		Set
			If (String.Equals(Me._月份, value) = false) Then
				Me._月份 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本薪資", DbType:="Int")>  _
	Public Property 基本薪資() As System.Nullable(Of Integer)
		Get
			Return Me._基本薪資
		End Get
		Set
			' Nullable(Of Integer).Equals treats two Nothing values as equal and Nothing against 0
			' as different, so setting Nothing over Nothing skips the write while replacing 0 with
			' Nothing performs it.
			If (Me._基本薪資.Equals(value) = false) Then
				Me._基本薪資 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全勤獎金", DbType:="Int")>  _
	Public Property 全勤獎金() As System.Nullable(Of Integer)
		Get
			Return Me._全勤獎金
		End Get
		Set
			If (Me._全勤獎金.Equals(value) = false) Then
				Me._全勤獎金 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總津貼", DbType:="Int")>  _
	Public Property 總津貼() As System.Nullable(Of Integer)
		Get
			Return Me._總津貼
		End Get
		Set
			If (Me._總津貼.Equals(value) = false) Then
				Me._總津貼 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總加班費", DbType:="Int")>  _
	Public Property 總加班費() As System.Nullable(Of Integer)
		Get
			Return Me._總加班費
		End Get
		Set
			If (Me._總加班費.Equals(value) = false) Then
				Me._總加班費 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應領金額", DbType:="Int")>  _
	Public Property 應領金額() As System.Nullable(Of Integer)
		Get
			Return Me._應領金額
		End Get
		Set
			If (Me._應領金額.Equals(value) = false) Then
				Me._應領金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應扣金額", DbType:="Int")>  _
	Public Property 應扣金額() As System.Nullable(Of Integer)
		Get
			Return Me._應扣金額
		End Get
		Set
			If (Me._應扣金額.Equals(value) = false) Then
				Me._應扣金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實領金額", DbType:="Int")>  _
	Public Property 實領金額() As System.Nullable(Of Integer)
		Get
			Return Me._實領金額
		End Get
		Set
			If (Me._實領金額.Equals(value) = false) Then
				Me._實領金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司負擔", DbType:="Int")>  _
	Public Property 公司負擔() As System.Nullable(Of Integer)
		Get
			Return Me._公司負擔
		End Get
		Set
			If (Me._公司負擔.Equals(value) = false) Then
				Me._公司負擔 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退休金", DbType:="Int")>  _
	Public Property 退休金() As System.Nullable(Of Integer)
		Get
			Return Me._退休金
		End Get
		Set
			If (Me._退休金.Equals(value) = false) Then
				Me._退休金 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The monthly class splits insurance into personal and company parts across four columns;
	''' neither yearly class below has these columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保個人", DbType:="Int")>  _
	Public Property 勞保個人() As System.Nullable(Of Integer)
		Get
			Return Me._勞保個人
		End Get
		Set
			If (Me._勞保個人.Equals(value) = false) Then
				Me._勞保個人 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保公司", DbType:="Int")>  _
	Public Property 勞保公司() As System.Nullable(Of Integer)
		Get
			Return Me._勞保公司
		End Get
		Set
			If (Me._勞保公司.Equals(value) = false) Then
				Me._勞保公司 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保個人", DbType:="Int")>  _
	Public Property 健保個人() As System.Nullable(Of Integer)
		Get
			Return Me._健保個人
		End Get
		Set
			If (Me._健保個人.Equals(value) = false) Then
				Me._健保個人 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保公司", DbType:="Int")>  _
	Public Property 健保公司() As System.Nullable(Of Integer)
		Get
			Return Me._健保公司
		End Get
		Set
			If (Me._健保公司.Equals(value) = false) Then
				Me._健保公司 = value
			End If
		End Set
	End Property
	
End Class

''' <summary>
''' Maps dbo.X01人事資料; unlike the payroll classes it has a primary key and implements both
''' notification interfaces, which lets a DataContext track edits to its instances and write them
''' back with SubmitChanges.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X01人事資料")> _
Public Class X01人事資料
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared event-args object with an empty property name serves every PropertyChanging
	''' notice; LINQ to SQL only needs to know that the entity is about to change, not which member,
	''' so no new object is built per call.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _序 As Integer
	
	Private _代號 As String
	
	Private _姓名 As String
	
	Private _身分證號 As String
	
	Private _出生日期 As System.Nullable(Of Date)
	
	Private _性別 As System.Nullable(Of Boolean)
	
	Private _住家電話 As String
	
	Private _行動電話 As String
	
	Private _郵遞區號 As String
	
	Private _縣市鄉鎮 As String
	
	Private _通訊地址 As String
	
	Private _電子信箱 As String
	
	Private _連絡人 As String
	
	Private _連絡人關係 As String
	
	Private _連絡人電話 As String
	
	Private _部門 As String
	
	Private _分機號碼 As String
	
	Private _職稱 As String
	
	Private _帳號 As String
	
	Private _密碼 As String
	
	Private _權限 As Integer
	
	Private _到職日期 As Date
	
	Private _離職日期 As System.Nullable(Of Date)
	
	Private _備註 As String
	
	Private _相片 As System.Data.Linq.Binary
	
	''' <summary>
	''' Identity primary key: IsDbGenerated keeps LINQ to SQL from sending a value on insert, and
	''' AutoSync.OnInsert reads the generated number back into _序 once SubmitChanges has inserted
	''' the row; before that the field holds the Integer default 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序() As Integer
		Get
			Return Me._序
		End Get
		Set
			' Writing the value the field already holds raises no events.
			If ((Me._序 = value)  _
						= false) Then
				' The changing notice must come before the field write: the DataContext copies the
				' original values when it hears PropertyChanging, and raising it after the write
				' would make the new value look original, so the edit would be missed at
				' SubmitChanges.
				Me.SendPropertyChanging
				Me._序 = value
				' PropertyChanged carries the property name, so listeners can refresh just this
				' value.
				Me.SendPropertyChanged("序")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Required text of at most 8 characters; the setter does not check the length, so an overlong
	''' value fails only when the database receives it at SubmitChanges.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 代號() As String
		Get
			Return Me._代號
		End Get
		Set
			If (String.Equals(Me._代號, value) = false) Then
				Me.SendPropertyChanging
				Me._代號 = value
				Me.SendPropertyChanged("代號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_身分證號", DbType:="NVarChar(20)")>  _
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
	
	''' <summary>
	''' SmallDateTime keeps only minutes and spans a narrower range than Date, so the database
	''' rounds off seconds and rejects dates outside its range on submit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出生日期", DbType:="SmallDateTime")>  _
	Public Property 出生日期() As System.Nullable(Of Date)
		Get
			Return Me._出生日期
		End Get
		Set
			If (Me._出生日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._出生日期 = value
				Me.SendPropertyChanged("出生日期")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Bit column maps to Nullable(Of Boolean): NULL, 0 and 1 become Nothing, False and True.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_性別", DbType:="Bit")>  _
	Public Property 性別() As System.Nullable(Of Boolean)
		Get
			Return Me._性別
		End Get
		Set
			If (Me._性別.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._性別 = value
				Me.SendPropertyChanged("性別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_住家電話", DbType:="NVarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_行動電話", DbType:="NVarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_通訊地址", DbType:="NVarChar(100)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(100)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人", DbType:="NVarChar(12)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人關係", DbType:="NVarChar(4)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人電話", DbType:="NVarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(50)")>  _
	Public Property 部門() As String
		Get
			Return Me._部門
		End Get
		Set
			If (String.Equals(Me._部門, value) = false) Then
				Me.SendPropertyChanging
				Me._部門 = value
				Me.SendPropertyChanged("部門")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分機號碼", DbType:="NVarChar(12)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職稱", DbType:="NVarChar(50)")>  _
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
	
	''' <summary>
	''' VarChar rather than NVarChar: the value goes to the database as non-Unicode text, required,
	''' at most 16 characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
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
	
	''' <summary>
	''' Same VarChar(16) NOT NULL mapping as 帳號; the setter stores the string exactly as given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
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
	
	''' <summary>
	''' A non-nullable Int, so an unset value is 0 and is inserted as 0.
	''' </summary>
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
	''' Required hire date; if never set, the field stays Date.MinValue, which lies outside the
	''' SmallDateTime range, so inserting such an entity fails at SubmitChanges and 年資S measures
	''' from that minimum.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL")>  _
	Public Property 到職日期() As Date
		Get
			Return Me._到職日期
		End Get
		Set
			' Visual Basic Date equality compares the full value including the time, so changing
			' only the time of day still raises both notifications.
			If ((Me._到職日期 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._到職日期 = value
				Me.SendPropertyChanged("到職日期")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable leave date; Nothing is stored as NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_離職日期", DbType:="SmallDateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
	''' UpdateCheck.Never leaves the photo out of the WHERE clause that LINQ to SQL builds for
	''' optimistic concurrency, so large VarBinary(MAX) values are not compared on each update; the
	''' other mapped columns keep the default check, and a concurrent change to any of them makes
	''' SubmitChanges report a conflict.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property 相片() As System.Data.Linq.Binary
		Get
			Return Me._相片
		End Get
		Set
			' Object.Equals accepts Nothing on either side and defers to Binary's own equality,
			' which compares the bytes, so assigning a new Binary with identical content raises no
			' events.
			If (Object.Equals(Me._相片, value) = false) Then
				Me.SendPropertyChanging
				Me._相片 = value
				Me.SendPropertyChanged("相片")
			End If
		End Set
	End Property
	
	''' <summary>
	''' These two events are what the DataContext and data-bound controls subscribe to; the setters
	''' raise them only through the two helpers below.
	''' </summary>
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable, so a derived class can intercept change notices.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the backing delegate that Visual Basic generates for the event;
		' it is Nothing while no handler is attached, and then nothing is sent.
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			' A new PropertyChangedEventArgs is built on each call because it carries the specific
			' property name, unlike the shared changing args.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Selection flag kept only in memory: it has no ColumnAttribute, so LINQ to SQL never loads or
	''' saves it, and each new or freshly loaded instance starts False.
	''' </summary>
	Private m_check As Boolean = False
	
	''' <summary>
	''' Bindable for use in grids; the setter raises no PropertyChanged, so bound controls get no
	''' change event from the object when the flag flips.
	''' </summary>
	<System.ComponentModel.Bindable(true), System.ComponentModel.RefreshProperties(system.ComponentModel.RefreshProperties.Repaint)> _
	Public Property 選() As Boolean
		Get
			Return Me.m_check
		End Get
		Set(ByVal value As Boolean)
			Me.m_check = value
		End Set
	End Property
	
	''' <summary>
	''' Read-only and unmapped; it is recomputed on each read with a new FontEncoder.
	''' </summary>
	<System.ComponentModel.Bindable(true), System.ComponentModel.RefreshProperties(system.ComponentModel.RefreshProperties.Repaint)> _
	Public ReadOnly Property Code128() As String
		Get
			Dim e As New FontEncoder
			' Adds 80000000 to 序 in Long arithmetic, so even Integer.MaxValue cannot overflow, and
			' passes the decimal text to FontEncoder.Code128; 序 = 125 gives the text 80000125,
			' while an entity not yet inserted has 序 = 0 and gives 80000000.
			Return e.Code128((80000000L + Me.序).ToString, 0, False)
		End Get
	End Property
	
	''' <summary>
	''' The plain digit string that Code128 encodes, computed the same way; 序 = 7 gives 80000007.
	''' </summary>
	<System.ComponentModel.Bindable(true), System.ComponentModel.RefreshProperties(system.ComponentModel.RefreshProperties.Repaint)> _
	Public ReadOnly Property Code128數字() As String
		Get
			Return (80000000L + Me.序).ToString
		End Get
	End Property
	
	''' <summary>
	''' Length of service from 到職日期 to the date part of Mai_現在時間, as text of whole years and months,
	''' recomputed on each read.
	''' </summary>
	<System.ComponentModel.Bindable(true), System.ComponentModel.RefreshProperties(system.ComponentModel.RefreshProperties.Repaint)> _
	Public ReadOnly Property 年資S() As String
		Get
			Dim span As Long
			Dim rest As Integer
			Dim result As String = ""
			' .Date drops the time of both values first; DateDiff with DateInterval.Month then
			' counts month boundaries crossed and ignores the day of the month, so hiring on the
			' last day of one month and reading on the first day of the next already gives 1.
			span = DateDiff(DateInterval.Month, 到職日期.Date, Mai_現在時間.Date)
			' Splits the month count into leftover months and whole years: 25 months gives rest 1,
			' and the next line gives span 2.
			rest = CType((span Mod 12), Integer)
			' Integer division \ truncates toward zero.
			span = (span \ 12)
			' Each part is added only when positive: 25 months gives 2年1個月, 24 gives 2年, 5 gives
			' 5個月, and 0 gives an empty string.
			If (span > 0) Then result = String.Format("{0}年", span)
			' A hire date later than Mai_現在時間 gives a negative count; span and rest then come out
			' zero or negative (-5 gives 0 and -5, -24 gives -2 and 0), so the result stays empty.
			If (rest > 0) Then result = result & String.Format("{0}個月", rest)
			Return result
		End Get
	End Property
	
End Class

''' <summary>
''' Yearly payroll totals from Wag.Tot薪資_年結; like the monthly class it has no primary key, but it
''' has no 月份 and adds 個人負擔.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.Tot薪資_年結")> _
Public Class Tot薪資_年結
	
	Private _年度 As String
	
	Private _基本薪資 As System.Nullable(Of Integer)
	
	Private _全勤獎金 As System.Nullable(Of Integer)
	
	Private _總津貼 As System.Nullable(Of Integer)
	
	Private _總加班費 As System.Nullable(Of Integer)
	
	Private _應領金額 As System.Nullable(Of Integer)
	
	Private _應扣金額 As System.Nullable(Of Integer)
	
	Private _實領金額 As System.Nullable(Of Integer)
	
	Private _公司負擔 As System.Nullable(Of Integer)
	
	''' <summary>
	''' 個人負擔 appears here and in Tot薪資_年度 but not in Tot薪資_月結.
	''' </summary>
	Private _個人負擔 As System.Nullable(Of Integer)
	
	Private _退休金 As System.Nullable(Of Integer)
	
	''' <summary>
	''' Required by LINQ to SQL to create instances while reading rows; every amount starts as
	''' Nothing.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The only text column of this class; NChar(4) values come back space-padded to four
	''' characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NChar(4) NOT NULL", CanBeNull:=false)>  _
	Public Property 年度() As String
		Get
			Return Me._年度
		End Get
		Set
			If (String.Equals(Me._年度, value) = false) Then
				Me._年度 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本薪資", DbType:="Int")>  _
	Public Property 基本薪資() As System.Nullable(Of Integer)
		Get
			Return Me._基本薪資
		End Get
		Set
			If (Me._基本薪資.Equals(value) = false) Then
				Me._基本薪資 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全勤獎金", DbType:="Int")>  _
	Public Property 全勤獎金() As System.Nullable(Of Integer)
		Get
			Return Me._全勤獎金
		End Get
		Set
			If (Me._全勤獎金.Equals(value) = false) Then
				Me._全勤獎金 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總津貼", DbType:="Int")>  _
	Public Property 總津貼() As System.Nullable(Of Integer)
		Get
			Return Me._總津貼
		End Get
		Set
			If (Me._總津貼.Equals(value) = false) Then
				Me._總津貼 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總加班費", DbType:="Int")>  _
	Public Property 總加班費() As System.Nullable(Of Integer)
		Get
			Return Me._總加班費
		End Get
		Set
			If (Me._總加班費.Equals(value) = false) Then
				Me._總加班費 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應領金額", DbType:="Int")>  _
	Public Property 應領金額() As System.Nullable(Of Integer)
		Get
			Return Me._應領金額
		End Get
		Set
			If (Me._應領金額.Equals(value) = false) Then
				Me._應領金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應扣金額", DbType:="Int")>  _
	Public Property 應扣金額() As System.Nullable(Of Integer)
		Get
			Return Me._應扣金額
		End Get
		Set
			If (Me._應扣金額.Equals(value) = false) Then
				Me._應扣金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實領金額", DbType:="Int")>  _
	Public Property 實領金額() As System.Nullable(Of Integer)
		Get
			Return Me._實領金額
		End Get
		Set
			If (Me._實領金額.Equals(value) = false) Then
				Me._實領金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司負擔", DbType:="Int")>  _
	Public Property 公司負擔() As System.Nullable(Of Integer)
		Get
			Return Me._公司負擔
		End Get
		Set
			If (Me._公司負擔.Equals(value) = false) Then
				Me._公司負擔 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_個人負擔", DbType:="Int")>  _
	Public Property 個人負擔() As System.Nullable(Of Integer)
		Get
			Return Me._個人負擔
		End Get
		Set
			If (Me._個人負擔.Equals(value) = false) Then
				Me._個人負擔 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退休金", DbType:="Int")>  _
	Public Property 退休金() As System.Nullable(Of Integer)
		Get
			Return Me._退休金
		End Get
		Set
			If (Me._退休金.Equals(value) = false) Then
				Me._退休金 = value
			End If
		End Set
	End Property
	
End Class

''' <summary>
''' Per-person monthly payroll rows from Wag.Tot薪資_年度, holding an Int X01序號 plus 代號 and 姓名 next to
''' the same amounts as the yearly totals; with no key declared, LINQ to SQL only reads them.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.Tot薪資_年度")> _
Public Class Tot薪資_年度
	
	Private _年度 As String
	
	Private _月份 As String
	
	''' <summary>
	''' Non-nullable Int, so it reads 0 if never set and, unlike the amounts, can never be Nothing.
	''' </summary>
	Private _X01序號 As Integer
	
	Private _代號 As String
	
	Private _姓名 As String
	
	Private _基本薪資 As System.Nullable(Of Integer)
	
	Private _全勤獎金 As System.Nullable(Of Integer)
	
	Private _總津貼 As System.Nullable(Of Integer)
	
	Private _總加班費 As System.Nullable(Of Integer)
	
	Private _應領金額 As System.Nullable(Of Integer)
	
	Private _應扣金額 As System.Nullable(Of Integer)
	
	Private _實領金額 As System.Nullable(Of Integer)
	
	Private _公司負擔 As System.Nullable(Of Integer)
	
	Private _個人負擔 As System.Nullable(Of Integer)
	
	Private _退休金 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NChar(4) NOT NULL", CanBeNull:=false)>  _
	Public Property 年度() As String
		Get
			Return Me._年度
		End Get
		Set
			If (String.Equals(Me._年度, value) = false) Then
				Me._年度 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="NChar(7) NOT NULL", CanBeNull:=false)>  _
	Public Property 月份() As String
		Get
			Return Me._月份
		End Get
		Set
			If (String.Equals(Me._月份, value) = false) Then
				Me._月份 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Plain Integer comparison; no events follow because this class implements neither
	''' notification interface.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")>  _
	Public Property X01序號() As Integer
		Get
			Return Me._X01序號
		End Get
		Set
			If ((Me._X01序號 = value)  _
						= false) Then
				Me._X01序號 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Same NVarChar(8) NOT NULL mapping as 代號 in X01人事資料.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 代號() As String
		Get
			Return Me._代號
		End Get
		Set
			If (String.Equals(Me._代號, value) = false) Then
				Me._代號 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")>  _
	Public Property 姓名() As String
		Get
			Return Me._姓名
		End Get
		Set
			If (String.Equals(Me._姓名, value) = false) Then
				Me._姓名 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本薪資", DbType:="Int")>  _
	Public Property 基本薪資() As System.Nullable(Of Integer)
		Get
			Return Me._基本薪資
		End Get
		Set
			If (Me._基本薪資.Equals(value) = false) Then
				Me._基本薪資 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全勤獎金", DbType:="Int")>  _
	Public Property 全勤獎金() As System.Nullable(Of Integer)
		Get
			Return Me._全勤獎金
		End Get
		Set
			If (Me._全勤獎金.Equals(value) = false) Then
				Me._全勤獎金 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總津貼", DbType:="Int")>  _
	Public Property 總津貼() As System.Nullable(Of Integer)
		Get
			Return Me._總津貼
		End Get
		Set
			If (Me._總津貼.Equals(value) = false) Then
				Me._總津貼 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總加班費", DbType:="Int")>  _
	Public Property 總加班費() As System.Nullable(Of Integer)
		Get
			Return Me._總加班費
		End Get
		Set
			If (Me._總加班費.Equals(value) = false) Then
				Me._總加班費 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應領金額", DbType:="Int")>  _
	Public Property 應領金額() As System.Nullable(Of Integer)
		Get
			Return Me._應領金額
		End Get
		Set
			If (Me._應領金額.Equals(value) = false) Then
				Me._應領金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應扣金額", DbType:="Int")>  _
	Public Property 應扣金額() As System.Nullable(Of Integer)
		Get
			Return Me._應扣金額
		End Get
		Set
			If (Me._應扣金額.Equals(value) = false) Then
				Me._應扣金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實領金額", DbType:="Int")>  _
	Public Property 實領金額() As System.Nullable(Of Integer)
		Get
			Return Me._實領金額
		End Get
		Set
			If (Me._實領金額.Equals(value) = false) Then
				Me._實領金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司負擔", DbType:="Int")>  _
	Public Property 公司負擔() As System.Nullable(Of Integer)
		Get
			Return Me._公司負擔
		End Get
		Set
			If (Me._公司負擔.Equals(value) = false) Then
				Me._公司負擔 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_個人負擔", DbType:="Int")>  _
	Public Property 個人負擔() As System.Nullable(Of Integer)
		Get
			Return Me._個人負擔
		End Get
		Set
			If (Me._個人負擔.Equals(value) = false) Then
				Me._個人負擔 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Like every amount here, this column is nullable and is written straight to its field by LINQ
	''' to SQL when rows are read.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退休金", DbType:="Int")>  _
	Public Property 退休金() As System.Nullable(Of Integer)
		Get
			Return Me._退休金
		End Get
		Set
			If (Me._退休金.Equals(value) = false) Then
				Me._退休金 = value
			End If
		End Set
	End Property
	
End Class
End Namespace
