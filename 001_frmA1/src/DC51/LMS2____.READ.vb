' Maps one row of the Stock.LMS2安全存量 table to an object for LINQ to SQL and reports edits to each
' mapped column through INotifyPropertyChanging and INotifyPropertyChanged. Every mapped setter
' keeps the same order: compare with the stored field, raise PropertyChanging, assign, then raise
' PropertyChanged with the property's name, so a change tracker sees the object before it is
' overwritten. Rows are identified by the pair MS1序號 and M1序號, both marked as primary key. The
' last three properties are not columns; they hold values set in memory and raise no events.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC51
    ''' <summary>
    ''' [Read]LMS2安全存量
    ''' </summary>
    <Table(Name:="Stock.LMS2安全存量")> _
    Public Class LMS2安全存量
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Together with _M1序號 this forms the composite primary key, so two objects holding the
        ''' same pair of numbers stand for the same row.
        ''' </summary>
        Private _MS1序號 As Integer
        ''' <summary>
        ''' Storage names the private field, so LINQ to SQL writes loaded values straight into
        ''' _MS1序號 without going through the setter and without raising either event.
        ''' </summary>
        <Column(Storage:="_MS1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property MS1序號() As Integer
            Get
                Return Me._MS1序號
            End Get
            Set(ByVal value As Integer)
                ' Skips notification when nothing changes: setting 5 while the field already holds
                ' 5 raises neither event.
                If ((Me._MS1序號 = value) = False) Then
                    ' PropertyChanging must fire before the assignment so a listener can still
                    ' read the old value; moving it after the assignment would show listeners the
                    ' new value as the original.
                    Me.SendPropertyChanging()
                    Me._MS1序號 = value
                    ' The literal must match the property name exactly, since binding and tracking
                    ' listeners look the property up by this text; renaming the property without
                    ' changing the literal leaves them reacting to a name that no longer exists.
                    Me.SendPropertyChanged("MS1序號")
                End If
            End Set
        End Property

        Private _名稱 As String
        <Column(Storage:="_名稱", DbType:="NVarChar(30)")> _
        Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set(ByVal value As String)
                ' String.Equals is ordinal and treats Nothing and "" as different, so changing 名稱
                ' from Nothing to "" raises both events, "abc" to "ABC" does too, and setting the
                ' same text twice raises none.
                If (String.Equals(Me._名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._名稱 = value
                    Me.SendPropertyChanged("名稱")
                End If
            End Set
        End Property

        Private _M1序號 As Integer
        <Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        Private _料號 As String
        <Column(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._料號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._料號 = value
                    Me.SendPropertyChanged("料號")
                End If
            End Set
        End Property

        Private _品名規格 As String
        <Column(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名規格 = value
                    Me.SendPropertyChanged("品名規格")
                End If
            End Set
        End Property

        Private _分類 As String
        <Column(Storage:="_分類", DbType:="NVarChar(20)")> _
        Public Property 分類() As String
            Get
                Return Me._分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類 = value
                    Me.SendPropertyChanged("分類")
                End If
            End Set
        End Property

        Private _分類2 As String
        <Column(Storage:="_分類2", DbType:="NVarChar(20)")> _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類2 = value
                    Me.SendPropertyChanged("分類2")
                End If
            End Set
        End Property

        Private _單位 As String
        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        Private _組件 As Boolean
        <Column(Storage:="_組件", DbType:="Bit NOT NULL")> _
        Public Property 組件() As Boolean
            Get
                Return Me._組件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._組件 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組件 = value
                    Me.SendPropertyChanged("組件")
                End If
            End Set
        End Property

        Private _安全存量 As Decimal
        <Column(Storage:="_安全存量", DbType:="Decimal(14,4) NOT NULL")> _
        Public Property 安全存量() As Decimal
            Get
                Return Me._安全存量
            End Get
            Set(ByVal value As Decimal)
                ' Decimal comparison is by value, so setting 2.50 when 2.5 is stored counts as no
                ' change: no events fire and the field keeps 2.5 as it was.
                If ((Me._安全存量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._安全存量 = value
                    Me.SendPropertyChanged("安全存量")
                End If
            End Set
        End Property

        Private _安存序號 As Integer
        <Column(Storage:="_安存序號", DbType:="Int NOT NULL")> _
        Public Property 安存序號() As Integer
            Get
                Return Me._安存序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._安存序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._安存序號 = value
                    Me.SendPropertyChanged("安存序號")
                End If
            End Set
        End Property

        Private _備註 As String
        <Column(Storage:="_備註", DbType:="NVarChar(50)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        Private _安全存量單位 As String
        <Column(Storage:="_安全存量單位", DbType:="NVarChar(20)")> _
        Public Property 安全存量單位() As String
            Get
                Return Me._安全存量單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._安全存量單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._安全存量單位 = value
                    Me.SendPropertyChanged("安全存量單位")
                End If
            End Set
        End Property

        Private _停售 As Boolean
        <Column(Storage:="_停售", DbType:="Bit NOT NULL")> _
        Public Property 停售() As Boolean
            Get
                Return Me._停售
            End Get
            Set(ByVal value As Boolean)
                If ((Me._停售 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._停售 = value
                    Me.SendPropertyChanged("停售")
                End If
            End Set
        End Property

        Private _倉管 As String
        ''' <summary>
        ''' Unlike the other strings this column is NOT NULL with CanBeNull:=False, and the field
        ''' starts as Nothing, so a new object needs a value for 倉管 before it is saved.
        ''' </summary>
        <Column(Storage:="_倉管", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 倉管() As String
            Get
                Return Me._倉管
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._倉管, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._倉管 = value
                    Me.SendPropertyChanged("倉管")
                End If
            End Set
        End Property

        Private _領料部門 As String
        <Column(Storage:="_領料部門", DbType:="NVarChar(20)")> _
        Public Property 領料部門() As String
            Get
                Return Me._領料部門
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._領料部門, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._領料部門 = value
                    Me.SendPropertyChanged("領料部門")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared, name-less PropertyChangingEventArgs is reused by every instance and every
        ''' property, so PropertyChanging listeners learn only that the object is about to change,
        ''' not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Overridable so a derived class can add work before each change; the check reads the
        ''' hidden PropertyChangingEvent field VB creates for the event, so nothing is raised when
        ''' no handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, LMS2安全存量.emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike SendPropertyChanging, builds fresh event args carrying propertyName on each call.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        ''' <summary>
        ''' Not mapped to a column and without change events: the value starts at zero, lives only
        ''' in this object and is never loaded or saved by LINQ to SQL; Bindable(True) only marks it
        ''' for data binding, and a bound control is not told when code assigns it.
        ''' </summary>
        Private m_庫存數量 As Decimal = 0S
        <Bindable(True)> _
        Public Property 庫存數量() As Decimal
            Get
                Return m_庫存數量
            End Get
            Set(ByVal value As Decimal)
                m_庫存數量 = value
            End Set
        End Property

        ''' <summary>
        ''' Every new object starts with E1_異動狀態.期初; like 庫存數量 it is neither mapped nor announced
        ''' through PropertyChanged.
        ''' </summary>
        Private m_異動狀態 As E1_異動狀態 = E1_異動狀態.期初
        <System.ComponentModel.Bindable(True)> _
        Public Property 異動狀態E() As E1_異動狀態
            Get
                ' The getter passes the stored field through Vic.Func.EnumParse instead of
                ' returning it directly, while the setter stores the value as given.
                Return Vic.Func.EnumParse(Of E1_異動狀態)(m_異動狀態)
            End Get
            Set(ByVal value As E1_異動狀態)
                m_異動狀態 = value
            End Set
        End Property

        ''' <summary>
        ''' Another in-memory value beside 庫存數量, starting at zero, with no column and no change
        ''' events.
        ''' </summary>
        Private m_異動數量 As Decimal = 0S
        <System.ComponentModel.Bindable(True)> _
        Public Property 異動數量() As Decimal
            Get
                Return m_異動數量
            End Get
            Set(ByVal value As Decimal)
                m_異動數量 = value
            End Set
        End Property

    End Class
End Namespace
