Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DCSYSA1
	
	#Region "Entities"
	<Table(Name:="VPublic.系統參數")>  _
	Public Class 系統參數
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _A公司代號 As String
		
		Private _A公司名稱 As String
		
		Private _A公司電話 As String
		
		Private _A傳真電話 As String
		
		Private _A郵遞區號 As String
		
		Private _A公司地址 As String
		
		Private _A電子信箱 As String
		
		Private _A公司網址 As String
		
		Private _B尺寸單位 As Integer
		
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
		
		Private _C續放比率 As Decimal
		
		Private _C捨個位數 As Boolean
		
		Private _C午休時間 As System.TimeSpan
		
		Private _C午休結束 As System.TimeSpan
		
		Private _D啟用權限 As Integer
		
		Private _D隱藏功能 As Boolean
		
		Private _D單一密碼 As String
		
		Private _D密碼長度 As Integer
		
		Private _D密碼原則 As Boolean
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司代號", DbType:="VarChar(8)")>  _
		Public Property A公司代號() As String
			Get
				Return Me._A公司代號
			End Get
			Set
				If (String.Equals(Me._A公司代號, value) = false) Then
					Me.SendPropertyChanging
					Me._A公司代號 = value
					Me.SendPropertyChanged("A公司代號")
				End If
			End Set
		End Property
		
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A郵遞區號", DbType:="VarChar(6)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A公司地址", DbType:="NVarChar(60)")>  _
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
				If ((Me._B尺寸單位 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._B尺寸單位 = value
					Me.SendPropertyChanged("B尺寸單位")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B營業稅率", DbType:="Decimal(4,2) NOT NULL")>  _
		Public Property B營業稅率() As Decimal
			Get
				Return Me._B營業稅率
			End Get
			Set
				If ((Me._B營業稅率 = value)  _
							= false) Then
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C午休時間", DbType:="Time NOT NULL")>  _
		Public Property C午休時間() As System.TimeSpan
			Get
				Return Me._C午休時間
			End Get
			Set
				If ((Me._C午休時間 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._C午休時間 = value
					Me.SendPropertyChanged("C午休時間")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C午休結束", DbType:="Time NOT NULL")>  _
		Public Property C午休結束() As System.TimeSpan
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D單一密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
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
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging() 
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	#End Region
End Namespace
