''' <summary>
''' Declares an empty public class that has no fields or methods here.
''' </summary>
Public Class A10系統99演色表Form

End Class
