' Maps one row of the East.D38訂金審核 table for LINQ to SQL and reports edits through
' INotifyPropertyChanging and INotifyPropertyChanged. Each mapped property's setter first compares
' the new value with its backing field. Only when they differ does it call SendPropertyChanging,
' store the value, and then call SendPropertyChanged with the property name. All setters go
' through the shared empty-name changing argument and the two protected raisers. The order
' changing, assign, changed lets a change tracker see the old value before it is overwritten.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC66
<Table(Name:="East.D38訂金審核")> _
Public Class D38訂金審核
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One instance is shared by every object of this class. Because its property name is empty,
    ''' PropertyChanging listeners learn that some field is about to change but not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Int32

    Private _條碼號 As Int32

    Private _D27序號 As Int32

    Private _廠商代號 As String

    Private _簽核人員 As Int32

    Private _簽核日期 As Date?

    Private _簡稱左 As String

    Private _訂金金額 As Decimal

    Private _訂金日期 As DateTime

    Private _應付月份 As String

    Private _結帳筆號 As Int32

    Private _沖銷序號 As Int32

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The database assigns this value as an identity key, so LINQ to SQL leaves it out of the
    ''' insert. With AutoSync.OnInsert, the generated number is read back into _序 after the insert,
    ''' so a value set beforehand is not what gets stored.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Int32
        Get
            Return Me._序
        End Get
        Set(ByVal value As Int32)
            ' Writing the same number again does nothing and raises no events, so an unchanged
            ' assignment produces no notification.
            If ((Me._序 = value) = False) Then
                ' Changing must fire while the field still holds the old value; raising it after
                ' the assignment would let a tracker capture the new value as the original.
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_條碼號", DbType:="Int NOT NULL")>
    Public Property 條碼號() As Int32
        Get
            Return Me._條碼號
        End Get
        Set(ByVal value As Int32)
            If ((Me._條碼號 = value) = False) Then
                Me.SendPropertyChanging
                Me._條碼號 = value
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property

    <Column(Storage:="_D27序號", DbType:="Int NOT NULL")>
    Public Property D27序號() As Int32
        Get
            Return Me._D27序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._D27序號 = value) = False) Then
                Me.SendPropertyChanging
                Me._D27序號 = value
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped to a nullable VarChar(8). The shared String.Equals treats two Nothing values as equal
    ''' but Nothing and an empty string as different, so switching between those two raises both
    ''' events.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")>
    Public Property 簽核人員() As Int32
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Int32)
            If ((Me._簽核人員 = value) = False) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable date mapped to SmallDateTime, which the database stores only to the minute.
    ''' Nullable Equals counts Nothing against Nothing as equal, so clearing an already empty value
    ''' raises nothing.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")>
    Public Property 簽核日期() As Date?
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Date?)
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    <Column(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱左, value) = False) Then
                Me.SendPropertyChanging
                Me._簡稱左 = value
                Me.SendPropertyChanged("簡稱左")
            End If
        End Set
    End Property

    <Column(Storage:="_訂金金額", DbType:="Money NOT NULL")>
    Public Property 訂金金額() As Decimal
        Get
            Return Me._訂金金額
        End Get
        Set(ByVal value As Decimal)
            ' Decimal comparison is by value, so 100 and 100.00 count as equal and no events fire;
            ' the Money column keeps four decimal places.
            If ((Me._訂金金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂金金額 = value
                Me.SendPropertyChanged("訂金金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Date column stores no time of day, so any time part on this DateTime is lost when saved,
    ''' while the in-memory comparison still sees two different times on the same day as a change.
    ''' </summary>
    <Column(Storage:="_訂金日期", DbType:="Date NOT NULL")>
    Public Property 訂金日期() As DateTime
        Get
            Return Me._訂金日期
        End Get
        Set(ByVal value As DateTime)
            If ((Me._訂金日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂金日期 = value
                Me.SendPropertyChanged("訂金日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length, so a shorter string read back from the database comes padded with
    ''' spaces, which String.Equals treats as different from the unpadded value.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應付月份, value) = false) Then
                Me.SendPropertyChanging
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property

    <Column(Storage:="_結帳筆號", DbType:="Int NOT NULL")>
    Public Property 結帳筆號() As Int32
        Get
            Return Me._結帳筆號
        End Get
        Set(ByVal value As Int32)
            If ((Me._結帳筆號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._結帳筆號 = value
                Me.SendPropertyChanged("結帳筆號")
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL")>
    Public Property 沖銷序號() As Int32
        Get
            Return Me._沖銷序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._沖銷序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._沖銷序號 = value
                Me.SendPropertyChanged("沖銷序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Checks VB's hidden PropertyChangingEvent delegate field, so with no subscribers nothing is
    ''' raised. Overridable lets a subclass change or add to how changes are announced.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Allocates new arguments on each call carrying the name passed by the setter, which must
    ''' match the property name for bound controls to refresh the right value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
