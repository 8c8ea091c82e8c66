' Maps each row of the table dbo.LX42產品V to an object through LINQ to SQL attributes, with one
' private field per column and a public property that the Column attribute ties to that field.
' Every setter compares the incoming value with the field. Only on a real change does it raise
' PropertyChanging, write the field, then raise PropertyChanged with the property name, so a
' DataContext tracking the object and any data-bound control both see the edit. Because each
' Column names its field as Storage, rows loaded from the database fill the fields directly and
' raise no events. The read-only properties at the end are not mapped: they derive display values
' from the stored fields on every read, several through helper functions given X42序號, 對應製程, 印刷正色,
' 印刷背色, 客戶代號 or 客戶簡稱.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports Vic

Namespace DC612
''' <summary>
''' The Table attribute binds the class to dbo.LX42產品V, and only members carrying a Column attribute
''' are read from or written to it, so the Bindable read-only properties further down never reach
''' the database. Implementing INotifyPropertyChanging lets LINQ to SQL wait for an object's first
''' PropertyChanging before copying its original values, instead of keeping a copy of every loaded
''' row.
''' </summary>
<Table(Name:="dbo.LX42產品V")> _
Public Class LX42產品V
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance, naming no property, serves every PropertyChanging raised by any
    ''' instance of the class, so no per-property arguments are allocated before a change. Handlers
    ''' that need the name of the member that changed must read it from PropertyChanged instead.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field of the primary key; 本圖ToArray and 本圖ToImage pass this field, not the property,
    ''' to their helpers.
    ''' </summary>
    Private _X42序號 As Integer

    Private _產品編號 As String

    Private _產品品名 As String

    Private _產品型式 As String

    ''' <summary>
    ''' The four Decimal fields _長mm, _寬mm, _高mm and _模 back Decimal(9,2) NOT NULL columns and start
    ''' at 0 on a new object.
    ''' </summary>
    Private _長mm As Decimal

    Private _寬mm As Decimal

    Private _高mm As Decimal

    Private _模 As Decimal

    Private _客戶代號 As String

    Private _磅數 As String

    Private _紙別 As String

    Private _條碼 As String

    Private _工單備註 As String

    Private _單位 As String

    ''' <summary>
    ''' Nullable because the Date column allows NULL; an empty value here is written to the database
    ''' as NULL.
    ''' </summary>
    Private _交易日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' Single matches the SQL Real column and keeps roughly seven significant digits, so for
    ''' example 12.3456789 is held as about 12.345679.
    ''' </summary>
    Private _單價 As Single

    Private _庫存位置 As String

    Private _安全存量 As Integer

    Private _付印尺寸 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Held as a plain Integer for the database; 訂單分帳S reinterprets the same number as EI_訂單分帳 for
    ''' display.
    ''' </summary>
    Private _訂單分帳 As Integer

    Private _刀模編號 As String

    Private _X12序號 As Integer

    Private _收貨簡稱 As String

    Private _上光類別 As String

    Private _浪紙類別 As String

    Private _簽核人員 As Integer

    Private _簽核姓名 As String

    ''' <summary>
    ''' Only whether this field has a value decides 簽核; 簽核人員 and 簽核姓名 play no part in it.
    ''' </summary>
    Private _簽核日期 As System.Nullable(Of Date)

    Private _客戶料號 As String

    Private _成品重 As Integer

    Private _更改記錄 As String

    Private _上傳日期 As System.Nullable(Of Date)

    Private _BOM As Integer

    Private _配件 As Boolean

    Private _上光背面 As String

    Private _印刷正色 As String

    Private _印刷背色 As String

    ''' <summary>
    ''' Comma-separated text; 製程數 counts its non-empty entries.
    ''' </summary>
    Private _對應製程 As String

    Private _底紙磅數 As String

    Private _底紙紙別 As String

    Private _正面反印 As Boolean

    Private _背面反印 As Boolean

    Private _裱紙類別 As String

    Private _軋盒類別 As String

    Private _外發類別 As String

    Private _腹膜類別 As String

    Private _燙印類別 As String

    Private _燙印版號 As String

    Private _擊凸類別 As String

    Private _擊凸版號 As String

    Private _印刷版號 As String

    Private _上光局部 As String

    Private _跨區 As Boolean

    ''' <summary>
    ''' Byte limits the value to 0 through 255, the same range as the TinyInt column; _背面厚薄 has the
    ''' same limits.
    ''' </summary>
    Private _紙張厚薄 As Byte

    Private _正面付印規格 As String

    Private _背面付印規格 As String

    Private _品圖 As Boolean

    Private _產品系列 As String

    Private _出貨 As Boolean

    Private _轉採購 As Boolean

    Private _天數 As Integer

    Private _基本價 As Integer

    Private _高图 As String

    Private _低图 As String

    Private _庫存量 As Integer

    ''' <summary>
    ''' Nullable Integer with no key role: LINQ to SQL identifies rows by _X42序號 alone, so ID may be
    ''' empty.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _编号品名 As String

    Private _产品类別 As String

    Private _注意事項 As String

    Private _背面厚薄 As Byte

    Private _币別 As String

    ''' <summary>
    ''' Leaves every field at its .NET default: strings Nothing, numbers 0, Booleans False, and the
    ''' nullable dates and ID empty. 產品編號 and 客戶代號 map to NOT NULL columns, so they need values
    ''' before a new object is inserted, because the database refuses a NULL there. The non-nullable
    ''' numeric and Bit columns are sent as 0 or False unless set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' X42序號 is the only IsPrimaryKey column, so LINQ to SQL uses it to tell rows apart in its
    ''' identity cache and in the WHERE clause of updates and deletes. LINQ to SQL does not allow
    ''' the identity member of an object it already tracks to change, so assign this only on new
    ''' objects.
    ''' </summary>
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            ' Equal values return without any event, so reassigning the current value neither
            ' marks the object modified nor triggers a refresh; for example, setting 42 when the
            ' field already holds 42 does nothing. The same guard shape repeats in every setter
            ' below, with the comparison chosen to suit the type.
            If ((Me._X42序號 = value) _
                        = False) Then
                ' PropertyChanging comes before the write so a tracker can still read the old
                ' value, and PropertyChanged comes after it so handlers read the new one; swapping
                ' the order would hand both sides the wrong value.
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False marks this string column as required, yet the field itself still holds
    ''' Nothing until a value is assigned.
    ''' </summary>
    <Column(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Going from Nothing to an empty string, or from "abc" to "ABC", counts as a change
            ' and raises both events, while Nothing to Nothing does not.
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100) allows NULL and up to 100 Unicode characters; nothing in this class checks a
    ''' string's length before it is submitted.
    ''' </summary>
    <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品型式, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(9,2) keeps nine digits with two after the point, so the largest magnitude the column
    ''' holds is 9999999.99. The Decimal = in the setter compares numeric value, so 1.5 and 1.50
    ''' count as equal and raise nothing.
    ''' </summary>
    <Column(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 長mm() As Decimal
        Get
            Return Me._長mm
        End Get
        Set(ByVal value As Decimal)
            If ((Me._長mm = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._長mm = value
                Me.SendPropertyChanged("長mm")
            End If
        End Set
    End Property

    <Column(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 寬mm() As Decimal
        Get
            Return Me._寬mm
        End Get
        Set(ByVal value As Decimal)
            If ((Me._寬mm = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._寬mm = value
                Me.SendPropertyChanged("寬mm")
            End If
        End Set
    End Property

    <Column(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 高mm() As Decimal
        Get
            Return Me._高mm
        End Get
        Set(ByVal value As Decimal)
            If ((Me._高mm = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._高mm = value
                Me.SendPropertyChanged("高mm")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 模 follows the same Decimal(9,2) rules as the three dimension columns above.
    ''' </summary>
    <Column(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 模() As Decimal
        Get
            Return Me._模
        End Get
        Set(ByVal value As Decimal)
            If ((Me._模 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._模 = value
                Me.SendPropertyChanged("模")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) is non-Unicode and holds at most 8 characters; this value feeds both 代號 and 客戶 at
    ''' the end of the class.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._磅數, value) = False) Then
                Me.SendPropertyChanging()
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property

    <Column(Storage:="_紙別", DbType:="NVarChar(14)")> _
    Public Property 紙別() As String
        Get
            Return Me._紙別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._紙別, value) = False) Then
                Me.SendPropertyChanging()
                Me._紙別 = value
                Me.SendPropertyChanged("紙別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-Unicode VarChar(50), unlike most text columns in this mapping, which are NVarChar.
    ''' </summary>
    <Column(Storage:="_條碼", DbType:="VarChar(50)")> _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._條碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property

    <Column(Storage:="_工單備註", DbType:="NVarChar(500)")> _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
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
    ''' The Date column keeps only the calendar day, so any time part set here is not stored, and a
    ''' reloaded row shows midnight.
    ''' </summary>
    <Column(Storage:="_交易日期", DbType:="Date")> _
    Public Property 交易日期() As System.Nullable(Of Date)
        Get
            Return Me._交易日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals treats two empty values as equal and an empty value against
            ' a set one as different. Clearing a set date therefore raises both events, while
            ' clearing an empty one raises none.
            If (Me._交易日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._交易日期 = value
                Me.SendPropertyChanged("交易日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real NOT NULL maps to Single; the setter compares with =, so a value that differs only in
    ''' its last binary digit still counts as a change.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="Real NOT NULL")> _
    Public Property 單價() As Single
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Single)
            ' Under = a NaN never equals itself, so assigning NaN when the field already holds NaN
            ' raises both events every time.
            If ((Me._單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    <Column(Storage:="_庫存位置", DbType:="NVarChar(12)")> _
    Public Property 庫存位置() As String
        Get
            Return Me._庫存位置
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._庫存位置, value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存位置 = value
                Me.SendPropertyChanged("庫存位置")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL maps to Integer, so the range is that of a 32-bit signed value, starting at 0
    ''' on a new object.
    ''' </summary>
    <Column(Storage:="_安全存量", DbType:="Int NOT NULL")> _
    Public Property 安全存量() As Integer
        Get
            Return Me._安全存量
        End Get
        Set(ByVal value As Integer)
            If ((Me._安全存量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property

    <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付印尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._付印尺寸 = value
                Me.SendPropertyChanged("付印尺寸")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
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

    <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單分帳 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    <Column(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
    Public Property 刀模編號() As String
        Get
            Return Me._刀模編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._刀模編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._刀模編號 = value
                Me.SendPropertyChanged("刀模編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' X12序號 is a plain NOT NULL Int with no key or association attribute here, so LINQ to SQL
    ''' loads no related object through it.
    ''' </summary>
    <Column(Storage:="_X12序號", DbType:="Int NOT NULL")> _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X12序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property

    <Column(Storage:="_收貨簡稱", DbType:="NVarChar(12)")> _
    Public Property 收貨簡稱() As String
        Get
            Return Me._收貨簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._收貨簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._收貨簡稱 = value
                Me.SendPropertyChanged("收貨簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_上光類別", DbType:="NVarChar(100)")> _
    Public Property 上光類別() As String
        Get
            Return Me._上光類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._上光類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._上光類別 = value
                Me.SendPropertyChanged("上光類別")
            End If
        End Set
    End Property

    <Column(Storage:="_浪紙類別", DbType:="NVarChar(100)")> _
    Public Property 浪紙類別() As String
        Get
            Return Me._浪紙類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._浪紙類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._浪紙類別 = value
                Me.SendPropertyChanged("浪紙類別")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簽核姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核姓名 = value
                Me.SendPropertyChanged("簽核姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores time only to the nearest minute, so the database rounds away seconds
    ''' set here. Giving this a value is what makes 簽核 return True.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
    Public Property 客戶料號() As String
        Get
            Return Me._客戶料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property

    <Column(Storage:="_成品重", DbType:="Int NOT NULL")> _
    Public Property 成品重() As Integer
        Get
            Return Me._成品重
        End Get
        Set(ByVal value As Integer)
            If ((Me._成品重 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成品重 = value
                Me.SendPropertyChanged("成品重")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(1000) is the widest text column in this mapping.
    ''' </summary>
    <Column(Storage:="_更改記錄", DbType:="NVarChar(1000)")> _
    Public Property 更改記錄() As String
        Get
            Return Me._更改記錄
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._更改記錄, value) = False) Then
                Me.SendPropertyChanging()
                Me._更改記錄 = value
                Me.SendPropertyChanged("更改記錄")
            End If
        End Set
    End Property

    <Column(Storage:="_上傳日期", DbType:="Date")> _
    Public Property 上傳日期() As System.Nullable(Of Date)
        Get
            Return Me._上傳日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._上傳日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上傳日期 = value
                Me.SendPropertyChanged("上傳日期")
            End If
        End Set
    End Property

    <Column(Storage:="_BOM", DbType:="Int NOT NULL")> _
    Public Property BOM() As Integer
        Get
            Return Me._BOM
        End Get
        Set(ByVal value As Integer)
            If ((Me._BOM = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._BOM = value
                Me.SendPropertyChanged("BOM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean; like the other Bit columns, it is False on a new object and
    ''' compared with =.
    ''' </summary>
    <Column(Storage:="_配件", DbType:="Bit NOT NULL")> _
    Public Property 配件() As Boolean
        Get
            Return Me._配件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._配件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._配件 = value
                Me.SendPropertyChanged("配件")
            End If
        End Set
    End Property

    <Column(Storage:="_上光背面", DbType:="NVarChar(100)")> _
    Public Property 上光背面() As String
        Get
            Return Me._上光背面
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._上光背面, value) = False) Then
                Me.SendPropertyChanging()
                Me._上光背面 = value
                Me.SendPropertyChanged("上光背面")
            End If
        End Set
    End Property

    <Column(Storage:="_印刷正色", DbType:="NVarChar(100)")> _
    Public Property 印刷正色() As String
        Get
            Return Me._印刷正色
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._印刷正色, value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷正色 = value
                Me.SendPropertyChanged("印刷正色")
            End If
        End Set
    End Property

    <Column(Storage:="_印刷背色", DbType:="NVarChar(100)")> _
    Public Property 印刷背色() As String
        Get
            Return Me._印刷背色
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._印刷背色, value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷背色 = value
                Me.SendPropertyChanged("印刷背色")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changing this raises PropertyChanged only under the name 對應製程, never under 製程數, even though
    ''' 製程數 is derived from it.
    ''' </summary>
    <Column(Storage:="_對應製程", DbType:="NVarChar(100)")> _
    Public Property 對應製程() As String
        Get
            Return Me._對應製程
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._對應製程, value) = False) Then
                Me.SendPropertyChanging()
                Me._對應製程 = value
                Me.SendPropertyChanged("對應製程")
            End If
        End Set
    End Property

    <Column(Storage:="_底紙磅數", DbType:="NVarChar(8)")> _
    Public Property 底紙磅數() As String
        Get
            Return Me._底紙磅數
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._底紙磅數, value) = False) Then
                Me.SendPropertyChanging()
                Me._底紙磅數 = value
                Me.SendPropertyChanged("底紙磅數")
            End If
        End Set
    End Property

    <Column(Storage:="_底紙紙別", DbType:="NVarChar(14)")> _
    Public Property 底紙紙別() As String
        Get
            Return Me._底紙紙別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._底紙紙別, value) = False) Then
                Me.SendPropertyChanging()
                Me._底紙紙別 = value
                Me.SendPropertyChanged("底紙紙別")
            End If
        End Set
    End Property

    <Column(Storage:="_正面反印", DbType:="Bit NOT NULL")> _
    Public Property 正面反印() As Boolean
        Get
            Return Me._正面反印
        End Get
        Set(ByVal value As Boolean)
            If ((Me._正面反印 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._正面反印 = value
                Me.SendPropertyChanged("正面反印")
            End If
        End Set
    End Property

    <Column(Storage:="_背面反印", DbType:="Bit NOT NULL")> _
    Public Property 背面反印() As Boolean
        Get
            Return Me._背面反印
        End Get
        Set(ByVal value As Boolean)
            If ((Me._背面反印 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._背面反印 = value
                Me.SendPropertyChanged("背面反印")
            End If
        End Set
    End Property

    <Column(Storage:="_裱紙類別", DbType:="NVarChar(100)")> _
    Public Property 裱紙類別() As String
        Get
            Return Me._裱紙類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._裱紙類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._裱紙類別 = value
                Me.SendPropertyChanged("裱紙類別")
            End If
        End Set
    End Property

    <Column(Storage:="_軋盒類別", DbType:="NVarChar(100)")> _
    Public Property 軋盒類別() As String
        Get
            Return Me._軋盒類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._軋盒類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._軋盒類別 = value
                Me.SendPropertyChanged("軋盒類別")
            End If
        End Set
    End Property

    <Column(Storage:="_外發類別", DbType:="NVarChar(100)")> _
    Public Property 外發類別() As String
        Get
            Return Me._外發類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._外發類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._外發類別 = value
                Me.SendPropertyChanged("外發類別")
            End If
        End Set
    End Property

    <Column(Storage:="_腹膜類別", DbType:="NVarChar(100)")> _
    Public Property 腹膜類別() As String
        Get
            Return Me._腹膜類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._腹膜類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._腹膜類別 = value
                Me.SendPropertyChanged("腹膜類別")
            End If
        End Set
    End Property

    <Column(Storage:="_燙印類別", DbType:="NVarChar(100)")> _
    Public Property 燙印類別() As String
        Get
            Return Me._燙印類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._燙印類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._燙印類別 = value
                Me.SendPropertyChanged("燙印類別")
            End If
        End Set
    End Property

    <Column(Storage:="_燙印版號", DbType:="NVarChar(30)")> _
    Public Property 燙印版號() As String
        Get
            Return Me._燙印版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._燙印版號, value) = False) Then
                Me.SendPropertyChanging()
                Me._燙印版號 = value
                Me.SendPropertyChanged("燙印版號")
            End If
        End Set
    End Property

    <Column(Storage:="_擊凸類別", DbType:="NVarChar(100)")> _
    Public Property 擊凸類別() As String
        Get
            Return Me._擊凸類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._擊凸類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._擊凸類別 = value
                Me.SendPropertyChanged("擊凸類別")
            End If
        End Set
    End Property

    <Column(Storage:="_擊凸版號", DbType:="NVarChar(30)")> _
    Public Property 擊凸版號() As String
        Get
            Return Me._擊凸版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._擊凸版號, value) = False) Then
                Me.SendPropertyChanging()
                Me._擊凸版號 = value
                Me.SendPropertyChanged("擊凸版號")
            End If
        End Set
    End Property

    <Column(Storage:="_印刷版號", DbType:="NVarChar(30)")> _
    Public Property 印刷版號() As String
        Get
            Return Me._印刷版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._印刷版號, value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷版號 = value
                Me.SendPropertyChanged("印刷版號")
            End If
        End Set
    End Property

    <Column(Storage:="_上光局部", DbType:="NVarChar(100)")> _
    Public Property 上光局部() As String
        Get
            Return Me._上光局部
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._上光局部, value) = False) Then
                Me.SendPropertyChanging()
                Me._上光局部 = value
                Me.SendPropertyChanged("上光局部")
            End If
        End Set
    End Property

    <Column(Storage:="_跨區", DbType:="Bit NOT NULL")> _
    Public Property 跨區() As Boolean
        Get
            Return Me._跨區
        End Get
        Set(ByVal value As Boolean)
            If ((Me._跨區 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._跨區 = value
                Me.SendPropertyChanged("跨區")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so a caller converting a value above 255 or below 0 gets an
    ''' OverflowException before this setter runs.
    ''' </summary>
    <Column(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")> _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set(ByVal value As Byte)
            If ((Me._紙張厚薄 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property

    <Column(Storage:="_正面付印規格", DbType:="NVarChar(14)")> _
    Public Property 正面付印規格() As String
        Get
            Return Me._正面付印規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._正面付印規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._正面付印規格 = value
                Me.SendPropertyChanged("正面付印規格")
            End If
        End Set
    End Property

    <Column(Storage:="_背面付印規格", DbType:="NVarChar(14)")> _
    Public Property 背面付印規格() As String
        Get
            Return Me._背面付印規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._背面付印規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._背面付印規格 = value
                Me.SendPropertyChanged("背面付印規格")
            End If
        End Set
    End Property

    <Column(Storage:="_品圖", DbType:="Bit NOT NULL")> _
    Public Property 品圖() As Boolean
        Get
            Return Me._品圖
        End Get
        Set(ByVal value As Boolean)
            If ((Me._品圖 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    <Column(Storage:="_產品系列", DbType:="NVarChar(20)")> _
    Public Property 產品系列() As String
        Get
            Return Me._產品系列
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品系列, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品系列 = value
                Me.SendPropertyChanged("產品系列")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨", DbType:="Bit NOT NULL")> _
    Public Property 出貨() As Boolean
        Get
            Return Me._出貨
        End Get
        Set(ByVal value As Boolean)
            If ((Me._出貨 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出貨 = value
                Me.SendPropertyChanged("出貨")
            End If
        End Set
    End Property

    <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")> _
    Public Property 轉採購() As Boolean
        Get
            Return Me._轉採購
        End Get
        Set(ByVal value As Boolean)
            If ((Me._轉採購 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    <Column(Storage:="_天數", DbType:="Int NOT NULL")> _
    Public Property 天數() As Integer
        Get
            Return Me._天數
        End Get
        Set(ByVal value As Integer)
            If ((Me._天數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Integer)
            If ((Me._基本價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) holds at most two characters, as does 低图 below.
    ''' </summary>
    <Column(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    <Column(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._低图, value) = False) Then
                Me.SendPropertyChanging()
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    <Column(Storage:="_庫存量", DbType:="Int NOT NULL")> _
    Public Property 庫存量() As Integer
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As Integer)
            If ((Me._庫存量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID is nullable and not the key; Nothing here is written as NULL.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' With = a Nothing on either side would yield Nothing, and the If would then skip the
            ' assignment; Nullable.Equals returns a plain Boolean, so every real change gets
            ' through.
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_编号品名", DbType:="NVarChar(100)")> _
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._编号品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

    <Column(Storage:="_产品类別", DbType:="NVarChar(16)")> _
    Public Property 产品类別() As String
        Get
            Return Me._产品类別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._产品类別, value) = False) Then
                Me.SendPropertyChanging()
                Me._产品类別 = value
                Me.SendPropertyChanged("产品类別")
            End If
        End Set
    End Property

    <Column(Storage:="_注意事項", DbType:="NVarChar(500)")> _
    Public Property 注意事項() As String
        Get
            Return Me._注意事項
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._注意事項, value) = False) Then
                Me.SendPropertyChanging()
                Me._注意事項 = value
                Me.SendPropertyChanged("注意事項")
            End If
        End Set
    End Property

    <Column(Storage:="_背面厚薄", DbType:="TinyInt NOT NULL")> _
    Public Property 背面厚薄() As Byte
        Get
            Return Me._背面厚薄
        End Get
        Set(ByVal value As Byte)
            If ((Me._背面厚薄 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._背面厚薄 = value
                Me.SendPropertyChanged("背面厚薄")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3), non-Unicode, holds at most three characters.
    ''' </summary>
    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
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

    ''' <summary>
    ''' Raised by SendPropertyChanging before each real change, always with the shared
    ''' emptyChangingEventArgs.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised by SendPropertyChanged after each real change with the name of the mapped property
    ''' that changed; the read-only properties below are never named in it.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field VB creates for the event, so when nothing
    ''' is subscribed the call does nothing. The method is Overridable, but an override that skips
    ''' this body stops LINQ to SQL from hearing of the change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Builds new arguments on each call carrying propertyName, which each setter passes as its own
    ''' property name so bound controls can refresh that one member.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' True exactly when 簽核日期 holds a value. It is computed on each read, and because no setter
    ''' raises PropertyChanged for 簽核, bound controls see a new value only when they read it again.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 簽核() As Boolean
        Get
            Return 簽核日期.HasValue
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 本圖ToArray() As Byte()
        Get
            ' Calls the helper with the key field on every read. Nothing is cached here, so each
            ' access by a binding repeats the call and returns whatever the helper produces for
            ' that X42序號.
            Return Gra_東莞2_本圖_ToArray(_X42序號)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 本圖ToImage() As Image
        Get
            ' Uses the same key as 本圖ToArray but goes through a separate helper that returns an
            ' Image; the two calls are independent, so reading both properties runs both helpers.
            Return Gra_東莞2_本圖_ToImage(_X42序號)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 訂單分帳S() As String
        Get
            ' CType turns the stored integer into EI_訂單分帳, and ToString gives its text form; the
            ' result depends only on _訂單分帳, and PropertyChanged names 訂單分帳, not this property.
            Return CType(_訂單分帳, EI_訂單分帳).ToString
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 製程數() As Integer
        Get
            ' Counts how many entries of _對應製程 are non-empty; Nothing or an empty string gives 0
            ' without reaching the Split.
            Dim Value As Integer = 0
            If Not String.IsNullOrEmpty(_對應製程) Then
                ' Split on commas keeps empty pieces, so "A,,B," yields four pieces, two of them
                ' empty, and the loop below counts 2.
                Dim cels() As String = (VFunction.IsNull(_對應製程, "")).Split(","c)
                For I As Integer = 0 To cels.Length - 1
                    ' Only empty pieces are skipped; a piece made of spaces is not empty, so "A, "
                    ' counts 2.
                    If Not String.IsNullOrEmpty(cels(I)) Then
                        Value += 1
                    End If
                Next
            End If
            Return Value
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 印刷正色S() As String
        Get
            ' Passes the raw 印刷正色 text to the helper on each read and returns its result
            ' unchanged; 印刷背色S below does the same for 印刷背色.
            Return Data_東莞_印刷顏色(_印刷正色)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 印刷背色S() As String
        Get
            Return Data_東莞_印刷顏色(_印刷背色)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Derived from 客戶代號 alone through the helper and recomputed on every read.
            Return Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Unlike 代號, the helper here receives both 客戶代號 and 客戶簡稱, so a change to either can
            ' alter the text, although PropertyChanged names only the stored field that changed.
            Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

End Class
End Namespace
