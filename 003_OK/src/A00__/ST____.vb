' Maps each row of the POrder.ST出貨標示 table onto an object for LINQ to SQL. Each object holds an
' identity key 序, a required text 出貨標示 and six TinyInt columns in two groups, ColorR/G/B and
' BColorR/G/B. Every setter compares the incoming value with its field and acts only when they
' differ. It then calls SendPropertyChanging, writes the field, and calls SendPropertyChanged with
' the property name. That order lets a change-tracking DataContext read the old value before it is
' overwritten.
Imports OK.A00系統
Namespace A00系統
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.ST出貨標示")>  _
Partial Public Class ST出貨標示
    
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by every instance and every property, with an empty name, so PropertyChanging never
    ''' says which property is about to change; only PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _出貨標示 As String
    
    Private _ColorR As Byte
    
    Private _ColorG As Byte
    
    Private _ColorB As Byte
    
    Private _BColorR As Byte
    
    Private _BColorG As Byte
    
    Private _BColorB As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The database assigns 序 on insert, and AutoSync.OnInsert copies that value back into _序, so a
    ''' new object reads 0 until it is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' Setting the value already held, e.g. 5 over 5, raises neither event.
            If ((Me._序 = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = Value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' String.Equals treats two Nothing values as equal and compares ordinally, so a change of
    ''' letter case alone counts as a change; the NOT NULL rule and the 20-character limit are not
    ''' checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標示", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property 出貨標示() As String
        Get
            Return Me._出貨標示
        End Get
        Set
            If (String.Equals(Me._出貨標示, Value) = false) Then
                Me.SendPropertyChanging
                Me._出貨標示 = Value
                Me.SendPropertyChanged("出貨標示")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt holds 0 to 255, the same range as Byte, so every value this property accepts fits
    ''' the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorR", DbType:="TinyInt NOT NULL")>  _
    Public Property ColorR() As Byte
        Get
            Return Me._ColorR
        End Get
        Set
            If ((Me._ColorR = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ColorR = Value
                Me.SendPropertyChanged("ColorR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorG", DbType:="TinyInt NOT NULL")>  _
    Public Property ColorG() As Byte
        Get
            Return Me._ColorG
        End Get
        Set
            If ((Me._ColorG = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ColorG = Value
                Me.SendPropertyChanged("ColorG")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorB", DbType:="TinyInt NOT NULL")>  _
    Public Property ColorB() As Byte
        Get
            Return Me._ColorB
        End Get
        Set
            If ((Me._ColorB = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ColorB = Value
                Me.SendPropertyChanged("ColorB")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorR", DbType:="TinyInt NOT NULL")>  _
    Public Property BColorR() As Byte
        Get
            Return Me._BColorR
        End Get
        Set
            If ((Me._BColorR = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BColorR = Value
                Me.SendPropertyChanged("BColorR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorG", DbType:="TinyInt NOT NULL")>  _
    Public Property BColorG() As Byte
        Get
            Return Me._BColorG
        End Get
        Set
            If ((Me._BColorG = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BColorG = Value
                Me.SendPropertyChanged("BColorG")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorB", DbType:="TinyInt NOT NULL")>  _
    Public Property BColorB() As Byte
        Get
            Return Me._BColorB
        End Get
        Set
            If ((Me._BColorB = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BColorB = Value
                Me.SendPropertyChanged("BColorB")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' PropertyChangingEvent is the delegate Visual Basic keeps behind the event and is Nothing
    ''' while no handler is attached; an override that stops raising the event hides changes from
    ''' any listening tracker.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Each setter passes its name as a string literal, so renaming a property means updating the
    ''' literal too, or listeners receive a name that matches no property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
