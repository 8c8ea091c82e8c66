Imports System.Data.Linq

Namespace A13廠商
Partial Public Class X21廠商資料

End Class
Partial Public Class X23廠商帳務

End Class
End Namespace
