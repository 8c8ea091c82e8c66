' Maps rows of East.VH113待發單號 to objects for LINQ to SQL, using the same column set, key and
' setter pattern as VH112待審單號. Loading writes straight into the private fields named by Storage,
' and only later assignments through the setters raise change events. Each setter raises
' PropertyChanging, then assigns, then raises PropertyChanged, and it skips all three steps when
' the value is unchanged. 廠號 and 廠商 are derived on each read from the vendor fields and are not
' mapped.
Imports System.Data.Linq
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC65
<Table(Name:="East.VH113待發單號")> _
Public Class VH113待發單號
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "自訂屬性名稱"
    ''' <summary>
    ''' This has no Column attribute, so it is never part of a query projection or an update. It
    ''' reads the _廠商代號 field directly on every get.
    ''' </summary>
    <Bindable(True), RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠號() As String
        Get
            Return Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    ''' <summary>
    ''' Combines the two vendor fields each time it is read. A change to either field is announced
    ''' only under that field's own property name.
    ''' </summary>
    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(True)> _
    Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property
#End Region

#Region "自訂屬性"

#End Region

#Region "主索引鍵"

#End Region

#Region "連絡鍵"

#End Region

#Region "索引鍵"

#End Region
    ''' <summary>
    ''' The loader fills this through Storage, bypassing the setter and its events.
    ''' </summary>
    Private _採購單號 As String

    ''' <summary>
    ''' This is the identity key: the DataContext matches rows to cached objects by this value.
    ''' NChar(10) pads shorter keys with spaces, so "B7" reads back as "B7" followed by eight
    ''' spaces.
    ''' </summary>
    <Column(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and accepts Nothing on either side. A key differing only by
            ' trailing spaces therefore counts as a change.
            If Not String.Equals(Me._採購單號, value) Then
                ' This must come before the assignment so the tracker can save the old value
                ' before it is lost.
                Me.SendPropertyChanging()
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property


    Private _廠商代號 As String
    ''' <summary>
    ''' Holds at most eight non-Unicode characters, and the value is passed unchanged to the 廠號 and
    ''' 廠商 getters.
    ''' </summary>
    <Column(storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return _廠商代號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_廠商代號, value) Then
                SendPropertyChanging()
                _廠商代號 = value
                SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property


    Private _廠商簡稱 As String
    ''' <summary>
    ''' This is Unicode text of up to twelve characters, also read by 廠商 through its backing field.
    ''' </summary>
    <Column(storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return _廠商簡稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_廠商簡稱, value) Then
                SendPropertyChanging()
                _廠商簡稱 = value
                SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property


    Private _審核人員 As Integer

    ''' <summary>
    ''' A non-nullable Integer for an Int NOT NULL column. The default 0 stands until a value is
    ''' assigned, and assigning 0 again raises nothing.
    ''' </summary>
    <Column(Storage:="_審核人員", DbType:="Int NOT NULL")>
    Public Property 審核人員() As Integer
        Get
            Return Me._審核人員
        End Get
        Set(ByVal value As Integer)
            If Not (Me._審核人員 = value) Then
                Me.SendPropertyChanging()
                Me._審核人員 = value
                Me.SendPropertyChanged("審核人員")
            End If
        End Set
    End Property


    Private _審核姓名 As String
    <Column(storage:="_審核姓名", DbType:="NVarChar(12)")> _
    Public Property 審核姓名() As String
        Get
            Return _審核姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_審核姓名, value) Then
                SendPropertyChanging()
                _審核姓名 = value
                SendPropertyChanged("審核姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This nullable SmallDateTime holds minutes only, in the range 1900-01-01 to 2079-06-06.
    ''' </summary>
    Private _審核日期 As Nullable(Of Date)
    <Column(storage:="_審核日期", DbType:="SmallDateTime")> _
    Public Property 審核日期() As Nullable(Of Date)
        Get
            Return _審核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Equal empty values skip notification, and a change from empty to filled or the
            ' reverse always notifies.
            If Not _審核日期.Equals(value) Then
                SendPropertyChanging()
                _審核日期 = value
                SendPropertyChanged("審核日期")
            End If
        End Set
    End Property


    Private _發出人員 As Integer
    <Column(Storage:="_發出人員", DbType:="Int NOT NULL")>
    Public Property 發出人員() As Integer
        Get
            Return Me._發出人員
        End Get
        Set(ByVal value As Integer)
            If Not (Me._發出人員 = value) Then
                Me.SendPropertyChanging()
                Me._發出人員 = value
                Me.SendPropertyChanged("發出人員")
            End If
        End Set
    End Property


    Private _發出姓名 As String
    <Column(storage:="_發出姓名", DbType:="NVarChar(12)")> _
    Public Property 發出姓名() As String
        Get
            Return _發出姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_發出姓名, value) Then
                SendPropertyChanging()
                _發出姓名 = value
                SendPropertyChanged("發出姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing here corresponds to NULL in the column. Dates are rounded to the minute on storage.
    ''' </summary>
    Private _發出日期 As Nullable(Of Date)
    <Column(storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As Nullable(Of Date)
        Get
            Return _發出日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _發出日期.Equals(value) Then
                SendPropertyChanging()
                _發出日期 = value
                SendPropertyChanged("發出日期")
            End If
        End Set
    End Property


    ''' <summary>
    ''' This nullable Int keeps a NULL count distinct from zero.
    ''' </summary>
    Private _笔数 As Nullable(Of Integer)
    <Column(storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As Nullable(Of Integer)
        Get
            Return _笔数
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not _笔数.Equals(value) Then
                SendPropertyChanging()
                _笔数 = value
                SendPropertyChanged("笔数")
            End If
        End Set
    End Property


    ''' <summary>
    ''' This Money value is limited to four decimal places when stored.
    ''' </summary>
    Private _金额 As Nullable(Of Decimal)
    <Column(storage:="_金额", DbType:="Money")> _
    Public Property 金额() As Nullable(Of Decimal)
        Get
            Return _金额
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not _金额.Equals(value) Then
                SendPropertyChanging()
                _金额 = value
                SendPropertyChanged("金额")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This quantity is stored as Money too, so extra decimal places beyond four are rounded away.
    ''' </summary>
    Private _数量 As Nullable(Of Decimal)
    <Column(storage:="_数量", DbType:="Money")> _
    Public Property 数量() As Nullable(Of Decimal)
        Get
            Return _数量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not _数量.Equals(value) Then
                SendPropertyChanging()
                _数量 = value
                SendPropertyChanged("数量")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Int NOT NULL again, so the field never holds Nothing and starts at 0.
    ''' </summary>
    Private _採購人員 As Integer
    <Column(Storage:="_採購人員", DbType:="Int NOT NULL")> _
    Public Property 採購人員() As Integer
        Get
            Return Me._採購人員
        End Get
        Set(ByVal value As Integer)
            If Not (Me._採購人員 = value) Then
                Me.SendPropertyChanging()
                Me._採購人員 = value
                Me.SendPropertyChanged("採購人員")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Minute precision applies here too, so comparing a reloaded value with one set in code may
    ''' differ only by seconds.
    ''' </summary>
    Private _採購日期 As Nullable(Of Date)
    <Column(storage:="_採購日期", DbType:="SmallDateTime")> _
    Public Property 採購日期() As Nullable(Of Date)
        Get
            Return _採購日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _採購日期.Equals(value) Then
                SendPropertyChanging()
                _採購日期 = value
                SendPropertyChanged("採購日期")
            End If
        End Set
    End Property


    ''' <summary>
    ''' The Me.-qualified style matches 採購單號 and behaves the same as the unqualified setters.
    ''' </summary>
    Private _採購姓名 As String
    <Column(Storage:="_採購姓名", DbType:="NVarChar(12)")> _
    Public Property 採購姓名() As String
        Get
            Return Me._採購姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._採購姓名, value) Then
                Me.SendPropertyChanging()
                Me._採購姓名 = value
                Me.SendPropertyChanged("採購姓名")
            End If
        End Set
    End Property


    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One instance with an empty name is reused for every PropertyChanging raise, which avoids an
    ''' allocation on each set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Raises only when a handler is attached, checked through the event's generated backing field.
    ''' The method is Overridable for derived classes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Each raise gets new args with the setter's property name, which lets bound views refresh
    ''' just that value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
End Namespace
