' Maps each row of the database object East.D22工單製作V onto an object for LINQ to SQL, with one
' private field and one public property per column. The Column attribute on each field gives the
' SQL type and nullability, and marks D22序號 as the primary key. Every setter follows one pattern:
' it compares the new value with its field, and only when they differ raises PropertyChanging,
' stores the value, then raises PropertyChanged with the property's name. LINQ to SQL change
' tracking and data binding listen to these events. A second part of the same partial class adds
' 型式分類, a read-only value taken from 配件分類 or 產品型式 according to 訂配件.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC64
<Table(Name:="East.D22工單製作V")>
Partial Public Class D22工單製作V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing field for the primary key. LINQ to SQL fills it directly through the Storage name on
    ''' the next line, so loading a row does not go through the setter and raises no events.
    ''' </summary>
    Private _D22序號 As Integer
    ''' <summary>
    ''' IsPrimaryKey makes D22序號 the row identity that a DataContext uses to match loaded objects
    ''' and to locate the row on update or delete. ID further down is a separate nullable column,
    ''' not the key.
    ''' </summary>
    <Column(Storage:="_D22序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property D22序號() As Integer
        Get
            Return _D22序號
        End Get
        Set(ByVal value As Integer)
            ' This comparison guards every notification. Reassigning the value already held, for
            ' example 5 over 5, skips both events, so the object is not reported as changed.
            If ((_D22序號 = value) _
                        = False) Then
                ' PropertyChanging must fire before the field is overwritten so that a listener
                ' can still read the old value. Raising it after the assignment would hand
                ' listeners the new value as the original.
                Me.SendPropertyChanging()
                _D22序號 = value
                ' The string passed here has to match the property name exactly, because binding
                ' resolves it by name. Renaming the property without changing this literal leaves
                ' bound views unrefreshed.
                Me.SendPropertyChanged("D22序號")
            End If
        End Set
    End Property

    Private _工單編號 As String
    ''' <summary>
    ''' CanBeNull:=False only tells the mapping that the column is non-nullable. The setter below
    ''' performs no check, so Nothing can still be assigned in memory.
    ''' </summary>
    <Column(Storage:="_工單編號", dbtype:="VarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 工單編號() As String
        Get
            Return _工單編號
        End Get
        Set(ByVal value As String)
            ' The Shared String.Equals accepts Nothing on either side and compares ordinally with
            ' case: Nothing over Nothing raises nothing, while "a1" over "A1" counts as a change.
            If (String.Equals(_工單編號, value) = False) Then
                Me.SendPropertyChanging()
                _工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    Private _工單組別 As Integer
    <Column(Storage:="_工單組別", dbtype:="Int NOT NULL")>
    Public Property 工單組別() As Integer
        Get
            Return _工單組別
        End Get
        Set(ByVal value As Integer)
            If ((_工單組別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    Private _產品編號 As String
    <Column(Storage:="_產品編號", dbtype:="NVarChar(100) NOT NULL", CanBeNull:=False)>
    Public Property 產品編號() As String
        Get
            Return _產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_產品編號, value) = False) Then
                Me.SendPropertyChanging()
                _產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    Private _產品型式 As String
    ''' <summary>
    ''' This column has no NOT NULL and no CanBeNull, so the mapping treats it as nullable and
    ''' Nothing is an ordinary value here.
    ''' </summary>
    <Column(Storage:="_產品型式", dbtype:="NVarChar(16)")>
    Public Property 產品型式() As String
        Get
            Return _產品型式
        End Get
        Set(ByVal value As String)
            If (String.Equals(_產品型式, value) = False) Then
                Me.SendPropertyChanging()
                _產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    Private _訂單量 As Integer
    <Column(Storage:="_訂單量", dbtype:="Int NOT NULL")>
    Public Property 訂單量() As Integer
        Get
            Return _訂單量
        End Get
        Set(ByVal value As Integer)
            ' Quantities are taken as given. Zero or negative numbers pass through without any
            ' range check, here and in the other Int quantity columns.
            If ((_訂單量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property

    Private _製作量 As Integer
    <Column(Storage:="_製作量", dbtype:="Int NOT NULL")>
    Public Property 製作量() As Integer
        Get
            Return _製作量
        End Get
        Set(ByVal value As Integer)
            If ((_製作量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _製作量 = value
                Me.SendPropertyChanged("製作量")
            End If
        End Set
    End Property

    Private _出庫存 As Integer
    <Column(Storage:="_出庫存", dbtype:="Int NOT NULL")>
    Public Property 出庫存() As Integer
        Get
            Return _出庫存
        End Get
        Set(ByVal value As Integer)
            If ((_出庫存 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    Private _D11序號 As Integer
    <Column(Storage:="_D11序號", dbtype:="Int NOT NULL")>
    Public Property D11序號() As Integer
        Get
            Return _D11序號
        End Get
        Set(ByVal value As Integer)
            If ((_D11序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    Private _X42序號 As Integer
    <Column(Storage:="_X42序號", dbtype:="Int NOT NULL")>
    Public Property X42序號() As Integer
        Get
            Return _X42序號
        End Get
        Set(ByVal value As Integer)
            If ((_X42序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    Private _客戶代號 As String
    ''' <summary>
    ''' The setter does not enforce the VarChar(8) length. A longer string is kept in the field
    ''' exactly as assigned.
    ''' </summary>
    <Column(Storage:="_客戶代號", dbtype:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return _客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                _客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    Private _客戶簡稱 As String
    <Column(Storage:="_客戶簡稱", dbtype:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 客戶簡稱() As String
        Get
            Return _客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(_客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                _客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    Private _訂單號碼 As String
    <Column(Storage:="_訂單號碼", dbtype:="NVarChar(30) NOT NULL", CanBeNull:=False)>
    Public Property 訂單號碼() As String
        Get
            Return _訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(_訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                _訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    Private _訂單日期 As DateTime
    <Column(Storage:="_訂單日期", dbtype:="Date NOT NULL")>
    Public Property 訂單日期() As DateTime
        Get
            Return _訂單日期
        End Get
        Set(ByVal value As DateTime)
            ' DateTime.Compare looks only at ticks and ignores Kind, so a Local value and a Utc
            ' value with identical ticks count as equal and no event fires.
            If (DateTime.Compare(_訂單日期, value) <> 0) Then
                Me.SendPropertyChanging()
                _訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    Private _單位 As String
    <Column(Storage:="_單位", dbtype:="NVarChar(4)")>
    Public Property 單位() As String
        Get
            Return _單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(_單位, value) = False) Then
                Me.SendPropertyChanging()
                _單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    Private _預交日期 As DateTime
    <Column(Storage:="_預交日期", dbtype:="Date NOT NULL")>
    Public Property 預交日期() As DateTime
        Get
            Return _預交日期
        End Get
        Set(ByVal value As DateTime)
            If (DateTime.Compare(_預交日期, value) <> 0) Then
                Me.SendPropertyChanging()
                _預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    Private _訂單備註 As String
    <Column(Storage:="_訂單備註", dbtype:="NVarChar(50)")>
    Public Property 訂單備註() As String
        Get
            Return _訂單備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(_訂單備註, value) = False) Then
                Me.SendPropertyChanging()
                _訂單備註 = value
                Me.SendPropertyChanged("訂單備註")
            End If
        End Set
    End Property

    Private _單價 As Single
    ''' <summary>
    ''' Real maps to Single, a binary floating type. A price such as 0.1 is held as the nearest
    ''' representable value, not exactly.
    ''' </summary>
    <Column(Storage:="_單價", dbtype:="Real NOT NULL")>
    Public Property 單價() As Single
        Get
            Return _單價
        End Get
        Set(ByVal value As Single)
            ' Single equality is numeric. 0 and -0 compare equal, and NaN never equals itself, so
            ' writing NaN over NaN raises both events every time.
            If ((_單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    Private _另計 As Decimal
    ''' <summary>
    ''' Money maps to Decimal, which keeps amounts exact in memory, unlike 單價 above.
    ''' </summary>
    <Column(Storage:="_另計", dbtype:="Money NOT NULL")>
    Public Property 另計() As Decimal
        Get
            Return _另計
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.Compare compares numeric value, not scale. Setting 1.50 when the field holds
            ' 1.5 returns 0, so the field keeps 1.5 and no event fires.
            If (Decimal.Compare(_另計, value) <> 0) Then
                Me.SendPropertyChanging()
                _另計 = value
                Me.SendPropertyChanged("另計")
            End If
        End Set
    End Property

    Private _營業稅別 As Byte
    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 can be stored. A caller holding a wider number must
    ''' convert it before assigning; 帳款幣別 and 進度出貨 have the same limit.
    ''' </summary>
    <Column(Storage:="_營業稅別", dbtype:="TinyInt NOT NULL")>
    Public Property 營業稅別() As Byte
        Get
            Return _營業稅別
        End Get
        Set(ByVal value As Byte)
            If ((_營業稅別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    Private _營業稅率 As Decimal
    ''' <summary>
    ''' Decimal(5,2) allows at most 999.99. The setter does no rounding, so 5.125 stays 5.125 in the
    ''' field.
    ''' </summary>
    <Column(Storage:="_營業稅率", dbtype:="Decimal(5,2) NOT NULL")>
    Public Property 營業稅率() As Decimal
        Get
            Return _營業稅率
        End Get
        Set(ByVal value As Decimal)
            If (Decimal.Compare(_營業稅率, value) <> 0) Then
                Me.SendPropertyChanging()
                _營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    Private _帳款幣別 As Byte
    <Column(Storage:="_帳款幣別", dbtype:="TinyInt NOT NULL")>
    Public Property 帳款幣別() As Byte
        Get
            Return _帳款幣別
        End Get
        Set(ByVal value As Byte)
            If ((_帳款幣別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    Private _庫存量 As Integer
    <Column(Storage:="_庫存量", dbtype:="Int NOT NULL")>
    Public Property 庫存量() As Integer
        Get
            Return _庫存量
        End Get
        Set(ByVal value As Integer)
            If ((_庫存量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    Private _批號 As String
    <Column(Storage:="_批號", dbtype:="NVarChar(30)")>
    Public Property 批號() As String
        Get
            Return _批號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_批號, value) = False) Then
                Me.SendPropertyChanging()
                _批號 = value
                Me.SendPropertyChanged("批號")
            End If
        End Set
    End Property

    Private _訂單分帳 As Integer
    <Column(Storage:="_訂單分帳", dbtype:="Int NOT NULL")>
    Public Property 訂單分帳() As Integer
        Get
            Return _訂單分帳
        End Get
        Set(ByVal value As Integer)
            If ((_訂單分帳 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    Private _服務業務 As Integer
    <Column(Storage:="_服務業務", dbtype:="Int NOT NULL")>
    Public Property 服務業務() As Integer
        Get
            Return _服務業務
        End Get
        Set(ByVal value As Integer)
            If ((_服務業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    Private _助理業務 As Integer
    <Column(Storage:="_助理業務", dbtype:="Int NOT NULL")>
    Public Property 助理業務() As Integer
        Get
            Return _助理業務
        End Get
        Set(ByVal value As Integer)
            If ((_助理業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    Private _產品品名 As String
    <Column(Storage:="_產品品名", dbtype:="NVarChar(100)")>
    Public Property 產品品名() As String
        Get
            Return _產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(_產品品名, value) = False) Then
                Me.SendPropertyChanging()
                _產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    Private _客戶料號 As String
    <Column(Storage:="_客戶料號", dbtype:="NVarChar(50)")>
    Public Property 客戶料號() As String
        Get
            Return _客戶料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_客戶料號, value) = False) Then
                Me.SendPropertyChanging()
                _客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable column: Nothing is a value of its own, distinct from 0.
    ''' </summary>
    Private _應製數量 As System.Nullable(Of Integer)
    <Column(Storage:="_應製數量", dbtype:="Int")>
    Public Property 應製數量() As System.Nullable(Of Integer)
        Get
            Return _應製數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and treats Nothing versus 0 as
            ' different, so clearing a stored 0 raises both events.
            If Not _應製數量.Equals(value) Then
                Me.SendPropertyChanging()
                _應製數量 = value
                Me.SendPropertyChanged("應製數量")
            End If
        End Set
    End Property

    Private _長mm As Decimal
    ''' <summary>
    ''' Decimal(9,2) allows seven digits before the point and two after, for example 1234567.89.
    ''' 長mm, 寬mm and 高mm share this shape and the same comparison rule as 另計.
    ''' </summary>
    <Column(Storage:="_長mm", dbtype:="Decimal(9,2) NOT NULL")>
    Public Property 長mm() As Decimal
        Get
            Return _長mm
        End Get
        Set(ByVal value As Decimal)
            If (Decimal.Compare(_長mm, value) <> 0) Then
                Me.SendPropertyChanging()
                _長mm = value
                Me.SendPropertyChanged("長mm")
            End If
        End Set
    End Property

    Private _寬mm As Decimal
    <Column(Storage:="_寬mm", dbtype:="Decimal(9,2) NOT NULL")>
    Public Property 寬mm() As Decimal
        Get
            Return _寬mm
        End Get
        Set(ByVal value As Decimal)
            If (Decimal.Compare(_寬mm, value) <> 0) Then
                Me.SendPropertyChanging()
                _寬mm = value
                Me.SendPropertyChanged("寬mm")
            End If
        End Set
    End Property

    Private _高mm As Decimal
    <Column(Storage:="_高mm", dbtype:="Decimal(9,2) NOT NULL")>
    Public Property 高mm() As Decimal
        Get
            Return _高mm
        End Get
        Set(ByVal value As Decimal)
            If (Decimal.Compare(_高mm, value) <> 0) Then
                Me.SendPropertyChanging()
                _高mm = value
                Me.SendPropertyChanged("高mm")
            End If
        End Set
    End Property

    Private _D13筆數 As Integer
    <Column(Storage:="_D13筆數", dbtype:="Int NOT NULL")>
    Public Property D13筆數() As Integer
        Get
            Return _D13筆數
        End Get
        Set(ByVal value As Integer)
            If ((_D13筆數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _D13筆數 = value
                Me.SendPropertyChanged("D13筆數")
            End If
        End Set
    End Property

    Private _訂配件 As Boolean
    ''' <summary>
    ''' Selects which column 型式分類 reads: True picks 配件分類, and False picks 產品型式.
    ''' </summary>
    <Column(Storage:="_訂配件", dbtype:="Bit NOT NULL")>
    Public Property 訂配件() As Boolean
        Get
            Return _訂配件
        End Get
        Set(ByVal value As Boolean)
            If ((_訂配件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property

    Private _轉採購 As Boolean
    <Column(Storage:="_轉採購", dbtype:="Bit NOT NULL")>
    Public Property 轉採購() As Boolean
        Get
            Return _轉採購
        End Get
        Set(ByVal value As Boolean)
            If ((_轉採購 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    Private _配件分類 As String
    <Column(Storage:="_配件分類", dbtype:="NVarChar(16)")>
    Public Property 配件分類() As String
        Get
            Return _配件分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(_配件分類, value) = False) Then
                Me.SendPropertyChanging()
                _配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property

    Private _高图 As String
    ''' <summary>
    ''' NVarChar(2) gives the column room for two characters. The setter does not trim longer
    ''' strings; 低图 has the same limit.
    ''' </summary>
    <Column(Storage:="_高图", dbtype:="NVarChar(2)")>
    Public Property 高图() As String
        Get
            Return _高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(_高图, value) = False) Then
                Me.SendPropertyChanging()
                _高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    Private _低图 As String
    <Column(Storage:="_低图", dbtype:="NVarChar(2)")>
    Public Property 低图() As String
        Get
            Return _低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(_低图, value) = False) Then
                Me.SendPropertyChanging()
                _低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    Private _工單日期 As DateTime
    <Column(Storage:="_工單日期", dbtype:="Date NOT NULL")>
    Public Property 工單日期() As DateTime
        Get
            Return _工單日期
        End Get
        Set(ByVal value As DateTime)
            If (DateTime.Compare(_工單日期, value) <> 0) Then
                Me.SendPropertyChanging()
                _工單日期 = value
                Me.SendPropertyChanged("工單日期")
            End If
        End Set
    End Property

    Private _ID As System.Nullable(Of Integer)
    <Column(Storage:="_ID", dbtype:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return _ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not _ID.Equals(value) Then
                Me.SendPropertyChanging()
                _ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _编号品名 As String
    <Column(Storage:="_编号品名", dbtype:="NVarChar(100)")>
    Public Property 编号品名() As String
        Get
            Return _编号品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(_编号品名, value) = False) Then
                Me.SendPropertyChanging()
                _编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

    Private _产品类別 As String
    <Column(Storage:="_产品类別", DbType:="NVarChar(16)")>
    Public Property 产品类別() As String
        Get
            Return _产品类別
        End Get
        Set(ByVal value As String)
            If (String.Equals(_产品类別, value) = False) Then
                Me.SendPropertyChanging()
                ' Visual Basic names are case-insensitive, so Value here is the setter's value
                ' parameter.
                _产品类別 = Value
                Me.SendPropertyChanged("产品类別")
            End If
        End Set
    End Property

    Private _已提料 As Integer
    <Column(Storage:="_已提料", DbType:="Int NOT NULL")>
    Public Property 已提料() As Integer
        Get
            Return _已提料
        End Get
        Set(ByVal value As Integer)
            ' Not binds looser than =, so this reads as Not (_已提料 = value). It is the same
            ' inequality test that the earlier setters write as (… = value) = False.
            If (Not _已提料 = value) Then
                Me.SendPropertyChanging()
                _已提料 = Value
                Me.SendPropertyChanged("已提料")
            End If
        End Set
    End Property

    Private _進度出貨 As Byte
    <Column(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")>
    Public Property 進度出貨() As Byte
        Get
            Return _進度出貨
        End Get
        Set(ByVal value As Byte)
            If (Not _進度出貨 = value) Then
                Me.SendPropertyChanging()
                _進度出貨 = Value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both events are raised only through SendPropertyChanging and SendPropertyChanged below.
    ''' RaiseEvent does nothing when no handler is attached, so an object with no listeners pays
    ''' only for the comparisons.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This method is Overridable so a derived class can add work around the notification. An
    ''' override that skips the base call silences PropertyChanging for every column at once.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' This passes one shared argument object whose property name is empty. A PropertyChanging
        ' handler therefore cannot tell which column is about to change, only that one is.
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        ' Unlike PropertyChanging, each call builds a fresh argument object carrying the real
        ' property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' This object is shared by every instance and every property. It is only read, never altered,
    ''' so one object serves all calls.
    ''' </summary>
    Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
End Class
Partial Public Class D22工單製作V
    ''' <summary>
    ''' Repaint asks a designer or property grid to redraw after a change. Bindable(True) offers
    ''' this computed value to data binding as if it were a column.
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 型式分類() As String
        Get
            ' No PropertyChanged is raised under the name 型式分類. A bound view shows a new result
            ' only when it reads the property again, for example after 訂配件 changes and the view
            ' refreshes.
            If _訂配件 Then
                ' The result comes from Vic.VFunction.IsNull with "" as the second argument. The
                ' other branch passes 產品型式 the same way.
                Return Vic.VFunction.IsNull(_配件分類, "")
            Else
                Return Vic.VFunction.IsNull(_產品型式, "")
            End If
        End Get

    End Property
End Class
End Namespace
