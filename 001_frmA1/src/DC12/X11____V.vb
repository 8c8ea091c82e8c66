' Maps each row of the dbo.X11東莞標簽V table to an object for LINQ to SQL, and gives bound UI a few
' extra display values. Each mapped property keeps its value in a private field, which LINQ to SQL
' names through Storage and fills directly when it loads a row. Each setter raises
' PropertyChanging, writes the field, then raises PropertyChanged, and it skips all three steps
' when the new value equals the old one. Change trackers and bound controls learn of edits this
' way. The three read-only properties at the end compute text from the stored fields on every read
' and are not mapped columns.
Imports System.ComponentModel

Namespace DC12

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X11東莞標簽V")> _
Public Class X11東莞標簽V
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing fields hold the raw column values. Because LINQ to SQL writes them through each
    ''' column's Storage name when loading, no setter logic or notification runs during
    ''' materialization.
    ''' </summary>
    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _業務歸屬 As Integer

    Private _出貨標籤 As String

    Private _開發業務 As Integer

    Private _服務業務 As Integer

    Private _助理業務 As Integer

    ''' <summary>
    ''' A Char maps the NChar(1) NOT NULL column. A new instance holds ChrW(0) here until the field
    ''' is set or loaded.
    ''' </summary>
    Private _業務組別 As Char

    ''' <summary>
    ''' This field is nullable because the Date column allows NULL. A NULL column loads with
    ''' HasValue False.
    ''' </summary>
    Private _暫停交易 As System.Nullable(Of Date)

    Private _簡稱合 As String

    Private _币別 As String

    ''' <summary>
    ''' One shared args instance is reused for every changing notification, so a set allocates
    ''' nothing for it. These args carry no specific property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' This is the sole primary key, which LINQ to SQL uses to match objects to rows for identity
    ''' and updates. The setter doesn't check the VarChar(8) length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals handles Nothing on either side. Assigning the same text, or
            ' Nothing over Nothing, raises no events and records no change.
            If (String.Equals(Me._客戶代號, value) = False) Then
                ' The changing event fires before the write, so a listener can capture the old
                ' value first.
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務歸屬", DbType:="Int NOT NULL")>
    Public Property 業務歸屬() As Integer
        Get
            Return Me._業務歸屬
        End Get
        Set(ByVal value As Integer)
            ' For example, setting 業務歸屬 to 3 when it already holds 3 fails this test and does
            ' nothing.
            If ((Me._業務歸屬 = value) = False) Then
                Me.SendPropertyChanging()
                Me._業務歸屬 = value
                Me.SendPropertyChanged("業務歸屬")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 出貨標籤, 簡稱合 and 币別 are the nullable string columns, so a NULL in any of them loads as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標籤", DbType:="NVarChar(2048)")>
    Public Property 出貨標籤() As String
        Get
            Return Me._出貨標籤
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨標籤, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨標籤 = value
                Me.SendPropertyChanged("出貨標籤")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開發業務", DbType:="Int NOT NULL")>
    Public Property 開發業務() As Integer
        Get
            Return Me._開發業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._開發業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._開發業務 = value
                Me.SendPropertyChanged("開發業務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")>
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._助理業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務組別", DbType:="NChar(1) NOT NULL")>
    Public Property 業務組別() As Char
        Get
            Return Me._業務組別
        End Get
        Set(ByVal value As Char)
            If ((Me._業務組別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._業務組別 = value
                Me.SendPropertyChanged("業務組別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")>
    Public Property 暫停交易() As System.Nullable(Of Date)
        Get
            Return Me._暫停交易
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals compares HasValue and the date. Two NULLs count as equal, while NULL
            ' against any date counts as a change.
            If (Me._暫停交易.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._暫停交易 = value
                Me.SendPropertyChanged("暫停交易")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱合", DbType:="NVarChar(12)")>
    Public Property 簡稱合() As String
        Get
            Return Me._簡稱合
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱合, value) = False) Then
                Me.SendPropertyChanging()
                Me._簡稱合 = value
                Me.SendPropertyChanged("簡稱合")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me.SendPropertyChanging()
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' The event is raised only when a handler is attached. PropertyChangingEvent is the hidden
        ' field behind the PropertyChanging event.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike the changing event, each changed notification gets new args that name the
            ' property, e.g. "币別" after 币別 changes.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' The value is computed from _客戶代號 through Data_東莞 on every read. It has no ColumnAttribute,
    ''' so LINQ to SQL neither loads nor saves it, and no setter here sends a notification for "代號".
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    ''' <summary>
    ''' This value depends on both _客戶代號 and _客戶簡稱. Bindable and RefreshProperties.Repaint mark it
    ''' for data binding and ask designers to repaint when it changes.
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 訂單分帳S() As String
        Get
            ' The getter reads through the 業務歸屬 property and converts the integer to EI_訂單分帳
            ' before turning it into text.
            Return CType(業務歸屬, EI_訂單分帳).ToString
        End Get
    End Property

End Class

End Namespace
