Namespace DCSYSA1
''' <summary>
''' LINQ to SQL entity mapped onto VPublic.系統參數. It uses the same setter pattern as 系統參數A, with its
''' own shared args and notification methods, and the prefixes A to D on the members group its
''' columns. Column types here include Decimal with fixed precision and SmallDateTime, so the ranges
''' the database accepts are narrower than those of the .NET types holding them.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.系統參數")>  _
Public Class 系統參數_哲興_永盛
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' A separate shared instance, again with an empty property name, reused by every
	''' PropertyChanging raise from this class.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Nullable NVarChar(8). Unlike A公司名稱, this field is not the key, so Nothing is an allowed
	''' value.
	''' </summary>
	Private _A公司代號 As String
	
	Private _A公司名稱 As String
	
	Private _A公司電話 As String
	
	Private _A傳真電話 As String
	
	Private _A郵遞區號 As String
	
	Private _A公司地址 As String
	
	Private _A電子信箱 As String
	
	Private _A公司網址 As String
	
	''' <summary>
	''' The Integer fields below map to Int NOT NULL. An unassigned one is written as 0.
	''' </summary>
	Private _B尺寸單位 As Integer
	
	''' <summary>
	''' Backs Decimal(4,2), which holds at most 99.99 with two decimal places. For example, 5.00
	''' fits, but 100 does not fit the column even though the setter accepts it.
	''' </summary>
	Private _B營業稅率 As Decimal
	
	Private _B標準規格 As String
	
	Private _B變更單位 As Boolean
	
	Private _B裝訂紙類 As Boolean
	
	Private _B帳單前帳 As Boolean
	
	Private _B帳單備註 As String
	
	Private _B臨時牌價 As String
	
	Private _B圖檔路徑 As String
	
	Private _C基本數量 As Integer
	
	Private _C加工放損 As Integer
	
	Private _C單面放損 As Integer
	
	Private _C雙面放損 As Integer
	
	''' <summary>
	''' Backs Decimal(3,2), whose largest value is 9.99. A value such as 1.25 fits, but 10 would
	''' not.
	''' </summary>
	Private _C續放比率 As Decimal
	
	Private _C捨個位數 As Boolean
	
	''' <summary>
	''' Both Date fields back SmallDateTime columns, which store minutes only and dates from
	''' 1900-01-01 through 2079-06-06.
	''' </summary>
	Private _C午休時間 As Date
	
	Private _C午休結束 As Date
	
	Private _D啟用權限 As Integer
	
	Private _D隱藏功能 As Boolean
	
	Private _D單一密碼 As String
	
	Private _D密碼長度 As Integer
	
	Private _D密碼原則 As Boolean
	
	''' <summary>
	''' Only the base constructor runs. Strings start as Nothing, numbers as 0, Booleans as False,
	''' and both Date fields as 0001-01-01 00:00, which is earlier than the first date SmallDateTime
	''' can hold.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司代號", DbType:="NVarChar(8)")>  _
	Public Property A公司代號() As String
		Get
			Return Me._A公司代號
		End Get
		Set
			' The shared String.Equals handles Nothing on either side and compares
			' case-sensitively. Replacing "ab01" with "AB01" raises both events.
			If (String.Equals(Me._A公司代號, value) = false) Then
				Me.SendPropertyChanging
				Me._A公司代號 = value
				Me.SendPropertyChanged("A公司代號")
			End If
		End Set
	End Property
	
	''' <summary>
	''' IsPrimaryKey with CanBeNull false makes this name the row identity LINQ to SQL tracks.
	''' Changing it on an attached object is rejected by that library on submit, and the column must
	''' not be Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property A公司名稱() As String
		Get
			Return Me._A公司名稱
		End Get
		Set
			If (String.Equals(Me._A公司名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._A公司名稱 = value
				Me.SendPropertyChanged("A公司名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司電話", DbType:="NVarChar(20)")>  _
	Public Property A公司電話() As String
		Get
			Return Me._A公司電話
		End Get
		Set
			If (String.Equals(Me._A公司電話, value) = false) Then
				Me.SendPropertyChanging
				Me._A公司電話 = value
				Me.SendPropertyChanged("A公司電話")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A傳真電話", DbType:="NVarChar(20)")>  _
	Public Property A傳真電話() As String
		Get
			Return Me._A傳真電話
		End Get
		Set
			If (String.Equals(Me._A傳真電話, value) = false) Then
				Me.SendPropertyChanging
				Me._A傳真電話 = value
				Me.SendPropertyChanged("A傳真電話")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A郵遞區號", DbType:="NVarChar(10)")>  _
	Public Property A郵遞區號() As String
		Get
			Return Me._A郵遞區號
		End Get
		Set
			If (String.Equals(Me._A郵遞區號, value) = false) Then
				Me.SendPropertyChanging
				Me._A郵遞區號 = value
				Me.SendPropertyChanged("A郵遞區號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司地址", DbType:="NVarChar(50)")>  _
	Public Property A公司地址() As String
		Get
			Return Me._A公司地址
		End Get
		Set
			If (String.Equals(Me._A公司地址, value) = false) Then
				Me.SendPropertyChanging
				Me._A公司地址 = value
				Me.SendPropertyChanged("A公司地址")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A電子信箱", DbType:="NVarChar(50)")>  _
	Public Property A電子信箱() As String
		Get
			Return Me._A電子信箱
		End Get
		Set
			If (String.Equals(Me._A電子信箱, value) = false) Then
				Me.SendPropertyChanging
				Me._A電子信箱 = value
				Me.SendPropertyChanged("A電子信箱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司網址", DbType:="NVarChar(50)")>  _
	Public Property A公司網址() As String
		Get
			Return Me._A公司網址
		End Get
		Set
			If (String.Equals(Me._A公司網址, value) = false) Then
				Me.SendPropertyChanging
				Me._A公司網址 = value
				Me.SendPropertyChanged("A公司網址")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B尺寸單位", DbType:="Int NOT NULL")>  _
	Public Property B尺寸單位() As Integer
		Get
			Return Me._B尺寸單位
		End Get
		Set
			' Integer comparison by value. Assigning the same number again raises neither event.
			If ((Me._B尺寸單位 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._B尺寸單位 = value
				Me.SendPropertyChanged("B尺寸單位")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The setter does not round or range-check. For example, 5.125 differs from 5.12 in memory and
	''' raises both events, even though the column keeps only two decimal places.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B營業稅率", DbType:="Decimal(4,2) NOT NULL")>  _
	Public Property B營業稅率() As Decimal
		Get
			Return Me._B營業稅率
		End Get
		Set
			If ((Me._B營業稅率 = value)  _
						= false) Then
				' Raised before the store so that a listener such as the LINQ to SQL change
				' tracker can still read the old value.
				Me.SendPropertyChanging
				Me._B營業稅率 = value
				Me.SendPropertyChanged("B營業稅率")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B標準規格", DbType:="NVarChar(20)")>  _
	Public Property B標準規格() As String
		Get
			Return Me._B標準規格
		End Get
		Set
			If (String.Equals(Me._B標準規格, value) = false) Then
				Me.SendPropertyChanging
				Me._B標準規格 = value
				Me.SendPropertyChanged("B標準規格")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B變更單位", DbType:="Bit NOT NULL")>  _
	Public Property B變更單位() As Boolean
		Get
			Return Me._B變更單位
		End Get
		Set
			If ((Me._B變更單位 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._B變更單位 = value
				Me.SendPropertyChanged("B變更單位")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B裝訂紙類", DbType:="Bit NOT NULL")>  _
	Public Property B裝訂紙類() As Boolean
		Get
			Return Me._B裝訂紙類
		End Get
		Set
			If ((Me._B裝訂紙類 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._B裝訂紙類 = value
				Me.SendPropertyChanged("B裝訂紙類")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B帳單前帳", DbType:="Bit NOT NULL")>  _
	Public Property B帳單前帳() As Boolean
		Get
			Return Me._B帳單前帳
		End Get
		Set
			If ((Me._B帳單前帳 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._B帳單前帳 = value
				Me.SendPropertyChanged("B帳單前帳")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B帳單備註", DbType:="NVarChar(MAX)")>  _
	Public Property B帳單備註() As String
		Get
			Return Me._B帳單備註
		End Get
		Set
			If (String.Equals(Me._B帳單備註, value) = false) Then
				Me.SendPropertyChanging
				Me._B帳單備註 = value
				Me.SendPropertyChanged("B帳單備註")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(8), like A公司代號, so the setter passes longer strings through unchecked.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B臨時牌價", DbType:="NVarChar(8)")>  _
	Public Property B臨時牌價() As String
		Get
			Return Me._B臨時牌價
		End Get
		Set
			If (String.Equals(Me._B臨時牌價, value) = false) Then
				Me.SendPropertyChanging
				Me._B臨時牌價 = value
				Me.SendPropertyChanged("B臨時牌價")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(120), a shorter limit than the other path-like text columns, and the setter does
	''' not enforce it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B圖檔路徑", DbType:="NVarChar(120)")>  _
	Public Property B圖檔路徑() As String
		Get
			Return Me._B圖檔路徑
		End Get
		Set
			If (String.Equals(Me._B圖檔路徑, value) = false) Then
				Me.SendPropertyChanging
				Me._B圖檔路徑 = value
				Me.SendPropertyChanged("B圖檔路徑")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C基本數量", DbType:="Int NOT NULL")>  _
	Public Property C基本數量() As Integer
		Get
			Return Me._C基本數量
		End Get
		Set
			If ((Me._C基本數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C基本數量 = value
				Me.SendPropertyChanged("C基本數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C加工放損", DbType:="Int NOT NULL")>  _
	Public Property C加工放損() As Integer
		Get
			Return Me._C加工放損
		End Get
		Set
			If ((Me._C加工放損 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C加工放損 = value
				Me.SendPropertyChanged("C加工放損")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C單面放損", DbType:="Int NOT NULL")>  _
	Public Property C單面放損() As Integer
		Get
			Return Me._C單面放損
		End Get
		Set
			If ((Me._C單面放損 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C單面放損 = value
				Me.SendPropertyChanged("C單面放損")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C雙面放損", DbType:="Int NOT NULL")>  _
	Public Property C雙面放損() As Integer
		Get
			Return Me._C雙面放損
		End Get
		Set
			If ((Me._C雙面放損 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C雙面放損 = value
				Me.SendPropertyChanged("C雙面放損")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C續放比率", DbType:="Decimal(3,2) NOT NULL")>  _
	Public Property C續放比率() As Decimal
		Get
			Return Me._C續放比率
		End Get
		Set
			If ((Me._C續放比率 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C續放比率 = value
				Me.SendPropertyChanged("C續放比率")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C捨個位數", DbType:="Bit NOT NULL")>  _
	Public Property C捨個位數() As Boolean
		Get
			Return Me._C捨個位數
		End Get
		Set
			If ((Me._C捨個位數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C捨個位數 = value
				Me.SendPropertyChanged("C捨個位數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C午休時間", DbType:="SmallDateTime NOT NULL")>  _
	Public Property C午休時間() As Date
		Get
			Return Me._C午休時間
		End Get
		Set
			' Date = compares the full time down to ticks. For example, 12:00:00 replaced by
			' 12:00:20 raises both events, yet SmallDateTime stores both as 12:00.
			If ((Me._C午休時間 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C午休時間 = value
				Me.SendPropertyChanged("C午休時間")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C午休結束", DbType:="SmallDateTime NOT NULL")>  _
	Public Property C午休結束() As Date
		Get
			Return Me._C午休結束
		End Get
		Set
			If ((Me._C午休結束 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._C午休結束 = value
				Me.SendPropertyChanged("C午休結束")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D啟用權限", DbType:="Int NOT NULL")>  _
	Public Property D啟用權限() As Integer
		Get
			Return Me._D啟用權限
		End Get
		Set
			If ((Me._D啟用權限 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D啟用權限 = value
				Me.SendPropertyChanged("D啟用權限")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D隱藏功能", DbType:="Bit NOT NULL")>  _
	Public Property D隱藏功能() As Boolean
		Get
			Return Me._D隱藏功能
		End Get
		Set
			If ((Me._D隱藏功能 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D隱藏功能 = value
				Me.SendPropertyChanged("D隱藏功能")
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull false on NVarChar(16) NOT NULL means this string must be set before an insert. The
	''' setter itself still accepts Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D單一密碼", DbType:="NVarChar(16) NOT NULL", CanBeNull:=false)>  _
	Public Property D單一密碼() As String
		Get
			Return Me._D單一密碼
		End Get
		Set
			If (String.Equals(Me._D單一密碼, value) = false) Then
				Me.SendPropertyChanging
				Me._D單一密碼 = value
				Me.SendPropertyChanged("D單一密碼")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D密碼長度", DbType:="Int NOT NULL")>  _
	Public Property D密碼長度() As Integer
		Get
			Return Me._D密碼長度
		End Get
		Set
			' An Integer like the others. The setter places no relation between this value and the
			' length of D單一密碼.
			If ((Me._D密碼長度 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D密碼長度 = value
				Me.SendPropertyChanged("D密碼長度")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D密碼原則", DbType:="Bit NOT NULL")>  _
	Public Property D密碼原則() As Boolean
		Get
			Return Me._D密碼原則
		End Get
		Set
			If ((Me._D密碼原則 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D密碼原則 = value
				Me.SendPropertyChanged("D密碼原則")
			End If
		End Set
	End Property
	
	''' <summary>
	''' VB creates a hidden PropertyChangingEvent field for this event, and SendPropertyChanging
	''' tests that field.
	''' </summary>
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Every setter calls this method, and it is Overridable, so one override in a derived class
	''' sees the pre-change notice for every property. It raises nothing when no handler is
	''' attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Builds new args on each call with the exact name the setter passed. A renamed property needs
	''' its string in the setter updated too, or listeners get a name that matches no member.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
End Namespace
