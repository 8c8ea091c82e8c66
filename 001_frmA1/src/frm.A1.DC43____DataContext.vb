Option Explicit On '2010/05/05
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Partial Public Class DC43銀行帳務DataContext

End Class
