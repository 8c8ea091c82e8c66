' Maps rows of Acc32.VG42沖銷明細 to a LINQ to SQL entity keyed by 沖銷序號, so a DataContext can track
' changes to it and submit them. When a setter receives a value that differs from the stored one,
' it takes three steps in order: it raises PropertyChanging through SendPropertyChanging, writes
' the field, and then raises PropertyChanged with the property's name through SendPropertyChanged.
' The DataContext listens to the first event to keep a copy of the row's original values, and
' bound controls listen to the second to refresh. Amounts are Decimal fields on Money columns; the
' columns that allow NULL use Nullable(Of Decimal).
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace DC68
<Table(Name:="Acc32.VG42沖銷明細")> _
Public Class VG42沖銷明細
    Implements ComponentModel.INotifyPropertyChanging, ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' LINQ to SQL writes these fields directly through each Column's Storage name when a row
    ''' loads, so loading raises no events; only setter calls do.
    ''' </summary>
    Private _沖銷序號 As Integer
    Private _付款序號 As Integer
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _沖銷月份 As String
    Private _D27序號 As Integer
    Private _金額 As Decimal
    Private _折讓 As Decimal
    Private _折讓原因 As String
    Private _備註 As String
    Private _帳款幣別 As Byte
    Private _付款日期 As System.DateTime
    Private _支付方式 As String
    Private _付款金額 As Decimal
    Private _帳號 As String
    Private _币別 As String
    Private _採購單號 As String
    Private _付現金 As Boolean
    Private _應付金額 As System.Nullable(Of Decimal)
    Private _分期 As Boolean
    Private _未付 As System.Nullable(Of Decimal)
    Private _簡稱左 As String
    Private _账別 As String
    Private _D38序號 As Integer
    Private _扣訂金額 As System.Nullable(Of Decimal)
    Private _扣訂未付 As System.Nullable(Of Decimal)
    Private _訂金金額 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' 沖銷序號 is the only IsPrimaryKey column. LINQ to SQL uses it to match cached entities and to
    ''' build the WHERE clause of updates and deletes, and it rejects a change to this member on a
    ''' tracked entity when SubmitChanges runs.
    ''' </summary>
    <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 沖銷序號() As Integer
        Get
            Return Me._沖銷序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._沖銷序號 = value) = False) Then
                ' The Changing event must fire before the field is written, so that the tracker's
                ' copy still holds the old value. If it fired after the write, the new value would
                ' be recorded as the original, and the update would not be detected.
                Me.SendPropertyChanging()
                Me._沖銷序號 = value
                ' The name passed here must match the property name exactly, or listeners refresh
                ' the wrong property, or none.
                Me.SendPropertyChanged("沖銷序號")
            End If
        End Set
    End Property
    <Column(Storage:="_付款序號", DbType:="Int NOT NULL")> _
    Public Property 付款序號() As Integer
        Get
            Return Me._付款序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._付款序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._付款序號 = value
                Me.SendPropertyChanged("付款序號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column is NOT NULL, so a row saved with Nothing in 廠商代號 is rejected by the database.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._廠商代號, value) = False)) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._廠商簡稱, value) = False)) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(4) pads values to four characters. A loaded value therefore keeps its trailing spaces,
    ''' and assigning the unpadded text counts as a change and marks the row modified.
    ''' </summary>
    <Column(Storage:="_沖銷月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
    Public Property 沖銷月份() As String
        Get
            Return Me._沖銷月份
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._沖銷月份, value) = False)) Then
                Me.SendPropertyChanging()
                Me._沖銷月份 = value
                Me.SendPropertyChanged("沖銷月份")
            End If
        End Set
    End Property
    <Column(Storage:="_D27序號", DbType:="Int NOT NULL")> _
    Public Property D27序號() As Integer
        Get
            Return Me._D27序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D27序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D27序號 = value
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Money keeps four decimal places within about plus or minus 922 trillion, so digits of the
    ''' Decimal beyond the fourth place do not survive storage.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            ' Decimal = compares by value, not by scale, so setting 100.00 over 100 raises no
            ' events.
            If ((Me._金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    <Column(Storage:="_折讓", DbType:="Money NOT NULL")> _
    Public Property 折讓() As Decimal
        Get
            Return Me._折讓
        End Get
        Set(ByVal value As Decimal)
            If ((Me._折讓 = value) = False) Then
                Me.SendPropertyChanging()
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
            End If
        End Set
    End Property
    <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> _
    Public Property 折讓原因() As String
        Get
            Return Me._折讓原因
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._折讓原因, value) = False)) Then
                Me.SendPropertyChanging()
                Me._折讓原因 = value
                Me.SendPropertyChanged("折讓原因")
            End If
        End Set
    End Property
    <Column(Storage:="_備註", DbType:="NVarChar(60)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._備註, value) = False)) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    ''' <summary>
    ''' TinyInt stores 0 to 255, the same range as Byte.
    ''' </summary>
    <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As Byte)
            If ((Me._帳款幣別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The SQL date type drops the time of day, so a loaded value is at midnight. Assigning Now to
    ''' a row loaded with today's date compares unequal and raises both events, even though the
    ''' stored date does not change.
    ''' </summary>
    <Column(Storage:="_付款日期", DbType:="Date NOT NULL")> _
    Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set(ByVal value As Date)
            If (value.Equals(Me._付款日期) = False) Then
                Me.SendPropertyChanging()
                Me._付款日期 = value
                Me.SendPropertyChanged("付款日期")
            End If
        End Set
    End Property
    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._支付方式, value) = False)) Then
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property
    <Column(Storage:="_付款金額", DbType:="Money NOT NULL")> _
    Public Property 付款金額() As Decimal
        Get
            Return Me._付款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._付款金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._付款金額 = value
                Me.SendPropertyChanged("付款金額")
            End If
        End Set
    End Property
    <Column(Storage:="_帳號", DbType:="NVarChar(50)")> _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._帳號, value) = False)) Then
                Me.SendPropertyChanging()
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property
    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._币別, value) = False)) Then
                Me.SendPropertyChanging()
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property
    ''' <summary>
    ''' NChar(10) pads to ten characters and is NOT NULL, so both a value longer than ten characters
    ''' and Nothing fail when the row is saved.
    ''' </summary>
    <Column(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._採購單號, value) = False)) Then
                Me.SendPropertyChanging()
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property
    <Column(Storage:="_付現金", DbType:="Bit NOT NULL")> _
    Public Property 付現金() As Boolean
        Get
            Return Me._付現金
        End Get
        Set(ByVal value As Boolean)
            If ((Me._付現金 = value) = False) Then
                Me.SendPropertyChanging()
                Me._付現金 = value
                Me.SendPropertyChanged("付現金")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nothing against Nothing counts as equal, so clearing an already empty 應付金額 raises nothing,
    ''' while Nothing against 0 counts as a change.
    ''' </summary>
    <Column(Storage:="_應付金額", DbType:="Money")> _
    Public Property 應付金額() As System.Nullable(Of Decimal)
        Get
            Return Me._應付金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._應付金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._應付金額 = value
                Me.SendPropertyChanged("應付金額")
            End If
        End Set
    End Property
    <Column(Storage:="_分期", DbType:="Bit NOT NULL")> _
    Public Property 分期() As Boolean
        Get
            Return Me._分期
        End Get
        Set(ByVal value As Boolean)
            If ((Me._分期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._分期 = value
                Me.SendPropertyChanged("分期")
            End If
        End Set
    End Property
    <Column(Storage:="_未付", DbType:="Money")> _
    Public Property 未付() As System.Nullable(Of Decimal)
        Get
            Return Me._未付
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未付.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未付 = value
                Me.SendPropertyChanged("未付")
            End If
        End Set
    End Property
    <Column(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._簡稱左, value) = False)) Then
                Me.SendPropertyChanging()
                Me._簡稱左 = value
                Me.SendPropertyChanged("簡稱左")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Unlike 账別 in VG31應付月份, this column allows NULL, so Nothing is a storable value here.
    ''' </summary>
    <Column(Storage:="_账別", DbType:="NVarChar(2)")> _
    Public Property 账別() As String
        Get
            Return Me._账別
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._账別, value) = False)) Then
                Me.SendPropertyChanging()
                Me._账別 = value
                Me.SendPropertyChanged("账別")
            End If
        End Set
    End Property
    ''' <summary>
    ''' D38序號 and D27序號 are Int NOT NULL and non-nullable Integer fields, so an unset value is saved
    ''' as 0.
    ''' </summary>
    <Column(Storage:="_D38序號", DbType:="Int NOT NULL")> _
    Public Property D38序號() As Integer
        Get
            Return Me._D38序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D38序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D38序號 = value
                Me.SendPropertyChanged("D38序號")
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂金額", DbType:="Money")> _
    Public Property 扣訂金額() As System.Nullable(Of Decimal)
        Get
            Return Me._扣訂金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._扣訂金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._扣訂金額 = value
                Me.SendPropertyChanged("扣訂金額")
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂未付", DbType:="Money")> _
    Public Property 扣訂未付() As System.Nullable(Of Decimal)
        Get
            Return Me._扣訂未付
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._扣訂未付.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._扣訂未付 = value
                Me.SendPropertyChanged("扣訂未付")
            End If
        End Set
    End Property
    <Column(Storage:="_訂金金額", DbType:="Money")> _
    Public Property 訂金金額() As System.Nullable(Of Decimal)
        Get
            Return Me._訂金金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._訂金金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂金金額 = value
                Me.SendPropertyChanged("訂金金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VB backs these events with hidden delegate fields named PropertyChangedEvent and
    ''' PropertyChangingEvent, which the Send methods test directly; each is Nothing while no
    ''' handler is attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' One shared argument instance with an empty property name serves every PropertyChanging
    ''' raise, so handlers of that event cannot tell which property is about to change; only
    ''' PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' An override that does not raise the event stops the DataContext from capturing the original
    ''' values before the first edit, and the row's changes are then not detected.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' This method creates new event arguments on every call, carrying the name the setter passed,
    ''' so bound controls can refresh that single property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
