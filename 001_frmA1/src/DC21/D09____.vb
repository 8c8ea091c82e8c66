' Adds a bindable read-only address to the partial 送貨方式 class by joining 縣市鄉鎮 and 送貨地址.
Imports Vic.VFunction

Namespace DC21
Partial Public Class D09送貨方式

    <ComponentModel.Bindable(True)> _
    Public ReadOnly Property 市鎮地址() As String
        Get
            Return IsNull(縣市鄉鎮, "") + IsNull(送貨地址, "")
        End Get
    End Property
End Class
End Namespace
