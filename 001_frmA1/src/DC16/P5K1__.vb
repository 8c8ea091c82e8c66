' Maps each row of the PWork.P5K1價目 table to a LINQ to SQL entity whose public properties wrap the
' private fields named in each ColumnAttribute's Storage. Every setter compares the incoming value
' with the stored one. Only when they differ does it raise PropertyChanging, write the field, and
' then raise PropertyChanged with the property's name. A DataContext tracking the object depends
' on the changing notification arriving before the write, so that it can keep the original values
' for the UPDATE it builds. The 序 key comes from the database and is copied back after an insert,
' so callers leave it unset.
Namespace DC16
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.P5K1價目")>  _
Public Class P5K1價目
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance is shared by every object and every property. PropertyChanging is always raised
    ''' with an empty property name here, so a single args object serves all changes and no new one
    ''' is allocated for each write.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer

    Private _紙張厚薄 As Byte

    Private _付印規格 As String

    Private _牌價等級 As String

    Private _廠商代號 As String

    Private _起始數量 As Decimal

    Private _計價基數 As Integer

    Private _價格 As Integer

    Private _基本量 As Integer

    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means SubmitChanges does not send this column on
    ''' insert. The identity value SQL Server assigns is then read back into _序 after the row is
    ''' inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' Equal values exit without raising any event, so assigning 5 over 5 leaves the entity
            ' unmodified in change tracking.
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt and Byte share the range 0 to 255, so every Byte value this property accepts fits
    ''' the column.
    ''' </summary>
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
    
    ''' <summary>
    ''' The setter checks neither the 14-character limit nor the NOT NULL rule. Both are left to the
    ''' database when the row is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set
            ' The shared String.Equals compares without throwing when either side is Nothing, and
            ' it treats Nothing against Nothing as equal, so no change is raised in that case.
            If (String.Equals(Me._付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._付印規格 = value
                Me.SendPropertyChanged("付印規格")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 牌價等級() As String
        Get
            Return Me._牌價等級
        End Get
        Set
            If (String.Equals(Me._牌價等級, value) = false) Then
                Me.SendPropertyChanging
                Me._牌價等級 = value
                Me.SendPropertyChanged("牌價等級")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(14,4) keeps four fractional digits and ten integral ones, so 9999999999.9999 is the
    ''' largest value the column holds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set
            If ((Me._起始數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始數量 = value
                Me.SendPropertyChanged("起始數量")
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格", DbType:="Int NOT NULL")>  _
    Public Property 價格() As Integer
        Get
            Return Me._價格
        End Get
        Set
            If ((Me._價格 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._價格 = value
                Me.SendPropertyChanged("價格")
            End If
        End Set
    End Property
    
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
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' PropertyChangingEvent is VB's hidden delegate field behind the event and is Nothing when no
    ''' handler is attached. The method is Overridable, so a derived class can intercept the
    ''' notification that precedes every field write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' A new args object is built on each call because, unlike the changing notification, it
    ''' carries the name of the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
