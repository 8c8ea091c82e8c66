' Maps each row of the Tax.F31發票期別V table or view to an object for LINQ to SQL, and reports
' property assignments through the two standard change-notification interfaces. Each setter
' follows the same order: it compares the new value with the stored one, raises PropertyChanging,
' stores the value, then raises PropertyChanged with the property's name. Because nothing is
' raised when the value is unchanged, a DataContext or data-bound control only hears about real
' changes. The key F31序號 is generated by the database and read back after an insert.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


Namespace DC38

<Table(Name:="Tax.F31發票期別V")> _
Public Class F31發票期別V
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event.
    ''' Listeners therefore learn only that this object is about to change, not which property, and
    ''' no allocation happens per assignment.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _F31序號 As Integer
    Private _格式代號 As Integer

    Private _年度 As String

    Private _期別 As String

    Private _字軌 As String

    Private _起號 As Integer

    Private _份數 As Integer

    Private _稅率 As Decimal

    Private _銷售額 As System.Nullable(Of Integer)

    Private _稅額 As System.Nullable(Of Integer)

    Private _總計 As System.Nullable(Of Integer)

    Private _開立筆數 As System.Nullable(Of Integer)

    Private _作廢筆數 As System.Nullable(Of Integer)

    Private _存在筆數 As System.Nullable(Of Integer)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' IsDbGenerated with IDENTITY means the database assigns this key when the row is inserted.
    ''' AutoSync.OnInsert makes LINQ to SQL write the generated number back into _F31序號 after
    ''' SubmitChanges, so a value set here before the insert is not the one that ends up in the row.
    ''' </summary>
    <Column(Storage:="_F31序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property F31序號() As Integer
        Get
            Return Me._F31序號
        End Get
        Set(ByVal value As Integer)
            ' Plain integer comparison: assigning the same number again raises neither event.
            If ((Me._F31序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._F31序號 = value
                Me.SendPropertyChanged("F31序號")
            End If
        End Set
    End Property

    <Column(Storage:="_格式代號", DbType:="Int NOT NULL")> _
    Public Property 格式代號() As Integer
        Get
            Return Me._格式代號
        End Get
        Set(ByVal value As Integer)
            If ((Me._格式代號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._格式代號 = value
                Me.SendPropertyChanged("格式代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL together with CanBeNull False means a row read from the database always has a value
    ''' here, and an object left holding Nothing cannot be stored in this at most 4-character
    ''' column.
    ''' </summary>
    <Column(Storage:="_年度", DbType:="NVarChar(4) NOT NULL", CanBeNull:=False)> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Nothing to Nothing counts as no change, while "a" to "A" counts as a change and
            ' raises both events.
            If (String.Equals(Me._年度, value) = False) Then
                Me.SendPropertyChanging()
                Me._年度 = value
                Me.SendPropertyChanged("年度")
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me.SendPropertyChanging()
                Me._期別 = value
                Me.SendPropertyChanged("期別")
            End If
        End Set
    End Property

    <Column(Storage:="_字軌", DbType:="VarChar(6) NOT NULL", CanBeNull:=False)> _
    Public Property 字軌() As String
        Get
            Return Me._字軌
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._字軌, value) = False) Then
                Me.SendPropertyChanging()
                Me._字軌 = value
                Me.SendPropertyChanged("字軌")
            End If
        End Set
    End Property

    <Column(Storage:="_起號", DbType:="Int NOT NULL")> _
    Public Property 起號() As Integer
        Get
            Return Me._起號
        End Get
        Set(ByVal value As Integer)
            If ((Me._起號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._起號 = value
                Me.SendPropertyChanged("起號")
            End If
        End Set
    End Property

    <Column(Storage:="_份數", DbType:="Int NOT NULL")> _
    Public Property 份數() As Integer
        Get
            Return Me._份數
        End Get
        Set(ByVal value As Integer)
            If ((Me._份數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._份數 = value
                Me.SendPropertyChanged("份數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) allows three digits before the point and two after, so the largest storable
    ''' rate is 999.99.
    ''' </summary>
    <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 稅率() As Decimal
        Get
            Return Me._稅率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._稅率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._稅率 = value
                Me.SendPropertyChanged("稅率")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a nullable column, so Nothing here stands for NULL in the row.
    ''' </summary>
    <Column(Storage:="_銷售額", DbType:="Int")> _
    Public Property 銷售額() As System.Nullable(Of Integer)
        Get
            Return Me._銷售額
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus a number, such
            ' as Nothing versus 0, as different. Clearing a value that is already Nothing
            ' therefore raises no events, but clearing 0 does.
            If (Me._銷售額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._銷售額 = value
                Me.SendPropertyChanged("銷售額")
            End If
        End Set
    End Property

    <Column(Storage:="_稅額", DbType:="Int")> _
    Public Property 稅額() As System.Nullable(Of Integer)
        Get
            Return Me._稅額
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._稅額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅額 = value
                Me.SendPropertyChanged("稅額")
            End If
        End Set
    End Property

    <Column(Storage:="_總計", DbType:="Int")> _
    Public Property 總計() As System.Nullable(Of Integer)
        Get
            Return Me._總計
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._總計.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._總計 = value
                Me.SendPropertyChanged("總計")
            End If
        End Set
    End Property

    <Column(Storage:="_開立筆數", DbType:="Int")> _
    Public Property 開立筆數() As System.Nullable(Of Integer)
        Get
            Return Me._開立筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._開立筆數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._開立筆數 = value
                Me.SendPropertyChanged("開立筆數")
            End If
        End Set
    End Property

    <Column(Storage:="_作廢筆數", DbType:="Int")> _
    Public Property 作廢筆數() As System.Nullable(Of Integer)
        Get
            Return Me._作廢筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._作廢筆數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._作廢筆數 = value
                Me.SendPropertyChanged("作廢筆數")
            End If
        End Set
    End Property

    <Column(Storage:="_存在筆數", DbType:="Int")> _
    Public Property 存在筆數() As System.Nullable(Of Integer)
        Get
            Return Me._存在筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._存在筆數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._存在筆數 = value
                Me.SendPropertyChanged("存在筆數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Runs before the field is overwritten, so a listener such as a LINQ to SQL change tracker can
    ''' still see the old value. Overridable lets a derived class extend or replace the
    ''' notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Runs after the store, passing the property's name so a binding can re-read just that
    ''' property. A new event-args object is built on each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


End Namespace
