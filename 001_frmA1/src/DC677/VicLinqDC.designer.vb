Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC677
	
	<Table(Name:="East.D47現場排程")>  _
	Partial Public Class D47現場排程
		Implements INotifyPropertyChanging, INotifyPropertyChanged
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

		Public Sub New()
			MyBase.New
		End Sub

		Private _序 As Integer

		Private _班別 As String

		Private _廠商代號 As String

		Private _日期 As Date

		Private _順序 As Integer

		Private _目前 As Byte

		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		<Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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

		<Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 班別() As String
			Get
				Return Me._班別
			End Get
			Set
				If (String.Equals(Me._班別, value) = false) Then
                    Me.SendPropertyChanging
					Me._班別 = value
                    Me.SendPropertyChanged("班別")
				End If
			End Set
		End Property

		<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

		<Column(Storage:="_日期", DbType:="Date NOT NULL")>  _
		Public Property 日期() As Date
			Get
				Return Me._日期
			End Get
			Set
				If ((Me._日期 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._日期 = value
                    Me.SendPropertyChanged("日期")
				End If
			End Set
		End Property

		<Column(Storage:="_順序", DbType:="Int NOT NULL")>  _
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

		<Column(Storage:="_目前", DbType:="TinyInt NOT NULL")>  _
		Public Property 目前() As Byte
			Get
				Return Me._目前
			End Get
			Set
				If ((Me._目前 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._目前 = value
                    Me.SendPropertyChanged("目前")
				End If
			End Set
		End Property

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
	
	<Table(Name:="East.D48現場班別")>  _
	Partial Public Class D48現場班別
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)


        Public Sub New()
			MyBase.New
		End Sub

		Private _序 As Integer

		Private _製程名稱 As String

		Private _廠商代號 As String

		Private _班別 As String

		Private _上班時間 As Date

		Private _下班時間 As System.Nullable(Of Date)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		<Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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

		<Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
					Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property

		<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

		<Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 班別() As String
			Get
				Return Me._班別
			End Get
			Set
				If (String.Equals(Me._班別, value) = false) Then
                    Me.SendPropertyChanging
					Me._班別 = value
                    Me.SendPropertyChanged("班別")
				End If
			End Set
		End Property

		<Column(Storage:="_上班時間", DbType:="SmallDateTime NOT NULL")>  _
		Public Property 上班時間() As Date
			Get
				Return Me._上班時間
			End Get
			Set
				If ((Me._上班時間 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._上班時間 = value
                    Me.SendPropertyChanged("上班時間")
				End If
			End Set
		End Property

		<Column(Storage:="_下班時間", DbType:="SmallDateTime")>  _
		Public Property 下班時間() As System.Nullable(Of Date)
			Get
				Return Me._下班時間
			End Get
			Set
				If (Me._下班時間.Equals(value) = false) Then
                    Me.SendPropertyChanging
					Me._下班時間 = value
                    Me.SendPropertyChanged("下班時間")
				End If
			End Set
		End Property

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
	
	<Table(Name:="East.Tb29已排未完滾班")>  _
	Partial Public Class Tb29已排未完滾班
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)


        Public Sub New()
			MyBase.New
		End Sub

		Private _D47序號 As Integer

		Private _D39序號 As Integer

		Private _日期 As Date

		Private _製程名稱 As String

		Private _班別 As String

		Private _廠商代號 As String

		Private _順序 As Integer

		Private _目前 As Byte

		Private _工單編號 As String

		Private _工單組別 As Integer

		Private _進度 As Byte

		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		<Column(Storage:="_D47序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property D47序號() As Integer
			Get
				Return Me._D47序號
			End Get
			Set
				If ((Me._D47序號 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
				End If
			End Set
		End Property

		<Column(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
		Public Property D39序號() As Integer
			Get
				Return Me._D39序號
			End Get
			Set
				If ((Me._D39序號 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
				End If
			End Set
		End Property

		<Column(Storage:="_日期", DbType:="Date NOT NULL")>  _
		Public Property 日期() As Date
			Get
				Return Me._日期
			End Get
			Set
				If ((Me._日期 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._日期 = value
                    Me.SendPropertyChanged("日期")
				End If
			End Set
		End Property

		<Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
					Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property

		<Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 班別() As String
			Get
				Return Me._班別
			End Get
			Set
				If (String.Equals(Me._班別, value) = false) Then
                    Me.SendPropertyChanging
					Me._班別 = value
                    Me.SendPropertyChanged("班別")
				End If
			End Set
		End Property

		<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

		<Column(Storage:="_順序", DbType:="Int NOT NULL")>  _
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

		<Column(Storage:="_目前", DbType:="TinyInt NOT NULL")>  _
		Public Property 目前() As Byte
			Get
				Return Me._目前
			End Get
			Set
				If ((Me._目前 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._目前 = value
                    Me.SendPropertyChanged("目前")
				End If
			End Set
		End Property

		<Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 工單編號() As String
			Get
				Return Me._工單編號
			End Get
			Set
				If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
					Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
				End If
			End Set
		End Property

		<Column(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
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

		<Column(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
		Public Property 進度() As Byte
			Get
				Return Me._進度
			End Get
			Set
				If ((Me._進度 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._進度 = value
                    Me.SendPropertyChanged("進度")
				End If
			End Set
		End Property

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
End Namespace
