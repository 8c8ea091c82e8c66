' Maps rows of dbo.X03職務群組 as LINQ to SQL objects with a byte, an integer link and an ordering
' number. None of the columns is a primary key, so a DataContext returns these rows from queries
' but will not insert, update or delete them. The setters only copy values and notify no one.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC23
<Table(Name:="dbo.X03職務群組")> _
Public Class X03職務群組
    Private _職務 As Byte

    Private _人事序號 As Integer

    Private _順序 As Integer

    ''' <summary>
    ''' Byte matches TinyInt, which bounds 職務 to 0 through 255.
    ''' </summary>
    <Column(Storage:="_職務", DbType:="TinyInt NOT NULL")> _
    Public Property 職務() As Byte
        Get
            Return Me._職務
        End Get
        Set(ByVal value As Byte)
            If ((Me._職務 = value) _
                        = False) Then
                Me._職務 = value
            End If
        End Set
    End Property

    <Column(Storage:="_人事序號", DbType:="Int NOT NULL")> _
    Public Property 人事序號() As Integer
        Get
            Return Me._人事序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._人事序號 = value) _
                        = False) Then
                Me._人事序號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me._順序 = value
            End If
        End Set
    End Property
End Class
End Namespace
