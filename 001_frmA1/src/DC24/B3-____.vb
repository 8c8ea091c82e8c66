' Maps each row of dbo.B3A紙張牌價 to a B3A紙張牌價 object for LINQ to SQL. Every column is a property
' whose setter raises PropertyChanging before and PropertyChanged after a real change, which lets
' a DataContext track edits. The row belongs to one B0A製程科目 through 製程序號 and owns a set of BXD紙張成本
' rows matched on 紙張序號. The vB0A製程科目 setter and the attach/detach handlers change both sides of
' these links together and keep 製程序號 equal to the parent's key. The database produces two of the
' columns: the identity 紙張序號, which is read back after insert, and 牌價, which is read back after
' every insert and update.
Namespace DC24
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B3A紙張牌價")> _
Public Class B3A紙張牌價
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private _紙張序號 As Integer

    ''' <summary>
    ''' This is 0 on a new object until the insert returns the identity value. AutoSync.OnInsert
    ''' then writes that value into this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 紙張序號() As Integer
        Get
            Return Me._紙張序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._紙張序號 = value) _
                        = False) Then
                ' Raising PropertyChanging ahead of the write lets the tracker copy the original
                ' value first. A value equal to the current one skips both events.
                Me.SendPropertyChanging()
                Me._紙張序號 = value
                Me.SendPropertyChanged("紙張序號")
            End If
        End Set
    End Property

    Private _製程序號 As Integer

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")> _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._製程序號 = value) _
                        = False) Then
                ' After vB0A製程科目 is loaded or assigned, a direct key change would disagree with
                ' that reference, so it throws. Change the parent through the reference instead.
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property

    Private _磅數 As String

    ''' <summary>
    ''' This is nullable text of at most 8 characters, and the setter does not check the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally, so "080" and "80" count as different values and
            ' raise both events.
            If (String.Equals(Me._磅數, value) = False) Then
                Me.SendPropertyChanging()
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property

    Private _紙別名稱 As String

    ''' <summary>
    ''' This is nullable text of at most 14 characters, like 來紙規格 below. 來紙尺寸 allows 18.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
    Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._紙別名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property

    Private _來紙規格 As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)")> _
    Public Property 來紙規格() As String
        Get
            Return Me._來紙規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._來紙規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._來紙規格 = value
                Me.SendPropertyChanged("來紙規格")
            End If
        End Set
    End Property

    Private _來紙尺寸 As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> _
    Public Property 來紙尺寸() As String
        Get
            Return Me._來紙尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._來紙尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._來紙尺寸 = value
                Me.SendPropertyChanged("來紙尺寸")
            End If
        End Set
    End Property

    Private _裝訂紙類 As Byte

    ''' <summary>
    ''' TinyInt holds 0 to 255, the same range as Byte, so any value this property accepts fits the
    ''' column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL")> _
    Public Property 裝訂紙類() As Byte
        Get
            Return Me._裝訂紙類
        End Get
        Set(ByVal value As Byte)
            If ((Me._裝訂紙類 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._裝訂紙類 = value
                Me.SendPropertyChanged("裝訂紙類")
            End If
        End Set
    End Property

    Private _條數 As Decimal

    ''' <summary>
    ''' Decimal(5,1) allows four digits before the point and one after: 9999.9 is the largest value
    ''' it stores, and 12.34 does not fit exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條數", DbType:="Decimal(5,1) NOT NULL")> _
    Public Property 條數() As Decimal
        Get
            Return Me._條數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._條數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._條數 = value
                Me.SendPropertyChanged("條數")
            End If
        End Set
    End Property

    Private _基重 As String

    ''' <summary>
    ''' Kept as text, not as a number, so the comparison in the setter is a string comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")> _
    Public Property 基重() As String
        Get
            Return Me._基重
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._基重, value) = False) Then
                Me.SendPropertyChanging()
                Me._基重 = value
                Me.SendPropertyChanged("基重")
            End If
        End Set
    End Property

    Private _令重 As Decimal

    ''' <summary>
    ''' Decimal(9,4) allows five digits before the point and four after, up to 99999.9999.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 令重() As Decimal
        Get
            Return Me._令重
        End Get
        Set(ByVal value As Decimal)
            If ((Me._令重 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._令重 = value
                Me.SendPropertyChanged("令重")
            End If
        End Set
    End Property

    Private _價別 As Byte

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property

    Private _單價 As Decimal

    ''' <summary>
    ''' Money keeps four decimal places and has a far wider range than the SmallMoney columns of
    ''' B2A面積牌價.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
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

    Private _牌價 As Decimal?

    ''' <summary>
    ''' 牌價 is computed by the database. IsDbGenerated keeps a locally assigned value from being
    ''' written, and AutoSync.Always reloads the column after every insert and update.
    ''' UpdateCheck.Never leaves it out of the optimistic concurrency check, so a change made by the
    ''' server does not cause a conflict.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Money", IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 牌價() As Decimal?
        Get
            Return Me._牌價
        End Get
        Set(ByVal value As Decimal?)
            ' A new object holds Nothing until the database supplies the value. Nullable Equals
            ' counts Nothing and 0 as different.
            If (Me._牌價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._牌價 = value
                Me.SendPropertyChanged("牌價")
            End If
        End Set
    End Property

    Private _單位 As Byte

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL")> _
    Public Property 單位() As Byte
        Get
            Return Me._單位
        End Get
        Set(ByVal value As Byte)
            If ((Me._單位 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    Private _折扣比 As Integer

    ''' <summary>
    ''' NOT NULL with Integer, so a new object submits 0 unless this is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣比", DbType:="Int NOT NULL")> _
    Public Property 折扣比() As Integer
        Get
            Return Me._折扣比
        End Get
        Set(ByVal value As Integer)
            If ((Me._折扣比 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._折扣比 = value
                Me.SendPropertyChanged("折扣比")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Run by the set on Add. It points the child at this row and marks this row as changing first.
    ''' </summary>
    Private Sub attach_BXD紙張成本(ByVal entity As BXD紙張成本)
        Me.SendPropertyChanging()
        entity.vB3A紙張牌價 = Me
    End Sub

    ''' <summary>
    ''' Run by the set on Remove. It clears the child's reference, just as assigning Nothing to its
    ''' vB3A紙張牌價 would.
    ''' </summary>
    Private Sub detach_BXD紙張成本(ByVal entity As BXD紙張成本)
        Me.SendPropertyChanging()
        entity.vB3A紙張牌價 = Nothing
    End Sub

    ''' <summary>
    ''' The two handlers keep the child's back-reference in step with every Add and Remove on this
    ''' set.
    ''' </summary>
    Private _BXD紙張成本 As New Global.System.Data.Linq.EntitySet(Of BXD紙張成本)(AddressOf Me.attach_BXD紙張成本, AddressOf Me.detach_BXD紙張成本)


    ''' <summary>
    ''' Starts empty, with HasLoadedOrAssignedValue False, until the parent is loaded or assigned.
    ''' </summary>
    Private _B0A製程科目 As Global.System.Data.Linq.EntityRef(Of B0A製程科目)

    ''' <summary>
    ''' A child belongs here when its 紙張序號 equals this row's 紙張序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B3A紙張牌價_BXD紙張成本", Storage:="_BXD紙張成本", ThisKey:="紙張序號", OtherKey:="紙張序號")> _
    Public Property dbBXD紙張成本() As Global.System.Data.Linq.EntitySet(Of BXD紙張成本)
        Get
            Return Me._BXD紙張成本
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of BXD紙張成本))
            ' Assign refills the existing set instead of swapping the object, so the handlers run
            ' for the rows added and removed.
            Me._BXD紙張成本.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' This row is the child side. DeleteOnNull means that clearing the parent makes SubmitChanges
    ''' delete the row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B3A紙張牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property vB0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set(ByVal value As B0A製程科目)
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            ' The second test lets the first assignment through even when both sides are empty.
            ' Assigning Nothing to an unloaded reference still marks it as assigned and sets 製程序號
            ' to 0.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared first so that a callback from the old parent's
                    ' Remove, which sets this property to Nothing, finds nothing to change and
                    ' returns.
                    Me._B0A製程科目.Entity = Nothing
                    previousValue.dbB3A紙張牌價.Remove(Me)
                End If
                ' The reference is stored before the Add, so a callback that sets this parent
                ' again sees it unchanged.
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbB3A紙張牌價.Add(Me)
                    ' This writes the field because the property setter throws once the reference
                    ' is assigned.
                    Me._製程序號 = value.製程序號
                Else
                    ' The key becomes 0 when the parent is removed.
                    Me._製程序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("vB0A製程科目")
            End If
        End Set
    End Property


    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name is reused for every PropertyChanging event instead of
    ''' creating a new one each time.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' Empty default, so 製程序號 can be set directly until a parent is attached.
        Me._B0A製程科目 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of B0A製程科目))
    End Sub

    Protected Overridable Sub SendPropertyChanging()
        ' The hidden event field is Nothing when no one listens, so no event is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Each PropertyChanged call gets its own event args carrying the property name.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
