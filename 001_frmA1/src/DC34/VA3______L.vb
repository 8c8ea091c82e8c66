' Maps rows of Account.VA3付款沖銷明細L onto a plain LINQ to SQL entity that holds payment fields
' (vendor code, date, method, category, amount, cheque data) together with write-off fields
' (year-month code, write-off amount, allowance, reason, remark). No column is marked as a primary
' key, so LINQ to SQL can read rows into this type but will not track or submit changes to it. The
' class raises no change events, and each setter only stores the value when it differs from the
' current one.
Imports System.Data.Linq.Mapping

Namespace DC34
<Table(Name:="Account.VA3付款沖銷明細L")> Public Class VA3付款沖銷明細L
    Private _付款序號 As Integer
    Private _廠商代號 As String
    Private _付款日期 As Date
    Private _支付方式 As String
    ''' <summary>
    ''' Byte holds the TinyInt column's full range of 0 to 255; assigning a larger Integer in VB
    ''' raises an OverflowException before the setter runs.
    ''' </summary>
    Private _款項類別 As Byte
    Private _金額 As Decimal
    Private _備註 As String
    Private _沖銷年月 As String
    Private _沖銷金額 As Decimal
    Private _沖銷折讓 As Decimal
    Private _折讓原因 As String
    Private _沖銷備註 As String
    Private _支票號碼 As String
    ''' <summary>
    ''' Nullable because the Date column below allows NULL; a row with no value loads as Nothing
    ''' rather than a default Date.
    ''' </summary>
    Private _到期日 As Date?
    Private _付款銀行 As String

    ''' <summary>
    ''' Value-typed properties such as this Integer need no CanBeNull setting because they cannot
    ''' hold Nothing, which matches the NOT NULL column.
    ''' </summary>
    <Column(Storage:="_付款序號", DbType:="Int NOT NULL")> Public Property 付款序號() As Integer
        Get
            Return Me._付款序號
        End Get
        Set(ByVal value As Integer)
            If Me._付款序號 <> value Then
                Me._付款序號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals treats two Nothing values as equal but Nothing and "" as
            ' different, and compares case-sensitively, so changing "" to Nothing or "a" to "A"
            ' still stores the new value.
            If String.Equals(Me._廠商代號, value) = False Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_付款日期", DbType:="Date NOT NULL")> Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set(ByVal value As Date)
            If Me._付款日期 <> value Then
                Me._付款日期 = value
            End If
        End Set
    End Property

    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._支付方式, value) = False Then
                Me._支付方式 = value
            End If
        End Set
    End Property

    <Column(Storage:="_款項類別", DbType:="TinyInt NOT NULL")> Public Property 款項類別() As Byte
        Get
            Return Me._款項類別
        End Get
        Set(ByVal value As Byte)
            If Me._款項類別 <> value Then
                Me._款項類別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to Decimal; SQL Server keeps four decimal places for Money, so a value such as
    ''' 1.23456 comes back as 1.2346.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If Me._金額 <> value Then
                Me._金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(300)")> Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._備註, value) = False Then
                Me._備註 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length, so a shorter value is returned padded with spaces, e.g. "AB" reads
    ''' back as "AB  ", and String.Equals in the setter would count those two as different.
    ''' </summary>
    <Column(Storage:="_沖銷年月", DbType:="Char(4) NOT NULL", CanBeNull:=False)> Public Property 沖銷年月() As String
        Get
            Return Me._沖銷年月
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._沖銷年月, value) = False Then
                Me._沖銷年月 = value
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷金額", DbType:="Money NOT NULL")> Public Property 沖銷金額() As Decimal
        Get
            Return Me._沖銷金額
        End Get
        Set(ByVal value As Decimal)
            If Me._沖銷金額 <> value Then
                Me._沖銷金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷折讓", DbType:="Money NOT NULL")> Public Property 沖銷折讓() As Decimal
        Get
            Return Me._沖銷折讓
        End Get
        Set(ByVal value As Decimal)
            If Me._沖銷折讓 <> value Then
                Me._沖銷折讓 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> Public Property 折讓原因() As String
        Get
            Return Me._折讓原因
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._折讓原因, value) = False Then
                Me._折讓原因 = value
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷備註", DbType:="NVarChar(60)")> Public Property 沖銷備註() As String
        Get
            Return Me._沖銷備註
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._沖銷備註, value) = False Then
                Me._沖銷備註 = value
            End If
        End Set
    End Property

    <Column(Storage:="_支票號碼", DbType:="NVarChar(12)")> Public Property 支票號碼() As String
        Get
            Return Me._支票號碼
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._支票號碼, value) = False Then
                Me._支票號碼 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DbType has no NOT NULL, which is why this is the only Date? property in the class.
    ''' </summary>
    <Column(Storage:="_到期日", DbType:="Date")> Public Property 到期日() As Date?
        Get
            Return Me._到期日
        End Get
        Set(value As Date?)
            ' Nullable Equals is used instead of <> because in VB a lifted <> with a Nothing
            ' operand yields Nothing, which If treats as False; Nothing to a date, or a date to
            ' Nothing, would then never be stored.
            If Me._到期日.Equals(value) = False Then
                Me._到期日 = value
            End If
        End Set
    End Property

    <Column(Storage:="_付款銀行", DbType:="NVarChar(50)")> Public Property 付款銀行() As String
        Get
            Return Me._付款銀行
        End Get
        Set(value As String)
            If String.Equals(Me._付款銀行, value) = False Then
                Me._付款銀行 = value
            End If
        End Set
    End Property

End Class
End Namespace
