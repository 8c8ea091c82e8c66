' Holds one two-column row of a LINQ to SQL query result; LINQ to SQL writes loaded values
' straight into the Storage fields, and each setter writes only when the value differs.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Namespace DC15 

    Public Class Lsp_Select產品異動編號結果

        Private _產品編號 As String

        Private _結餘數量 As System.Nullable(Of Integer)

        Public Sub New()
            MyBase.New
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me._產品編號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Int")>  _
        Public Property 結餘數量() As System.Nullable(Of Integer)
            Get
                Return Me._結餘數量
            End Get
            Set
                ' Nullable Equals: Nothing over Nothing is skipped and 0 over Nothing stores 0, so
                ' a NULL column and 0 stay distinct.
                If (Me._結餘數量.Equals(value) = false) Then
                    Me._結餘數量 = value
                End If
            End Set
        End Property
    End Class
End Namespace
