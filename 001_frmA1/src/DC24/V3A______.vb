' Maps rows of dbo.V3A紙張牌價廠商 to a LINQ to SQL entity keyed by 紙張序號 alone, carrying 磅數, 紙別名稱 and
' 廠商代號. It declares no associations, so each setter is a plain compare, PropertyChanging, write,
' PropertyChanged sequence with no foreign-key guard.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace DC24
<Table(Name:="dbo.V3A紙張牌價廠商")> _
Public Class V3A紙張牌價廠商
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared args object serves every PropertyChanging raise, because no property name is
	''' passed.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _紙張序號 As Integer
	
	Private _磅數 As String
	
	Private _紙別名稱 As String
	
	Private _廠商代號 As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Only 紙張序號 is marked as primary key, so LINQ to SQL identifies each object by it alone; 廠商代號
	''' is not part of that identity.
	''' </summary>
	<Column(Storage:="_紙張序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property 紙張序號() As Integer
		Get
			Return Me._紙張序號
		End Get
		Set
			If ((Me._紙張序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._紙張序號 = value
				Me.SendPropertyChanged("紙張序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_磅數", DbType:="NVarChar(8)")>  _
	Public Property 磅數() As String
		Get
			Return Me._磅數
		End Get
		Set
			' 磅數 and 紙別名稱 map to nullable columns, so Nothing is valid here, and String.Equals
			' treats two Nothing values as equal, raising no events.
			If (String.Equals(Me._磅數, value) = false) Then
				Me.SendPropertyChanging
				Me._磅數 = value
				Me.SendPropertyChanged("磅數")
			End If
		End Set
	End Property
	
	<Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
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
	
	<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			' Ordinal comparison: a change of letter case alone still raises both events. The
			' VarChar(8) limit is not checked here.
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
		' Nothing is raised when no handler is subscribed.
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
