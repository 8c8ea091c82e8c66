' Maps one row of table Stock.LMS3出庫明細 to an object that LINQ to SQL can track. Each column
' property keeps its value in the private field named by its Storage setting. A setter does
' nothing when the new value equals the stored one. Otherwise it raises PropertyChanging before
' the write and PropertyChanged, with the property's name, after it, so a DataContext can snapshot
' the original row just before the first change. MS3序號 is the only primary key, and the class
' declares no associations. 異動狀態E is a read-only enum view over the byte column 異動狀態.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC51
    <Table(Name:="Stock.LMS3出庫明細")> _
    Public Class LMS3出庫明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' raise, so no allocation happens per change. Listeners learn which property changed only
        ''' from PropertyChanged.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _年月 As String
        Private _日期 As Date
        Private _異動狀態 As Byte
        Private _數量 As Decimal
        ''' <summary>
        ''' Nullable because the Int column allows NULL. Clearing it to Nothing is a real change,
        ''' distinct from 0.
        ''' </summary>
        Private _領料人員 As System.Nullable(Of Integer)
        Private _領料部門 As String
        Private _備註 As String
        Private _料號 As String
        Private _品名規格 As String
        Private _分類 As String
        Private _分類2 As String
        Private _單位 As String
        Private _MS3序號 As Integer
        Private _M1序號 As Integer
        Private _MS1序號 As Integer
        Private _倉庫名稱 As String
        Private _倉管 As String
        ''' <summary>
        ''' Nullable here because the Bit column allows NULL, unlike the NOT NULL 可庫存 column in
        ''' M1商品材料.
        ''' </summary>
        Private _可庫存 As System.Nullable(Of Boolean)

        ''' <summary>
        ''' There are no association collections to create, so the constructor only calls the base.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The Char(4) column is fixed length, so SQL Server pads shorter values with spaces on
        ''' storage. A value read back can differ from the one assigned.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="Char(4)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side and compares ordinally.
                ' Nothing to Nothing raises no events, but Nothing to "" counts as a change.
                If (String.Equals(Me._年月, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年月 = value
                    Me.SendPropertyChanged("年月")
                End If
            End Set
        End Property

        <Column(Storage:="_日期", DbType:="Date NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                ' Date equality compares full ticks. A new value differing only in time of day
                ' still raises events, although the Date column keeps only the date.
                If ((Me._日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <Column(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 異動狀態() As Byte
            Get
                Return Me._異動狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._異動狀態 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._異動狀態 = value
                    Me.SendPropertyChanged("異動狀態")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4) allows at most 10 digits before the point and 4 after.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="Decimal(14,4) NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores trailing zeros: 1.0 = 1.00 is True, so changing only
                ' the scale raises no notification.
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_領料人員", DbType:="Int")> _
        Public Property 領料人員() As System.Nullable(Of Integer)
            Get
                Return Me._領料人員
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals treats two Nothing values as equal and Nothing vs 0 as
                ' different, so only real transitions notify.
                If (Me._領料人員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._領料人員 = value
                    Me.SendPropertyChanged("領料人員")
                End If
            End Set
        End Property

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

        <Column(Storage:="_備註", DbType:="NVarChar(60)")> _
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

        ''' <summary>
        ''' This is the only primary key and it is not database generated. A value must be assigned
        ''' before insert, and the DataContext identifies the tracked row by it.
        ''' </summary>
        <Column(Storage:="_MS3序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property MS3序號() As Integer
            Get
                Return Me._MS3序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._MS3序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._MS3序號 = value
                    Me.SendPropertyChanged("MS3序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' M1序號 and MS1序號 are plain Int columns with no Association attribute. Setting them links
        ''' no objects and, unlike M2廠商材料.M1序號, never throws.
        ''' </summary>
        <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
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

        <Column(Storage:="_MS1序號", DbType:="Int NOT NULL")> _
        Public Property MS1序號() As Integer
            Get
                Return Me._MS1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._MS1序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._MS1序號 = value
                    Me.SendPropertyChanged("MS1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_倉庫名稱", DbType:="NVarChar(30)")> _
        Public Property 倉庫名稱() As String
            Get
                Return Me._倉庫名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._倉庫名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._倉庫名稱 = value
                    Me.SendPropertyChanged("倉庫名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_倉管", DbType:="NVarChar(50)")> _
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

        <Column(Storage:="_可庫存", DbType:="Bit")> _
        Public Property 可庫存() As System.Nullable(Of Boolean)
            Get
                Return Me._可庫存
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._可庫存.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可庫存 = value
                    Me.SendPropertyChanged("可庫存")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' PropertyChangingEvent is the event's hidden backing delegate. The check skips raising
        ''' when nobody is subscribed. The method is Overridable so subclasses can intercept
        ''' notifications.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs carrying the name is built on each raise, unlike the
        ''' shared Changing args.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' This property is computed on every read from 異動狀態 through Vic.Func.EnumParse and carries
        ''' no Column attribute, so it is never stored. It has no setter, so changes go through
        ''' 異動狀態. That setter raises PropertyChanged only for "異動狀態", never for "異動狀態E", so bound
        ''' controls must refresh on the former.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 異動狀態E() As E1_異動狀態
            Get
                Return Vic.Func.EnumParse(Of E1_異動狀態)(Me.異動狀態)
            End Get
        End Property

    End Class
End Namespace
