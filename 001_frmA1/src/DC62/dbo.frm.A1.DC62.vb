' Maps three Stock schema tables to System.Data.Linq entity classes and adds read-only display
' properties computed from their columns. LM2廠商材料 and LMS2安全存量 raise PropertyChanging before each
' mapped field is overwritten and PropertyChanged after it, and only when the new value differs,
' so a DataContext or bound control hears each real edit once. LMOS3部門工資領料 has plain setters with
' no notification and no column marked as a primary key. The price text on LM2廠商材料 and LMOS3部門工資領料
' follows one currency rule. When SYS.東莞_運行_啟用安全模式 is set, the currency suffix is left off, and
' LM2廠商材料.帳款幣別E returns EI_中心幣別.RMB. Otherwise the stored 帳款幣別 is cast to EI_中心幣別, and RMB is used
' when it is Nothing.
Imports System.ComponentModel
Imports Vic
Namespace DC62
''' <summary>
''' Stock.LM2廠商材料
''' </summary>
<global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.LM2廠商材料")> _
Public Class LM2廠商材料
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance is shared by all rows and carries an empty property name on every
    ''' PropertyChanging event. Listeners of that event learn that some field of this row is about
    ''' to change, but not which one. Only PropertyChanged carries the real name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _廠商代號 As String
    
    Private _M1序號 As Integer
    
    Private _廠商品名 As String
    
    Private _廠商料號 As String
    
    Private _廠商單價 As Decimal
    
    Private _廠商簡稱 As String
    
    Private _帳款幣別 As System.Nullable(Of Byte)
    
    Private _料號 As String
    
    Private _品名規格 As String
    
    Private _分類 As String
    
    Private _分類2 As String
    
    Private _單位 As String
    
    Private _領料部門 As String
    
    Private _停用 As System.Nullable(Of Boolean)
    
    Private _條碼 As String
    
    Private _品圖 As System.Nullable(Of Boolean)
    
    Private _簽核人員 As System.Nullable(Of Integer)
    
    Private _簽核日期 As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Fields keep their language defaults: Nothing for strings and nullables, 0 for Integer and
    ''' Decimal. No value is supplied for the NOT NULL string columns, so callers must set them
    ''' before a write.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Together with M1序號 this forms the composite primary key, so a row is identified by the pair
    ''' and not by either value alone. The VarChar(8) limit is not checked by the setter, which
    ''' stores any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            ' The static String.Equals(String, String) overload compares nulls without throwing,
            ' so Nothing against Nothing counts as equal and raises no events. The comparison is
            ' ordinal and case-sensitive, so changing "a1" to "A1" counts as a change.
            If (String.Equals(Me._廠商代號, value) = false) Then
                ' Changing must fire before the field is overwritten, so a listener that snapshots
                ' the row still sees the old value. Changed fires afterwards with this property's
                ' name.
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            ' Integers compare with =, so assigning the same number again is a no-op with no
            ' events. The nested "= false" is only a negated test.
            If ((Me._M1序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商品名", DbType:="NVarChar(100)")>  _
    Public Property 廠商品名() As String
        Get
            Return Me._廠商品名
        End Get
        Set
            If (String.Equals(Me._廠商品名, value) = false) Then
                Me.SendPropertyChanging()
                Me._廠商品名 = value
                Me.SendPropertyChanged("廠商品名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商料號", DbType:="NVarChar(100)")>  _
    Public Property 廠商料號() As String
        Get
            Return Me._廠商料號
        End Get
        Set
            If (String.Equals(Me._廠商料號, value) = false) Then
                Me.SendPropertyChanging()
                Me._廠商料號 = value
                Me.SendPropertyChanged("廠商料號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money NOT NULL maps to a non-nullable Decimal, so a new row starts at 0 until set. Decimal =
    ''' ignores scale, so replacing 12.5 with 12.50 counts as no change and raises nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商單價", DbType:="Money NOT NULL")>  _
    Public Property 廠商單價() As Decimal
        Get
            Return Me._廠商單價
        End Get
        Set
            If ((Me._廠商單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._廠商單價 = value
                Me.SendPropertyChanged("廠商單價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt is held as Nullable(Of Byte), so 0 to 255 can be stored. Nothing is read by 帳款幣別E
    ''' and 單價S as EI_中心幣別.RMB.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and a value against Nothing as
            ' different. Clearing a set currency therefore raises both events.
            If (Me._帳款幣別.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(100)")>  _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set
            If (String.Equals(Me._料號, value) = false) Then
                Me.SendPropertyChanging()
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(100)")>  _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set
            If (String.Equals(Me._品名規格, value) = false) Then
                Me.SendPropertyChanging()
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")>  _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set
            If (String.Equals(Me._分類, value) = false) Then
                Me.SendPropertyChanging()
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")>  _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set
            If (String.Equals(Me._分類2, value) = false) Then
                Me.SendPropertyChanging()
                Me._分類2 = value
                Me.SendPropertyChanged("分類2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")>  _
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set
            If (String.Equals(Me._領料部門, value) = false) Then
                Me.SendPropertyChanging()
                Me._領料部門 = value
                Me.SendPropertyChanged("領料部門")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit")>  _
    Public Property 停用() As System.Nullable(Of Boolean)
        Get
            Return Me._停用
        End Get
        Set
            ' Three states are possible: True, False or Nothing. Equals tells Nothing apart from
            ' False, so setting False on a field that holds Nothing is a change.
            If (Me._停用.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")>  _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set
            If (String.Equals(Me._條碼, value) = false) Then
                Me.SendPropertyChanging()
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit")>  _
    Public Property 品圖() As System.Nullable(Of Boolean)
        Get
            Return Me._品圖
        End Get
        Set
            If (Me._品圖.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int")>  _
    Public Property 簽核人員() As System.Nullable(Of Integer)
        Get
            Return Me._簽核人員
        End Get
        Set
            If (Me._簽核人員.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime columns keep minute precision, so seconds set here are not kept after a round
    ''' trip through the database. Whether this holds a value is exactly what 簽核 reports.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set
            If (Me._簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Implements so a DataContext or binding source can attach through the
    ''' interface. VB generates the hidden delegate field PropertyChangingEvent that
    ''' SendPropertyChanging tests.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The hidden delegate is tested so the shared args are passed only when someone listens. VB's
    ''' RaiseEvent also skips a Nothing delegate, so the test is just an early exit. Overridable
    ''' lets a subclass add work before each change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' A new PropertyChangedEventArgs is built on each call with the given name. The name must
    ''' match the property exactly, or name-based binding misses the update.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' No ColumnAttribute, so LINQ to SQL neither loads nor saves this property. Bindable(true)
    ''' exposes it to data binding. It is recomputed on every read, and no PropertyChanged is raised
    ''' under this name when 帳款幣別 changes.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public ReadOnly Property 帳款幣別E() As EI_中心幣別
        Get
            ' With SYS.東莞_運行_啟用安全模式 set, the stored currency is ignored and RMB is returned, even
            ' for a row holding another value.
            If SYS.東莞_運行_啟用安全模式 Then
                Return EI_中心幣別.RMB
            End If
            If Me.帳款幣別.HasValue Then
                ' A Byte with no matching EI_中心幣別 member still casts without error; its ToString
                ' then gives the number instead of a member name.
                Return CType(Me.帳款幣別.Value, EI_中心幣別)
            End If
            Return EI_中心幣別.RMB
        End Get
    End Property
    
    ''' <summary>
    ''' Formats 廠商單價 with up to four decimals and no grouping, then appends a space and the
    ''' currency's enum name. Example: 12.5 with 帳款幣別 Nothing and the flag off gives "12.5 RMB", and
    ''' 1.23456 rounds to "1.2346". With the flag set, only "12.5" is returned. The decimal
    ''' separator follows the current culture.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public ReadOnly Property 單價S() As String
        Get
            If SYS.東莞_運行_啟用安全模式 Then
                Return Me.廠商單價.ToString("#0.####;;")
            End If
            ' This branch repeats the rule of 帳款幣別E instead of calling it, so a change to the
            ' fallback must be made in both places.
            If Me.帳款幣別.HasValue Then
                Return [String].Concat(Me.廠商單價.ToString("#0.####;;"), " ", CType(Me.帳款幣別.Value, EI_中心幣別).ToString)
            End If
            Return [String].Concat(Me.廠商單價.ToString("#0.####;;"), " ", EI_中心幣別.RMB.ToString)
        End Get
    End Property
    
    ''' <summary>
    ''' True exactly when 簽核日期 has a value, whatever 簽核人員 holds. RefreshProperties.Repaint asks a
    ''' property grid to repaint after edits. Setting 簽核日期 raises PropertyChanged only under "簽核日期",
    ''' so views watching 簽核 by name must refresh on that.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true), Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 簽核() As Boolean
        Get
            Return Me._簽核日期.HasValue
        End Get
    End Property
End Class

''' <summary>
''' Stock.LMOS3部門工資領料
''' </summary>
<global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.LMOS3部門工資領料")> _
Public Class LMOS3部門工資領料
    
    ''' <summary>
    ''' Unlike the other two classes, this one implements no change notification, and no column is
    ''' marked IsPrimaryKey. LINQ to SQL refuses insert, update and delete for a mapping without a
    ''' primary key, so instances suit reading rows. 序號 is an Int NOT NULL column but is not the
    ''' key.
    ''' </summary>
    Private _序號 As Integer
    
    Private _日期 As System.Nullable(Of Date)
    
    Private _年月 As String
    
    Private _領料部門 As String
    
    Private _M1序號 As Integer
    
    Private _料號 As String
    
    Private _品名規格 As String
    
    Private _分類 As String
    
    Private _分類2 As String
    
    Private _數量 As System.Nullable(Of Decimal)
    
    Private _單位 As String
    
    Private _備註 As String
    
    Private _廠商代號 As String
    
    Private _廠商簡稱 As String
    
    Private _帳款幣別 As System.Nullable(Of Integer)
    
    Private _單價 As Decimal
    
    Private _金額 As System.Nullable(Of Decimal)
    
    Private _簽核人員 As Integer
    
    Private _簽核日期 As System.Nullable(Of Date)
    
    Private _簽核姓名 As String
    
    Private _可庫存 As System.Nullable(Of Boolean)
    
    Private _條碼 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL")>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            ' Here the equality guard only skips a redundant assignment; with no events to
            ' suppress, it changes nothing visible.
            If ((Me._序號 = value)  _
                        = false) Then
                Me._序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date")>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            If (Me._日期.Equals(value) = false) Then
                Me._日期 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(4) is fixed width, so shorter values come back padded with trailing spaces to four
    ''' characters. The setter accepts any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts Nothing; the NOT NULL constraint is enforced by the column, not by this
    ''' class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set
            If (String.Equals(Me._領料部門, value) = false) Then
                Me._領料部門 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            If ((Me._M1序號 = value)  _
                        = false) Then
                Me._M1序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(100)")>  _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set
            If (String.Equals(Me._料號, value) = false) Then
                Me._料號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(100)")>  _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set
            If (String.Equals(Me._品名規格, value) = false) Then
                Me._品名規格 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")>  _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set
            If (String.Equals(Me._分類, value) = false) Then
                Me._分類 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")>  _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set
            If (String.Equals(Me._分類2, value) = false) Then
                Me._分類2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Decimal(19,4)")>  _
    Public Property 數量() As System.Nullable(Of Decimal)
        Get
            Return Me._數量
        End Get
        Set
            If (Me._數量.Equals(value) = false) Then
                Me._數量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me._單位 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me._備註 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as Nullable(Of Integer) from an Int column, whereas LM2廠商材料 uses a Byte. Both are
    ''' cast to EI_中心幣別 the same way in 單價S.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="Int")>  _
    Public Property 帳款幣別() As System.Nullable(Of Integer)
        Get
            Return Me._帳款幣別
        End Get
        Set
            If (Me._帳款幣別.Equals(value) = false) Then
                Me._帳款幣別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")>  _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set
            If ((Me._單價 = value)  _
                        = false) Then
                Me._單價 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable here, but 金額S reads .Value, so any row shown through 金額S must have this set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
    Public Property 金額() As System.Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set
            If (Me._金額.Equals(value) = false) Then
                Me._金額 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL here, so this property cannot express a missing value and defaults to 0.
    ''' LM2廠商材料 instead keeps a nullable 簽核人員.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me._簽核人員 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set
            If (Me._簽核日期.Equals(value) = false) Then
                Me._簽核日期 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL with CanBeNull false, like 領料部門 and 廠商代號. The setter does not check it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set
            If (String.Equals(Me._簽核姓名, value) = false) Then
                Me._簽核姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可庫存", DbType:="Bit")>  _
    Public Property 可庫存() As System.Nullable(Of Boolean)
        Get
            Return Me._可庫存
        End Get
        Set
            If (Me._可庫存.Equals(value) = false) Then
                Me._可庫存 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")>  _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set
            If (String.Equals(Me._條碼, value) = false) Then
                Me._條碼 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same formatting as LM2廠商材料.單價S, applied to 單價 and the Integer 帳款幣別. Example: 單價 0.5 with
    ''' 帳款幣別 Nothing and the flag off gives "0.5 RMB". An Integer with no matching enum member
    ''' prints as its number.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public ReadOnly Property 單價S() As String
        Get
            If SYS.東莞_運行_啟用安全模式 Then
                Return Me.單價.ToString("#0.####;;")
            End If
            If Me.帳款幣別.HasValue Then
                Return [String].Concat(Me.單價.ToString("#0.####;;"), " ", CType(Me.帳款幣別.Value, EI_中心幣別).ToString)
            End If
            Return [String].Concat(Me.單價.ToString("#0.####;;"), " ", EI_中心幣別.RMB.ToString)
        End Get
    End Property
    
    ''' <summary>
    ''' Formats with group separators and up to four decimals, so 1234.5 becomes "1,234.5" under a
    ''' culture that groups with commas. 金額 must hold a value, because Nullable.Value throws
    ''' InvalidOperationException when it is Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public ReadOnly Property 金額S() As String
        Get
            Return Me.金額.Value.ToString("#,0.####;;")
        End Get
    End Property
    
    ''' <summary>
    ''' Joins 數量 with up to four decimals, a space and the unit text; 數量 3.25 with 單位 "PCS" gives
    ''' "3.25 PCS". 數量 must hold a value, because .Value throws InvalidOperationException when it is
    ''' Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public ReadOnly Property 數量S() As String
        Get
            Dim s As String = Vic.VFunction.IsNull(Me.單位, "")
            Return [String].Concat(Me.數量.Value.ToString("#0.####;;"), " ", s)
        End Get
    End Property
End Class

''' <summary>
''' Stock.LMS2安全存量
''' </summary>
<global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.LMS2安全存量")> _
Public Class LMS2安全存量
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shared-args arrangement as LM2廠商材料. Every PropertyChanging event from any row of this
    ''' class carries this one instance with an empty name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _MS1序號 As Integer
    
    Private _名稱 As String
    
    Private _M1序號 As Integer
    
    Private _料號 As String
    
    Private _品名規格 As String
    
    Private _分類 As String
    
    Private _分類2 As String
    
    Private _單位 As String
    
    Private _安全存量 As Decimal
    
    Private _安存序號 As Integer
    
    Private _備註 As String
    
    Private _安全存量單位 As String
    
    Private _倉管 As String
    
    Private _領料部門 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' MS1序號 and M1序號 together form the composite primary key; only the pair identifies a row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property MS1序號() As Integer
        Get
            Return Me._MS1序號
        End Get
        Set
            If ((Me._MS1序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._MS1序號 = value
                Me.SendPropertyChanged("MS1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(30)")>  _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging()
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            If ((Me._M1序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the same-named columns in the other two classes, 料號 is NOT NULL here, though the
    ''' setter still accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set
            If (String.Equals(Me._料號, value) = false) Then
                Me.SendPropertyChanging()
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(100)")>  _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set
            If (String.Equals(Me._品名規格, value) = false) Then
                Me.SendPropertyChanging()
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")>  _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set
            If (String.Equals(Me._分類, value) = false) Then
                Me.SendPropertyChanging()
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")>  _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set
            If (String.Equals(Me._分類2, value) = false) Then
                Me.SendPropertyChanging()
                Me._分類2 = value
                Me.SendPropertyChanged("分類2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(14,4) allows four decimal places and ten integer digits. The setter checks neither
    ''' limit, and only a different value raises events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 安全存量() As Decimal
        Get
            Return Me._安全存量
        End Get
        Set
            If ((Me._安全存量 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL but not part of the mapped key, so it does not identify the row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存序號", DbType:="Int NOT NULL")>  _
    Public Property 安存序號() As Integer
        Get
            Return Me._安存序號
        End Get
        Set
            If ((Me._安存序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._安存序號 = value
                Me.SendPropertyChanged("安存序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量單位", DbType:="NVarChar(20)")>  _
    Public Property 安全存量單位() As String
        Get
            Return Me._安全存量單位
        End Get
        Set
            If (String.Equals(Me._安全存量單位, value) = false) Then
                Me.SendPropertyChanging()
                Me._安全存量單位 = value
                Me.SendPropertyChanged("安全存量單位")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL with CanBeNull false; leaving it Nothing is not caught by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_倉管", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property 倉管() As String
        Get
            Return Me._倉管
        End Get
        Set
            If (String.Equals(Me._倉管, value) = false) Then
                Me.SendPropertyChanging()
                Me._倉管 = value
                Me.SendPropertyChanged("倉管")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")>  _
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set
            If (String.Equals(Me._領料部門, value) = false) Then
                Me.SendPropertyChanging()
                Me._領料部門 = value
                Me.SendPropertyChanged("領料部門")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as LM2廠商材料: the shared empty-name args go out before the field changes, and
    ''' PropertyChanged follows with the real name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' The three m_ fields have no ColumnAttribute, so LINQ to SQL neither fills nor saves them.
    ''' Every instance starts at zero and E1_異動狀態.期初, and the values last only as long as this
    ''' object.
    ''' </summary>
    Private m_庫存數量 As Decimal = Decimal.Zero
    
    Private m_異動狀態 As E1_異動狀態 = E1_異動狀態.期初
    
    Private m_異動數量 As Decimal = Decimal.Zero
    
    ''' <summary>
    ''' A plain setter with no equality test and no change events, so bound controls are not told
    ''' when other code assigns it.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public Property 庫存數量() As Decimal
        Get
            Return Me.m_庫存數量
        End Get
        Set
            Me.m_庫存數量 = Value
        End Set
    End Property
    
    <Global.System.ComponentModel.Bindable(true)>  _
    Public Property 異動狀態E() As E1_異動狀態
        Get
            ' Converts the stored enum to Integer and passes it through Vic.Func.EnumParse instead
            ' of returning m_異動狀態 directly. The setter stores the value as given.
            Return Vic.Func.EnumParse(Of E1_異動狀態)(CInt(Me.m_異動狀態))
        End Get
        Set
            Me.m_異動狀態 = Value
        End Set
    End Property
    
    <Global.System.ComponentModel.Bindable(true)>  _
    Public Property 異動數量() As Decimal
        Get
            Return Me.m_異動數量
        End Get
        Set
            Me.m_異動數量 = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A read-only alias of M1序號, not of MS1序號, and unmapped. M1序號 raises PropertyChanged only
    ''' under its own name, so nothing is raised under 序號.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(true)>  _
    Public ReadOnly Property 序號() As Integer
        Get
            Return Me.M1序號
        End Get
    End Property
End Class
End Namespace
