''' <summary>
''' Holds eight Short date and time fields, year through milliseconds, as public members.
''' </summary>
Public Class Systemtime1
	Public wYear As Short
    Public wMonth As Short
    Public wDayOfWeek As Short
    Public wDay As Short
    Public wHour As Short
    Public wMinute As Short
    Public wSecond As Short
    Public wMilliseconds As Short
End Class
