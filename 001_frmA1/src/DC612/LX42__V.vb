' Maps rows of dbo.LX42配件V onto a LINQ to SQL entity. Each column has a private backing field and
' a public property whose ColumnAttribute names that field as Storage, so rows loaded by a
' DataContext fill the fields directly while code edits go through the setters. Each setter
' compares the new value with the stored one. Only when they differ does it raise
' PropertyChanging, write the field, then raise PropertyChanged with the property name, which lets
' change tracking and data binding see the edit. The read-only properties at the end derive
' display values from the stored fields, some by calling the Gra_東莞 and Data_東莞 helpers on each
' read, and none of them raise change notifications of their own.
Imports Vic

Namespace DC612
''' <summary>
''' The Name here must match the database object exactly. A DataContext builds its SELECT, INSERT,
''' UPDATE and DELETE statements against dbo.LX42配件V from this attribute and the ColumnAttribute on
''' each property below.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX42配件V")> _
Public Class LX42配件V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
#Region "基本屬性"
    ''' <summary>
    ''' Backing field for the primary key column. It is also the argument passed to the Gra_東莞 calls
    ''' in 本圖ToArray and 本圖ToImage, so those results follow whatever key this object holds.
    ''' </summary>
    Private _X42序號 As Int32
    Private _產品編號 As String
    Private _長mm As Decimal
    Private _寬mm As Decimal
    Private _高mm As Decimal
    Private _模 As Decimal
    ''' <summary>
    ''' On a newly constructed object the String fields start as Nothing, which is written as NULL
    ''' on insert; the numeric and Boolean fields start at zero or False.
    ''' </summary>
    Private _磅數 As String
    Private _紙別 As String
    Private _條碼 As String
    Private _工單備註 As String
    Private _單位 As String
    ''' <summary>
    ''' A Nothing value here maps to a NULL in the nullable Date column; a value carries a time part
    ''' in memory that the column itself does not keep.
    ''' </summary>
    Private _交易日期 As Date?
    Private _單價 As Single
    Private _庫存位置 As String
    Private _安全存量 As Int32
    Private _付印尺寸 As String
    Private _刀模編號 As String
    Private _上光類別 As String
    Private _浪紙類別 As String
    Private _簽核人員 As Int32
    Private _簽核姓名 As String
    ''' <summary>
    ''' Besides backing its own column, this field alone decides the read-only 簽核 flag through
    ''' HasValue.
    ''' </summary>
    Private _簽核日期 As Date?
    Private _成品重 As Int32
    Private _更改記錄 As String
    Private _上傳日期 As Date?
    Private _BOM As Int32
    Private _配件 As Boolean
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _成本單價 As Single
    Private _配件備註 As String
    Private _檢驗方式 As String
    Private _送貨樓層 As String
    Private _出貨 As Boolean
    ''' <summary>
    ''' Stored as a raw byte; 配件型別E and 配件型別S reinterpret it as EI_配件型別 each time they are read.
    ''' </summary>
    Private _配件型別 As Byte
    Private _上光背面 As String
    Private _印刷正色 As String
    Private _印刷背色 As String
    ''' <summary>
    ''' Holds a comma-separated list that 製程數 splits and counts; empty entries between commas are
    ''' not counted.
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
    Private _紙張厚薄 As Byte
    Private _正面付印規格 As String
    Private _配件分類 As String
    Private _背面付印規格 As String
    Private _品圖 As Boolean
    Private _廠商代號2 As String
    Private _廠商簡稱2 As String
    Private _天數 As Int32
    Private _基本價 As Int32
    Private _高图 As String
    Private _低图 As String
    Private _庫存量 As Int32
    ''' <summary>
    ''' Nullable unlike the other integer fields, matching the nullable Int column; it is separate
    ''' from the X42序號 key and plays no part in identity.
    ''' </summary>
    Private _ID As Nullable(Of Int32)
    Private _编号品名 As String
    Private _产品类別 As String
    Private _注意事項 As String
    Private _客戶料號 As String
    Private _背面厚薄 As Byte
