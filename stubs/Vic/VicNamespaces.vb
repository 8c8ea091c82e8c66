' Stand-in for the maker's library (Vic): modules that callers import but use nothing of, so their
' Imports lines resolve, plus the few helpers of VicLINQ / VIDDef that callers use.
Namespace Vic
    ''' <summary>Imported by callers, nothing used.</summary>
    Public Module VicTool
    End Module
    ''' <summary>LINQ helpers.</summary>
    Public Module VicLINQ
        ''' <summary>Aggregate … Into ToArray(x.Field): the selected values as an array.</summary>
        <System.Runtime.CompilerServices.Extension()>
        Public Function ToArray(Of T, TResult)(ByVal source As IEnumerable(Of T), ByVal selector As Func(Of T, TResult)) As TResult()
            Return source.Select(selector).ToArray()
        End Function
    End Module
    ''' <summary>Imported by callers, nothing used.</summary>
    Public Module VicControl
    End Module
    ''' <summary>Small data definitions.</summary>
    Public Module VIDDef
        ''' <summary>Key / value pair for lists and combo boxes; shows as its value.</summary>
        Public Class kq(Of TKey, TValue)
            Public Sub New(ByVal key As TKey, ByVal value As TValue)
                Me.Key = key
                Me.Value = value
            End Sub
            Public Property Key As TKey
            Public Property Value As TValue
            Public Overrides Function ToString() As String
                Return If(Value Is Nothing, "", Value.ToString())
            End Function
        End Class
    End Module
End Namespace
