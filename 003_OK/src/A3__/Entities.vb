' LINQ to SQL entity classes that DC訂單DataContext maps (Table(Of …)) but no file held, written as the O/R designer
' writes them, on the columns of their tables in db/schema.sql; associations only where callers use them.
Imports System.Data.Linq

Namespace A3訂單

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B0C工單編號")>  _
    Partial Public Class B0C工單編號
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' B0C工單編號 maps the table dbo.B0C工單編號 and implements both change-notification interfaces,
        ''' so a DataContext can follow edits through events instead of keeping a copy of every row
        ''' it loads. This one Shared argument object is reused for each PropertyChanging raised by
        ''' any instance of the class. Its property name is String.Empty, so a listener cannot tell
        ''' from it which column is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Each ColumnAttribute below names one of these fields as its Storage, so LINQ to SQL
        ''' reads and writes the fields directly when it materializes or saves a row. Loading from
        ''' the database therefore raises no change events, and only assignments made through the
        ''' properties are reported.
        ''' </summary>
        Private _工單編號 As String
        Private _工單類別 As Byte
        Private _工單名稱 As String
        Private _工單日期 As Date
        Private _客戶代號 As String
        Private _組別 As String
        Private _業務 As Integer
        Private _工務 As Integer
        Private _未稅總額 As Decimal
        Private _未稅成本 As Decimal
        Private _未稅毛利 As Decimal
        Private _未稅利率 As Decimal
        Private _工單備註 As String
        Private _加工備註 As String
        Private _付印時間 As System.Nullable(Of Date)
        Private _付印數量 As Integer
        Private _看印人員 As String
        Private _印版來源 As String
        Private _牌價等級 As String
        Private _估價編號 As String
        Private _狀態 As Integer
        Private _原始成本 As System.Nullable(Of Decimal)
        Private _開單成本 As System.Nullable(Of Decimal)
        Private _付款成本 As System.Nullable(Of Decimal)
        Private _出貨日期 As System.Nullable(Of Date)
        Private _應收月份 As String
        Private _印版期限 As Byte
        Private _刀模期限 As Byte
        Private _訂單號碼 As String
        Private _應收稅別 As Byte
        Private _應收稅率 As Decimal
        Private _付印數量s As String
        Private _用版方式 As String
        Private _刀模方式 As String
        Private _印刷色樣 As String
        Private _顏色1 As String
        Private _顏色2 As String
        Private _顏色3 As String
        Private _顏色4 As String
        Private _顏色5 As String
        Private _顏色6 As String
        Private _裝訂方式 As String
        Private _封面頁數 As Integer
        Private _彩色頁數 As Integer
        Private _雙色頁數 As Integer
        Private _單色頁數 As Integer
        Private _營業稅別 As Byte
        Private _接洽人員 As String
        Private _業務姓名 As String
        Private _工務姓名 As String
        Private _品名名稱 As String
        Private _規格描述 As String
        Private _工單數量 As Integer
        Private _單位 As String
        Private _成品規格 As String
        Private _成品尺寸 As String
        Private _扉頁紙張序號 As Integer
        Private _請款備註 As String
        Private _估價備註 As String
        Private _排程備註 As String
        Private _交易備註 As String
        Private _列印明細 As Boolean
        Private _發票號碼 As String
        Private _出貨方式 As String
        Private _送貨稱呼 As String
        Private _送貨電話 As String
        Private _送貨接洽人 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _送貨地址 As String
        Private _送貨備註 As String
        Private _預交日期 As Date
        Private _出貨數量 As Decimal
        Private _紙張來源 As Byte
        Private _印後版務 As String
        Private _留版紀錄 As String
        Private _錯誤原因 As String
        Private _工單來源 As String
        Private _無版 As Boolean
        Private _墨客 As Integer

        ''' <summary>
        ''' MyBase.New runs first, then every field initializer of the class, including the _db訂單製作
        ''' EntitySet declared in a later part of the file. All other fields keep their defaults.
        ''' The key 工單編號 and the NOT NULL strings 組別, 牌價等級 and 付印數量s stay Nothing. 工單日期 and 預交日期
        ''' hold the default Date, which a SmallDateTime column cannot store. A new instance
        ''' therefore needs all six set before it is inserted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 工單編號 is the identity key, and the database does not produce it, so the caller must
        ''' assign it before insert; Nothing and values over 12 characters are refused by the
        ''' column. LINQ to SQL will not submit a changed key for an entity it is tracking, so
        ''' renumbering an order means inserting a new row. UpdateCheck.Never, found on every column
        ''' in this file, keeps old values out of the UPDATE's WHERE clause, so rows are matched by
        ''' key alone.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", IsPrimaryKey:=True, CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' Strings are compared with Object.Equals, which is ordinal and case-sensitive and
                ' treats Nothing and "" as different values. Changing "a1" to "A1", or "" to
                ' Nothing, raises both events and marks the row changed. Assigning an identical
                ' string raises nothing.
                If Object.Equals(Me._工單編號, value) = False Then
                    ' The changing event is raised before the field is overwritten because LINQ to
                    ' SQL's tracker, which listens to PropertyChanging, copies the entity's
                    ' original values at that moment. If the field were assigned first, the copy
                    ' would already hold the new value and the update could be lost.
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    ' PropertyChanged carries the property name, unlike the changing event, so
                    ' bound controls can refresh only this column. It fires only after the field
                    ' already holds the new value.
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt and Byte share the range 0 to 255, so every Byte fits the column and every
        ''' stored value reads back without overflow. A new instance stores 0 unless the property is
        ''' set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單類別() As Byte
            Get
                Return Me._工單類別
            End Get
            Set
                ' Value types are compared with =. For Byte, Integer, Boolean, Date and TimeSpan
                ' this is plain value equality, so assigning the current value again raises no
                ' events and leaves the row unmodified.
                If (Me._工單類別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._工單類別 = value
                    Me.SendPropertyChanged("工單類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工單名稱 may be Nothing, which is saved as NULL. Text longer than 100 characters does not
        ''' fit the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set
                If Object.Equals(Me._工單名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps whole minutes only, so seconds in the assigned Date are rounded away
        ''' on save, and the value read back can differ from the one written. Because the column is
        ''' NOT NULL and the default Date lies outside its range, a new row cannot leave this
        ''' property unset.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set
                ' Date equality compares ticks. Two values that differ only in seconds therefore
                ' count as a change here, even though the SmallDateTime column would store them
                ' alike.
                If (Me._工單日期 = value) = False Then
                    Me.SendPropertyChanging
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' In this table 客戶代號 is NVarChar(8) and nullable. The same-named column in S1出貨單, X12送貨地點
        ''' and X42產品資料 is VarChar(8) NOT NULL, so a code holding characters outside the database
        ''' code page fits here but not there.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If Object.Equals(Me._客戶代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NChar(1) is fixed length. An empty string comes back as one space after a round trip,
        ''' and anything longer than one character does not fit. CanBeNull False tells LINQ to SQL
        ''' that Nothing is not a valid value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 組別() As String
            Get
                Return Me._組別
            End Get
            Set
                If Object.Equals(Me._組別, value) = False Then
                    Me.SendPropertyChanging
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 業務 is a non-nullable Integer on an Int NOT NULL column, so the only way to express
        ''' "none" is 0, which is what a new instance holds. Nothing in this class links it to 業務姓名;
        ''' the two are set separately.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set
                If (Me._業務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._業務 = value
                    Me.SendPropertyChanged("業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工務 has the same shape as 業務: 0 on a new instance, and independent of 工務姓名, which this
        ''' class never derives from it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工務() As Integer
            Get
                Return Me._工務
            End Get
            Set
                If (Me._工務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._工務 = value
                    Me.SendPropertyChanged("工務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money keeps four decimal places, so 123.45678 is stored as 123.4568. The setter's
        ''' Decimal = treats 100.0 and 100.00 as equal, so a change of scale alone raises no event.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 未稅總額() As Decimal
            Get
                Return Me._未稅總額
            End Get
            Set
                If (Me._未稅總額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._未稅總額 = value
                    Me.SendPropertyChanged("未稅總額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 未稅成本 is Money NOT NULL, like 未稅總額. This class computes neither 未稅毛利 nor 未稅利率 from the
        ''' two, so each figure is stored exactly as the caller assigns it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 未稅成本() As Decimal
            Get
                Return Me._未稅成本
            End Get
            Set
                If (Me._未稅成本 = value) = False Then
                    Me.SendPropertyChanging
                    Me._未稅成本 = value
                    Me.SendPropertyChanged("未稅成本")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 未稅毛利 is a stored column, not a calculated property. Changing 未稅總額 or 未稅成本 leaves it
        ''' untouched.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 未稅毛利() As Decimal
            Get
                Return Me._未稅毛利
            End Get
            Set
                If (Me._未稅毛利 = value) = False Then
                    Me.SendPropertyChanging
                    Me._未稅毛利 = value
                    Me.SendPropertyChanged("未稅毛利")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) holds at most 999.99 with two decimals. For example, 12.345 is rounded to
        ''' 12.35 on save, and 1000 does not fit the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 未稅利率() As Decimal
            Get
                Return Me._未稅利率
            End Get
            Set
                If (Me._未稅利率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._未稅利率 = value
                    Me.SendPropertyChanged("未稅利率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX) puts no practical length limit on 工單備註, and Nothing is saved as NULL. The
        ''' setter compares the whole string on every assignment.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單備註() As String
            Get
                Return Me._工單備註
            End Get
            Set
                If Object.Equals(Me._工單備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單備註 = value
                    Me.SendPropertyChanged("工單備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 加工備註 is separate storage from 工單備註, and neither note is copied into the other by this
        ''' class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 加工備註() As String
            Get
                Return Me._加工備註
            End Get
            Set
                If Object.Equals(Me._加工備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._加工備註 = value
                    Me.SendPropertyChanged("加工備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing is saved as NULL. When a value is present, the same minute rounding applies as
        ''' for 工單日期.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印時間", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印時間() As System.Nullable(Of Date)
            Get
                Return Me._付印時間
            End Get
            Set
                ' Nullable values use Object.Equals rather than =. With =, two nullables yield
                ' Nothing whenever either side is Nothing, and If treats that as False, so a
                ' change from Nothing to a date would go unreported. Object.Equals returns False
                ' in that case, and the change is recorded.
                If Object.Equals(Me._付印時間, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 付印數量 is a whole number defaulting to 0. 付印數量s, declared further down, keeps a separate
        ''' string of up to 100 characters, and nothing here keeps the two in step.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印數量() As Integer
            Get
                Return Me._付印數量
            End Get
            Set
                If (Me._付印數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._付印數量 = value
                    Me.SendPropertyChanged("付印數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 看印人員 is free text of up to 20 characters. It may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印人員", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 看印人員() As String
            Get
                Return Me._看印人員
            End Get
            Set
                If Object.Equals(Me._看印人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._看印人員 = value
                    Me.SendPropertyChanged("看印人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 印版來源 holds up to 30 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印版來源", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印版來源() As String
            Get
                Return Me._印版來源
            End Get
            Set
                If Object.Equals(Me._印版來源, value) = False Then
                    Me.SendPropertyChanging
                    Me._印版來源 = value
                    Me.SendPropertyChanged("印版來源")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 牌價等級 is NOT NULL with CanBeNull False. A new instance holds Nothing here, so some value,
        ''' even "", must be assigned before insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 牌價等級() As String
            Get
                Return Me._牌價等級
            End Get
            Set
                If Object.Equals(Me._牌價等級, value) = False Then
                    Me.SendPropertyChanging
                    Me._牌價等級 = value
                    Me.SendPropertyChanged("牌價等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 估價編號 has the same width as 工單編號 but is nullable, and no association is declared on it.
        ''' It is a plain value, and nothing here checks that it matches another row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價編號", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 估價編號() As String
            Get
                Return Me._估價編號
            End Get
            Set
                If Object.Equals(Me._估價編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._估價編號 = value
                    Me.SendPropertyChanged("估價編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 狀態 is a raw Int with no enum view in this file, unlike S1出貨單's 出貨進度. Callers compare the
        ''' numbers themselves.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 狀態() As Integer
            Get
                Return Me._狀態
            End Get
            Set
                If (Me._狀態 = value) = False Then
                    Me.SendPropertyChanging
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Object.Equals on boxed Decimals uses Decimal.Equals, so 5.0 and 5.00 count as the same
        ''' value. Nothing and 0 differ, however, and switching between them raises both events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_原始成本", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 原始成本() As System.Nullable(Of Decimal)
            Get
                Return Me._原始成本
            End Get
            Set
                If Object.Equals(Me._原始成本, value) = False Then
                    Me.SendPropertyChanging
                    Me._原始成本 = value
                    Me.SendPropertyChanged("原始成本")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 開單成本 is nullable Money like 原始成本, and Nothing is saved as NULL. The three cost columns
        ''' are independent of 未稅成本.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單成本", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開單成本() As System.Nullable(Of Decimal)
            Get
                Return Me._開單成本
            End Get
            Set
                If Object.Equals(Me._開單成本, value) = False Then
                    Me.SendPropertyChanging
                    Me._開單成本 = value
                    Me.SendPropertyChanged("開單成本")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 付款成本 has the same nullable Money behaviour as the two cost columns above it. No figure
        ''' is derived from another here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款成本", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付款成本() As System.Nullable(Of Decimal)
            Get
                Return Me._付款成本
            End Get
            Set
                If Object.Equals(Me._付款成本, value) = False Then
                    Me.SendPropertyChanging
                    Me._付款成本 = value
                    Me.SendPropertyChanged("付款成本")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 出貨日期 is optional here, and Nothing is saved as NULL. In S1出貨單 the same-named column is a
        ''' NOT NULL Date.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨日期() As System.Nullable(Of Date)
            Get
                Return Me._出貨日期
            End Get
            Set
                If Object.Equals(Me._出貨日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed length, so "12" is stored padded and reads back as "12" plus two
        ''' spaces. Assigning "12" to that loaded row differs under Object.Equals, which marks the
        ''' row changed although the stored value would be the same.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set
                If Object.Equals(Me._應收月份, value) = False Then
                    Me.SendPropertyChanging
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 印版期限 is a Byte, so it is limited to 0 to 255 on both sides; a new instance stores 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印版期限", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印版期限() As Byte
            Get
                Return Me._印版期限
            End Get
            Set
                If (Me._印版期限 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印版期限 = value
                    Me.SendPropertyChanged("印版期限")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 刀模期限 has the same Byte range as 印版期限, and the two are stored independently.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模期限", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 刀模期限() As Byte
            Get
                Return Me._刀模期限
            End Get
            Set
                If (Me._刀模期限 = value) = False Then
                    Me.SendPropertyChanging
                    Me._刀模期限 = value
                    Me.SendPropertyChanged("刀模期限")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 訂單號碼 is optional text of up to 20 characters. No association is declared on it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set
                If Object.Equals(Me._訂單號碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 應收稅別 is a Byte code read as a raw number. It is not linked to 營業稅別 further down.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收稅別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應收稅別() As Byte
            Get
                Return Me._應收稅別
            End Get
            Set
                If (Me._應收稅別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._應收稅別 = value
                    Me.SendPropertyChanged("應收稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 應收稅率 has the same Decimal(5,2) limits as 未稅利率, so 5 is stored as 5.00 and values from
        ''' 1000 upward do not fit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收稅率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應收稅率() As Decimal
            Get
                Return Me._應收稅率
            End Get
            Set
                If (Me._應收稅率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._應收稅率 = value
                    Me.SendPropertyChanged("應收稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 付印數量s is NOT NULL with CanBeNull False and holds up to 100 characters. It is Nothing on
        ''' a new instance and must be set before insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量s", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印數量s() As String
            Get
                Return Me._付印數量s
            End Get
            Set
                If Object.Equals(Me._付印數量s, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印數量s = value
                    Me.SendPropertyChanged("付印數量s")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 用版方式 holds up to 20 characters. Nothing is saved as NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用版方式", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 用版方式() As String
            Get
                Return Me._用版方式
            End Get
            Set
                If Object.Equals(Me._用版方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._用版方式 = value
                    Me.SendPropertyChanged("用版方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 刀模方式 holds up to 20 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模方式", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 刀模方式() As String
            Get
                Return Me._刀模方式
            End Get
            Set
                If Object.Equals(Me._刀模方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._刀模方式 = value
                    Me.SendPropertyChanged("刀模方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 印刷色樣 holds up to 20 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷色樣", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷色樣() As String
            Get
                Return Me._印刷色樣
            End Get
            Set
                If Object.Equals(Me._印刷色樣, value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷色樣 = value
                    Me.SendPropertyChanged("印刷色樣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色1 to 顏色6 are six separate 16-character columns, not a list. Code that reads or clears
        ''' all colours must name each of the six properties.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set
                If Object.Equals(Me._顏色1, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色2 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色2() As String
            Get
                Return Me._顏色2
            End Get
            Set
                If Object.Equals(Me._顏色2, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色2 = value
                    Me.SendPropertyChanged("顏色2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色3 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色3() As String
            Get
                Return Me._顏色3
            End Get
            Set
                If Object.Equals(Me._顏色3, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色3 = value
                    Me.SendPropertyChanged("顏色3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色4 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色4() As String
            Get
                Return Me._顏色4
            End Get
            Set
                If Object.Equals(Me._顏色4, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色4 = value
                    Me.SendPropertyChanged("顏色4")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色5 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色5() As String
            Get
                Return Me._顏色5
            End Get
            Set
                If Object.Equals(Me._顏色5, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色5 = value
                    Me.SendPropertyChanged("顏色5")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色6 is the last colour column. There is no seventh slot, in this class or in X42產品資料.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色6() As String
            Get
                Return Me._顏色6
            End Get
            Set
                If Object.Equals(Me._顏色6, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色6 = value
                    Me.SendPropertyChanged("顏色6")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 裝訂方式 holds up to 50 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set
                If Object.Equals(Me._裝訂方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 封面頁數 and the three page counts below are Int NOT NULL with 0 as the starting value. This
        ''' class computes no total from them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_封面頁數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 封面頁數() As Integer
            Get
                Return Me._封面頁數
            End Get
            Set
                If (Me._封面頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._封面頁數 = value
                    Me.SendPropertyChanged("封面頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 彩色頁數 is stored independently of the other page counts.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_彩色頁數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 彩色頁數() As Integer
            Get
                Return Me._彩色頁數
            End Get
            Set
                If (Me._彩色頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._彩色頁數 = value
                    Me.SendPropertyChanged("彩色頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 雙色頁數 is stored independently of the other page counts.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雙色頁數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 雙色頁數() As Integer
            Get
                Return Me._雙色頁數
            End Get
            Set
                If (Me._雙色頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._雙色頁數 = value
                    Me.SendPropertyChanged("雙色頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單色頁數 is stored independently of the other page counts.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單色頁數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單色頁數() As Integer
            Get
                Return Me._單色頁數
            End Get
            Set
                If (Me._單色頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單色頁數 = value
                    Me.SendPropertyChanged("單色頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 營業稅別 is a Byte like 應收稅別, but the class keeps them as unrelated columns. Setting one
        ''' never updates the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set
                If (Me._營業稅別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 接洽人員 is optional text of up to 40 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set
                If Object.Equals(Me._接洽人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 業務姓名 holds at most 8 characters. Unlike S1出貨單's column of the same name, which allows
        ''' 12, it is not refreshed when 業務 changes.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set
                If Object.Equals(Me._業務姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工務姓名 holds up to 8 characters and is stored apart from the 工務 number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工務姓名() As String
            Get
                Return Me._工務姓名
            End Get
            Set
                If Object.Equals(Me._工務姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._工務姓名 = value
                    Me.SendPropertyChanged("工務姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 品名名稱 holds up to 60 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名名稱", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 品名名稱() As String
            Get
                Return Me._品名名稱
            End Get
            Set
                If Object.Equals(Me._品名名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._品名名稱 = value
                    Me.SendPropertyChanged("品名名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 規格描述 is limited to 120 characters here, while X42產品資料's column of the same name is
        ''' NVarChar(MAX). Copying a long product description into an order can therefore fail to
        ''' fit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格描述", DbType:="NVarChar(120)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 規格描述() As String
            Get
                Return Me._規格描述
            End Get
            Set
                If Object.Equals(Me._規格描述, value) = False Then
                    Me.SendPropertyChanging
                    Me._規格描述 = value
                    Me.SendPropertyChanged("規格描述")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工單數量 is a whole number, whereas 出貨數量 below can hold four decimals. A fractional shipped
        ''' amount therefore has no exact counterpart here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單數量() As Integer
            Get
                Return Me._工單數量
            End Get
            Set
                If (Me._工單數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._工單數量 = value
                    Me.SendPropertyChanged("工單數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單位 is at most 4 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set
                If Object.Equals(Me._單位, value) = False Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 成品規格 is limited to 14 characters and 成品尺寸 to 18. Both are optional.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成品規格() As String
            Get
                Return Me._成品規格
            End Get
            Set
                If Object.Equals(Me._成品規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._成品規格 = value
                    Me.SendPropertyChanged("成品規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 成品尺寸 is stored as text, so nothing here parses it into numbers.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品尺寸", DbType:="NVarChar(18)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成品尺寸() As String
            Get
                Return Me._成品尺寸
            End Get
            Set
                If Object.Equals(Me._成品尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._成品尺寸 = value
                    Me.SendPropertyChanged("成品尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 扉頁紙張序號 has no association declared, so no reference is checked on the client. A new
        ''' instance saves 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扉頁紙張序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 扉頁紙張序號() As Integer
            Get
                Return Me._扉頁紙張序號
            End Get
            Set
                If (Me._扉頁紙張序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._扉頁紙張序號 = value
                    Me.SendPropertyChanged("扉頁紙張序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 請款備註 is limited to 30 characters, unlike the NVarChar(MAX) notes that follow.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 請款備註() As String
            Get
                Return Me._請款備註
            End Get
            Set
                If Object.Equals(Me._請款備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._請款備註 = value
                    Me.SendPropertyChanged("請款備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 估價備註 is an unbounded note and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 估價備註() As String
            Get
                Return Me._估價備註
            End Get
            Set
                If Object.Equals(Me._估價備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._估價備註 = value
                    Me.SendPropertyChanged("估價備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 排程備註 is an unbounded note and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_排程備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 排程備註() As String
            Get
                Return Me._排程備註
            End Get
            Set
                If Object.Equals(Me._排程備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._排程備註 = value
                    Me.SendPropertyChanged("排程備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 交易備註 is an unbounded note and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 交易備註() As String
            Get
                Return Me._交易備註
            End Get
            Set
                If Object.Equals(Me._交易備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._交易備註 = value
                    Me.SendPropertyChanged("交易備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 列印明細 is Bit NOT NULL, so it is False until set. There is no third state.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列印明細", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 列印明細() As Boolean
            Get
                Return Me._列印明細
            End Get
            Set
                If (Me._列印明細 = value) = False Then
                    Me.SendPropertyChanging
                    Me._列印明細 = value
                    Me.SendPropertyChanged("列印明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 發票號碼 holds 15 Unicode characters here. S1出貨單's 發票號碼 is VarChar(20), so the same number
        ''' can be longer there.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="NVarChar(15)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發票號碼() As String
            Get
                Return Me._發票號碼
            End Get
            Set
                If Object.Equals(Me._發票號碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._發票號碼 = value
                    Me.SendPropertyChanged("發票號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 出貨方式 is stored as text of up to 8 characters. In S1出貨單, 送貨方式 is an Int, so the two are
        ''' not directly comparable.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨方式", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨方式() As String
            Get
                Return Me._出貨方式
            End Get
            Set
                If Object.Equals(Me._出貨方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨方式 = value
                    Me.SendPropertyChanged("出貨方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨稱呼 and the delivery fields after it are copies held on this row. No association to
        ''' X12送貨地點 is declared, so editing a delivery place does not change them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨稱呼", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨稱呼() As String
            Get
                Return Me._送貨稱呼
            End Get
            Set
                If Object.Equals(Me._送貨稱呼, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨稱呼 = value
                    Me.SendPropertyChanged("送貨稱呼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨電話 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨電話", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨電話() As String
            Get
                Return Me._送貨電話
            End Get
            Set
                If Object.Equals(Me._送貨電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨電話 = value
                    Me.SendPropertyChanged("送貨電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨接洽人 holds up to 14 characters, the same as X12送貨地點.接洽人.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨接洽人", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨接洽人() As String
            Get
                Return Me._送貨接洽人
            End Get
            Set
                If Object.Equals(Me._送貨接洽人, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨接洽人 = value
                    Me.SendPropertyChanged("送貨接洽人")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 郵遞區號 here is NVarChar(6). In S1出貨單, X12送貨地點 and X91公司 it is VarChar(6).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 縣市鄉鎮 allows 12 characters here but 20 in S1出貨單, X12送貨地點, X01人事資料 and X91公司. A longer
        ''' value copied in from those tables may not fit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨地址 holds up to 60 characters, matching S1出貨單 and X12送貨地點.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set
                If Object.Equals(Me._送貨地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨備註 is an unbounded note, whereas X12送貨地點.備註 is capped at 200.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨備註() As String
            Get
                Return Me._送貨備註
            End Get
            Set
                If Object.Equals(Me._送貨備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨備註 = value
                    Me.SendPropertyChanged("送貨備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 預交日期 is NOT NULL SmallDateTime, like 工單日期. It must be set on a new instance, and seconds
        ''' are rounded away.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set
                If (Me._預交日期 = value) = False Then
                    Me.SendPropertyChanging
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4) keeps four decimals and up to ten integer digits, so 1.23456 is stored as
        ''' 1.2346.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨數量", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨數量() As Decimal
            Get
                Return Me._出貨數量
            End Get
            Set
                If (Me._出貨數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨數量 = value
                    Me.SendPropertyChanged("出貨數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 紙張來源 is a Byte code, 0 to 255. A new instance stores 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張來源", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙張來源() As Byte
            Get
                Return Me._紙張來源
            End Get
            Set
                If (Me._紙張來源 = value) = False Then
                    Me.SendPropertyChanging
                    Me._紙張來源 = value
                    Me.SendPropertyChanged("紙張來源")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 印後版務 holds at most 8 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印後版務", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印後版務() As String
            Get
                Return Me._印後版務
            End Get
            Set
                If Object.Equals(Me._印後版務, value) = False Then
                    Me.SendPropertyChanging
                    Me._印後版務 = value
                    Me.SendPropertyChanged("印後版務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 留版紀錄 is an unbounded note.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_留版紀錄", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 留版紀錄() As String
            Get
                Return Me._留版紀錄
            End Get
            Set
                If Object.Equals(Me._留版紀錄, value) = False Then
                    Me.SendPropertyChanging
                    Me._留版紀錄 = value
                    Me.SendPropertyChanged("留版紀錄")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 錯誤原因 is an unbounded note.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_錯誤原因", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 錯誤原因() As String
            Get
                Return Me._錯誤原因
            End Get
            Set
                If Object.Equals(Me._錯誤原因, value) = False Then
                    Me.SendPropertyChanging
                    Me._錯誤原因 = value
                    Me.SendPropertyChanged("錯誤原因")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工單來源 holds up to 12 characters, the width of 工單編號. No association is declared on it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單來源", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單來源() As String
            Get
                Return Me._工單來源
            End Get
            Set
                If Object.Equals(Me._工單來源, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單來源 = value
                    Me.SendPropertyChanged("工單來源")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 無版 is Bit NOT NULL, False by default.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_無版", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 無版() As Boolean
            Get
                Return Me._無版
            End Get
            Set
                If (Me._無版 = value) = False Then
                    Me.SendPropertyChanging
                    Me._無版 = value
                    Me.SendPropertyChanged("無版")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 墨客 is an Int NOT NULL with no association declared, so it is 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_墨客", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 墨客() As Integer
            Get
                Return Me._墨客
            End Get
            Set
                If (Me._墨客 = value) = False Then
                    Me.SendPropertyChanging
                    Me._墨客 = value
                    Me.SendPropertyChanged("墨客")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised with the shared empty-name arguments just before any column property changes.
        ''' This is the hook LINQ to SQL uses to copy original values.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised with the column's property name after a change. The association properties
        ''' further down raise it under their own names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent with no handlers does nothing, so an entity attached to no DataContext or
        ''' binding pays only for the equality test. Overridable lets a subclass act before each
        ''' change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs is built per call because it carries the name. The type
        ''' is written [String], which is the same System.String.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.S1出貨單")>  _
    Partial Public Class S1出貨單
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' S1出貨單 maps the table POrder.S1出貨單 in the POrder schema. It uses the same notification
        ''' pattern as B0C工單編號: one shared empty-name argument for PropertyChanging, and a named
        ''' argument for PropertyChanged.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _出貨單號 As Integer
        Private _客戶代號 As String
        Private _出貨日期 As Date
        Private _出貨時間 As System.TimeSpan
        Private _發票號碼 As String
        Private _送貨方式 As Integer
        Private _送貨簽單 As Byte
        Private _收件人 As String
        Private _電話 As String
        Private _傳真 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _送貨地址 As String
        Private _貨號 As String
        Private _打包人員 As System.Nullable(Of Integer)
        Private _打包時間 As System.Nullable(Of Date)
        Private _送貨人員 As System.Nullable(Of Integer)
        Private _應收月份 As String
        Private _出貨進度 As Byte
        Private _備註 As String
        Private _折讓 As Decimal
        Private _代收金額 As Decimal
        Private _代收處理 As Byte
        Private _代收備註 As String
        Private _手續費 As Decimal
        Private _已列印 As Boolean
        Private _稅率 As Decimal
        Private _收件簡稱 As String
        Private _Email As String
        Private _會員等級 As Integer
        Private _稅別 As Byte
        Private _發票方式 As Byte
        Private _結帳方式 As Byte
        Private _支付方式 As String
        Private _不印單價 As Boolean
        Private _合計 As Decimal
        Private _業務姓名 As String
        Private _助理姓名 As String
        Private _訂單筆數 As Integer
        Private _服務業務 As Integer
        Private _助理業務 As Integer

        ''' <summary>
        ''' Field initializers, including _db出貨明細 declared later in the file, run after MyBase.New.
        ''' The NOT NULL string 客戶代號 stays Nothing until set. The default Date and TimeSpan both lie
        ''' inside the Date and Time column ranges, so an unset 出貨日期 or 出貨時間 is saved rather than
        ''' refused.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 出貨單號 is an IDENTITY key. LINQ to SQL leaves it out of the INSERT, and after
        ''' SubmitChanges AutoSync.OnInsert writes the number the database assigned back into _出貨單號.
        ''' A value set before insert is not used, and S2出貨明細 rows reach this row through the same
        ''' number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨單號() As Integer
            Get
                Return Me._出貨單號
            End Get
            Set
                If (Me._出貨單號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 客戶代號 is the key column for v客戶資料 below. Assigning v客戶資料 overwrites this field directly,
        ''' without the events this setter raises.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If Object.Equals(Me._客戶代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Date column keeps no time of day, so any time part of the assigned value is dropped
        ''' on save. The time goes into 出貨時間 instead.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨日期() As Date
            Get
                Return Me._出貨日期
            End Get
            Set
                If (Me._出貨日期 = value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Time cannot hold negative spans or spans of a day or more, although TimeSpan can. Only
        ''' values from zero up to just under 24 hours fit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨時間", DbType:="Time NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨時間() As System.TimeSpan
            Get
                Return Me._出貨時間
            End Get
            Set
                If (Me._出貨時間 = value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨時間 = value
                    Me.SendPropertyChanged("出貨時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 發票號碼 is VarChar(20), so it is non-Unicode and longer than B0C工單編號's NVarChar(15) column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發票號碼() As String
            Get
                Return Me._發票號碼
            End Get
            Set
                If Object.Equals(Me._發票號碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._發票號碼 = value
                    Me.SendPropertyChanged("發票號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨方式 is a numeric code, Int NOT NULL, and 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set
                If (Me._送貨方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨簽單 is a Byte code, 0 to 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨簽單() As Byte
            Get
                Return Me._送貨簽單
            End Get
            Set
                If (Me._送貨簽單 = value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨簽單 = value
                    Me.SendPropertyChanged("送貨簽單")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 收件人 holds up to 40 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收件人", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 收件人() As String
            Get
                Return Me._收件人
            End Get
            Set
                If Object.Equals(Me._收件人, value) = False Then
                    Me.SendPropertyChanging
                    Me._收件人 = value
                    Me.SendPropertyChanged("收件人")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 電話 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set
                If Object.Equals(Me._電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 傳真 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set
                If Object.Equals(Me._傳真, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 郵遞區號 is VarChar(6), non-Unicode.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 縣市鄉鎮 holds up to 20 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨地址 holds up to 60 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set
                If Object.Equals(Me._送貨地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 貨號 holds up to 20 characters and has no association declared.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 貨號() As String
            Get
                Return Me._貨號
            End Get
            Set
                If Object.Equals(Me._貨號, value) = False Then
                    Me.SendPropertyChanging
                    Me._貨號 = value
                    Me.SendPropertyChanged("貨號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 打包人員 is a nullable Int. Nothing and 0 are different values, and moving between them
        ''' raises events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_打包人員", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 打包人員() As System.Nullable(Of Integer)
            Get
                Return Me._打包人員
            End Get
            Set
                If Object.Equals(Me._打包人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._打包人員 = value
                    Me.SendPropertyChanged("打包人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 打包時間 is an optional SmallDateTime, rounded to the minute when present.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_打包時間", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 打包時間() As System.Nullable(Of Date)
            Get
                Return Me._打包時間
            End Get
            Set
                If Object.Equals(Me._打包時間, value) = False Then
                    Me.SendPropertyChanging
                    Me._打包時間 = value
                    Me.SendPropertyChanged("打包時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨人員 is a nullable Int, like 打包人員.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨人員", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨人員() As System.Nullable(Of Integer)
            Get
                Return Me._送貨人員
            End Get
            Set
                If Object.Equals(Me._送貨人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨人員 = value
                    Me.SendPropertyChanged("送貨人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 應收月份 is fixed-length Char(4), with the same padding effect as in B0C工單編號: a shorter
        ''' value reads back with trailing spaces.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set
                If Object.Equals(Me._應收月份, value) = False Then
                    Me.SendPropertyChanging
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 出貨進度 is stored as a Byte. The read-only 出貨進度E at the end of the file offers it as an
        ''' enum.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨進度", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨進度() As Byte
            Get
                Return Me._出貨進度
            End Get
            Set
                If (Me._出貨進度 = value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨進度 = value
                    Me.SendPropertyChanged("出貨進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 備註 is an unbounded note.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If Object.Equals(Me._備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney keeps four decimals but only about ±214,748.3648, so a 折讓 above that does not
        ''' fit although Decimal can hold it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折讓() As Decimal
            Get
                Return Me._折讓
            End Get
            Set
                If (Me._折讓 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 代收金額 is Money NOT NULL, with the wider Money range.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 代收金額() As Decimal
            Get
                Return Me._代收金額
            End Get
            Set
                If (Me._代收金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._代收金額 = value
                    Me.SendPropertyChanged("代收金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 代收處理 is a Byte code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收處理", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 代收處理() As Byte
            Get
                Return Me._代收處理
            End Get
            Set
                If (Me._代收處理 = value) = False Then
                    Me.SendPropertyChanging
                    Me._代收處理 = value
                    Me.SendPropertyChanged("代收處理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 代收備註 holds up to 60 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收備註", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 代收備註() As String
            Get
                Return Me._代收備註
            End Get
            Set
                If Object.Equals(Me._代收備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._代收備註 = value
                    Me.SendPropertyChanged("代收備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 手續費 is SmallMoney, with the same narrow range as 折讓.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_手續費", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 手續費() As Decimal
            Get
                Return Me._手續費
            End Get
            Set
                If (Me._手續費 = value) = False Then
                    Me.SendPropertyChanging
                    Me._手續費 = value
                    Me.SendPropertyChanged("手續費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 已列印 is Bit NOT NULL, False on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已列印", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 已列印() As Boolean
            Get
                Return Me._已列印
            End Get
            Set
                If (Me._已列印 = value) = False Then
                    Me.SendPropertyChanging
                    Me._已列印 = value
                    Me.SendPropertyChanged("已列印")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 稅率 has Decimal(5,2) limits: at most 999.99, two decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set
                If (Me._稅率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._稅率 = value
                    Me.SendPropertyChanged("稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 收件簡稱 holds up to 12 characters, the width of X12送貨地點.簡稱.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收件簡稱", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 收件簡稱() As String
            Get
                Return Me._收件簡稱
            End Get
            Set
                If Object.Equals(Me._收件簡稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._收件簡稱 = value
                    Me.SendPropertyChanged("收件簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Email holds up to 200 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(200)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set
                If Object.Equals(Me._Email, value) = False Then
                    Me.SendPropertyChanging
                    Me._Email = value
                    Me.SendPropertyChanged("Email")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 會員等級 is an Int NOT NULL with no association declared to XL1客戶等級.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 會員等級() As Integer
            Get
                Return Me._會員等級
            End Get
            Set
                If (Me._會員等級 = value) = False Then
                    Me.SendPropertyChanging
                    Me._會員等級 = value
                    Me.SendPropertyChanged("會員等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 稅別 is a Byte code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set
                If (Me._稅別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 發票方式 is a Byte code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發票方式() As Byte
            Get
                Return Me._發票方式
            End Get
            Set
                If (Me._發票方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._發票方式 = value
                    Me.SendPropertyChanged("發票方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 結帳方式 is a Byte code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set
                If (Me._結帳方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 支付方式 is text of up to 8 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set
                If Object.Equals(Me._支付方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 不印單價 is Bit NOT NULL, False by default.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set
                If (Me._不印單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 合計 is a stored Money figure. No detail rows in db出貨明細 are summed into it by this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合計", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 合計() As Decimal
            Get
                Return Me._合計
            End Get
            Set
                If (Me._合計 = value) = False Then
                    Me.SendPropertyChanging
                    Me._合計 = value
                    Me.SendPropertyChanged("合計")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 業務姓名 holds up to 12 characters and is stored apart from 服務業務.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set
                If Object.Equals(Me._業務姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 助理姓名 holds up to 12 characters and is stored apart from 助理業務.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 助理姓名() As String
            Get
                Return Me._助理姓名
            End Get
            Set
                If Object.Equals(Me._助理姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._助理姓名 = value
                    Me.SendPropertyChanged("助理姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 訂單筆數 is a stored count, not taken from any collection here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 訂單筆數() As Integer
            Get
                Return Me._訂單筆數
            End Get
            Set
                If (Me._訂單筆數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._訂單筆數 = value
                    Me.SendPropertyChanged("訂單筆數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 服務業務 is an Int NOT NULL, 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set
                If (Me._服務業務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 助理業務 is an Int NOT NULL, 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 助理業務() As Integer
            Get
                Return Me._助理業務
            End Get
            Set
                If (Me._助理業務 = value) = False Then
                    Me.SendPropertyChanging
                    Me._助理業務 = value
                    Me.SendPropertyChanged("助理業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before any column property of the shipment changes, with no property name.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after a column or v客戶資料 changes, with that property's name. It is never raised
        ''' for 出貨進度E.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same contract as in B0C工單編號: it is called before the field is written.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Called after the field is written, so handlers that read the property see the new value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X01人事資料")>  _
    Partial Public Class X01人事資料
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' X01人事資料 maps dbo.X01人事資料 with the same change-notification pattern as the other entities
        ''' in this file.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _代號 As String
        Private _姓名 As String
        Private _身分證號 As String
        Private _出生日期 As System.Nullable(Of Date)
        Private _性別 As System.Nullable(Of Boolean)
        Private _住家電話 As String
        Private _行動電話 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _通訊地址 As String
        Private _電子信箱 As String
        Private _連絡人 As String
        Private _連絡人關係 As String
        Private _連絡人電話 As String
        Private _部門 As System.Nullable(Of Integer)
        Private _分機號碼 As String
        Private _職稱 As String
        Private _帳號 As String
        Private _密碼 As String
        Private _權限 As Integer
        Private _到職日期 As Date
        Private _離職日期 As System.Nullable(Of Date)
        Private _備註 As String
        Private _相片 As System.Data.Linq.Binary
        Private _檔名前導 As String
        Private _學歷 As Byte
        Private _婚姻 As Boolean
        Private _資料權限 As Byte
        Private _暱稱 As String

        ''' <summary>
        ''' 代號, 帳號 and 密碼 are NOT NULL strings that start as Nothing. 到職日期 starts at the default
        ''' Date, which SmallDateTime cannot hold. All four must be set before insert.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序 is an IDENTITY key, filled from the database after insert through AutoSync.OnInsert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If (Me._序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 代號 is NOT NULL but is not the key, so nothing in this mapping stops two rows sharing a
        ''' value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set
                If Object.Equals(Me._代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 姓名 holds up to 12 characters and may be Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set
                If Object.Equals(Me._姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 身分證號 is optional text of up to 20 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_身分證號", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 身分證號() As String
            Get
                Return Me._身分證號
            End Get
            Set
                If Object.Equals(Me._身分證號, value) = False Then
                    Me.SendPropertyChanging
                    Me._身分證號 = value
                    Me.SendPropertyChanged("身分證號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 出生日期 is an optional SmallDateTime, compared with Object.Equals so that a move from
        ''' Nothing to a date is noticed.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出生日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出生日期() As System.Nullable(Of Date)
            Get
                Return Me._出生日期
            End Get
            Set
                If Object.Equals(Me._出生日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._出生日期 = value
                    Me.SendPropertyChanged("出生日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Bit gives three states: True, False and Nothing. Object.Equals treats Nothing
        ''' as distinct from False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_性別", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 性別() As System.Nullable(Of Boolean)
            Get
                Return Me._性別
            End Get
            Set
                If Object.Equals(Me._性別, value) = False Then
                    Me.SendPropertyChanging
                    Me._性別 = value
                    Me.SendPropertyChanged("性別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 住家電話 holds up to 50 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_住家電話", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 住家電話() As String
            Get
                Return Me._住家電話
            End Get
            Set
                If Object.Equals(Me._住家電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._住家電話 = value
                    Me.SendPropertyChanged("住家電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 行動電話 holds up to 50 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_行動電話", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 行動電話() As String
            Get
                Return Me._行動電話
            End Get
            Set
                If Object.Equals(Me._行動電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._行動電話 = value
                    Me.SendPropertyChanged("行動電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 郵遞區號 is NVarChar(6) here, Unicode, unlike the VarChar(6) in S1出貨單, X12送貨地點 and X91公司.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 縣市鄉鎮 holds up to 20 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 通訊地址 holds up to 100 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_通訊地址", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 通訊地址() As String
            Get
                Return Me._通訊地址
            End Get
            Set
                If Object.Equals(Me._通訊地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._通訊地址 = value
                    Me.SendPropertyChanged("通訊地址")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 電子信箱 holds up to 100 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set
                If Object.Equals(Me._電子信箱, value) = False Then
                    Me.SendPropertyChanging
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 連絡人 holds up to 12 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 連絡人() As String
            Get
                Return Me._連絡人
            End Get
            Set
                If Object.Equals(Me._連絡人, value) = False Then
                    Me.SendPropertyChanging
                    Me._連絡人 = value
                    Me.SendPropertyChanged("連絡人")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 連絡人關係 holds at most 4 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人關係", DbType:="NVarChar(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 連絡人關係() As String
            Get
                Return Me._連絡人關係
            End Get
            Set
                If Object.Equals(Me._連絡人關係, value) = False Then
                    Me.SendPropertyChanging
                    Me._連絡人關係 = value
                    Me.SendPropertyChanged("連絡人關係")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 連絡人電話 holds up to 50 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人電話", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 連絡人電話() As String
            Get
                Return Me._連絡人電話
            End Get
            Set
                If Object.Equals(Me._連絡人電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._連絡人電話 = value
                    Me.SendPropertyChanged("連絡人電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 部門 is a nullable Int here, while X92部門's 部門 is a string and its key is 序. No association
        ''' is declared, so the number is not checked against any row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 部門() As System.Nullable(Of Integer)
            Get
                Return Me._部門
            End Get
            Set
                If Object.Equals(Me._部門, value) = False Then
                    Me.SendPropertyChanging
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 分機號碼 holds up to 12 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分機號碼", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 分機號碼() As String
            Get
                Return Me._分機號碼
            End Get
            Set
                If Object.Equals(Me._分機號碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._分機號碼 = value
                    Me.SendPropertyChanged("分機號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 職稱 holds up to 50 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職稱", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 職稱() As String
            Get
                Return Me._職稱
            End Get
            Set
                If Object.Equals(Me._職稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._職稱 = value
                    Me.SendPropertyChanged("職稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 帳號 is non-Unicode VarChar(16) NOT NULL, and a new instance holds Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set
                If Object.Equals(Me._帳號, value) = False Then
                    Me.SendPropertyChanging
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 密碼 is mapped as an ordinary VarChar(16) NOT NULL string, compared ordinally by the
        ''' setter like any other string. It must be set before insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 密碼() As String
            Get
                Return Me._密碼
            End Get
            Set
                If Object.Equals(Me._密碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._密碼 = value
                    Me.SendPropertyChanged("密碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 權限 is an Int NOT NULL, separate from the Byte 資料權限 below.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 權限() As Integer
            Get
                Return Me._權限
            End Get
            Set
                If (Me._權限 = value) = False Then
                    Me.SendPropertyChanging
                    Me._權限 = value
                    Me.SendPropertyChanged("權限")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 到職日期 is NOT NULL SmallDateTime, so it must be set on a new row and is rounded to the
        ''' minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 到職日期() As Date
            Get
                Return Me._到職日期
            End Get
            Set
                If (Me._到職日期 = value) = False Then
                    Me.SendPropertyChanging
                    Me._到職日期 = value
                    Me.SendPropertyChanged("到職日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 離職日期 is optional. Nothing in this class checks it against 到職日期.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_離職日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 離職日期() As System.Nullable(Of Date)
            Get
                Return Me._離職日期
            End Get
            Set
                If Object.Equals(Me._離職日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._離職日期 = value
                    Me.SendPropertyChanged("離職日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 備註 is an unbounded note.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If Object.Equals(Me._備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Binary maps VarBinary(MAX), so the photo has no practical size limit. Nothing is saved
        ''' as NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 相片() As System.Data.Linq.Binary
            Get
                Return Me._相片
            End Get
            Set
                ' Object.Equals here uses Binary's own Equals, so assigning a Binary with the same
                ' reference raises nothing.
                If Object.Equals(Me._相片, value) = False Then
                    Me.SendPropertyChanging
                    Me._相片 = value
                    Me.SendPropertyChanged("相片")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 檔名前導 holds at most 2 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名前導", DbType:="NVarChar(2)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 檔名前導() As String
            Get
                Return Me._檔名前導
            End Get
            Set
                If Object.Equals(Me._檔名前導, value) = False Then
                    Me.SendPropertyChanging
                    Me._檔名前導 = value
                    Me.SendPropertyChanged("檔名前導")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 學歷 is a Byte code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_學歷", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 學歷() As Byte
            Get
                Return Me._學歷
            End Get
            Set
                If (Me._學歷 = value) = False Then
                    Me.SendPropertyChanging
                    Me._學歷 = value
                    Me.SendPropertyChanged("學歷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 婚姻 is a non-nullable Bit, so unlike 性別 it has no "unknown" state; it defaults to False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_婚姻", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 婚姻() As Boolean
            Get
                Return Me._婚姻
            End Get
            Set
                If (Me._婚姻 = value) = False Then
                    Me.SendPropertyChanging
                    Me._婚姻 = value
                    Me.SendPropertyChanged("婚姻")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 資料權限 is a Byte, 0 to 255, independent of 權限.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料權限", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 資料權限() As Byte
            Get
                Return Me._資料權限
            End Get
            Set
                If (Me._資料權限 = value) = False Then
                    Me.SendPropertyChanging
                    Me._資料權限 = value
                    Me.SendPropertyChanged("資料權限")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 暱稱 holds at most 4 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暱稱", DbType:="NVarChar(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 暱稱() As String
            Get
                Return Me._暱稱
            End Get
            Set
                If Object.Equals(Me._暱稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._暱稱 = value
                    Me.SendPropertyChanged("暱稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before any column of the person changes, with an empty property name.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised with the property name after the field has changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Uses the class's shared argument instance, so no allocation happens per change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Builds named arguments for each call.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X12送貨地點")>  _
    Partial Public Class X12送貨地點
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' X12送貨地點 maps dbo.X12送貨地點. Its 客戶代號 ties it to an X11客戶資料 row through v客戶資料 further down.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _客戶代號 As String
        Private _稱呼 As String
        Private _簡稱 As String
        Private _電話 As String
        Private _傳真 As String
        Private _接洽人 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _送貨地址 As String
        Private _備註 As String
        Private _順序 As System.Nullable(Of Integer)
        Private _Email As String

        ''' <summary>
        ''' 客戶代號 and 簡稱 are NOT NULL strings left as Nothing here, so both must be set before
        ''' insert.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序 is an IDENTITY key, written back into _序 after insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If (Me._序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8) NOT NULL. It is the key column for v客戶資料, and assigning a customer there
        ''' overwrites it directly.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If Object.Equals(Me._客戶代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 稱呼 holds up to 40 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 稱呼() As String
            Get
                Return Me._稱呼
            End Get
            Set
                If Object.Equals(Me._稱呼, value) = False Then
                    Me.SendPropertyChanging
                    Me._稱呼 = value
                    Me.SendPropertyChanged("稱呼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 簡稱 is NOT NULL with at most 12 characters, while 稱呼 above is optional.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set
                If Object.Equals(Me._簡稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 電話 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set
                If Object.Equals(Me._電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 傳真 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set
                If Object.Equals(Me._傳真, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 接洽人 holds up to 14 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 接洽人() As String
            Get
                Return Me._接洽人
            End Get
            Set
                If Object.Equals(Me._接洽人, value) = False Then
                    Me.SendPropertyChanging
                    Me._接洽人 = value
                    Me.SendPropertyChanged("接洽人")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 郵遞區號 is non-Unicode VarChar(6).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 縣市鄉鎮 holds up to 20 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 送貨地址 holds up to 60 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set
                If Object.Equals(Me._送貨地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 備註 here is capped at 200 characters, unlike the unbounded notes elsewhere.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If Object.Equals(Me._備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 順序 is a nullable Int, so Nothing and 0 are distinct values for ordering. Code that sorts
        ''' on it has to place Nothing itself.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set
                If Object.Equals(Me._順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Email holds up to 200 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(200)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set
                If Object.Equals(Me._Email, value) = False Then
                    Me.SendPropertyChanging
                    Me._Email = value
                    Me.SendPropertyChanged("Email")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised with the empty-name shared arguments before each column change.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after a column change, or after v客戶資料 is assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called first in every setter, so the tracker can copy original values.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Called last in every setter.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X42產品資料")>  _
    Partial Public Class X42產品資料
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' X42產品資料 maps dbo.X42產品資料. Other parts of this file add three child collections keyed on
        ''' 序號, plus references to X41產品分類 and X11客戶資料.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _產品編號 As String
        Private _產品品名 As String
        Private _產品分類 As String
        Private _產品型式 As String
        Private _長mm As Decimal
        Private _寬mm As Decimal
        Private _高mm As Decimal
        Private _模 As Decimal
        Private _客戶代號 As String
        Private _磅數 As String
        Private _紙別 As String
        Private _條碼 As String
        Private _顏色1 As String
        Private _顏色2 As String
        Private _顏色3 As String
        Private _顏色4 As String
        Private _顏色5 As String
        Private _顏色6 As String
        Private _對應品號 As String
        Private _規格描述 As String
        Private _工單備註 As String
        Private _加工備註 As String
        Private _單位 As String
        Private _損耗率 As Decimal
        Private _交易日期 As System.Nullable(Of Date)
        Private _自定1 As String
        Private _自定2 As String
        Private _自定3 As String
        Private _自定4 As String
        Private _自定5 As String
        Private _自定6 As String
        Private _自定7 As String
        Private _自定8 As String
        Private _自定9 As String
        Private _單價台幣 As Decimal
        Private _單價美金 As Decimal
        Private _單價港幣 As Decimal
        Private _單價人民幣 As Decimal
        Private _單價日圓 As Decimal
        Private _單價英鎊 As Decimal
        Private _單價歐元 As Decimal
        Private _圖檔 As String
        Private _預設編號 As String
        Private _庫存位置 As String
        Private _安全存量 As Integer
        Private _付印尺寸 As String
        Private _刀模編號 As String
        Private _X12序號 As Integer
        Private _上光類別 As String
        Private _浪紙類別 As String
        Private _圖檔B As String

        ''' <summary>
        ''' After MyBase.New, the three EntitySet fields declared later are created, so db訂單明細,
        ''' db訂單明細V and db產品異動 are never Nothing. 產品編號 and 客戶代號 stay Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序號 is an IDENTITY key. After insert it is the value that O2訂單明細.AX42序號, VO訂單明細.AX42序號
        ''' and X43產品異動.X42序號 are matched against.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                If (Me._序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 產品編號 is NOT NULL but is not the key, so the mapping does not prevent duplicates.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set
                If Object.Equals(Me._產品編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 產品品名 holds up to 100 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set
                If Object.Equals(Me._產品品名, value) = False Then
                    Me.SendPropertyChanging
                    Me._產品品名 = value
                    Me.SendPropertyChanged("產品品名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 產品分類 is the key column for vX41產品分類. Assigning a category there overwrites this field
        ''' without raising this property's events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set
                If Object.Equals(Me._產品分類, value) = False Then
                    Me.SendPropertyChanging
                    Me._產品分類 = value
                    Me.SendPropertyChanged("產品分類")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 產品型式 holds up to 16 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set
                If Object.Equals(Me._產品型式, value) = False Then
                    Me.SendPropertyChanging
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,2) keeps two decimals and up to seven integer digits, so 12.345 is stored as
        ''' 12.35.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 長mm() As Decimal
            Get
                Return Me._長mm
            End Get
            Set
                If (Me._長mm = value) = False Then
                    Me.SendPropertyChanging
                    Me._長mm = value
                    Me.SendPropertyChanged("長mm")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 寬mm has the same Decimal(9,2) limits as 長mm.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 寬mm() As Decimal
            Get
                Return Me._寬mm
            End Get
            Set
                If (Me._寬mm = value) = False Then
                    Me.SendPropertyChanging
                    Me._寬mm = value
                    Me.SendPropertyChanged("寬mm")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 高mm has the same Decimal(9,2) limits as 長mm.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 高mm() As Decimal
            Get
                Return Me._高mm
            End Get
            Set
                If (Me._高mm = value) = False Then
                    Me.SendPropertyChanging
                    Me._高mm = value
                    Me.SendPropertyChanged("高mm")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 模 is SmallMoney: four decimals, but only about ±214,748.3648.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 模() As Decimal
            Get
                Return Me._模
            End Get
            Set
                If (Me._模 = value) = False Then
                    Me.SendPropertyChanging
                    Me._模 = value
                    Me.SendPropertyChanged("模")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 客戶代號 is the key column for v客戶資料, VarChar(8) NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If Object.Equals(Me._客戶代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 磅數 is stored as text of up to 8 characters, not as a number, so callers must parse it
        ''' before comparing values.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set
                If Object.Equals(Me._磅數, value) = False Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 紙別 holds up to 14 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙別() As String
            Get
                Return Me._紙別
            End Get
            Set
                If Object.Equals(Me._紙別, value) = False Then
                    Me.SendPropertyChanging
                    Me._紙別 = value
                    Me.SendPropertyChanged("紙別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 條碼 is non-Unicode VarChar(50).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 條碼() As String
            Get
                Return Me._條碼
            End Get
            Set
                If Object.Equals(Me._條碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._條碼 = value
                    Me.SendPropertyChanged("條碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色1 to 顏色6 here have the same six-slot layout and width as in B0C工單編號, so values can be
        ''' copied slot by slot.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set
                If Object.Equals(Me._顏色1, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色2 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色2() As String
            Get
                Return Me._顏色2
            End Get
            Set
                If Object.Equals(Me._顏色2, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色2 = value
                    Me.SendPropertyChanged("顏色2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色3 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色3() As String
            Get
                Return Me._顏色3
            End Get
            Set
                If Object.Equals(Me._顏色3, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色3 = value
                    Me.SendPropertyChanged("顏色3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色4 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色4() As String
            Get
                Return Me._顏色4
            End Get
            Set
                If Object.Equals(Me._顏色4, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色4 = value
                    Me.SendPropertyChanged("顏色4")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色5 follows the same rules as 顏色1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色5() As String
            Get
                Return Me._顏色5
            End Get
            Set
                If Object.Equals(Me._顏色5, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色5 = value
                    Me.SendPropertyChanged("顏色5")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 顏色6 is the last colour slot.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 顏色6() As String
            Get
                Return Me._顏色6
            End Get
            Set
                If Object.Equals(Me._顏色6, value) = False Then
                    Me.SendPropertyChanging
                    Me._顏色6 = value
                    Me.SendPropertyChanged("顏色6")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 對應品號 is text of up to 50 characters, the width of 產品編號. No association is declared on
        ''' it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應品號", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 對應品號() As String
            Get
                Return Me._對應品號
            End Get
            Set
                If Object.Equals(Me._對應品號, value) = False Then
                    Me.SendPropertyChanging
                    Me._對應品號 = value
                    Me.SendPropertyChanged("對應品號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 規格描述 is unbounded here but capped at 120 in B0C工單編號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格描述", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 規格描述() As String
            Get
                Return Me._規格描述
            End Get
            Set
                If Object.Equals(Me._規格描述, value) = False Then
                    Me.SendPropertyChanging
                    Me._規格描述 = value
                    Me.SendPropertyChanged("規格描述")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工單備註 is an unbounded note, like the column of the same name in B0C工單編號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單備註() As String
            Get
                Return Me._工單備註
            End Get
            Set
                If Object.Equals(Me._工單備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單備註 = value
                    Me.SendPropertyChanged("工單備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 加工備註 is an unbounded note.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 加工備註() As String
            Get
                Return Me._加工備註
            End Get
            Set
                If Object.Equals(Me._加工備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._加工備註 = value
                    Me.SendPropertyChanged("加工備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單位 holds at most 4 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set
                If Object.Equals(Me._單位, value) = False Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 損耗率 is stored as Money, so it keeps four decimals: 0.03125 becomes 0.0313.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗率", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 損耗率() As Decimal
            Get
                Return Me._損耗率
            End Get
            Set
                If (Me._損耗率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._損耗率 = value
                    Me.SendPropertyChanged("損耗率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Date column drops the time of day. Nothing is saved as NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易日期", DbType:="Date", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 交易日期() As System.Nullable(Of Date)
            Get
                Return Me._交易日期
            End Get
            Set
                If Object.Equals(Me._交易日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._交易日期 = value
                    Me.SendPropertyChanged("交易日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定1 to 自定9 are nine separate 30-character text columns with no further structure here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定1", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定1() As String
            Get
                Return Me._自定1
            End Get
            Set
                If Object.Equals(Me._自定1, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定1 = value
                    Me.SendPropertyChanged("自定1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定2 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定2", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定2() As String
            Get
                Return Me._自定2
            End Get
            Set
                If Object.Equals(Me._自定2, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定2 = value
                    Me.SendPropertyChanged("自定2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定3 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定3", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定3() As String
            Get
                Return Me._自定3
            End Get
            Set
                If Object.Equals(Me._自定3, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定3 = value
                    Me.SendPropertyChanged("自定3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定4 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定4", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定4() As String
            Get
                Return Me._自定4
            End Get
            Set
                If Object.Equals(Me._自定4, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定4 = value
                    Me.SendPropertyChanged("自定4")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定5 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定5", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定5() As String
            Get
                Return Me._自定5
            End Get
            Set
                If Object.Equals(Me._自定5, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定5 = value
                    Me.SendPropertyChanged("自定5")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定6 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定6", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定6() As String
            Get
                Return Me._自定6
            End Get
            Set
                If Object.Equals(Me._自定6, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定6 = value
                    Me.SendPropertyChanged("自定6")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定7 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定7", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定7() As String
            Get
                Return Me._自定7
            End Get
            Set
                If Object.Equals(Me._自定7, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定7 = value
                    Me.SendPropertyChanged("自定7")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定8 follows the same rules as 自定1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定8", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定8() As String
            Get
                Return Me._自定8
            End Get
            Set
                If Object.Equals(Me._自定8, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定8 = value
                    Me.SendPropertyChanged("自定8")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 自定9 is the last of the nine custom columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定9", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自定9() As String
            Get
                Return Me._自定9
            End Get
            Set
                If Object.Equals(Me._自定9, value) = False Then
                    Me.SendPropertyChanging
                    Me._自定9 = value
                    Me.SendPropertyChanged("自定9")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The seven 單價 columns are independent Money NOT NULL values. No conversion between them
        ''' happens in this class, and each starts at 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價台幣", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價台幣() As Decimal
            Get
                Return Me._單價台幣
            End Get
            Set
                If (Me._單價台幣 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價台幣 = value
                    Me.SendPropertyChanged("單價台幣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價美金 is Money NOT NULL, 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價美金", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價美金() As Decimal
            Get
                Return Me._單價美金
            End Get
            Set
                If (Me._單價美金 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價美金 = value
                    Me.SendPropertyChanged("單價美金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價港幣 is Money NOT NULL, 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價港幣", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價港幣() As Decimal
            Get
                Return Me._單價港幣
            End Get
            Set
                If (Me._單價港幣 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價港幣 = value
                    Me.SendPropertyChanged("單價港幣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價人民幣 is Money NOT NULL, 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價人民幣", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價人民幣() As Decimal
            Get
                Return Me._單價人民幣
            End Get
            Set
                If (Me._單價人民幣 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價人民幣 = value
                    Me.SendPropertyChanged("單價人民幣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價日圓 is Money NOT NULL, 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價日圓", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價日圓() As Decimal
            Get
                Return Me._單價日圓
            End Get
            Set
                If (Me._單價日圓 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價日圓 = value
                    Me.SendPropertyChanged("單價日圓")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價英鎊 is Money NOT NULL, 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價英鎊", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價英鎊() As Decimal
            Get
                Return Me._單價英鎊
            End Get
            Set
                If (Me._單價英鎊 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價英鎊 = value
                    Me.SendPropertyChanged("單價英鎊")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 單價歐元 is Money NOT NULL, 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價歐元", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價歐元() As Decimal
            Get
                Return Me._單價歐元
            End Get
            Set
                If (Me._單價歐元 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價歐元 = value
                    Me.SendPropertyChanged("單價歐元")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 圖檔 holds up to 50 characters, the same width as 圖檔B.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 圖檔() As String
            Get
                Return Me._圖檔
            End Get
            Set
                If Object.Equals(Me._圖檔, value) = False Then
                    Me.SendPropertyChanging
                    Me._圖檔 = value
                    Me.SendPropertyChanged("圖檔")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 預設編號 holds up to 12 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預設編號", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 預設編號() As String
            Get
                Return Me._預設編號
            End Get
            Set
                If Object.Equals(Me._預設編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._預設編號 = value
                    Me.SendPropertyChanged("預設編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 庫存位置 holds up to 12 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 庫存位置() As String
            Get
                Return Me._庫存位置
            End Get
            Set
                If Object.Equals(Me._庫存位置, value) = False Then
                    Me.SendPropertyChanging
                    Me._庫存位置 = value
                    Me.SendPropertyChanged("庫存位置")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 安全存量 is an Int NOT NULL, 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 安全存量() As Integer
            Get
                Return Me._安全存量
            End Get
            Set
                If (Me._安全存量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._安全存量 = value
                    Me.SendPropertyChanged("安全存量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 付印尺寸 holds up to 18 characters, the width of B0C工單編號.成品尺寸.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set
                If Object.Equals(Me._付印尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 刀模編號 holds up to 30 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 刀模編號() As String
            Get
                Return Me._刀模編號
            End Get
            Set
                If Object.Equals(Me._刀模編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._刀模編號 = value
                    Me.SendPropertyChanged("刀模編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' X12序號 is an Int NOT NULL with no association declared in this file, so it is not checked
        ''' against X12送貨地點.序 and is 0 when unset.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set
                If (Me._X12序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 上光類別 holds up to 30 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上光類別", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 上光類別() As String
            Get
                Return Me._上光類別
            End Get
            Set
                If Object.Equals(Me._上光類別, value) = False Then
                    Me.SendPropertyChanging
                    Me._上光類別 = value
                    Me.SendPropertyChanged("上光類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 浪紙類別 holds up to 30 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_浪紙類別", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 浪紙類別() As String
            Get
                Return Me._浪紙類別
            End Get
            Set
                If Object.Equals(Me._浪紙類別, value) = False Then
                    Me.SendPropertyChanging
                    Me._浪紙類別 = value
                    Me.SendPropertyChanged("浪紙類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 圖檔B holds up to 50 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔B", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 圖檔B() As String
            Get
                Return Me._圖檔B
            End Get
            Set
                If Object.Equals(Me._圖檔B, value) = False Then
                    Me.SendPropertyChanging
                    Me._圖檔B = value
                    Me.SendPropertyChanged("圖檔B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before each column change and before the association setters further down change
        ''' their reference.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after changes, under the column name or the association property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called at the start of every change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Called at the end of every change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X91公司資料")>  _
    Partial Public Class X91公司
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' X91公司 maps dbo.X91公司資料, so the class name is not the table name. Its 序號 keys two child
        ''' collections added further down.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _名稱 As String
        Private _簡稱 As String
        Private _統一編號 As String
        Private _電話 As String
        Private _傳真 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _公司地址 As String
        Private _電子信箱 As String
        Private _FTP1 As String
        Private _FTP2 As String
        Private _大圖位置 As String
        Private _備註 As String
        Private _停用 As Boolean
        Private _順序 As System.Nullable(Of Integer)

        ''' <summary>
        ''' After MyBase.New, _db訂單 and _db客戶資料 are created. 簡稱 is the only NOT NULL string, and it
        ''' starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序號 is an IDENTITY key. O1訂單.入單來源 and X11客戶資料.業務歸屬 are matched against it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                If (Me._序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 名稱 is optional and holds up to 40 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set
                If Object.Equals(Me._名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._名稱 = value
                    Me.SendPropertyChanged("名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 簡稱 is NOT NULL with at most 8 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set
                If Object.Equals(Me._簡稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 統一編號 is non-Unicode VarChar(20).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set
                If Object.Equals(Me._統一編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 電話 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set
                If Object.Equals(Me._電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 傳真 holds only 24 characters here, against 32 in S1出貨單 and X12送貨地點.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set
                If Object.Equals(Me._傳真, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 郵遞區號 is VarChar(6).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 縣市鄉鎮 holds up to 20 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 公司地址 holds up to 60 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 公司地址() As String
            Get
                Return Me._公司地址
            End Get
            Set
                If Object.Equals(Me._公司地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._公司地址 = value
                    Me.SendPropertyChanged("公司地址")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 電子信箱 holds 60 characters here, fewer than X01人事資料's 100.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set
                If Object.Equals(Me._電子信箱, value) = False Then
                    Me.SendPropertyChanging
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' FTP1 holds up to 50 characters of text.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FTP1", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property FTP1() As String
            Get
                Return Me._FTP1
            End Get
            Set
                If Object.Equals(Me._FTP1, value) = False Then
                    Me.SendPropertyChanging
                    Me._FTP1 = value
                    Me.SendPropertyChanged("FTP1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' FTP2 holds up to 50 characters of text.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FTP2", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property FTP2() As String
            Get
                Return Me._FTP2
            End Get
            Set
                If Object.Equals(Me._FTP2, value) = False Then
                    Me.SendPropertyChanging
                    Me._FTP2 = value
                    Me.SendPropertyChanged("FTP2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 大圖位置 holds up to 100 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖位置", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 大圖位置() As String
            Get
                Return Me._大圖位置
            End Get
            Set
                If Object.Equals(Me._大圖位置, value) = False Then
                    Me.SendPropertyChanging
                    Me._大圖位置 = value
                    Me.SendPropertyChanged("大圖位置")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 備註 holds up to 100 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If Object.Equals(Me._備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 停用 is Bit NOT NULL, False by default. Nothing in this class filters on it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set
                If (Me._停用 = value) = False Then
                    Me.SendPropertyChanging
                    Me._停用 = value
                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 順序 is a nullable Int: Nothing and 0 are different values.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set
                If Object.Equals(Me._順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before a column change, without a name.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after a column change, with its name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called before the field is written.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Called after the field is written.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X92公司部門")>  _
    Partial Public Class X92部門
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' X92部門 maps dbo.X92公司部門. It stores its company as the plain number X91序號, with no
        ''' association declared.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _X91序號 As Integer
        Private _部門 As String
        Private _順序 As System.Nullable(Of Integer)
        Private _電話 As String
        Private _傳真 As String

        ''' <summary>
        ''' 部門 is the only NOT NULL string, and it is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序 is an IDENTITY key, filled in after insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If (Me._序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' X91序號 is an Int NOT NULL, 0 on a new instance, and is not checked against X91公司 here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X91序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property X91序號() As Integer
            Get
                Return Me._X91序號
            End Get
            Set
                If (Me._X91序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._X91序號 = value
                    Me.SendPropertyChanged("X91序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 部門 is the department's text, NOT NULL, up to 20 characters. It is the name, while
        ''' X01人事資料.部門 is a number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 部門() As String
            Get
                Return Me._部門
            End Get
            Set
                If Object.Equals(Me._部門, value) = False Then
                    Me.SendPropertyChanging
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 順序 is a nullable Int.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set
                If Object.Equals(Me._順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 電話 holds up to 32 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set
                If Object.Equals(Me._電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 傳真 holds up to 24 characters, the same width as X91公司.傳真.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set
                If Object.Equals(Me._傳真, value) = False Then
                    Me.SendPropertyChanging
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before each column change.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after each column change, with the name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Uses the shared empty-name arguments.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Allocates named arguments for each change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.XL1客戶等級")>  _
    Partial Public Class XL1客戶等級
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' XL1客戶等級 maps dbo.XL1客戶等級, a table of level settings. It has several NOT NULL text
        ''' columns and no associations.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _價格序號 As Byte
        Private _等級代碼 As String
        Private _等級名稱 As String
        Private _是否會員 As Boolean
        Private _加工免費 As Boolean
        Private _啟用等級 As Boolean
        Private _啟用超額 As Boolean
        Private _超額提醒 As Integer
        Private _超額鎖定 As Integer
        Private _提醒文字 As String
        Private _出貨備註 As String
        Private _順序 As Integer
        Private _會員點數 As Decimal

        ''' <summary>
        ''' 等級代碼, 等級名稱, 提醒文字 and 出貨備註 are NOT NULL strings, and all start as Nothing. Each needs a
        ''' value, even "", before insert.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序 is an IDENTITY key, written back after insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If (Me._序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 價格序號 is a Byte, 0 to 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格序號", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 價格序號() As Byte
            Get
                Return Me._價格序號
            End Get
            Set
                If (Me._價格序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._價格序號 = value
                    Me.SendPropertyChanged("價格序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 等級代碼 is NOT NULL with at most 4 characters. It is not the key, so duplicates are not
        ''' prevented by this mapping.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 等級代碼() As String
            Get
                Return Me._等級代碼
            End Get
            Set
                If Object.Equals(Me._等級代碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._等級代碼 = value
                    Me.SendPropertyChanged("等級代碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 等級名稱 is NOT NULL with at most 8 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 等級名稱() As String
            Get
                Return Me._等級名稱
            End Get
            Set
                If Object.Equals(Me._等級名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._等級名稱 = value
                    Me.SendPropertyChanged("等級名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 是否會員 is Bit NOT NULL, False by default.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_是否會員", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 是否會員() As Boolean
            Get
                Return Me._是否會員
            End Get
            Set
                If (Me._是否會員 = value) = False Then
                    Me.SendPropertyChanging
                    Me._是否會員 = value
                    Me.SendPropertyChanged("是否會員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 加工免費 is Bit NOT NULL, False by default.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工免費", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 加工免費() As Boolean
            Get
                Return Me._加工免費
            End Get
            Set
                If (Me._加工免費 = value) = False Then
                    Me.SendPropertyChanging
                    Me._加工免費 = value
                    Me.SendPropertyChanged("加工免費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 啟用等級 is Bit NOT NULL, False by default.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用等級", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 啟用等級() As Boolean
            Get
                Return Me._啟用等級
            End Get
            Set
                If (Me._啟用等級 = value) = False Then
                    Me.SendPropertyChanging
                    Me._啟用等級 = value
                    Me.SendPropertyChanged("啟用等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 啟用超額 is Bit NOT NULL. It is stored independently of 超額提醒 and 超額鎖定.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用超額", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 啟用超額() As Boolean
            Get
                Return Me._啟用超額
            End Get
            Set
                If (Me._啟用超額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._啟用超額 = value
                    Me.SendPropertyChanged("啟用超額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 超額提醒 is an Int NOT NULL. Nothing here requires it to be below 超額鎖定.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額提醒", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 超額提醒() As Integer
            Get
                Return Me._超額提醒
            End Get
            Set
                If (Me._超額提醒 = value) = False Then
                    Me.SendPropertyChanging
                    Me._超額提醒 = value
                    Me.SendPropertyChanged("超額提醒")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 超額鎖定 is an Int NOT NULL, 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額鎖定", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 超額鎖定() As Integer
            Get
                Return Me._超額鎖定
            End Get
            Set
                If (Me._超額鎖定 = value) = False Then
                    Me.SendPropertyChanging
                    Me._超額鎖定 = value
                    Me.SendPropertyChanged("超額鎖定")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 提醒文字 is NOT NULL with up to 100 characters, so "" is the smallest value it can take.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提醒文字", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 提醒文字() As String
            Get
                Return Me._提醒文字
            End Get
            Set
                If Object.Equals(Me._提醒文字, value) = False Then
                    Me.SendPropertyChanging
                    Me._提醒文字 = value
                    Me.SendPropertyChanged("提醒文字")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 出貨備註 is NOT NULL with up to 500 characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(500) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨備註() As String
            Get
                Return Me._出貨備註
            End Get
            Set
                If Object.Equals(Me._出貨備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨備註 = value
                    Me.SendPropertyChanged("出貨備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the nullable 順序 in X12送貨地點, X91公司 and X92部門, this one is an Int NOT NULL
        ''' defaulting to 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set
                If (Me._順序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,1) keeps one decimal and at most 9999.9, so 12.34 is stored as 12.3.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 會員點數() As Decimal
            Get
                Return Me._會員點數
            End Get
            Set
                If (Me._會員點數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._會員點數 = value
                    Me.SendPropertyChanged("會員點數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before each column change.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after each column change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called first in each setter.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Called last in each setter.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ' Views DC訂單DataContext lists as tables but no caller reads: their classes map the view and no column.
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VS1日累計")>  _
    Partial Public Class VS1日累計
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VAM收款月結餘額")>  _
    Partial Public Class VAM收款月結餘額
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VOX產品訂單")>  _
    Partial Public Class VOX產品訂單
    End Class
    ' the other side of associations that the existing entity classes of this namespace name
    Partial Public Class X42產品資料

        ''' <summary>
        ''' The EntitySet is created with the instance, so db訂單明細 is never Nothing. It gets no add
        ''' or remove callbacks, so adding an O2訂單明細 here does nothing to that entity from this
        ''' side.
        ''' </summary>
        Private _db訂單明細 As New System.Data.Linq.EntitySet(Of O2訂單明細)

        ''' <summary>
        ''' The one-to-many side: the set holds O2訂單明細 rows whose AX42序號 equals this row's 序號.
        ''' Without IsForeignKey, the key lives on the child.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_O2訂單明細", Storage:="_db訂單明細", ThisKey:="序號", OtherKey:="AX42序號")>  _
        Public Property db訂單明細() As System.Data.Linq.EntitySet(Of O2訂單明細)
            Get
                Return Me._db訂單明細
            End Get
            Set
                ' Assign replaces the set's contents with the given items but keeps the same
                ' EntitySet object, so references to db訂單明細 stay valid.
                Me._db訂單明細.Assign(value)
            End Set
        End Property
    End Class

    Partial Public Class X42產品資料

        ''' <summary>
        ''' EntityRef is a structure and needs no New. Its default holds no entity, and
        ''' HasLoadedOrAssignedValue is False until it is loaded or assigned.
        ''' </summary>
        Private _vX41產品分類 As System.Data.Linq.EntityRef(Of X41產品分類)

        ''' <summary>
        ''' IsForeignKey marks this side as holding the key: this row's 產品分類 refers to X41產品分類.產品分類.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X41產品分類_X42產品資料", Storage:="_vX41產品分類", ThisKey:="產品分類", OtherKey:="產品分類", IsForeignKey:=true)>  _
        Public Property vX41產品分類() As X41產品分類
            Get
                Return Me._vX41產品分類.Entity
            End Get
            Set
                ' The second test lets the first assignment through even when value equals the
                ' current Entity, such as Nothing on a reference never loaded, so that the
                ' reference counts as assigned. Reading Entity in the first test loads any pending
                ' deferred value.
                If ((Object.Equals(Me._vX41產品分類.Entity, value) = False) OrElse (Me._vX41產品分類.HasLoadedOrAssignedValue = False)) Then
                    ' Raised before both the reference and the key field change, so the tracker's
                    ' copy of original values still holds the old 產品分類.
                    Me.SendPropertyChanging
                    Me._vX41產品分類.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' The storage field is written directly to keep the key column in step
                        ' with the referenced category, so no PropertyChanged for 產品分類 follows.
                        ' Assigning Nothing leaves 產品分類 as it was.
                        Me._產品分類 = value.產品分類
                    End If
                    ' Only the association's name is announced, so bindings on 產品分類 do not hear of
                    ' the new key.
                    Me.SendPropertyChanged("vX41產品分類")
                End If
            End Set
        End Property
    End Class

    Partial Public Class S1出貨單

        ''' <summary>
        ''' Created with the instance, so db出貨明細 is never Nothing. There are no add or remove
        ''' callbacks.
        ''' </summary>
        Private _db出貨明細 As New System.Data.Linq.EntitySet(Of S2出貨明細)

        ''' <summary>
        ''' Holds S2出貨明細 rows whose 出貨單號 equals this shipment's identity 出貨單號. A new shipment has no
        ''' number until it is inserted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="S1出貨單_S2出貨明細", Storage:="_db出貨明細", ThisKey:="出貨單號", OtherKey:="出貨單號")>  _
        Public Property db出貨明細() As System.Data.Linq.EntitySet(Of S2出貨明細)
            Get
                Return Me._db出貨明細
            End Get
            Set
                ' Assign swaps the contents and keeps the same EntitySet instance.
                Me._db出貨明細.Assign(value)
            End Set
        End Property
    End Class

    Partial Public Class B0C工單編號

        ''' <summary>
        ''' Created with the instance, so db訂單製作 is never Nothing.
        ''' </summary>
        Private _db訂單製作 As New System.Data.Linq.EntitySet(Of OW訂單製作)

        ''' <summary>
        ''' Holds OW訂單製作 rows whose 工單編號 equals this row's key. Because the key is assigned by
        ''' callers, rows can be matched before insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0C工單編號_OW訂單製作", Storage:="_db訂單製作", ThisKey:="工單編號", OtherKey:="工單編號")>  _
        Public Property db訂單製作() As System.Data.Linq.EntitySet(Of OW訂單製作)
            Get
                Return Me._db訂單製作
            End Get
            Set
                ' Assign replaces the contents of the existing set.
                Me._db訂單製作.Assign(value)
            End Set
        End Property
    End Class

    Partial Public Class X91公司

        ''' <summary>
        ''' Created with the instance. It has no callbacks, so adding an O1訂單 does not set its 入單來源.
        ''' </summary>
        Private _db訂單 As New System.Data.Linq.EntitySet(Of O1訂單)

        ''' <summary>
        ''' Matches O1訂單 rows whose 入單來源 equals this company's identity 序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X91公司_O1訂單", Storage:="_db訂單", ThisKey:="序號", OtherKey:="入單來源")>  _
        Public Property db訂單() As System.Data.Linq.EntitySet(Of O1訂單)
            Get
                Return Me._db訂單
            End Get
            Set
                ' Assign replaces the contents; the field keeps the same EntitySet.
                Me._db訂單.Assign(value)
            End Set
        End Property
    End Class

    Partial Public Class X42產品資料

        ''' <summary>
        ''' A second collection on 序號, holding VO訂單明細 rather than O2訂單明細. It is created with the
        ''' instance.
        ''' </summary>
        Private _db訂單明細V As New System.Data.Linq.EntitySet(Of VO訂單明細)

        ''' <summary>
        ''' Keyed on AX42序號 like db訂單明細, but it returns VO訂單明細 objects. The two sets are loaded and
        ''' tracked separately.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_VO訂單明細", Storage:="_db訂單明細V", ThisKey:="序號", OtherKey:="AX42序號")>  _
        Public Property db訂單明細V() As System.Data.Linq.EntitySet(Of VO訂單明細)
            Get
                Return Me._db訂單明細V
            End Get
            Set
                ' Assign replaces the contents of the existing set.
                Me._db訂單明細V.Assign(value)
            End Set
        End Property
    End Class

    Partial Public Class X91公司

        ''' <summary>
        ''' Created with the instance, so db客戶資料 is never Nothing.
        ''' </summary>
        Private _db客戶資料 As New System.Data.Linq.EntitySet(Of X11客戶資料)

        ''' <summary>
        ''' Matches X11客戶資料 rows whose 業務歸屬 equals this 序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X91公司_X11客戶資料", Storage:="_db客戶資料", ThisKey:="序號", OtherKey:="業務歸屬")>  _
        Public Property db客戶資料() As System.Data.Linq.EntitySet(Of X11客戶資料)
            Get
                Return Me._db客戶資料
            End Get
            Set
                ' Assign replaces the contents of the existing set.
                Me._db客戶資料.Assign(value)
            End Set
        End Property
    End Class

    Partial Public Class X12送貨地點

        ''' <summary>
        ''' A default EntityRef: it has no customer until loaded or assigned.
        ''' </summary>
        Private _v客戶資料 As System.Data.Linq.EntityRef(Of X11客戶資料)

        ''' <summary>
        ''' This row's 客戶代號 refers to X11客戶資料.客戶代號. IsForeignKey puts the key on this side.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X12送貨地點", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
        Public Property v客戶資料() As X11客戶資料
            Get
                Return Me._v客戶資料.Entity
            End Get
            Set
                ' The HasLoadedOrAssignedValue test lets a first assignment of the current value,
                ' including Nothing, go through and mark the reference as assigned.
                If ((Object.Equals(Me._v客戶資料.Entity, value) = False) OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
                    ' Raised before the key field is overwritten, so the original 客戶代號 is what the
                    ' tracker copies.
                    Me.SendPropertyChanging
                    Me._v客戶資料.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Writes _客戶代號 without that property's events. Assigning Nothing leaves
                        ' the NOT NULL code unchanged.
                        Me._客戶代號 = value.客戶代號
                    End If
                    ' Announces v客戶資料 only. A listener on 客戶代號 is not told the code changed.
                    Me.SendPropertyChanged("v客戶資料")
                End If
            End Set
        End Property
    End Class

    Partial Public Class S1出貨單

        ''' <summary>
        ''' The default EntityRef holds no customer until it is loaded or assigned.
        ''' </summary>
        Private _v客戶資料 As System.Data.Linq.EntityRef(Of X11客戶資料)

        ''' <summary>
        ''' The shipment's 客戶代號 refers to X11客戶資料.客戶代號, with the key held here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_S1出貨單", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
        Public Property v客戶資料() As X11客戶資料
            Get
                Return Me._v客戶資料.Entity
            End Get
            Set
                ' The second test lets a first assignment through even if it equals the current
                ' Entity.
                If ((Object.Equals(Me._v客戶資料.Entity, value) = False) OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
                    ' Raised before the reference and 客戶代號 change, for the tracker's copy of
                    ' original values.
                    Me.SendPropertyChanging
                    Me._v客戶資料.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Keeps 客戶代號 in step with the chosen customer by writing storage directly.
                        ' With Nothing, the old code stays.
                        Me._客戶代號 = value.客戶代號
                    End If
                    ' Only v客戶資料 is named, not 客戶代號.
                    Me.SendPropertyChanged("v客戶資料")
                End If
            End Set
        End Property
    End Class

    Partial Public Class X42產品資料

        ''' <summary>
        ''' The default EntityRef holds no customer until it is loaded or assigned.
        ''' </summary>
        Private _v客戶資料 As System.Data.Linq.EntityRef(Of X11客戶資料)

        ''' <summary>
        ''' The product's 客戶代號 refers to X11客戶資料.客戶代號, with the key held on this side.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X42產品資料", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
        Public Property v客戶資料() As X11客戶資料
            Get
                Return Me._v客戶資料.Entity
            End Get
            Set
                ' The HasLoadedOrAssignedValue test forces the first assignment through.
                If ((Object.Equals(Me._v客戶資料.Entity, value) = False) OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
                    ' Raised before the key changes, so the original 客戶代號 is kept for update
                    ' tracking.
                    Me.SendPropertyChanging
                    Me._v客戶資料.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Copies the customer's code into storage without raising 客戶代號's events.
                        ' Assigning Nothing leaves it unchanged.
                        Me._客戶代號 = value.客戶代號
                    End If
                    ' Announces the association under v客戶資料.
                    Me.SendPropertyChanged("v客戶資料")
                End If
            End Set
        End Property
    End Class

    Partial Public Class X42產品資料

        ''' <summary>
        ''' Created with the instance, so db產品異動 is never Nothing.
        ''' </summary>
        Private _db產品異動 As New System.Data.Linq.EntitySet(Of X43產品異動)

        ''' <summary>
        ''' Matches X43產品異動 rows whose X42序號 equals this product's identity 序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_X43產品異動", Storage:="_db產品異動", ThisKey:="序號", OtherKey:="X42序號")>  _
        Public Property db產品異動() As System.Data.Linq.EntitySet(Of X43產品異動)
            Get
                Return Me._db產品異動
            End Get
            Set
                ' Assign replaces the contents of the existing set.
                Me._db產品異動.Assign(value)
            End Set
        End Property
    End Class
    Partial Public Class S1出貨單
        ''' <summary>出貨進度 read as frm.A1.E1_出貨進度</summary>
        Public ReadOnly Property 出貨進度E() As frm.A1.E1_出貨進度
            Get
                ' Passes the stored Byte to Vic.Func.EnumParse with frm.A1.E1_出貨進度 as the type
                ' argument, reading the field so no events fire. The property is read-only and its
                ' name is never raised in PropertyChanged, so a binding on 出貨進度E does not refresh
                ' when 出貨進度 is set.
                Return Vic.Func.EnumParse(Of frm.A1.E1_出貨進度)(Me._出貨進度)
            End Get
        End Property
    End Class
End Namespace
