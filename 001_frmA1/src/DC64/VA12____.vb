' Maps one row of the East.VA12工單印刷 table to a LINQ to SQL entity. Each mapped column has a
' private backing field, named in its Column attribute's Storage. Each column also has a public
' property whose setter raises PropertyChanging, stores the value, then raises PropertyChanged,
' and skips all three when the new value equals the old one. A DataContext fills the fields
' directly when it reads rows and listens to the events to learn which entities to write back on
' SubmitChanges, while the same PropertyChanged events keep data-bound controls current. The
' read-only properties at the end are not mapped; they pass field values to helpers in Data_東莞,
' Data_Module and Vic.VFunction to build display text.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC64
    ''' <summary>
    ''' No column is marked IsVersion and none sets UpdateCheck, so LINQ to SQL falls back to
    ''' checking every mapped column. An UPDATE or DELETE puts the originally loaded values in its
    ''' WHERE clause, and if another user changed any of them since the load, SubmitChanges raises a
    ''' ChangeConflictException instead of overwriting.
    ''' </summary>
    <Table([Name]:="East.VA12工單印刷")> _
    Public Class VA12工單印刷
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Shared by every instance and every setter, so PropertyChanging always carries this one
        ''' args object with an empty property name and handlers cannot tell which property is about
        ''' to change. Reusing it avoids an allocation per assignment; change tracking only needs to
        ''' know that the entity is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Every field here is named in a Column attribute's Storage. When LINQ to SQL materializes
        ''' a row it writes these fields directly and bypasses the setters, so loading a row raises
        ''' no change events and the freshly read entity starts out unmodified.
        ''' </summary>
        Private _D39序號 As Integer

        Private _工單編號 As String

        Private _工單組別 As Integer

        ''' <summary>
        ''' Fields declared with ? map columns that allow NULL, and Nothing in them is written as
        ''' NULL. The non-nullable fields map NOT NULL columns and hold their type default (0,
        ''' False, or Nothing for strings) on a new instance until assigned.
        ''' </summary>
        Private _D11序號 As Integer?

        Private _D13序號 As Integer

        Private _製程順序 As Integer

        ''' <summary>
        ''' TinyInt columns range from 0 to 255, exactly the range of Byte, so any value these Byte
        ''' fields hold fits its column.
        ''' </summary>
        Private _製程大綱 As Byte

        Private _製程名稱 As String

        Private _發包方式 As Byte

        Private _進度管理 As Boolean

        Private _項目順序 As Integer?

        Private _項目 As String

        Private _計價公式 As Byte

        Private _摘要 As String

        ''' <summary>
        ''' The column is NVarChar(20), not numeric, so this field holds text exactly as assigned;
        ''' nothing in this class parses it or checks that it is a number.
        ''' </summary>
        Private _數量 As String

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _營業稅別 As Byte?

        ''' <summary>
        ''' Decimal(5,2) allows three digits before the point and two after, so the largest storable
        ''' value is 999.99; the setter accepts any Decimal, and the limit is applied only when the
        ''' database receives the value.
        ''' </summary>
        Private _營業稅率 As Decimal?

        Private _帳款幣別 As Byte?

        ''' <summary>
        ''' The column type is Date, which stores no time of day, so a value set with a time
        ''' component comes back from the database at midnight.
        ''' </summary>
        Private _完成日期 As Date?

        Private _完成數量 As Integer

        ''' <summary>
        ''' The Real columns map to Single, a 4-byte float, so a price like 0.1 is held only
        ''' approximately; the amount fields beside them use Decimal for Money instead.
        ''' </summary>
        Private _成本單價1 As Single

        ''' <summary>
        ''' Money columns store four decimal places, so a Decimal with more digits is not read back
        ''' with the same digits after saving.
        ''' </summary>
        Private _成本金額1 As Decimal

        Private _成本單價2 As Single

        Private _成本金額2 As Decimal

        Private _成本單價3 As Single

        Private _成本金額3 As Decimal

        Private _注意事項 As String

        Private _付款備註 As String

        Private _現場注意 As String

        Private _進度 As Byte

        Private _成本單價 As Single

        Private _成本金額 As Decimal

        Private _指送 As String

        Private _已對 As Boolean

        ''' <summary>
        ''' Char(4) is fixed length: the database pads shorter text with trailing spaces, so a value
        ''' saved as "12" is read back as "12  ".
        ''' </summary>
        Private _應付月份 As String

        Private _應付沖銷 As Boolean

        Private _紙張厚薄 As Byte?

        Private _付印規格 As String

        Private _付印尺寸 As String

        ''' <summary>
        ''' SmallMoney keeps four decimal places and only reaches about ±214,748.3647, a far smaller
        ''' range than Decimal allows.
        ''' </summary>
        Private _付印模數 As Decimal

        ''' <summary>
        ''' The Int? fields from here on are Nothing on a new instance and are saved as NULL unless
        ''' assigned.
        ''' </summary>
        Private _計價基數 As Integer?

        Private _基本量 As Integer?

        Private _印刷名稱 As String

        Private _印刷方式 As Byte?

        Private _計價色數 As Decimal?

        Private _印刷正數 As Integer?

        Private _印刷校車 As Integer?

        Private _加工放損 As Integer?

        Private _前版數 As Integer?

        Private _後版數 As Integer?

        Private _磅數 As String

        Private _紙別名稱 As String

        Private _來紙尺寸 As String

        Private _裁切開數 As Integer?

        Private _張數 As Integer?

        ''' <summary>
        ''' These Boolean? fields have three states, and Nothing in them maps to NULL in the Bit
        ''' column rather than to False.
        ''' </summary>
        Private _版到 As Boolean?

        Private _已裁 As Boolean?

        Private _反印 As Boolean?

        Private _刀模編號 As String

        Private _印刷版號 As String

        Private _不列帳 As Boolean

        Private _高图 As String

        Private _低图 As String

        Private _D47序號 As Integer

        Private _材料客供 As Boolean

        Private _UV As Boolean?

        Private _X42序號B As Integer?

        Private _ID As Integer?

        Private _X42序號 As Integer?

        Private _IDA As Integer?

        Private _旗標採購 As Boolean

        Private _旗標排程 As Boolean

        ''' <summary>
        ''' LINQ to SQL creates instances through this parameterless constructor when it reads rows,
        ''' then fills the backing fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' D39序號 alone is the primary key and is not marked IsDbGenerated, so the caller must give
        ''' a new entity its key before inserting it; two new instances left at the default 0 share
        ''' one identity. LINQ to SQL uses this key to find cached entities and does not allow the
        ''' key of an attached entity to change.
        ''' </summary>
        <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property D39序號 As Integer
            Get
                Return Me._D39序號
            End Get
            Set
                ' Every value-type setter follows this pattern: compare with the stored value and
                ' do nothing when equal. Assigning the current value again therefore raises no
                ' events, and neither the change tracker nor any binding hears of a change.
                If ((Me._D39序號 = value)  _
                            = false) Then
                    ' PropertyChanging must fire before the field is written, because LINQ to SQL
                    ' copies the entity's original values when it hears this event. A copy taken
                    ' after the assignment would already hold the new value, and the change would
                    ' go unnoticed.
                    Me.SendPropertyChanging
                    Me._D39序號 = value
                    ' The string literal must match the property name exactly. Bindings look the
                    ' property up by this name, so a mismatch after a rename leaves bound controls
                    ' stale without any error.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull false tells LINQ to SQL the column never holds NULL, yet the setter below
        ''' still accepts Nothing. VarChar(12) likewise limits length only in the database, since
        ''' nothing here checks the string's length.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 工單編號 As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' String.Equals compares ordinally and handles Nothing on either side: Nothing
                ' against Nothing is equal, but Nothing against "" is not, so replacing Nothing
                ' with "" raises both events. Letter case counts, so changing "a" to "A" is a
                ' change.
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別 As Integer
            Get
                Return Me._工單組別
            End Get
            Set
                If ((Me._工單組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <Column(Storage:="_D11序號", DbType:="Int")> _
        Public Property D11序號 As Integer?
            Get
                Return Me._D11序號
            End Get
            Set
                ' Nullable Equals treats two empty values as equal and otherwise compares the
                ' underlying values. So Nothing to Nothing raises nothing, while 5 to Nothing or
                ' Nothing to 5 is a change.
                If (Me._D11序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <Column(Storage:="_D13序號", DbType:="Int NOT NULL")> _
        Public Property D13序號 As Integer
            Get
                Return Me._D13序號
            End Get
            Set
                If ((Me._D13序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property

        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")> _
        Public Property 製程順序 As Integer
            Get
                Return Me._製程順序
            End Get
            Set
                If ((Me._製程順序 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱 As Byte
            Get
                Return Me._製程大綱
            End Get
            Set
                If ((Me._製程大綱 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar holds Unicode text, and its length counts characters, here at most 8. The
        ''' VarChar columns such as 工單編號 store non-Unicode text, where characters outside the
        ''' database code page may not be kept.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱 As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發包方式 As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")> _
        Public Property 進度管理 As Boolean
            Get
                Return Me._進度管理
            End Get
            Set
                If ((Me._進度管理 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        <Column(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序 As Integer?
            Get
                Return Me._項目順序
            End Get
            Set
                If (Me._項目順序.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Columns with neither NOT NULL nor CanBeNull false accept NULL, so Nothing in string
        ''' fields like this one is saved as NULL rather than as an empty string.
        ''' </summary>
        <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目 As String
            Get
                Return Me._項目
            End Get
            Set
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
        Public Property 計價公式 As Byte
            Get
                Return Me._計價公式
            End Get
            Set
                If ((Me._計價公式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        <Column(Storage:="_摘要", DbType:="NVarChar(160)")> _
        Public Property 摘要 As String
            Get
                Return Me._摘要
            End Get
            Set
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量 As String
            Get
                Return Me._數量
            End Get
            Set
                If (String.Equals(Me._數量, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號 As String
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

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱 As String
            Get
                Return Me._廠商簡稱
            End Get
            Set
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Byte lets this TinyInt column stay NULL; reading it gives Nothing, which is
        ''' distinct from 0.
        ''' </summary>
        <Column(Storage:="_營業稅別", DbType:="TinyInt")> _
        Public Property 營業稅別 As Byte?
            Get
                Return Me._營業稅別
            End Get
            Set
                If (Me._營業稅別.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2)")> _
        Public Property 營業稅率 As Decimal?
            Get
                Return Me._營業稅率
            End Get
            Set
                If (Me._營業稅率.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt")> _
        Public Property 帳款幣別 As Byte?
            Get
                Return Me._帳款幣別
            End Get
            Set
                If (Me._帳款幣別.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Column(Storage:="_完成日期", DbType:="Date")> _
        Public Property 完成日期 As Date?
            Get
                Return Me._完成日期
            End Get
            Set
                ' Date? equality compares the full DateTime, time of day included. Moving only the
                ' time therefore raises events, even though the Date column will not keep that
                ' difference.
                If (Me._完成日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
        Public Property 完成數量 As Integer
            Get
                Return Me._完成數量
            End Get
            Set
                If ((Me._完成數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價1", DbType:="Real NOT NULL")> _
        Public Property 成本單價1 As Single
            Get
                Return Me._成本單價1
            End Get
            Set
                ' Singles are compared with =, which is exact. NaN never equals itself, so
                ' assigning NaN raises both events every time, while 0.0 and -0.0 count as equal
                ' and raise nothing.
                If ((Me._成本單價1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> _
        Public Property 成本金額1 As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set
                ' Decimal.Compare compares numeric value, not scale. With the field at 1.0 and
                ' value 1.00 the result is 0, so nothing fires and the field keeps 1.0; only a
                ' different amount is stored.
                If (Decimal.Compare(Me._成本金額1, value) <> 0) Then
                    Me.SendPropertyChanging
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價2", DbType:="Real NOT NULL")> _
        Public Property 成本單價2 As Single
            Get
                Return Me._成本單價2
            End Get
            Set
                If ((Me._成本單價2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> _
        Public Property 成本金額2 As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set
                If (Decimal.Compare(Me._成本金額2, value) <> 0) Then
                    Me.SendPropertyChanging
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價3", DbType:="Real NOT NULL")> _
        Public Property 成本單價3 As Single
            Get
                Return Me._成本單價3
            End Get
            Set
                If ((Me._成本單價3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> _
        Public Property 成本金額3 As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set
                If (Decimal.Compare(Me._成本金額3, value) <> 0) Then
                    Me.SendPropertyChanging
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        <Column(Storage:="_注意事項", DbType:="NVarChar(200)")> _
        Public Property 注意事項 As String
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

        <Column(Storage:="_付款備註", DbType:="NVarChar(100)")> _
        Public Property 付款備註 As String
            Get
                Return Me._付款備註
            End Get
            Set
                If (String.Equals(Me._付款備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        <Column(Storage:="_現場注意", DbType:="NVarChar(100)")> _
        Public Property 現場注意 As String
            Get
                Return Me._現場注意
            End Get
            Set
                If (String.Equals(Me._現場注意, value) = false) Then
                    Me.SendPropertyChanging
                    Me._現場注意 = value
                    Me.SendPropertyChanged("現場注意")
                End If
            End Set
        End Property

        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度 As Byte
            Get
                Return Me._進度
            End Get
            Set
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
        Public Property 成本單價 As Single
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

        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")> _
        Public Property 成本金額 As Decimal
            Get
                Return Me._成本金額
            End Get
            Set
                If (Decimal.Compare(Me._成本金額, value) <> 0) Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        <Column(Storage:="_指送", DbType:="NVarChar(30)")> _
        Public Property 指送 As String
            Get
                Return Me._指送
            End Get
            Set
                If (String.Equals(Me._指送, value) = false) Then
                    Me.SendPropertyChanging
                    Me._指送 = value
                    Me.SendPropertyChanged("指送")
                End If
            End Set
        End Property

        <Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
        Public Property 已對 As Boolean
            Get
                Return Me._已對
            End Get
            Set
                If ((Me._已對 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份 As String
            Get
                Return Me._應付月份
            End Get
            Set
                ' Because of the Char(4) padding, a loaded "12  " compared here with "12" is
                ' unequal. Assigning the unpadded text therefore raises both events, even though
                ' the saved value ends up the same.
                If (String.Equals(Me._應付月份, value) = false) Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> _
        Public Property 應付沖銷 As Boolean
            Get
                Return Me._應付沖銷
            End Get
            Set
                If ((Me._應付沖銷 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

        <Column(Storage:="_紙張厚薄", DbType:="TinyInt")> _
        Public Property 紙張厚薄 As Byte?
            Get
                Return Me._紙張厚薄
            End Get
            Set
                If (Me._紙張厚薄.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If
            End Set
        End Property

        <Column(Storage:="_付印規格", DbType:="NVarChar(14)")> _
        Public Property 付印規格 As String
            Get
                Return Me._付印規格
            End Get
            Set
                If (String.Equals(Me._付印規格, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
        Public Property 付印尺寸 As String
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

        <Column(Storage:="_付印模數", DbType:="SmallMoney NOT NULL")> _
        Public Property 付印模數 As Decimal
            Get
                Return Me._付印模數
            End Get
            Set
                ' Same value comparison as for the Money amounts. SmallMoney keeps four decimal
                ' places, so a Decimal with more digits differs from what is read back after
                ' saving.
                If (Decimal.Compare(Me._付印模數, value) <> 0) Then
                    Me.SendPropertyChanging
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        <Column(Storage:="_計價基數", DbType:="Int")> _
        Public Property 計價基數 As Integer?
            Get
                Return Me._計價基數
            End Get
            Set
                If (Me._計價基數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        <Column(Storage:="_基本量", DbType:="Int")> _
        Public Property 基本量 As Integer?
            Get
                Return Me._基本量
            End Get
            Set
                If (Me._基本量.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷名稱", DbType:="NVarChar(8)")> _
        Public Property 印刷名稱 As String
            Get
                Return Me._印刷名稱
            End Get
            Set
                If (String.Equals(Me._印刷名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷方式", DbType:="TinyInt")> _
        Public Property 印刷方式 As Byte?
            Get
                Return Me._印刷方式
            End Get
            Set
                If (Me._印刷方式.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property

        <Column(Storage:="_計價色數", DbType:="SmallMoney")> _
        Public Property 計價色數 As Decimal?
            Get
                Return Me._計價色數
            End Get
            Set
                ' Equals on Decimal? compares by value, so 2.0 and 2.00 are equal here too;
                ' Nothing equals only Nothing.
                If (Me._計價色數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._計價色數 = value
                    Me.SendPropertyChanged("計價色數")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷正數", DbType:="Int")> _
        Public Property 印刷正數 As Integer?
            Get
                Return Me._印刷正數
            End Get
            Set
                If (Me._印刷正數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷正數 = value
                    Me.SendPropertyChanged("印刷正數")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷校車", DbType:="Int")> _
        Public Property 印刷校車 As Integer?
            Get
                Return Me._印刷校車
            End Get
            Set
                If (Me._印刷校車.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷校車 = value
                    Me.SendPropertyChanged("印刷校車")
                End If
            End Set
        End Property

        <Column(Storage:="_加工放損", DbType:="Int")> _
        Public Property 加工放損 As Integer?
            Get
                Return Me._加工放損
            End Get
            Set
                If (Me._加工放損.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._加工放損 = value
                    Me.SendPropertyChanged("加工放損")
                End If
            End Set
        End Property

        <Column(Storage:="_前版數", DbType:="Int")> _
        Public Property 前版數 As Integer?
            Get
                Return Me._前版數
            End Get
            Set
                If (Me._前版數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property

        <Column(Storage:="_後版數", DbType:="Int")> _
        Public Property 後版數 As Integer?
            Get
                Return Me._後版數
            End Get
            Set
                If (Me._後版數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property

        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數 As String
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

        <Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
        Public Property 紙別名稱 As String
            Get
                Return Me._紙別名稱
            End Get
            Set
                If (String.Equals(Me._紙別名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> _
        Public Property 來紙尺寸 As String
            Get
                Return Me._來紙尺寸
            End Get
            Set
                If (String.Equals(Me._來紙尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        <Column(Storage:="_裁切開數", DbType:="Int")> _
        Public Property 裁切開數 As Integer?
            Get
                Return Me._裁切開數
            End Get
            Set
                If (Me._裁切開數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property

        <Column(Storage:="_張數", DbType:="Int")> _
        Public Property 張數 As Integer?
            Get
                Return Me._張數
            End Get
            Set
                If (Me._張數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        <Column(Storage:="_版到", DbType:="Bit")> _
        Public Property 版到 As Boolean?
            Get
                Return Me._版到
            End Get
            Set
                ' Nothing maps to NULL in the Bit column and is distinct from False, so moving
                ' from Nothing to False raises both events.
                If (Me._版到.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property

        <Column(Storage:="_已裁", DbType:="Bit")> _
        Public Property 已裁 As Boolean?
            Get
                Return Me._已裁
            End Get
            Set
                If (Me._已裁.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._已裁 = value
                    Me.SendPropertyChanged("已裁")
                End If
            End Set
        End Property

        <Column(Storage:="_反印", DbType:="Bit")> _
        Public Property 反印 As Boolean?
            Get
                Return Me._反印
            End Get
            Set
                If (Me._反印.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._反印 = value
                    Me.SendPropertyChanged("反印")
                End If
            End Set
        End Property

        <Column(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
        Public Property 刀模編號 As String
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

        <Column(Storage:="_印刷版號", DbType:="NVarChar(30)")> _
        Public Property 印刷版號 As String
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

        <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
        Public Property 不列帳 As Boolean
            Get
                Return Me._不列帳
            End Get
            Set
                ' Plain Boolean for a Bit NOT NULL column: a new instance starts False, and the
                ' column never receives NULL.
                If ((Me._不列帳 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._不列帳 = value
                    Me.SendPropertyChanged("不列帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(2) holds at most two characters. A longer string passes this setter unchanged
        ''' and is rejected only when the database receives it.
        ''' </summary>
        <Column(Storage:="_高图", DbType:="NVarChar(2)")> _
        Public Property 高图 As String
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

        <Column(Storage:="_低图", DbType:="NVarChar(2)")> _
        Public Property 低图 As String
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

        <Column(Storage:="_D47序號", DbType:="Int NOT NULL")> _
        Public Property D47序號 As Integer
            Get
                Return Me._D47序號
            End Get
            Set
                If ((Me._D47序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property

        <Column(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
        Public Property 材料客供 As Boolean
            Get
                Return Me._材料客供
            End Get
            Set
                If ((Me._材料客供 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._材料客供 = value
                    Me.SendPropertyChanged("材料客供")
                End If
            End Set
        End Property

        <Column(Storage:="_UV", DbType:="Bit")> _
        Public Property UV As Boolean?
            Get
                Return Me._UV
            End Get
            Set
                If (Me._UV.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._UV = value
                    Me.SendPropertyChanged("UV")
                End If
            End Set
        End Property

        <Column(Storage:="_X42序號B", DbType:="Int")> _
        Public Property X42序號B As Integer?
            Get
                Return Me._X42序號B
            End Get
            Set
                If (Me._X42序號B.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ID is a nullable ordinary column, not the key; the key is D39序號.
        ''' </summary>
        <Column(Storage:="_ID", DbType:="Int")> _
        Public Property ID As Integer?
            Get
                Return Me._ID
            End Get
            Set
                If (Me._ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        <Column(Storage:="_X42序號", DbType:="Int")> _
        Public Property X42序號 As Integer?
            Get
                Return Me._X42序號
            End Get
            Set
                If (Me._X42序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <Column(Storage:="_IDA", DbType:="Int")> _
        Public Property IDA As Integer?
            Get
                Return Me._IDA
            End Get
            Set
                If (Me._IDA.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._IDA = value
                    Me.SendPropertyChanged("IDA")
                End If
            End Set
        End Property

        <Column(Storage:="_旗標採購", DbType:="Bit NOT NULL")> _
        Public Property 旗標採購 As Boolean
            Get
                Return Me._旗標採購
            End Get
            Set
                If ((Me._旗標採購 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._旗標採購 = value
                    Me.SendPropertyChanged("旗標採購")
                End If
            End Set
        End Property

        <Column(Storage:="_旗標排程", DbType:="Bit NOT NULL")> _
        Public Property 旗標排程 As Boolean
            Get
                Return Me._旗標排程
            End Get
            Set
                If ((Me._旗標排程 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._旗標排程 = value
                    Me.SendPropertyChanged("旗標排程")
                End If
            End Set
        End Property

        ''' <summary>
        ''' LINQ to SQL subscribes to this event on attached entities to learn which ones are about
        ''' to be modified.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after each stored change with that property's name, so bound controls can refresh
        ''' just that property.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a derived class can run code before each change. The setters call it
        ''' without arguments, so an override cannot tell which property is changing.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' The event's hidden backing field PropertyChangingEvent is Nothing while no handler
            ' is attached, for example before the entity is attached to a DataContext, and nothing
            ' is raised then.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Unlike the changing side, this takes the property name from each setter's literal and
        ''' passes it on to handlers.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new args object is built on every call because each one carries a different
                ' property name.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

        ''' <summary>
        ''' The following properties have no Column attribute, so LINQ to SQL neither reads nor
        ''' writes them, and each is recomputed on every get. Bindable marks them for data binding,
        ''' and RefreshProperties.Repaint asks a property grid to repaint when they change. None of
        ''' the setters here raise PropertyChanged under their names, so a binding sees a new value
        ''' only when it reads the property again.
        ''' </summary>
        <Bindable(true), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號 As String
            Get
                ' Reads the backing field, not the property, so getting this value raises no
                ' events; the text depends wholly on Data_東莞.Data_東莞_廠商代號_X.
                Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        <Bindable(true), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 廠商 As String
            Get
                ' Both the code field and the short-name field go to the helper, so changing
                ' either stored column changes what it receives.
                Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(true)> _
        Public ReadOnly Property 注意事項S As String
            Get
                ' The raw 注意事項 field is passed unchanged, Nothing included; any handling of
                ' Nothing is left to the helper.
                Return Data_東莞.Data_東莞_印刷顏色(Me._注意事項)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(true)> _
        Public ReadOnly Property 顏色加現場注意 As String
            Get
                ' Joins the two results with a single space that is always present. If the calls
                ' return "A" and "", the text is "A "; if both return "", it is a lone space.
                Return ((Vic.VFunction.IsNull(Me._注意事項, "") + " ") _
                            + Vic.VFunction.IsNull(Me._現場注意, ""))
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(true)> _
        Public ReadOnly Property 進度S As String
            Get
                ' The Byte field is passed directly, so the helper alone decides what text each
                ' stored progress value shows.
                Return Data_Module.Data_進度(Me._進度)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(true)> _
        Public ReadOnly Property 反印S As String
            Get
                ' _紙張厚薄 is unwrapped with .Value, so this getter throws InvalidOperationException
                ' whenever that field is Nothing, as on a new instance or a row where the column
                ' is NULL. _反印 is passed still nullable, and _不列帳 as a plain Boolean. A binding
                ' that reads this property needs 紙張厚薄 set first.
                Return Data_東莞.Data_東莞_印_看(Me._紙張厚薄.Value, Me._反印, Me._不列帳)
            End Get
        End Property
    End Class

End Namespace
