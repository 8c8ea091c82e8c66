' Maps two detail tables of the Tax schema onto LINQ to SQL entity classes of the same shape: a
' database-generated identity key 序, a required VarChar(20) number (發票號碼 or 折讓單號碼), an Int 順序, an
' optional 品名 and three Money columns. Every property setter follows one pattern. It compares the
' new value with the backing field, and only if they differ does it raise PropertyChanging, store
' the value and raise PropertyChanged with the property name. A DataContext tracking these objects
' relies on that order to note an entity before its first change, so SubmitChanges can then send
' an update for it.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Linq.Expressions

Namespace DC38
''' <summary>
''' Each instance is one row of Tax.F23銷項明細; rows are linked to a header only through the 發票號碼
''' string, since no association attribute is declared here.
''' </summary>
<Table(Name:="Tax.F23銷項明細")> _
Public Class F23銷項明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event.
    ''' Handlers therefore learn which object is about to change, but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer
    Private _發票號碼 As String
    Private _順序 As Integer
    Private _品名 As String
    Private _數量 As Decimal
    Private _單價 As Decimal
    Private _金額 As Decimal

    ''' <summary>
    ''' Identity primary key filled by the database. AutoSync.OnInsert makes LINQ to SQL read the
    ''' generated value back into _序 after SubmitChanges inserts the row, so a new object holds 0
    ''' until then.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value already held raises no events, so the entity is not marked as
            ' modified and no UPDATE is produced for it.
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If

        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False maps to the NOT NULL column. The setter itself accepts Nothing and any
    ''' length, so the 20-character limit is applied only by the database when changes are
    ''' submitted.
    ''' </summary>
    <Column(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals treats two Nothing values as equal and raises no exception
            ' when either side is Nothing.
            If (String.Equals(Me._發票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Orders the lines that share one 發票號碼. Nothing in this class keeps it unique or contiguous.
    ''' </summary>
    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The only nullable column in the class, and the only one declared as NVarChar, so it stores
    ''' Unicode text up to 200 characters.
    ''' </summary>
    <Column(Storage:="_品名", DbType:="NVarChar(200)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Money columns map to Decimal. The setter does not round, so any digits beyond the column's
    ''' four decimal places are lost only when the database stores the value.
    ''' </summary>
    <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If

        End Set
    End Property

    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Stored on its own. Setting 數量 or 單價 does not recompute it; for example, 數量 3 and 單價 10 leave
    ''' 金額 unchanged until it is assigned.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Called by every setter before the field is overwritten, while the old value is still
    ''' readable. It fires only when at least one handler is attached. It is Overridable, so a
    ''' subclass can add work ahead of each change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Called after the field has been assigned. A new PropertyChangedEventArgs is created on each
    ''' call, so bindings receive the exact property name that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

''' <summary>
''' Same layout and change-notification pattern as F23銷項明細, mapped to Tax.F24銷折明細, with 折讓單號碼 in
''' place of 發票號碼 as the required VarChar(20) link to the header.
''' </summary>
<Table(Name:="Tax.F24銷折明細")> _
Public Class F24銷折明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer
    Private _折讓單號碼 As String
    Private _順序 As Integer
    Private _品名 As String
    Private _數量 As Decimal
    Private _單價 As Decimal
    Private _金額 As Decimal

    ''' <summary>
    ''' As in F23銷項明細, this is a database identity key that is read back after insert. Until
    ''' SubmitChanges runs, new rows all hold 0 here.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Non-null VarChar(20). The setter does not check its length, and an empty string passes the
    ''' NOT NULL rule.
    ''' </summary>
    <Column(Storage:="_折讓單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 折讓單號碼() As String
        Get
            Return Me._折讓單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._折讓單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._折讓單號碼 = value
                Me.SendPropertyChanged("折讓單號碼")
            End If

        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If

        End Set
    End Property

    <Column(Storage:="_品名", DbType:="NVarChar(200)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If

        End Set
    End Property

    <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If

        End Set
    End Property

    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Kept separately from 數量 and 單價, exactly as in F23銷項明細; no code here ties the three values
    ''' together.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Reuses this class's own shared empty-name argument, so change tracking is not told which
    ''' property is changing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Raises the notification only when subscribers exist, passing the property name given by the
    ''' setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
End Namespace
