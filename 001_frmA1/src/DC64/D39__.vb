' Maps each row of the East.D39工單明細 table to a D39順位 object for LINQ to SQL, with one private
' field and one public property per column. Every setter compares the new value with the stored
' one, and only on a real change calls SendPropertyChanging, assigns, then calls
' SendPropertyChanged with the property's name. LINQ to SQL reads and writes the private fields
' named in each Column Storage directly, so loading rows raises no events. Edits made through the
' properties reach a DataContext's change tracker. 序號 is filled by the database on insert, and
' every other value comes from the caller.
Imports System.Data.Linq.Mapping
Namespace DC64
''' <summary>
''' The East schema prefix is part of the mapped name, so queries name that schema explicitly
''' instead of relying on the connection's default schema.
''' </summary>
<Table(Name:="East.D39工單明細")> _
Public Class D39順位
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _序號 As System.Int32

    Private _工單編號 As String

    Private _工單組別 As System.Int32

    Private _製程名稱 As String

    ''' <summary>
    ''' Nullable because the Int column allows NULL, so Nothing and 0 are distinct values here.
    ''' </summary>
    Private _項目順序 As System.Nullable(Of Int32)

    ''' <summary>
    ''' Byte matches TinyInt, so the range is 0 to 255.
    ''' </summary>
    Private _計價公式 As System.Byte

    Private _順位 As String

    Private _暫停 As Boolean

    Private _前關數量 As System.Int32

    Private _旗標排程 As Boolean

    Private _完成數量 As System.Int32

    Private _轉發外 As Boolean

    Private _旗標流程 As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IDENTITY with IsDbGenerated leaves this column out of the INSERT, and AutoSync.OnInsert
    ''' reads the generated number back into _序號 after submit. As primary key it also matches rows
    ''' in the identity cache and in updates and deletes, so it should not be changed on a tracked
    ''' object.
    ''' </summary>
    <Column(Storage:="_序號", DbType:="Int NOT NULL IDENTITY", AutoSync:=AutoSync.OnInsert, IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As System.Int32
        Get
            Return Me._序號
        End Get
        Set(ByVal value As System.Int32)
            ' Reassigning the current value raises nothing, so the tracker sees no modification
            ' and issues no UPDATE for it.
            If ((Me._序號 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and accepts Nothing on either side. Nothing
            ' and an empty string count as different, so switching between them raises both
            ' events.
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
    Public Property 工單組別() As System.Int32
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._工單組別 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_項目順序", DbType:="Int")> _
    Public Property 項目順序() As System.Nullable(Of Int32)
        Get
            Return Me._項目順序
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            If (Me._項目順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._項目順序 = value
                Me.SendPropertyChanged("項目順序")
            End If
        End Set
    End Property

    <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
    Public Property 計價公式() As System.Byte
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._計價公式 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(3) is fixed-length, so SQL Server pads stored values with spaces; "A" comes back as "A"
    ''' plus two spaces, and assigning "A" again then counts as a change.
    ''' </summary>
    <Column(Storage:="_順位", DbType:="Char(3)")> _
    Public Property 順位() As String
        Get
            Return Me._順位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._順位, value) = False) Then
                Me.SendPropertyChanging()
                Me._順位 = value
                Me.SendPropertyChanged("順位")
            End If
        End Set
    End Property

    <Column(Storage:="_暫停", DbType:="Bit NOT NULL")> _
    Public Property 暫停() As Boolean
        Get
            Return Me._暫停
        End Get
        Set(ByVal value As Boolean)
            If ((Me._暫停 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._暫停 = value
                Me.SendPropertyChanged("暫停")
            End If
        End Set
    End Property

    <Column(Storage:="_前關數量", DbType:="Int NOT NULL")> _
    Public Property 前關數量() As System.Int32
        Get
            Return Me._前關數量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._前關數量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._前關數量 = value
                Me.SendPropertyChanged("前關數量")
            End If
        End Set
    End Property

    <Column(Storage:="_旗標排程", DbType:="Bit NOT NULL")> _
    Public Property 旗標排程() As Boolean
        Get
            Return Me._旗標排程
        End Get
        Set(ByVal value As Boolean)
            If ((Me._旗標排程 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._旗標排程 = value
                Me.SendPropertyChanged("旗標排程")
            End If
        End Set
    End Property

    <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
    Public Property 完成數量() As System.Int32
        Get
            Return Me._完成數量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._完成數量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If
        End Set
    End Property

    <Column(Storage:="_轉發外", DbType:="Bit NOT NULL")> _
    Public Property 轉發外() As Boolean
        Get
            Return Me._轉發外
        End Get
        Set(ByVal value As Boolean)
            If ((Me._轉發外 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._轉發外 = value
                Me.SendPropertyChanged("轉發外")
            End If
        End Set
    End Property

    <Column(Storage:="_旗標流程", DbType:="Bit NOT NULL")> _
    Public Property 旗標流程() As Boolean
        Get
            Return Me._旗標流程
        End Get
        Set(ByVal value As Boolean)
            If ((Me._旗標流程 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._旗標流程 = value
                Me.SendPropertyChanged("旗標流程")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every changing notification, so raising it
    ''' allocates nothing, but listeners cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB creates for the event and is Nothing
        ' until a handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' This notification carries the property name, so a new args object is built on each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
End Namespace
