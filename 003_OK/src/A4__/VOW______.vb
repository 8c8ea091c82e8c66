' Maps each row of dbo.VOW工單製作明細 to an object for LINQ to SQL. The composite primary key is 工單編號,
' 組, O2序號 and X12序號. Every mapped setter follows the same sequence: leave the value alone if it is
' unchanged, otherwise call SendPropertyChanging, store the value, then call SendPropertyChanged
' with the property name. This lets a DataContext track edits and lets bound controls refresh.
' Three unmapped read-only properties at the end derive the consignee name, county and address
' from 送貨地點, choosing among the customer abbreviation, the 簡稱/X12 fields, the X11 fields or a
' blank.
Imports frm.A1
Imports Vic.VFunction

Namespace A4工單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VOW工單製作明細")>  _
Public Class VOW工單製作明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances and reused on every change. Its property name is empty, so
    ''' PropertyChanging handlers learn that some property is about to change but not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _工單編號 As String
    
    Private _組 As Integer
    
    Private _O2序號 As Integer
    
    Private _X12序號 As Integer
    
    ''' <summary>
    ''' Nullable because the O1序號 column is Int without NOT NULL, so a database NULL arrives here as
    ''' Nothing.
    ''' </summary>
    Private _O1序號 As System.Nullable(Of Integer)
    
    Private _訂單號碼 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _產品編號 As String
    
    Private _品名 As String
    
    Private _訂單數量 As Integer
    
    Private _製作數量 As Integer
    
    Private _出庫存 As Integer
    
    Private _預交日期 As System.Nullable(Of Date)
    
    Private _批號 As String
    
    Private _自定1 As String
    
    ''' <summary>
    ''' Drives the three derived properties in the 擴充 region; Nothing here selects the 簡稱/X12
    ''' fallbacks.
    ''' </summary>
    Private _送貨地點 As System.Nullable(Of Byte)
    
    Private _簡稱 As String
    
    Private _X12縣市 As String
    
    Private _X12地址 As String
    
    Private _X11縣市 As String
    
    Private _X11地址 As String
    
    Private _O3數量 As Integer
    
    Private _工單名稱 As String
    
    Private _工單類別 As Byte
    
    Private _付印數量s As String
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' First of the four primary-key columns. Because Storage names the field, LINQ to SQL fills
    ''' _工單編號 directly when it loads a row, so loading raises no change events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively. Assigning Nothing over Nothing, or "A" over "A", raises no events.
            If (String.Equals(Me._工單編號, value) = false) Then
                ' Must run before the field is overwritten, because a DataContext listening to
                ' PropertyChanging records the original values at this point. If the order were
                ' swapped, the new value would be recorded as the original.
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second key column; a row is identified only by 組 together with 工單編號, O2序號 and X12序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 組() As Integer
        Get
            Return Me._組
        End Get
        Set
            ' Plain Integer comparison; for example, setting 組 to 3 when it already holds 3 raises
            ' neither event.
            If ((Me._組 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._組 = value
                Me.SendPropertyChanged("組")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set
            If ((Me._O2序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set
            If ((Me._X12序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable key-less column; the setter below uses Nullable.Equals rather than = so that
    ''' Nothing values compare cleanly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")>  _
    Public Property O1序號() As System.Nullable(Of Integer)
        Get
            Return Me._O1序號
        End Get
        Set
            ' Nullable.Equals is true when both sides are Nothing or both hold the same number.
            ' Both Nothing→5 and 5→Nothing count as changes and raise both events.
            If (Me._O1序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false marks this column as non-nullable in the mapping; the setter performs no
    ''' check of its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=false)>  _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set
            If (String.Equals(Me._訂單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50)")>  _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set
            If (String.Equals(Me._產品編號, value) = false) Then
                Me.SendPropertyChanging
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")>  _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set
            If (String.Equals(Me._品名, value) = false) Then
                Me.SendPropertyChanging
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No CanBeNull flag is needed because Integer is a value type and cannot hold Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int NOT NULL")>  _
    Public Property 訂單數量() As Integer
        Get
            Return Me._訂單數量
        End Get
        Set
            If ((Me._訂單數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作數量", DbType:="Int NOT NULL")>  _
    Public Property 製作數量() As Integer
        Get
            Return Me._製作數量
        End Get
        Set
            If ((Me._製作數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製作數量 = value
                Me.SendPropertyChanged("製作數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>  _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set
            If ((Me._出庫存 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime column; Nullable(Of Date) carries a database NULL as Nothing, and the
    ''' comparison below treats two Nothings as equal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="SmallDateTime")>  _
    Public Property 預交日期() As System.Nullable(Of Date)
        Get
            Return Me._預交日期
        End Get
        Set
            If (Me._預交日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_批號", DbType:="NVarChar(30)")>  _
    Public Property 批號() As String
        Get
            Return Me._批號
        End Get
        Set
            If (String.Equals(Me._批號, value) = false) Then
                Me.SendPropertyChanging
                Me._批號 = value
                Me.SendPropertyChanged("批號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定1", DbType:="NVarChar(30)")>  _
    Public Property 自定1() As String
        Get
            Return Me._自定1
        End Get
        Set
            If (String.Equals(Me._自定1, value) = false) Then
                Me.SendPropertyChanging
                Me._自定1 = value
                Me.SendPropertyChanged("自定1")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a nullable byte matching TinyInt rather than as the E1_送貨地點 enum; the derived
    ''' properties below cast it to the enum only when it has a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt")>  _
    Public Property 送貨地點() As System.Nullable(Of Byte)
        Get
            Return Me._送貨地點
        End Get
        Set
            If (Me._送貨地點.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12)")>  _
    Public Property 簡稱() As String
        Get
            Return Me._簡稱
        End Get
        Set
            If (String.Equals(Me._簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._簡稱 = value
                Me.SendPropertyChanged("簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12縣市", DbType:="NVarChar(20)")>  _
    Public Property X12縣市() As String
        Get
            Return Me._X12縣市
        End Get
        Set
            If (String.Equals(Me._X12縣市, value) = false) Then
                Me.SendPropertyChanging
                Me._X12縣市 = value
                Me.SendPropertyChanged("X12縣市")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12地址", DbType:="NVarChar(60)")>  _
    Public Property X12地址() As String
        Get
            Return Me._X12地址
        End Get
        Set
            If (String.Equals(Me._X12地址, value) = false) Then
                Me.SendPropertyChanging
                Me._X12地址 = value
                Me.SendPropertyChanged("X12地址")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X11縣市", DbType:="NVarChar(20)")>  _
    Public Property X11縣市() As String
        Get
            Return Me._X11縣市
        End Get
        Set
            If (String.Equals(Me._X11縣市, value) = false) Then
                Me.SendPropertyChanging
                Me._X11縣市 = value
                Me.SendPropertyChanged("X11縣市")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X11地址", DbType:="NVarChar(60)")>  _
    Public Property X11地址() As String
        Get
            Return Me._X11地址
        End Get
        Set
            If (String.Equals(Me._X11地址, value) = false) Then
                Me.SendPropertyChanging
                Me._X11地址 = value
                Me.SendPropertyChanged("X11地址")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O3數量", DbType:="Int NOT NULL")>  _
    Public Property O3數量() As Integer
        Get
            Return Me._O3數量
        End Get
        Set
            If ((Me._O3數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._O3數量 = value
                Me.SendPropertyChanged("O3數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set
            If (String.Equals(Me._工單名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL")>  _
    Public Property 工單類別() As Byte
        Get
            Return Me._工單類別
        End Get
        Set
            ' Byte comparison; the Byte range 0 to 255 is the same as TinyInt, so every stored
            ' value fits.
            If ((Me._工單類別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單類別 = value
                Me.SendPropertyChanged("工單類別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Non-nullable NVarChar(100) column exposed as raw text; nothing in this class parses it into
    ''' numbers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量s", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 付印數量s() As String
        Get
            Return Me._付印數量s
        End Get
        Set
            If (String.Equals(Me._付印數量s, value) = false) Then
                Me.SendPropertyChanging
                Me._付印數量s = value
                Me.SendPropertyChanged("付印數量s")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Skipped when no handler is attached. Overridable so a subclass can intercept every edit; it
    ''' always passes the shared empty-name args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Builds fresh PropertyChangedEventArgs on each call, carrying the exact property name so
    ''' bindings can refresh only that member.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#Region "擴充"
    ''' <summary>
    ''' 收貨人
    ''' </summary>
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 收貨人() As String
        Get
            ' Chooses the consignee label. For 原廠出貨 or 客戶廠商 it is 客戶簡稱. For 貨品寄艙 or 客戶自取 it is the
            ' enum member's own name, so 客戶自取 yields the text "客戶自取". Any other byte value, or
            ' Nothing, falls back to 簡稱.
            If 送貨地點.HasValue Then
                ' CType converts the held byte to the enum. A byte that matches no named member
                ' still converts, then matches no Case and drops through.
                Select Case CType(送貨地點, E1_送貨地點)
                    Case E1_送貨地點.原廠出貨, E1_送貨地點.客戶廠商
                        Return IsNull(客戶簡稱, "")
                    Case E1_送貨地點.貨品寄艙, E1_送貨地點.客戶自取
                        Return CType(送貨地點, E1_送貨地點).ToString()
                End Select
                ' Reached only when the byte matches none of the four listed members.
                Return IsNull(簡稱, "")
            Else
                Return IsNull(簡稱, "")
            End If
        End Get
    End Property

    ''' <summary>
    ''' 縣市鄉鎮
    ''' </summary>
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 縣市鄉鎮() As String
        Get
            ' For 原廠出貨 it uses the X11 county. For 貨品寄艙, 客戶廠商 and 客戶自取 it returns an empty string.
            ' Any other value, and Nothing, fall back to X12縣市.
            If 送貨地點.HasValue Then
                Select Case CType(送貨地點, E1_送貨地點)
                    Case E1_送貨地點.原廠出貨
                        ' Returned as stored, without the IsNull call used on the other paths, so
                        ' a null X11縣市 comes back as Nothing.
                        Return X11縣市
                    Case E1_送貨地點.貨品寄艙, E1_送貨地點.客戶廠商, E1_送貨地點.客戶自取
                        Return ""
                End Select
                Return IsNull(X12縣市, "")
            Else
                Return IsNull(X12縣市, "")
            End If
        End Get
    End Property

    ''' <summary>
    ''' 送貨地址
    ''' </summary>
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 送貨地址() As String
        Get
            ' Mirrors 縣市鄉鎮 case for case on the address columns: X11地址 for 原廠出貨, blank for the
            ' other three named members, and X12地址 otherwise.
            If 送貨地點.HasValue Then
                Select Case CType(送貨地點, E1_送貨地點)
                    Case E1_送貨地點.原廠出貨
                        Return X11地址
                    Case E1_送貨地點.貨品寄艙, E1_送貨地點.客戶廠商, E1_送貨地點.客戶自取
                        Return ""
                End Select
                Return IsNull(X12地址, "")
            Else
                Return IsNull(X12地址, "")
            End If
        End Get
    End Property
#End Region
End Class
End Namespace
