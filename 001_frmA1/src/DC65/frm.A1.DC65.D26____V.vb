' Maps rows of East.D26採購單號V to objects through LINQ to SQL attributes, one property per column,
' with 採購單號 as the key. Every mapped setter follows one pattern: compare with the stored value,
' and only on a real change raise PropertyChanging, assign the field, then raise PropertyChanged
' with the property's own name. A DataContext that tracks these objects depends on that order to
' capture the old value before it is overwritten. The two read-only properties at the top are not
' mapped; they build display strings from the raw 廠商代號 and 廠商簡稱 fields each time they are read.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC65
<Table(Name:="East.D26採購單號V")> _
Public Class D26採購單號V
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "自訂屬性名稱"
    ''' <summary>
    ''' Has no Column attribute, so LINQ to SQL neither loads nor saves it. The value comes from
    ''' Data_東莞_廠商代號_X on every get, fed by the raw field rather than the property. Bindable(True)
    ''' marks it as suitable for data binding, and RefreshProperties.Repaint asks a property grid to
    ''' repaint when it changes.
    ''' </summary>
    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(True)> _
    Public ReadOnly Property 廠號() As String
        Get
            Return Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    ''' <summary>
    ''' Takes both the 廠商代號 and 廠商簡稱 fields. Setters raise PropertyChanged only under their own
    ''' names, so a control bound to 廠商 shows a new code or short name only when it reads this
    ''' property again.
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
    ''' This is the field named by Storage. When rows are loaded, LINQ to SQL writes here directly
    ''' and bypasses the setter, so building an object from a query raises no change events.
    ''' </summary>
    Private _採購單號 As String
    ''' <summary>
    ''' IsPrimaryKey makes this the identity the DataContext uses to match rows to cached objects
    ''' and to target updates. NChar(10) is fixed-length, so "A123" is read back padded with
    ''' trailing spaces to ten characters, and the String.Equals check below treats the padded and
    ''' unpadded forms as different.
    ''' </summary>
    <Column(storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 採購單號() As String
        Get
            Return _採購單號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares ordinally and accepts Nothing on either side.
            ' Nothing against Nothing counts as no change, while Nothing against an empty string
            ' counts as a change and fires both events.
            If Not String.Equals(_採購單號, value) Then
                ' This is raised before the assignment so a tracker can copy the old value first;
                ' raised afterward, the new value would be recorded as the original.
                SendPropertyChanging()
                _採購單號 = value
                SendPropertyChanged("採購單號")
            End If
        End Set
    End Property

    Private _廠商代號 As String
    ''' <summary>
    ''' VarChar(8) holds non-Unicode text of at most eight characters, while the name columns below
    ''' are Unicode and allow twelve.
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

    ''' <summary>
    ''' Int NOT NULL maps to a plain Integer, so a new object carries 0 until this is set. Setting 0
    ''' on a fresh object therefore fires no events.
    ''' </summary>
    Private _採購人員 As Integer
    <Column(storage:="_採購人員", DbType:="Int NOT NULL")> _
    Public Property 採購人員() As Integer
        Get
            Return _採購人員
        End Get
        Set(ByVal value As Integer)
            If (_採購人員 <> value) Then
                SendPropertyChanging()
                _採購人員 = value
                SendPropertyChanged("採購人員")
            End If
        End Set
    End Property

    Private _採購姓名 As String
    <Column(storage:="_採購姓名", DbType:="NVarChar(12)")> _
    Public Property 採購姓名() As String
        Get
            Return _採購姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_採購姓名, value) Then
                SendPropertyChanging()
                _採購姓名 = value
                SendPropertyChanged("採購姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This maps to a nullable SmallDateTime. SQL Server keeps that type only from 1900-01-01 to
    ''' 2079-06-06 at minute precision, so seconds are dropped and dates outside the range fail when
    ''' written.
    ''' </summary>
    Private _採購日期 As System.Nullable(Of Date)
    <Column(storage:="_採購日期", DbType:="SmallDateTime")> _
    Public Property 採購日期() As System.Nullable(Of Date)
        Get
            Return _採購日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal and an empty value against a filled
            ' one as unequal, so clearing an already empty date raises nothing.
            If Not _採購日期.Equals(value) Then
                SendPropertyChanging()
                _採購日期 = value
                SendPropertyChanged("採購日期")
            End If
        End Set
    End Property

    Private _審核人員 As Integer
    <Column(storage:="_審核人員", DbType:="Int NOT NULL")> _
    Public Property 審核人員() As Integer
        Get
            Return _審核人員
        End Get
        Set(ByVal value As Integer)
            If (_審核人員 <> value) Then
                SendPropertyChanging()
                _審核人員 = value
                SendPropertyChanged("審核人員")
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

    Private _審核日期 As System.Nullable(Of Date)
    <Column(storage:="_審核日期", DbType:="SmallDateTime")> _
    Public Property 審核日期() As System.Nullable(Of Date)
        Get
            Return _審核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Not _審核日期.Equals(value) Then
                SendPropertyChanging()
                _審核日期 = value
                SendPropertyChanged("審核日期")
            End If
        End Set
    End Property

    Private _發出人員 As Integer
    <Column(storage:="_發出人員", DbType:="Int NOT NULL")> _
    Public Property 發出人員() As Integer
        Get
            Return _發出人員
        End Get
        Set(ByVal value As Integer)
            If (_發出人員 <> value) Then
                SendPropertyChanging()
                _發出人員 = value
                SendPropertyChanged("發出人員")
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

    Private _發出日期 As System.Nullable(Of Date)
    <Column(storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As System.Nullable(Of Date)
        Get
            Return _發出日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Not _發出日期.Equals(value) Then
                SendPropertyChanging()
                _發出日期 = value
                SendPropertyChanged("發出日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing here stands for a database NULL, which is distinct from a count of zero.
    ''' </summary>
    Private _笔数 As System.Nullable(Of Integer)
    <Column(storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return _笔数
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not _笔数.Equals(value) Then
                SendPropertyChanging()
                _笔数 = value
                SendPropertyChanged("笔数")
            End If
        End Set
    End Property

    Private _金额 As System.Nullable(Of Decimal)
    <Column(storage:="_金额", DbType:="Money")> _
    Public Property 金额() As System.Nullable(Of Decimal)
        Get
            Return _金额
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If Not _金额.Equals(value) Then
                SendPropertyChanging()
                _金额 = value
                SendPropertyChanged("金额")
            End If
        End Set
    End Property

    Private _数量 As System.Nullable(Of Decimal)
    ''' <summary>
    ''' This quantity is mapped to Money like 金额, and SQL Server keeps Money to four decimal places.
    ''' </summary>
    <Column(storage:="_数量", DbType:="Money")> _
    Public Property 数量() As System.Nullable(Of Decimal)
        Get
            Return _数量
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If Not _数量.Equals(value) Then
                SendPropertyChanging()
                _数量 = value
                SendPropertyChanged("数量")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise across
    ''' all instances. The change tracker does not need the name, and sharing avoids an allocation
    ''' on each set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' PropertyChangingEvent is the hidden field Visual Basic generates for the event. Testing it
    ''' skips the raise when nothing has subscribed. The method is Overridable, so a derived class
    ''' can change how notification is done.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this builds new args carrying the real property name for each
    ''' raise, and only when a handler is attached. Bound controls use that name to refresh the
    ''' matching value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
