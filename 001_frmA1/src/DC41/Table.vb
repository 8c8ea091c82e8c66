' Three LINQ to SQL entity classes are mapped by attributes onto the PWork tables PW1印刷排程,
' PW2印刷工作班別 and PW3印刷工作明細. PW3 rows are children of both other classes: 印工序號 links a PW3 row to a
' PW2 row, and the nullable 排班序號 links it to a PW1 row, whose own 機台序號 points at a P02印刷機台. Every
' setter raises PropertyChanging before it writes its field and PropertyChanged after, so a
' DataContext can track the change. Reference setters and the EntitySet attach/detach callbacks
' update both ends of each link and copy the parent's key into the child.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC41

''' <summary>
''' One row of PW1印刷排程, keyed by the database-generated 序. Its PW3 children are the rows whose 排班序號
''' equals that 序.
''' </summary>
<Table(Name:="PWork.PW1印刷排程")> _
Public Class PW1印刷排程
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _序 As Integer
    ''' <summary>
    ''' The database assigns 序 as an identity value. AutoSync.OnInsert reads it back after the
    ''' insert is submitted, so a new object keeps 0 here until then.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' The setter compares before it writes, so assigning the current value raises no
            ' events and does not mark the row as changed. Every setter below follows this
            ' pattern.
            If ((Me._序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    Private _機台序號 As Integer
    <Column(Storage:="_機台序號", DbType:="Int NOT NULL")> _
    Public Property 機台序號() As Integer
        Get
            Return Me._機台序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._機台序號 = value) = False) Then
                ' Once the P02 reference has been loaded or assigned, that reference owns the key.
                ' Changing the number directly would make the two disagree, so the setter throws.
                ' To change the key, assign vP02印刷機台, which writes the field itself.
                If Me._vP02印刷機台.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._機台序號 = value
                Me.SendPropertyChanged("機台序號")
            End If
        End Set
    End Property

    Private _印刷序號 As Integer
    <Column(Storage:="_印刷序號", DbType:="Int NOT NULL")> _
    Public Property 印刷序號() As Integer
        Get
            Return Me._印刷序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._印刷序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷序號 = value
                Me.SendPropertyChanged("印刷序號")
            End If
        End Set
    End Property

    Private _組別 As String
    ''' <summary>
    ''' The database limits the column to 12 characters. The setter does not check the length.
    ''' </summary>
    <Column(Storage:="_組別", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 組別() As String
        Get
            Return Me._組別
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing, and two
            ' Nothing values count as equal.
            If (String.Equals(Me._組別, value) = False) Then
                Me.SendPropertyChanging()
                Me._組別 = value
                Me.SendPropertyChanged("組別")
            End If
        End Set
    End Property

    Private _日期 As Date
    ''' <summary>
    ''' SmallDateTime stores values to the minute in the range 1900–2079. The Date default of year 1
    ''' lies outside that range.
    ''' </summary>
    <Column(Storage:="_日期", DbType:="SmallDateTime NOT NULL")> _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Date)
            If (Me._日期 <> value) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    Private _工時 As Integer
    <Column(Storage:="_工時", DbType:="Int NOT NULL")> _
    Public Property 工時() As Integer
        Get
            Return Me._工時
        End Get
        Set(ByVal value As Integer)
            If ((Me._工時 = value) = False) Then
                Me.SendPropertyChanging()
                Me._工時 = value
                Me.SendPropertyChanged("工時")
            End If
        End Set
    End Property

    Private _順序 As Integer
    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    Private _付印版數 As Integer
    <Column(Storage:="_付印版數", DbType:="Int NOT NULL")> _
    Public Property 付印版數() As Integer
        Get
            Return Me._付印版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._付印版數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._付印版數 = value
                Me.SendPropertyChanged("付印版數")
            End If
        End Set
    End Property

    Private _進度 As Byte
    ''' <summary>
    ''' A Byte and a TinyInt share the range 0–255, so any value assigned here fits the column.
    ''' </summary>
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    Private _扣午休 As Integer
    <Column(Storage:="_扣午休", DbType:="Int NOT NULL")> _
    Public Property 扣午休() As Integer
        Get
            Return Me._扣午休
        End Get
        Set(ByVal value As Integer)
            If ((Me._扣午休 = value) = False) Then
                Me.SendPropertyChanging()
                Me._扣午休 = value
                Me.SendPropertyChanged("扣午休")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The constructor creates this set with the attach/detach callbacks, so it is not Nothing
    ''' after construction.
    ''' </summary>
    Private _dbPW3印刷工作明細 As EntitySet(Of PW3印刷工作明細)
    <Association(Name:="PW1印刷排程_PW3印刷工作明細", Storage:="_dbPW3印刷工作明細", ThisKey:="序", OtherKey:="排班序號")> _
    Public Property dbPW3印刷工作明細() As EntitySet(Of PW3印刷工作明細)
        Get
            Return Me._dbPW3印刷工作明細
        End Get
        Set(ByVal value As EntitySet(Of PW3印刷工作明細))
            ' Assign copies the given items into the existing set instead of replacing the field,
            ' so the callbacks stay wired to this object.
            Me._dbPW3印刷工作明細.Assign(value)
        End Set
    End Property

    Private _vP02印刷機台 As EntityRef(Of P02印刷機台)
    ''' <summary>
    ''' IsForeignKey marks this side as the holder of the key: 機台序號 here matches 序 on P02印刷機台.
    ''' </summary>
    <Association(Name:="P02印刷機台_PW1印刷排程", Storage:="_vP02印刷機台", ThisKey:="機台序號", OtherKey:="序", IsForeignKey:=True)> _
    Public Property vP02印刷機台() As P02印刷機台
        Get
            Return Me._vP02印刷機台.Entity
        End Get
        Set(ByVal value As P02印刷機台)
            Dim previousValue As P02印刷機台 = Me._vP02印刷機台.Entity
            ' The setter runs when the value differs or when the reference was never loaded or
            ' assigned. The second case lets even a first assignment of Nothing record the
            ' reference as assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._vP02印刷機台.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The entity is cleared before the old parent's Remove. A detach callback that
                    ' sets this property back to Nothing then sees Nothing on both sides with an
                    ' assigned reference, and does nothing.
                    Me._vP02印刷機台.Entity = Nothing
                    previousValue.dbPW1印刷排程.Remove(Me)
                End If
                ' The new entity is stored before Add runs, so an attach callback that assigns
                ' this same object back finds equal values and returns at once.
                Me._vP02印刷機台.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbPW1印刷排程.Add(Me)
                    ' The field is written directly because the 機台序號 setter would now throw. For
                    ' example, a P02 with 序 = 3 leaves 機台序號 at 3.
                    Me._機台序號 = value.序
                Else
                    ' For an Integer field, Nothing means 0.
                    Me._機台序號 = Nothing
                End If
                Me.SendPropertyChanged("vP02印刷機台")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' event. Listeners therefore learn only that something will change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        Me._dbPW3印刷工作明細 = New EntitySet(Of PW3印刷工作明細)(AddressOf Me.attach_dbPW3印刷工作明細, AddressOf Me.detach_dbPW3印刷工作明細)
        ' A default EntityRef is empty and not loaded, so the first assignment through vP02印刷機台
        ' passes the check in its setter.
        Me._vP02印刷機台 = CType(Nothing, EntityRef(Of P02印刷機台))
    End Sub

    Protected Overridable Sub SendPropertyChanging()
        ' The event's backing delegate is checked so that, with no subscribers, nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, PW1印刷排程.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike PropertyChanging, each PropertyChanged event gets its own args object
            ' carrying the property name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' The EntitySet calls this when a detail is added. Setting the back-reference runs PW3's
    ''' vPW1印刷排程 setter, which copies this row's 序 (for example 7) into the detail's 排班序號.
    ''' </summary>
    Private Sub attach_dbPW3印刷工作明細(ByVal entity As PW3印刷工作明細)
        Me.SendPropertyChanging()
        entity.vPW1印刷排程 = Me
    End Sub

    ''' <summary>
    ''' The EntitySet calls this on removal. The detail's setter then stores Nothing in 排班序號, which
    ''' is nullable, so the key becomes null rather than 0.
    ''' </summary>
    Private Sub detach_dbPW3印刷工作明細(ByVal entity As PW3印刷工作明細)
        Me.SendPropertyChanging()
        entity.vPW1印刷排程 = Nothing
    End Sub

