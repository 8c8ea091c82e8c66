' Maps rows of dbo.X21廠商資料, keyed by the vendor code, onto a LINQ to SQL entity that supports
' change tracking. Each setter follows the same sequence: compare with the stored field, raise
' PropertyChanging, assign, then raise PropertyChanged carrying the property's name. The
' PropertyChanging notification lets a DataContext copy the original values before the first edit,
' and PropertyChanged lets bound UI or other listeners reread the value. Both events are raised
' only through the two Overridable helpers at the end of the class, so a subclass can alter
' notification for every property in one place.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC34
''' <summary>
''' This table sits in the dbo schema, while the payment entities in the same namespace map to
''' tables in the Account schema.
''' </summary>
<Table(Name:="dbo.X21廠商資料")> _
Public Class X21廠商資料
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' Each Column attribute names one of these fields as its Storage, so LINQ to SQL writes loaded
    ''' values straight into them; loading rows therefore bypasses the setters and raises no events.
    ''' </summary>
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _廠商寶號 As String
    Private _廠商分類 As String
    Private _支票抬頭 As String
    Private _發票抬頭 As String
    Private _統一編號 As String
    Private _負責人 As String
    Private _電話 As String
    Private _傳真 As String
    Private _接洽人員 As String
    Private _郵遞區號 As String
    Private _縣市鄉鎮 As String
    Private _公司地址 As String
    Private _公司網址 As String
    Private _電子信箱 As String
    Private _備註 As String
    Private _營業稅別 As Byte
    Private _營業稅率 As Decimal
    Private _帳款幣別 As Byte
    Private _結帳日 As Byte
    Private _發包方式 As Byte

    ''' <summary>
    ''' The single primary key is the identity LINQ to SQL uses to track each loaded instance; once
    ''' an entity is tracked by a DataContext, changing this value is rejected when changes are
    ''' submitted.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            ' Assigning the value already stored raises no events, so the entity is not marked as
            ' modified and listeners are not disturbed.
            If String.Equals(Me._廠商代號, value) = False Then
                ' PropertyChanging must fire before the field is overwritten, because a listening
                ' DataContext takes its snapshot of the original values at this moment; moving it
                ' after the assignment would record the new value as the original, and the edit
                ' would not be saved.
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                ' Fired after the assignment so that handlers reading the property see the new
                ' value; the string must match the property name exactly for data binding to
                ' refresh the right column.
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False matches the NOT NULL column; unlike the value-typed properties, a String
    ''' can still be set to Nothing in code, so the column's rule is not enforced here.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._廠商簡稱, value) = False Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商寶號", DbType:="NVarChar(40)")> _
    Public Property 廠商寶號() As String
        Get
            Return Me._廠商寶號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._廠商寶號, value) = False Then
                Me.SendPropertyChanging()
                Me._廠商寶號 = value
                Me.SendPropertyChanged("廠商寶號")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商分類", DbType:="NVarChar(200)")> _
    Public Property 廠商分類() As String
        Get
            Return Me._廠商分類
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._廠商分類, value) = False Then
                Me.SendPropertyChanging()
                Me._廠商分類 = value
                Me.SendPropertyChanged("廠商分類")
            End If
        End Set
    End Property

    <Column(Storage:="_支票抬頭", DbType:="NVarChar(40)")> _
    Public Property 支票抬頭() As String
        Get
            Return Me._支票抬頭
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._支票抬頭, value) = False Then
                Me.SendPropertyChanging()
                Me._支票抬頭 = value
                Me.SendPropertyChanged("支票抬頭")
            End If
        End Set
    End Property

    <Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")> _
    Public Property 發票抬頭() As String
        Get
            Return Me._發票抬頭
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._發票抬頭, value) = False Then
                Me.SendPropertyChanging()
                Me._發票抬頭 = value
                Me.SendPropertyChanged("發票抬頭")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is non-Unicode, unlike the NVarChar columns around it, so characters outside the
    ''' database collation's code page may not survive a round trip.
    ''' </summary>
    <Column(Storage:="_統一編號", DbType:="VarChar(20)")> _
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._統一編號, value) = False Then
                Me.SendPropertyChanging()
                Me._統一編號 = value
                Me.SendPropertyChanged("統一編號")
            End If
        End Set
    End Property

    <Column(Storage:="_負責人", DbType:="NVarChar(8)")> _
    Public Property 負責人() As String
        Get
            Return Me._負責人
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._負責人, value) = False Then
                Me.SendPropertyChanging()
                Me._負責人 = value
                Me.SendPropertyChanged("負責人")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._電話, value) = False Then
                Me.SendPropertyChanging()
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property

    <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
    Public Property 傳真() As String
        Get
            Return Me._傳真
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._傳真, value) = False Then
                Me.SendPropertyChanging()
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) has no practical length limit, unlike the fixed-size NVarChar columns
    ''' elsewhere in this class.
    ''' </summary>
    <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._接洽人員, value) = False Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._郵遞區號, value) = False Then
                Me.SendPropertyChanging()
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property

    <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._縣市鄉鎮, value) = False Then
                Me.SendPropertyChanging()
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property

    <Column(Storage:="_公司地址", DbType:="NVarChar(60)")> _
    Public Property 公司地址() As String
        Get
            Return Me._公司地址
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._公司地址, value) = False Then
                Me.SendPropertyChanging()
                Me._公司地址 = value
                Me.SendPropertyChanged("公司地址")
            End If
        End Set
    End Property

    <Column(Storage:="_公司網址", DbType:="NVarChar(60)")> _
    Public Property 公司網址() As String
        Get
            Return Me._公司網址
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._公司網址, value) = False Then
                Me.SendPropertyChanging()
                Me._公司網址 = value
                Me.SendPropertyChanged("公司網址")
            End If
        End Set
    End Property

    <Column(Storage:="_電子信箱", DbType:="NVarChar(60)")> _
    Public Property 電子信箱() As String
        Get
            Return Me._電子信箱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._電子信箱, value) = False Then
                Me.SendPropertyChanging()
                Me._電子信箱 = value
                Me.SendPropertyChanged("電子信箱")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(MAX)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._備註, value) = False Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The four TinyInt columns map to Byte (0 to 255); converting a larger Integer to Byte raises
    ''' an OverflowException before the setter is reached.
    ''' </summary>
    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set(ByVal value As Byte)
            If Me._營業稅別 <> value Then
                Me.SendPropertyChanging()
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) keeps two decimal places and at most three integer digits, so the largest value
    ''' the column can hold is 999.99.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set(ByVal value As Decimal)
            If Me._營業稅率 <> value Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As Byte)
            If Me._帳款幣別 <> value Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    <Column(Storage:="_結帳日", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳日() As Byte
        Get
            Return Me._結帳日
        End Get
        Set(ByVal value As Byte)
            If Me._結帳日 <> value Then
                Me.SendPropertyChanging()
                Me._結帳日 = value
                Me.SendPropertyChanged("結帳日")
            End If
        End Set
    End Property

    <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set(ByVal value As Byte)
            If Me._發包方式 <> value Then
                Me.SendPropertyChanging()
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so handlers of that event cannot tell which property is about to change; PropertyChanged is
    ''' the event that carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is VB's implicit delegate field behind the PropertyChanging event, and
    ''' it is Nothing while no handler is attached, in which case nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs is built on each call because, unlike the changing
    ''' notification, it carries the specific property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
End Namespace
