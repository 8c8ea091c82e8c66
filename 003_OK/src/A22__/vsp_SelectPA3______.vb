' Receives the result rows of vsp_SelectPA3等級價格 in a plain class without a TableAttribute, so only
' the ColumnAttribute on each property maps it, by property name. LINQ to SQL writes the Storage
' fields directly. The compare-then-assign setters matter only when code assigns values itself.
Namespace A22價目
''' <summary>
'''vsp_SelectPA3等級價格 結果
''' </summary>
''' <remarks>
''' </remarks>
Public Class vsp_SelectPA3等級價格結果

#Region " 元件成員 "

    Private _PP序號 As Integer
    Private _數量 As Integer
    ''' <summary>
    ''' 價格1 and 價格2 are nullable because their Money columns allow NULL. Money carries four decimal
    ''' places, and Decimal holds them exactly.
    ''' </summary>
    Private _價格1 As System.Nullable(Of Decimal)
    Private _價格2 As System.Nullable(Of Decimal)

#End Region

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(value As Integer)
            If ((Me._PP序號 = value) = False) Then
                Me._PP序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(value As Integer)
            If ((Me._數量 = value) = False) Then
                Me._數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格1", DbType:="Money")>
    Public Property 價格1() As System.Nullable(Of Decimal)
        Get
            Return Me._價格1
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Nothing equals Nothing here, so only a move between empty and a value, or between
            ' two different values, is written.
            If (Me._價格1.Equals(value) = False) Then
                Me._價格1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格2", DbType:="Money")>
    Public Property 價格2() As System.Nullable(Of Decimal)
        Get
            Return Me._價格2
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._價格2.Equals(value) = False) Then
                Me._價格2 = value
            End If
        End Set
    End Property

End Class
End Namespace
