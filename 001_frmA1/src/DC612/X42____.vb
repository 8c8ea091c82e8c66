' Maps one row of the dbo.X42產品配件 table to an object for LINQ to SQL, with one private field and
' one public property per column. Each Column attribute names its backing field through Storage,
' so the data context reads and writes the fields directly when it loads rows or syncs generated
' values, while callers go through the property setters. Each setter ignores a value equal to the
' current one. Otherwise it calls SendPropertyChanging, stores the value, and then calls
' SendPropertyChanged with the property's own name. Those two methods raise the events of the two
' change-notification interfaces the class implements, which is how the context's change tracker
' and any data binding learn that the row was edited.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC612
''' <summary>
''' The Name must match the schema-qualified table in the database, because LINQ to SQL builds its
''' SELECT, INSERT, UPDATE and DELETE statements against this name.
''' </summary>
<Table(Name:="dbo.X42產品配件")> _
Public Class X42產品配件
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One instance is shared by every object and every property because the arguments never
    ''' change. Its property name is an empty string, so a PropertyChanging handler learns which
    ''' object is about to change but not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field of the identity key; it holds 0 on a new object until the insert reads the
    ''' database value back.
    ''' </summary>
    Private _序號 As Integer

    Private _產品編號 As String

    Private _產品品名 As String

    Private _產品型式 As String

    Private _產品系列 As String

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
    ''' Nullable because the Date column allows NULL; a missing value is Nothing rather than a
    ''' default date.
    ''' </summary>
    Private _交易日期 As Nullable(Of Date)

    ''' <summary>
    ''' Single pairs with the SQL Real column type; the other Real column below uses the same
    ''' mapping.
    ''' </summary>
    Private _單價 As Single

    Private _庫存位置 As String

    Private _安全存量 As Integer

    Private _付印尺寸 As String

    Private _刀模編號 As String

    Private _X12序號 As Integer

    Private _浪紙類別 As String

    Private _上光類別 As String

    Private _簽核人員 As Integer

    Private _簽核日期 As Nullable(Of Date)

    Private _客戶料號 As String

    Private _成品重 As Integer

    Private _更改記錄 As String

    Private _上傳日期 As Nullable(Of Date)

    Private _配件 As Boolean

    Private _廠商代號 As String

    Private _成本單價 As Single

    Private _配件備註 As String

    Private _檢驗方式 As String

    Private _送貨樓層 As String

    Private _出貨 As Boolean

    ''' <summary>
    ''' Byte pairs with TinyInt, so the value range is 0 to 255 on both sides.
    ''' </summary>
    Private _配件型別 As Byte

    Private _組裝關聯 As String

    Private _上光背面 As String

    Private _印刷正色 As String

    Private _印刷背色 As String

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

    Private _面紙廠代 As String

    Private _底紙廠代 As String

    Private _坑紙廠代 As String

    Private _紙張厚薄 As Byte

    Private _正面付印規格 As String

    Private _配件分類 As String

    Private _背面付印規格 As String

    Private _外發廠代 As String

    Private _轉採購 As Boolean

    Private _廠商代號2 As String

    Private _天數 As Integer

    Private _基本價 As Integer

    Private _注意事項 As String

    Private _BOM As Integer

    Private _跨區 As Boolean

    Private _品圖 As Boolean

    Private _高图 As String

    Private _低图 As String

    ''' <summary>
    ''' Nullable Integer because the column is declared plain Int without NOT NULL and is produced
    ''' by the database.
    ''' </summary>
    Private _ID As Nullable(Of Integer)

    Private _编号品名 As String

    Private _产品类別 As String

    Private _背面厚薄 As Byte

    ''' <summary>
    ''' Leaves every field at its VB default: strings Nothing, numbers 0, Booleans False and the
    ''' nullable fields Nothing. The two string columns declared NOT NULL with CanBeNull false, 產品編號
    ''' and 客戶代號, therefore start as Nothing and need a value before the row is inserted. No events
    ''' fire here, so a new object is not reported as changed until a setter runs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Primary key filled by an IDENTITY column. LINQ to SQL leaves it out of the INSERT and,
    ''' because AutoSync is OnInsert, writes the new key into _序號 right after the insert. The
    ''' context also uses this key to recognize a row it has already loaded, so the same key
    ''' returned by two queries yields the same object.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            ' The equality test is compared against false, so the body runs only when the new
            ' value differs. Setting 42 when the field already holds 42 raises no event and leaves
            ' the object unmarked as changed.
            If ((Me._序號 = value)  _
                        = false) Then
                ' Raised before the assignment so that a listener, the change tracker included,
                ' still sees the old value while it handles the event. Swapping this call with the
                ' assignment would let the tracker record the new value as the original.
                Me.SendPropertyChanging
                Me._序號 = value
                ' The literal must spell the property name exactly, since PropertyChanged
                ' consumers look the property up by this string. Renaming the property without
                ' changing the string leaves bindings unrefreshed.
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NOT NULL with CanBeNull false, unlike most string columns here, so Nothing is not
    ''' an accepted value for this column, which holds up to 100 Unicode characters.
    ''' </summary>
    <Column(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing
            ' counts as equal, while Nothing against an empty string counts as different and
            ' raises both events. The comparison is ordinal and case-sensitive, so changing "ab"
            ' to "AB" counts as an edit.
            If (String.Equals(Me._產品編號, value) = false) Then
                Me.SendPropertyChanging
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No NOT NULL appears in the DbType, so Nothing is stored as NULL. The 100-character limit is
    ''' not checked in this setter.
    ''' </summary>
    <Column(Storage:="_產品品名", DbType:="NVarChar(100)")>  _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set
            If (String.Equals(Me._產品品名, value) = false) Then
                Me.SendPropertyChanging
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(16) is Unicode text of at most 16 characters; no setter in this class checks string
    ''' length in code.
    ''' </summary>
    <Column(Storage:="_產品型式", DbType:="NVarChar(16)")>  _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set
            If (String.Equals(Me._產品型式, value) = false) Then
                Me.SendPropertyChanging
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    <Column(Storage:="_產品系列", DbType:="NVarChar(20)")>  _
    Public Property 產品系列() As String
        Get
            Return Me._產品系列
        End Get
        Set
            If (String.Equals(Me._產品系列, value) = false) Then
                Me.SendPropertyChanging
                Me._產品系列 = value
                Me.SendPropertyChanged("產品系列")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(9,2) keeps 9 digits with 2 after the point, so the largest value it holds is
    ''' 9999999.99. The in-memory Decimal is not limited to two decimal places.
    ''' </summary>
    <Column(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")>  _
    Public Property 長mm() As Decimal
        Get
            Return Me._長mm
        End Get
        Set
            ' Decimal equality ignores trailing zeros, so setting 1.50 when the field holds 1.5
            ' counts as no change and raises nothing.
            If ((Me._長mm = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._長mm = value
                Me.SendPropertyChanged("長mm")
            End If
        End Set
    End Property

    <Column(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")>  _
    Public Property 寬mm() As Decimal
        Get
            Return Me._寬mm
        End Get
        Set
            If ((Me._寬mm = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._寬mm = value
                Me.SendPropertyChanged("寬mm")
            End If
        End Set
    End Property

    <Column(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")>  _
    Public Property 高mm() As Decimal
        Get
            Return Me._高mm
        End Get
        Set
            If ((Me._高mm = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._高mm = value
                Me.SendPropertyChanged("高mm")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same Decimal(9,2) NOT NULL mapping as the three size columns above it; a new object
    ''' holds 0 here until set.
    ''' </summary>
    <Column(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")>  _
    Public Property 模() As Decimal
        Get
            Return Me._模
        End Get
        Set
            If ((Me._模 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._模 = value
                Me.SendPropertyChanged("模")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is non-Unicode, so the column stores at most 8 characters in the database's code
    ''' page. Like 產品編號, it is declared NOT NULL with CanBeNull false.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

    <Column(Storage:="_磅數", DbType:="NVarChar(8)")>  _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set
            If (String.Equals(Me._磅數, value) = false) Then
                Me.SendPropertyChanging
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property

    <Column(Storage:="_紙別", DbType:="NVarChar(14)")>  _
    Public Property 紙別() As String
        Get
            Return Me._紙別
        End Get
        Set
            If (String.Equals(Me._紙別, value) = false) Then
                Me.SendPropertyChanging
                Me._紙別 = value
                Me.SendPropertyChanged("紙別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain VarChar(50): non-Unicode, unlike the NVarChar text columns around it.
    ''' </summary>
    <Column(Storage:="_條碼", DbType:="VarChar(50)")>  _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set
            If (String.Equals(Me._條碼, value) = false) Then
                Me.SendPropertyChanging
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property

    <Column(Storage:="_工單備註", DbType:="NVarChar(500)")>  _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set
            If (String.Equals(Me._工單備註, value) = false) Then
                Me.SendPropertyChanging
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Date column keeps only the calendar day, while the in-memory value can also carry a
    ''' time.
    ''' </summary>
    <Column(Storage:="_交易日期", DbType:="Date")>  _
    Public Property 交易日期() As Nullable(Of Date)
        Get
            Return Me._交易日期
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing against a date as
            ' different. With two dates it compares the full Date, time of day included, so the
            ' same day with a different time raises both events.
            If (Me._交易日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._交易日期 = value
                Me.SendPropertyChanged("交易日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real maps to the 4-byte Single type.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="Real NOT NULL")>  _
    Public Property 單價() As Single
        Get
            Return Me._單價
        End Get
        Set
            ' Single equality is exact, so a value that differs only in its last bit counts as a
            ' change. NaN never equals itself, so assigning NaN raises both events every time.
            If ((Me._單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    <Column(Storage:="_庫存位置", DbType:="NVarChar(12)")>  _
    Public Property 庫存位置() As String
        Get
            Return Me._庫存位置
        End Get
        Set
            If (String.Equals(Me._庫存位置, value) = false) Then
                Me.SendPropertyChanging
                Me._庫存位置 = value
                Me.SendPropertyChanged("庫存位置")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer, so 0 is stored for a new object where no value
    ''' was set.
    ''' </summary>
    <Column(Storage:="_安全存量", DbType:="Int NOT NULL")>  _
    Public Property 安全存量() As Integer
        Get
            Return Me._安全存量
        End Get
        Set
            If ((Me._安全存量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property

    <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")>  _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set
            If (String.Equals(Me._付印尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._付印尺寸 = value
                Me.SendPropertyChanged("付印尺寸")
            End If
        End Set
    End Property

    <Column(Storage:="_刀模編號", DbType:="NVarChar(30)")>  _
    Public Property 刀模編號() As String
        Get
            Return Me._刀模編號
        End Get
        Set
            If (String.Equals(Me._刀模編號, value) = false) Then
                Me.SendPropertyChanging
                Me._刀模編號 = value
                Me.SendPropertyChanged("刀模編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Association attribute is declared anywhere in this class, so LINQ to SQL treats this as a
    ''' plain Int NOT NULL column rather than a link to another table.
    ''' </summary>
    <Column(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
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

    <Column(Storage:="_浪紙類別", DbType:="NVarChar(100)")>  _
    Public Property 浪紙類別() As String
        Get
            Return Me._浪紙類別
        End Get
        Set
            If (String.Equals(Me._浪紙類別, value) = false) Then
                Me.SendPropertyChanging
                Me._浪紙類別 = value
                Me.SendPropertyChanged("浪紙類別")
            End If
        End Set
    End Property

    <Column(Storage:="_上光類別", DbType:="NVarChar(100)")>  _
    Public Property 上光類別() As String
        Get
            Return Me._上光類別
        End Get
        Set
            If (String.Equals(Me._上光類別, value) = false) Then
                Me.SendPropertyChanging
                Me._上光類別 = value
                Me.SendPropertyChanged("上光類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL like the other integer columns; 0 is the value until a setter changes it.
    ''' </summary>
    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores time only to the minute, coarser than the in-memory Date, which keeps
    ''' seconds and fractions. The setter compares the full in-memory value.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
    Public Property 簽核日期() As Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set
            ' Same Nullable Equals check as 交易日期, so clearing a set date to Nothing counts as a
            ' change.
            If (Me._簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")>  _
    Public Property 客戶料號() As String
        Get
            Return Me._客戶料號
        End Get
        Set
            If (String.Equals(Me._客戶料號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property

    <Column(Storage:="_成品重", DbType:="Int NOT NULL")>  _
    Public Property 成品重() As Integer
        Get
            Return Me._成品重
        End Get
        Set
            If ((Me._成品重 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成品重 = value
                Me.SendPropertyChanged("成品重")
            End If
        End Set
    End Property

    ''' <summary>
    ''' At 1000 characters, this is the widest text column in the mapping.
    ''' </summary>
    <Column(Storage:="_更改記錄", DbType:="NVarChar(1000)")>  _
    Public Property 更改記錄() As String
        Get
            Return Me._更改記錄
        End Get
        Set
            If (String.Equals(Me._更改記錄, value) = false) Then
                Me.SendPropertyChanging
                Me._更改記錄 = value
                Me.SendPropertyChanged("更改記錄")
            End If
        End Set
    End Property

    <Column(Storage:="_上傳日期", DbType:="Date")>  _
    Public Property 上傳日期() As Nullable(Of Date)
        Get
            Return Me._上傳日期
        End Get
        Set
            If (Me._上傳日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._上傳日期 = value
                Me.SendPropertyChanged("上傳日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a Boolean that starts False.
    ''' </summary>
    <Column(Storage:="_配件", DbType:="Bit NOT NULL")>  _
    Public Property 配件() As Boolean
        Get
            Return Me._配件
        End Get
        Set
            ' Boolean comparison, so setting True twice in a row raises events only the first
            ' time.
            If ((Me._配件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._配件 = value
                Me.SendPropertyChanged("配件")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another Real column mapped to Single; the exact comparison described for 單價 applies here as
    ''' well.
    ''' </summary>
    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")>  _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set
            If ((Me._成本單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    <Column(Storage:="_配件備註", DbType:="NVarChar(500)")>  _
    Public Property 配件備註() As String
        Get
            Return Me._配件備註
        End Get
        Set
            If (String.Equals(Me._配件備註, value) = false) Then
                Me.SendPropertyChanging
                Me._配件備註 = value
                Me.SendPropertyChanged("配件備註")
            End If
        End Set
    End Property

    <Column(Storage:="_檢驗方式", DbType:="NVarChar(20)")>  _
    Public Property 檢驗方式() As String
        Get
            Return Me._檢驗方式
        End Get
        Set
            If (String.Equals(Me._檢驗方式, value) = false) Then
                Me.SendPropertyChanging
                Me._檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨樓層", DbType:="NVarChar(20)")>  _
    Public Property 送貨樓層() As String
        Get
            Return Me._送貨樓層
        End Get
        Set
            If (String.Equals(Me._送貨樓層, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL; False on a new object.
    ''' </summary>
    <Column(Storage:="_出貨", DbType:="Bit NOT NULL")>  _
    Public Property 出貨() As Boolean
        Get
            Return Me._出貨
        End Get
        Set
            If ((Me._出貨 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出貨 = value
                Me.SendPropertyChanged("出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt is unsigned 0 to 255, matching Byte. A caller converting an Integer such as 256 into
    ''' this Byte gets an OverflowException before the setter runs.
    ''' </summary>
    <Column(Storage:="_配件型別", DbType:="TinyInt NOT NULL")>  _
    Public Property 配件型別() As Byte
        Get
            Return Me._配件型別
        End Get
        Set
            If ((Me._配件型別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._配件型別 = value
                Me.SendPropertyChanged("配件型別")
            End If
        End Set
    End Property

    <Column(Storage:="_組裝關聯", DbType:="NVarChar(200)")>  _
    Public Property 組裝關聯() As String
        Get
            Return Me._組裝關聯
        End Get
        Set
            If (String.Equals(Me._組裝關聯, value) = false) Then
                Me.SendPropertyChanging
                Me._組裝關聯 = value
                Me.SendPropertyChanged("組裝關聯")
            End If
        End Set
    End Property

    <Column(Storage:="_上光背面", DbType:="NVarChar(100)")>  _
    Public Property 上光背面() As String
        Get
            Return Me._上光背面
        End Get
        Set
            If (String.Equals(Me._上光背面, value) = false) Then
                Me.SendPropertyChanging
                Me._上光背面 = value
                Me.SendPropertyChanged("上光背面")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One of several nullable NVarChar(100) text columns; Nothing is written as NULL.
    ''' </summary>
    <Column(Storage:="_印刷正色", DbType:="NVarChar(100)")>  _
    Public Property 印刷正色() As String
        Get
            Return Me._印刷正色
        End Get
        Set
            If (String.Equals(Me._印刷正色, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷正色 = value
                Me.SendPropertyChanged("印刷正色")
            End If
        End Set
    End Property

    <Column(Storage:="_印刷背色", DbType:="NVarChar(100)")>  _
    Public Property 印刷背色() As String
        Get
            Return Me._印刷背色
        End Get
        Set
            If (String.Equals(Me._印刷背色, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷背色 = value
                Me.SendPropertyChanged("印刷背色")
            End If
        End Set
    End Property

    <Column(Storage:="_對應製程", DbType:="NVarChar(100)")>  _
    Public Property 對應製程() As String
        Get
            Return Me._對應製程
        End Get
        Set
            If (String.Equals(Me._對應製程, value) = false) Then
                Me.SendPropertyChanging
                Me._對應製程 = value
                Me.SendPropertyChanged("對應製程")
            End If
        End Set
    End Property

    <Column(Storage:="_底紙磅數", DbType:="NVarChar(8)")>  _
    Public Property 底紙磅數() As String
        Get
            Return Me._底紙磅數
        End Get
        Set
            If (String.Equals(Me._底紙磅數, value) = false) Then
                Me.SendPropertyChanging
                Me._底紙磅數 = value
                Me.SendPropertyChanged("底紙磅數")
            End If
        End Set
    End Property

    <Column(Storage:="_底紙紙別", DbType:="NVarChar(14)")>  _
    Public Property 底紙紙別() As String
        Get
            Return Me._底紙紙別
        End Get
        Set
            If (String.Equals(Me._底紙紙別, value) = false) Then
                Me.SendPropertyChanging
                Me._底紙紙別 = value
                Me.SendPropertyChanged("底紙紙別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL Boolean; False until set.
    ''' </summary>
    <Column(Storage:="_正面反印", DbType:="Bit NOT NULL")>  _
    Public Property 正面反印() As Boolean
        Get
            Return Me._正面反印
        End Get
        Set
            If ((Me._正面反印 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._正面反印 = value
                Me.SendPropertyChanged("正面反印")
            End If
        End Set
    End Property

    <Column(Storage:="_背面反印", DbType:="Bit NOT NULL")>  _
    Public Property 背面反印() As Boolean
        Get
            Return Me._背面反印
        End Get
        Set
            If ((Me._背面反印 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._背面反印 = value
                Me.SendPropertyChanged("背面反印")
            End If
        End Set
    End Property

    <Column(Storage:="_裱紙類別", DbType:="NVarChar(100)")>  _
    Public Property 裱紙類別() As String
        Get
            Return Me._裱紙類別
        End Get
        Set
            If (String.Equals(Me._裱紙類別, value) = false) Then
                Me.SendPropertyChanging
                Me._裱紙類別 = value
                Me.SendPropertyChanged("裱紙類別")
            End If
        End Set
    End Property

    <Column(Storage:="_軋盒類別", DbType:="NVarChar(100)")>  _
    Public Property 軋盒類別() As String
        Get
            Return Me._軋盒類別
        End Get
        Set
            If (String.Equals(Me._軋盒類別, value) = false) Then
                Me.SendPropertyChanging
                Me._軋盒類別 = value
                Me.SendPropertyChanged("軋盒類別")
            End If
        End Set
    End Property

    <Column(Storage:="_外發類別", DbType:="NVarChar(100)")>  _
    Public Property 外發類別() As String
        Get
            Return Me._外發類別
        End Get
        Set
            If (String.Equals(Me._外發類別, value) = false) Then
                Me.SendPropertyChanging
                Me._外發類別 = value
                Me.SendPropertyChanged("外發類別")
            End If
        End Set
    End Property

    <Column(Storage:="_腹膜類別", DbType:="NVarChar(100)")>  _
    Public Property 腹膜類別() As String
        Get
            Return Me._腹膜類別
        End Get
        Set
            If (String.Equals(Me._腹膜類別, value) = false) Then
                Me.SendPropertyChanging
                Me._腹膜類別 = value
                Me.SendPropertyChanged("腹膜類別")
            End If
        End Set
    End Property

    <Column(Storage:="_燙印類別", DbType:="NVarChar(100)")>  _
    Public Property 燙印類別() As String
        Get
            Return Me._燙印類別
        End Get
        Set
            If (String.Equals(Me._燙印類別, value) = false) Then
                Me.SendPropertyChanging
                Me._燙印類別 = value
                Me.SendPropertyChanged("燙印類別")
            End If
        End Set
    End Property

    <Column(Storage:="_燙印版號", DbType:="NVarChar(30)")>  _
    Public Property 燙印版號() As String
        Get
            Return Me._燙印版號
        End Get
        Set
            If (String.Equals(Me._燙印版號, value) = false) Then
                Me.SendPropertyChanging
                Me._燙印版號 = value
                Me.SendPropertyChanged("燙印版號")
            End If
        End Set
    End Property

    <Column(Storage:="_擊凸類別", DbType:="NVarChar(100)")>  _
    Public Property 擊凸類別() As String
        Get
            Return Me._擊凸類別
        End Get
        Set
            If (String.Equals(Me._擊凸類別, value) = false) Then
                Me.SendPropertyChanging
                Me._擊凸類別 = value
                Me.SendPropertyChanged("擊凸類別")
            End If
        End Set
    End Property

    <Column(Storage:="_擊凸版號", DbType:="NVarChar(30)")>  _
    Public Property 擊凸版號() As String
        Get
            Return Me._擊凸版號
        End Get
        Set
            If (String.Equals(Me._擊凸版號, value) = false) Then
                Me.SendPropertyChanging
                Me._擊凸版號 = value
                Me.SendPropertyChanged("擊凸版號")
            End If
        End Set
    End Property

    <Column(Storage:="_印刷版號", DbType:="NVarChar(30)")>  _
    Public Property 印刷版號() As String
        Get
            Return Me._印刷版號
        End Get
        Set
            If (String.Equals(Me._印刷版號, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷版號 = value
                Me.SendPropertyChanged("印刷版號")
            End If
        End Set
    End Property

    <Column(Storage:="_上光局部", DbType:="NVarChar(100)")>  _
    Public Property 上光局部() As String
        Get
            Return Me._上光局部
        End Get
        Set
            If (String.Equals(Me._上光局部, value) = false) Then
                Me.SendPropertyChanging
                Me._上光局部 = value
                Me.SendPropertyChanged("上光局部")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8), the same type and width as 客戶代號 and 廠商代號. Unlike 客戶代號 it has no NOT NULL, so
    ''' Nothing is stored as NULL.
    ''' </summary>
    <Column(Storage:="_面紙廠代", DbType:="VarChar(8)")>  _
    Public Property 面紙廠代() As String
        Get
            Return Me._面紙廠代
        End Get
        Set
            If (String.Equals(Me._面紙廠代, value) = false) Then
                Me.SendPropertyChanging
                Me._面紙廠代 = value
                Me.SendPropertyChanged("面紙廠代")
            End If
        End Set
    End Property

    <Column(Storage:="_底紙廠代", DbType:="VarChar(8)")>  _
    Public Property 底紙廠代() As String
        Get
            Return Me._底紙廠代
        End Get
        Set
            If (String.Equals(Me._底紙廠代, value) = false) Then
                Me.SendPropertyChanging
                Me._底紙廠代 = value
                Me.SendPropertyChanged("底紙廠代")
            End If
        End Set
    End Property

    <Column(Storage:="_坑紙廠代", DbType:="VarChar(8)")>  _
    Public Property 坑紙廠代() As String
        Get
            Return Me._坑紙廠代
        End Get
        Set
            If (String.Equals(Me._坑紙廠代, value) = false) Then
                Me.SendPropertyChanging
                Me._坑紙廠代 = value
                Me.SendPropertyChanged("坑紙廠代")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL mapped to Byte, so 0 is the starting value and 255 the largest.
    ''' </summary>
    <Column(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")>  _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set
            If ((Me._紙張厚薄 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property

    <Column(Storage:="_正面付印規格", DbType:="NVarChar(14)")>  _
    Public Property 正面付印規格() As String
        Get
            Return Me._正面付印規格
        End Get
        Set
            If (String.Equals(Me._正面付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._正面付印規格 = value
                Me.SendPropertyChanged("正面付印規格")
            End If
        End Set
    End Property

    <Column(Storage:="_配件分類", DbType:="NVarChar(16)")>  _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set
            If (String.Equals(Me._配件分類, value) = false) Then
                Me.SendPropertyChanging
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property

    <Column(Storage:="_背面付印規格", DbType:="NVarChar(14)")>  _
    Public Property 背面付印規格() As String
        Get
            Return Me._背面付印規格
        End Get
        Set
            If (String.Equals(Me._背面付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._背面付印規格 = value
                Me.SendPropertyChanged("背面付印規格")
            End If
        End Set
    End Property

    <Column(Storage:="_外發廠代", DbType:="VarChar(8)")>  _
    Public Property 外發廠代() As String
        Get
            Return Me._外發廠代
        End Get
        Set
            If (String.Equals(Me._外發廠代, value) = false) Then
                Me.SendPropertyChanging
                Me._外發廠代 = value
                Me.SendPropertyChanged("外發廠代")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL, like the other Boolean flags in this class.
    ''' </summary>
    <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")>  _
    Public Property 轉採購() As Boolean
        Get
            Return Me._轉採購
        End Get
        Set
            If ((Me._轉採購 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable VarChar(8) with the same width as 廠商代號; the two columns are mapped independently,
    ''' and no code here keeps them consistent.
    ''' </summary>
    <Column(Storage:="_廠商代號2", DbType:="VarChar(8)")>  _
    Public Property 廠商代號2() As String
        Get
            Return Me._廠商代號2
        End Get
        Set
            If (String.Equals(Me._廠商代號2, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號2 = value
                Me.SendPropertyChanged("廠商代號2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, a signed 32-bit value, so negative numbers pass the setter unchanged.
    ''' </summary>
    <Column(Storage:="_天數", DbType:="Int NOT NULL")>  _
    Public Property 天數() As Integer
        Get
            Return Me._天數
        End Get
        Set
            If ((Me._天數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer column with no NOT NULL default in code beyond 0.
    ''' </summary>
    <Column(Storage:="_基本價", DbType:="Int NOT NULL")>  _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    <Column(Storage:="_注意事項", DbType:="NVarChar(500)")>  _
    Public Property 注意事項() As String
        Get
            Return Me._注意事項
        End Get
        Set
            If (String.Equals(Me._注意事項, value) = false) Then
                Me.SendPropertyChanging
                Me._注意事項 = value
                Me.SendPropertyChanged("注意事項")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL mapped as a plain integer value.
    ''' </summary>
    <Column(Storage:="_BOM", DbType:="Int NOT NULL")>  _
    Public Property BOM() As Integer
        Get
            Return Me._BOM
        End Get
        Set
            If ((Me._BOM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BOM = value
                Me.SendPropertyChanged("BOM")
            End If
        End Set
    End Property

    <Column(Storage:="_跨區", DbType:="Bit NOT NULL")>  _
    Public Property 跨區() As Boolean
        Get
            Return Me._跨區
        End Get
        Set
            If ((Me._跨區 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._跨區 = value
                Me.SendPropertyChanged("跨區")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL; False on a new object.
    ''' </summary>
    <Column(Storage:="_品圖", DbType:="Bit NOT NULL")>  _
    Public Property 品圖() As Boolean
        Get
            Return Me._品圖
        End Get
        Set
            If ((Me._品圖 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) allows at most two Unicode characters.
    ''' </summary>
    <Column(Storage:="_高图", DbType:="NVarChar(2)")>  _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set
            If (String.Equals(Me._高图, value) = false) Then
                Me.SendPropertyChanging
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    <Column(Storage:="_低图", DbType:="NVarChar(2)")>  _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set
            If (String.Equals(Me._低图, value) = false) Then
                Me.SendPropertyChanging
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Not the primary key, but IsDbGenerated marks it as produced by the database. AutoSync Always
    ''' makes LINQ to SQL read it back after every insert and every update, overwriting whatever a
    ''' caller assigned through this property. UpdateCheck Never keeps it out of the
    ''' optimistic-concurrency comparison, so a change made to it in the database does not cause a
    ''' conflict on submit.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.Always, DbType:="Int", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable(Of Integer).Equals treats Nothing against Nothing as equal. Nothing against
            ' 0 is different and raises both events.
            If (Me._ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same generated, always-synced, never-checked mapping as ID, applied to a 100-character text
    ''' column. The read-back after an insert or update writes the database's value into _编号品名
    ''' through Storage, without raising events.
    ''' </summary>
    <Column(Storage:="_编号品名", AutoSync:=AutoSync.Always, DbType:="NVarChar(100)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set
            If (String.Equals(Me._编号品名, value) = false) Then
                Me.SendPropertyChanging
                Me._编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A third database-generated column with AutoSync Always and UpdateCheck Never; a value a
    ''' caller sets here is replaced by the one read back after the next insert or update.
    ''' </summary>
    <Column(Storage:="_产品类別", AutoSync:=AutoSync.Always, DbType:="NVarChar(16)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 产品类別() As String
        Get
            Return Me._产品类別
        End Get
        Set
            If (String.Equals(Me._产品类別, value) = false) Then
                Me.SendPropertyChanging
                Me._产品类別 = value
                Me.SendPropertyChanged("产品类別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL mapped to Byte, starting at 0, the same mapping as 紙張厚薄.
    ''' </summary>
    <Column(Storage:="_背面厚薄", DbType:="TinyInt NOT NULL")>  _
    Public Property 背面厚薄() As Byte
        Get
            Return Me._背面厚薄
        End Get
        Set
            If ((Me._背面厚薄 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._背面厚薄 = value
                Me.SendPropertyChanged("背面厚薄")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised by SendPropertyChanging just before a field is overwritten; its arguments always
    ''' carry the shared empty name.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised by SendPropertyChanged after a field is overwritten, carrying the name of the
    ''' property that changed.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the delegate field VB declares for the PropertyChanging event; it
    ''' is Nothing while no handler is attached, and then nothing is raised. The method is
    ''' Overridable and every setter in this class calls it, so a derived class can add work around
    ''' each change notice.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Allocates new arguments on every call because each one carries a different property name;
    ''' nothing is allocated while no handler is attached to PropertyChanged.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
End Namespace
