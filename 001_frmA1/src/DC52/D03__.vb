' Maps rows of the Gra.D03價格 table to objects for LINQ to SQL. Each property wraps the private
' field named in its Column attribute's Storage. Its setter raises PropertyChanging before writing
' and PropertyChanged after, so a DataContext can track edits and bindings can refresh. A row
' holds an identity key 序, a Date 啟用日期, the SmallMoney values 數量, P01 to P15 and B101 to B115, and
' a link to one D02機台 parent. That link is kept twice, as the integer D02序號 and as the EntityRef
' behind vD02機台. The vD02機台 setter keeps both, and the parent's dbD03價格 collection, in step, while
' D02序號 refuses changes once the reference holds a value.
Imports System.Data.Linq.Mapping

Namespace DC52
<Global.System.Data.Linq.Mapping.Table(Name:="Gra.D03價格")>  _
Public Class D03價格
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every instance and every property share this one args object for PropertyChanging, so
    ''' raising it allocates nothing. It names no particular property, so listeners learn which one
    ''' changed only from the PropertyChanged that follows.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Identity key; on a new object it stays 0 until an insert is submitted and the generated
    ''' value is copied back.
    ''' </summary>
    Private _序 As Integer

    ''' <summary>
    ''' Foreign key to 序 on D02機台. The vD02機台 setter writes this field directly and so bypasses the
    ''' guarded D02序號 setter.
    ''' </summary>
    Private _D02序號 As Integer

    Private _啟用日期 As Date

    ''' <summary>
    ''' This field and the 30 P and B fields below are Decimal in memory but SmallMoney in the
    ''' table. Nothing here limits them to SmallMoney's range of about ±214,748.3647 or to four
    ''' decimal places, so out-of-range values fail only when changes are submitted.
    ''' </summary>
    Private _數量 As Decimal

    Private _P01 As Decimal

    Private _P02 As Decimal

    Private _P03 As Decimal

    Private _P04 As Decimal

    Private _P05 As Decimal

    Private _P06 As Decimal

    Private _P07 As Decimal

    Private _P08 As Decimal

    Private _P09 As Decimal

    Private _P10 As Decimal

    Private _P11 As Decimal

    Private _P12 As Decimal

    Private _P13 As Decimal

    Private _P14 As Decimal

    Private _P15 As Decimal

    Private _B101 As Decimal

    Private _B102 As Decimal

    Private _B103 As Decimal

    Private _B104 As Decimal

    Private _B105 As Decimal

    Private _B106 As Decimal

    Private _B107 As Decimal

    Private _B108 As Decimal

    Private _B109 As Decimal

    Private _B110 As Decimal

    Private _B111 As Decimal

    Private _B112 As Decimal

    Private _B113 As Decimal

    Private _B114 As Decimal

    Private _B115 As Decimal

    ''' <summary>
    ''' Holds the parent D02機台. HasLoadedOrAssignedValue turns true once the parent has been loaded,
    ''' or once any value, even Nothing, has been set through vD02機台.
    ''' </summary>
    Private _vD02機台 As Global.System.Data.Linq.EntityRef(Of D02機台)

    Public Sub New()
        MyBase.New
        ' Starts with an empty EntityRef, so HasLoadedOrAssignedValue is false and D02序號 can still
        ' be set freely until a parent is loaded or assigned.
        Me._vD02機台 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of D02機台))
    End Sub

    ''' <summary>
    ''' IsDbGenerated keeps this column out of the INSERT. AutoSync.OnInsert then reads the server's
    ''' identity value back into _序 after SubmitChanges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            ' Equal values are skipped, so re-assigning the current key raises neither event.
            If ((Me._序 = value)  _
                        = false) Then
                ' PropertyChanging must fire before the field is overwritten, because a
                ' DataContext tracking this object uses that moment to keep the original values it
                ' later compares against when building the UPDATE.
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Association on vD02機台 names this column as its ThisKey.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_D02序號", DbType:="Int NOT NULL")> _
    Public Property D02序號() As Integer
        Get
            Return Me._D02序號
        End Get
        Set(value As Integer)
            If ((Me._D02序號 = value)  _
                        = false) Then
                ' Once the parent reference is loaded or assigned, changing the raw key would let
                ' the two disagree, so this throws. To move a row to another parent, set vD02機台
                ' instead, which updates this key itself.
                If Me._vD02機台.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._D02序號 = value
                Me.SendPropertyChanged("D02序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date maps to SQL date, which keeps only the day, so any time of day set here is dropped when
    ''' saved and is missing after a reload.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_啟用日期", DbType:="Date NOT NULL")> _
    Public Property 啟用日期() As Date
        Get
            Return Me._啟用日期
        End Get
        Set(value As Date)
            If ((Me._啟用日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._啟用日期 = value
                Me.SendPropertyChanged("啟用日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_數量", DbType:="SmallMoney NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(value As Decimal)
            ' Decimal equality ignores scale: changing 數量 from 12.5 to 12.50 compares equal, so no
            ' event is raised and the field keeps 12.5.
            If ((Me._數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like 數量, each of P01 to P15 and B101 to B115 maps one SmallMoney column with the same
    ''' compare, notify, write, notify steps. The Storage value must name the backing field exactly,
    ''' so renaming a field means updating its attribute too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_P01", DbType:="SmallMoney NOT NULL")> _
    Public Property P01() As Decimal
        Get
            Return Me._P01
        End Get
        Set(value As Decimal)
            If ((Me._P01 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P01 = value
                Me.SendPropertyChanged("P01")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P02", DbType:="SmallMoney NOT NULL")> _
    Public Property P02() As Decimal
        Get
            Return Me._P02
        End Get
        Set(value As Decimal)
            If ((Me._P02 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P02 = value
                Me.SendPropertyChanged("P02")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P03", DbType:="SmallMoney NOT NULL")> _
    Public Property P03() As Decimal
        Get
            Return Me._P03
        End Get
        Set(value As Decimal)
            If ((Me._P03 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P03 = value
                Me.SendPropertyChanged("P03")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P04", DbType:="SmallMoney NOT NULL")> _
    Public Property P04() As Decimal
        Get
            Return Me._P04
        End Get
        Set(value As Decimal)
            If ((Me._P04 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P04 = value
                Me.SendPropertyChanged("P04")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P05", DbType:="SmallMoney NOT NULL")> _
    Public Property P05() As Decimal
        Get
            Return Me._P05
        End Get
        Set(value As Decimal)
            If ((Me._P05 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P05 = value
                Me.SendPropertyChanged("P05")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P06", DbType:="SmallMoney NOT NULL")> _
    Public Property P06() As Decimal
        Get
            Return Me._P06
        End Get
        Set(value As Decimal)
            If ((Me._P06 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P06 = value
                Me.SendPropertyChanged("P06")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P07", DbType:="SmallMoney NOT NULL")> _
    Public Property P07() As Decimal
        Get
            Return Me._P07
        End Get
        Set(value As Decimal)
            If ((Me._P07 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P07 = value
                Me.SendPropertyChanged("P07")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P08", DbType:="SmallMoney NOT NULL")> _
    Public Property P08() As Decimal
        Get
            Return Me._P08
        End Get
        Set(value As Decimal)
            If ((Me._P08 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P08 = value
                Me.SendPropertyChanged("P08")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P09", DbType:="SmallMoney NOT NULL")> _
    Public Property P09() As Decimal
        Get
            Return Me._P09
        End Get
        Set(value As Decimal)
            If ((Me._P09 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P09 = value
                Me.SendPropertyChanged("P09")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P10", DbType:="SmallMoney NOT NULL")> _
    Public Property P10() As Decimal
        Get
            Return Me._P10
        End Get
        Set(value As Decimal)
            If ((Me._P10 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P10 = value
                Me.SendPropertyChanged("P10")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P11", DbType:="SmallMoney NOT NULL")> _
    Public Property P11() As Decimal
        Get
            Return Me._P11
        End Get
        Set(value As Decimal)
            If ((Me._P11 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P11 = value
                Me.SendPropertyChanged("P11")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P12", DbType:="SmallMoney NOT NULL")> _
    Public Property P12() As Decimal
        Get
            Return Me._P12
        End Get
        Set(value As Decimal)
            If ((Me._P12 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P12 = value
                Me.SendPropertyChanged("P12")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P13", DbType:="SmallMoney NOT NULL")> _
    Public Property P13() As Decimal
        Get
            Return Me._P13
        End Get
        Set(value As Decimal)
            If ((Me._P13 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P13 = value
                Me.SendPropertyChanged("P13")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P14", DbType:="SmallMoney NOT NULL")> _
    Public Property P14() As Decimal
        Get
            Return Me._P14
        End Get
        Set(value As Decimal)
            If ((Me._P14 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P14 = value
                Me.SendPropertyChanged("P14")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_P15", DbType:="SmallMoney NOT NULL")> _
    Public Property P15() As Decimal
        Get
            Return Me._P15
        End Get
        Set(value As Decimal)
            If ((Me._P15 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._P15 = value
                Me.SendPropertyChanged("P15")
            End If
        End Set
    End Property

    ''' <summary>
    ''' B101 to B115 are separate columns mapped like P01 to P15; no code in this class relates one
    ''' set to the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_B101", DbType:="SmallMoney NOT NULL")> _
    Public Property B101() As Decimal
        Get
            Return Me._B101
        End Get
        Set(value As Decimal)
            If ((Me._B101 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B101 = value
                Me.SendPropertyChanged("B101")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B102", DbType:="SmallMoney NOT NULL")> _
    Public Property B102() As Decimal
        Get
            Return Me._B102
        End Get
        Set(value As Decimal)
            If ((Me._B102 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B102 = value
                Me.SendPropertyChanged("B102")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B103", DbType:="SmallMoney NOT NULL")> _
    Public Property B103() As Decimal
        Get
            Return Me._B103
        End Get
        Set(value As Decimal)
            If ((Me._B103 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B103 = value
                Me.SendPropertyChanged("B103")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B104", DbType:="SmallMoney NOT NULL")> _
    Public Property B104() As Decimal
        Get
            Return Me._B104
        End Get
        Set(value As Decimal)
            If ((Me._B104 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B104 = value
                Me.SendPropertyChanged("B104")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B105", DbType:="SmallMoney NOT NULL")> _
    Public Property B105() As Decimal
        Get
            Return Me._B105
        End Get
        Set(value As Decimal)
            If ((Me._B105 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B105 = value
                Me.SendPropertyChanged("B105")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B106", DbType:="SmallMoney NOT NULL")> _
    Public Property B106() As Decimal
        Get
            Return Me._B106
        End Get
        Set(value As Decimal)
            If ((Me._B106 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B106 = value
                Me.SendPropertyChanged("B106")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B107", DbType:="SmallMoney NOT NULL")> _
    Public Property B107() As Decimal
        Get
            Return Me._B107
        End Get
        Set(value As Decimal)
            If ((Me._B107 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B107 = value
                Me.SendPropertyChanged("B107")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B108", DbType:="SmallMoney NOT NULL")> _
    Public Property B108() As Decimal
        Get
            Return Me._B108
        End Get
        Set(value As Decimal)
            If ((Me._B108 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B108 = value
                Me.SendPropertyChanged("B108")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B109", DbType:="SmallMoney NOT NULL")> _
    Public Property B109() As Decimal
        Get
            Return Me._B109
        End Get
        Set(value As Decimal)
            If ((Me._B109 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B109 = value
                Me.SendPropertyChanged("B109")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B110", DbType:="SmallMoney NOT NULL")> _
    Public Property B110() As Decimal
        Get
            Return Me._B110
        End Get
        Set(value As Decimal)
            If ((Me._B110 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B110 = value
                Me.SendPropertyChanged("B110")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B111", DbType:="SmallMoney NOT NULL")> _
    Public Property B111() As Decimal
        Get
            Return Me._B111
        End Get
        Set(value As Decimal)
            If ((Me._B111 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B111 = value
                Me.SendPropertyChanged("B111")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B112", DbType:="SmallMoney NOT NULL")> _
    Public Property B112() As Decimal
        Get
            Return Me._B112
        End Get
        Set(value As Decimal)
            If ((Me._B112 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B112 = value
                Me.SendPropertyChanged("B112")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B113", DbType:="SmallMoney NOT NULL")> _
    Public Property B113() As Decimal
        Get
            Return Me._B113
        End Get
        Set(value As Decimal)
            If ((Me._B113 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B113 = value
                Me.SendPropertyChanged("B113")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B114", DbType:="SmallMoney NOT NULL")> _
    Public Property B114() As Decimal
        Get
            Return Me._B114
        End Get
        Set(value As Decimal)
            If ((Me._B114 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B114 = value
                Me.SendPropertyChanged("B114")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_B115", DbType:="SmallMoney NOT NULL")> _
    Public Property B115() As Decimal
        Get
            Return Me._B115
        End Get
        Set(value As Decimal)
            If ((Me._B115 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B115 = value
                Me.SendPropertyChanged("B115")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ThisKey D02序號 matches OtherKey 序 on D02機台. With DeleteOnNull, setting vD02機台 to Nothing on a
    ''' tracked row marks the row for deletion at SubmitChanges instead of saving it without a
    ''' parent. DeleteRule CASCADE describes the database constraint and is used only when a schema
    ''' is created from this mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Association(Name:="D02機台_D03價格", Storage:="_vD02機台", ThisKey:="D02序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")> _
    Public Property vD02機台() As D02機台
        Get
            ' With deferred loading on the DataContext, reading Entity can load the parent from
            ' the database at this point.
            Return Me._vD02機台.Entity
        End Get
        Set(value As D02機台)
            Dim previousValue As D02機台 = Me._vD02機台.Entity
            ' Proceeds when the parent really changes, or when nothing has been loaded or assigned
            ' yet. That way the first assignment, even of Nothing, is recorded and from then on
            ' blocks the D02序號 setter.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vD02機台.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The old parent is detached first, and the reference is cleared before the
                ' removal, so the row no longer points at the old parent while it is taken out of
                ' that parent's dbD03價格.
                If (Not (previousValue) Is Nothing) Then
                    Me._vD02機台.Entity = Nothing
                    previousValue.dbD03價格.Remove(Me)
                End If
                Me._vD02機台.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Worked case: moving a row from a parent whose 序 is 3 to one whose 序 is 7
                    ' removes it from the first dbD03價格, adds it to the second and sets D02序號 to
                    ' 7.
                    value.dbD03價格.Add(Me)
                    ' The field is written directly because the D02序號 setter would now throw. Only
                    ' vD02機台 gets a PropertyChanged; D02序號 gets none.
                    Me._D02序號 = value.序
                Else
                    ' With no parent, the key falls back to 0, the Integer default; with
                    ' DeleteOnNull the row is then deleted on submit rather than saved with that
                    ' key.
                    Me._D02序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vD02機台")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A tracking DataContext subscribes here to learn that an object is about to change;
    ''' PropertyChanged below carries the property name for bindings.
    ''' </summary>
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each setter calls this before writing its field. It is Overridable, so a subclass can hook
    ''' every change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB generates for the event; it is Nothing
        ' while no one is subscribed.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, D03價格.emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Called after the field is written and builds new args each time. For a parent change the
    ''' name sent is vD02機台, not D02序號.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

End Namespace
