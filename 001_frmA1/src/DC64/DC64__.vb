' Maps each row of the database view East.D39工單金額V onto a plain object for LINQ to SQL queries,
' with one private field and one public property per column. The data context fills the fields
' directly through each ColumnAttribute Storage name, so the equality-guarded setters run only
' when other code assigns values. Three extra read-only properties at the end build display
' strings from the stored customer and tax fields by calling helper functions. Those three carry
' no column mapping, so LINQ to SQL neither reads nor writes them.
Namespace DC64
''' <summary>
''' No column of this class sets IsPrimaryKey, so LINQ to SQL can query rows of this type but will
''' not submit inserts, updates or deletes for it; the class works as a read-only view of the data.
''' </summary>
<global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D39工單金額V")>
Public Class D39工單金額V
    ''' <summary>
    ''' Each field is named by the Storage argument of one ColumnAttribute below. LINQ to SQL looks
    ''' the field up by that string at run time, so renaming a field without changing its attribute
    ''' breaks materialization.
    ''' </summary>
    Private _工單編號 As String
    Private _工單組別 As Integer
    Private _D11序號 As Integer
    Private _訂單小計 As Decimal
    Private _退款金額 As Decimal
    Private _退後金額 As Decimal
    Private _製作量 As Integer
    Private _出庫存 As Integer
    ''' <summary>
    ''' Nullable value-type fields line up with columns whose DbType lacks NOT NULL. The
    ''' non-nullable fields must never receive NULL from the view, since a NULL cannot be placed
    ''' into Integer, Decimal, Single or Byte.
    ''' </summary>
    Private _BOM製作量 As Integer?
    ''' <summary>
    ''' Real columns map to Single, so these amounts keep only about seven significant digits,
    ''' unlike the Money columns, which are held as Decimal.
    ''' </summary>
    Private _持分單價 As Single
    Private _訂單單價 As Single
    Private _訂單數量 As Integer
    Private _製作金額 As Decimal?
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    Private _帳款幣別 As Byte
    Private _幣別 As String
    Private _匯率 As Single?
    Private _訂單號碼 As String
    Private _X42序號 As Integer
    Private _ID As Integer?
    Private _產品編號 As String
    Private _编号品名 As String
    Private _未稅 As Single?
    Private _稅額 As Single?
    Private _金額RMB As Single?
    Private _未稅RMB As Single?
    Private _稅額RMB As Single?
    Private _基本價 As Integer
    Private _另計 As Decimal
    Private _營業稅別 As Byte
    Private _營業稅率 As Decimal
    ''' <summary>
    ''' CanBeNull:=False matches the NOT NULL column. The length in VarChar(12) is a database limit
    ''' that this property does not enforce.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Assigning the same text, or Nothing over Nothing, leaves the field untouched.
            ' Because the class raises no change events, the guard only skips a redundant write.
            If (String.Equals(Me._工單編號, value) = False) Then
                Me._工單編號 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>
    Public Property 工單組別() As Integer
        Get
            Return Me._工單組別
        End Get
        Set(value As Integer)
            ' Every value-type setter uses this pattern. For a Single field holding NaN the
            ' comparison is False, so the write still happens, with the same end result.
            If ((Me._工單組別 = value) = False) Then
                Me._工單組別 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")>
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(value As Integer)
            If ((Me._D11序號 = value) = False) Then
                Me._D11序號 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單小計", DbType:="Money NOT NULL")>
    Public Property 訂單小計() As Decimal
        Get
            Return Me._訂單小計
        End Get
        Set(value As Decimal)
            If ((Me._訂單小計 = value) = False) Then
                Me._訂單小計 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money NOT NULL")>
    Public Property 退款金額() As Decimal
        Get
            Return Me._退款金額
        End Get
        Set(value As Decimal)
            If ((Me._退款金額 = value) = False) Then
                Me._退款金額 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退後金額", DbType:="Money NOT NULL")>
    Public Property 退後金額() As Decimal
        Get
            Return Me._退後金額
        End Get
        Set(value As Decimal)
            If ((Me._退後金額 = value) = False) Then
                Me._退後金額 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作量", DbType:="Int NOT NULL")>
    Public Property 製作量() As Integer
        Get
            Return Me._製作量
        End Get
        Set(value As Integer)
            If ((Me._製作量 = value) = False) Then
                Me._製作量 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set(value As Integer)
            If ((Me._出庫存 = value) = False) Then
                Me._出庫存 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int without NOT NULL, so the property is Integer? and Nothing stands for a database NULL.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BOM製作量", DbType:="Int")>
    Public Property BOM製作量() As Integer?
        Get
            Return Me._BOM製作量
        End Get
        Set(value As Integer?)
            ' Nullable(Of T).Equals treats two empty values as equal and an empty value against a
            ' filled one as different. Clearing an already empty field writes nothing, while
            ' changing 5 to Nothing is a real change.
            If (Me._BOM製作量.Equals(value) = False) Then
                Me._BOM製作量 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_持分單價", DbType:="Real NOT NULL")>
    Public Property 持分單價() As Single
        Get
            Return Me._持分單價
        End Get
        Set(value As Single)
            If ((Me._持分單價 = value) = False) Then
                Me._持分單價 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單單價", DbType:="Real NOT NULL")>
    Public Property 訂單單價() As Single
        Get
            Return Me._訂單單價
        End Get
        Set(value As Single)
            If ((Me._訂單單價 = value) = False) Then
                Me._訂單單價 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int NOT NULL")>
    Public Property 訂單數量() As Integer
        Get
            Return Me._訂單數量
        End Get
        Set(value As Integer)
            If ((Me._訂單數量 = value) = False) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作金額", DbType:="Money")>
    Public Property 製作金額() As Decimal?
        Get
            Return Me._製作金額
        End Get
        Set(value As Decimal?)
            If (Me._製作金額.Equals(value) = False) Then
                Me._製作金額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 代號 and 客戶 below pass this raw value to helpers instead of exposing it unchanged.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set(value As Byte)
            If ((Me._帳款幣別 = value) = False) Then
                Me._帳款幣別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column has no NOT NULL and no CanBeNull:=False, so the string may be Nothing. 幣稅率S
    ''' below joins it with &amp;, which treats Nothing as an empty string.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")>
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set(value As String)
            If (String.Equals(Me._幣別, value) = False) Then
                Me._幣別 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>
    Public Property 匯率() As Single?
        Get
            Return Me._匯率
        End Get
        Set(value As Single?)
            If (Me._匯率.Equals(value) = False) Then
                Me._匯率 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)>
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me._訂單號碼 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")>
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(value As Integer)
            If ((Me._X42序號 = value) = False) Then
                Me._X42序號 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Integer?
        Get
            Return Me._ID
        End Get
        Set(value As Integer?)
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)>
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me._產品編號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable like 幣別, so readers of 编号品名 must allow for Nothing.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")>
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set(value As String)
            If (String.Equals(Me._编号品名, value) = False) Then
                Me._编号品名 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅", DbType:="Real")>
    Public Property 未稅() As Single?
        Get
            Return Me._未稅
        End Get
        Set(value As Single?)
            If (Me._未稅.Equals(value) = False) Then
                Me._未稅 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Real")>
    Public Property 稅額() As Single?
        Get
            Return Me._稅額
        End Get
        Set(value As Single?)
            If (Me._稅額.Equals(value) = False) Then
                Me._稅額 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額RMB", DbType:="Real")>
    Public Property 金額RMB() As Single?
        Get
            Return Me._金額RMB
        End Get
        Set(value As Single?)
            If (Me._金額RMB.Equals(value) = False) Then
                Me._金額RMB = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Real")>
    Public Property 未稅RMB() As Single?
        Get
            Return Me._未稅RMB
        End Get
        Set(value As Single?)
            If (Me._未稅RMB.Equals(value) = False) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Real")>
    Public Property 稅額RMB() As Single?
        Get
            Return Me._稅額RMB
        End Get
        Set(value As Single?)
            If (Me._稅額RMB.Equals(value) = False) Then
                Me._稅額RMB = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set(value As Integer)
            If ((Me._基本價 = value) = False) Then
                Me._基本價 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計", DbType:="Money NOT NULL")>
    Public Property 另計() As Decimal
        Get
            Return Me._另計
        End Get
        Set(value As Decimal)
            If ((Me._另計 = value) = False) Then
                Me._另計 = value
            End If
        End Set
    End Property

    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set(value As Byte)
            If ((Me._營業稅別 = value) = False) Then
                Me._營業稅別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most 999.99 with two decimal places. 幣稅率S passes this rate together
    ''' with 營業稅別 to Data_稅別稅率.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set(value As Decimal)
            If ((Me._營業稅率 = value) = False) Then
                Me._營業稅率 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bindable(True) offers this computed value to data binding, and RefreshProperties Repaint
    ''' asks a property grid to redraw after a change. Neither attribute affects LINQ to SQL.
    ''' </summary>
    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
    <ComponentModel.Bindable(True)>
    Public ReadOnly Property 代號() As String
        Get
            ' Reads the private field rather than the 客戶代號 property. The result is recalculated on
            ' every read and never cached, so it follows whatever value was materialized or last
            ' assigned.
            Return Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property

    <ComponentModel.Bindable(True)>
    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both the stored code and the stored short name; the returned text is decided
            ' entirely by Data_東莞_客戶簡稱_X.
            Return Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property

    <ComponentModel.Bindable(True)>
    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
    Public ReadOnly Property 幣稅率S() As String
        Get
            ' The currency text comes first and the helper's tax text is appended with no
            ' separator. When 幣別 is Nothing, the result is the helper's text alone.
            Return Me._幣別 & Data_稅別稅率(Me._營業稅別, Me._營業稅率)
        End Get
    End Property
End Class
End Namespace