#End Region
#Region "建構函數"
    ''' <summary>
    ''' A tracking DataContext subscribes to this event and relies on it firing before a field
    ''' changes, so it can record the object as modified and keep its original values for the
    ''' UPDATE.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Raised after a field has changed, carrying the property name; WinForms bindings and other
    ''' listeners refresh the matching column from it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance reused for every PropertyChanging raise, so the event always reports an
    ''' empty property name and allocates nothing per call; listeners cannot learn which property is
    ''' about to change from it.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
#End Region
#Region "由系統建立的程式碼"
    ''' <summary>
    ''' Marked IsPrimaryKey, so LINQ to SQL uses this value for object identity and for the WHERE
    ''' clause of updates and deletes. Changing it on an object already attached to a DataContext
    ''' alters which row the object is taken to represent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property X42序號() As Int32
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Int32)
            ' Assigning the same value raises no events and so leaves the object unmarked as
            ' changed; only a real difference goes through the notify-assign-notify sequence
            ' below.
            If ((Me._X42序號 = value) _
                        = False) Then
                ' Must come before the assignment: the DataContext takes its snapshot of original
                ' values on this call, and moving it after the write would make the snapshot
                ' contain the new value.
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The only String column declared CanBeNull:=False and NOT NULL, so a new object must have
    ''' this set before SubmitChanges or the insert is rejected; its NVarChar(100) length is not
    ''' checked on the client.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side: Nothing to Nothing is no
            ' change. Nothing to an empty string counts as a change and raises both events.
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decimal(9,2) holds at most seven digits before the point and two after, so 1234567.89 fits
    ''' but 12345678 does not; nothing here checks the range before submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")> _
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
    ''' Same Decimal(9,2) limits as the three size columns above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")> _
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
    ''' NVarChar(8) caps the stored length at eight characters. The setter accepts any length, so an
    ''' over-long value only fails when the database receives it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14)")> _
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
    ''' VarChar rather than NVarChar, so the column stores non-Unicode text; characters outside the
    ''' column's code page do not survive a round trip.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(500)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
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
    ''' The Date column keeps no time of day, so a value set here with a time component comes back
    ''' as midnight after reloading.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易日期", DbType:="Date")>
    Public Property 交易日期() As Date?
        Get
            Return Me._交易日期
        End Get
        Set(ByVal value As Date?)
            ' Nullable(Of Date).Equals treats two Nothing values as equal and a value against
            ' Nothing as different, so clearing a date, or setting one where none was stored,
            ' counts as a change.
            If (_交易日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._交易日期 = value
                Me.SendPropertyChanged("交易日期")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Real maps to Single, giving roughly seven significant digits. Prices with more precision are
    ''' rounded in memory before they reach the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Real NOT NULL")> _
    Public Property 單價() As Single
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Single)
            ' Under IEEE rules NaN never equals itself, so assigning Single.NaN while NaN is
            ' stored still passes this test and raises both events.
            If ((Me._單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)")> _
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
    ''' Int NOT NULL, so an object created in code inserts zero here unless this property is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Int NOT NULL")> _
    Public Property 安全存量() As Int32
        Get
            Return Me._安全存量
        End Get
        Set(ByVal value As Int32)
            If ((Me._安全存量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上光類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_浪紙類別", DbType:="NVarChar(100)")> _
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
    ''' <summary>
    ''' Int NOT NULL, independent of the nullable 簽核日期; nothing in this class keeps the two
    ''' consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Int32
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Int32)
            If ((Me._簽核人員 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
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
    ''' SmallDateTime stores to the minute with a narrower date range than DateTime, so seconds are
    ''' lost and dates outside its range fail on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>
    Public Property 簽核日期() As Date?
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Date?)
            ' When this changes, 簽核 changes with it, yet only the name 簽核日期 is reported in
            ' PropertyChanged; a binding on 簽核 is not told.
            If (_簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品重", DbType:="Int NOT NULL")> _
    Public Property 成品重() As Int32
        Get
            Return Me._成品重
        End Get
        Set(ByVal value As Int32)
            If ((Me._成品重 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成品重 = value
                Me.SendPropertyChanged("成品重")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_更改記錄", DbType:="NVarChar(1000)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上傳日期", DbType:="Date")>
    Public Property 上傳日期() As Date?
        Get
            Return Me._上傳日期
        End Get
        Set(ByVal value As Date?)
            If (_上傳日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上傳日期 = value
                Me.SendPropertyChanged("上傳日期")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL like the other integer columns; an unset value is written as zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BOM", DbType:="Int NOT NULL")> _
    Public Property BOM() As Int32
        Get
            Return Me._BOM
        End Get
        Set(ByVal value As Int32)
            If ((Me._BOM = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._BOM = value
                Me.SendPropertyChanged("BOM")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit NOT NULL maps to Boolean; a new object inserts False unless set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件", DbType:="Bit NOT NULL")> _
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
    ''' <summary>
    ''' First of two vendor code and short-name pairs; 代號1 and 廠商1 read this one, while 廠商代號2 and
    ''' 廠商簡稱2 feed 代號2 and 廠商2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Single)
            If ((Me._成本單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件備註", DbType:="NVarChar(500)")> _
    Public Property 配件備註() As String
        Get
            Return Me._配件備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._配件備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._配件備註 = value
                Me.SendPropertyChanged("配件備註")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檢驗方式", DbType:="NVarChar(20)")> _
    Public Property 檢驗方式() As String
        Get
            Return Me._檢驗方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._檢驗方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨樓層", DbType:="NVarChar(20)")> _
    Public Property 送貨樓層() As String
        Get
            Return Me._送貨樓層
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨樓層, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨", DbType:="Bit NOT NULL")> _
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
    ''' <summary>
    ''' TinyInt maps to Byte, so values are limited to 0 through 255 by the type itself; 配件型別E
    ''' converts this byte to EI_配件型別.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件型別", DbType:="TinyInt NOT NULL")> _
    Public Property 配件型別() As Byte
        Get
            Return Me._配件型別
        End Get
        Set(ByVal value As Byte)
            If ((Me._配件型別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._配件型別 = value
                Me.SendPropertyChanged("配件型別")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上光背面", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷正色", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷背色", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應製程", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_底紙磅數", DbType:="NVarChar(8)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_底紙紙別", DbType:="NVarChar(14)")> _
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
    ''' <summary>
    ''' Bit NOT NULL; the front and back flags are separate columns and nothing here links them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_正面反印", DbType:="Bit NOT NULL")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_背面反印", DbType:="Bit NOT NULL")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裱紙類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_軋盒類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_外發類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_腹膜類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_燙印類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_燙印版號", DbType:="NVarChar(30)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_擊凸類別", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_擊凸版號", DbType:="NVarChar(30)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷版號", DbType:="NVarChar(30)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上光局部", DbType:="NVarChar(100)")> _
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
    ''' <summary>
    ''' TinyInt NOT NULL with Byte range 0 through 255, the same as 背面厚薄 at the end of the mapped
    ''' columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_正面付印規格", DbType:="NVarChar(14)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件分類", DbType:="NVarChar(16)")> _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._配件分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_背面付印規格", DbType:="NVarChar(14)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit NOT NULL")> _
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
    ''' <summary>
    ''' Second vendor pair, used by 代號2 and 廠商2 in the same way the first pair feeds 代號1 and 廠商1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號2", DbType:="VarChar(8)")> _
    Public Property 廠商代號2() As String
        Get
            Return Me._廠商代號2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號2, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號2 = value
                Me.SendPropertyChanged("廠商代號2")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱2", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱2() As String
        Get
            Return Me._廠商簡稱2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱2, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱2 = value
                Me.SendPropertyChanged("廠商簡稱2")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_天數", DbType:="Int NOT NULL")> _
    Public Property 天數() As Int32
        Get
            Return Me._天數
        End Get
        Set(ByVal value As Int32)
            If ((Me._天數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")> _
    Public Property 基本價() As Int32
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Int32)
            If ((Me._基本價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar(2) allows only two characters; the setter does not trim, so a longer string is
    ''' rejected only by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存量", DbType:="Int NOT NULL")> _
    Public Property 庫存量() As Int32
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As Int32)
            If ((Me._庫存量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The one nullable integer column; a Nothing value is written as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As Nullable(Of Int32)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Nullable(Of Int32).Equals compares HasValue first, so Nothing against 0 is a change,
            ' while Nothing against Nothing is not.
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_产品类別", DbType:="NVarChar(16)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_注意事項", DbType:="NVarChar(500)")> _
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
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
    ''' <summary>
    ''' The last mapped column; the properties after this region have no ColumnAttribute and are
    ''' never read from or written to the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_背面厚薄", DbType:="TinyInt NOT NULL")> _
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
#End Region
#Region "其他屬性"
    ''' <summary>
    ''' Called by each setter just before its field is overwritten; Overridable lets a subclass add
    ''' work at this point but it must still raise the event for change tracking to work.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB generates for the event; it is Nothing
        ' until a handler is attached, so with no listeners nothing is raised.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            ' Passes the shared args with an empty name rather than the property name.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Called by each setter after the field holds the new value, so a handler reading the property
    ''' sees the updated value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            ' Unlike the changing side, a new args object is created per call because it has to
            ' carry the specific property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' True exactly when 簽核日期 has a value, regardless of 簽核人員 or 簽核姓名. It is computed on each read
    ''' and has no column behind it.
    ''' </summary>
    Public ReadOnly Property 簽核() As Boolean
        Get
            Return Me._簽核日期.HasValue
        End Get
    End Property

    ''' <summary>
    ''' Repaint asks designers and property grids to redraw when this value changes, and
    ''' Bindable(True) offers it to data binding; neither makes the class raise PropertyChanged for
    ''' it.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
<System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 本圖ToArray() As Byte()
        Get
            ' Calls the helper on each read, with no caching, so a grid that reads this per row
            ' triggers one call per row and redraw.
            Return Gra_東莞.Gra_東莞2_本圖_ToArray(_X42序號)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 本圖ToImage() As Image
        Get
            ' Same key-based lookup as 本圖ToArray but returning an Image; each read makes a fresh
            ' call, and for a new object the key is still zero.
            Return Gra_東莞.Gra_東莞2_本圖_ToImage(_X42序號)
        End Get
    End Property
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 配件型別E() As EI_配件型別
        Get
            ' CType from Byte to an Enum never fails: a byte with no matching EI_配件型別 member still
            ' converts, carrying the raw number.
            Return CType(_配件型別, EI_配件型別)
        End Get
    End Property
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
 <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 配件型別S() As String
        Get
            ' Enum.ToString gives the member name when one matches; for an undefined byte it gives
            ' the number's digits, so 200 with no member becomes "200".
            Return CType(_配件型別, EI_配件型別).ToString
        End Get
    End Property
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
 <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 製程數() As Integer
        Get
            ' Counter for non-empty entries; it stays 0 when 對應製程 is Nothing or empty.
            Dim k As Integer = 0

            ' Skips the split for Nothing or an empty string, so those cases return 0 without
            ' calling VFunction.IsNull.
            If Not String.IsNullOrEmpty(_對應製程) Then
                ' Splits on commas only; no trimming is done, so spaces around entries stay part
                ' of them.
                Dim a_製程 = VFunction.IsNull(_對應製程, "").Split(","c)

                ' Example: "A,,B," splits into "A", "", "B" and "", and the loop counts 2.
                For i As Integer = 0 To a_製程.Length - 1
                    ' Only zero-length entries are skipped; an entry of a single space is not
                    ' empty and is counted.
                    If Not String.IsNullOrEmpty(a_製程(i)) Then
                        k += 1
                    End If
                Next
            End If

            ' Computed from the field on each read. Setting 對應製程 reports only that name in
            ' PropertyChanged, so a binding on 製程數 is not told it changed.
            Return k
        End Get
    End Property


    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
            <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 印刷正色S() As String
        Get
            ' Passes the raw 印刷正色 field, which may be Nothing, straight to the helper and returns
            ' its result; the conversion lives entirely in Data_東莞.
            Return Data_東莞.Data_東莞_印刷顏色(_印刷正色)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
<System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 印刷背色S() As String
        Get
            ' Back-side counterpart of 印刷正色S, using the same helper on 印刷背色.
            Return Data_東莞.Data_東莞_印刷顏色(_印刷背色)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
<System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 代號1() As String
        Get
            ' Derived from the first vendor code through the Data_東莞 helper; the stored 廠商代號 is
            ' unchanged by this read.
            Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 廠商1() As String
        Get
            ' Both the code and the stored short name go to the helper, so the result can depend
            ' on either; the second vendor pair uses the same call in 廠商2.
            Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 代號2() As String
        Get
            ' Same helper as 代號1, applied to the second vendor code.
            Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號2)
        End Get
    End Property
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 廠商2() As String
        Get
            ' Mirrors 廠商1 for the second pair, passing 廠商代號2 and 廠商簡稱2 together.
            Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號2, _廠商簡稱2)
        End Get
    End Property
#End Region
End Class
End Namespace