End Class

''' <summary>
''' One row of PW2印刷工作班別, keyed by the generated 印工序號. Its PW3 children carry the same number in
''' their own 印工序號 column.
''' </summary>
<Table(Name:="PWork.PW2印刷工作班別")> _
Public Class PW2印刷工作班別
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _印工序號 As Integer
    ''' <summary>
    ''' As with PW1's 序, the identity value stays 0 on a new object until the insert is submitted
    ''' and synced back.
    ''' </summary>
    <Column(Storage:="_印工序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 印工序號() As Integer
        Get
            Return Me._印工序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._印工序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._印工序號 = value
                Me.SendPropertyChanged("印工序號")
            End If
        End Set
    End Property

    Private _機台序號 As Integer
    ''' <summary>
    ''' Here 機台序號 is a plain column with no reference object behind it, so its setter has no
    ''' foreign-key guard.
    ''' </summary>
    <Column(Storage:="_機台序號", DbType:="Int NOT NULL")> _
    Public Property 機台序號() As Integer
        Get
            Return Me._機台序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._機台序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._機台序號 = value
                Me.SendPropertyChanged("機台序號")
            End If
        End Set
    End Property

    Private _班別序號 As Integer
    <Column(Storage:="_班別序號", DbType:="Int NOT NULL")> _
    Public Property 班別序號() As Integer
        Get
            Return Me._班別序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._班別序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._班別序號 = value
                Me.SendPropertyChanged("班別序號")
            End If
        End Set
    End Property

    Private _日期 As Date
    ''' <summary>
    ''' A Date column keeps only the calendar day, so any time part of the value is not stored.
    ''' </summary>
    <Column(Storage:="_日期", DbType:="Date NOT NULL")> _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Date)
            If (Me._日期 <> value) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    Private _上班時間 As Date
    <Column(Storage:="_上班時間", DbType:="SmallDateTime NOT NULL")> _
    Public Property 上班時間() As Date
        Get
            Return Me._上班時間
        End Get
        Set(ByVal value As Date)
            If (Me._上班時間 <> value) Then
                Me.SendPropertyChanging()
                Me._上班時間 = value
                Me.SendPropertyChanged("上班時間")
            End If
        End Set
    End Property

    Private _下班時間 As Nullable(Of Date)
    ''' <summary>
    ''' A Nullable with no value maps to NULL. Nullable.Equals compares both HasValue and the value,
    ''' so assigning Nothing again raises no events.
    ''' </summary>
    <Column(Storage:="_下班時間", DbType:="SmallDateTime")> _
    Public Property 下班時間() As Nullable(Of Date)
        Get
            Return Me._下班時間
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._下班時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._下班時間 = value
                Me.SendPropertyChanged("下班時間")
            End If
        End Set
    End Property

    Private _工時 As Integer
    <Column(Storage:="_工時", DbType:="Int NOT NULL")> _
    Public Property 工時() As Integer
        Get
            Return Me._工時
        End Get
        Set(ByVal value As Integer)
            If ((Me._工時 = value) = False) Then
                Me.SendPropertyChanging()
                Me._工時 = value
                Me.SendPropertyChanged("工時")
            End If
        End Set
    End Property

    Private _領機 As Integer
    <Column(Storage:="_領機", DbType:="Int NOT NULL")> _
    Public Property 領機() As Integer
        Get
            Return Me._領機
        End Get
        Set(ByVal value As Integer)
            If ((Me._領機 = value) = False) Then
                Me.SendPropertyChanging()
                Me._領機 = value
                Me.SendPropertyChanged("領機")
            End If
        End Set
    End Property

    Private _二手 As Nullable(Of Integer)
    <Column(Storage:="_二手", DbType:="Int")> _
    Public Property 二手() As Nullable(Of Integer)
        Get
            Return Me._二手
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._二手.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._二手 = value
                Me.SendPropertyChanged("二手")
            End If
        End Set
    End Property

    Private _三手 As Nullable(Of Integer)
    <Column(Storage:="_三手", DbType:="Int")> _
    Public Property 三手() As Nullable(Of Integer)
        Get
            Return Me._三手
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._三手.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._三手 = value
                Me.SendPropertyChanged("三手")
            End If
        End Set
    End Property

    Private _人數 As Nullable(Of Integer)
    ''' <summary>
    ''' The database computes 人數. AutoSync.Always re-reads it after every insert and update, and
    ''' UpdateCheck.Never leaves it out of the concurrency check. Values set in code are not written
    ''' and are replaced when the row is synced.
    ''' </summary>
    <Column(Storage:="_人數", AutoSync:=AutoSync.Always, DbType:="Int", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property 人數() As Nullable(Of Integer)
        Get
            Return Me._人數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._人數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._人數 = value
                Me.SendPropertyChanged("人數")
            End If
        End Set
    End Property

    Private _PW3印刷工作明細 As EntitySet(Of PW3印刷工作明細)
    <Association(Name:="PW2印刷工作班別_PW3印刷工作明細", Storage:="_PW3印刷工作明細", ThisKey:="印工序號", OtherKey:="印工序號")> _
    Public Property PW3印刷工作明細() As EntitySet(Of PW3印刷工作明細)
        Get
            Return Me._PW3印刷工作明細
        End Get
        Set(ByVal value As EntitySet(Of PW3印刷工作明細))
            ' Assign fills the existing set, keeping the attach/detach callbacks registered in the
            ' constructor.
            Me._PW3印刷工作明細.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' The callbacks passed here keep each detail's PW2印刷工作班別 reference, and through it the
        ' detail's 印工序號, matching this set.
        Me._PW3印刷工作明細 = New EntitySet(Of PW3印刷工作明細)(AddressOf Me.attach_PW3印刷工作明細, AddressOf Me.detach_PW3印刷工作明細)
    End Sub

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, PW2印刷工作班別.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_PW3印刷工作明細(ByVal entity As PW3印刷工作明細)
        Me.SendPropertyChanging()
        ' Assigning the back-reference runs PW3's setter, which copies this row's 印工序號 into the
        ' detail.
        entity.PW2印刷工作班別 = Me
    End Sub

    Private Sub detach_PW3印刷工作明細(ByVal entity As PW3印刷工作明細)
        Me.SendPropertyChanging()
        ' PW3's reference is declared with DeleteOnNull, so clearing it on a tracked detail marks
        ' that detail for deletion rather than orphaning it.
        entity.PW2印刷工作班別 = Nothing
    End Sub

End Class

''' <summary>
''' One row of PW3印刷工作明細. It must belong to one PW2印刷工作班別 through 印工序號 and may belong to one PW1印刷排程
''' through 排班序號.
''' </summary>
<Table(Name:="PWork.PW3印刷工作明細")> _
Public Class PW3印刷工作明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _序 As Integer
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    Private _印工序號 As Integer
    <Column(Storage:="_印工序號", DbType:="Int NOT NULL")> _
    Public Property 印工序號() As Integer
        Get
            Return Me._印工序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._印工序號 = value) = False) Then
                ' After the PW2 reference is loaded or assigned, 印工序號 can change only by assigning
                ' PW2印刷工作班別. Otherwise the key and the reference would disagree.
                If Me._PW2印刷工作班別.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._印工序號 = value
                Me.SendPropertyChanged("印工序號")
            End If
        End Set
    End Property

    Private _印刷序號 As Integer
    <Column(Storage:="_印刷序號", DbType:="Int NOT NULL")> _
    Public Property 印刷序號() As Integer
        Get
            Return Me._印刷序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._印刷序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷序號 = value
                Me.SendPropertyChanged("印刷序號")
            End If
        End Set
    End Property

    Private _組別 As String
    <Column(Storage:="_組別", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 組別() As String
        Get
            Return Me._組別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._組別, value) = False) Then
                Me.SendPropertyChanging()
                Me._組別 = value
                Me.SendPropertyChanged("組別")
            End If
        End Set
    End Property

    Private _開工時間 As Nullable(Of Date)
    <Column(Storage:="_開工時間", DbType:="SmallDateTime")> _
    Public Property 開工時間() As Nullable(Of Date)
        Get
            Return Me._開工時間
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._開工時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._開工時間 = value
                Me.SendPropertyChanged("開工時間")
            End If
        End Set
    End Property

    Private _完工時間 As Nullable(Of Date)
    <Column(Storage:="_完工時間", DbType:="SmallDateTime")> _
    Public Property 完工時間() As Nullable(Of Date)
        Get
            Return Me._完工時間
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._完工時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._完工時間 = value
                Me.SendPropertyChanged("完工時間")
            End If
        End Set
    End Property

    Private _完成數量 As Integer
    <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
    Public Property 完成數量() As Integer
        Get
            Return Me._完成數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._完成數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If
        End Set
    End Property

    Private _完成版數 As Integer
    <Column(Storage:="_完成版數", DbType:="Int NOT NULL")> _
    Public Property 完成版數() As Integer
        Get
            Return Me._完成版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._完成版數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完成版數 = value
                Me.SendPropertyChanged("完成版數")
            End If
        End Set
    End Property

    Private _金額比率 As Decimal
    ''' <summary>
    ''' Decimal(7,6) leaves one digit before the point and six after, so 0.125 is stored as 0.125000
    ''' and values must stay below 10 in magnitude.
    ''' </summary>
    <Column(Storage:="_金額比率", DbType:="Decimal(7,6) NOT NULL")> _
    Public Property 金額比率() As Decimal
        Get
            Return Me._金額比率
        End Get
        Set(ByVal value As Decimal)
            If (Me._金額比率 <> value) Then
                Me.SendPropertyChanging()
                Me._金額比率 = value
                Me.SendPropertyChanged("金額比率")
            End If
        End Set
    End Property

    Private _留版狀態 As Byte
    ''' <summary>
    ''' TinyInt again, matching the Byte range 0–255.
    ''' </summary>
    <Column(Storage:="_留版狀態", DbType:="TinyInt NOT NULL")> _
    Public Property 留版狀態() As Byte
        Get
            Return Me._留版狀態
        End Get
        Set(ByVal value As Byte)
            If ((Me._留版狀態 = value) = False) Then
                Me.SendPropertyChanging()
                Me._留版狀態 = value
                Me.SendPropertyChanged("留版狀態")
            End If
        End Set
    End Property

    Private _異常原因 As Byte
    <Column(Storage:="_異常原因", DbType:="TinyInt NOT NULL")> _
    Public Property 異常原因() As Byte
        Get
            Return Me._異常原因
        End Get
        Set(ByVal value As Byte)
            If ((Me._異常原因 = value) = False) Then
                Me.SendPropertyChanging()
                Me._異常原因 = value
                Me.SendPropertyChanged("異常原因")
            End If
        End Set
    End Property

    Private _完工 As Boolean
    ''' <summary>
    ''' A Bit column maps directly onto Boolean.
    ''' </summary>
    <Column(Storage:="_完工", DbType:="Bit NOT NULL")> _
    Public Property 完工() As Boolean
        Get
            Return Me._完工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._完工 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完工 = value
                Me.SendPropertyChanged("完工")
            End If
        End Set
    End Property

    Private _分批生產 As Boolean
    <Column(Storage:="_分批生產", DbType:="Bit NOT NULL")> _
    Public Property 分批生產() As Boolean
        Get
            Return Me._分批生產
        End Get
        Set(ByVal value As Boolean)
            If ((Me._分批生產 = value) = False) Then
                Me.SendPropertyChanging()
                Me._分批生產 = value
                Me.SendPropertyChanged("分批生產")
            End If
        End Set
    End Property

    Private _排班序號 As Nullable(Of Integer)
    ''' <summary>
    ''' A nullable key makes the PW1 link optional: NULL means the detail belongs to no 排程 row.
    ''' </summary>
    <Column(Storage:="_排班序號", DbType:="Int")> _
    Public Property 排班序號() As Nullable(Of Integer)
        Get
            Return Me._排班序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._排班序號.Equals(value) = False) Then
                ' As with 印工序號, once vPW1印刷排程 is loaded or assigned, this key must be changed
                ' through that reference.
                If Me._vPW1印刷排程.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._排班序號 = value
                Me.SendPropertyChanged("排班序號")
            End If
        End Set
    End Property

    Private _工時 As Integer
    <Column(Storage:="_工時", DbType:="Int NOT NULL")> _
    Public Property 工時() As Integer
        Get
            Return Me._工時
        End Get
        Set(ByVal value As Integer)
            If ((Me._工時 = value) = False) Then
                Me.SendPropertyChanging()
                Me._工時 = value
                Me.SendPropertyChanged("工時")
            End If
        End Set
    End Property

    Private _PW2印刷工作班別 As EntityRef(Of PW2印刷工作班別)
    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing on a tracked row deletes the row
    ''' on submit instead of updating it. DeleteRule is used only when a schema is generated from
    ''' these attributes.
    ''' </summary>
    <Association(Name:="PW2印刷工作班別_PW3印刷工作明細", Storage:="_PW2印刷工作班別", ThisKey:="印工序號", OtherKey:="印工序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property PW2印刷工作班別() As PW2印刷工作班別
        Get
            Return Me._PW2印刷工作班別.Entity
        End Get
        Set(ByVal value As PW2印刷工作班別)
            Dim previousValue As PW2印刷工作班別 = Me._PW2印刷工作班別.Entity
            ' The same entry test as the other reference setters: a new value, or a reference that
            ' was never loaded or assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PW2印刷工作班別.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PW2印刷工作班別.Entity = Nothing
                    ' Removing from the old parent's set runs PW2's detach callback, which assigns
                    ' Nothing back here. Because the entity was already cleared, that inner call
                    ' finds nothing to change.
                    previousValue.PW3印刷工作明細.Remove(Me)
                End If
                Me._PW2印刷工作班別.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Add runs PW2's attach callback, which assigns this same parent again. The
                    ' inner setter sees an equal, assigned value and returns.
                    value.PW3印刷工作明細.Add(Me)
                    ' The key is copied directly because the guarded 印工序號 setter would throw now
                    ' that the reference is assigned. A parent with 印工序號 = 12 leaves 12 here.
                    Me._印工序號 = value.印工序號
                Else
                    ' Nothing assigned to this Integer field makes 印工序號 0.
                    Me._印工序號 = Nothing
                End If
                Me.SendPropertyChanged("PW2印刷工作班別")
            End If
        End Set
    End Property

    Private _vPW1印刷排程 As EntityRef(Of PW1印刷排程)
    <Association(Name:="PW1印刷排程_PW3印刷工作明細", Storage:="_vPW1印刷排程", ThisKey:="排班序號", OtherKey:="序", IsForeignKey:=True)> _
    Public Property vPW1印刷排程() As PW1印刷排程
        Get
            Return Me._vPW1印刷排程.Entity
        End Get
        Set(ByVal value As PW1印刷排程)
            Dim previousValue As PW1印刷排程 = Me._vPW1印刷排程.Entity
            ' Example: moving a detail from PW1 row A (序 5) to row B (序 9). A's set loses the
            ' detail, the reference becomes B, B's set gains it, and 排班序號 goes from 5 to 9.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._vPW1印刷排程.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._vPW1印刷排程.Entity = Nothing
                    ' Remove runs PW1's detach_dbPW3印刷工作明細, which sets this property to Nothing.
                    ' The entity was cleared first, so that nested call compares Nothing with
                    ' Nothing on an assigned reference and stops.
                    previousValue.dbPW3印刷工作明細.Remove(Me)
                End If
                Me._vPW1印刷排程.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Add runs PW1's attach_dbPW3印刷工作明細, which assigns Me back here. Storing value
                    ' first makes that nested call a no-op.
                    value.dbPW3印刷工作明細.Add(Me)
                    Me._排班序號 = value.序
                Else
                    ' 排班序號 is nullable, so clearing the reference stores a true null here rather
                    ' than 0.
                    Me._排班序號 = Nothing
                End If
                Me.SendPropertyChanged("vPW1印刷排程")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' Both references start empty and not loaded, so each first assignment passes the setter's
        ' entry test even when the value is Nothing.
        Me._PW2印刷工作班別 = CType(Nothing, EntityRef(Of PW2印刷工作班別))
        Me._vPW1印刷排程 = CType(Nothing, EntityRef(Of PW1印刷排程))
    End Sub

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, PW3印刷工作明細.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

End Namespace
