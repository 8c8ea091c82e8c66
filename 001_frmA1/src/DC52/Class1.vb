' Maps one row of the Gra.D14擱置V table to an object that LINQ to SQL can query and track. Every
' mapped setter works in the same order. It returns early when the value is unchanged; otherwise
' it raises PropertyChanging through SendPropertyChanging, stores the field, and then raises
' PropertyChanged with the property's name. A tracking DataContext can therefore record the old
' state before the first edit. D11序號 is the only primary key, and 擱置S is an unmapped, read-only
' text view of the 擱置 byte for data binding.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace DC52

    ''' <summary>
    ''' The schema prefix Gra is part of the table name that LINQ to SQL writes into the SQL it
    ''' generates.
    ''' </summary>
    <Table(Name:="Gra.D14擱置V")>
    Public Class D14擱置V
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Each field is named as a Column's Storage, so LINQ to SQL fills these fields directly
        ''' when it materializes rows, without going through the setters or raising change events.
        ''' </summary>
        Private _D11序號 As Integer
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _訂單日期 As Date
        Private _原檔名 As String
        Private _案名 As String
        Private _擱置原因 As String
        Private _作廢原因 As String
        Private _審稿人員 As Integer
        Private _審稿姓名 As String
        ''' <summary>
        ''' Holds the raw TinyInt value; 擱置S converts it through EH_擱置 for display.
        ''' </summary>
        Private _擱置 As Byte

#Region "宣告事件"
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared instance serves every PropertyChanging event because the argument carries no
        ''' property name, so a listener cannot tell which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
#End Region

        ''' <summary>
        ''' LINQ to SQL needs a public parameterless constructor to create the objects it
        ''' materializes; every field starts at its type's default value.
        ''' </summary>
        Public Sub New()
        End Sub

#Region "定義資料行"
        ''' <summary>
        ''' As the sole primary key, this value identifies the object in LINQ to SQL's identity
        ''' cache and in the WHERE clause of updates and deletes, and a change to it on a tracked
        ''' object is refused at submit.
        ''' </summary>
        <Column(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If (Me._D11序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side, so a change to or from
                ' Nothing is detected without a separate check; the comparison is ordinal, so "a"
                ' to "A" counts as a change.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property


        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_訂單日期", DbType:="DateTime NOT NULL")>
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set(ByVal value As Date)
                ' Date values compare by ticks, so a change in the time of day alone also raises
                ' both events.
                If (Me._訂單日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._訂單日期 = value
                    Me.SendPropertyChanged("訂單日期")
                End If
            End Set
        End Property

        <Column(Storage:="_原檔名", DbType:="NVarChar(250)")>
        Public Property 原檔名() As String
            Get
                Return Me._原檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._原檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._原檔名 = value
                    Me.SendPropertyChanged("原檔名")
                End If
            End Set
        End Property

        <Column(Storage:="_案名", DbType:="NVarChar(250)")>
        Public Property 案名() As String
            Get
                Return Me._案名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._案名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._案名 = value
                    Me.SendPropertyChanged("案名")
                End If
            End Set
        End Property

        <Column(Storage:="_擱置原因", DbType:="NVarChar(50)")>
        Public Property 擱置原因() As String
            Get
                Return Me._擱置原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._擱置原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._擱置原因 = value
                    Me.SendPropertyChanged("擱置原因")
                End If
            End Set
        End Property


        <Column(Storage:="_作廢原因", DbType:="NVarChar(50)")>
        Public Property 作廢原因() As String
            Get
                Return Me._作廢原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._作廢原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._作廢原因 = value
                    Me.SendPropertyChanged("作廢原因")
                End If
            End Set
        End Property

        <Column(Storage:="_審稿人員", DbType:="Int NOT NULL")>
        Public Property 審稿人員() As Integer
            Get
                Return Me._審稿人員
            End Get
            Set(ByVal value As Integer)
                If (Me._審稿人員 <> value) Then
                    Me.SendPropertyChanging()
                    Me._審稿人員 = value
                    Me.SendPropertyChanged("審稿人員")
                End If
            End Set
        End Property

        <Column(Storage:="_審稿姓名", DbType:="NVarChar(12) NOT NULL",
        CanBeNull:=False)>
        Public Property 審稿姓名() As String
            Get
                Return Me._審稿姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._審稿姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._審稿姓名 = value
                    Me.SendPropertyChanged("審稿姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_擱置", DbType:="TinyInt NOT NULL")>
        Public Property 擱置() As Byte
            Get
                Return Me._擱置
            End Get
            Set(ByVal value As Byte)
                If (Me._擱置 <> value) Then
                    Me.SendPropertyChanging()
                    Me._擱置 = value
                    Me.SendPropertyChanged("擱置")
                End If
            End Set
        End Property
#End Region

#Region "屬性更動事件"
        ''' <summary>
        ''' Callers raise this before assigning the field, because change tracking must see the
        ''' object while it still holds the value about to be replaced.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub
        ''' <summary>
        ''' A new PropertyChangedEventArgs is built for each call because, unlike the changing
        ''' event, it carries the name of the property that changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
#End Region

#Region "自訂擴充區"
        ''' <summary>
        ''' Has no Column attribute, so LINQ to SQL neither reads nor writes it. Casting to EH_擱置
        ''' yields a member name; a byte with no matching member is returned as its number, e.g. 7
        ''' gives "7". 擱置's setter raises PropertyChanged only for "擱置", so bound controls pick up a
        ''' new value here only when they read it again.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 擱置S() As String
            Get
                Return CType(_擱置, EH_擱置).ToString()
            End Get
        End Property
#End Region
    End Class


End Namespace
