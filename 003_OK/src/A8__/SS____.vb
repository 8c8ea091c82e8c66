' Holds one row of per-customer sales statistics for LINQ to SQL to fill: customer code and short
' name, grade code and name, order count, shipment total and customer count. Each property wraps
' the private field named in its Column Storage, and each setter writes only when the value
' differs. No change events are raised, unlike the notifying entities elsewhere in this namespace.
Namespace A8統計
''' <summary>
''' The Table attribute lets a DataContext map query results onto this class, and Storage makes
''' loading write the fields directly, bypassing the setters.
''' </summary>
<Global.System.Data.Linq.Mapping.Table(Name:="")> _
Public Class SS銷售統計

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _等級代碼 As String

    Private _等級名稱 As String

    ''' <summary>
    ''' Nullable to match the nullable Int column, so readers must handle Nothing instead of
    ''' assuming 0.
    ''' </summary>
    Private _訂單筆數 As System.Nullable(Of Integer)

    Private _出貨總額 As System.Nullable(Of Decimal)

    Private _客戶筆數 As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' VarChar(8) limits length only in the database; the setter accepts any string, including
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL")> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' String.Equals handles Nothing on either side, so Nothing to Nothing is a no-op while
            ' Nothing to a string assigns.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
    Public Property 等級代碼() As String
        Get
            Return Me._等級代碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級代碼, value) = false) Then
                Me._等級代碼 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級名稱, value) = false) Then
                Me._等級名稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")> _
    Public Property 訂單筆數() As System.Nullable(Of Integer)
        Get
            Return Me._訂單筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and otherwise compares values: 5
            ' then 5 skips the write, 5 then Nothing assigns.
            If (Me._訂單筆數.Equals(value) = false) Then
                Me._訂單筆數 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨總額", DbType:="Money")> _
    Public Property 出貨總額() As System.Nullable(Of Decimal)
        Get
            Return Me._出貨總額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._出貨總額.Equals(value) = false) Then
                Me._出貨總額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶筆數", DbType:="Int")> _
    Public Property 客戶筆數() As System.Nullable(Of Integer)
        Get
            Return Me._客戶筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._客戶筆數.Equals(value) = false) Then
                Me._客戶筆數 = value
            End If
        End Set
    End Property

End Class

End Namespace
