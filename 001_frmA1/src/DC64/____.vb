' Defines a LINQ to SQL entity for the table dbo.X43產品異動 that reports each column change to
' listeners. Every column property keeps its value in a private field. Its setter compares the new
' value with the stored one and, only when they differ, raises PropertyChanging, stores the value,
' then raises PropertyChanged with the property name. A DataContext tracking the object relies on
' that order to capture original values before they are overwritten. The identity key 異動序號 is
' produced by the database on insert and read back into the object.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC64
    ''' <summary>
    ''' x43產品異動
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X43產品異動")> _
    Partial Public Class X43產品異動
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' raise, so no arguments are allocated per change. As a result, listeners learn only that
        ''' the object is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These fields are the Storage targets of the column mappings, so LINQ to SQL writes them
        ''' directly when loading rows. That bypasses the setters and raises no notifications during
        ''' materialisation.
        ''' </summary>
        Private _異動序號 As Integer

        Private _X42序號 As Integer

        Private _D39序號 As Integer

        Private _日期 As Date

        Private _數量 As Integer

        Private _異動狀態 As Byte

        Private _關聯序號 As Integer

        Private _備註 As String

        Private _領料人員 As Integer

        Private _入庫人員 As Integer

        Private _工單編號 As String

        Private _工單組別 As Integer

        ''' <summary>
        ''' Builds an empty row: numeric fields start at 0, 日期 at Date's default, and 備註 and 工單編號 at
        ''' Nothing. OnCreated then runs any initialisation supplied in another part of this partial
        ''' class; if none is supplied, the call does nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            OnCreated()
        End Sub

        ''' <summary>
        ''' IsDbGenerated makes the database supply this IDENTITY value, so it is left out of the
        ''' INSERT. AutoSync.OnInsert copies the generated number back into _異動序號 after the row is
        ''' inserted, replacing whatever was assigned before.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, AutoSync:=AutoSync.OnInsert)> _
        Public Property 異動序號() As Integer
            Get
                Return Me._異動序號
            End Get
            Set(ByVal value As Integer)
                ' The guard skips both events when the value is unchanged, so reassigning the
                ' current number raises nothing and listeners see no change.
                If ((Me._異動序號 = value) _
                            = False) Then
                    ' PropertyChanging is raised before the field is written so a tracker can
                    ' still read the original value. Raising it after the assignment would let the
                    ' old value be lost.
                    Me.SendPropertyChanging()
                    Me._異動序號 = value
                    Me.SendPropertyChanged("異動序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")> _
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
        ''' Date equality compares the full value including the time of day. A change in time alone
        ''' therefore counts as a change, even though the Date column keeps only the day.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                If ((Me._日期 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 異動狀態() As Byte
            Get
                Return Me._異動狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._異動狀態 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._異動狀態 = value
                    Me.SendPropertyChanged("異動狀態")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")> _
        Public Property 關聯序號() As Integer
            Get
                Return Me._關聯序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._關聯序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._關聯序號 = value
                    Me.SendPropertyChanged("關聯序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column is NOT NULL with CanBeNull:=False, while a new object starts with Nothing in
        ''' _備註. A value must be set before the row is inserted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals handles Nothing on either side, so switching between
                ' Nothing and text is detected without a null reference error. It compares
                ' ordinally, so "ab" against "AB" counts as a change.
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料人員", DbType:="Int NOT NULL")> _
        Public Property 領料人員() As Integer
            Get
                Return Me._領料人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._領料人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._領料人員 = value
                    Me.SendPropertyChanged("領料人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫人員", DbType:="Int NOT NULL")> _
        Public Property 入庫人員() As Integer
            Get
                Return Me._入庫人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._入庫人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._入庫人員 = value
                    Me.SendPropertyChanged("入庫人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The same NOT NULL rule as for 備註 applies here, and DbType VarChar(12) limits the stored
        ''' text to 12 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' These two events implement the notification interfaces that the LINQ to SQL change
        ''' tracker and data-binding listeners subscribe to.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so a derived class can extend notification. It raises the event only when a
        ''' handler is attached, and always passes the shared empty-name arguments.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing event, this one allocates new arguments that carry the property
        ''' name, so bound controls can refresh just that property.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        Partial Private Sub OnCreated()
        End Sub
    End Class
End Namespace
