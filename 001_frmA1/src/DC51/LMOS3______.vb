' Maps rows of Stock.LMOS3部門工資領料 for LINQ to SQL, with each property backed by the private field
' its Column attribute names as Storage. The setters store a value only when it differs from the
' current one and raise no change events, so nothing bound to an instance is told when a field
' changes. No column carries IsPrimaryKey, and LINQ to SQL refuses to insert, update or delete
' through a table mapping without a key, so instances serve for reading. Three read-only Bindable
' properties at the end turn price, amount and quantity into display text.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports VicComponent
Imports Vic

Namespace DC51
<Table(Name:="Stock.LMOS3部門工資領料")> _
Public Class LMOS3部門工資領料
    Private _序號 As Integer
    <Column(Storage:="_序號", DbType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' A plain <> is enough for a non-nullable Integer; the Nullable fields below compare
            ' with Equals instead.
            If (Me._序號 <> value) Then
                Me._序號 = value
            End If
        End Set
    End Property


    Private _日期 As Nullable(Of Date)
    <Column(Storage:="_日期", DbType:="Date")> _
    Public Property 日期() As Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing against a
            ' date as different. VB's lifted <> would yield Nothing in those cases, and If reads
            ' that as False, so a change to or from Nothing would be dropped.
            If (Me._日期.Equals(value) = False) Then
                Me._日期 = value
            End If
        End Set
    End Property


    Private _年月 As String
    ''' <summary>
    ''' Char(4) is fixed width, so SQL Server pads shorter values with trailing spaces and reads
    ''' return them padded.
    ''' </summary>
    <Column(Storage:="_年月", DbType:="Char(4)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' Nothing and an empty string count as different and assigning one over the other
            ' stores it.
            If (String.Equals(Me._年月, value) = False) Then
                Me._年月 = value
            End If
        End Set
    End Property


    Private _領料部門 As String
    <Column(Storage:="_領料部門", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._領料部門, value) = False) Then
                Me._領料部門 = value
            End If
        End Set
    End Property


    Private _M1序號 As Integer
    <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If (Me._M1序號 <> value) Then
                Me._M1序號 = value
            End If
        End Set
    End Property


    Private _料號 As String
    <Column(Storage:="_料號", DbType:="NVarChar(20)")> _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._料號, value) = False) Then
                Me._料號 = value
            End If
        End Set
    End Property


    Private _品名規格 As String
    <Column(Storage:="_品名規格", DbType:="NVarChar(60)")> _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名規格, value) = False) Then
                Me._品名規格 = value
            End If
        End Set
    End Property

    Private _分類 As String
    <Column(Storage:="_分類", DbType:="NVarChar(20)")> _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類, value) = False) Then
                Me._分類 = value
            End If
        End Set
    End Property

    Private _分類2 As String
    <Column(Storage:="_分類2", DbType:="NVarChar(20)")> _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類2, value) = False) Then
                Me._分類2 = value
            End If
        End Set
    End Property

    Private _數量 As Nullable(Of Decimal)
    <Column(Storage:="_數量", DbType:="Decimal(16,4)")> _
    Public Property 數量() As Nullable(Of Decimal)
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._數量.Equals(value) = False) Then
                Me._數量 = value
            End If
        End Set
    End Property


    Private _單位 As String
    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = False) Then
                Me._單位 = value
            End If
        End Set
    End Property


    Private _備註 As String
    <Column(Storage:="_備註", DbType:="NVarChar(100)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me._備註 = value
            End If
        End Set
    End Property


    Private _廠商代號 As String
    <Column(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property


    Private _廠商簡稱 As String
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property


    Private _帳款幣別 As Nullable(Of Integer)
    <Column(Storage:="_帳款幣別", DbType:="Int")> _
    Public Property 帳款幣別() As Nullable(Of Integer)
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._帳款幣別.Equals(value) = False) Then
                Me._帳款幣別 = value
            End If
        End Set
    End Property


    Private _單價 As Decimal
    ''' <summary>
    ''' Money NOT NULL maps to a non-nullable Decimal; SQL Server money keeps four decimal places.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If (Me._單價 <> value) Then
                Me._單價 = value
            End If
        End Set
    End Property


    Private _金額 As Nullable(Of Decimal)
    <Column(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._金額.Equals(value) = False) Then
                Me._金額 = value
            End If
        End Set
    End Property


    Private _簽核人員 As Integer
    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If (Me._簽核人員 <> value) Then
                Me._簽核人員 = value
            End If
        End Set
    End Property


    Private _簽核日期 As Nullable(Of Date)
    ''' <summary>
    ''' SmallDateTime stores to the minute, so the seconds of an assigned Date do not survive a
    ''' round trip.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._簽核日期.Equals(value) = False) Then
                Me._簽核日期 = value
            End If
        End Set
    End Property


    Private _簽核姓名 As String
    <Column(Storage:="_簽核姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簽核姓名, value) = False) Then
                Me._簽核姓名 = value
            End If
        End Set
    End Property

    Private _可庫存 As Nullable(Of Boolean)
    <Column(Storage:="_可庫存", DbType:="Bit")>
    Public Property 可庫存 As Nullable(Of Boolean)
        Get
            Return _可庫存
        End Get
        Set(value As Nullable(Of Boolean))
            If Me._可庫存.Equals(value) = False Then
                Me._可庫存 = value
            End If
        End Set
    End Property


    <Bindable(True)> _
    Public ReadOnly Property 單價S() As String
        Get
            ' Dim_Module.CAN_Z1_幣別 is a shared switch. When it is True, a one-character currency
            ' marker follows the price; otherwise only the number is shown.
            If Dim_Module.CAN_Z1_幣別 Then
                ' 帳款幣別 is converted straight to E0_幣別, so its integer must be a defined member.
                ' Enum.GetName returns Nothing for other values, and Substring on Nothing throws.
                Dim e幣別 = CType(帳款幣別, E0_幣別)
                Dim s幣別 = ""
                ' 人民幣 is special-cased to 民 because the first-character rule below would give 人
                ' for it. Every other member shows the first character of its name.
                If e幣別 = E0_幣別.人民幣 Then
                    s幣別 = "民"
                Else
                    s幣別 = System.Enum.GetName(e幣別.GetType, e幣別).Substring(0, 1)
                End If
                ' #0.#### prints at least one integer digit and up to four decimals without
                ' trailing zeros, so a 單價 of 12.5000 with the switch on becomes 12.5, a space,
                ' then the marker.
                Return 單價.ToString("#0.####;;") & " " & s幣別
            Else
                Return 單價.ToString("#0.####;;")
            End If
        End Get
    End Property
    <Bindable(True)> _
    Public ReadOnly Property 金額S() As String
        Get
            ' 金額.Value throws InvalidOperationException when 金額 is Nothing. The #,0 pattern adds
            ' group separators, e.g. 1234.5 gives 1,234.5 under a culture using commas.
            Return 金額.Value.ToString("#,0.####;;")
        End Get
    End Property

    <Bindable(True)> _
   Public ReadOnly Property 數量S() As String
        Get
            Dim xUnit As String = IsNull(單位, "")
            ' 數量.Value throws when 數量 is Nothing; a quantity of 3.25 with a unit text of kg yields
            ' 3.25 kg.
            Return 數量.Value.ToString("#0.####;;") & " " & xUnit
        End Get
    End Property

End Class
End Namespace
