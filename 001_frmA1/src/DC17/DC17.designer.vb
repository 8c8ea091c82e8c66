Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC17
	<Table(Name:="Gra.PP展開PA3")>  _
	Public Class PP展開PA3
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _PA3序號 As Integer
		
		Private _P1PP As Integer
		
		Private _P2PP As Integer
		
		Private _PP序號 As Integer
		
		Private _合圖雕 As Byte
		
		Private _分類1 As String
		
		Private _分類2 As String
		
		Private _分類3 As String
		
		Private _階層數 As System.Nullable(Of Short)
		
		Private _啟用日期 As System.Nullable(Of Date)
		
		Private _數量 As System.Nullable(Of Decimal)
		
		Private _P01 As System.Nullable(Of Decimal)
		
		Private _P02 As System.Nullable(Of Decimal)
		
		Private _P03 As System.Nullable(Of Decimal)
		
		Private _P04 As System.Nullable(Of Decimal)
		
		Private _P05 As System.Nullable(Of Decimal)
		
		Private _P06 As System.Nullable(Of Decimal)
		
		Private _P07 As System.Nullable(Of Decimal)
		
		Private _P08 As System.Nullable(Of Decimal)
		
		Private _P09 As System.Nullable(Of Decimal)
		
		Private _P10 As System.Nullable(Of Decimal)
		
		Private _P11 As System.Nullable(Of Decimal)
		
		Private _P12 As System.Nullable(Of Decimal)
		
		Private _P13 As System.Nullable(Of Decimal)
		
		Private _P14 As System.Nullable(Of Decimal)
		
		Private _P15 As System.Nullable(Of Decimal)
		
		Private _B101 As System.Nullable(Of Decimal)
		
		Private _B102 As System.Nullable(Of Decimal)
		
		Private _B103 As System.Nullable(Of Decimal)
		
		Private _B104 As System.Nullable(Of Decimal)
		
		Private _B105 As System.Nullable(Of Decimal)
		
		Private _B106 As System.Nullable(Of Decimal)
		
		Private _B107 As System.Nullable(Of Decimal)
		
		Private _B108 As System.Nullable(Of Decimal)
		
		Private _B109 As System.Nullable(Of Decimal)
		
		Private _B110 As System.Nullable(Of Decimal)
		
		Private _B111 As System.Nullable(Of Decimal)
		
		Private _B112 As System.Nullable(Of Decimal)
		
		Private _B113 As System.Nullable(Of Decimal)
		
		Private _B114 As System.Nullable(Of Decimal)
		
		Private _B115 As System.Nullable(Of Decimal)
		
		Private _廠商代號 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PA3序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property PA3序號() As Integer
			Get
				Return Me._PA3序號
			End Get
			Set
				If ((Me._PA3序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._PA3序號 = value
					Me.SendPropertyChanged("PA3序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P1PP", DbType:="Int NOT NULL")>  _
		Public Property P1PP() As Integer
			Get
				Return Me._P1PP
			End Get
			Set
				If ((Me._P1PP = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._P1PP = value
					Me.SendPropertyChanged("P1PP")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P2PP", DbType:="Int NOT NULL")>  _
		Public Property P2PP() As Integer
			Get
				Return Me._P2PP
			End Get
			Set
				If ((Me._P2PP = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._P2PP = value
					Me.SendPropertyChanged("P2PP")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>  _
		Public Property PP序號() As Integer
			Get
				Return Me._PP序號
			End Get
			Set
				If ((Me._PP序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._PP序號 = value
					Me.SendPropertyChanged("PP序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")>  _
		Public Property 合圖雕() As Byte
			Get
				Return Me._合圖雕
			End Get
			Set
				If ((Me._合圖雕 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._合圖雕 = value
					Me.SendPropertyChanged("合圖雕")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類1", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 分類1() As String
			Get
				Return Me._分類1
			End Get
			Set
				If (String.Equals(Me._分類1, value) = false) Then
					Me.SendPropertyChanging
					Me._分類1 = value
					Me.SendPropertyChanged("分類1")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(100)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類3", DbType:="NVarChar(100)")>  _
		Public Property 分類3() As String
			Get
				Return Me._分類3
			End Get
			Set
				If (String.Equals(Me._分類3, value) = false) Then
					Me.SendPropertyChanging
					Me._分類3 = value
					Me.SendPropertyChanged("分類3")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_階層數", DbType:="SmallInt")>  _
		Public Property 階層數() As System.Nullable(Of Short)
			Get
				Return Me._階層數
			End Get
			Set
				If (Me._階層數.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._階層數 = value
					Me.SendPropertyChanged("階層數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用日期", DbType:="Date")>  _
		Public Property 啟用日期() As System.Nullable(Of Date)
			Get
				Return Me._啟用日期
			End Get
			Set
				If (Me._啟用日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._啟用日期 = value
					Me.SendPropertyChanged("啟用日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Money")>  _
		Public Property 數量() As System.Nullable(Of Decimal)
			Get
				Return Me._數量
			End Get
			Set
				If (Me._數量.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._數量 = value
					Me.SendPropertyChanged("數量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P01", DbType:="Money")>  _
		Public Property P01() As System.Nullable(Of Decimal)
			Get
				Return Me._P01
			End Get
			Set
				If (Me._P01.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P01 = value
					Me.SendPropertyChanged("P01")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P02", DbType:="Money")>  _
		Public Property P02() As System.Nullable(Of Decimal)
			Get
				Return Me._P02
			End Get
			Set
				If (Me._P02.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P02 = value
					Me.SendPropertyChanged("P02")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P03", DbType:="Money")>  _
		Public Property P03() As System.Nullable(Of Decimal)
			Get
				Return Me._P03
			End Get
			Set
				If (Me._P03.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P03 = value
					Me.SendPropertyChanged("P03")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P04", DbType:="Money")>  _
		Public Property P04() As System.Nullable(Of Decimal)
			Get
				Return Me._P04
			End Get
			Set
				If (Me._P04.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P04 = value
					Me.SendPropertyChanged("P04")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P05", DbType:="Money")>  _
		Public Property P05() As System.Nullable(Of Decimal)
			Get
				Return Me._P05
			End Get
			Set
				If (Me._P05.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P05 = value
					Me.SendPropertyChanged("P05")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P06", DbType:="Money")>  _
		Public Property P06() As System.Nullable(Of Decimal)
			Get
				Return Me._P06
			End Get
			Set
				If (Me._P06.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P06 = value
					Me.SendPropertyChanged("P06")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P07", DbType:="Money")>  _
		Public Property P07() As System.Nullable(Of Decimal)
			Get
				Return Me._P07
			End Get
			Set
				If (Me._P07.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P07 = value
					Me.SendPropertyChanged("P07")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P08", DbType:="Money")>  _
		Public Property P08() As System.Nullable(Of Decimal)
			Get
				Return Me._P08
			End Get
			Set
				If (Me._P08.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P08 = value
					Me.SendPropertyChanged("P08")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P09", DbType:="Money")>  _
		Public Property P09() As System.Nullable(Of Decimal)
			Get
				Return Me._P09
			End Get
			Set
				If (Me._P09.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P09 = value
					Me.SendPropertyChanged("P09")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P10", DbType:="Money")>  _
		Public Property P10() As System.Nullable(Of Decimal)
			Get
				Return Me._P10
			End Get
			Set
				If (Me._P10.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P10 = value
					Me.SendPropertyChanged("P10")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P11", DbType:="Money")>  _
		Public Property P11() As System.Nullable(Of Decimal)
			Get
				Return Me._P11
			End Get
			Set
				If (Me._P11.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P11 = value
					Me.SendPropertyChanged("P11")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P12", DbType:="Money")>  _
		Public Property P12() As System.Nullable(Of Decimal)
			Get
				Return Me._P12
			End Get
			Set
				If (Me._P12.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P12 = value
					Me.SendPropertyChanged("P12")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P13", DbType:="Money")>  _
		Public Property P13() As System.Nullable(Of Decimal)
			Get
				Return Me._P13
			End Get
			Set
				If (Me._P13.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P13 = value
					Me.SendPropertyChanged("P13")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P14", DbType:="Money")>  _
		Public Property P14() As System.Nullable(Of Decimal)
			Get
				Return Me._P14
			End Get
			Set
				If (Me._P14.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P14 = value
					Me.SendPropertyChanged("P14")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P15", DbType:="Money")>  _
		Public Property P15() As System.Nullable(Of Decimal)
			Get
				Return Me._P15
			End Get
			Set
				If (Me._P15.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._P15 = value
					Me.SendPropertyChanged("P15")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B101", DbType:="Money")>  _
		Public Property B101() As System.Nullable(Of Decimal)
			Get
				Return Me._B101
			End Get
			Set
				If (Me._B101.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B101 = value
					Me.SendPropertyChanged("B101")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B102", DbType:="Money")>  _
		Public Property B102() As System.Nullable(Of Decimal)
			Get
				Return Me._B102
			End Get
			Set
				If (Me._B102.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B102 = value
					Me.SendPropertyChanged("B102")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B103", DbType:="Money")>  _
		Public Property B103() As System.Nullable(Of Decimal)
			Get
				Return Me._B103
			End Get
			Set
				If (Me._B103.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B103 = value
					Me.SendPropertyChanged("B103")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B104", DbType:="Money")>  _
		Public Property B104() As System.Nullable(Of Decimal)
			Get
				Return Me._B104
			End Get
			Set
				If (Me._B104.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B104 = value
					Me.SendPropertyChanged("B104")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B105", DbType:="Money")>  _
		Public Property B105() As System.Nullable(Of Decimal)
			Get
				Return Me._B105
			End Get
			Set
				If (Me._B105.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B105 = value
					Me.SendPropertyChanged("B105")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B106", DbType:="Money")>  _
		Public Property B106() As System.Nullable(Of Decimal)
			Get
				Return Me._B106
			End Get
			Set
				If (Me._B106.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B106 = value
					Me.SendPropertyChanged("B106")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B107", DbType:="Money")>  _
		Public Property B107() As System.Nullable(Of Decimal)
			Get
				Return Me._B107
			End Get
			Set
				If (Me._B107.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B107 = value
					Me.SendPropertyChanged("B107")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B108", DbType:="Money")>  _
		Public Property B108() As System.Nullable(Of Decimal)
			Get
				Return Me._B108
			End Get
			Set
				If (Me._B108.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B108 = value
					Me.SendPropertyChanged("B108")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B109", DbType:="Money")>  _
		Public Property B109() As System.Nullable(Of Decimal)
			Get
				Return Me._B109
			End Get
			Set
				If (Me._B109.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B109 = value
					Me.SendPropertyChanged("B109")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B110", DbType:="Money")>  _
		Public Property B110() As System.Nullable(Of Decimal)
			Get
				Return Me._B110
			End Get
			Set
				If (Me._B110.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B110 = value
					Me.SendPropertyChanged("B110")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B111", DbType:="Money")>  _
		Public Property B111() As System.Nullable(Of Decimal)
			Get
				Return Me._B111
			End Get
			Set
				If (Me._B111.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B111 = value
					Me.SendPropertyChanged("B111")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B112", DbType:="Money")>  _
		Public Property B112() As System.Nullable(Of Decimal)
			Get
				Return Me._B112
			End Get
			Set
				If (Me._B112.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B112 = value
					Me.SendPropertyChanged("B112")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B113", DbType:="Money")>  _
		Public Property B113() As System.Nullable(Of Decimal)
			Get
				Return Me._B113
			End Get
			Set
				If (Me._B113.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B113 = value
					Me.SendPropertyChanged("B113")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B114", DbType:="Money")>  _
		Public Property B114() As System.Nullable(Of Decimal)
			Get
				Return Me._B114
			End Get
			Set
				If (Me._B114.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B114 = value
					Me.SendPropertyChanged("B114")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B115", DbType:="Money")>  _
		Public Property B115() As System.Nullable(Of Decimal)
			Get
				Return Me._B115
			End Get
			Set
				If (Me._B115.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._B115 = value
					Me.SendPropertyChanged("B115")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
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
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
