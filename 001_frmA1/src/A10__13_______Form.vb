''' <summary>
''' Lets the user choose an installed printer and enter four margins and a line height for one
''' report. The caller passes the current setting as one comma-separated string. Load fills the
''' combo box with a blank entry followed by every installed printer. It applies the incoming string
''' only when it splits into exactly six fields. Clicking save rebuilds the string in the same field
''' order and exposes it in v1印表機邊界.
''' </summary>
Public Class A10系統13設定印表機邊界Form : Inherits Vic.frm基底增修
    Sub New(ByVal ss報表名稱 As String, ByVal ss印表機邊界 As String)
        InitializeComponent()
        m_ss報表名稱 = ss報表名稱
        m_ss印表機邊界 = ss印表機邊界
    End Sub
    Private m_ss報表名稱 As String = ""
    Private m_ss印表機邊界 As String = ""
    Public v1印表機邊界 As String = ""

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on every load, so the caller reads an empty string unless save was clicked.
        v1印表機邊界 = ""
        v1標題文字 = String.Format("設定( {0} )專用 印表機", m_ss報表名稱)
        Me.VicCombo本機點陣印表機.vv標題文字 = Me.v1標題文字

        ' 取出印表機的名稱
        Dim pinstalledPrinters As System.Drawing.Printing.PrinterSettings.StringCollection = System.Drawing.Printing.PrinterSettings.InstalledPrinters
        Dim pd As New System.Drawing.Printing.PrintDocument
        With VicCombo本機點陣印表機.Items
            .Clear()
            ' The blank first entry lets the user choose no specific printer.
            .Add("")
            Dim i As Integer
            For i = 0 To pinstalledPrinters.Count - 1
                .Add(pinstalledPrinters(i))
            Next
        End With

        Dim s邊界() As String = m_ss印表機邊界.Split(","c)
        ' "P,1,2,3,4,5" gives six fields and fills every control; any other count, such as a
        ' printer name that contains a comma, leaves the controls at their defaults.
        If s邊界.Length = 6 Then
            VicCombo本機點陣印表機.Text = s邊界(0)
            Me.VicNumeric1左邊界.Value = CDec(s邊界(1))
            Me.VicNumeric2上邊界.Value = CDec(s邊界(2))
            Me.VicNumeric3右邊界.Value = CDec(s邊界(3))
            Me.VicNumeric4下邊界.Value = CDec(s邊界(4))
            Me.VicNumeric5行高度.Value = CDec(s邊界(5))
        End If
    End Sub

    Private Sub Form_v1儲存Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.v1儲存Click
        ' "#0.####" keeps up to four decimals and drops trailing zeros, so 1.50 becomes "1.5" and
        ' 0 stays "0".
        Me.v1印表機邊界 = VicCombo本機點陣印表機.Text & "," & _
        Me.VicNumeric1左邊界.Value.ToString("#0.####") & "," & _
        Me.VicNumeric2上邊界.Value.ToString("#0.####") & "," & _
        Me.VicNumeric3右邊界.Value.ToString("#0.####") & "," & _
        Me.VicNumeric4下邊界.Value.ToString("#0.####") & "," & _
        Me.VicNumeric5行高度.Value.ToString("#0.####")
    End Sub
End Class
