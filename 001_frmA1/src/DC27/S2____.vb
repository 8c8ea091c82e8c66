' Maps one row of the POrder.S2出貨明細 table to a LINQ to SQL entity, with one backing field and one
' property per column and an EntityRef to the parent S1出貨單 row. Every column setter compares the
' new value with the stored one and, only when they differ, raises PropertyChanging, writes the
' field, then raises PropertyChanged. This lets a change tracker record the original values and
' mark the row dirty. The vS1出貨單 setter keeps both ends of the relation in step: it moves this
' detail between the parents' dbS2出貨明細 collections and copies the parent key into _出貨單號. Once that
' reference is loaded or assigned, setting 出貨單號 directly throws, so reassigning the parent has to
' go through vS1出貨單.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System
Imports System.Collections.Generic

Namespace DC27
''' <summary>
''' Both interfaces are implemented so a DataContext can watch this entity for edits instead of
''' comparing every field when it submits.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.S2出貨明細")> _
Public Class S2出貨明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Identity primary key that the database fills in, so a new object holds 0 until it is
    ''' inserted; AutoSync.OnInsert copies the generated value back after the insert.
    ''' </summary>
    Private _序 As Integer

    ''' <summary>
    ''' Nullable foreign key matching S1出貨單.出貨單號; the vS1出貨單 setter rewrites this field directly so
    ''' it always mirrors the assigned parent, or Nothing when there is none.
    ''' </summary>
    Private _出貨單號 As Global.System.Nullable(Of Integer)

    Private _順序 As Global.System.Nullable(Of Integer)

    Private _O2序號 As Global.System.Nullable(Of Integer)

    Private _MS3序號 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Decimal(14,4) columns keep four digits after the point and up to ten before it; NOT NULL is
    ''' why these fields are plain Decimal rather than Nullable.
    ''' </summary>
    Private _數量 As Decimal

    Private _金額 As Decimal

    Private _理貨人員 As Global.System.Nullable(Of Integer)

    Private _理貨時間 As Global.System.Nullable(Of Date)

    Private _備註 As String

    Private _計價數量 As Decimal

    Private _出庫序號 As Integer

    Private _件數 As Integer

    Private _發票號碼 As String

    Private _貨號 As String

    Private _公斤 As Decimal

    Private _O3金額 As Decimal

    Private _材數 As Decimal

    Private _計價單價 As Decimal

    ''' <summary>
    ''' Holds the parent row; it can be filled lazily by the DataContext or assigned through vS1出貨單,
    ''' and HasLoadedOrAssignedValue tells the two states apart from "never touched".
    ''' </summary>
    Private _vS1出貨單 As EntityRef(Of S1出貨單)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging notification, so no arguments
    ''' object is allocated per edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        ' Starts the reference in its default, unassigned state, so HasLoadedOrAssignedValue is
        ' False until it is loaded or set.
        Me._vS1出貨單 = CType(Nothing, EntityRef(Of S1出貨單))
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Same guard as in every setter: events fire and the field is written only on a real
            ' change, so assigning the current value leaves the row unmodified.
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int")> _
    Public Property 出貨單號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal, so Nothing to Nothing is a
            ' no-op, while Nothing to 0 counts as a change.
            If (Me._出貨單號.Equals(value) = False) Then
                ' Changing the key while a parent object is present would contradict that object.
                ' Example: a detail loaded under parent 5 throws when 出貨單號 is set to 6, but
                ' setting it to 5 never gets here because the equality test fails first.
                If Me._vS1出貨單.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")> _
    Public Property O2序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._O2序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS3序號", DbType:="Int")> _
    Public Property MS3序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._MS3序號
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._MS3序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._MS3序號 = value
                Me.SendPropertyChanged("MS3序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Decimal(14,4) NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_理貨人員", DbType:="Int")> _
    Public Property 理貨人員() As Global.System.Nullable(Of Integer)
        Get
            Return Me._理貨人員
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._理貨人員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._理貨人員 = value
                Me.SendPropertyChanged("理貨人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores time only to the minute, so a value read back after saving may differ
    ''' in its seconds from the one assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_理貨時間", DbType:="SmallDateTime")> _
    Public Property 理貨時間() As Global.System.Nullable(Of Date)
        Get
            Return Me._理貨時間
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            If (Me._理貨時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._理貨時間 = value
                Me.SendPropertyChanged("理貨時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side without throwing; Nothing and a
            ' non-null string are unequal, so switching between them raises the events.
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 計價數量() As Decimal
        Get
            Return Me._計價數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._計價數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價數量 = value
                Me.SendPropertyChanged("計價數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫序號", DbType:="Int NOT NULL")> _
    Public Property 出庫序號() As Integer
        Get
            Return Me._出庫序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._出庫序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出庫序號 = value
                Me.SendPropertyChanged("出庫序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int NOT NULL")> _
    Public Property 件數() As Integer
        Get
            Return Me._件數
        End Get
        Set(ByVal value As Integer)
            If ((Me._件數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._件數 = value
                Me.SendPropertyChanged("件數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode column, unlike the NVarChar columns 備註 and 貨號, so characters
    ''' outside the database code page may not survive a save.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._發票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(20)")> _
    Public Property 貨號() As String
        Get
            Return Me._貨號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._貨號, value) = False) Then
                Me.SendPropertyChanging()
                Me._貨號 = value
                Me.SendPropertyChanged("貨號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公斤", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 公斤() As Decimal
        Get
            Return Me._公斤
        End Get
        Set(ByVal value As Decimal)
            If ((Me._公斤 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._公斤 = value
                Me.SendPropertyChanged("公斤")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O3金額", DbType:="Money NOT NULL")> _
    Public Property O3金額() As Decimal
        Get
            Return Me._O3金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._O3金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._O3金額 = value
                Me.SendPropertyChanged("O3金額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材數", DbType:="Money NOT NULL")> _
    Public Property 材數() As Decimal
        Get
            Return Me._材數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._材數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._材數 = value
                Me.SendPropertyChanged("材數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價單價", DbType:="Money NOT NULL")> _
    Public Property 計價單價() As Decimal
        Get
            Return Me._計價單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._計價單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價單價 = value
                Me.SendPropertyChanged("計價單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ThisKey and OtherKey pair this row's 出貨單號 with the parent's 出貨單號; IsForeignKey marks this
    ''' class as the child side of S1出貨單_S2出貨明細.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="S1出貨單_S2出貨明細", Storage:="_vS1出貨單", ThisKey:="出貨單號", OtherKey:="出貨單號", IsForeignKey:=True, DeleteRule:="CASCADE")> _
    Public Property vS1出貨單() As S1出貨單
        Get
            Return Me._vS1出貨單.Entity
        End Get
        Set(ByVal value As S1出貨單)
            ' The old parent is captured before the reference is overwritten so this detail can
            ' still be taken out of that parent's collection.
            Dim previousValue As S1出貨單 = Me._vS1出貨單.Entity
            ' The OrElse branch lets the first assignment run even when the value equals the
            ' current one (for example Nothing on a fresh object), which marks the reference as
            ' assigned and syncs the key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._vS1出貨單.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove, so if the collection's removal
                    ' handling calls back into this setter with Nothing, it finds the value
                    ' unchanged and already assigned, and it stops.
                    Me._vS1出貨單.Entity = Nothing
                    previousValue.dbS2出貨明細.Remove(Me)
                End If
                Me._vS1出貨單.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adds this detail to the new parent's collection so both sides agree without
                    ' a reload.
                    value.dbS2出貨明細.Add(Me)
                    ' The key is written to the field, not through 出貨單號, because that setter would
                    ' throw now that the reference is assigned. Example: moving from parent 3 to
                    ' parent 7 leaves this detail in 7's collection only, with _出貨單號 = 7.
                    Me._出貨單號 = value.出貨單號
                Else
                    ' Without a parent the foreign key becomes Nothing, so the column is saved as
                    ' NULL.
                    Me._出貨單號 = Nothing
                End If
                Me.SendPropertyChanged("vS1出貨單")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Called before each field write so a listening change tracker can copy the original values
    ''' first; Overridable lets a subclass add its own handling.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the changing notification, each call builds new arguments carrying the exact property
    ''' name, so bound listeners can refresh only that member.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class

End Namespace
