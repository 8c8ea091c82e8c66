''' <summary>
''' Declares a public class with no members, so it adds no state or behavior of its own.
''' </summary>
Public Class A10系統23輸入文字Form
End Class
