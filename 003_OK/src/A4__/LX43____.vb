' Maps each row of dbo.LX43產品庫存 to an object with a non-null integer column and a nullable integer
' column; setters write only when the value differs and raise no change notifications.
Imports System.Data.Linq.Mapping
Namespace A4工單
<Table(Name:="dbo.LX43產品庫存")> _
Public Class LX43產品庫存
	
	Private _X42序號 As Integer
	
	Private _庫存量 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
	Public Property X42序號() As Integer
		Get
			Return Me._X42序號
		End Get
		Set
			If ((Me._X42序號 = value)  _
						= false) Then
				Me._X42序號 = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_庫存量", DbType:="Int")> _
	Public Property 庫存量() As System.Nullable(Of Integer)
		Get
			Return Me._庫存量
		End Get
		Set
			If (Me._庫存量.Equals(value) = false) Then
				Me._庫存量 = value
			End If
		End Set
	End Property
End Class
End Namespace
