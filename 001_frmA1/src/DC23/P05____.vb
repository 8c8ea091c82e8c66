' Maps rows of PWork.P05班別業績 as plain LINQ to SQL objects with an integer link, a start date and a
' decimal factor. There is no primary key column and no change events. A DataContext can query
' these rows, but it refuses inserts, updates and deletes through this class.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC23
<Table(Name:="PWork.P05班別業績")> _
Public Class P05班別業績
    Private _班別序號 As Integer

    Private _起始日期 As Date

    Private _係數 As Decimal

    <Column(Storage:="_班別序號", DbType:="Int NOT NULL")> _
    Public Property 班別序號() As Integer
        Get
            Return Me._班別序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._班別序號 = value) _
                        = False) Then
                Me._班別序號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_起始日期", DbType:="SmallDateTime NOT NULL")> _
    Public Property 起始日期() As Date
        Get
            Return Me._起始日期
        End Get
        Set(ByVal value As Date)
            If ((Me._起始日期 = value) _
                      = False) Then
                Me._起始日期 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds two places after the point, so values go up to 999.99.
    ''' </summary>
    <Column(Storage:="_係數", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 係數() As Decimal
        Get
            Return Me._係數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._係數 = value) _
                        = False) Then
                Me._係數 = value
            End If
        End Set
    End Property
End Class
End Namespace
