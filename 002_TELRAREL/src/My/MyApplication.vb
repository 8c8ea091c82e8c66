Namespace My
    Partial Friend Class MyApplication
        ' The start: /簡體 opens the Simplified-Chinese screens, /崇源 the 崇源彩印 database; both off by default.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.TELRAREL.A11華山主程式Form(Me.CommandLineArgs.Contains("/簡體"), Me.CommandLineArgs.Contains("/崇源"))
        End Sub
    End Class
End Namespace
