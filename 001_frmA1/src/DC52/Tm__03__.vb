' Maps one row of the Gra.Tm進度03工單 table to an object for LINQ to SQL, and adds read-only values
' computed from the loaded columns for display and barcodes. Each mapped property keeps its value
' in the private field named by its Storage setting. LINQ to SQL fills those fields directly when
' it reads a row, while code that assigns a property goes through its setter. Every setter
' compares the new value with the stored one. Only when they differ does it call
' SendPropertyChanging, write the field, and then call SendPropertyChanged with the property name,
' so change tracking and bound views get a notice before and after each real change. The unmapped
' properties at the end read the same fields on every call: four pass a progress byte to
' Data_Module.Data_進度東莞, two turn D11序號 into a digit string (one of them also encodes it with
' FontEncoder), and the 秀出 and 完工 pairs split each A and B string at its commas.
Namespace DC52
''' <summary>
''' Name ties the class to the table Gra.Tm進度03工單. Only members carrying a ColumnAttribute are read,
''' inserted and updated, so the derived properties near the end live only in memory and cannot be
''' used in a query that LINQ to SQL has to translate to SQL.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.Tm進度03工單")> _
Public Class Tm進度03工單
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging notice, so
    ''' setters allocate nothing for it. Listeners can't learn from this event which property is
    ''' about to change, only that the object is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing fields named in each ColumnAttribute's Storage. LINQ to SQL writes these directly
    ''' when it loads a row, so loading raises no change events and runs no setter code.
    ''' </summary>
    Private _D11序號 As Integer

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' _訂單日期 and _預交日期 start at Date.MinValue, which lies below the range of a SQL DateTime column,
    ''' so both must be assigned before a new object is inserted.
    ''' </summary>
    Private _訂單日期 As Date

    Private _預交日期 As Date

    Private _審稿姓名 As String

    Private _改後檔名 As String

    Private _進度進貨 As Byte

    Private _進度配件 As Byte

    Private _進度加工 As Byte

    Private _進度出貨 As Byte

    Private _品名 As String

    Private _摘要 As String

    Private _說明 As String

    Private _備註 As String

    Private _新檔名 As String

    Private _訂單號碼 As String

    Private _單位 As String

    Private _單價 As Decimal

    Private _數量 As Decimal

    Private _模數 As Decimal

    Private _組數 As Decimal

    Private _序5碼 As String

    Private _指定機台 As String

    Private _擱置 As Byte

    Private _接洽人員 As String

    Private _服務姓名 As String

    Private _助理姓名 As String

    Private _等級代碼 As String

    Private _等級名稱 As String

    Private _金額 As Decimal

    Private _早班車 As Boolean

    Private _訂單控制 As Byte

    Private _送貨方式 As String

    Private _X12序號 As Integer

    Private _送貨簡稱 As String

    Private _XL2序號 As Integer

    Private _貨運公司 As String

    Private _不列帳 As Boolean

    Private _不印單價 As Boolean

    Private _尺寸 As String

    Private _才數 As Integer

    Private _急件 As Boolean

    Private _M1序號 As Integer

    Private _計價控制 As Byte

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    Private _另計金額 As Decimal

    Private _PP序號 As Integer

    Private _生產方式 As Byte

    Private _合版價別 As Byte

    Private _採購單價 As Decimal

    Private _採購總價 As Decimal

    Private _採購金額 As Decimal

    Private _應付月份 As String

    ''' <summary>
    ''' Nullable(Of Date) is the only wrapped value type among the fields; Nothing here is read from
    ''' and written to the column as NULL.
    ''' </summary>
    Private _完工日期 As System.Nullable(Of Date)

    Private _製程金額 As Decimal

    Private _比率 As Integer

    Private _合圖雕 As Byte

    Private _項目3 As String

    Private _配件金額 As Decimal

    Private _小計 As Decimal

    ''' <summary>
    ''' _A0 through _B9 each hold a comma-joined text that the 秀出 and 完工 properties at the end split
    ''' apart. They start as Nothing, and on Nothing those readers throw.
    ''' </summary>
    Private _A0 As String

    Private _A1 As String

    Private _A2 As String

    Private _A3 As String

    Private _A4 As String

    Private _A5 As String

    Private _A6 As String

    Private _A7 As String

    Private _A8 As String

    Private _A9 As String

    Private _B0 As String

    Private _B1 As String

    Private _B2 As String

    Private _B3 As String

    Private _B4 As String

    Private _B5 As String

    Private _B6 As String

    Private _B7 As String

    Private _B8 As String

    Private _B9 As String

    ''' <summary>
    ''' Calls only the base constructor, so every field keeps its type default: 0 for the numbers,
    ''' False for the Booleans, and Nothing for the strings and 完工日期. An object built this way must
    ''' be filled in before it is inserted, since most columns are NOT NULL.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes this the identity a DataContext uses to match a loaded row with an object
    ''' it already tracks, and to locate the row in UPDATE and DELETE statements. Code128 and
    ''' Code128數字 below also derive their text from this value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            ' The Integer comparison stops no-op writes: assigning the value already held raises
            ' neither event, so the DataContext takes no snapshot and a later SubmitChanges sends
            ' no UPDATE for this object.
            If ((Me._D11序號 = value) _
                        = False) Then
                ' The changing notice must come before the write. A DataContext tracking this
                ' object copies its current values when the first changing notice arrives, and
                ' later compares the object with that copy to decide which columns to UPDATE.
                ' Writing first would put the new value into the copy, and the change would not be
                ' sent.
                Me.SendPropertyChanging()
                Me._D11序號 = value
                ' The changed notice follows the write so a handler reading the property sees the
                ' new value. The string must match the property name exactly, because bindings
                ' look the property up by that name.
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) NOT NULL with CanBeNull False: the setter accepts Nothing and text of any length,
    ''' so the eight-character limit and the non-null rule are checked only when the database
    ''' receives the value on submit. VarChar holds non-Unicode text, unlike the NVarChar columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and case-sensitively and treats two Nothing
            ' values as equal. Changing "ab" to "AB" raises both events, assigning Nothing over
            ' Nothing raises none, and Nothing against an empty string counts as a change.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(12) NOT NULL stores Unicode text of up to 12 characters; as with 客戶代號, the setter
    ''' checks neither length nor null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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

    ''' <summary>
    ''' Date equality in the setter compares ticks, while a SQL DateTime column keeps time only to
    ''' about a three-hundredth of a second. A value with finer time parts therefore reads back
    ''' slightly different after a save and reload.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="DateTime NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            If ((Me._訂單日期 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same DateTime mapping as 訂單日期. Nothing in this class ties the two dates together, so a 預交日期
    ''' earlier than 訂單日期 is accepted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="DateTime NOT NULL")> _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date)
            If ((Me._預交日期 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(12): Nothing is allowed here and is stored as NULL, unlike the NOT NULL
    ''' name columns above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審稿姓名", DbType:="NVarChar(12)")> _
    Public Property 審稿姓名() As String
        Get
            Return Me._審稿姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._審稿姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._審稿姓名 = value
                Me.SendPropertyChanged("審稿姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(250) holds up to 250 Unicode characters; 新檔名 uses the same width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_改後檔名", DbType:="NVarChar(250)")> _
    Public Property 改後檔名() As String
        Get
            Return Me._改後檔名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._改後檔名, value) = False) Then
                Me.SendPropertyChanging()
                Me._改後檔名 = value
                Me.SendPropertyChanged("改後檔名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so the value is 0 to 255 on both sides. Its display text comes from
    ''' 進度進貨S, which passes the same byte to Data_Module.Data_進度東莞.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度進貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度進貨() As Byte
        Get
            Return Me._進度進貨
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度進貨 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度進貨 = value
                Me.SendPropertyChanged("進度進貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second of the four TinyInt progress bytes; 進度配件S reads its backing field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度配件", DbType:="TinyInt NOT NULL")> _
    Public Property 進度配件() As Byte
        Get
            Return Me._進度配件
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度配件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度配件 = value
                Me.SendPropertyChanged("進度配件")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third progress byte, read for display by 進度加工S.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度加工", DbType:="TinyInt NOT NULL")> _
    Public Property 進度加工() As Byte
        Get
            Return Me._進度加工
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度加工 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度加工 = value
                Me.SendPropertyChanged("進度加工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fourth progress byte, read for display by 進度出貨S.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度出貨() As Byte
        Get
            Return Me._進度出貨
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度出貨 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 品名, 摘要, 說明 and 備註 share the nullable NVarChar(200) mapping and the same string setter
    ''' pattern.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(200)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging()
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")> _
    Public Property 說明() As String
        Get
            Return Me._說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._說明 = value
                Me.SendPropertyChanged("說明")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_新檔名", DbType:="NVarChar(250)")> _
    Public Property 新檔名() As String
        Get
            Return Me._新檔名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._新檔名, value) = False) Then
                Me.SendPropertyChanging()
                Me._新檔名 = value
                Me.SendPropertyChanged("新檔名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(20) NOT NULL holds non-Unicode text. The setter does not stop Nothing, and that
    ''' value fails once it reaches the NOT NULL column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4) keeps at most four Unicode characters.
    ''' </summary>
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
    ''' SQL Money keeps four decimal places, so a Decimal with more places is rounded on save. For
    ''' example, 1.23456 is stored as 1.2346 and reads back different from what was assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores trailing zeros, so assigning 1.50 when 1.5 is held is not a
            ' change and raises no events.
            If ((Me._單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Quantity is Decimal in a Money column, so fractional amounts are kept to four places. No
    ''' member of this class derives 金額 or 小計 from 單價 and 數量; each is assigned separately.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Money NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 模數 and 組數 use the same Money mapping as 數量.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Money NOT NULL")> _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._模數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Money NOT NULL")> _
    Public Property 組數() As Decimal
        Get
            Return Me._組數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._組數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._組數 = value
                Me.SendPropertyChanged("組數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(5) is fixed width, so SQL Server pads shorter text with spaces. A loaded value of "AB"
    ''' comes back as "AB" followed by three spaces, and assigning the unpadded "AB" then counts as
    ''' a change under String.Equals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序5碼", DbType:="Char(5)")> _
    Public Property 序5碼() As String
        Get
            Return Me._序5碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._序5碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._序5碼 = value
                Me.SendPropertyChanged("序5碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(20) NOT NULL, so an empty string is stored where Nothing is not.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指定機台", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 指定機台() As String
        Get
            Return Me._指定機台
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._指定機台, value) = False) Then
                Me.SendPropertyChanging()
                Me._指定機台 = value
                Me.SendPropertyChanged("指定機台")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 擱置 is a TinyInt byte rather than a Bit, so it can hold any value from 0 to 255, not only 0
    ''' and 1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_擱置", DbType:="TinyInt NOT NULL")> _
    Public Property 擱置() As Byte
        Get
            Return Me._擱置
        End Get
        Set(ByVal value As Byte)
            If ((Me._擱置 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._擱置 = value
                Me.SendPropertyChanged("擱置")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(40), wider than the NVarChar(12) name columns in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._接洽人員, value) = False) Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._服務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12)")> _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._助理姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._助理姓名 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 等級代碼 (NVarChar(4)) and 等級名稱 (NVarChar(8)) are stored as separate columns; this class does
    ''' not look one up from the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4)")> _
    Public Property 等級代碼() As String
        Get
            Return Me._等級代碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級代碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級代碼 = value
                Me.SendPropertyChanged("等級代碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8)")> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 金額, 另計金額, 製程金額, 配件金額 and 小計 are independent Money columns, and their Decimal setters share
    ''' 單價's equality and rounding behavior.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean; with the = comparison, only a flip from False to True or back
    ''' raises events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit NOT NULL")> _
    Public Property 早班車() As Boolean
        Get
            Return Me._早班車
        End Get
        Set(ByVal value As Boolean)
            If ((Me._早班車 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._早班車 = value
                Me.SendPropertyChanged("早班車")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 訂單控制 is a TinyInt byte like 擱置, so values above 1 can be stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")> _
    Public Property 訂單控制() As Byte
        Get
            Return Me._訂單控制
        End Get
        Set(ByVal value As Byte)
            If ((Me._訂單控制 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單控制 = value
                Me.SendPropertyChanged("訂單控制")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same non-null Unicode rule as 指定機台, up to 30 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 送貨方式() As String
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' X12序號 is an Int column without IsPrimaryKey, so LINQ to SQL treats it as ordinary data;
    ''' XL2序號, M1序號 and PP序號 are mapped the same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簡稱", DbType:="NVarChar(12)")> _
    Public Property 送貨簡稱() As String
        Get
            Return Me._送貨簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨簡稱 = value
                Me.SendPropertyChanged("送貨簡稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_XL2序號", DbType:="Int NOT NULL")> _
    Public Property XL2序號() As Integer
        Get
            Return Me._XL2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._XL2序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._XL2序號 = value
                Me.SendPropertyChanged("XL2序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨運公司", DbType:="NVarChar(50)")> _
    Public Property 貨運公司() As String
        Get
            Return Me._貨運公司
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._貨運公司, value) = False) Then
                Me.SendPropertyChanging()
                Me._貨運公司 = value
                Me.SendPropertyChanged("貨運公司")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 不列帳, 不印單價 and 急件 are Bit columns with the same Boolean setter as 早班車.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
    Public Property 不列帳() As Boolean
        Get
            Return Me._不列帳
        End Get
        Set(ByVal value As Boolean)
            If ((Me._不列帳 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._不列帳 = value
                Me.SendPropertyChanged("不列帳")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
    Public Property 不印單價() As Boolean
        Get
            Return Me._不印單價
        End Get
        Set(ByVal value As Boolean)
            If ((Me._不印單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._不印單價 = value
                Me.SendPropertyChanged("不印單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 尺寸 is free text of up to 18 characters; nothing here parses it or relates it to 才數.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18)")> _
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._尺寸 = value
                Me.SendPropertyChanged("尺寸")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 才數 is an Int, so unlike the Money columns it holds whole numbers only.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_才數", DbType:="Int NOT NULL")> _
    Public Property 才數() As Integer
        Get
            Return Me._才數
        End Get
        Set(ByVal value As Integer)
            If ((Me._才數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._才數 = value
                Me.SendPropertyChanged("才數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件", DbType:="Bit NOT NULL")> _
    Public Property 急件() As Boolean
        Get
            Return Me._急件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._急件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._急件 = value
                Me.SendPropertyChanged("急件")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價控制", DbType:="TinyInt NOT NULL")> _
    Public Property 計價控制() As Byte
        Get
            Return Me._計價控制
        End Get
        Set(ByVal value As Byte)
            If ((Me._計價控制 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價控制 = value
                Me.SendPropertyChanged("計價控制")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 廠商代號 and 廠商簡稱 repeat the column types of 客戶代號 and 客戶簡稱: VarChar(8) and NVarChar(12), both
    ''' NOT NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計金額", DbType:="Money NOT NULL")> _
    Public Property 另計金額() As Decimal
        Get
            Return Me._另計金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._另計金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._另計金額 = value
                Me.SendPropertyChanged("另計金額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")> _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._PP序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 生產方式 and 合版價別 are TinyInt bytes, 0 to 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產方式", DbType:="TinyInt NOT NULL")> _
    Public Property 生產方式() As Byte
        Get
            Return Me._生產方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._生產方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._生產方式 = value
                Me.SendPropertyChanged("生產方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版價別", DbType:="TinyInt NOT NULL")> _
    Public Property 合版價別() As Byte
        Get
            Return Me._合版價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._合版價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._合版價別 = value
                Me.SendPropertyChanged("合版價別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 採購單價, 採購總價 and 採購金額 are three independent Money columns; no relation among them is computed
    ''' in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單價", DbType:="Money NOT NULL")> _
    Public Property 採購單價() As Decimal
        Get
            Return Me._採購單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._採購單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._採購單價 = value
                Me.SendPropertyChanged("採購單價")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購總價", DbType:="Money NOT NULL")> _
    Public Property 採購總價() As Decimal
        Get
            Return Me._採購總價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._採購總價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._採購總價 = value
                Me.SendPropertyChanged("採購總價")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購金額", DbType:="Money NOT NULL")> _
    Public Property 採購金額() As Decimal
        Get
            Return Me._採購金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._採購金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) pads like 序5碼: a loaded value shorter than four characters ends in spaces, and
    ''' String.Equals counts those spaces when comparing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應付月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL Date keeps no time of day, so any time part assigned here is dropped on save and the
    ''' reloaded value has midnight. Because the property is nullable, the column also receives NULL
    ''' from Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工日期", DbType:="Date")> _
    Public Property 完工日期() As System.Nullable(Of Date)
        Get
            Return Me._完工日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals treats two Nothing values as equal, Nothing against a date as
            ' different, and two dates by value. Clearing a set date or setting a cleared one
            ' therefore both raise events.
            If (Me._完工日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._完工日期 = value
                Me.SendPropertyChanged("完工日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程金額", DbType:="Money NOT NULL")> _
    Public Property 製程金額() As Decimal
        Get
            Return Me._製程金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._製程金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._製程金額 = value
                Me.SendPropertyChanged("製程金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 比率 is a plain Int. No range such as 0 to 100 is checked here, and no member of this class
    ''' applies it to an amount.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率", DbType:="Int NOT NULL")> _
    Public Property 比率() As Integer
        Get
            Return Me._比率
        End Get
        Set(ByVal value As Integer)
            If ((Me._比率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._比率 = value
                Me.SendPropertyChanged("比率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If ((Me._合圖雕 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目3", DbType:="NVarChar(100)")> _
    Public Property 項目3() As String
        Get
            Return Me._項目3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目3, value) = False) Then
                Me.SendPropertyChanging()
                Me._項目3 = value
                Me.SendPropertyChanged("項目3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件金額", DbType:="Money NOT NULL")> _
    Public Property 配件金額() As Decimal
        Get
            Return Me._配件金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._配件金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._配件金額 = value
                Me.SendPropertyChanged("配件金額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小計", DbType:="Money NOT NULL")> _
    Public Property 小計() As Decimal
        Get
            Return Me._小計
        End Get
        Set(ByVal value As Decimal)
            If ((Me._小計 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._小計 = value
                Me.SendPropertyChanged("小計")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A0 holds one comma-joined string: 秀出A0 reads the text before the first comma and 完工A0 reads
    ''' the text after it. The 52-character limit covers the whole string, commas included, and this
    ''' setter checks neither part.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A0", DbType:="NVarChar(52)")> _
    Public Property A0() As String
        Get
            Return Me._A0
        End Get
        Set(ByVal value As String)
            ' Setting A0 is the only way to change what 秀出A0 or 完工A0 return, since those two have
            ' no setters and raise no events of their own.
            If (String.Equals(Me._A0, value) = False) Then
                Me.SendPropertyChanging()
                Me._A0 = value
                Me.SendPropertyChanged("A0")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A1 to A9 repeat A0's mapping and format, each paired with its own 秀出 and 完工 property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A1", DbType:="NVarChar(52)")> _
    Public Property A1() As String
        Get
            Return Me._A1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A1, value) = False) Then
                Me.SendPropertyChanging()
                Me._A1 = value
                Me.SendPropertyChanged("A1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A2", DbType:="NVarChar(52)")> _
    Public Property A2() As String
        Get
            Return Me._A2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A2, value) = False) Then
                Me.SendPropertyChanging()
                Me._A2 = value
                Me.SendPropertyChanged("A2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A3", DbType:="NVarChar(52)")> _
    Public Property A3() As String
        Get
            Return Me._A3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A3, value) = False) Then
                Me.SendPropertyChanging()
                Me._A3 = value
                Me.SendPropertyChanged("A3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A4", DbType:="NVarChar(52)")> _
    Public Property A4() As String
        Get
            Return Me._A4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A4, value) = False) Then
                Me.SendPropertyChanging()
                Me._A4 = value
                Me.SendPropertyChanged("A4")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A5", DbType:="NVarChar(52)")> _
    Public Property A5() As String
        Get
            Return Me._A5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A5, value) = False) Then
                Me.SendPropertyChanging()
                Me._A5 = value
                Me.SendPropertyChanged("A5")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A6", DbType:="NVarChar(52)")> _
    Public Property A6() As String
        Get
            Return Me._A6
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A6, value) = False) Then
                Me.SendPropertyChanging()
                Me._A6 = value
                Me.SendPropertyChanged("A6")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A7", DbType:="NVarChar(52)")> _
    Public Property A7() As String
        Get
            Return Me._A7
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A7, value) = False) Then
                Me.SendPropertyChanging()
                Me._A7 = value
                Me.SendPropertyChanged("A7")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A8", DbType:="NVarChar(52)")> _
    Public Property A8() As String
        Get
            Return Me._A8
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A8, value) = False) Then
                Me.SendPropertyChanging()
                Me._A8 = value
                Me.SendPropertyChanged("A8")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A9", DbType:="NVarChar(52)")> _
    Public Property A9() As String
        Get
            Return Me._A9
        End Get
        Set(ByVal value As String)
            ' Only a differing A9 string raises events, so rewriting the same text with the same
            ' flag leaves the object unchanged for the DataContext.
            If (String.Equals(Me._A9, value) = False) Then
                Me.SendPropertyChanging()
                Me._A9 = value
                Me.SendPropertyChanged("A9")
            End If
        End Set
    End Property

    ''' <summary>
    ''' B0 to B9 follow the same comma-joined format as the A strings and feed 秀出B0 to 秀出B9 and 完工B0
    ''' to 完工B9.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B0", DbType:="NVarChar(52)")> _
    Public Property B0() As String
        Get
            Return Me._B0
        End Get
        Set(ByVal value As String)
            ' An assignment that differs only in the flag piece, such as "abc,True" after
            ' "abc,False", is a change like any other, and afterward both 秀出B0 and 完工B0 read the
            ' new string.
            If (String.Equals(Me._B0, value) = False) Then
                Me.SendPropertyChanging()
                Me._B0 = value
                Me.SendPropertyChanged("B0")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B1", DbType:="NVarChar(52)")> _
    Public Property B1() As String
        Get
            Return Me._B1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B1, value) = False) Then
                Me.SendPropertyChanging()
                Me._B1 = value
                Me.SendPropertyChanged("B1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B2", DbType:="NVarChar(52)")> _
    Public Property B2() As String
        Get
            Return Me._B2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B2, value) = False) Then
                Me.SendPropertyChanging()
                Me._B2 = value
                Me.SendPropertyChanged("B2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B3", DbType:="NVarChar(52)")> _
    Public Property B3() As String
        Get
            Return Me._B3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B3, value) = False) Then
                Me.SendPropertyChanging()
                Me._B3 = value
                Me.SendPropertyChanged("B3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B4", DbType:="NVarChar(52)")> _
    Public Property B4() As String
        Get
            Return Me._B4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B4, value) = False) Then
                Me.SendPropertyChanging()
                Me._B4 = value
                Me.SendPropertyChanged("B4")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B5", DbType:="NVarChar(52)")> _
    Public Property B5() As String
        Get
            Return Me._B5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B5, value) = False) Then
                Me.SendPropertyChanging()
                Me._B5 = value
                Me.SendPropertyChanged("B5")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B6", DbType:="NVarChar(52)")> _
    Public Property B6() As String
        Get
            Return Me._B6
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B6, value) = False) Then
                Me.SendPropertyChanging()
                Me._B6 = value
                Me.SendPropertyChanged("B6")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B7", DbType:="NVarChar(52)")> _
    Public Property B7() As String
        Get
            Return Me._B7
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B7, value) = False) Then
                Me.SendPropertyChanging()
                Me._B7 = value
                Me.SendPropertyChanged("B7")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B8", DbType:="NVarChar(52)")> _
    Public Property B8() As String
        Get
            Return Me._B8
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B8, value) = False) Then
                Me.SendPropertyChanging()
                Me._B8 = value
                Me.SendPropertyChanged("B8")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9", DbType:="NVarChar(52)")> _
    Public Property B9() As String
        Get
            Return Me._B9
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B9, value) = False) Then
                Me.SendPropertyChanging()
                Me._B9 = value
                Me.SendPropertyChanged("B9")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before each real change with the shared empty-name args; a DataContext subscribes to
    ''' it when it starts tracking this object.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after each real change with the property's name; data binding listens to it to
    ''' refresh views.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected Overridable, so a subclass can add work. An override that skips the base call
    ''' leaves the DataContext without its snapshot, and the change that follows goes unnoticed on
    ''' submit.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the event. It is
        ' Nothing while no handler is attached, and then nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Handlers run before the field is written, so during this event every property still
            ' returns its old value.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notice, each call allocates new args carrying the name, so listeners to
    ''' PropertyChanged can tell which property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' RaiseEvent runs handlers synchronously on the calling thread, so a setter returns
            ' only after every PropertyChanged handler has finished.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    '讓DataGridVIew 可以自動更新用
    <Global.System.ComponentModel.Bindable(True), Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 進度進貨S() As String
        Get
            ' Reads the backing field and recomputes on every get. Having no column, it is neither
            ' stored nor translatable in a query by LINQ to SQL. No change event ever names 進度進貨S
            ' itself, so a bound view shows its new text only when it re-reads the row after the
            ' change raised for 進度進貨.
            Return Data_Module.Data_進度東莞(Me._進度進貨)
        End Get
    End Property

    ''' <summary>
    ''' Same derivation as 進度進貨S, applied to the 進度配件 byte.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(True), Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 進度配件S() As String

        Get
            Return Data_Module.Data_進度東莞(Me._進度配件)
        End Get
    End Property

    ''' <summary>
    ''' Same derivation, applied to the 進度加工 byte.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(True), Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 進度加工S() As String

        Get
            Return Data_Module.Data_進度東莞(Me._進度加工)
        End Get
    End Property

    ''' <summary>
    ''' Same derivation, applied to the 進度出貨 byte.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(True), Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 進度出貨S() As String

        Get
            Return Data_Module.Data_進度東莞(Me._進度出貨)
        End Get
    End Property

    ''' <summary>
    ''' Builds barcode text from D11序號 by handing a digit string to FontEncoder.Code128 with the
    ''' arguments 0 and False. The digit string is the same one Code128數字 returns, so the two must
    ''' be changed together.
    ''' </summary>
    Public ReadOnly Property Code128() As String
        Get
            ' A new encoder object is created on every read of the property, so nothing is shared
            ' between reads.
            Dim Char128 As New FontEncoder
            ' Keys above 100000 are used as they are, while keys up to and including 100000 get
            ' 100000000 added so they come out as nine digits. For example, 123 becomes
            ' "100000123" and 100000 becomes "100100000", while 100001 stays "100001" with six
            ' digits.
            If Me.D11序號 > 100000 Then
                Dim _D001 As String
                _D001 = Me.D11序號.ToString
                ' Both branches pass only the digit string to the encoder; the branch decides
                ' nothing but how that string is formed, and the encoder's result is returned as
                ' it comes.
                Return Char128.Code128(_D001, 0, False)
            Else
                Dim _D001 As String
                ' The addition cannot overflow Integer because this branch only sees keys of at
                ' most 100000. A negative key such as -5 gives "99999995", eight digits.
                _D001 = (100000000 + Me.D11序號).ToString
                Return Char128.Code128(_D001, 0, False)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the same digit string that Code128 encodes, without the encoder, using the same
    ''' 100000 threshold and 100000000 offset.
    ''' </summary>
    Public ReadOnly Property Code128數字() As String
        Get
            If Me.D11序號 > 100000 Then
                Dim _D001 As String
                _D001 = Me.D11序號.ToString
                Return _D001
            Else
                Dim _D001 As String
                _D001 = (100000000 + Me.D11序號).ToString
                Return _D001
            End If
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B0() As String

        Get
            ' Splits at commas and takes the first piece. "abc,True" gives "abc", a value with no
            ' comma gives the whole string, and an empty string gives an empty string. If B0 is
            ' Nothing, this throws NullReferenceException.
            Return Me._B0.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B0() As Boolean

        Get
            ' Takes the second comma piece and converts it with CBool, which accepts "True" or
            ' "False" in any case as well as numeric text. So "abc,True" and "abc,1" both give
            ' True, and "abc,0" gives False. A value without a comma throws
            ' IndexOutOfRangeException, other text throws InvalidCastException, and pieces after a
            ' second comma are ignored.
            Return CBool(Me._B0.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B1() As String

        Get
            ' 秀出B1 applies B0's first-piece rule to B1. It reads the field directly, so it sees
            ' any value LINQ to SQL loaded without passing through the setter.
            Return Me._B1.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B1() As Boolean

        Get
            ' A B1 value of "x,False" gives False, while "x" alone throws because index 1 does not
            ' exist.
            Return CBool(Me._B1.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B2() As String

        Get
            Return Me._B2.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B2() As Boolean

        Get
            Return CBool(Me._B2.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B3() As String

        Get
            Return Me._B3.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B3() As Boolean

        Get
            ' The conversion happens on each read, so a view showing many rows repeats the split
            ' and CBool for each row every time it reads the cell.
            Return CBool(Me._B3.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B4() As String

        Get
            Return Me._B4.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B4() As Boolean

        Get
            Return CBool(Me._B4.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B5() As String

        Get
            Return Me._B5.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B5() As Boolean

        Get
            ' Like the other 完工 readers, this one has no setter; to mark B5 finished, assign B5 a
            ' new string whose second piece is True.
            Return CBool(Me._B5.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B6() As String

        Get
            Return Me._B6.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B6() As Boolean

        Get
            Return CBool(Me._B6.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B7() As String

        Get
            Return Me._B7.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B7() As Boolean

        Get
            Return CBool(Me._B7.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B8() As String

        Get
            ' An empty B8 gives an empty display text here, while 完工B8 throws for the same value.
            Return Me._B8.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B8() As Boolean

        Get
            Return CBool(Me._B8.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出B9() As String

        Get
            Return Me._B9.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工B9() As Boolean

        Get
            Return CBool(Me._B9.Split(","c)(1))
        End Get
    End Property

    ''' <summary>
    ''' The A pairs below mirror the B pairs above: each 秀出 returns the text before the first comma,
    ''' and each 完工 converts the second piece with CBool.
    ''' </summary>
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A0() As String

        Get
            Return Me._A0.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A0() As Boolean

        Get
            ' Because this throws on a value without a comma, reading 完工A0 for any row whose A0
            ' lacks the flag part fails. A0 must be written as text, a comma, then a Boolean or
            ' numeric piece.
            Return CBool(Me._A0.Split(","c)(1))
        End Get
    End Property


    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A1() As String

        Get
            Return Me._A1.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A1() As Boolean

        Get
            ' For an A1 of "abc,false" this returns False, since CBool ignores case.
            Return CBool(Me._A1.Split(","c)(1))
        End Get
    End Property


    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A2() As String

        Get
            Return Me._A2.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A2() As Boolean

        Get
            Return CBool(Me._A2.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A3() As String

        Get
            Return Me._A3.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A3() As Boolean

        Get
            Return CBool(Me._A3.Split(","c)(1))
        End Get
    End Property


    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A4() As String

        Get
            Return Me._A4.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A4() As Boolean

        Get
            ' A second comma splits further, but for an A4 of "abc,True,more" this still returns
            ' True, reading only the second piece.
            Return CBool(Me._A4.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A5() As String

        Get
            Return Me._A5.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A5() As Boolean

        Get
            Return CBool(Me._A5.Split(","c)(1))
        End Get
    End Property


    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A6() As String

        Get
            Return Me._A6.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A6() As Boolean

        Get
            Return CBool(Me._A6.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A7() As String

        Get
            ' A comma inside the display text moves the flag: an A7 of "a,b,True" shows "a" here
            ' and makes 完工A7 read "b", which CBool rejects.
            Return Me._A7.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A7() As Boolean

        Get
            Return CBool(Me._A7.Split(","c)(1))
        End Get
    End Property


    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A8() As String

        Get
            Return Me._A8.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A8() As Boolean

        Get
            Return CBool(Me._A8.Split(","c)(1))
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 秀出A9() As String

        Get
            Return Me._A9.Split(","c)(0)
        End Get
    End Property
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> Public ReadOnly Property 完工A9() As Boolean

        Get
            ' Last pair, for A9: the same split and CBool conversion, with the same need for a
            ' comma followed by a Boolean or numeric second piece.
            Return CBool(Me._A9.Split(","c)(1))
        End Get
    End Property

End Class
End Namespace
