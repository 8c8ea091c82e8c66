' Adds unmapped, bindable members to X01人事資料: an in-memory selection flag and a read-only
' company-and-department label.
Namespace DC51
	
	Partial Public Class X01人事資料
		Private m_選 As Boolean = False
		<Global.System.ComponentModel.BindableAttribute(True)> _
		Public Property 選() As Boolean
			Get
				Return m_選
			End Get
			Set(ByVal value As Boolean)
				m_選 = value
			End Set
		End Property
		
		<Global.System.ComponentModel.BindableAttribute(True)> _
		Public ReadOnly Property 公司部門S() As String
			Get
				' With no 部門, the label is an empty string.
				If Me.部門.HasValue Then
					Return vX92公司部門.vX91公司資料.簡稱 & " " & Me.vX92公司部門.部門
				Else
					Return String.Empty
				End If
			End Get
		End Property		
		
	End Class
	
End Namespace
