''' <summary>
''' Declares a public class with an empty body, adding no fields, methods or behavior here.
''' </summary>
Public Class A10系統24輸入伺服器Form

End Class
