' The fixed addresses the code used as settings, with values that point at this machine:
' 168.95.1.1 (internet probe ping), 203.0.113.10,8005 (the "I" edition's fixed SQL Server),
' ftp://203.0.113.10 (the 東莞 image FTP default).
Namespace My
    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public ReadOnly Property 網際網路測試主機() As String
            Get
                Return CType(Me("網際網路測試主機"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1,1433")>
        Public ReadOnly Property 固定伺服器() As String
            Get
                Return CType(Me("固定伺服器"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("ftp://127.0.0.1")>
        Public ReadOnly Property 東莞FTP圖庫主機() As String
            Get
                Return CType(Me("東莞FTP圖庫主機"), String)
            End Get
        End Property
    End Class
End Namespace
