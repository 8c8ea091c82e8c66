' Defines a LINQ to SQL data context that is built from a connection string.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Namespace DC15
    Partial Public Class 資料庫DataContext
        Inherits System.Data.Linq.DataContext

        ''' <summary>
        ''' The base DataContext constructor receives the connection string unchanged.
        ''' </summary>
        Public Sub New(ByVal connection As String)
            MyBase.New(connection)
        End Sub
    End Class
End Namespace
