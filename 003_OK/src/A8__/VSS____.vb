' Maps the POrder.VSS銷售統計 source onto a LINQ to SQL class. Each row carries member grade, customer
' code, shipment date, order count, the 服務業務 and 助理業務 integers, amount and checkout method. Each
' property stores into its private field and assigns only on a change. There are no notifications
' or associations, so a DataContext gets no change events from it.
Namespace A8統計
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VSS銷售統計")> _
Public Class VSS銷售統計

    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer, so a new instance holds 0 until loaded.
    ''' </summary>
    Private _會員等級 As Integer

    Private _客戶代號 As String

    ''' <summary>
    ''' Date NOT NULL maps to a plain Date, so an unset instance holds Date.MinValue, not Nothing.
    ''' </summary>
    Private _出貨日期 As Date

    ''' <summary>
    ''' Nullable Integer because the Int column accepts NULL, so Nothing is a valid loaded value.
    ''' </summary>
    Private _訂單筆數 As System.Nullable(Of Integer)

    Private _服務業務 As Integer

    Private _助理業務 As Integer

    Private _金額 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' TinyInt maps to Byte, so the value is limited to 0 through 255, and converting a larger
    ''' Integer into it throws OverflowException.
    ''' </summary>
    Private _結帳方式 As Byte

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int NOT NULL")> _
    Public Property 會員等級() As Integer
        Get
            Return Me._會員等級
        End Get
        Set(ByVal value As Integer)
            ' Value types compare with =, so the field is rewritten only when the number actually
            ' changes.
            If ((Me._會員等級 = value)  _
                        = false) Then
                Me._會員等級 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL")> _
    Public Property 出貨日期() As Date
        Get
            Return Me._出貨日期
        End Get
        Set(ByVal value As Date)
            If ((Me._出貨日期 = value)  _
                        = false) Then
                Me._出貨日期 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")> _
    Public Property 訂單筆數() As System.Nullable(Of Integer)
        Get
            Return Me._訂單筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._訂單筆數.Equals(value) = False) Then
                Me._訂單筆數 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me._服務業務 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")> _
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._助理業務 = value)  _
                        = false) Then
                Me._助理業務 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to nullable Decimal, where Nothing stands for a NULL amount, distinct from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As System.Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._金額.Equals(value) = False) Then
                Me._金額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._結帳方式 = value)  _
                        = false) Then
                Me._結帳方式 = value
            End If
        End Set
    End Property

End Class

End Namespace
