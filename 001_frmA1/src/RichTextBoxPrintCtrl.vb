Imports System.Drawing.Printing

''' <summary>
''' RichTextBox that prints a range of its text onto a page (A10系統21錯誤訊息Form). Print draws the
''' characters from charFrom that fit the page's margin bounds and returns the index of the first
''' character left for the next page. Drawn with e.Graphics (no Win32 EM_FORMATRANGE under Mono).
''' </summary>
Public Class RichTextBoxPrintCtrl
    Inherits RichTextBox

    Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
        Dim s As String = Me.Text.Substring(charFrom, Math.Min(charTo, Me.TextLength) - charFrom)
        Dim fitted, lines As Integer
        Using fmt As New StringFormat()
            e.Graphics.MeasureString(s, Me.Font, New SizeF(e.MarginBounds.Width, e.MarginBounds.Height), fmt, fitted, lines)
            e.Graphics.DrawString(s.Substring(0, fitted), Me.Font, Brushes.Black, e.MarginBounds, fmt)
        End Using
        Return charFrom + fitted
    End Function
End Class
