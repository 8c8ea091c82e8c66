' Maps one row of PWork.P02印刷機台 for LINQ to SQL: a database-generated integer key, a required
' short text, an ordering number, a bit flag, an optional short code and a byte column. Every
' setter follows one pattern. It skips equal values; otherwise it raises PropertyChanging, stores
' the value and raises PropertyChanged with the property's name, so a DataContext records only
' real edits.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC23
<Table(Name:="PWork.P02印刷機台")> _
Public Class P02印刷機台
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer

    Private _名稱 As String

    Private _順序 As Integer

    Private _停用 As Boolean

    Private _廠商代號 As String

    Private _幣別 As Byte
    ''' <summary>
    ''' The key is an IDENTITY column, so the database assigns it on insert. AutoSync.OnInsert then
    ''' copies the generated value back into 序 after SubmitChanges, so any value set here before
    ''' inserting is not what gets stored.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column rejects nulls and holds at most eight characters, but the setter checks neither,
    ''' so such values reach the database as they are.
    ''' </summary>
    <Column(Storage:="_名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares by value and accepts Nothing on either side.
            ' Nothing to Nothing raises no events, while Nothing to any string does.
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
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
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike 名稱, this column allows nulls, so Nothing is a valid value here.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte matches TinyInt, so the property's type already limits values to 0 through 255.
    ''' </summary>
    <Column(Storage:="_幣別", DbType:="TinyInt NOT NULL")> _
    Public Property 幣別() As Byte
        Get
            Return Me._幣別
        End Get
        Set(ByVal value As Byte)
            If ((Me._幣別 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._幣別 = value
                Me.SendPropertyChanged("幣別")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
