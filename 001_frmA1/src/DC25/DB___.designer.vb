Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC25
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B3B估價紙張明細")>  _
Public Class B3B估價紙張明細
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _序 As Integer
	
	Private _B9B序號 As Integer
	
	Private _磅數 As String
	
	Private _紙別名稱 As String
	
	Private _來紙規格 As String
	
	Private _來紙尺寸 As String
	
	Private _張數 As Integer
	
	Private _捲筒 As Boolean
	
	Private _基重 As String
	
	Private _令重 As Decimal
	
	Private _價別 As Byte
	
	Private _總長米數 As Integer
	
	Private _總平方米 As Decimal
	
	Private _成本牌價1 As Decimal
	
	Private _成本牌價2 As Decimal
	
	Private _成本牌價3 As Decimal
	
	Private _參考牌價 As Decimal
	
	Private _實際牌價 As Decimal
	
	Private _折扣 As Integer
	
	Private _單位 As Byte
	
	Private _vB9B估價明細 As EntityRef(Of B9B估價明細)
	
	Public Sub New()
		MyBase.New
		Me._vB9B估價明細 = CType(Nothing,EntityRef(Of B9B估價明細))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序() As Integer
		Get
			Return Me._序
		End Get
		Set
			If ((Me._序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._序 = value
				Me.SendPropertyChanged("序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9B序號", DbType:="Int NOT NULL")>  _
	Public Property B9B序號() As Integer
		Get
			Return Me._B9B序號
		End Get
		Set
			If ((Me._B9B序號 = value)  _
						= false) Then
				If Me._vB9B估價明細.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._B9B序號 = value
				Me.SendPropertyChanged("B9B序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
	Public Property 磅數() As String
		Get
			Return Me._磅數
		End Get
		Set
			If (String.Equals(Me._磅數, value) = false) Then
				Me.SendPropertyChanging
				Me._磅數 = value
				Me.SendPropertyChanged("磅數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
	Public Property 紙別名稱() As String
		Get
			Return Me._紙別名稱
		End Get
		Set
			If (String.Equals(Me._紙別名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._紙別名稱 = value
				Me.SendPropertyChanged("紙別名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)")>  _
	Public Property 來紙規格() As String
		Get
			Return Me._來紙規格
		End Get
		Set
			If (String.Equals(Me._來紙規格, value) = false) Then
				Me.SendPropertyChanging
				Me._來紙規格 = value
				Me.SendPropertyChanged("來紙規格")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")>  _
	Public Property 來紙尺寸() As String
		Get
			Return Me._來紙尺寸
		End Get
		Set
			If (String.Equals(Me._來紙尺寸, value) = false) Then
				Me.SendPropertyChanging
				Me._來紙尺寸 = value
				Me.SendPropertyChanged("來紙尺寸")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")>  _
	Public Property 張數() As Integer
		Get
			Return Me._張數
		End Get
		Set
			If ((Me._張數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._張數 = value
				Me.SendPropertyChanged("張數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_捲筒", DbType:="Bit NOT NULL")>  _
	Public Property 捲筒() As Boolean
		Get
			Return Me._捲筒
		End Get
		Set
			If ((Me._捲筒 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._捲筒 = value
				Me.SendPropertyChanged("捲筒")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")>  _
	Public Property 基重() As String
		Get
			Return Me._基重
		End Get
		Set
			If (String.Equals(Me._基重, value) = false) Then
				Me.SendPropertyChanging
				Me._基重 = value
				Me.SendPropertyChanged("基重")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")>  _
	Public Property 令重() As Decimal
		Get
			Return Me._令重
		End Get
		Set
			If ((Me._令重 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._令重 = value
				Me.SendPropertyChanged("令重")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>  _
	Public Property 價別() As Byte
		Get
			Return Me._價別
		End Get
		Set
			If ((Me._價別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._價別 = value
				Me.SendPropertyChanged("價別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總長米數", DbType:="Int NOT NULL")>  _
	Public Property 總長米數() As Integer
		Get
			Return Me._總長米數
		End Get
		Set
			If ((Me._總長米數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._總長米數 = value
				Me.SendPropertyChanged("總長米數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL")>  _
	Public Property 總平方米() As Decimal
		Get
			Return Me._總平方米
		End Get
		Set
			If ((Me._總平方米 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._總平方米 = value
				Me.SendPropertyChanged("總平方米")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")>  _
	Public Property 成本牌價1() As Decimal
		Get
			Return Me._成本牌價1
		End Get
		Set
			If ((Me._成本牌價1 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本牌價1 = value
				Me.SendPropertyChanged("成本牌價1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")>  _
	Public Property 成本牌價2() As Decimal
		Get
			Return Me._成本牌價2
		End Get
		Set
			If ((Me._成本牌價2 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本牌價2 = value
				Me.SendPropertyChanged("成本牌價2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")>  _
	Public Property 成本牌價3() As Decimal
		Get
			Return Me._成本牌價3
		End Get
		Set
			If ((Me._成本牌價3 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本牌價3 = value
				Me.SendPropertyChanged("成本牌價3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考牌價", DbType:="SmallMoney NOT NULL")>  _
	Public Property 參考牌價() As Decimal
		Get
			Return Me._參考牌價
		End Get
		Set
			If ((Me._參考牌價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._參考牌價 = value
				Me.SendPropertyChanged("參考牌價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際牌價", DbType:="SmallMoney NOT NULL")>  _
	Public Property 實際牌價() As Decimal
		Get
			Return Me._實際牌價
		End Get
		Set
			If ((Me._實際牌價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._實際牌價 = value
				Me.SendPropertyChanged("實際牌價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣", DbType:="Int NOT NULL")>  _
	Public Property 折扣() As Integer
		Get
			Return Me._折扣
		End Get
		Set
			If ((Me._折扣 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._折扣 = value
				Me.SendPropertyChanged("折扣")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL")>  _
	Public Property 單位() As Byte
		Get
			Return Me._單位
		End Get
		Set
			If ((Me._單位 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._單位 = value
				Me.SendPropertyChanged("單位")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9B估價明細_B3B估價紙張明細", Storage:="_vB9B估價明細", ThisKey:="B9B序號", OtherKey:="序號", IsForeignKey:=true)>  _
	Public Property vB9B估價明細() As B9B估價明細
		Get
			Return Me._vB9B估價明細.Entity
		End Get
		Set
			Dim previousValue As B9B估價明細 = Me._vB9B估價明細.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._vB9B估價明細.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._vB9B估價明細.Entity = Nothing
					previousValue.dbB3B估價紙張明細 = Nothing
				End If
				Me._vB9B估價明細.Entity = value
				If (Not (value) Is Nothing) Then
					value.dbB3B估價紙張明細 = Me
					Me._B9B序號 = value.序號
				Else
					Me._B9B序號 = Nothing
				End If
				Me.SendPropertyChanged("vB9B估價明細")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B5B估價裝訂明細")>  _
Public Class B5B估價裝訂明細
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _序 As Integer
	
	Private _B9B序號 As Integer
	
	Private _裝訂方式 As String
	
	Private _裝訂紙類 As Byte
	
	Private _基本價 As Integer
	
	Private _台數 As Integer
	
	Private _單位 As String
	
	Private _開單數量 As Integer
	
	Private _vB9B估價明細 As EntityRef(Of B9B估價明細)
	
	Public Sub New()
		MyBase.New
		Me._vB9B估價明細 = CType(Nothing,EntityRef(Of B9B估價明細))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序() As Integer
		Get
			Return Me._序
		End Get
		Set
			If ((Me._序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._序 = value
				Me.SendPropertyChanged("序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9B序號", DbType:="Int NOT NULL")>  _
	Public Property B9B序號() As Integer
		Get
			Return Me._B9B序號
		End Get
		Set
			If ((Me._B9B序號 = value)  _
						= false) Then
				If Me._vB9B估價明細.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._B9B序號 = value
				Me.SendPropertyChanged("B9B序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)")>  _
	Public Property 裝訂方式() As String
		Get
			Return Me._裝訂方式
		End Get
		Set
			If (String.Equals(Me._裝訂方式, value) = false) Then
				Me.SendPropertyChanging
				Me._裝訂方式 = value
				Me.SendPropertyChanged("裝訂方式")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL")>  _
	Public Property 裝訂紙類() As Byte
		Get
			Return Me._裝訂紙類
		End Get
		Set
			If ((Me._裝訂紙類 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._裝訂紙類 = value
				Me.SendPropertyChanged("裝訂紙類")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
	Public Property 基本價() As Integer
		Get
			Return Me._基本價
		End Get
		Set
			If ((Me._基本價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._基本價 = value
				Me.SendPropertyChanged("基本價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台數", DbType:="Int NOT NULL")>  _
	Public Property 台數() As Integer
		Get
			Return Me._台數
		End Get
		Set
			If ((Me._台數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._台數 = value
				Me.SendPropertyChanged("台數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL")>  _
	Public Property 開單數量() As Integer
		Get
			Return Me._開單數量
		End Get
		Set
			If ((Me._開單數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._開單數量 = value
				Me.SendPropertyChanged("開單數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9B估價明細_B5B估價裝訂明細", Storage:="_vB9B估價明細", ThisKey:="B9B序號", OtherKey:="序號", IsForeignKey:=true)>  _
	Public Property vB9B估價明細() As B9B估價明細
		Get
			Return Me._vB9B估價明細.Entity
		End Get
		Set
			Dim previousValue As B9B估價明細 = Me._vB9B估價明細.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._vB9B估價明細.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._vB9B估價明細.Entity = Nothing
					previousValue.dbB5B估價裝訂明細 = Nothing
				End If
				Me._vB9B估價明細.Entity = value
				If (Not (value) Is Nothing) Then
					value.dbB5B估價裝訂明細 = Me
					Me._B9B序號 = value.序號
				Else
					Me._B9B序號 = Nothing
				End If
				Me.SendPropertyChanged("vB9B估價明細")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
	End Sub
End Class

End Namespace
