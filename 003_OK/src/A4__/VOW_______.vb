' Maps rows of dbo.VOW工單製作明細選 for LINQ to SQL, keyed by 工單編號 plus 組. The setters use the same
' compare-then-notify pattern: SendPropertyChanging before storing, and SendPropertyChanged with
' the property name after. The 自訂資料 region adds an in-memory 選 flag with no column behind it, so
' it is never loaded or saved and starts False on every object.
Namespace A4工單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VOW工單製作明細選")>  _
Public Class VOW工單製作明細選
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared args instance with an empty property name, passed on every PropertyChanging
    ''' raise.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _工單編號 As String
    
    Private _組 As Integer
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _工單類別 As Byte
    
    Private _工單名稱 As String
    
    ''' <summary>
    ''' Nullable because the 筆數 column is Int without NOT NULL.
    ''' </summary>
    Private _筆數 As System.Nullable(Of Integer)
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Together with 組, forms a two-column key, fewer columns than the four-column key of
    ''' VOW工單製作明細.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 組() As Integer
        Get
            Return Me._組
        End Get
        Set
            If ((Me._組 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._組 = value
                Me.SendPropertyChanged("組")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Here 客戶代號 is VarChar(8) without NOT NULL, so the mapping allows Nothing, unlike 客戶簡稱 below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL")>  _
    Public Property 工單類別() As Byte
        Get
            Return Me._工單類別
        End Get
        Set
            If ((Me._工單類別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單類別 = value
                Me.SendPropertyChanged("工單類別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set
            If (String.Equals(Me._工單名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int")>  _
    Public Property 筆數() As System.Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set
            ' Nullable.Equals treats Nothing and Nothing as equal; for example, changing 4 to
            ' Nothing raises both events.
            If (Me._筆數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._筆數 = value
                Me.SendPropertyChanged("筆數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Skipped when no handler is attached; overridable so a subclass can hook every mapped change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
#Region "自訂資料"
    ''' <summary>
    ''' Backing store for 選. As a Boolean field it starts False, and no mapping attribute ties it to
    ''' the database.
    ''' </summary>
    Private m_check As Boolean
    ''' <summary>
    ''' Bindable(True) offers the flag for data binding. RefreshProperties.Repaint asks property
    ''' grids and designers to repaint after it changes.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            ' Stored directly, with no SendPropertyChanging or SendPropertyChanged call. A
            ' DataContext therefore does not treat toggling it as an edit, and listeners receive
            ' no notice.
            m_check = value
        End Set
    End Property
#End Region

End Class
End Namespace
