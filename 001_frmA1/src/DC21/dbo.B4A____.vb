' Maps rows of dbo.B4A印刷牌價 for LINQ to SQL: an identity key 印刷序號, an integer 製程序號, a byte 紙張厚薄, an
' optional 付印規格 string and the integer amounts 計價基數, 每令售價 and 基本量. Every setter follows the same
' sequence: compare with the backing field and, only on a real change, raise PropertyChanging,
' store the value, then raise PropertyChanged with the property's name. Loads write the Storage
' fields directly and raise no events.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC21
<Table(Name:="dbo.B4A印刷牌價")>  _
Public Class B4A印刷牌價
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' A database-assigned identity. A new object holds 0 here until an insert returns the
    ''' generated key, which AutoSync OnInsert copies back.
    ''' </summary>
    Private _印刷序號 As Integer
    
    ''' <summary>
    ''' A plain Int column. No association attribute is declared in this class, so LINQ to SQL does
    ''' not load a related row through it.
    ''' </summary>
    Private _製程序號 As Integer
    
    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 can be held.
    ''' </summary>
    Private _紙張厚薄 As Byte
    
    ''' <summary>
    ''' The only nullable column in this class: it has neither NOT NULL nor CanBeNull False, so
    ''' Nothing is stored as NULL. The 14-character limit belongs to the column and is not checked
    ''' in the setter.
    ''' </summary>
    Private _付印規格 As String
    
    Private _計價基數 As Integer
    
    Private _每令售價 As Integer
    
    Private _基本量 As Integer
    
    '''<summary>
    ''' 印刷序號
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 印刷序號() As Integer
        Get
            Return Me._印刷序號
        End Get
        Set
            If ((Me._印刷序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._印刷序號 = value
                Me.SendPropertyChanged("印刷序號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' B4_製程工序
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 紙張厚薄
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")>  _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set
            If ((Me._紙張厚薄 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 付印規格
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")>  _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set
            ' String.Equals treats Nothing and "" as different, so changing an empty value to
            ' Nothing still raises both events.
            If (String.Equals(Me._付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._付印規格 = value
                Me.SendPropertyChanged("付印規格")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 計價基數
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL")>  _
    Public Property 計價基數() As Integer
        Get
            Return Me._計價基數
        End Get
        Set
            If ((Me._計價基數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價基數 = value
                Me.SendPropertyChanged("計價基數")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 每令售價
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Int NOT NULL")>  _
    Public Property 每令售價() As Integer
        Get
            Return Me._每令售價
        End Get
        Set
            ' Integer = compares by value. Assigning 1200 over 1200 raises nothing, while 1200
            ' over 1000 raises both notices in order.
            If ((Me._每令售價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._每令售價 = value
                Me.SendPropertyChanged("每令售價")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 基本量
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set
            If ((Me._基本量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本量 = value
                Me.SendPropertyChanged("基本量")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Checks VB's hidden delegate field, so the shared empty-name args are sent only when a
        ' handler exists.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new args object is built for each raise because it carries the changed property's
            ' name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
