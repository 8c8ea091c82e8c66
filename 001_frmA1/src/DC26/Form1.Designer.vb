Imports System.Data.SqlClient
Imports System.Drawing.Printing
Namespace DC26
Partial Class Form1
    Inherits System.Windows.Forms.Form

End Class
End Namespace
