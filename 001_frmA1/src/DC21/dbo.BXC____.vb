' Maps rows of dbo.BXC成本級數 for LINQ to SQL, keyed by the three columns 價目序號, 廠商代號 and 起始數量
' together, with a Decimal 成本價 and an optional 異動日期. No column is database-generated, so every key
' part comes from the caller before an insert. Setters raise PropertyChanging, store the value,
' and raise PropertyChanged with the name, but only when the value actually differs.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC21
<Table(Name:="dbo.BXC成本級數")>  _
Public Class BXC成本級數
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' One of three IsPrimaryKey columns, so a row is identified only by the combination. For
    ''' example, 價目序號 1, 廠商代號 "A" and 起始數量 100 is a different key from the same values with 起始數量
    ''' 500.
    ''' </summary>
    Private _價目序號 As Integer
    
    Private _廠商代號 As String
    
    ''' <summary>
    ''' Decimal(14,4) allows up to ten digits before the point and four after it.
    ''' </summary>
    Private _起始數量 As Decimal
    
    Private _成本價 As Decimal
    
    Private _異動日期 As System.Nullable(Of Date)
    
    '''<summary>
    ''' 價目序號
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價目序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 價目序號() As Integer
        Get
            Return Me._價目序號
        End Get
        Set
            If ((Me._價目序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._價目序號 = value
                Me.SendPropertyChanged("價目序號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' S0_廠商
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            ' 廠商代號 is a NOT NULL key part, yet the setter still accepts Nothing and compares it
            ' ordinally.
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 起始數量
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set
            ' Decimal = compares values, not scale, so assigning 1.50 over 1.5 counts as equal and
            ' raises nothing.
            If ((Me._起始數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始數量 = value
                Me.SendPropertyChanged("起始數量")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 成本價
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 成本價() As Decimal
        Get
            Return Me._成本價
        End Get
        Set
            If ((Me._成本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本價 = value
                Me.SendPropertyChanged("成本價")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 異動日期
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動日期", DbType:="Date")>  _
    Public Property 異動日期() As System.Nullable(Of Date)
        Get
            Return Me._異動日期
        End Get
        Set
            ' Nullable Equals treats Nothing as matching Nothing, and a date matches only the same
            ' date. By contrast, = would yield Nothing if either side were empty.
            If (Me._異動日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._異動日期 = value
                Me.SendPropertyChanged("異動日期")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Raised with the shared empty-name args, so handlers learn the name only from the
        ' PropertyChanged that follows.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
