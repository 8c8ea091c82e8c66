' Maps rows of East.VH112待審單號 to objects for LINQ to SQL. It has the same columns, key and
' notification scheme as D26採購單號V, with the properties declared in a different order. Column
' mapping follows the attributes rather than declaration order, so the order here has no effect on
' loading or saving. Each setter raises PropertyChanging before and PropertyChanged after the
' field changes, and it does so only when the new value differs. 廠號 and 廠商 are computed on read
' from the stored vendor fields and are never persisted.
Imports System.Data.Linq
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC65
<Table(Name:="East.VH112待審單號")> _
Public Class VH112待審單號
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "自訂屬性名稱"
    ''' <summary>
    ''' This is unmapped and recomputed from the _廠商代號 field on each read. Because it reads the
    ''' field, it works the same whether the object was filled by the loader or by the setter.
    ''' </summary>
    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(True)> _
    Public ReadOnly Property 廠號() As String
        Get
            Return Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    ''' <summary>
    ''' The attribute order differs from 廠號, which has no effect. The value depends on two fields,
    ''' yet neither setter announces a change to 廠商 itself.
    ''' </summary>
    <Bindable(True), RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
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
    ''' This field is named by Storage, so the loader fills it directly and skips the setter's
    ''' events.
    ''' </summary>
    Private _採購單號 As String

    ''' <summary>
    ''' Visual Basic named arguments ignore case, so Storage here and storage elsewhere set the same
    ''' attribute property. CanBeNull:=False together with IsPrimaryKey makes this the non-null
    ''' identity used to match and update rows.
    ''' </summary>
    <Column(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(ByVal value As String)
            ' Me. is only explicit qualification and changes nothing. The comparison is ordinal
            ' and tolerates Nothing, so assigning the same string twice raises events only the
            ' first time.
            If Not String.Equals(Me._採購單號, value) Then
                ' Announcing before the assignment lets a tracking DataContext record the current
                ' value as the original.
                Me.SendPropertyChanging()
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property

    Private _廠商代號 As String
    ''' <summary>
    ''' This column allows at most eight non-Unicode characters. SQL Server rejects a longer value
    ''' when changes are submitted.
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


    Private _審核人員 As Integer

    ''' <summary>
    ''' This is a non-nullable Int column held as Integer. Not (a = b) is the same test as a
    ''' &lt;&gt; b used in other setters, and 0 is the value until one is assigned.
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
    ''' Nullable because the column allows NULL. SmallDateTime stores only minutes, within
    ''' 1900-01-01 to 2079-06-06.
    ''' </summary>
    Private _審核日期 As System.Nullable(Of Date)
    <Column(storage:="_審核日期", DbType:="SmallDateTime")> _
    Public Property 審核日期() As System.Nullable(Of Date)
        Get
            Return _審核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Two empty Nullable values compare equal, so assigning Nothing to an already empty
            ' date raises nothing.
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
    ''' Nullable(Of Date) is the same type as System.Nullable(Of Date) used elsewhere; only the
    ''' qualification differs.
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
    ''' A NULL count loads as Nothing, not 0, so callers summing it must decide how to treat empty
    ''' values.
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
    ''' Money keeps four decimal places, so a value such as 12.34567 comes back as 12.3457 after a
    ''' save and reload.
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
    ''' This quantity is also mapped to Money, so it has the same four-decimal limit as 金额.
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
    ''' This Int NOT NULL column uses the same equality test as 審核人員, so a repeated value raises no
    ''' events.
    ''' </summary>
    Private _採購人員 As Integer
    <Column(Storage:="_採購人員", DbType:="Int NOT NULL")>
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
    ''' SmallDateTime rounds to the minute, so a time set here with seconds differs from what is
    ''' read back later.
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
    ''' This is Unicode text of up to twelve characters. Nothing and an empty string count as
    ''' different values in the setter.
    ''' </summary>
    Private _採購姓名 As String
    <Column(storage:="_採購姓名", DbType:="NVarChar(12)")>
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
    ''' This is shared by all instances and carries an empty name, because only the fact that
    ''' something is about to change is reported, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Checks the event's hidden backing field so no raise happens without subscribers. A derived
    ''' class may override this to change or suppress notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A fresh PropertyChangedEventArgs is created per raise, holding the exact property name
    ''' passed in by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
