' Maps one row of the East.D39工單明細 table for LINQ to SQL. Each column sits in a private field
' behind a property whose attribute names the field, the SQL type and nullability. Every setter
' does the same three steps when the value really changes: raise PropertyChanging, store the
' value, then raise PropertyChanged with the property name. A DataContext tracking this entity can
' use these notifications to learn which rows changed before SubmitChanges writes them.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

Namespace DC677
    <Table(Name:="East.D39工單明細")>  _
    Public Class D39工單明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        Private _序號 As Integer
        
        Private _D13序號 As Integer
        
        Private _工單編號 As String
        
        Private _工單組別 As Integer
        
        ''' <summary>
        ''' Byte matches the TinyInt column, so it holds only 0 to 255.
        ''' </summary>
        Private _進度 As Byte
        
        Private _D47序號 As Integer
        
        Private _廠商代號 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The database assigns this identity key on insert, and AutoSync.OnInsert copies the new
        ''' value back into _序號 after SubmitChanges; code should not set it for new rows.
        ''' </summary>
        <ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                ' Writing the value the property already holds raises no events, so the entity is
                ' not reported as changed.
                If ((Me._序號 = value)  _
                            = false) Then
                    ' Changing is raised before the field is overwritten, so listeners still see
                    ' the old value.
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property
        
        <ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")>  _
        Public Property D13序號() As Integer
            Get
                Return Me._D13序號
            End Get
            Set
                If ((Me._D13序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The mapping declares the column NOT NULL with at most 12 characters.
        ''' </summary>
        <ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' The shared String.Equals treats two Nothing values as equal and compares
                ' case-sensitively, so changing only letter case still counts as a change.
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property
        
        <ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set
                If ((Me._工單組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property
        
        <ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property
        
        <ColumnAttribute(Storage:="_D47序號", DbType:="Int NOT NULL")>  _
        Public Property D47序號() As Integer
            Get
                Return Me._D47序號
            End Get
            Set
                If ((Me._D47序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike 工單編號 this column allows NULL, so the property may hold Nothing.
        ''' </summary>
        <ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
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
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' One shared instance with an empty property name is reused for every changing
        ''' notification, so handlers of PropertyChanging cannot tell which property is about to
        ''' change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the event's hidden delegate field and is Nothing while no
            ' handler is attached.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike SendPropertyChanging, this creates new event args on each call so that they carry
        ''' the property's name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
