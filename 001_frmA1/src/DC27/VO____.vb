' Maps one row of POrder.VO送貨地址 for LINQ to SQL, identified by the pair O2序號 and X12序號 rather than
' by a single key. Each column property is backed by the field named in its Storage setting. Each
' setter skips an equal value; otherwise it raises PropertyChanging, stores the value and raises
' PropertyChanged with the property name, the same protocol LO1訂單總表 uses. No member derives a
' value, so each property reflects exactly one column.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC27
''' <summary>
''' The table sits in the POrder schema rather than dbo, so the DataContext's connection must be
''' able to reach that schema.
''' </summary>
<Table(Name:="POrder.VO送貨地址")> _
Public Class VO送貨地址
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _O2序號 As Integer

    Private _X12序號 As Integer

    Private _數量 As Integer

    Private _稱呼 As String

    Private _簡稱 As String

    Private _電話 As String

    Private _接洽人 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _送貨地址 As String

    Private _備註 As String

    Private _順序 As System.Nullable(Of Integer)

    Private _出貨單號 As System.Nullable(Of Integer)

    Private _傳真 As String

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' First half of the composite key: LINQ to SQL identifies a row by O2序號 and X12序號 together, so
    ''' the pair, not either part alone, must be unique for identity tracking to work.
    ''' </summary>
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            ' Assigning the current value raises nothing, so a tracking DataContext does not mark
            ' the row as changed.
            If Me._O2序號 <> value Then
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second key part; reassigning either part on a tracked object alters the row's identity,
    ''' which LINQ to SQL does not accept when changes are submitted.
    ''' </summary>
    <Column(Storage:="_X12序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set(ByVal value As Integer)
            If Me._X12序號 <> value Then
                Me.SendPropertyChanging()
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, unlike the nullable 數量 in LO1訂單總表, so a newly created object holds 0 until it
    ''' is set.
    ''' </summary>
    <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Integer)
            If Me._數量 <> value Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    <Column(Storage:="_稱呼", DbType:="NVarChar(40)")> _
    Public Property 稱呼() As String
        Get
            Return Me._稱呼
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._稱呼, value) = False Then
                Me.SendPropertyChanging()
                Me._稱呼 = value
                Me.SendPropertyChanged("稱呼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only string here mapped with CanBeNull:=False, matching NOT NULL; the setter still
    ''' accepts Nothing.
    ''' </summary>
    <Column(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 簡稱() As String
        Get
            Return Me._簡稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._簡稱, value) = False Then
                Me.SendPropertyChanging()
                Me._簡稱 = value
                Me.SendPropertyChanged("簡稱")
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

    <Column(Storage:="_接洽人", DbType:="NVarChar(14)")> _
    Public Property 接洽人() As String
        Get
            Return Me._接洽人
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._接洽人, value) = False Then
                Me.SendPropertyChanging()
                Me._接洽人 = value
                Me.SendPropertyChanged("接洽人")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar rather than NVarChar like the other text columns, so characters outside the database
    ''' code page do not survive a save and reload.
    ''' </summary>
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

    <Column(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
    Public Property 送貨地址() As String
        Get
            Return Me._送貨地址
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._送貨地址, value) = False Then
                Me.SendPropertyChanging()
                Me._送貨地址 = value
                Me.SendPropertyChanged("送貨地址")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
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
    ''' Nullable, so a row can have no 順序; Nullable Equals treats two empty values as equal, so
    ''' clearing an empty value raises nothing.
    ''' </summary>
    <Column(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable too, so a row can exist with no 出貨單號; the same Equals rule applies.
    ''' </summary>
    <Column(Storage:="_出貨單號", DbType:="Int")> _
    Public Property 出貨單號() As System.Nullable(Of Integer)
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._出貨單號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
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
    ''' Sends the shared args with an empty name, so a PropertyChanging listener learns only that
    ''' some column of this row is about to change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Raises only while a handler is attached; the name each setter passes must match its property
    ''' name for data binding to refresh the right column.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
