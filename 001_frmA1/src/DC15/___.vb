Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Namespace DC15
    Partial Public Class 資料庫DataContext
        Inherits System.Data.Linq.DataContext

    End Class
End Namespace
