' Exposes the pricing and specification tables of one database through a LINQ to SQL DataContext,
' and adds existence checks against three of the price tables. Each read-only table property
' returns the context's Table(Of T) for an entity type under DC24, so queries written against it
' are translated to SQL and run only when enumerated. The existence checks come in pairs: one
' overload takes a process name, turns it into a sequence number with Take_製程_製程序號 and requires
' that number to be above zero, then runs the same lookup as the overload that takes the number
' directly. Each check returns True when at least one matching row exists and False otherwise.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="taltaria")>
Partial Public Class DC24製程價目DataContext

    Inherits DataContext

    ''' <summary>
    ''' Shared so the mapping model read from the entity attributes is built once and reused by
    ''' every instance of this context, rather than rebuilt for each new context.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    ''' <summary>
    ''' Uses the connection string kept in the application settings; the other constructors let a
    ''' caller supply its own connection string or an IDbConnection instead.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.普林彩藝ConnectionString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' The mappingSource parameter hides the shared field, so the caller's mapping source, not the
    ''' shared attribute mapping, goes to the base constructor.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' GetTable gives this context's table for the entity type; a query composed on it reaches the
    ''' database only when enumerated, and rows it returns are tracked by this context.
    ''' </summary>
    Public ReadOnly Property B0A製程科目() As Table(Of DC24.B0A製程科目)
        Get
            Return Me.GetTable(Of DC24.B0A製程科目)()
        End Get
    End Property

    Public ReadOnly Property B1A一般牌價() As Table(Of DC24.B1A一般牌價)
        Get
            Return Me.GetTable(Of DC24.B1A一般牌價)()
        End Get
    End Property

    Public ReadOnly Property B2A面積牌價() As Table(Of DC24.B2A面積牌價)
        Get
            Return Me.GetTable(Of DC24.B2A面積牌價)()
        End Get
    End Property

    Public ReadOnly Property B3A紙張牌價() As Table(Of DC24.B3A紙張牌價)
        Get
            Return Me.GetTable(Of DC24.B3A紙張牌價)()
        End Get
    End Property

    Public ReadOnly Property B4A印刷牌價() As Table(Of DC24.B4A印刷牌價)
        Get
            Return Me.GetTable(Of DC24.B4A印刷牌價)()
        End Get
    End Property

    Public ReadOnly Property B5A裝訂牌價() As Table(Of DC24.B5A裝訂牌價)
        Get
            Return Me.GetTable(Of DC24.B5A裝訂牌價)()
        End Get
    End Property

    Public ReadOnly Property BYC牌價級數() As Table(Of DC24.BYC牌價級數)
        Get
            Return Me.GetTable(Of DC24.BYC牌價級數)()
        End Get
    End Property

    Public ReadOnly Property BXC成本級數() As Table(Of DC24.BXC成本級數)
        Get
            Return Me.GetTable(Of DC24.BXC成本級數)()
        End Get
    End Property

    Public ReadOnly Property BXD紙張成本() As Table(Of DC24.BXD紙張成本)
        Get
            Return Me.GetTable(Of DC24.BXD紙張成本)()
        End Get
    End Property

    Public ReadOnly Property L11來紙規格() As Table(Of DC24.L11來紙規格)
        Get
            Return Me.GetTable(Of DC24.L11來紙規格)()
        End Get
    End Property

    Public ReadOnly Property L12付印規格() As Table(Of DC24.L12付印規格)
        Get
            Return Me.GetTable(Of DC24.L12付印規格)()
        End Get
    End Property

    Public ReadOnly Property L13成品規格() As Table(Of DC24.L13成品規格)
        Get
            Return Me.GetTable(Of DC24.L13成品規格)()
        End Get
    End Property

    Public ReadOnly Property V3A紙張牌價廠商() As Table(Of DC24.V3A紙張牌價廠商)
        Get
            Return Me.GetTable(Of DC24.V3A紙張牌價廠商)()
        End Get
    End Property

    Public ReadOnly Property PA9轉發製程() As Table(Of DC24.PA9轉發製程)
        Get
            Return Me.GetTable(Of DC24.PA9轉發製程)()
        End Get
    End Property

    Public ReadOnly Property PA8轉發係數() As Table(Of DC24.PA8轉發係數)
        Get
            Return Me.GetTable(Of DC24.PA8轉發係數)()
        End Get
    End Property

    Public ReadOnly Property BXD紙張成本預定() As Table(Of DC24.BXD紙張成本預定)
        Get
            Return Me.GetTable(Of DC24.BXD紙張成本預定)()
        End Get
    End Property

    Public ReadOnly Property LV3A紙張廠商預設() As Table(Of DC24.LV3A紙張廠商預設)
        Get
            Return Me.GetTable(Of DC24.LV3A紙張廠商預設)()
        End Get
    End Property

    Public ReadOnly Property B1A一般牌價V() As Table(Of DC24.B1A一般牌價V)
        Get
            Return Me.GetTable(Of DC24.B1A一般牌價V)()
        End Get
    End Property

    Public ReadOnly Property B2A面積牌價V() As Table(Of DC24.B2A面積牌價V)
        Get
            Return Me.GetTable(Of DC24.B2A面積牌價V)()
        End Get
    End Property


#Region "TakeSomething"


    ''' <summary>
    ''' Resolves the name through Take_製程_製程序號 first; a result of zero or less is treated as no
    ''' match and returns False without querying.
    ''' </summary>
    Public Function Take_是否存在_B1A一般牌價(ByVal ss製程名稱 As String, ByVal ss工作類別 As String) As Boolean
        Dim o As Boolean = False
        Dim nn製程序號 As Integer = Take_製程_製程序號(ss製程名稱)
        If nn製程序號 > 0 Then

            ' FirstOrDefault asks for at most one row and gives Nothing when none match; only
            ' presence matters, so several rows with the same sequence number and work category
            ' still give True.
            Dim Tx As DC24.B1A一般牌價 = (From r As DC24.B1A一般牌價 In Me.B1A一般牌價
                                          Where r.製程序號 = nn製程序號 AndAlso r.工作類別 = ss工作類別 Select r).FirstOrDefault()

            If Tx IsNot Nothing Then
                o = True
            End If
        End If

        Return o
    End Function
    ''' <summary>
    ''' Has no range check on the number, so zero or a negative value is queried as given and
    ''' returns True only if such a row exists.
    ''' </summary>
    Public Function Take_是否存在_B1A一般牌價(ByVal nn製程序號 As Integer, ByVal ss工作類別 As String) As Boolean
        Dim o As Boolean = False

        Dim Tx As DC24.B1A一般牌價 = (From r As DC24.B1A一般牌價 In Me.B1A一般牌價
                                      Where r.製程序號 = nn製程序號 AndAlso r.工作類別 = ss工作類別 Select r).FirstOrDefault()

        If Tx IsNot Nothing Then
            o = True
        End If


        Return o
    End Function

    ''' <summary>
    ''' Same name-then-number pattern as the general price check, applied to the area price table
    ''' with the same two keys.
    ''' </summary>
    Public Function Take_是否存在_B2A面積牌價(ByVal ss製程名稱 As String, ByVal ss工作類別 As String) As Boolean
        Dim o As Boolean = False
        Dim nn製程序號 As Integer = Take_製程_製程序號(ss製程名稱)
        If nn製程序號 > 0 Then

            Dim Tx As DC24.B2A面積牌價 = (From r As DC24.B2A面積牌價 In Me.B2A面積牌價
                                          Where r.製程序號 = nn製程序號 AndAlso r.工作類別 = ss工作類別 Select r).FirstOrDefault()

            If Tx IsNot Nothing Then
                o = True
            End If
        End If

        Return o
    End Function
    Public Function Take_是否存在_B2A面積牌價(ByVal nn製程序號 As Integer, ByVal ss工作類別 As String) As Boolean
        Dim o As Boolean = False

        Dim Tx As DC24.B2A面積牌價 = (From r As DC24.B2A面積牌價 In Me.B2A面積牌價
                                      Where r.製程序號 = nn製程序號 AndAlso r.工作類別 = ss工作類別 Select r).FirstOrDefault()

        If Tx IsNot Nothing Then
            o = True
        End If


        Return o
    End Function

    ''' <summary>
    ''' A match needs all four fields equal: sequence number, 磅數, 紙別名稱 and 來紙尺寸; two rows differing
    ''' only in 來紙尺寸 are separate entries, so asking for one size ignores the other.
    ''' </summary>
    Public Function Take_是否存在_B3A紙張牌價(ByVal ss製程名稱 As String, ByVal ss磅數 As String, ByVal ss紙別名稱 As String, ByVal ss來紙尺寸 As String) As Boolean
        Dim o As Boolean = False
        Dim nn製程序號 As Integer = Take_製程_製程序號(ss製程名稱)
        If nn製程序號 > 0 Then

            Dim Tx As DC24.B3A紙張牌價 = (From r As DC24.B3A紙張牌價 In Me.B3A紙張牌價
                                          Where r.製程序號 = nn製程序號 AndAlso r.磅數 = ss磅數 AndAlso r.紙別名稱 = ss紙別名稱 AndAlso r.來紙尺寸 = ss來紙尺寸 Select r).FirstOrDefault()

            If Tx IsNot Nothing Then
                o = True
            End If
        End If

        Return o
    End Function
    ''' <summary>
    ''' Skips the name lookup; for example a number of 0 is still sent to the database here, whereas
    ''' the name overload returns False before querying.
    ''' </summary>
    Public Function Take_是否存在_B3A紙張牌價(ByVal nn製程序號 As Integer, ByVal ss磅數 As String, ByVal ss紙別名稱 As String, ByVal ss來紙尺寸 As String) As Boolean
        Dim o As Boolean = False


        Dim Tx As DC24.B3A紙張牌價 = (From r As DC24.B3A紙張牌價 In Me.B3A紙張牌價
                                      Where r.製程序號 = nn製程序號 AndAlso r.磅數 = ss磅數 AndAlso r.紙別名稱 = ss紙別名稱 AndAlso r.來紙尺寸 = ss來紙尺寸 Select r).FirstOrDefault()

        If Tx IsNot Nothing Then
            o = True
        End If


        Return o
    End Function

#End Region


End Class
