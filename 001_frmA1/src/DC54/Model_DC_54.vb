' Maps each row of the table Gra.Qa11待出訂單 to one Qa11待出訂單 object for LINQ to SQL. The Column
' attributes name a private field as Storage, so the framework fills those fields directly instead
' of going through the property setters. The public mapped properties only read and write those
' fields. Their setters skip the assignment when the value is unchanged and raise no change
' events, so nothing outside the object learns of an edit. No column is marked as a primary key,
' so a DataContext can query these rows but cannot insert, update or delete them through
' SubmitChanges. After the mapped columns come unmapped members for display: an in-memory
' selection flag, and read-only text properties that turn the stored progress bytes and code bytes
' into strings through Data_進度東莞 and six enum types.
Imports System.Data.Linq.Mapping

Namespace DC54
    ''' <summary>
    ''' The schema-qualified name is sent to SQL exactly as written. Renaming the table or its
    ''' schema in the database means changing this string, because the class name plays no part in
    ''' the mapping.
    ''' </summary>
    <Table(Name:="Gra.Qa11待出訂單")> _
    Public Class Qa11待出訂單
        ''' <summary>
        ''' Each field below is the Storage target named by a Column attribute, and the mapping
        ''' finds it by that exact text. If a field is renamed without updating its Storage string,
        ''' the mapping fails at runtime, not at compile time.
        ''' </summary>
        Private _D11序號 As Integer
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _訂單號碼 As String
        Private _接洽人員 As String
        Private _原檔名 As String
        Private _新檔名 As String
        Private _入單來源 As Integer
        Private _服務業務 As Integer
        Private _服務姓名 As String
        Private _助理業務 As Integer
        Private _助理姓名 As String
        ''' <summary>
        ''' TinyInt columns map to Byte, so every code field of this type holds only 0 to 255. A
        ''' caller assigning from an Integer must convert, and CByte throws OverflowException
        ''' outside that range.
        ''' </summary>
        Private _訂單類別 As Byte
        ''' <summary>
        ''' On a new object the non-nullable Date fields start at Date.MinValue. That value lies
        ''' below the earliest value SQL Server's DateTime type accepts, so 訂單日期 and 預交日期 must be
        ''' given real values before such an object is written to those columns.
        ''' </summary>
        Private _訂單日期 As Date
        Private _價格序號 As Integer
        Private _等級代碼 As String
        Private _等級名稱 As String
        Private _稅別 As Byte
        Private _發票方式 As Byte
        Private _結帳方式 As Byte
        Private _支付方式 As String
        Private _品名 As String
        Private _摘要 As String
        Private _說明 As String
        Private _備註 As String
        Private _進度出貨 As Byte
        Private _單位 As String
        ''' <summary>
        ''' Money columns keep four decimal places. A Decimal such as 12.34567 assigned here is held
        ''' in full in memory but comes back from the database as 12.3457.
        ''' </summary>
        Private _單價 As Decimal
        Private _數量 As Decimal
        Private _模數 As Decimal
        Private _組數 As Decimal
        Private _總價 As Decimal
        Private _金額 As Decimal
        Private _預交日期 As Date
        Private _早班車 As Boolean
        Private _訂單控制 As Byte
        Private _送貨方式 As String
        Private _X12序號 As Integer
        Private _送貨簡稱 As String
        Private _XL2序號 As Integer
        Private _貨運公司 As String
        Private _不列帳 As Boolean
        Private _不印單價 As Boolean
        Private _審稿人員 As Integer
        Private _審稿姓名 As String
        Private _PP序號 As Integer
        Private _尺寸 As String
        Private _才數 As Integer
        Private _M1序號 As Integer
        Private _急件 As Boolean
        Private _另計金額 As Decimal
        Private _計價控制 As Byte
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _廠商稅別 As Byte
        Private _廠商稅率 As Decimal
        Private _生產方式 As Byte
        Private _合版價別 As Byte
        Private _採購單價 As Decimal
        Private _採購總價 As Decimal
        Private _採購金額 As Decimal
        Private _應付月份 As String
        ''' <summary>
        ''' Declared Date? because its Date column allows NULL. Nothing here means the row has no
        ''' value, which the plain Date fields cannot express: they always hold some date.
        ''' </summary>
        Private _完工日期 As Date?
        Private _完工數量 As Integer
        Private _工單編號 As String
        Private _製程金額 As Decimal
        Private _雙面 As Boolean
        Private _比率 As Integer
        Private _改後檔名 As String
        Private _轉換商品 As String
        Private _轉換數量 As Decimal
        Private _轉換模數 As Integer
        Private _轉換名稱 As String
        Private _PP來源 As Integer
        Private _開版日期 As Date
        ''' <summary>
        ''' Nullable for the same reason as 完工日期. A row read with NULL in this column leaves the
        ''' field as Nothing.
        ''' </summary>
        Private _發出日期 As Date?
        Private _合圖雕 As Byte
        Private _項目1 As String
        Private _項目2 As String
        Private _項目3 As String
        Private _進度加工 As Byte
        Private _進度進貨 As Byte
        Private _進度配件 As Byte
        Private _印出 As Boolean
        Private _材料料號 As String
        Private _材料品名 As String
        Private _擱置 As Byte
        Private _配件金額 As Decimal
        Private _小計 As Decimal
        Private _D02序號 As Integer
        Private _指定機台 As String
        Private _序5碼 As String
        Private _印出加工 As Boolean
        ''' <summary>
        ''' LINQ to SQL needs a parameterless constructor to materialize rows. Nothing is
        ''' initialised here, so until values are loaded or assigned, numbers are 0, strings
        ''' Nothing, flags False and non-nullable dates Date.MinValue.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Int NOT NULL without an IsPrimaryKey flag, so despite the 序號 suffix the mapping does not
        ''' treat it as the row's key. Every mapped setter in this class follows the same
        ''' compare-then-assign pattern. Because no event is raised, skipping an equal value has no
        ''' visible effect beyond leaving the field untouched.
        ''' </summary>
        <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) = False) Then
                    Me._D11序號 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL with CanBeNull False declares the column non-nullable in the mapping, but the
        ''' setter still accepts Nothing. The shared String.Equals used here treats two Nothing
        ''' values as equal and Nothing versus any text as different, so the comparison never throws
        ''' on null.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' NVarChar keeps Unicode text, so Chinese names round-trip. VarChar columns such as 客戶代號
        ''' and 廠商代號 are non-Unicode, and characters outside the database code page do not survive
        ''' storage in them.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The setter enforces no length. The 20-character limit exists only in the column
        ''' definition, so overlong text is accepted here and fails or is cut only when the database
        ''' receives it.
        ''' </summary>
        <Column(Storage:="_訂單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._訂單號碼, value) = False) Then
                    Me._訂單號碼 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable NVarChar(40) with no CanBeNull setting, so Nothing is a normal value for rows
        ''' that leave this column empty.
        ''' </summary>
        <Column(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._接洽人員, value) = False) Then
                    Me._接洽人員 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 原檔名, 新檔名 and 改後檔名 each allow up to 250 characters. 新檔名 is also the text 新檔名S returns
        ''' whenever M1序號 is not above 0.
        ''' </summary>
        <Column(Storage:="_原檔名", DbType:="NVarChar(250)")> _
        Public Property 原檔名() As String
            Get
                Return Me._原檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._原檔名, value) = False) Then
                    Me._原檔名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_新檔名", DbType:="NVarChar(250)")> _
        Public Property 新檔名() As String
            Get
                Return Me._新檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._新檔名, value) = False) Then
                    Me._新檔名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_入單來源", DbType:="Int NOT NULL")> _
        Public Property 入單來源() As Integer
            Get
                Return Me._入單來源
            End Get
            Set(ByVal value As Integer)
                If ((Me._入單來源 = value) = False) Then
                    Me._入單來源 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 服務業務 and 助理業務 are Int columns, each followed by an NVarChar(12) name column. The class
        ''' keeps no link between a number and its name, so changing one leaves the other as it was.
        ''' </summary>
        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._服務業務 = value) = False) Then
                    Me._服務業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._服務姓名, value) = False) Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> _
        Public Property 助理業務() As Integer
            Get
                Return Me._助理業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._助理業務 = value) = False) Then
                    Me._助理業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_助理姓名", DbType:="NVarChar(12)")> _
        Public Property 助理姓名() As String
            Get
                Return Me._助理姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._助理姓名, value) = False) Then
                    Me._助理姓名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")> _
        Public Property 訂單類別() As Byte
            Get
                Return Me._訂單類別
            End Get
            Set(ByVal value As Byte)
                If ((Me._訂單類別 = value) = False) Then
                    Me._訂單類別 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' DateTime keeps the time of day, while the Date columns such as 開版日期 keep only the
        ''' calendar day. Values taken from the two kinds can therefore differ by their time part
        ''' even when they fall on the same day.
        ''' </summary>
        <Column(Storage:="_訂單日期", DbType:="DateTime NOT NULL")> _
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set(ByVal value As Date)
                ' Date equality with = compares ticks only and ignores Kind. A local and a UTC
                ' value with equal ticks count as equal here, and the assignment is skipped.
                If ((Me._訂單日期 = value) = False) Then
                    Me._訂單日期 = value
                End If
            End Set
        End Property
        <Column(Storage:="_價格序號", DbType:="Int NOT NULL")> _
        Public Property 價格序號() As Integer
            Get
                Return Me._價格序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._價格序號 = value) = False) Then
                    Me._價格序號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_等級代碼", DbType:="NVarChar(4)")> _
        Public Property 等級代碼() As String
            Get
                Return Me._等級代碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._等級代碼, value) = False) Then
                    Me._等級代碼 = value
                End If
            End Set
        End Property
        <Column(Storage:="_等級名稱", DbType:="NVarChar(8)")> _
        Public Property 等級名稱() As String
            Get
                Return Me._等級名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._等級名稱, value) = False) Then
                    Me._等級名稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._稅別 = value) = False) Then
                    Me._稅別 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 發票方式 and 結帳方式 store raw codes. 發票方式S and 結帳方式S turn these same bytes into enum names for
        ''' display, so a new code needs a matching enum member to show as a name.
        ''' </summary>
        <Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發票方式() As Byte
            Get
                Return Me._發票方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發票方式 = value) = False) Then
                    Me._發票方式 = value
                End If
            End Set
        End Property
        <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳方式 = value) = False) Then
                    Me._結帳方式 = value
                End If
            End Set
        End Property
        <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me._支付方式 = value
                End If
            End Set
        End Property
        <Column(Storage:="_品名", DbType:="NVarChar(200)")> _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me._品名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_摘要", DbType:="NVarChar(200)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me._摘要 = value
                End If
            End Set
        End Property
        <Column(Storage:="_說明", DbType:="NVarChar(200)")> _
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me._說明 = value
                End If
            End Set
        End Property
        <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me._備註 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The four 進度 bytes (出貨, 加工, 進貨, 配件) are each turned into text by Data_進度東莞 through the
        ''' matching S property at the end of the class.
        ''' </summary>
        <Column(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
        Public Property 進度出貨() As Byte
            Get
                Return Me._進度出貨
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度出貨 = value) = False) Then
                    Me._進度出貨 = value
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
                    Me._單位 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 單價, 數量, 模數, 組數, 總價 and 金額 are independent Money columns. No member here derives one from
        ''' the others, so any relation among them holds only if the assigning code keeps it.
        ''' </summary>
        <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價 = value) = False) Then
                    Me._單價 = value
                End If
            End Set
        End Property
        <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) = False) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        <Column(Storage:="_模數", DbType:="Money NOT NULL")> _
        Public Property 模數() As Decimal
            Get
                Return Me._模數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._模數 = value) = False) Then
                    Me._模數 = value
                End If
            End Set
        End Property
        <Column(Storage:="_組數", DbType:="Money NOT NULL")> _
        Public Property 組數() As Decimal
            Get
                Return Me._組數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._組數 = value) = False) Then
                    Me._組數 = value
                End If
            End Set
        End Property
        <Column(Storage:="_總價", DbType:="Money NOT NULL")> _
        Public Property 總價() As Decimal
            Get
                Return Me._總價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._總價 = value) = False) Then
                    Me._總價 = value
                End If
            End Set
        End Property
        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Like 訂單日期, this is a non-nullable DateTime. An object that was never loaded carries
        ''' Date.MinValue here until it is assigned.
        ''' </summary>
        <Column(Storage:="_預交日期", DbType:="DateTime NOT NULL")> _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As Date)
                If ((Me._預交日期 = value) = False) Then
                    Me._預交日期 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, so False is both the default of a new object and the
        ''' stored zero. The two cannot be told apart.
        ''' </summary>
        <Column(Storage:="_早班車", DbType:="Bit NOT NULL")> _
        Public Property 早班車() As Boolean
            Get
                Return Me._早班車
            End Get
            Set(ByVal value As Boolean)
                If ((Me._早班車 = value) = False) Then
                    Me._早班車 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The raw byte is kept here, and 訂單控制S shows it as an EH_訂單控制 member name.
        ''' </summary>
        <Column(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")> _
        Public Property 訂單控制() As Byte
            Get
                Return Me._訂單控制
            End Get
            Set(ByVal value As Byte)
                If ((Me._訂單控制 = value) = False) Then
                    Me._訂單控制 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike most NVarChar columns here, this one is NOT NULL with CanBeNull False. Rows bound
        ''' for the table must carry a string, even an empty one, rather than Nothing.
        ''' </summary>
        <Column(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 送貨方式() As String
            Get
                Return Me._送貨方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨方式, value) = False) Then
                    Me._送貨方式 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X12序號 and XL2序號 are two separate Int columns with similar names. Each has its own field
        ''' and Storage string, so edits to one must not be copied to the other by mistake.
        ''' </summary>
        <Column(Storage:="_X12序號", DbType:="Int NOT NULL")> _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X12序號 = value) = False) Then
                    Me._X12序號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_送貨簡稱", DbType:="NVarChar(12)")> _
        Public Property 送貨簡稱() As String
            Get
                Return Me._送貨簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨簡稱, value) = False) Then
                    Me._送貨簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_XL2序號", DbType:="Int NOT NULL")> _
        Public Property XL2序號() As Integer
            Get
                Return Me._XL2序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._XL2序號 = value) = False) Then
                    Me._XL2序號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_貨運公司", DbType:="NVarChar(50)")> _
        Public Property 貨運公司() As String
            Get
                Return Me._貨運公司
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._貨運公司, value) = False) Then
                    Me._貨運公司 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 不列帳 and 不印單價 are plain stored flags. This class applies neither of them to any amount or
        ''' display property itself.
        ''' </summary>
        <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
        Public Property 不列帳() As Boolean
            Get
                Return Me._不列帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._不列帳 = value) = False) Then
                    Me._不列帳 = value
                End If
            End Set
        End Property
        <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set(ByVal value As Boolean)
                If ((Me._不印單價 = value) = False) Then
                    Me._不印單價 = value
                End If
            End Set
        End Property
        <Column(Storage:="_審稿人員", DbType:="Int NOT NULL")> _
        Public Property 審稿人員() As Integer
            Get
                Return Me._審稿人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._審稿人員 = value) = False) Then
                    Me._審稿人員 = value
                End If
            End Set
        End Property
        <Column(Storage:="_審稿姓名", DbType:="NVarChar(12)")> _
        Public Property 審稿姓名() As String
            Get
                Return Me._審稿姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._審稿姓名, value) = False) Then
                    Me._審稿姓名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL")> _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) = False) Then
                    Me._PP序號 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Free text of up to 18 characters. Nothing here parses it or relates it to 才數, so the two
        ''' stay consistent only if callers keep them so.
        ''' </summary>
        <Column(Storage:="_尺寸", DbType:="NVarChar(18)")> _
        Public Property 尺寸() As String
            Get
                Return Me._尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._尺寸, value) = False) Then
                    Me._尺寸 = value
                End If
            End Set
        End Property
        <Column(Storage:="_才數", DbType:="Int NOT NULL")> _
        Public Property 才數() As Integer
            Get
                Return Me._才數
            End Get
            Set(ByVal value As Integer)
                If ((Me._才數 = value) = False) Then
                    Me._才數 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' M1序號 drives 新檔名S: any value above 0 makes that property show 材料品名 instead of 新檔名.
        ''' </summary>
        <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    Me._M1序號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_急件", DbType:="Bit NOT NULL")> _
        Public Property 急件() As Boolean
            Get
                Return Me._急件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._急件 = value) = False) Then
                    Me._急件 = value
                End If
            End Set
        End Property
        <Column(Storage:="_另計金額", DbType:="Money NOT NULL")> _
        Public Property 另計金額() As Decimal
            Get
                Return Me._另計金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._另計金額 = value) = False) Then
                    Me._另計金額 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Raw code shown through 計價控制S as an EH_計價控制 member name.
        ''' </summary>
        <Column(Storage:="_計價控制", DbType:="TinyInt NOT NULL")> _
        Public Property 計價控制() As Byte
            Get
                Return Me._計價控制
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價控制 = value) = False) Then
                    Me._計價控制 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same shape as 客戶代號: non-Unicode VarChar(8), NOT NULL, and CanBeNull False in the
        ''' mapping.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_廠商稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 廠商稅別() As Byte
            Get
                Return Me._廠商稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._廠商稅別 = value) = False) Then
                    Me._廠商稅別 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal(5,2) holds at most 999.99 with two decimal places, so for example 5 is stored as
        ''' 5.00. The Decimal field has no such limit, so an out-of-range value is held in memory
        ''' until it reaches the database.
        ''' </summary>
        <Column(Storage:="_廠商稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 廠商稅率() As Decimal
            Get
                Return Me._廠商稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._廠商稅率 = value) = False) Then
                    Me._廠商稅率 = value
                End If
            End Set
        End Property
        <Column(Storage:="_生產方式", DbType:="TinyInt NOT NULL")> _
        Public Property 生產方式() As Byte
            Get
                Return Me._生產方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._生產方式 = value) = False) Then
                    Me._生產方式 = value
                End If
            End Set
        End Property
        <Column(Storage:="_合版價別", DbType:="TinyInt NOT NULL")> _
        Public Property 合版價別() As Byte
            Get
                Return Me._合版價別
            End Get
            Set(ByVal value As Byte)
                If ((Me._合版價別 = value) = False) Then
                    Me._合版價別 = value
                End If
            End Set
        End Property
        <Column(Storage:="_採購單價", DbType:="Money NOT NULL")> _
        Public Property 採購單價() As Decimal
            Get
                Return Me._採購單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._採購單價 = value) = False) Then
                    Me._採購單價 = value
                End If
            End Set
        End Property
        <Column(Storage:="_採購總價", DbType:="Money NOT NULL")> _
        Public Property 採購總價() As Decimal
            Get
                Return Me._採購總價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._採購總價 = value) = False) Then
                    Me._採購總價 = value
                End If
            End Set
        End Property
        <Column(Storage:="_採購金額", DbType:="Money NOT NULL")> _
        Public Property 採購金額() As Decimal
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._採購金額 = value) = False) Then
                    Me._採購金額 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Char(4) is fixed width. A shorter value comes back padded with trailing spaces, so
        ''' comparing it with unpadded text needs a trim first.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me._應付月份 = value
                End If
            End Set
        End Property
        <Column(Storage:="_完工日期", DbType:="Date")> _
        Public Property 完工日期() As Date?
            Get
                Return Me._完工日期
            End Get
            Set(ByVal value As Date?)
                ' Nullable(Of Date).Equals works on an empty instance. Nothing equals Nothing and
                ' differs from any date, so this check never throws and a repeated Nothing skips
                ' the assignment.
                If (Me._完工日期.Equals(value) = False) Then
                    Me._完工日期 = value
                End If
            End Set
        End Property
        <Column(Storage:="_完工數量", DbType:="Int NOT NULL")> _
        Public Property 完工數量() As Integer
            Get
                Return Me._完工數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._完工數量 = value) = False) Then
                    Me._完工數量 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' NChar(20) pads to twenty characters. A value "W1" is read back as "W1" followed by 18
        ''' spaces, and the String.Equals in this setter treats that as different from "W1".
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="NChar(20)")> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me._工單編號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_製程金額", DbType:="Money NOT NULL")> _
        Public Property 製程金額() As Decimal
            Get
                Return Me._製程金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._製程金額 = value) = False) Then
                    Me._製程金額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_雙面", DbType:="Bit NOT NULL")> _
        Public Property 雙面() As Boolean
            Get
                Return Me._雙面
            End Get
            Set(ByVal value As Boolean)
                If ((Me._雙面 = value) = False) Then
                    Me._雙面 = value
                End If
            End Set
        End Property
        <Column(Storage:="_比率", DbType:="Int NOT NULL")> _
        Public Property 比率() As Integer
            Get
                Return Me._比率
            End Get
            Set(ByVal value As Integer)
                If ((Me._比率 = value) = False) Then
                    Me._比率 = value
                End If
            End Set
        End Property
        <Column(Storage:="_改後檔名", DbType:="NVarChar(250)")> _
        Public Property 改後檔名() As String
            Get
                Return Me._改後檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._改後檔名, value) = False) Then
                    Me._改後檔名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_轉換商品", DbType:="NVarChar(50)")> _
        Public Property 轉換商品() As String
            Get
                Return Me._轉換商品
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._轉換商品, value) = False) Then
                    Me._轉換商品 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' SmallMoney tops out near 214,748.3647, much lower than the Money columns. 轉換數量 therefore
        ''' accepts a far smaller range than 數量, even though both are Decimal in this class.
        ''' </summary>
        <Column(Storage:="_轉換數量", DbType:="SmallMoney NOT NULL")> _
        Public Property 轉換數量() As Decimal
            Get
                Return Me._轉換數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._轉換數量 = value) = False) Then
                    Me._轉換數量 = value
                End If
            End Set
        End Property
        <Column(Storage:="_轉換模數", DbType:="Int NOT NULL")> _
        Public Property 轉換模數() As Integer
            Get
                Return Me._轉換模數
            End Get
            Set(ByVal value As Integer)
                If ((Me._轉換模數 = value) = False) Then
                    Me._轉換模數 = value
                End If
            End Set
        End Property
        <Column(Storage:="_轉換名稱", DbType:="NVarChar(50)")> _
        Public Property 轉換名稱() As String
            Get
                Return Me._轉換名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._轉換名稱, value) = False) Then
                    Me._轉換名稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_PP來源", DbType:="Int NOT NULL")> _
        Public Property PP來源() As Integer
            Get
                Return Me._PP來源
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP來源 = value) = False) Then
                    Me._PP來源 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A Date column drops the time of day. Unlike DateTime, its range reaches down to
        ''' Date.MinValue, so the default of an unset object fits this column.
        ''' </summary>
        <Column(Storage:="_開版日期", DbType:="Date NOT NULL")> _
        Public Property 開版日期() As Date
            Get
                Return Me._開版日期
            End Get
            Set(ByVal value As Date)
                If ((Me._開版日期 = value) = False) Then
                    Me._開版日期 = value
                End If
            End Set
        End Property
        <Column(Storage:="_發出日期", DbType:="Date")> _
        Public Property 發出日期() As Date?
            Get
                Return Me._發出日期
            End Get
            Set(ByVal value As Date?)
                ' Uses the same Nullable comparison as 完工日期, so clearing an already empty date
                ' does nothing.
                If (Me._發出日期.Equals(value) = False) Then
                    Me._發出日期 = value
                End If
            End Set
        End Property
        <Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
        Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set(ByVal value As Byte)
                If ((Me._合圖雕 = value) = False) Then
                    Me._合圖雕 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 項目1, 項目2 and 項目3 are three independent NVarChar(100) columns. Nothing in this class
        ''' combines or orders them.
        ''' </summary>
        <Column(Storage:="_項目1", DbType:="NVarChar(100)")> _
        Public Property 項目1() As String
            Get
                Return Me._項目1
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目1, value) = False) Then
                    Me._項目1 = value
                End If
            End Set
        End Property
        <Column(Storage:="_項目2", DbType:="NVarChar(100)")> _
        Public Property 項目2() As String
            Get
                Return Me._項目2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目2, value) = False) Then
                    Me._項目2 = value
                End If
            End Set
        End Property
        <Column(Storage:="_項目3", DbType:="NVarChar(100)")> _
        Public Property 項目3() As String
            Get
                Return Me._項目3
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目3, value) = False) Then
                    Me._項目3 = value
                End If
            End Set
        End Property
        <Column(Storage:="_進度加工", DbType:="TinyInt NOT NULL")> _
        Public Property 進度加工() As Byte
            Get
                Return Me._進度加工
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度加工 = value) = False) Then
                    Me._進度加工 = value
                End If
            End Set
        End Property
        <Column(Storage:="_進度進貨", DbType:="TinyInt NOT NULL")> _
        Public Property 進度進貨() As Byte
            Get
                Return Me._進度進貨
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度進貨 = value) = False) Then
                    Me._進度進貨 = value
                End If
            End Set
        End Property
        <Column(Storage:="_進度配件", DbType:="TinyInt NOT NULL")> _
        Public Property 進度配件() As Byte
            Get
                Return Me._進度配件
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度配件 = value) = False) Then
                    Me._進度配件 = value
                End If
            End Set
        End Property
        <Column(Storage:="_印出", DbType:="Bit NOT NULL")> _
        Public Property 印出() As Boolean
            Get
                Return Me._印出
            End Get
            Set(ByVal value As Boolean)
                If ((Me._印出 = value) = False) Then
                    Me._印出 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL with CanBeNull False, like 材料品名 below. Both are expected to hold text rather
        ''' than Nothing.
        ''' </summary>
        <Column(Storage:="_材料料號", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 材料料號() As String
            Get
                Return Me._材料料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._材料料號, value) = False) Then
                    Me._材料料號 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is the text 新檔名S shows for rows whose M1序號 is above 0, so for those rows it
        ''' replaces 新檔名 in any bound display.
        ''' </summary>
        <Column(Storage:="_材料品名", DbType:="NVarChar(60) NOT NULL", CanBeNull:=False)> _
        Public Property 材料品名() As String
            Get
                Return Me._材料品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._材料品名, value) = False) Then
                    Me._材料品名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Stored as a TinyInt code rather than a Bit, so it can hold any value from 0 to 255.
        ''' Unlike the other code bytes, it has no display property here.
        ''' </summary>
        <Column(Storage:="_擱置", DbType:="TinyInt NOT NULL")> _
        Public Property 擱置() As Byte
            Get
                Return Me._擱置
            End Get
            Set(ByVal value As Byte)
                If ((Me._擱置 = value) = False) Then
                    Me._擱置 = value
                End If
            End Set
        End Property
        <Column(Storage:="_配件金額", DbType:="Money NOT NULL")> _
        Public Property 配件金額() As Decimal
            Get
                Return Me._配件金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._配件金額 = value) = False) Then
                    Me._配件金額 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Stored as its own Money column. It is not computed from 金額, 配件金額 or 另計金額 anywhere in
        ''' this class.
        ''' </summary>
        <Column(Storage:="_小計", DbType:="Money NOT NULL")> _
        Public Property 小計() As Decimal
            Get
                Return Me._小計
            End Get
            Set(ByVal value As Decimal)
                If ((Me._小計 = value) = False) Then
                    Me._小計 = value
                End If
            End Set
        End Property
        <Column(Storage:="_D02序號", DbType:="Int NOT NULL")> _
        Public Property D02序號() As Integer
            Get
                Return Me._D02序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D02序號 = value) = False) Then
                    Me._D02序號 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL with CanBeNull False, so rows are expected to carry at least an empty string
        ''' here.
        ''' </summary>
        <Column(Storage:="_指定機台", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 指定機台() As String
            Get
                Return Me._指定機台
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指定機台, value) = False) Then
                    Me._指定機台 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Char(5) is fixed width, so a shorter value comes back space-padded to five characters,
        ''' as with 應付月份.
        ''' </summary>
        <Column(Storage:="_序5碼", DbType:="Char(5)")> _
        Public Property 序5碼() As String
            Get
                Return Me._序5碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._序5碼, value) = False) Then
                    Me._序5碼 = value
                End If
            End Set
        End Property
        <Column(Storage:="_印出加工", DbType:="Bit NOT NULL")> _
        Public Property 印出加工() As Boolean
            Get
                Return Me._印出加工
            End Get
            Set(ByVal value As Boolean)
                If ((Me._印出加工 = value) = False) Then
                    Me._印出加工 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A plain field with no Column attribute, so LINQ to SQL neither loads nor saves it. Every
        ''' object read from the database starts with False, and the choice is lost when the object
        ''' is discarded.
        ''' </summary>
        Dim m_選 As Boolean = False
        ''' <summary>
        ''' Bindable lets a grid bind a check column to 選. The setter assigns without comparing and
        ''' raises no event, so a bound control sees a change made in code only when it reads the
        ''' value again.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_選
            End Get
            Set(ByVal value As Boolean)
                m_選 = value
            End Set
        End Property
        ''' <summary>
        ''' Each S property below is read-only and recomputed on every get from the current field,
        ''' so it reflects a setter change at once but announces nothing. RefreshProperties.Repaint
        ''' asks a designer such as a PropertyGrid to repaint after a change.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 進度進貨S() As String
            Get
                ' Passes the 進度進貨 byte to Data_進度東莞 and returns its result unchanged. The same
                ' helper serves all four 進度 properties, so changing its output affects every one
                ' of them.
                Return Data_進度東莞(Me._進度進貨)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 進度配件S() As String
            Get
                ' Reads the field rather than the property, so it shows whatever LINQ to SQL or
                ' the setter last stored in 進度配件.
                Return Data_進度東莞(Me._進度配件)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 進度加工S() As String
            Get
                ' Same helper and pattern as 進度進貨S, applied to the 進度加工 byte.
                Return Data_進度東莞(Me._進度加工)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 進度出貨S() As String
            Get
                ' The last of the four progress texts. Together they share one lookup, Data_進度東莞,
                ' and differ only in which byte they pass.
                Return Data_進度東莞(Me._進度出貨)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 新檔名S() As String
            Get
                ' For example, a row with M1序號 = 12 shows its 材料品名. A row with M1序號 = 0 or below
                ' shows 新檔名, which may be Nothing because that column is nullable.
                If Me._M1序號 > 0 Then Return Me._材料品名
                Return Me._新檔名
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 結帳方式S() As String
            Get
                ' The byte is cast to the enum and turned into text. Enum.ToString gives the
                ' member name when the value matches a defined member, and otherwise the number as
                ' text: a stored 9 with no matching member displays as "9".
                Return CType(Me._結帳方式, E0_結帳方式).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 發票方式S() As String
            Get
                ' Same conversion as 結帳方式S, using E0_發票方式. Renaming or adding members of that enum
                ' changes what existing stored codes display.
                Return CType(Me._發票方式, E0_發票方式).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 訂單控制S() As String
            Get
                ' Uses EH_訂單控制 for the 訂單控制 byte. The display depends only on that enum, not on
                ' any table lookup.
                Return CType(Me._訂單控制, EH_訂單控制).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 計價控制S() As String
            Get
                ' Same pattern with EH_計價控制. An undefined code shows as its number rather than
                ' failing.
                Return CType(Me._計價控制, EH_計價控制).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 生產方式S() As String
            Get
                ' Shows the 生產方式 byte as an EH_生產方式 name, or as digits when no member matches.
                Return CType(Me._生產方式, EH_生產方式).ToString
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 合版價別S() As String
            Get
                ' The last of the code-to-name properties. Like the others, it depends only on the
                ' 合版價別 field and the EH_合版價別 enum.
                Return CType(Me._合版價別, EH_合版價別).ToString
            End Get
        End Property
    End Class
End Namespace
