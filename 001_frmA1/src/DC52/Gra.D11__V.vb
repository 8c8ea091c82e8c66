' Maps one row of the Gra.D11訂單V table to an object through LINQ to SQL, and adds read-only text
' properties built from that row for data-bound display. Each mapped property wraps a private
' field named in its Column Storage setting, so the DataContext fills the fields directly when it
' loads a row. Code that sets a property goes through a setter that compares the old and new
' values, raises PropertyChanging, assigns the value, then raises PropertyChanged with the
' property's name. The display properties read those same private fields, so their text always
' reflects the current field values. The unmapped 選 flag keeps per-object selection state that is
' never sent to the database.
Imports System.ComponentModel
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC52
''' <summary>
''' The Table attribute binds this class to Gra.D11訂單V, and every Column below is matched to a
''' database column by property name. A query against this table yields one D11訂單V per row, with
''' identity taken from the single key column D11序號.
''' </summary>
<Table(Name:="Gra.D11訂單V")> _
Public Class D11訂單V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared PropertyChangingEventArgs with an empty name serves every PropertyChanging
    ''' event from every instance, so no per-call allocation is needed; handlers cannot tell which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' D11序號 is the only IsPrimaryKey column, so LINQ to SQL uses it to track identity and to build
    ''' the WHERE clause of updates and deletes. Code128 and Code128數字 also derive their text from
    ''' it.
    ''' </summary>
    <Column(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            ' Because of this equality check, assigning the current value raises no events, and
            ' the DataContext does not mark the row as changed.
            If Not ((Me._D11序號 = value)) Then
                ' PropertyChanging must be raised before the field changes, because a tracking
                ' DataContext handles it to record the row's original values. If the two calls
                ' were swapped, that record would already hold the new value.
                Me.SendPropertyChanging()
                Me._D11序號 = value
                ' The name passed here must match the property name exactly, because bound
                ' controls look up the changed property by this string.
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Storage setting in the attribute names this field, so rows loaded from the database
    ''' write here directly without running the setter or raising events.
    ''' </summary>
    Private _D11序號 As Integer
    ''' <summary>
    ''' Char(5) is a fixed-length column, so SQL Server returns stored values padded with trailing
    ''' spaces up to 5 characters. Code that compares this value to an unpadded string with
    ''' String.Equals will find them unequal.
    ''' </summary>
    <Column(Storage:="_序5碼", DbType:="Char(5)")> _
    Public Property 序5碼() As String
        Get
            Return Me._序5碼
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively, so changing only the letter case raises events. Replacing Nothing
            ' with "" also counts as a change.
            If Not String.Equals(Me._序5碼, value) Then
                Me.SendPropertyChanging()
                Me._序5碼 = value
                Me.SendPropertyChanged("序5碼")
            End If
        End Set
    End Property
    Private _序5碼 As String
    ''' <summary>
    ''' The column is NOT NULL and CanBeNull is False, so a new object needs a value here before it
    ''' is inserted. 客戶審稿S places this value first in its text.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._客戶代號, value) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    Private _客戶代號 As String
    ''' <summary>
    ''' The setter accepts a string of any length, and only the NVarChar(12) column enforces the
    ''' 12-character limit. 客戶審稿S shows this value after the customer code.
    ''' </summary>
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._客戶簡稱, value) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    Private _客戶簡稱 As String
    ''' <summary>
    ''' VarChar is a non-Unicode column, unlike the NVarChar columns around it. Characters outside
    ''' the database code page may not be stored as entered.
    ''' </summary>
    <Column(Storage:="_訂單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._訂單號碼, value) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property
    Private _訂單號碼 As String
    <Column(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._接洽人員, value) Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property
    Private _接洽人員 As String
    <Column(Storage:="_原檔名", DbType:="NVarChar(250)")> _
    Public Property 原檔名() As String
        Get
            Return Me._原檔名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._原檔名, value) Then
                Me.SendPropertyChanging()
                Me._原檔名 = value
                Me.SendPropertyChanged("原檔名")
            End If
        End Set
    End Property
    Private _原檔名 As String
    ''' <summary>
    ''' 新檔名 is what 新檔名S returns whenever M1序號 is zero or negative.
    ''' </summary>
    <Column(Storage:="_新檔名", DbType:="NVarChar(250)")> _
    Public Property 新檔名() As String
        Get
            Return Me._新檔名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._新檔名, value) Then
                Me.SendPropertyChanging()
                Me._新檔名 = value
                Me.SendPropertyChanged("新檔名")
            End If
        End Set
    End Property
    Private _新檔名 As String
    ''' <summary>
    ''' An Int NOT NULL column is mapped to a non-nullable Integer, so a freshly constructed object
    ''' holds 0 here. That 0 is what gets inserted unless the property is set.
    ''' </summary>
    <Column(Storage:="_入單來源", DbType:="Int NOT NULL")> _
    Public Property 入單來源() As Integer
        Get
            Return Me._入單來源
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._入單來源 = value)) Then
                Me.SendPropertyChanging()
                Me._入單來源 = value
                Me.SendPropertyChanged("入單來源")
            End If
        End Set
    End Property
    Private _入單來源 As Integer
    ''' <summary>
    ''' This number and 服務姓名 are stored independently, and no code here keeps them consistent.
    ''' Setting one never updates the other.
    ''' </summary>
    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._服務業務 = value)) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property
    Private _服務業務 As Integer
    <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._服務姓名, value) Then
                Me.SendPropertyChanging()
                Me._服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property
    Private _服務姓名 As String
    <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> _
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._助理業務 = value)) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property
    Private _助理業務 As Integer
    <Column(Storage:="_助理姓名", DbType:="NVarChar(12)")> _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._助理姓名, value) Then
                Me.SendPropertyChanging()
                Me._助理姓名 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property
    Private _助理姓名 As String
    ''' <summary>
    ''' TinyInt maps to Byte, so this value is limited to 0 through 255. 訂單類別 has no display
    ''' property in this class.
    ''' </summary>
    <Column(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")> _
    Public Property 訂單類別() As Byte
        Get
            Return Me._訂單類別
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._訂單類別 = value)) Then
                Me.SendPropertyChanging()
                Me._訂單類別 = value
                Me.SendPropertyChanged("訂單類別")
            End If
        End Set
    End Property
    Private _訂單類別 As Byte
    ''' <summary>
    ''' SQL Server DateTime cannot store dates before 1753, but an unset Date field holds
    ''' Date.MinValue (year 1). A new row therefore needs this property set before insert. 各種日期S
    ''' prints it as "訂日".
    ''' </summary>
    <Column(Storage:="_訂單日期", DbType:="DateTime NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            ' Date inequality compares ticks only, ignoring DateTimeKind. Assigning the same
            ' moment with a different Kind raises no events and keeps the old Kind.
            If (Me._訂單日期 <> value) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property
    Private _訂單日期 As Date
    <Column(Storage:="_價格序號", DbType:="Int NOT NULL")> _
    Public Property 價格序號() As Integer
        Get
            Return Me._價格序號
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._價格序號 = value)) Then
                Me.SendPropertyChanging()
                Me._價格序號 = value
                Me.SendPropertyChanged("價格序號")
            End If
        End Set
    End Property
    Private _價格序號 As Integer
    ''' <summary>
    ''' Together with 等級名稱, this value is concatenated by 等級S with one space between them.
    ''' </summary>
    <Column(Storage:="_等級代碼", DbType:="NVarChar(4)")> _
    Public Property 等級代碼() As String
        Get
            Return Me._等級代碼
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._等級代碼, value) Then
                Me.SendPropertyChanging()
                Me._等級代碼 = value
                Me.SendPropertyChanged("等級代碼")
            End If
        End Set
    End Property
    Private _等級代碼 As String
    <Column(Storage:="_等級名稱", DbType:="NVarChar(8)")> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._等級名稱, value) Then
                Me.SendPropertyChanging()
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property
    Private _等級名稱 As String
    ''' <summary>
    ''' 稅別 has no display property here, unlike the enum-backed Byte columns further down.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As Byte
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._稅別 = value)) Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property
    Private _稅別 As Byte
    ''' <summary>
    ''' 發票方式S converts this Byte to E0_發票方式 for display.
    ''' </summary>
    <Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發票方式() As Byte
        Get
            Return Me._發票方式
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._發票方式 = value)) Then
                Me.SendPropertyChanging()
                Me._發票方式 = value
                Me.SendPropertyChanged("發票方式")
            End If
        End Set
    End Property
    Private _發票方式 As Byte
    ''' <summary>
    ''' 結帳方式S converts this Byte to E0_結帳方式 for display.
    ''' </summary>
    <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._結帳方式 = value)) Then
                Me.SendPropertyChanging()
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property
    Private _結帳方式 As Byte
    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._支付方式, value) Then
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property
    Private _支付方式 As String
    <Column(Storage:="_品名", DbType:="NVarChar(200)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._品名, value) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property
    Private _品名 As String
    <Column(Storage:="_摘要", DbType:="NVarChar(200)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._摘要, value) Then
                Me.SendPropertyChanging()
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    Private _摘要 As String
    <Column(Storage:="_說明", DbType:="NVarChar(200)")> _
    Public Property 說明() As String
        Get
            Return Me._說明
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._說明, value) Then
                Me.SendPropertyChanging()
                Me._說明 = value
                Me.SendPropertyChanged("說明")
            End If
        End Set
    End Property
    Private _說明 As String
    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._備註, value) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    Private _備註 As String
    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._單位, value) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    Private _單位 As String
    ''' <summary>
    ''' SQL Server Money keeps four decimal places, so the "0.####" format used by the display
    ''' properties shows every stored digit.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            ' Decimal inequality compares numeric value, not scale, so assigning 5.00 over 5.0
            ' raises nothing and keeps the stored 5.0. The display format drops the trailing zeros
            ' in both cases.
            If (Me._單價 <> value) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property
    Private _單價 As Decimal
    ''' <summary>
    ''' 尺寸款數S prints this value as "數量" with up to four decimals; for example, 12.5000 is shown as
    ''' "12.5".
    ''' </summary>
    <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If (Me._數量 <> value) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property
    Private _數量 As Decimal
    <Column(Storage:="_模數", DbType:="Money NOT NULL")> _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set(ByVal value As Decimal)
            If (Me._模數 <> value) Then
                Me.SendPropertyChanging()
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property
    Private _模數 As Decimal
    ''' <summary>
    ''' Despite being a Money column, this value is what 尺寸款數S labels "款數", formatted the same way
    ''' as 數量.
    ''' </summary>
    <Column(Storage:="_組數", DbType:="Money NOT NULL")> _
    Public Property 組數() As Decimal
        Get
            Return Me._組數
        End Get
        Set(ByVal value As Decimal)
            If (Me._組數 <> value) Then
                Me.SendPropertyChanging()
                Me._組數 = value
                Me.SendPropertyChanged("組數")
            End If
        End Set
    End Property
    Private _組數 As Decimal
    <Column(Storage:="_總價", DbType:="Money NOT NULL")> _
    Public Property 總價() As Decimal
        Get
            Return Me._總價
        End Get
        Set(ByVal value As Decimal)
            If (Me._總價 <> value) Then
                Me.SendPropertyChanging()
                Me._總價 = value
                Me.SendPropertyChanged("總價")
            End If
        End Set
    End Property
    Private _總價 As Decimal
    ''' <summary>
    ''' 金額進度S adds 另計金額 to this value for its "印刷" figure.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._金額 <> value) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    Private _金額 As Decimal
    ''' <summary>
    ''' 各種日期S prints this value as "預交", using the same format and "星期" removal as 訂單日期.
    ''' </summary>
    <Column(Storage:="_預交日期", DbType:="DateTime NOT NULL")> _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date)
            If (Me._預交日期 <> value) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property
    Private _預交日期 As Date
    ''' <summary>
    ''' When True, 各種日期S puts "(早) " in front of 送貨方式 in its "出貨" line, unless 擱置 overrides that
    ''' line.
    ''' </summary>
    <Column(Storage:="_早班車", DbType:="Bit NOT NULL")> _
    Public Property 早班車() As Boolean
        Get
            Return Me._早班車
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._早班車 = value)) Then
                Me.SendPropertyChanging()
                Me._早班車 = value
                Me.SendPropertyChanged("早班車")
            End If
        End Set
    End Property
    Private _早班車 As Boolean
    ''' <summary>
    ''' 訂單控制S converts this Byte to EH_訂單控制 for display.
    ''' </summary>
    <Column(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")> _
    Public Property 訂單控制() As Byte
        Get
            Return Me._訂單控制
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._訂單控制 = value)) Then
                Me.SendPropertyChanging()
                Me._訂單控制 = value
                Me.SendPropertyChanged("訂單控制")
            End If
        End Set
    End Property
    Private _訂單控制 As Byte
    ''' <summary>
    ''' The column is NOT NULL, yet 各種日期S still passes this value through Vic.VFunction.IsNull
    ''' before using it. A new, unsaved object can still hold Nothing here.
    ''' </summary>
    <Column(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 送貨方式() As String
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._送貨方式, value) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property
    Private _送貨方式 As String
    <Column(Storage:="_X12序號", DbType:="Int NOT NULL")> _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._X12序號 = value)) Then
                Me.SendPropertyChanging()
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property
    Private _X12序號 As Integer
    <Column(Storage:="_送貨簡稱", DbType:="NVarChar(12)")> _
    Public Property 送貨簡稱() As String
        Get
            Return Me._送貨簡稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._送貨簡稱, value) Then
                Me.SendPropertyChanging()
                Me._送貨簡稱 = value
                Me.SendPropertyChanged("送貨簡稱")
            End If
        End Set
    End Property
    Private _送貨簡稱 As String
    <Column(Storage:="_XL2序號", DbType:="Int NOT NULL")> _
    Public Property XL2序號() As Integer
        Get
            Return Me._XL2序號
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._XL2序號 = value)) Then
                Me.SendPropertyChanging()
                Me._XL2序號 = value
                Me.SendPropertyChanged("XL2序號")
            End If
        End Set
    End Property
    Private _XL2序號 As Integer
    <Column(Storage:="_貨運公司", DbType:="NVarChar(50)")> _
    Public Property 貨運公司() As String
        Get
            Return Me._貨運公司
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._貨運公司, value) Then
                Me.SendPropertyChanging()
                Me._貨運公司 = value
                Me.SendPropertyChanged("貨運公司")
            End If
        End Set
    End Property
    Private _貨運公司 As String
    <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
    Public Property 不列帳() As Boolean
        Get
            Return Me._不列帳
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._不列帳 = value)) Then
                Me.SendPropertyChanging()
                Me._不列帳 = value
                Me.SendPropertyChanged("不列帳")
            End If
        End Set
    End Property
    Private _不列帳 As Boolean
    <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
    Public Property 不印單價() As Boolean
        Get
            Return Me._不印單價
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._不印單價 = value)) Then
                Me.SendPropertyChanging()
                Me._不印單價 = value
                Me.SendPropertyChanged("不印單價")
            End If
        End Set
    End Property
    Private _不印單價 As Boolean
    <Column(Storage:="_審稿人員", DbType:="Int NOT NULL")> _
    Public Property 審稿人員() As Integer
        Get
            Return Me._審稿人員
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._審稿人員 = value)) Then
                Me.SendPropertyChanging()
                Me._審稿人員 = value
                Me.SendPropertyChanged("審稿人員")
            End If
        End Set
    End Property
    Private _審稿人員 As Integer
    ''' <summary>
    ''' 客戶審稿S prints this name on its second line.
    ''' </summary>
    <Column(Storage:="_審稿姓名", DbType:="NVarChar(12)")> _
    Public Property 審稿姓名() As String
        Get
            Return Me._審稿姓名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._審稿姓名, value) Then
                Me.SendPropertyChanging()
                Me._審稿姓名 = value
                Me.SendPropertyChanged("審稿姓名")
            End If
        End Set
    End Property
    Private _審稿姓名 As String
    <Column(Storage:="_PP序號", DbType:="Int NOT NULL")> _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._PP序號 = value)) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property
    Private _PP序號 As Integer
    ''' <summary>
    ''' 尺寸款數S chooses its first line from this value: "無尺寸" when the IsNull result is empty, and the
    ''' size text otherwise.
    ''' </summary>
    <Column(Storage:="_尺寸", DbType:="NVarChar(18)")> _
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._尺寸, value) Then
                Me.SendPropertyChanging()
                Me._尺寸 = value
                Me.SendPropertyChanged("尺寸")
            End If
        End Set
    End Property
    Private _尺寸 As String
    <Column(Storage:="_才數", DbType:="Int NOT NULL")> _
    Public Property 才數() As Integer
        Get
            Return Me._才數
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._才數 = value)) Then
                Me.SendPropertyChanging()
                Me._才數 = value
                Me.SendPropertyChanged("才數")
            End If
        End Set
    End Property
    Private _才數 As Integer
    ''' <summary>
    ''' 新檔名S tests this value: any value above 0 makes it return 材料品名 instead of 新檔名.
    ''' </summary>
    <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._M1序號 = value)) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    Private _M1序號 As Integer
    ''' <summary>
    ''' When True, 客戶審稿S ends with " (急)".
    ''' </summary>
    <Column(Storage:="_急件", DbType:="Bit NOT NULL")> _
    Public Property 急件() As Boolean
        Get
            Return Me._急件
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._急件 = value)) Then
                Me.SendPropertyChanging()
                Me._急件 = value
                Me.SendPropertyChanged("急件")
            End If
        End Set
    End Property
    Private _急件 As Boolean
    ''' <summary>
    ''' 計價控制S converts this Byte to EH_計價控制 for display.
    ''' </summary>
    <Column(Storage:="_計價控制", DbType:="TinyInt NOT NULL")> _
    Public Property 計價控制() As Byte
        Get
            Return Me._計價控制
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._計價控制 = value)) Then
                Me.SendPropertyChanging()
                Me._計價控制 = value
                Me.SendPropertyChanged("計價控制")
            End If
        End Set
    End Property
    Private _計價控制 As Byte
    ''' <summary>
    ''' 廠商代號 and 廠商簡稱 are both NOT NULL with CanBeNull False, so both need values before insert.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._廠商代號, value) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    Private _廠商代號 As String
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._廠商簡稱, value) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    Private _廠商簡稱 As String
    <Column(Storage:="_廠商稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 廠商稅別() As Byte
        Get
            Return Me._廠商稅別
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._廠商稅別 = value)) Then
                Me.SendPropertyChanging()
                Me._廠商稅別 = value
                Me.SendPropertyChanged("廠商稅別")
            End If
        End Set
    End Property
    Private _廠商稅別 As Byte
    ''' <summary>
    ''' Decimal(5,2) holds at most three digits before the point and two after, so 999.99 is the
    ''' largest value the column stores. The property's Decimal type itself has no such limit.
    ''' </summary>
    <Column(Storage:="_廠商稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 廠商稅率() As Decimal
        Get
            Return Me._廠商稅率
        End Get
        Set(ByVal value As Decimal)
            If (Me._廠商稅率 <> value) Then
                Me.SendPropertyChanging()
                Me._廠商稅率 = value
                Me.SendPropertyChanged("廠商稅率")
            End If
        End Set
    End Property
    Private _廠商稅率 As Decimal
    ''' <summary>
    ''' 生產方式S converts this Byte to EH_生產方式.
    ''' </summary>
    <Column(Storage:="_生產方式", DbType:="TinyInt NOT NULL")> _
    Public Property 生產方式() As Byte
        Get
            Return Me._生產方式
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._生產方式 = value)) Then
                Me.SendPropertyChanging()
                Me._生產方式 = value
                Me.SendPropertyChanged("生產方式")
            End If
        End Set
    End Property
    Private _生產方式 As Byte
    ''' <summary>
    ''' 合版價別S converts this Byte to EH_合版價別.
    ''' </summary>
    <Column(Storage:="_合版價別", DbType:="TinyInt NOT NULL")> _
    Public Property 合版價別() As Byte
        Get
            Return Me._合版價別
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._合版價別 = value)) Then
                Me.SendPropertyChanging()
                Me._合版價別 = value
                Me.SendPropertyChanged("合版價別")
            End If
        End Set
    End Property
    Private _合版價別 As Byte
    ''' <summary>
    ''' The 採購 amounts are mapped but not read by any display property in this class.
    ''' </summary>
    <Column(Storage:="_採購單價", DbType:="Money NOT NULL")> _
    Public Property 採購單價() As Decimal
        Get
            Return Me._採購單價
        End Get
        Set(ByVal value As Decimal)
            If (Me._採購單價 <> value) Then
                Me.SendPropertyChanging()
                Me._採購單價 = value
                Me.SendPropertyChanged("採購單價")
            End If
        End Set
    End Property
    Private _採購單價 As Decimal
    <Column(Storage:="_採購總價", DbType:="Money NOT NULL")> _
    Public Property 採購總價() As Decimal
        Get
            Return Me._採購總價
        End Get
        Set(ByVal value As Decimal)
            If (Me._採購總價 <> value) Then
                Me.SendPropertyChanging()
                Me._採購總價 = value
                Me.SendPropertyChanged("採購總價")
            End If
        End Set
    End Property
    Private _採購總價 As Decimal
    <Column(Storage:="_採購金額", DbType:="Money NOT NULL")> _
    Public Property 採購金額() As Decimal
        Get
            Return Me._採購金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._採購金額 <> value) Then
                Me.SendPropertyChanging()
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property
    Private _採購金額 As Decimal
    ''' <summary>
    ''' As a Char(4) column, values shorter than four characters come back from the database padded
    ''' with spaces.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._應付月份, value) Then
                Me.SendPropertyChanging()
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property
    Private _應付月份 As String
    ''' <summary>
    ''' This date is nullable, and 完工 is True exactly when it holds a value.
    ''' </summary>
    <Column(Storage:="_完工日期", DbType:="Date")> _
    Public Property 完工日期() As System.Nullable(Of Date)
        Get
            Return Me._完工日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal, so assigning Nothing to an already
            ' empty date raises no events.
            If Not Me._完工日期.Equals(value) Then
                Me.SendPropertyChanging()
                Me._完工日期 = value
                Me.SendPropertyChanged("完工日期")
            End If
        End Set
    End Property
    Private _完工日期 As System.Nullable(Of Date)
    <Column(Storage:="_完工數量", DbType:="Int NOT NULL")> _
    Public Property 完工數量() As Integer
        Get
            Return Me._完工數量
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._完工數量 = value)) Then
                Me.SendPropertyChanging()
                Me._完工數量 = value
                Me.SendPropertyChanged("完工數量")
            End If
        End Set
    End Property
    Private _完工數量 As Integer
    ''' <summary>
    ''' NChar(20) is fixed length, so values read from the database are padded with spaces to 20
    ''' characters. A string compared against it must be padded the same way to match.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="NChar(20)")> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._工單編號, value) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    Private _工單編號 As String
    <Column(Storage:="_雙面", DbType:="Bit NOT NULL")> _
    Public Property 雙面() As Boolean
        Get
            Return Me._雙面
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._雙面 = value)) Then
                Me.SendPropertyChanging()
                Me._雙面 = value
                Me.SendPropertyChanged("雙面")
            End If
        End Set
    End Property
    Private _雙面 As Boolean
    <Column(Storage:="_比率", DbType:="Int NOT NULL")> _
    Public Property 比率() As Integer
        Get
            Return Me._比率
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._比率 = value)) Then
                Me.SendPropertyChanging()
                Me._比率 = value
                Me.SendPropertyChanged("比率")
            End If
        End Set
    End Property
    Private _比率 As Integer
    <Column(Storage:="_改後檔名", DbType:="NVarChar(250)")> _
    Public Property 改後檔名() As String
        Get
            Return Me._改後檔名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._改後檔名, value) Then
                Me.SendPropertyChanging()
                Me._改後檔名 = value
                Me.SendPropertyChanged("改後檔名")
            End If
        End Set
    End Property
    Private _改後檔名 As String
    <Column(Storage:="_轉換商品", DbType:="NVarChar(50)")> _
    Public Property 轉換商品() As String
        Get
            Return Me._轉換商品
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._轉換商品, value) Then
                Me.SendPropertyChanging()
                Me._轉換商品 = value
                Me.SendPropertyChanged("轉換商品")
            End If
        End Set
    End Property
    Private _轉換商品 As String
    ''' <summary>
    ''' SmallMoney keeps four decimal places like Money but has a much smaller range, roughly plus
    ''' or minus 214,748, so larger Decimal values are rejected by the column.
    ''' </summary>
    <Column(Storage:="_轉換數量", DbType:="SmallMoney NOT NULL")> _
    Public Property 轉換數量() As Decimal
        Get
            Return Me._轉換數量
        End Get
        Set(ByVal value As Decimal)
            If (Me._轉換數量 <> value) Then
                Me.SendPropertyChanging()
                Me._轉換數量 = value
                Me.SendPropertyChanged("轉換數量")
            End If
        End Set
    End Property
    Private _轉換數量 As Decimal
    <Column(Storage:="_轉換模數", DbType:="Int NOT NULL")> _
    Public Property 轉換模數() As Integer
        Get
            Return Me._轉換模數
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._轉換模數 = value)) Then
                Me.SendPropertyChanging()
                Me._轉換模數 = value
                Me.SendPropertyChanged("轉換模數")
            End If
        End Set
    End Property
    Private _轉換模數 As Integer
    <Column(Storage:="_轉換名稱", DbType:="NVarChar(50)")> _
    Public Property 轉換名稱() As String
        Get
            Return Me._轉換名稱
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._轉換名稱, value) Then
                Me.SendPropertyChanging()
                Me._轉換名稱 = value
                Me.SendPropertyChanged("轉換名稱")
            End If
        End Set
    End Property
    Private _轉換名稱 As String
    <Column(Storage:="_PP來源", DbType:="Int NOT NULL")> _
    Public Property PP來源() As Integer
        Get
            Return Me._PP來源
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._PP來源 = value)) Then
                Me.SendPropertyChanging()
                Me._PP來源 = value
                Me.SendPropertyChanged("PP來源")
            End If
        End Set
    End Property
    Private _PP來源 As Integer
    ''' <summary>
    ''' Unlike the DateTime columns, a SQL Date column accepts year 1, so an unset Date.MinValue can
    ''' be inserted here without a range error. 各種日期S prints this value as "開版".
    ''' </summary>
    <Column(Storage:="_開版日期", DbType:="Date NOT NULL")> _
    Public Property 開版日期() As Date
        Get
            Return Me._開版日期
        End Get
        Set(ByVal value As Date)
            If (Me._開版日期 <> value) Then
                Me.SendPropertyChanging()
                Me._開版日期 = value
                Me.SendPropertyChanged("開版日期")
            End If
        End Set
    End Property
    Private _開版日期 As Date
    ''' <summary>
    ''' An unissued row keeps this nullable date empty. No display property in this class reads it.
    ''' </summary>
    <Column(Storage:="_發出日期", DbType:="Date")> _
    Public Property 發出日期() As System.Nullable(Of Date)
        Get
            Return Me._發出日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Not Me._發出日期.Equals(value) Then
                Me.SendPropertyChanging()
                Me._發出日期 = value
                Me.SendPropertyChanged("發出日期")
            End If
        End Set
    End Property
    Private _發出日期 As System.Nullable(Of Date)
    <Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._合圖雕 = value)) Then
                Me.SendPropertyChanging()
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property
    Private _合圖雕 As Byte
    <Column(Storage:="_項目1", DbType:="NVarChar(100)")> _
    Public Property 項目1() As String
        Get
            Return Me._項目1
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._項目1, value) Then
                Me.SendPropertyChanging()
                Me._項目1 = value
                Me.SendPropertyChanged("項目1")
            End If
        End Set
    End Property
    Private _項目1 As String
    <Column(Storage:="_項目2", DbType:="NVarChar(100)")> _
    Public Property 項目2() As String
        Get
            Return Me._項目2
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._項目2, value) Then
                Me.SendPropertyChanging()
                Me._項目2 = value
                Me.SendPropertyChanged("項目2")
            End If
        End Set
    End Property
    Private _項目2 As String
    <Column(Storage:="_項目3", DbType:="NVarChar(100)")> _
    Public Property 項目3() As String
        Get
            Return Me._項目3
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._項目3, value) Then
                Me.SendPropertyChanging()
                Me._項目3 = value
                Me.SendPropertyChanged("項目3")
            End If
        End Set
    End Property
    Private _項目3 As String
    ''' <summary>
    ''' The four 進度 Bytes feed Data_Module.Data_進度東莞, both through their own S properties and
    ''' through 金額進度S.
    ''' </summary>
    <Column(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度出貨() As Byte
        Get
            Return Me._進度出貨
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._進度出貨 = value)) Then
                Me.SendPropertyChanging()
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property
    Private _進度出貨 As Byte
    <Column(Storage:="_進度加工", DbType:="TinyInt NOT NULL")> _
    Public Property 進度加工() As Byte
        Get
            Return Me._進度加工
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._進度加工 = value)) Then
                Me.SendPropertyChanging()
                Me._進度加工 = value
                Me.SendPropertyChanged("進度加工")
            End If
        End Set
    End Property
    Private _進度加工 As Byte
    <Column(Storage:="_進度進貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度進貨() As Byte
        Get
            Return Me._進度進貨
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._進度進貨 = value)) Then
                Me.SendPropertyChanging()
                Me._進度進貨 = value
                Me.SendPropertyChanged("進度進貨")
            End If
        End Set
    End Property
    Private _進度進貨 As Byte
    <Column(Storage:="_進度配件", DbType:="TinyInt NOT NULL")> _
    Public Property 進度配件() As Byte
        Get
            Return Me._進度配件
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._進度配件 = value)) Then
                Me.SendPropertyChanging()
                Me._進度配件 = value
                Me.SendPropertyChanged("進度配件")
            End If
        End Set
    End Property
    Private _進度配件 As Byte
    ''' <summary>
    ''' 印出 and 印出加工 are plain Bit flags and are not read by the display properties.
    ''' </summary>
    <Column(Storage:="_印出", DbType:="Bit NOT NULL")> _
    Public Property 印出() As Boolean
        Get
            Return Me._印出
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._印出 = value)) Then
                Me.SendPropertyChanging()
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property
    Private _印出 As Boolean
    ''' <summary>
    ''' Both 材料 columns are NOT NULL with CanBeNull False. 新檔名S returns 材料品名 when M1序號 is positive.
    ''' </summary>
    <Column(Storage:="_材料料號", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 材料料號() As String
        Get
            Return Me._材料料號
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._材料料號, value) Then
                Me.SendPropertyChanging()
                Me._材料料號 = value
                Me.SendPropertyChanged("材料料號")
            End If
        End Set
    End Property
    Private _材料料號 As String
    <Column(Storage:="_材料品名", DbType:="NVarChar(60) NOT NULL", CanBeNull:=False)> _
    Public Property 材料品名() As String
        Get
            Return Me._材料品名
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._材料品名, value) Then
                Me.SendPropertyChanging()
                Me._材料品名 = value
                Me.SendPropertyChanged("材料品名")
            End If
        End Set
    End Property
    Private _材料品名 As String
    ''' <summary>
    ''' A nonzero value here replaces the whole "出貨" line of 各種日期S with "&lt; name &gt;", and 擱置S
    ''' shows the same enum name.
    ''' </summary>
    <Column(Storage:="_擱置", DbType:="TinyInt NOT NULL")> _
    Public Property 擱置() As Byte
        Get
            Return Me._擱置
        End Get
        Set(ByVal value As Byte)
            If Not ((Me._擱置 = value)) Then
                Me.SendPropertyChanging()
                Me._擱置 = value
                Me.SendPropertyChanged("擱置")
            End If
        End Set
    End Property
    Private _擱置 As Byte
    <Column(Storage:="_D02序號", DbType:="Int NOT NULL")> _
    Public Property D02序號() As Integer
        Get
            Return Me._D02序號
        End Get
        Set(ByVal value As Integer)
            If Not ((Me._D02序號 = value)) Then
                Me.SendPropertyChanging()
                Me._D02序號 = value
                Me.SendPropertyChanged("D02序號")
            End If
        End Set
    End Property
    Private _D02序號 As Integer
    <Column(Storage:="_指定機台", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 指定機台() As String
        Get
            Return Me._指定機台
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._指定機台, value) Then
                Me.SendPropertyChanging()
                Me._指定機台 = value
                Me.SendPropertyChanged("指定機台")
            End If
        End Set
    End Property
    Private _指定機台 As String
    <Column(Storage:="_印出加工", DbType:="Bit NOT NULL")> _
    Public Property 印出加工() As Boolean
        Get
            Return Me._印出加工
        End Get
        Set(ByVal value As Boolean)
            If Not ((Me._印出加工 = value)) Then
                Me.SendPropertyChanging()
                Me._印出加工 = value
                Me.SendPropertyChanged("印出加工")
            End If
        End Set
    End Property
    Private _印出加工 As Boolean
    ''' <summary>
    ''' 金額進度S adds this value to 金額 before formatting.
    ''' </summary>
    <Column(Storage:="_另計金額", DbType:="Money NOT NULL")> _
    Public Property 另計金額() As Decimal
        Get
            Return Me._另計金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._另計金額 <> value) Then
                Me.SendPropertyChanging()
                Me._另計金額 = value
                Me.SendPropertyChanged("另計金額")
            End If
        End Set
    End Property
    Private _另計金額 As Decimal
    <Column(Storage:="_配件金額", DbType:="Money NOT NULL")> _
    Public Property 配件金額() As Decimal
        Get
            Return Me._配件金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._配件金額 <> value) Then
                Me.SendPropertyChanging()
                Me._配件金額 = value
                Me.SendPropertyChanged("配件金額")
            End If
        End Set
    End Property
    Private _配件金額 As Decimal
    ''' <summary>
    ''' 金額進度S shows this value as its "加工" amount.
    ''' </summary>
    <Column(Storage:="_製程金額", DbType:="Money NOT NULL")> _
    Public Property 製程金額() As Decimal
        Get
            Return Me._製程金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._製程金額 <> value) Then
                Me.SendPropertyChanging()
                Me._製程金額 = value
                Me.SendPropertyChanged("製程金額")
            End If
        End Set
    End Property
    Private _製程金額 As Decimal
    ''' <summary>
    ''' 金額進度S shows this value as its "總額".
    ''' </summary>
    <Column(Storage:="_小計", DbType:="Money NOT NULL")> _
    Public Property 小計() As Decimal
        Get
            Return Me._小計
        End Get
        Set(ByVal value As Decimal)
            If (Me._小計 <> value) Then
                Me.SendPropertyChanging()
                Me._小計 = value
                Me.SendPropertyChanged("小計")
            End If
        End Set
    End Property
    Private _小計 As Decimal
    ''' <summary>
    ''' LINQ to SQL subscribes to these two events when it tracks an object. Setters reach them only
    ''' through SendPropertyChanging and SendPropertyChanged.
    ''' </summary>
    Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' 訂單金額 is mapped like the other Money columns even though it is declared after the events. No
    ''' display property here reads it.
    ''' </summary>
    <Column(Storage:="_訂單金額", DbType:="Money NOT NULL")> _
    Public Property 訂單金額() As Decimal
        Get
            Return Me._訂單金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._訂單金額 <> value) Then
                Me.SendPropertyChanging()
                Me._訂單金額 = value
                Me.SendPropertyChanged("訂單金額")
            End If
        End Set
    End Property
    Private _訂單金額 As Decimal

#Region "可自訂程式"

#Region "多選"

#Region "選"
    ''' <summary>
    ''' Backing field for 選. It has no Column attribute, so it is never loaded from or saved to the
    ''' database and starts False on every object, including each freshly queried one.
    ''' </summary>
    Private m_選 As Boolean = False

    ''' <summary>
    ''' The setter assigns directly without comparing or raising PropertyChanged, so a bound control
    ''' is not told when code changes 選. Only edits made through the binding itself show up.
    ''' </summary>
    <System.ComponentModel.Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_選
        End Get
        Set(ByVal Value As Boolean)
            m_選 = Value
        End Set
    End Property
#End Region

#End Region

    ''' <summary>
    ''' Overridable so a derived class can intercept the notification. Every mapped setter calls it
    ''' before assigning its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' In VB, RaiseEvent does nothing when no handler is attached, so an object that is not
        ' tracked and not bound raises nothing here.
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, each call allocates new event args carrying the property
    ''' name. Handlers therefore learn which property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' The display properties below are read-only, and no setter raises PropertyChanged for their
    ''' names. A bound control refreshes them only when it repaints or re-reads the row.
    ''' RefreshProperties(Repaint) is a hint to designer-style consumers and raises no event.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶審稿S() As String
        Get
            ' VB treats Nothing as "" in string concatenation. For example, code "A001", short
            ' name "甲", reviewer "王", and 急件 True give "A001 甲", a line feed, then " 王 (急)".
            Return _客戶代號 + " " + _客戶簡稱 + _
            "" + vbLf + " " + _審稿姓名 + _
            If(_急件, " (急)", "")
        End Get
    End Property

    ''' <summary>
    ''' Builds four lines separated by vbLf, each label followed by its value. 組數 and 數量 use the
    ''' "0.####" format, so 3.0000 prints as "3".
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 尺寸款數S() As String
        Get
            ' The branch is taken when the IsNull result is Nothing or empty. The two returns
            ' differ only in their first line, so a label change must be made in both.
            If String.IsNullOrEmpty(Vic.VFunction.IsNull(_尺寸, "")) Then
                Return "無尺寸" + vbLf + _
                        "款數: " + _組數.ToString("0.####") + vbLf + _
                        "數量: " + _數量.ToString("0.####") + vbLf + _
                        "單位: " + Vic.VFunction.IsNull(_單位, "")
            End If

            ' Example: size "90x54", 組數 2, 數量 500.5, unit "盒" give "90x54", "款數: 2", "數量: 500.5"
            ' and "單位: 盒" on four lines.
            Return Vic.VFunction.IsNull(_尺寸, "") + vbLf + _
                        "款數: " + _組數.ToString("0.####") + vbLf + _
                        "數量: " + _數量.ToString("0.####") + vbLf + _
                        "單位: " + Vic.VFunction.IsNull(_單位, "")
        End Get
    End Property

    ''' <summary>
    ''' Returns four labeled lines for the order, 開版, and 預交 dates plus a shipping line. Each date
    ''' is formatted as month/day with the abbreviated day name in parentheses.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 各種日期S() As String
        Get
            ' The shipping line starts as the optional "(早) " prefix followed by 送貨方式. For
            ' example, 早班車 True with "自取" gives "(早) 自取".
            Dim _出貨 As String = If(_早班車, "(早) ", "") & Vic.VFunction.IsNull(_送貨方式, "")

            ' 擱置 is a Byte, so any nonzero value takes this branch and discards the prefix and
            ' shipping method entirely.
            If _擱置 > 0 Then
                ' Enum ToString returns the member name when 擱置 matches a defined EH_擱置 value and
                ' the plain number otherwise. For example, an undefined 7 shows as "< 7 >".
                _出貨 = "< " & CType(_擱置, EH_擱置).ToString & " >"
            End If

            ' The "ddd" day name comes from the current culture, and any "星期" inside it is
            ' removed. For example, "03/05(星期三)" becomes "03/05(三)"; in cultures without that
            ' text, nothing is removed.
            Return "訂日: " + _訂單日期.ToString("MM/dd(ddd)").Replace("星期", String.Empty) +
                    vbLf + "開版: " + _開版日期.ToString("MM/dd(ddd)").Replace("星期", String.Empty) +
                    vbLf + "預交: " + _預交日期.ToString("MM/dd(ddd)").Replace("星期", String.Empty) +
                    vbLf + "出貨: " + _出貨
        End Get
    End Property

    ''' <summary>
    ''' Lays out three amount lines, each paired with a progress text from Data_Module.Data_進度東莞,
    ''' followed by a final "查貨:" label with no value.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 金額進度S() As String
        Get
            ' RSet pads the amount on the left to six characters and keeps only the leftmost six
            ' if it is longer. For example, 金額 100 plus 另計金額 25.5 gives " 125.5", while 1234567
            ' becomes "123456".
            Return "印刷:" + RSet((金額 + 另計金額).ToString("0.####"), 6) + "  進貨:" + Data_Module.Data_進度東莞(進度進貨) +
            vbLf + "加工:" + RSet(製程金額.ToString("0.####"), 6) + "  加工:" + Data_Module.Data_進度東莞(進度加工) +
            vbLf + "總額:" + RSet(小計.ToString("0.####"), 6) + "  出貨:" + Data_Module.Data_進度東莞(進度出貨) +
            vbLf + "查貨:"
        End Get
    End Property

    ''' <summary>
    ''' This property and the three below pass the matching 進度 Byte straight to
    ''' Data_Module.Data_進度東莞. Their text therefore matches the corresponding parts of 金額進度S.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度進貨S() As String
        Get
            Return Data_Module.Data_進度東莞(_進度進貨)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度配件S() As String
        Get
            Return Data_Module.Data_進度東莞(_進度配件)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度加工S() As String
        Get
            Return Data_Module.Data_進度東莞(_進度加工)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度出貨S() As String
        Get
            Return Data_Module.Data_進度東莞(_進度出貨)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 等級S() As String
        Get
            ' Nothing parts become "", so code "A1" with no name gives "A1 ", and both empty give
            ' a single space.
            Return _等級代碼 + " " + _等級名稱
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 新檔名S() As String
        Get
            ' Any positive M1序號 switches the result to 材料品名. For example, M1序號 3 returns 材料品名,
            ' while 0 returns 新檔名.
            If _M1序號 > 0 Then
                Return _材料品名
            End If
            Return _新檔名
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 結帳方式S() As String
        Get
            ' This property and the five enum properties after it cast a stored Byte to an enum
            ' and call ToString. That yields the member name for defined values and the digits for
            ' any other, so a value outside the enum still displays.
            Return CType(_結帳方式, E0_結帳方式).ToString
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 發票方式S() As String
        Get
            Return CType(_發票方式, E0_發票方式).ToString
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 訂單控制S() As String
        Get
            Return CType(_訂單控制, EH_訂單控制).ToString
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 計價控制S() As String
        Get
            Return CType(_計價控制, EH_計價控制).ToString
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 生產方式S() As String
        Get
            Return CType(_生產方式, EH_生產方式).ToString
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 合版價別S() As String
        Get
            Return CType(_合版價別, EH_合版價別).ToString
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 擱置S() As String
        Get
            Return CType(_擱置, EH_擱置).ToString
        End Get
    End Property

    ''' <summary>
    ''' Encodes the order key as barcode text through FontEncoder.Code128. It uses the same
    ''' number-selection rule as Code128數字, so the two must change together.
    ''' </summary>
    Public ReadOnly Property Code128() As String
        Get
            ' A new encoder is created on every read of the property.
            Dim xCode As New FontEncoder
            ' Keys above 100000 are encoded as they are. Keys up to and including 100000 get
            ' 100000000 added, so 42 becomes "100000042" and 100000 becomes "100100000".
            If Me.D11序號 > 100000 Then
                Return xCode.Code128(Me.D11序號.ToString, 0, False)
            Else
                Return xCode.Code128((100000000 + Me.D11序號).ToString, 0, False)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the same number that Code128 encodes, as plain text. For example, 123456 gives
    ''' "123456" and 7 gives "100000007".
    ''' </summary>
    Public ReadOnly Property Code128數字() As String
        Get
            If Me.D11序號 > 100000 Then
                Return Me.D11序號.ToString
            Else
                Return (100000000 + Me.D11序號).ToString
            End If
        End Get
    End Property

    ''' <summary>
    ''' True exactly when 完工日期 holds a value, whatever that date is. 完工數量 is not consulted.
    ''' </summary>
    Public ReadOnly Property 完工() As Boolean
        Get
            Return _完工日期.HasValue
        End Get
    End Property

#End Region

End Class
End Namespace
