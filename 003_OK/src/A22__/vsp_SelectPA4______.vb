' Receives the result rows of vsp_SelectPA4等級價格 in a plain class mapped by ColumnAttribute alone,
' each column matched to the property of the same name. Each row pairs a non-null PP序號 and 數量 with
' three nullable Money amounts. LINQ to SQL fills the Storage fields directly, bypassing the
' setters. The setters write only when the value differs.
Namespace A22價目
''' <summary>
'''vsp_SelectPA4等級價格 結果
''' </summary>
''' <remarks>
''' </remarks>
Public Class vsp_SelectPA4等級價格結果

#Region " 元件成員 "

    Private _PP序號 As Integer
    Private _數量 As Integer
    Private _單價 As System.Nullable(Of Decimal)
    ''' <summary>
    ''' This 基本價 is a nullable Decimal over Money, unlike the Int 基本價 of LPA9轉發製程. Copying it into
    ''' that class needs a HasValue check and an explicit narrowing conversion.
    ''' </summary>
    Private _基本價 As System.Nullable(Of Decimal)
    Private _總基本價 As System.Nullable(Of Decimal)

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

    ''' <summary>
    ''' Int NOT NULL, so every row carries a number here. A new instance holds 0 until one is set.
    ''' </summary>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money")>
    Public Property 單價() As System.Nullable(Of Decimal)
        Get
            Return Me._單價
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Nullable Equals matches Nothing with Nothing. Going from 12.5 to Nothing differs, so
            ' the field is cleared.
            If (Me._單價.Equals(value) = False) Then
                Me._單價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Money")>
    Public Property 基本價() As System.Nullable(Of Decimal)
        Get
            Return Me._基本價
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._基本價.Equals(value) = False) Then
                Me._基本價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總基本價", DbType:="Money")>
    Public Property 總基本價() As System.Nullable(Of Decimal)
        Get
            Return Me._總基本價
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._總基本價.Equals(value) = False) Then
                Me._總基本價 = value
            End If
        End Set
    End Property

End Class
End Namespace
