Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC612
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X42產品配方")>  _
Public Class X42產品配方
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private _序 As Integer
	
	Private _X42序號A As Integer
	
	Private _X42序號B As Integer
	
	Private _順序 As Integer
	
	Private _對應數量 As String
	
	Private _損耗至少 As Integer
	
	Private _損耗大於 As Integer
	
	Private _損耗比率 As String
	
	Private _工單組別 As Integer
	
	Private _成本單價 As Single
	
	Private _組裝關聯 As String
	
	Private _客戶料號 As String
	
	Private _出貨 As Boolean
	
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Public Sub New()
		MyBase.New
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號A", DbType:="Int NOT NULL")>  _
	Public Property X42序號A() As Integer
		Get
			Return Me._X42序號A
		End Get
		Set
			If ((Me._X42序號A = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._X42序號A = value
				Me.SendPropertyChanged("X42序號A")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>  _
	Public Property X42序號B() As Integer
		Get
			Return Me._X42序號B
		End Get
		Set
			If ((Me._X42序號B = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._X42序號B = value
				Me.SendPropertyChanged("X42序號B")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
	Public Property 順序() As Integer
		Get
			Return Me._順序
		End Get
		Set
			If ((Me._順序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._順序 = value
				Me.SendPropertyChanged("順序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應數量", DbType:="VarChar(10)")>  _
	Public Property 對應數量() As String
		Get
			Return Me._對應數量
		End Get
		Set
			If (String.Equals(Me._對應數量, value) = false) Then
				Me.SendPropertyChanging
				Me._對應數量 = value
				Me.SendPropertyChanged("對應數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗至少", DbType:="Int NOT NULL")>  _
	Public Property 損耗至少() As Integer
		Get
			Return Me._損耗至少
		End Get
		Set
			If ((Me._損耗至少 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._損耗至少 = value
				Me.SendPropertyChanged("損耗至少")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗大於", DbType:="Int NOT NULL")>  _
	Public Property 損耗大於() As Integer
		Get
			Return Me._損耗大於
		End Get
		Set
			If ((Me._損耗大於 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._損耗大於 = value
				Me.SendPropertyChanged("損耗大於")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗比率", DbType:="VarChar(10)")>  _
	Public Property 損耗比率() As String
		Get
			Return Me._損耗比率
		End Get
		Set
			If (String.Equals(Me._損耗比率, value) = false) Then
				Me.SendPropertyChanging
				Me._損耗比率 = value
				Me.SendPropertyChanged("損耗比率")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
	Public Property 工單組別() As Integer
		Get
			Return Me._工單組別
		End Get
		Set
			If ((Me._工單組別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._工單組別 = value
				Me.SendPropertyChanged("工單組別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")>  _
	Public Property 成本單價() As Single
		Get
			Return Me._成本單價
		End Get
		Set
			If ((Me._成本單價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本單價 = value
				Me.SendPropertyChanged("成本單價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組裝關聯", DbType:="NVarChar(200)")>  _
	Public Property 組裝關聯() As String
		Get
			Return Me._組裝關聯
		End Get
		Set
			If (String.Equals(Me._組裝關聯, value) = false) Then
				Me.SendPropertyChanging
				Me._組裝關聯 = value
				Me.SendPropertyChanged("組裝關聯")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")>  _
	Public Property 客戶料號() As String
		Get
			Return Me._客戶料號
		End Get
		Set
			If (String.Equals(Me._客戶料號, value) = false) Then
				Me.SendPropertyChanging
				Me._客戶料號 = value
				Me.SendPropertyChanged("客戶料號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨", DbType:="Bit NOT NULL")>  _
	Public Property 出貨() As Boolean
		Get
			Return Me._出貨
		End Get
		Set
			If ((Me._出貨 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._出貨 = value
				Me.SendPropertyChanged("出貨")
			End If
		End Set
	End Property
	
    Protected Overridable Sub SendPropertyChanging() 
        If ((Not (Me.PropertyChangingEvent)  Is  Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
	
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String) 
        If ((Not (Me.PropertyChangedEvent)  Is  Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
