' Maps rows of table Wag.W09其他項目 to objects that LINQ to SQL can track, using the same pattern as
' W01薪資設定. Each setter returns on an unchanged value, and otherwise raises PropertyChanging,
' assigns the field, then raises PropertyChanged. Unlike that class, its key is produced by the
' database on insert rather than by the caller.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC36


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W09其他項目")> _
Public Class W09其他項目
    Implements System.ComponentModel.INotifyPropertyChanging, INotifyPropertyChanged

    Private _序 As Integer

    Private _項目名稱 As String

    Private _項目政策 As Byte

    Private _項目單價 As Integer

    Private _加項 As Boolean

    ''' <summary>
    ''' Nullable because its column allows NULL; Nothing is stored as NULL.
    ''' </summary>
    Private _順序 As System.Nullable(Of Integer)

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' IDENTITY key: LINQ to SQL leaves it out of the INSERT, and AutoSync.OnInsert reads the
    ''' generated number back into the object afterwards. On a new object the value stays 0 until
    ''' SubmitChanges finishes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return _序
        End Get
        Set(ByVal value As Integer)
            If ((_序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable string limited to 10 characters by its column; the length is not checked here.
    ''' </summary>
    <ColumnAttribute(Storage:="_項目名稱", DbType:="NVarChar(10)")> _
    Public Property 項目名稱() As String
        Get
            Return _項目名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(_項目名稱, value) = False) Then
                Me.SendPropertyChanging()
                _項目名稱 = value
                Me.SendPropertyChanged("項目名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte for a TinyInt column, so values run from 0 to 255.
    ''' </summary>
    <ColumnAttribute(Storage:="_項目政策", DbType:="TinyInt NOT NULL")> _
    Public Property 項目政策() As Byte
        Get
            Return _項目政策
        End Get
        Set(ByVal value As Byte)
            If ((_項目政策 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _項目政策 = value
                Me.SendPropertyChanged("項目政策")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_項目單價", DbType:="Int NOT NULL")> _
    Public Property 項目單價() As Integer
        Get
            Return _項目單價
        End Get
        Set(ByVal value As Integer)
            If ((_項目單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _項目單價 = value
                Me.SendPropertyChanged("項目單價")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_加項", DbType:="Bit NOT NULL")> _
    Public Property 加項() As Boolean
        Get
            Return _加項
        End Get
        Set(ByVal value As Boolean)
            If ((_加項 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _加項 = value
                Me.SendPropertyChanged("加項")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return _順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals is used so that a change between Nothing and a number is detected,
            ' which VB's = would miss.
            If (_順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raises the shared empty-name PropertyChanging arguments only when a listener is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Raises PropertyChanged with the property's name only when a listener is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
End Namespace
