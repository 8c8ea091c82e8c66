' Maps each row of the table East.D49現場明細 to one object that LINQ to SQL can load, track and save.
' Each column attribute names a private field as Storage, and the mapped property wraps that
' field. Each setter writes only when the value really differs. It raises PropertyChanging before
' the write and PropertyChanged after it, so a DataContext can record the old state before the
' change. 序 is the identity key that the database fills in and copies back after an insert.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC67
''' <summary>
''' The table name carries its schema prefix, East, and the generated SQL uses it as written.
''' </summary>
<Table(Name:="East.D49現場明細")> _
Public Class D49現場明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification.
    ''' Listeners of PropertyChanging learn that the object is about to change, but not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _D48序號 As Integer

    Private _D39序號 As Integer

    Private _姓名 As String

    Private _開工時間 As System.Nullable(Of Date)

    Private _完工時間 As System.Nullable(Of Date)

    Private _分鐘數 As Integer

    Private _完成數量 As Integer

    Private _完工 As Boolean

    Private _完工金額 As Decimal

    Private _異常分鐘數 As Integer

    Private _異常原因 As Integer

    Private _異常說明 As String

    Private _正常數量 As Integer

    Private _異常數量 As Integer

    Private _處理結果 As String


    ''' <summary>
    ''' Fields start at their type defaults: 0, False, 0D and Nothing. So 姓名 is Nothing until it is
    ''' set, even though its column is NOT NULL with CanBeNull False.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsDbGenerated stops the value being sent on insert. AutoSync.OnInsert reads the new identity
    ''' back into _序 after the insert, through Storage rather than this setter.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' The comparison is true only when the value differs, so assigning the same value
            ' raises no events and leaves the entity unmarked.
            If ((Me._序 = value) _
             = False) Then
                ' The changing notice must come before the assignment so a tracker still sees the
                ' old value; reversing these lines would record the new value as the original.
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_D48序號", DbType:="Int NOT NULL")> _
    Public Property D48序號() As Integer
        Get
            Return Me._D48序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D48序號 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._D48序號 = value
                Me.SendPropertyChanged("D48序號")
            End If
        End Set
    End Property

    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The 8-character limit lives only in the DbType. This setter accepts any length, so a longer
    ''' name gets past this setter and only meets the limit at the database.
    ''' </summary>
    <Column(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing and an empty string
            ' count as different, so switching between them raises both events.
            If (String.Equals(Me._姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps minutes only and covers a narrower range than Date, so seconds are lost
    ''' and far-off dates are refused by the database.
    ''' </summary>
    <Column(Storage:="_開工時間", DbType:="SmallDateTime")> _
    Public Property 開工時間() As System.Nullable(Of Date)
        Get
            Return Me._開工時間
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals treats two Nothing values as equal and Nothing against a date as
            ' unequal, so clearing a set time fires events.
            If (Me._開工時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._開工時間 = value
                Me.SendPropertyChanged("開工時間")
            End If
        End Set
    End Property

    <Column(Storage:="_完工時間", DbType:="SmallDateTime")> _
    Public Property 完工時間() As System.Nullable(Of Date)
        Get
            Return Me._完工時間
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._完工時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._完工時間 = value
                Me.SendPropertyChanged("完工時間")
            End If
        End Set
    End Property

    <Column(Storage:="_分鐘數", DbType:="Int NOT NULL")> _
    Public Property 分鐘數() As Integer
        Get
            Return Me._分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._分鐘數 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._分鐘數 = value
                Me.SendPropertyChanged("分鐘數")
            End If
        End Set
    End Property

    <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
    Public Property 完成數量() As Integer
        Get
            Return Me._完成數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._完成數量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If
        End Set
    End Property

    <Column(Storage:="_完工", DbType:="Bit NOT NULL")> _
    Public Property 完工() As Boolean
        Get
            Return Me._完工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._完工 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._完工 = value
                Me.SendPropertyChanged("完工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money holds four decimal places. A Decimal with more digits, such as 1.23456, is stored
    ''' rounded at the database.
    ''' </summary>
    <Column(Storage:="_完工金額", DbType:="Money NOT NULL")> _
    Public Property 完工金額() As Decimal
        Get
            Return Me._完工金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._完工金額 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._完工金額 = value
                Me.SendPropertyChanged("完工金額")
            End If
        End Set
    End Property

    <Column(Storage:="_異常分鐘數", DbType:="Int NOT NULL")> _
    Public Property 異常分鐘數() As Integer
        Get
            Return Me._異常分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._異常分鐘數 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._異常分鐘數 = value
                Me.SendPropertyChanged("異常分鐘數")
            End If
        End Set
    End Property

    <Column(Storage:="_異常原因", DbType:="Int NOT NULL")> _
    Public Property 異常原因() As Integer
        Get
            Return Me._異常原因
        End Get
        Set(ByVal value As Integer)
            If ((Me._異常原因 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._異常原因 = value
                Me.SendPropertyChanged("異常原因")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike 姓名, this column has no NOT NULL, so Nothing is a valid stored value.
    ''' </summary>
    <Column(Storage:="_異常說明", DbType:="NVarChar(20)")> _
    Public Property 異常說明() As String
        Get
            Return Me._異常說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._異常說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._異常說明 = value
                Me.SendPropertyChanged("異常說明")
            End If
        End Set
    End Property

    <Column(Storage:="_正常數量", DbType:="Int NOT NULL")> _
    Public Property 正常數量() As Integer
        Get
            Return Me._正常數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._正常數量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._正常數量 = value
                Me.SendPropertyChanged("正常數量")
            End If
        End Set
    End Property

    <Column(Storage:="_異常數量", DbType:="Int NOT NULL")> _
    Public Property 異常數量() As Integer
        Get
            Return Me._異常數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._異常數量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._異常數量 = value
                Me.SendPropertyChanged("異常數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also nullable and limited to 20 characters at the database only, with the same string
    ''' comparison as 異常說明.
    ''' </summary>
    <Column(Storage:="_處理結果", DbType:="NVarChar(20)")> _
    Public Property 處理結果() As String
        Get
            Return Me._處理結果
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._處理結果, value) = False) Then
                Me.SendPropertyChanging()
                Me._處理結果 = value
                Me.SendPropertyChanged("處理結果")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subscribers receive the shared empty-name arguments from SendPropertyChanging.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can change or extend how notices are sent. Every setter
    ''' above calls this before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field Visual Basic creates behind the event; when
        ' it is Nothing no listener exists and nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notice, this builds new arguments carrying the exact property name
    ''' passed by each setter, such as 完工金額.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
