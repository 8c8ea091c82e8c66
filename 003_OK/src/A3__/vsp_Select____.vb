' Two plain result-row classes that LINQ to SQL fills, one object per returned row. Each holds
' three columns: a required varchar(8) key and two nullable Int amounts. Beyond holding values
' they have no behavior, and the empty constructors let the mapper create instances before filling
' them.
Namespace A3訂單
Public Class vsp_Select前期未收結果
    Private _客戶代號 As String

    Private _前期未收 As System.Nullable(Of Integer)

    Private _預收餘額 As System.Nullable(Of Integer)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Storage names the backing field, so LINQ to SQL writes loaded values straight into _客戶代號 and
    ''' this setter does not run while rows are read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares by value and accepts Nothing on either side
            ' without throwing.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前期未收", DbType:="Int")>
    Public Property 前期未收() As System.Nullable(Of Integer)
        Get
            Return Me._前期未收
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' A database NULL arrives as an empty Nullable; Equals treats two empty values as
            ' equal but an empty value as unequal to 0, so Nothing and 0 stay distinct.
            If (Me._前期未收.Equals(value) = False) Then
                Me._前期未收 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預收餘額", DbType:="Int")>
    Public Property 預收餘額() As System.Nullable(Of Integer)
        Get
            Return Me._預收餘額
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._預收餘額.Equals(value) = False) Then
                Me._預收餘額 = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Shares the key and first amount column with the class above; only the third column differs.
''' </summary>
Public Class vsp_Select現金未收結果

    Private _客戶代號 As String

    Private _前期未收 As System.Nullable(Of Integer)

    Private _前期溢繳 As System.Nullable(Of Integer)

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前期未收", DbType:="Int")>
    Public Property 前期未收() As System.Nullable(Of Integer)
        Get
            Return Me._前期未收
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._前期未收.Equals(value) = False) Then
                Me._前期未收 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前期溢繳", DbType:="Int")>
    Public Property 前期溢繳() As System.Nullable(Of Integer)
        Get
            Return Me._前期溢繳
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._前期溢繳.Equals(value) = False) Then
                Me._前期溢繳 = value
            End If
        End Set
    End Property
End Class

End Namespace
