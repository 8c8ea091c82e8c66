' Reads rows of the view POrder.VOW訂單製作量 through LINQ to SQL, one object per O2序號. No column is
' marked as primary key and no change events are raised, so the DataContext can query these
' objects but will not track or submit edits to them.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A3訂單
<Table(Name:="POrder.VOW訂單製作量")> _
Public Class VOW訂單製作量
    Private _O2序號 As Integer
    ''' <summary>
    ''' Nullable because the view column allows NULL; a row with no value reads as Nothing rather
    ''' than 0.
    ''' </summary>
    Private _製作數量 As Nullable(Of Integer)
    Private _損耗數量 As Nullable(Of Integer)
    Public Sub New()
    End Sub
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL")> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._O2序號 = value) _
                        = False) Then
                Me._O2序號 = value
            End If
        End Set
    End Property
    <Column(Storage:="_製作數量", DbType:="Int")> _
    Public Property 製作數量() As Nullable(Of Integer)
        Get
            Return Me._製作數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._製作數量.Equals(value) = false) Then
                Me._製作數量 = value
            End If
        End Set
    End Property
    <Column(Storage:="_損耗數量", DbType:="Int")> _
    Public Property 損耗數量() As Nullable(Of Integer)
        Get
            Return Me._損耗數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._損耗數量.Equals(value) = false) Then
                Me._損耗數量 = value
            End If
        End Set
    End Property
End Class
End Namespace
