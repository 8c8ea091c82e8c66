' Maps one row of the dbo.X43產品異動 table to a LINQ to SQL entity; each column attribute ties a
' property to its private storage field. Every property setter follows the same pattern: skip if
' the value is unchanged, otherwise raise PropertyChanging, store the value, then raise
' PropertyChanged with the column's name. A DataContext can use these two events to track which
' rows to update on submit.
Namespace DC612
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X43產品異動")> _
Public Class X43產品異動
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise,
    ''' so no allocation happens per assignment; listeners learn only that the object is about to
    ''' change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _異動序號 As Integer
    Private _X42序號 As Integer
    Private _日期 As Date
    Private _數量 As Integer
    Private _異動狀態 As Byte
    Private _關聯序號 As Integer
    Private _備註 As String

    ''' <summary>
    ''' IsDbGenerated keeps this identity column out of the INSERT, and AutoSync.OnInsert reads the
    ''' database-assigned key back into _異動序號 after the row is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 異動序號() As Integer
        Get
            Return Me._異動序號
        End Get
        Set(ByVal value As Integer)
            ' Assigning the current value raises no events, so writing 5 over an existing 5 leaves
            ' the entity unmarked as modified.
            If ((Me._異動序號 = value) _
                        = False) Then
                ' The changing event fires before the field is overwritten, so a listener can
                ' still read the old value; the changed event follows the store.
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

    ''' <summary>
    ''' TinyInt maps to Byte, so the range is 0 to 255; converting a larger Integer into this
    ''' property raises an OverflowException before the setter runs.
    ''' </summary>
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
    ''' The setter itself accepts Nothing and strings of any length; the NOT NULL and 50-character
    ''' limits are checked only by the database when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals treats Nothing equal to Nothing without throwing, but Nothing
            ' differs from an empty string, so switching between them raises both events.
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field Visual Basic creates for the event;
        ' it is Nothing when no handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            ' A new argument object is built on each raise so it can carry the name of the
            ' property that changed.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
