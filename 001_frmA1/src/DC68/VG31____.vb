' Maps each row of Acc32.VG31應付月份 onto a LINQ to SQL entity. When a row loads, the DataContext
' fills the private fields directly through each Column's Storage name and does not call the
' property setters. Each mapped property is a plain get/set pair whose setter writes only when the
' value differs, and no setter raises a change event, so nothing outside is told about edits made
' in code. No column is marked IsPrimaryKey, so LINQ to SQL can read these rows but refuses
' inserts, updates and deletes through a Table of this type. The two read-only properties at the
' end build display text from 廠商代號 and 廠商簡稱 for data binding.
Imports System.Data.Linq.Mapping
Namespace DC68
''' <summary>
''' The Name includes the Acc32 schema, so the generated SQL selects from Acc32.VG31應付月份 explicitly.
''' </summary>
<Table(Name:="Acc32.VG31應付月份")> _
Public Class VG31應付月份
    ''' <summary>
    ''' Each field is the Storage target named in its Column attribute; if a field is renamed and
    ''' the attribute's Storage string is not, LINQ to SQL fails when it builds its mapping model.
    ''' </summary>
    Private _年 As String
    Private _年月 As String
    Private _應付月份 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _簡稱左 As String
    Private _账別 As String
    Private _币別 As String
    ''' <summary>
    ''' Single matches SQL Real and keeps about seven significant digits, so large amounts lose
    ''' their cents; for example 12345678.9 is held as 12345679.
    ''' </summary>
    Private _匯率 As Single
    ''' <summary>
    ''' 分帳 holds exactly one character to match its VarChar(1) NOT NULL column; before a row is
    ''' loaded it is Chr(0), the Char default.
    ''' </summary>
    Private _分帳 As Char
    ''' <summary>
    ''' The Nullable fields match the nullable Int and Decimal columns, so a SQL NULL arrives as
    ''' Nothing rather than zero; in VB, arithmetic on a Nothing operand gives Nothing, so a sum
    ''' using 稅率 or 笔数 is Nothing whenever either of them is.
    ''' </summary>
    Private _稅別 As System.Nullable(Of Integer)
    Private _稅率 As System.Nullable(Of Decimal)
    Private _笔数 As System.Nullable(Of Integer)
    Private _到貨金額 As Single
    Private _未稅 As Single
    Private _稅额 As Single
    Private _总额 As Single
    Private _未稅RMB As Single
    Private _稅额RMB As Single
    Private _总额RMB As Single
    Private _已付 As Single
    Private _折讓 As Single
    Private _未付 As Single
    Private _未付RMB As Single
    Private _訂金金額 As Single
    Private _扣訂金額 As Single
    Private _扣訂未稅 As Single
    Private _扣訂稅额 As Single
    Private _扣訂总额 As Single
    Private _扣訂未稅RMB As Single
    Private _扣訂稅额RMB As Single
    Private _扣訂总额RMB As Single
    Private _扣訂未付 As Single
    Private _扣訂未付RMB As Single

    ''' <summary>
    ''' String setters use the shared String.Equals, which compares ordinally and case-sensitively.
    ''' Two Nothing values count as equal, but Nothing and an empty string do not, so assigning ""
    ''' over Nothing still writes.
    ''' </summary>
    <Column(Storage:="_年", DbType:="VarChar(6)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._年, value) = False)) Then
                Me._年 = value
            End If
        End Set
    End Property
    <Column(Storage:="_年月", DbType:="VarChar(11)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._年月, value) = False)) Then
                Me._年月 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(4) is fixed width, so SQL Server pads shorter values with trailing spaces; "12" comes
    ''' back as "12  ", and String.Equals then treats "12" as a different value.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._應付月份, value) = False)) Then
                Me._應付月份 = value
            End If
        End Set
    End Property
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._廠商代號, value) = False)) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar keeps Unicode text, while the VarChar columns such as 廠商代號 and 币別 are stored in the
    ''' database code page, so characters outside that code page do not survive a round trip.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._廠商簡稱, value) = False)) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property
    <Column(Storage:="_簡稱左", DbType:="NVarChar(12)")> _
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._簡稱左, value) = False)) Then
                Me._簡稱左 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 账別 is the only string column here declared NOT NULL with CanBeNull:=False, so a loaded row
    ''' is expected to carry a non-Nothing value in it.
    ''' </summary>
    <Column(Storage:="_账別", DbType:="NVarChar(2) NOT NULL", CanBeNull:=False)> _
    Public Property 账別() As String
        Get
            Return Me._账別
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._账別, value) = False)) Then
                Me._账別 = value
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
                Me._币別 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Single setters compare with =, which tests exact equality, not equality within a tolerance.
    ''' NaN never equals itself, so assigning NaN writes every time.
    ''' </summary>
    <Column(Storage:="_匯率", DbType:="Real NOT NULL")> _
    Public Property 匯率() As Single
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Single)
            If ((Me._匯率 = value) = False) Then
                Me._匯率 = value
            End If
        End Set
    End Property
    <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
    Public Property 分帳() As Char
        Get
            Return Me._分帳
        End Get
        Set(ByVal value As Char)
            If ((Me._分帳 = value) = False) Then
                Me._分帳 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable setters call Equals on the stored value, which treats two Nothing values as equal
    ''' and a value against Nothing as different; replacing 5 with Nothing writes, but assigning
    ''' Nothing over Nothing does not.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="Int")> _
    Public Property 稅別() As System.Nullable(Of Integer)
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._稅別.Equals(value) = False) Then
                Me._稅別 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decimal(12,2) allows ten digits before the point and two after it.
    ''' </summary>
    <Column(Storage:="_稅率", DbType:="Decimal(12,2)")> _
    Public Property 稅率() As System.Nullable(Of Decimal)
        Get
            Return Me._稅率
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._稅率.Equals(value) = False) Then
                Me._稅率 = value
            End If
        End Set
    End Property
    <Column(Storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._笔数.Equals(value) = False) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The amount columns from here on are all Real NOT NULL, so a database NULL cannot reach these
    ''' non-nullable Single fields.
    ''' </summary>
    <Column(Storage:="_到貨金額", DbType:="Real NOT NULL")> _
    Public Property 到貨金額() As Single
        Get
            Return Me._到貨金額
        End Get
        Set(ByVal value As Single)
            If ((Me._到貨金額 = value) = False) Then
                Me._到貨金額 = value
            End If
        End Set
    End Property
    <Column(Storage:="_未稅", DbType:="Real NOT NULL")> _
    Public Property 未稅() As Single
        Get
            Return Me._未稅
        End Get
        Set(ByVal value As Single)
            If ((Me._未稅 = value) = False) Then
                Me._未稅 = value
            End If
        End Set
    End Property
    <Column(Storage:="_稅额", DbType:="Real NOT NULL")> _
    Public Property 稅额() As Single
        Get
            Return Me._稅额
        End Get
        Set(ByVal value As Single)
            If ((Me._稅额 = value) = False) Then
                Me._稅额 = value
            End If
        End Set
    End Property
    <Column(Storage:="_总额", DbType:="Real NOT NULL")> _
    Public Property 总额() As Single
        Get
            Return Me._总额
        End Get
        Set(ByVal value As Single)
            If ((Me._总额 = value) = False) Then
                Me._总额 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The RMB columns are separate stored values. This class does not derive them from 匯率 or from
    ''' their counterparts without the RMB suffix, so each one is exactly what the row holds.
    ''' </summary>
    <Column(Storage:="_未稅RMB", DbType:="Real NOT NULL")> _
    Public Property 未稅RMB() As Single
        Get
            Return Me._未稅RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._未稅RMB = value) = False) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_稅额RMB", DbType:="Real NOT NULL")> _
    Public Property 稅额RMB() As Single
        Get
            Return Me._稅额RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._稅额RMB = value) = False) Then
                Me._稅额RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_总额RMB", DbType:="Real NOT NULL")> _
    Public Property 总额RMB() As Single
        Get
            Return Me._总额RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._总额RMB = value) = False) Then
                Me._总额RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_已付", DbType:="Real NOT NULL")> _
    Public Property 已付() As Single
        Get
            Return Me._已付
        End Get
        Set(ByVal value As Single)
            If ((Me._已付 = value) = False) Then
                Me._已付 = value
            End If
        End Set
    End Property
    <Column(Storage:="_折讓", DbType:="Real NOT NULL")> _
    Public Property 折讓() As Single
        Get
            Return Me._折讓
        End Get
        Set(ByVal value As Single)
            If ((Me._折讓 = value) = False) Then
                Me._折讓 = value
            End If
        End Set
    End Property
    <Column(Storage:="_未付", DbType:="Real NOT NULL")> _
    Public Property 未付() As Single
        Get
            Return Me._未付
        End Get
        Set(ByVal value As Single)
            If ((Me._未付 = value) = False) Then
                Me._未付 = value
            End If
        End Set
    End Property
    <Column(Storage:="_未付RMB", DbType:="Real NOT NULL")> _
    Public Property 未付RMB() As Single
        Get
            Return Me._未付RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._未付RMB = value) = False) Then
                Me._未付RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_訂金金額", DbType:="Real NOT NULL")> _
    Public Property 訂金金額() As Single
        Get
            Return Me._訂金金額
        End Get
        Set(ByVal value As Single)
            If ((Me._訂金金額 = value) = False) Then
                Me._訂金金額 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The 扣訂 columns mirror the 未稅, 稅额, 总额 and 未付 groups above, each with its own RMB counterpart;
    ''' none is computed here.
    ''' </summary>
    <Column(Storage:="_扣訂金額", DbType:="Real NOT NULL")> _
    Public Property 扣訂金額() As Single
        Get
            Return Me._扣訂金額
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂金額 = value) = False) Then
                Me._扣訂金額 = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂未稅", DbType:="Real NOT NULL")> _
    Public Property 扣訂未稅() As Single
        Get
            Return Me._扣訂未稅
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂未稅 = value) = False) Then
                Me._扣訂未稅 = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂稅额", DbType:="Real NOT NULL")> _
    Public Property 扣訂稅额() As Single
        Get
            Return Me._扣訂稅额
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂稅额 = value) = False) Then
                Me._扣訂稅额 = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂总额", DbType:="Real NOT NULL")> _
    Public Property 扣訂总额() As Single
        Get
            Return Me._扣訂总额
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂总额 = value) = False) Then
                Me._扣訂总额 = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂未稅RMB", DbType:="Real NOT NULL")> _
    Public Property 扣訂未稅RMB() As Single
        Get
            Return Me._扣訂未稅RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂未稅RMB = value) = False) Then
                Me._扣訂未稅RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂稅额RMB", DbType:="Real NOT NULL")> _
    Public Property 扣訂稅额RMB() As Single
        Get
            Return Me._扣訂稅额RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂稅额RMB = value) = False) Then
                Me._扣訂稅额RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂总额RMB", DbType:="Real NOT NULL")> _
    Public Property 扣訂总额RMB() As Single
        Get
            Return Me._扣訂总额RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂总额RMB = value) = False) Then
                Me._扣訂总额RMB = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂未付", DbType:="Real NOT NULL")> _
    Public Property 扣訂未付() As Single
        Get
            Return Me._扣訂未付
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂未付 = value) = False) Then
                Me._扣訂未付 = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂未付RMB", DbType:="Real NOT NULL")> _
    Public Property 扣訂未付RMB() As Single
        Get
            Return Me._扣訂未付RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._扣訂未付RMB = value) = False) Then
                Me._扣訂未付RMB = value
            End If
        End Set
    End Property
#Region "非映射欄位"
    ''' <summary>
    ''' This property has no Column attribute, so LINQ to SQL neither loads nor saves it, and a
    ''' query that uses it cannot be translated to SQL. Bindable(True) offers it to data binding,
    ''' and RefreshProperties.Repaint asks a property grid to repaint after it changes. The value is
    ''' recomputed on every read by passing the current 廠商代號 to Data_東莞_廠商代號_X.
    ''' </summary>
    <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞_廠商代號_X(Me._廠商代號)
        End Get
    End Property
    ''' <summary>
    ''' This property passes both the stored code and the stored short name to Data_東莞_廠商簡稱_X on
    ''' every read. Because the setters raise no events, a bound control shows a new result only
    ''' when it reads the property again.
    ''' </summary>
    <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
        End Get
    End Property
#End Region
End Class
End Namespace
