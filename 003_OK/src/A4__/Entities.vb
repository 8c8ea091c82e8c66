' LINQ to SQL entity classes that DC工單DataContext maps (Table(Of …)) but no file held, written as the O/R designer
' writes them, on the columns of their tables in db/schema.sql; associations only where callers use them.
Imports System.Data.Linq

Namespace A4工單

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B0C工單編號")>  _
    Partial Public Class B0C工單編號
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every setter in this class raises PropertyChanging with this one shared instance, whose
        ''' property name is empty, so a listener learns only that some column of the row is about
        ''' to change. LINQ to SQL's change tracker needs nothing more: on the first such event for
        ''' a tracked row it copies the row's current values as the originals it later compares
        ''' against. Sharing one object across all instances avoids an allocation per assignment.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' The column attributes below name these private fields as Storage, so LINQ to SQL fills
        ''' them directly when it materializes a row from dbo.B0C工單編號. Loading a row therefore runs
        ''' no setter and raises no change event; only assignments made through the public
        ''' properties are tracked.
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
        ''' Apart from the base call the constructor sets nothing. A new instance starts with
        ''' Nothing in every String and Nullable field, 0 in the numeric ones, False in the
        ''' Booleans, and Date.MinValue in 工單日期 and 預交日期. Those defaults are what an insert sends
        ''' for any column the caller leaves unassigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 工單編號 is the only primary key, and the database does not generate it, so the caller must
        ''' assign it before InsertOnSubmit. The DataContext identity cache keys tracked rows on
        ''' this value, so two queries that return the same key give back the same object. LINQ to
        ''' SQL refuses a change to this value on a row it already tracks. NVarChar(12) limits it to
        ''' 12 characters, but the setter checks no length, so a longer value fails only when the
        ''' server receives it at SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", IsPrimaryKey:=True, CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' Object.Equals compares strings ordinally, so reassigning identical text marks
                ' nothing, while a change of case alone, such as "ab" to "AB", raises both events
                ' and puts the column into the next UPDATE. The Changing event fires before the
                ' field is written so the tracker can copy the old value first. If the two steps
                ' were swapped, the snapshot would already hold the new value and the edit would
                ' not be saved.
                If Object.Equals(Me._工單編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UpdateCheck.Never is set on every column of this class and keeps all of them out of the
        ''' WHERE clause of generated UPDATE and DELETE statements. A row is therefore found by 工單編號
        ''' alone, and an edit saved by another user between this load and SubmitChanges is
        ''' overwritten instead of being reported as a ChangeConflictException. TinyInt and Byte
        ''' share the range 0 to 255, so no value this property can hold overflows the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單類別() As Byte
            Get
                Return Me._工單類別
            End Get
            Set
                ' A new instance already holds 0, so assigning 0 before the first save raises no
                ' events. The inserted row still carries 0 here, because an INSERT writes every
                ' mapped column that is not generated by the database.
                If (Me._工單類別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._工單類別 = value
                    Me.SendPropertyChanged("工單類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is a nullable NVarChar(100). Nothing is stored as NULL and "" as an empty
        ''' string, and these two stored values stay distinct when the row is read back. Text longer
        ''' than 100 characters is refused by the server at SubmitChanges.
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
        ''' SmallDateTime NOT NULL accepts only 1900-01-01 through 2079-06-06, but a new instance
        ''' holds Date.MinValue (0001-01-01), so an insert fails unless this property is set first.
        ''' The server keeps minutes, not seconds: 29.998 seconds or less round down and anything
        ''' above rounds up. So 10:15:29 comes back as 10:15 and 10:15:30 as 10:16.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set
                ' Date = compares ticks, so assigning a value that differs only in seconds counts
                ' as a change and raises both events. This happens even when the server would
                ' round both values to the same minute.
                If (Me._工單日期 = value) = False Then
                    Me.SendPropertyChanging
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(8), unlike 客戶代號 in X42產品資料, which is VarChar(8) NOT NULL. No
        ''' association in this file uses this column, so nothing here checks the code against
        ''' another table.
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
        ''' NChar(1) NOT NULL is fixed width: the server pads "" to a single space and rejects two
        ''' or more characters. With CanBeNull False and a NOT NULL column, a new row must carry a
        ''' value, because Nothing cannot be stored here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 組別() As String
            Get
                Return Me._組別
            End Get
            Set
                ' The stored value comes back padded, so a row saved with "" reloads holding " ".
                ' Assigning "" to that reloaded row then counts as a change under Object.Equals
                ' and sends an UPDATE that stores the same padded space again.
                If Object.Equals(Me._組別, value) = False Then
                    Me.SendPropertyChanging
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Integer and Int share the range -2,147,483,648 to 2,147,483,647, so nothing assigned
        ''' here can overflow the column. A new row inserts 0 unless the caller sets it. This number
        ''' is stored apart from 業務姓名, and neither setter writes the other.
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
        ''' Like 業務, this is a plain Int NOT NULL with no association in this file. Assigning it
        ''' leaves 工務姓名 untouched, so if the two must agree, the caller has to write both.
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
        ''' Money keeps four decimal places within roughly ±922 trillion. A value read back
        ''' therefore carries at most four decimals, and a value outside that range fails at
        ''' SubmitChanges. The .NET Decimal side has no such limits, and the setter enforces none.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 未稅總額() As Decimal
            Get
                Return Me._未稅總額
            End Get
            Set
                ' Decimal = ignores trailing zeros, so with 100.5 held, assigning 100.50 is no
                ' change. No events fire and the row is not marked modified, even though the two
                ' values have different scales.
                If (Me._未稅總額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._未稅總額 = value
                    Me.SendPropertyChanged("未稅總額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This value is stored, not computed. Nothing in this class derives 未稅成本 from other
        ''' columns or refreshes 未稅毛利 and 未稅利率 when it changes, so each of these holds whatever the
        ''' caller last assigned.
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
        ''' This is not recalculated when 未稅總額 or 未稅成本 changes. Assigning either of those leaves
        ''' this value as it was until a caller assigns it directly.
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
        ''' Decimal(5,2) holds -999.99 to 999.99 with two decimal places. So 12.5 is read back as
        ''' 12.50, and 1000 overflows the column. The failure rolls back the whole SubmitChanges
        ''' call, which runs in one transaction.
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
        ''' NVarChar(MAX) allows up to 2 GB, so no practical length limit applies. The attribute
        ''' does not ask for delayed loading, so the whole text comes back with every query that
        ''' materializes this row.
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
        ''' This is another nullable NVarChar(MAX) note column. An empty string and Nothing stay
        ''' distinct when saved, and like 工單備註 it is loaded with every row.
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
        ''' This is a nullable SmallDateTime. Left as Nothing, it is inserted as NULL, so unlike
        ''' 工單日期 a new instance needs no value here. A date outside 1900 through 2079 is still
        ''' refused by the server, and seconds are rounded to the minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印時間", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印時間() As System.Nullable(Of Date)
            Get
                Return Me._付印時間
            End Get
            Set
                ' Object.Equals boxes both Nullable(Of Date) values. Nothing against Nothing is
                ' equal and raises no events, Nothing against any date is a change, and two dates
                ' compare by ticks.
                If Object.Equals(Me._付印時間, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, kept apart from the NVarChar(100) 付印數量s column further down.
        ''' Neither setter writes the other, so a caller changing one must set the other too if the
        ''' two are to agree.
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
        ''' This is a nullable NVarChar(20). Up to 20 characters are kept, and a longer value is
        ''' refused when SubmitChanges sends it.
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
        ''' This is a nullable NVarChar(30). Change detection is ordinal, so trailing spaces or
        ''' different case count as a new value and are written back.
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
        ''' NVarChar(8) NOT NULL with CanBeNull False: a new row must assign this, because the
        ''' server rejects NULL here. An empty string is accepted and stored as it is, since
        ''' NVarChar does not pad.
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
        ''' This is a nullable NVarChar(12), the same width as the 工單編號 key. No association in this
        ''' file links it to another table, so the value is not checked against one.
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
        ''' This is an Int NOT NULL that the class gives no range or meaning. Any Integer is
        ''' accepted and saved, and a new instance inserts 0.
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
        ''' This is nullable Money, so NULL and 0 are separate stored states. Nothing is inserted as
        ''' NULL, while 0 is stored and read back as 0.0000, and Object.Equals treats the two as
        ''' different.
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
        ''' Like 原始成本, this is nullable Money with four decimal places. Nothing in this class copies
        ''' one cost column into another, so each changes only through its own setter.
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
        ''' This is another nullable Money column. Only Nothing stores NULL, and a value needing
        ''' more than four decimals comes back with at most four.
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
        ''' This nullable SmallDateTime stores NULL when left unset. A value has the same 1900 to
        ''' 2079 range and minute rounding as 工單日期.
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
        ''' Char(4) is fixed width and non-Unicode, so a shorter value is padded with spaces: "123"
        ''' is read back as "123 ". Reassigning "123" to that reloaded row then counts as a change.
        ''' Characters outside the column's code page are not kept.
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
        ''' This TinyInt NOT NULL holds 0 to 255, which is Byte's own range. A new instance inserts
        ''' 0 unless set.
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
        ''' This is another TinyInt NOT NULL with no range check beyond the Byte type. A caller
        ''' converting a larger number into Byte, such as 300, gets an OverflowException before this
        ''' setter runs.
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
        ''' This is a nullable NVarChar(20). Nothing in the class ties it to another table, and text
        ''' over 20 characters is refused by the server.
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
        ''' This TinyInt NOT NULL is stored independently of 應收稅率 below. Changing one does not
        ''' adjust the other.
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
        ''' Decimal(5,2) NOT NULL keeps values up to 999.99 with two decimals, so 5 is read back as
        ''' 5.00. Because Decimal = ignores scale, assigning 5 over 5.00 raises no events.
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
        ''' This is an NVarChar(100) NOT NULL with CanBeNull False, so a new row must carry a string
        ''' here. The text is not parsed or compared with the Int 付印數量 by this class.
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
        ''' This is a nullable NVarChar(20). Nothing stores NULL, and any text up to 20 characters
        ''' is stored unchanged.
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
        ''' This is a nullable NVarChar(20) like 用版方式. Each of the two is written only by its own
        ''' setter.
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
        ''' This is a nullable NVarChar(20). Ordinal comparison in the setter means any difference
        ''' in case or spacing is saved as a change.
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
        ''' The six color columns 顏色1 to 顏色6 are separate nullable NVarChar(16) properties, not a
        ''' list. Clearing one to Nothing does not shift the others down.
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
        ''' This is a nullable NVarChar(16). Text longer than 16 characters fails at SubmitChanges,
        ''' not when assigned.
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
        ''' This is a nullable NVarChar(16). Like the other color slots, it defaults to Nothing and
        ''' inserts NULL when unset.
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
        ''' This is the fourth of the six NVarChar(16) slots. It is independent of the others and
        ''' stored only when assigned through this setter.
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
        ''' This is a nullable NVarChar(16). Setting the same string again raises no events and
        ''' leaves the row unmodified.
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
        ''' This is the last nullable NVarChar(16) color slot. Nothing in the class counts how many
        ''' of the six are filled.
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
        ''' This is a nullable NVarChar(50). B5C工單裝訂明細 has a column of the same name and width, but
        ''' this class does not keep the two in step.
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
        ''' This is an Int NOT NULL. This page count and the three below are stored separately, and
        ''' the class never totals them.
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
        ''' This is an Int NOT NULL. A new instance inserts 0, and negative values are not rejected
        ''' by this setter.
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
        ''' This Int NOT NULL is assigned independently of the other page counts. Changing it leaves
        ''' 封面頁數, 彩色頁數 and 單色頁數 as they were.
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
        ''' This is an Int NOT NULL, and the last of the four page counts. No sum of the four is
        ''' stored or computed in this class.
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
        ''' This TinyInt NOT NULL holds 0 to 255. It is a separate column from 應收稅別, and neither
        ''' setter touches the other.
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
        ''' This is a nullable NVarChar(40). A value longer than 40 characters is refused by the
        ''' server at SubmitChanges.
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
        ''' This is a nullable NVarChar(8), stored apart from the Int 業務. Assigning the number does
        ''' not fill this name, nor the reverse.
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
        ''' This is a nullable NVarChar(8) that sits beside the Int 工務 with no link between them in
        ''' this class.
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
        ''' This is a nullable NVarChar(60). Ordinal comparison decides whether an assignment marks
        ''' the row changed.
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
        ''' This is NVarChar(120) here, while X42產品資料 maps a column of the same name as
        ''' NVarChar(MAX). Text copied from there may exceed 120 characters and fail on save.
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
        ''' This Int NOT NULL is stored on its own. 出貨數量 below is a Decimal(14,4), and the class
        ''' does not compare or convert between the two.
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
        ''' This is a nullable NVarChar(4). In B4C工單印刷明細 and V3C工單紙張明細 a property of the same name
        ''' is a TinyInt, so values cannot be copied across those classes unchanged.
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
        ''' This is a nullable NVarChar(14). The text is kept as given and is not parsed into sizes
        ''' by this class.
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
        ''' This is a nullable NVarChar(18), stored independently of 成品規格.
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
        ''' This is an Int NOT NULL. No association in this file uses it as a key, so the number is
        ''' not checked against another table.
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
        ''' This is a nullable NVarChar(30), while the same name in B9C工單明細 is NVarChar(100). Text
        ''' longer than 30 characters fails here on save.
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
        ''' This NVarChar(MAX) note column is loaded with every row. Nothing and "" are stored as
        ''' different values.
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
        ''' This is another nullable NVarChar(MAX) note. It has no length limit in practice and no
        ''' delayed loading.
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
        ''' This is a nullable NVarChar(MAX). Like the other MAX notes, it is compared ordinally
        ''' when assigned, so the whole text is rewritten on any difference.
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
        ''' Bit NOT NULL maps to Boolean. A new instance inserts False unless it is set.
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
        ''' This is a nullable NVarChar(15). No format check is made here, and only the length is
        ''' enforced, by the server.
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
        ''' This is a nullable NVarChar(8). The stored text is not validated against any list by
        ''' this class.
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
        ''' This is a nullable NVarChar(40). It is independent of the shipping columns that follow;
        ''' each is written only through its own setter.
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
        ''' This is a nullable NVarChar(32), stored as text, so leading zeros and separators are
        ''' kept exactly as assigned.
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
        ''' This is a nullable NVarChar(14). Text longer than 14 characters is refused on save.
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
        ''' This is a nullable NVarChar(6), stored as text, so a leading zero such as in "012"
        ''' survives the round trip.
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
        ''' This is a nullable NVarChar(12). The setter does not combine it with 郵遞區號 or 送貨地址.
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
        ''' This is a nullable NVarChar(60). The class does not join it with 縣市鄉鎮 into one address.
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
        ''' This is a nullable NVarChar(MAX) note with no practical length limit. It is read with
        ''' every row.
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
        ''' SmallDateTime NOT NULL means a new instance still holding Date.MinValue fails on insert,
        ''' exactly as 工單日期 does. Valid values run from 1900-01-01 to 2079-06-06, rounded to the
        ''' minute.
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
        ''' Decimal(14,4) NOT NULL allows up to 9,999,999,999.9999, so fractional amounts such as
        ''' 12.5 are kept. That differs from the Int 工單數量 above.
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
        ''' This TinyInt NOT NULL holds 0 to 255. A new instance inserts 0 unless it is set.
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
        ''' This is a nullable NVarChar(8), stored as free text, with no list check in this class.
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
        ''' This is a nullable NVarChar(MAX). The whole text is replaced on assignment and is not
        ''' appended to.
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
        ''' This is a nullable NVarChar(MAX). Nothing and an empty string are saved as different
        ''' values.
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
        ''' This is a nullable NVarChar(12), the same width as the 工單編號 key. No association here
        ''' resolves it to another row.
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
        ''' Bit NOT NULL maps to Boolean. An unset instance inserts False.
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
        ''' This is the last column of the class, an Int NOT NULL that inserts 0 unless the caller
        ''' assigns it.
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
        ''' LINQ to SQL subscribes to this event when it starts tracking an instance. A detached
        ''' instance raises it to nobody, because VB's RaiseEvent does nothing when no handler is
        ''' attached.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Bindings and other listeners use this event. Each raise carries the property name given
        ''' by the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a derived class can act before any column changes. Every setter in this
        ''' class calls it before writing its field.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' The shared args are passed here, so handlers must not rely on PropertyName to tell
            ' which column is changing.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' This is called after the field is written, with the name literal from the setter. If a
        ''' property is renamed and its literal is not, bindings listening for the new name receive
        ''' no update.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' A new PropertyChangedEventArgs is created for each raise because the name varies
            ' from setter to setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B1C工單一般明細")>  _
    Partial Public Class B1C工單一般明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.B1C工單一般明細. Its identity key 序 is produced by the server, and its B9C序號
        ''' column is the key side of the v工單明細V association declared near the end of this file. The
        ''' shared args serve the same purpose as in B0C工單編號: every setter signals PropertyChanging
        ''' without naming the column.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' LINQ to SQL fills these Storage fields directly on load, so rows read from the database
        ''' raise no change events.
        ''' </summary>
        Private _序 As Integer
        Private _B9C序號 As Integer
        Private _工作類別 As String
        Private _單價依據 As Byte
        Private _基本量 As Integer
        Private _基本價 As Integer
        Private _單位 As String
        Private _開單數量 As Integer
        Private _MO序號 As Integer
        Private _M1序號 As Integer

        ''' <summary>
        ''' The constructor leaves every field at its default, so 序 is 0 and B9C序號 is 0 until they
        ''' are assigned or generated. The EntityRef field of the partial class below is a structure
        ''' and needs no construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序 is an IDENTITY key with IsDbGenerated and AutoSync.OnInsert. It is left out of the
        ''' INSERT, and after SubmitChanges the server's value is read back straight into _序. Before
        ''' that, every new instance holds 0, so several unsaved rows share the same key value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                ' For a new row, a value assigned here is not sent, because the column is
                ' generated. For a tracked row, it would be a change of primary key, which LINQ to
                ' SQL refuses.
                If (Me._序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that serves as ThisKey of the v工單明細V association. That
        ''' association is declared with IsForeignKey False, so assigning it never writes this
        ''' field, and the caller must set B9C序號 itself.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9C序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property B9C序號() As Integer
            Get
                Return Me._B9C序號
            End Get
            Set
                If (Me._B9C序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._B9C序號 = value
                    Me.SendPropertyChanged("B9C序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100). Text beyond 100 characters fails at SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If Object.Equals(Me._工作類別, value) = False Then
                    Me.SendPropertyChanging
                    Me._工作類別 = value
                    Me.SendPropertyChanged("工作類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255. A new row inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價依據() As Byte
            Get
                Return Me._單價依據
            End Get
            Set
                If (Me._單價依據 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價依據 = value
                    Me.SendPropertyChanged("單價依據")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. A new row inserts 0, and the setter does not check the value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set
                If (Me._基本量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, so it holds whole numbers only. If a caller assigns a Decimal
        ''' 12.5 with implicit conversion, VB's banker's rounding stores 12, while 13.5 becomes 14.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set
                If (Me._基本價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(4) here, while a property of the same name is a TinyInt in
        ''' B4C工單印刷明細. The two cannot be assigned to each other without conversion.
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
        ''' This is an Int NOT NULL that inserts 0 unless set. This class does not derive it from
        ''' 基本量 or 基本價.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開單數量() As Integer
            Get
                Return Me._開單數量
            End Get
            Set
                If (Me._開單數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開單數量 = value
                    Me.SendPropertyChanged("開單數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The property name is spelled with the letter O, not a zero, and must be used as written.
        ''' It is an Int NOT NULL that inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MO序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property MO序號() As Integer
            Get
                Return Me._MO序號
            End Get
            Set
                If (Me._MO序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._MO序號 = value
                    Me.SendPropertyChanged("MO序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored independently of MO序號. No association in this file uses
        ''' either column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set
                If (Me._M1序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Once the DataContext attaches an instance, it listens here to snapshot original values
        ''' before the first edit.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter of this class calls this before it writes the field, so the tracker sees
        ''' the old value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' This is raised after the write with the setter's literal name. A rename that misses the
        ''' literal leaves bindings unaware of the change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4C工單印刷明細")>  _
    Partial Public Class B4C工單印刷明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.B4C工單印刷明細 with an identity key 序. Through B9C序號 it reaches V9C工單明細 via the
        ''' v工單明細V association declared near the end of this file. Setters signal PropertyChanging
        ''' with the shared empty-named args, so the tracker copies originals without knowing which
        ''' column will change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These Storage fields are written directly by LINQ to SQL during materialization, so no
        ''' change events fire while rows load.
        ''' </summary>
        Private _序 As Integer
        Private _B9C序號 As Integer
        Private _紙張厚薄 As Byte
        Private _成品規格 As String
        Private _付印規格 As String
        Private _付印尺寸 As String
        Private _付印模數 As Integer
        Private _計價基數 As Integer
        Private _基本量 As Integer
        Private _印刷名稱 As String
        Private _印刷方式 As Byte
        Private _計價色數 As Decimal
        Private _印刷正數 As Integer
        Private _加工放損 As Integer
        Private _印刷放損 As Integer
        Private _總台數 As Decimal
        Private _總組數 As Integer
        Private _總版數 As Integer
        Private _前版數 As Integer
        Private _後版數 As Integer
        Private _磅數 As String
        Private _紙別名稱 As String
        Private _來紙規格 As String
        Private _來紙尺寸 As String
        Private _裁切開數 As Integer
        Private _張數 As Integer
        Private _單位 As Byte
        Private _版到 As System.Nullable(Of Boolean)
        Private _起始台號 As Integer
        Private _台號編台 As String
        Private _付印頁數 As Decimal
        Private _印刷序號 As Integer
        Private _工單編號 As String
        Private _開立時間 As Date
        Private _製程順序 As System.Nullable(Of Integer)
        Private _製程大綱 As Byte
        Private _製程名稱 As String
        Private _發包方式 As Byte
        Private _折數依據 As Byte
        Private _進度管理 As Boolean
        Private _項目順序 As System.Nullable(Of Integer)
        Private _項目 As String
        Private _參考售價 As Integer
        Private _每令售價 As Integer
        Private _廠商代號 As String
        Private _營業稅別 As Byte
        Private _每令成本 As System.Nullable(Of Integer)
        Private _印刷色序 As String
        Private _計價數量 As Integer
        Private _頁數 As Integer
        Private _台數 As Decimal
        Private _組數 As Integer
        Private _版數 As Integer
        Private _用紙令數 As Decimal
        Private _參考金額 As Integer
        Private _成本金額 As Integer
        Private _自訂金額 As Integer
        Private _請款備註 As String
        Private _付款備註 As String
        Private _限期完工 As System.Nullable(Of Date)
        Private _完成日期 As System.Nullable(Of Date)
        Private _完成數量 As Decimal
        Private _工作說明 As String
        Private _應付月份 As String
        Private _進度 As Byte
        Private _狀態 As Integer

        ''' <summary>
        ''' Nothing is initialized here. Note that 開立時間 starts at Date.MinValue, which its
        ''' SmallDateTime NOT NULL column cannot store.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' This IDENTITY key is generated on insert and read back into _序 by AutoSync.OnInsert.
        ''' Until SubmitChanges, a new instance holds 0 and is not yet distinguishable by key.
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
        ''' This is an Int NOT NULL and the ThisKey of v工單明細V. Assigning that association leaves
        ''' this column unchanged, so both must be set when a link is intended.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9C序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property B9C序號() As Integer
            Get
                Return Me._B9C序號
            End Get
            Set
                If (Me._B9C序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._B9C序號 = value
                    Me.SendPropertyChanged("B9C序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255 and inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙張厚薄() As Byte
            Get
                Return Me._紙張厚薄
            End Get
            Set
                If (Me._紙張厚薄 = value) = False Then
                    Me.SendPropertyChanging
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(14), with the same width as 成品規格 in B0C工單編號, so values
        ''' copied between the two fit.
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
        ''' This is a nullable NVarChar(14). It is kept apart from 成品規格 above, and neither setter
        ''' writes the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set
                If Object.Equals(Me._付印規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(18). X42產品資料 maps a column of the same name and width.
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
        ''' This is an Int NOT NULL, while the same name in V4C工單印刷明細 is also Int. Any Integer is
        ''' accepted by this setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印模數() As Integer
            Get
                Return Me._付印模數
            End Get
            Set
                If (Me._付印模數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless set. The class does not check it against
        ''' 基本量.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set
                If (Me._計價基數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored separately from 計價基數 with no relation enforced here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set
                If (Me._基本量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL with CanBeNull False, so a new row must carry a string here.
        ''' Nothing is rejected by the server on insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set
                If Object.Equals(Me._印刷名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255. Its values carry no meaning or range check in this
        ''' class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set
                If (Me._印刷方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) NOT NULL allows fractional values such as 4.5, up to 99,999.9999. Because
        ''' Decimal = ignores scale, assigning 4.50 over 4.5 is no change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價色數() As Decimal
            Get
                Return Me._計價色數
            End Get
            Set
                If (Me._計價色數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價色數 = value
                    Me.SendPropertyChanged("計價色數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. A new row inserts 0, and the class keeps no sum with the
        ''' spoilage columns below.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷正數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷正數() As Integer
            Get
                Return Me._印刷正數
            End Get
            Set
                If (Me._印刷正數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷正數 = value
                    Me.SendPropertyChanged("印刷正數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored separately from 印刷放損. No total of the two is kept here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工放損", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 加工放損() As Integer
            Get
                Return Me._加工放損
            End Get
            Set
                If (Me._加工放損 = value) = False Then
                    Me.SendPropertyChanging
                    Me._加工放損 = value
                    Me.SendPropertyChanged("加工放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. Changing it leaves 印刷正數 and 加工放損 as they were.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷放損", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷放損() As Integer
            Get
                Return Me._印刷放損
            End Get
            Set
                If (Me._印刷放損 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷放損 = value
                    Me.SendPropertyChanged("印刷放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,3) NOT NULL holds up to 999,999.999 with three decimals. B5C工單裝訂明細 maps its 台數
        ''' as Int, so fractions do not carry over there.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總台數", DbType:="Decimal(9,3) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總台數() As Decimal
            Get
                Return Me._總台數
            End Get
            Set
                If (Me._總台數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總台數 = value
                    Me.SendPropertyChanged("總台數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. The class stores it as assigned and does not derive it from
        ''' other columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總組數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總組數() As Integer
            Get
                Return Me._總組數
            End Get
            Set
                If (Me._總組數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總組數 = value
                    Me.SendPropertyChanged("總組數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. It is not computed from 前版數 and 後版數, so a caller changing
        ''' either must set this too if the total is to match.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總版數() As Integer
            Get
                Return Me._總版數
            End Get
            Set
                If (Me._總版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總版數 = value
                    Me.SendPropertyChanged("總版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored independently, and it inserts 0 unless assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set
                If (Me._前版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. Assigning it does not update 總版數.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set
                If (Me._後版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is stored as NVarChar(8) text, not a number, so ordering by it is textual: "80"
        ''' sorts after "100". The setter compares the strings ordinally.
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
        ''' This is a nullable NVarChar(14). The same name and width appear in V3C工單紙張明細 and
        ''' V4C工單印刷明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set
                If Object.Equals(Me._紙別名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(14). It is separate from 付印規格, and neither setter affects
        ''' the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙規格() As String
            Get
                Return Me._來紙規格
            End Get
            Set
                If Object.Equals(Me._來紙規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙規格 = value
                    Me.SendPropertyChanged("來紙規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(18), the same width as 付印尺寸 but a separate column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set
                If Object.Equals(Me._來紙尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless set. No division or multiplication with 張數
        ''' happens here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裁切開數() As Integer
            Get
                Return Me._裁切開數
            End Get
            Set
                If (Me._裁切開數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. It is stored as assigned and not derived from 裁切開數 or other
        ''' counts.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set
                If (Me._張數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a TinyInt NOT NULL here, while B1C工單一般明細 and B5C工單裝訂明細 map the same name as
        ''' NVarChar(4). Numeric and text values are not interchangeable between them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set
                If (Me._單位 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Bit, so it has three states: Nothing (NULL), True and False. Code
        ''' testing it must handle Nothing, which a plain Boolean condition cannot take.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版到", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 版到() As System.Nullable(Of Boolean)
            Get
                Return Me._版到
            End Get
            Set
                ' Object.Equals distinguishes Nothing from False, so moving from NULL to False
                ' counts as a change and is saved.
                If Object.Equals(Me._版到, value) = False Then
                    Me.SendPropertyChanging
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless assigned, and it is not derived from 台號編台.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始台號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 起始台號() As Integer
            Get
                Return Me._起始台號
            End Get
            Set
                If (Me._起始台號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._起始台號 = value
                    Me.SendPropertyChanged("起始台號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(30) NOT NULL with CanBeNull False, so a new row needs a string here. An empty
        ''' string is accepted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 台號編台() As String
            Get
                Return Me._台號編台
            End Get
            Set
                If Object.Equals(Me._台號編台, value) = False Then
                    Me.SendPropertyChanging
                    Me._台號編台 = value
                    Me.SendPropertyChanged("台號編台")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL stores -214,748.3648 to 214,748.3647 with four decimals. A page
        ''' count above that range fails on save.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印頁數", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印頁數() As Decimal
            Get
                Return Me._付印頁數
            End Get
            Set
                If (Me._付印頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._付印頁數 = value
                    Me.SendPropertyChanged("付印頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. No association in this file uses it, so it is not resolved to
        ''' another row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷序號() As Integer
            Get
                Return Me._印刷序號
            End Get
            Set
                If (Me._印刷序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷序號 = value
                    Me.SendPropertyChanged("印刷序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an NVarChar(12) NOT NULL, but it is not a key in this class and no association
        ''' here is built on it. It must still be set before insert, since NULL is rejected.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If Object.Equals(Me._工單編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime NOT NULL: a new instance holds Date.MinValue, which is out of range, so
        ''' the caller must set it before insert. Stored times are rounded to the minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開立時間() As Date
            Get
                Return Me._開立時間
            End Get
            Set
                If (Me._開立時間 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開立時間 = value
                    Me.SendPropertyChanged("開立時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Int here, while B9C工單明細 maps 製程順序 as Int NOT NULL. Nothing stored
        ''' here becomes NULL, and copying it into B9C requires a value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程順序() As System.Nullable(Of Integer)
            Get
                Return Me._製程順序
            End Get
            Set
                If Object.Equals(Me._製程順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255 and inserts 0 when left unset.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set
                If (Me._製程大綱 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(8) here, but NOT NULL in B9C工單明細, so Nothing is accepted
        ''' only in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If Object.Equals(Me._製程名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is stored as assigned, with no range check beyond Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If (Me._發包方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is independent of 發包方式, and neither setter writes the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set
                If (Me._折數依據 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, and a new instance inserts False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set
                If (Me._進度管理 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Int. Nothing is stored as NULL and 0 as 0, and Object.Equals tells
        ''' the two apart.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set
                If Object.Equals(Me._項目順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(10). Text over 10 characters is rejected by the server.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If Object.Equals(Me._項目, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, so whole numbers only, unlike the SmallMoney 參考單價 in B9C工單明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考售價", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考售價() As Integer
            Get
                Return Me._參考售價
            End Get
            Set
                If (Me._參考售價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考售價 = value
                    Me.SendPropertyChanged("參考售價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored independently of 參考售價.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 每令售價() As Integer
            Get
                Return Me._每令售價
            End Get
            Set
                If (Me._每令售價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._每令售價 = value
                    Me.SendPropertyChanged("每令售價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is NVarChar(8) here, while B9C工單明細 and its V-views map 廠商代號 as VarChar(8). This one
        ''' keeps Unicode characters that a VarChar column may not.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If Object.Equals(Me._廠商代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255, with no tax rate column beside it in this class.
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
        ''' This is a nullable Int, so Nothing is stored as NULL. Unlike the Int NOT NULL columns,
        ''' leaving it unset inserts NULL, not 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令成本", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 每令成本() As System.Nullable(Of Integer)
            Get
                Return Me._每令成本
            End Get
            Set
                If Object.Equals(Me._每令成本, value) = False Then
                    Me.SendPropertyChanging
                    Me._每令成本 = value
                    Me.SendPropertyChanged("每令成本")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(30), stored as text with no parsing in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷色序", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷色序() As String
            Get
                Return Me._印刷色序
            End Get
            Set
                If Object.Equals(Me._印刷色序, value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷色序 = value
                    Me.SendPropertyChanged("印刷色序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless set, and it is not computed here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價數量() As Integer
            Get
                Return Me._計價數量
            End Get
            Set
                If (Me._計價數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價數量 = value
                    Me.SendPropertyChanged("計價數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored independently of 付印頁數, which is SmallMoney.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_頁數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 頁數() As Integer
            Get
                Return Me._頁數
            End Get
            Set
                If (Me._頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._頁數 = value
                    Me.SendPropertyChanged("頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,3) NOT NULL, separate from 總台數. Changing one leaves the other as it was.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台數", DbType:="Decimal(9,3) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 台數() As Decimal
            Get
                Return Me._台數
            End Get
            Set
                If (Me._台數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._台數 = value
                    Me.SendPropertyChanged("台數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that is not derived from 總組數.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 組數() As Integer
            Get
                Return Me._組數
            End Get
            Set
                If (Me._組數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored apart from 總版數, 前版數 and 後版數.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 版數() As Integer
            Get
                Return Me._版數
            End Get
            Set
                If (Me._版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._版數 = value
                    Me.SendPropertyChanged("版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9 fractional digits aside) Decimal(14,4) NOT NULL keeps four decimals up to
        ''' 9,999,999,999.9999. Assigning 3.25 over 3.2500 raises no events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用紙令數", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 用紙令數() As Decimal
            Get
                Return Me._用紙令數
            End Get
            Set
                If (Me._用紙令數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._用紙令數 = value
                    Me.SendPropertyChanged("用紙令數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, so whole amounts only. B9C工單明細 maps 參考金額 as Money, and a
        ''' fractional amount copied here from there must be converted first.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考金額() As Integer
            Get
                Return Me._參考金額
            End Get
            Set
                If (Me._參考金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考金額 = value
                    Me.SendPropertyChanged("參考金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, while B9C工單明細, V3C and V4C map 成本金額 as Money. The class does
        ''' not compute it from any rate or quantity.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額() As Integer
            Get
                Return Me._成本金額
            End Get
            Set
                If (Me._成本金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. It is stored as assigned and not compared with 參考金額 or 成本金額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自訂金額", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 自訂金額() As Integer
            Get
                Return Me._自訂金額
            End Get
            Set
                If (Me._自訂金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._自訂金額 = value
                    Me.SendPropertyChanged("自訂金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(30), while B9C工單明細 maps it as NVarChar(100), so a longer
        ''' note from there fails here on save.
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
        ''' This is a nullable NVarChar(30), also narrower than the NVarChar(100) column of the same
        ''' name in B9C工單明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set
                If Object.Equals(Me._付款備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable SmallDateTime. Nothing inserts NULL, and a value is rounded to the
        ''' minute within 1900 to 2079.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_限期完工", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 限期完工() As System.Nullable(Of Date)
            Get
                Return Me._限期完工
            End Get
            Set
                If Object.Equals(Me._限期完工, value) = False Then
                    Me.SendPropertyChanging
                    Me._限期完工 = value
                    Me.SendPropertyChanged("限期完工")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This nullable SmallDateTime is independent of 限期完工. Neither setter checks that one date
        ''' precedes the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成日期() As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set
                If Object.Equals(Me._完成日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4) NOT NULL here, while B9C工單明細 and V4C工單印刷明細 map 完成數量 as Int. A value such
        ''' as 12.5 fits only this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成數量() As Decimal
            Get
                Return Me._完成數量
            End Get
            Set
                If (Me._完成數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(30), narrower than the NVarChar(100) column of the same name
        ''' in B9C工單明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set
                If Object.Equals(Me._工作說明, value) = False Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) pads shorter values with spaces, so a reloaded "12" reads "12  ". Reassigning
        ''' "12" then counts as a change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If Object.Equals(Me._應付月份, value) = False Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255 and is not tied to 狀態 by this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                If (Me._進度 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. Any Integer is stored as assigned, and a new row inserts 0.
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
        ''' The DataContext attaches here once it tracks the instance, and uses the first event to
        ''' snapshot original values.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is called by every setter before the write, so the tracker copies the value still
        ''' in place.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B5C工單裝訂明細")>  _
    Partial Public Class B5C工單裝訂明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.B5C工單裝訂明細 with an identity key 序. Its B9C序號 is the key side of its v工單明細V
        ''' association, declared near the end of this file. The shared empty-named args let all
        ''' setters announce a coming change cheaply.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _B9C序號 As Integer
        Private _裝訂方式 As String
        Private _裝訂紙類 As Byte
        Private _基本價 As Integer
        Private _台數 As Integer
        Private _單位 As String
        Private _開單數量 As Integer

        ''' <summary>
        ''' The constructor assigns nothing. 序 stays 0 until the server generates it, and B9C序號
        ''' stays 0 until a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' IDENTITY key: it is omitted from INSERT and refreshed into _序 after SubmitChanges by
        ''' AutoSync.OnInsert. Before that, every new instance reads 0.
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
        ''' This is an Int NOT NULL and the ThisKey of v工單明細V. Because that association is declared
        ''' with IsForeignKey False, assigning it does not set this column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9C序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property B9C序號() As Integer
            Get
                Return Me._B9C序號
            End Get
            Set
                If (Me._B9C序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._B9C序號 = value
                    Me.SendPropertyChanged("B9C序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(50), the same width as 裝訂方式 in B0C工單編號, but the two rows are
        ''' not linked by this class.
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
        ''' This TinyInt NOT NULL holds 0 to 255 and inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裝訂紙類() As Byte
            Get
                Return Me._裝訂紙類
            End Get
            Set
                If (Me._裝訂紙類 = value) = False Then
                    Me.SendPropertyChanging
                    Me._裝訂紙類 = value
                    Me.SendPropertyChanged("裝訂紙類")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, so whole numbers only. A Decimal 7.5 assigned through implicit
        ''' conversion becomes 8 by banker's rounding.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set
                If (Me._基本價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL here, while B4C工單印刷明細 maps 台數 as Decimal(9,3). Fractional values
        ''' are lost if copied into this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 台數() As Integer
            Get
                Return Me._台數
            End Get
            Set
                If (Me._台數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._台數 = value
                    Me.SendPropertyChanged("台數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(4), text rather than the TinyInt used for 單位 in B4C工單印刷明細.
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
        ''' This is an Int NOT NULL that inserts 0 unless set. It is not derived from 台數 or 基本價
        ''' here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開單數量() As Integer
            Get
                Return Me._開單數量
            End Get
            Set
                If (Me._開單數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開單數量 = value
                    Me.SendPropertyChanged("開單數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This event is raised by every setter before the write. LINQ to SQL uses it to keep
        ''' original values for tracked instances.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' It passes the shared args, so handlers cannot tell which column is about to change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B9C工單明細")>  _
    Partial Public Class B9C工單明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.B9C工單明細. Its identity 序號 is the ThisKey of the one-to-one links to
        ''' B2C工單面積明細 and B3C工單紙張明細, and its 工單編號 is the foreign-key side of the VC1工單狀態
        ''' association. All of these are declared in partial class blocks near the end of this
        ''' file, and every setter uses the shared empty-named changing args.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These Storage fields are filled by LINQ to SQL on load without running the setters. The
        ''' VC1工單狀態 setter also writes _工單編號 directly.
        ''' </summary>
        Private _序號 As Integer
        Private _工單編號 As String
        Private _開立時間 As Date
        Private _製程順序 As Integer
        Private _製程大綱 As Byte
        Private _製程名稱 As String
        Private _發包方式 As Byte
        Private _折數依據 As Byte
        Private _進度管理 As Boolean
        Private _項目順序 As System.Nullable(Of Integer)
        Private _項目 As String
        Private _計價公式 As Byte
        Private _摘要 As String
        Private _數量 As String
        Private _廠商代號 As String
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        Private _完成日期 As System.Nullable(Of Date)
        Private _完成數量 As Integer
        Private _應付月份 As String
        Private _成本單價1 As Decimal
        Private _成本金額1 As Decimal
        Private _成本單價2 As Decimal
        Private _成本金額2 As Decimal
        Private _成本單價3 As Decimal
        Private _成本金額3 As Decimal
        Private _參考單價 As Decimal
        Private _參考金額 As Decimal
        Private _實際單價 As Decimal
        Private _實際金額 As Decimal
        Private _請款備註 As String
        Private _付款備註 As String
        Private _工作說明 As String
        Private _進度 As Byte
        Private _狀態 As Integer
        Private _成本單價 As Decimal
        Private _成本金額 As Decimal
        Private _簽核人員 As Integer
        Private _簽核時間 As System.Nullable(Of Date)
        Private _報價姓名 As String
        Private _採購人員 As Integer
        Private _已對 As Boolean
        Private _指送 As String
        Private _採購日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' The constructor does nothing more. The EntityRef fields declared in the partial blocks
        ''' are structures, so they start empty without initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' IDENTITY key with IsDbGenerated and AutoSync.OnInsert, so it is 0 on a new instance and
        ''' receives the server's value after SubmitChanges. B2C工單面積明細 and B3C工單紙張明細 rows match it
        ''' through their B9C序號.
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
        ''' VarChar(12) NOT NULL, non-Unicode, while B0C工單編號 maps its key as NVarChar(12). This is
        ''' the ThisKey of VC1工單狀態, whose setter copies value.工單編號 into this field without raising
        ''' this property's own events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If Object.Equals(Me._工單編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime NOT NULL: Date.MinValue on a new instance is out of range, so the caller
        ''' must set it before insert. Times round to the nearest minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開立時間() As Date
            Get
                Return Me._開立時間
            End Get
            Set
                If (Me._開立時間 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開立時間 = value
                    Me.SendPropertyChanged("開立時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL here, while B4C工單印刷明細 maps 製程順序 as nullable Int. A new row
        ''' inserts 0 unless it is set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set
                If (Me._製程順序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255 and inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set
                If (Me._製程大綱 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL with CanBeNull False, so Nothing is refused on insert, although
        ''' B4C工單印刷明細 allows Nothing for the same name.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If Object.Equals(Me._製程名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is stored as assigned, with no check beyond Byte's 0 to 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If (Me._發包方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is independent of 發包方式. Neither setter writes the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set
                If (Me._折數依據 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, and a new row inserts False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set
                If (Me._進度管理 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Int. Nothing and 0 are stored differently and compare as different in
        ''' the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set
                If Object.Equals(Me._項目順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(10). Longer text fails at SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If Object.Equals(Me._項目, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255. The class selects no computation from it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set
                If (Me._計價公式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(160). Text beyond 160 characters is refused by the server.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set
                If Object.Equals(Me._摘要, value) = False Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is stored as NVarChar(20) text, not a number, so "1,000" and "1000" are different
        ''' values. Ordinal comparison in the setter treats them as a change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set
                If Object.Equals(Me._數量, value) = False Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8) here, non-Unicode, while B4C工單印刷明細 maps 廠商代號 as NVarChar(8). Characters
        ''' outside the column's code page may not survive.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If Object.Equals(Me._廠商代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is stored separately from 營業稅率. Changing one does not adjust the
        ''' other.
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
        ''' Decimal(5,2) NOT NULL caps the value at 999.99 with two decimals, so 5 is read back as
        ''' 5.00 and 1000 overflows on save.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                If (Me._營業稅率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable SmallDateTime that inserts NULL when unset. A value is rounded to the
        ''' minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成日期() As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set
                If Object.Equals(Me._完成日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL here, while B4C工單印刷明細 maps 完成數量 as Decimal(14,4), so fractions
        ''' cannot be kept in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set
                If (Me._完成數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) pads short values with spaces, so "12" comes back as "12  ". Reassigning "12"
        ''' then marks the row changed.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If Object.Equals(Me._應付月份, value) = False Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL keeps four decimals between -214,748.3648 and 214,748.3647. A price
        ''' above that range fails on save.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set
                If (Me._成本單價1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, stored on its own: this class does not multiply 成本單價1 by any quantity.
        ''' Changing the price leaves this amount as it was until it is assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set
                If (Me._成本金額1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL. It is independent of 成本單價1 and 成本單價3, with no selection among them
        ''' made here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set
                If (Me._成本單價2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, not derived from 成本單價2. A caller changing either must write both if they
        ''' are to match.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set
                If (Me._成本金額2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, with the same ±214,748 range as the other SmallMoney prices of this
        ''' class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set
                If (Me._成本單價3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, stored as assigned. Nothing here totals 成本金額1 to 成本金額3.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set
                If (Me._成本金額3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL with four decimals. Assigning 1.50 over 1.5 is no change, because
        ''' Decimal = ignores scale.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考單價() As Decimal
            Get
                Return Me._參考單價
            End Get
            Set
                If (Me._參考單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考單價 = value
                    Me.SendPropertyChanged("參考單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, not recomputed from 參考單價 when that changes.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考金額() As Decimal
            Get
                Return Me._參考金額
            End Get
            Set
                If (Me._參考金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考金額 = value
                    Me.SendPropertyChanged("參考金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL. It is independent of 參考單價, and the setter does not compare the two.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際單價() As Decimal
            Get
                Return Me._實際單價
            End Get
            Set
                If (Me._實際單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際單價 = value
                    Me.SendPropertyChanged("實際單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, stored as assigned and not derived from 實際單價.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際金額() As Decimal
            Get
                Return Me._實際金額
            End Get
            Set
                If (Me._實際金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際金額 = value
                    Me.SendPropertyChanged("實際金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100). Text up to 100 characters fits, which is wider than
        ''' the NVarChar(30) column of the same name in B4C工單印刷明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
        ''' This is a nullable NVarChar(100). Ordinal comparison decides whether an assignment is a
        ''' change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set
                If Object.Equals(Me._付款備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100), stored unchanged. More than 100 characters fails at
        ''' SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set
                If Object.Equals(Me._工作說明, value) = False Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255 and inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                If (Me._進度 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL with no range or meaning enforced by this class.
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
        ''' SmallMoney NOT NULL, separate from 成本單價1 to 成本單價3. The class chooses none of them to
        ''' fill it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set
                If (Me._成本單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, not computed from 成本單價 or from 成本金額1 to 成本金額3.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set
                If (Me._成本金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless set. It is not linked to 簽核時間, so setting
        ''' one leaves the other as it was.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set
                If (Me._簽核人員 = value) = False Then
                    Me.SendPropertyChanging
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable SmallDateTime, so Nothing is stored as NULL. Any value is rounded to
        ''' the minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核時間", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 簽核時間() As System.Nullable(Of Date)
            Get
                Return Me._簽核時間
            End Get
            Set
                If Object.Equals(Me._簽核時間, value) = False Then
                    Me.SendPropertyChanging
                    Me._簽核時間 = value
                    Me.SendPropertyChanged("簽核時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(14). Longer text is refused by the server.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_報價姓名", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 報價姓名() As String
            Get
                Return Me._報價姓名
            End Get
            Set
                If Object.Equals(Me._報價姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless assigned. No association resolves it here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購人員", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 採購人員() As Integer
            Get
                Return Me._採購人員
            End Get
            Set
                If (Me._採購人員 = value) = False Then
                    Me.SendPropertyChanging
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, and a new row inserts False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set
                If (Me._已對 = value) = False Then
                    Me.SendPropertyChanging
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(30), stored as free text.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指送", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 指送() As String
            Get
                Return Me._指送
            End Get
            Set
                If Object.Equals(Me._指送, value) = False Then
                    Me.SendPropertyChanging
                    Me._指送 = value
                    Me.SendPropertyChanged("指送")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Date column keeps only the day, so any time part assigned here is dropped on save.
        ''' This differs from the SmallDateTime columns of this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購日期", DbType:="Date", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 採購日期() As System.Nullable(Of Date)
            Get
                Return Me._採購日期
            End Get
            Set
                If Object.Equals(Me._採購日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' LINQ to SQL listens here for tracked rows and copies original values on the first
        ''' notice.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is called before each field write, which is what lets the tracker capture the old
        ''' value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.OW訂單製作")>  _
    Partial Public Class OW訂單製作
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps POrder.OW訂單製作, in the POrder schema rather than dbo. It has a composite
        ''' primary key of O2序號 and 工單編號, and neither part is generated by the database, so both
        ''' must be set before insert. 工單編號 is also the foreign-key side of the v工單 association
        ''' declared near the end of this file.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _O2序號 As Integer
        Private _工單編號 As String
        Private _模數 As Decimal
        Private _製作數量 As Integer
        Private _損耗數量 As Integer
        Private _出庫存 As Integer
        Private _入庫序號 As System.Nullable(Of Integer)
        Private _組 As Integer

        ''' <summary>
        ''' Nothing is initialized here, so both key parts start empty: 0 and Nothing. An insert
        ''' with 工單編號 left as Nothing is rejected because the column is NOT NULL.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' This is the first part of the composite key and is not database-generated, so the caller
        ''' supplies it. The identity cache keys rows on this value together with 工單編號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set
                If (Me._O2序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(12) NOT NULL and the second key part. Assigning v工單 writes value.工單編號 into this
        ''' field, so on a new instance that association can fill the key. On a tracked row that
        ''' would be a key change, which LINQ to SQL refuses.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", IsPrimaryKey:=True, CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If Object.Equals(Me._工單編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) NOT NULL holds up to 99,999.9999, so fractional values such as 2.5 are
        ''' kept.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Decimal(9,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 模數() As Decimal
            Get
                Return Me._模數
            End Get
            Set
                If (Me._模數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. It is not derived from 模數 or 損耗數量 in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製作數量() As Integer
            Get
                Return Me._製作數量
            End Get
            Set
                If (Me._製作數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製作數量 = value
                    Me.SendPropertyChanged("製作數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, stored independently of 製作數量.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 損耗數量() As Integer
            Get
                Return Me._損耗數量
            End Get
            Set
                If (Me._損耗數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._損耗數量 = value
                    Me.SendPropertyChanged("損耗數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出庫存() As Integer
            Get
                Return Me._出庫存
            End Get
            Set
                If (Me._出庫存 = value) = False Then
                    Me.SendPropertyChanging
                    Me._出庫存 = value
                    Me.SendPropertyChanged("出庫存")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Int, so Nothing is stored as NULL. The setter tells Nothing apart
        ''' from 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫序號", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 入庫序號() As System.Nullable(Of Integer)
            Get
                Return Me._入庫序號
            End Get
            Set
                If Object.Equals(Me._入庫序號, value) = False Then
                    Me.SendPropertyChanging
                    Me._入庫序號 = value
                    Me.SendPropertyChanged("入庫序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL that inserts 0 unless assigned. It is not part of the key.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 組() As Integer
            Get
                Return Me._組
            End Get
            Set
                If (Me._組 = value) = False Then
                    Me.SendPropertyChanging
                    Me._組 = value
                    Me.SendPropertyChanged("組")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The DataContext uses this event to snapshot original values of tracked instances before
        ''' the first edit.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is called before every field write, with the shared args that name no column.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.V3C工單紙張明細")>  _
    Partial Public Class V3C工單紙張明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.V3C工單紙張明細 without marking any column as primary key. LINQ to SQL therefore
        ''' serves rows for reading but refuses InsertOnSubmit, update and delete for this type, and
        ''' does not identity-cache them, so each query yields fresh objects. The setters still
        ''' raise events, but changes made through them cannot be submitted.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These Storage fields are filled directly by LINQ to SQL on load. Because the type has no
        ''' key, each query builds new instances that hold these values.
        ''' </summary>
        Private _序號 As Integer
        Private _工單編號 As String
        Private _開立時間 As Date
        Private _製程順序 As Integer
        Private _製程大綱 As Byte
        Private _製程名稱 As String
        Private _發包方式 As Byte
        Private _折數依據 As Byte
        Private _進度管理 As Boolean
        Private _項目順序 As System.Nullable(Of Integer)
        Private _項目 As String
        Private _計價公式 As Byte
        Private _摘要 As String
        Private _數量 As String
        Private _廠商代號 As String
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        Private _完成日期 As System.Nullable(Of Date)
        Private _應付月份 As String
        Private _成本單價1 As Decimal
        Private _成本金額1 As Decimal
        Private _成本單價2 As Decimal
        Private _成本金額2 As Decimal
        Private _成本單價3 As Decimal
        Private _成本金額3 As Decimal
        Private _參考單價 As Decimal
        Private _參考金額 As Decimal
        Private _實際單價 As Decimal
        Private _實際金額 As Decimal
        Private _請款備註 As String
        Private _付款備註 As String
        Private _工作說明 As String
        Private _進度 As Byte
        Private _狀態 As Integer
        Private _磅數 As String
        Private _紙別名稱 As String
        Private _來紙規格 As String
        Private _來紙尺寸 As String
        Private _張數 As Integer
        Private _捲筒 As Boolean
        Private _基重 As String
        Private _令重 As Decimal
        Private _價別 As Byte
        Private _總長米數 As Integer
        Private _成本牌價1 As Decimal
        Private _成本牌價2 As Decimal
        Private _成本牌價3 As Decimal
        Private _參考牌價 As Decimal
        Private _實際牌價 As Decimal
        Private _折扣 As Integer
        Private _單位 As Byte
        Private _總平方米 As Decimal
        Private _採購序號 As Integer
        Private _廠商簡稱 As String
        Private _電話 As String
        Private _成本單價 As Decimal
        Private _成本金額 As Decimal
        Private _匯率 As System.Nullable(Of Decimal)
        Private _帳款幣別 As System.Nullable(Of Byte)

        ''' <summary>
        ''' The constructor sets nothing; this type is normally obtained from queries, since it
        ''' cannot be inserted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序號 is Int NOT NULL and is not marked as a key here. Two rows with the same number are
        ''' still two separate objects.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
        ''' VarChar(12) NOT NULL and the ThisKey of vVC1工單. That setter copies value.工單編號 into this
        ''' field, which changes only the in-memory object, since this type cannot be submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If Object.Equals(Me._工單編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime NOT NULL, read as stored, so values come back rounded to the minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開立時間() As Date
            Get
                Return Me._開立時間
            End Get
            Set
                If (Me._開立時間 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開立時間 = value
                    Me.SendPropertyChanged("開立時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, matching 製程順序 in B9C工單明細 rather than the nullable one in
        ''' B4C工單印刷明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set
                If (Me._製程順序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a TinyInt read as a Byte, 0 to 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set
                If (Me._製程大綱 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL with CanBeNull False. Rows read here always carry a string, because
        ''' the column cannot hold NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If Object.Equals(Me._製程名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL holds 0 to 255. Changes to it are tracked in memory only, since
        ''' this type has no key.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If (Me._發包方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a TinyInt NOT NULL read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set
                If (Me._折數依據 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set
                If (Me._進度管理 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Int, so NULL rows read back as Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set
                If Object.Equals(Me._項目順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(10).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If Object.Equals(Me._項目, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte; the class applies no formula from it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set
                If (Me._計價公式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(160), the same width as 摘要 in B9C工單明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set
                If Object.Equals(Me._摘要, value) = False Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(20) text, not a number, so sorting or comparing it is textual.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set
                If Object.Equals(Me._數量, value) = False Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is VarChar(8), non-Unicode, as in B9C工單明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If Object.Equals(Me._廠商代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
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
        ''' Decimal(5,2) NOT NULL, so values read back carry two decimals, such as 5.00.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                If (Me._營業稅率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable SmallDateTime that reads Nothing for NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成日期() As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set
                If Object.Equals(Me._完成日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) values come back space-padded to four characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If Object.Equals(Me._應付月份, value) = False Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, read with four decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set
                If (Me._成本單價1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, read as stored. No product of price and quantity is computed here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set
                If (Me._成本金額1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, independent of the other cost prices.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set
                If (Me._成本單價2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set
                If (Me._成本金額2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, the third of three cost prices. The class picks none of them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set
                If (Me._成本單價3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set
                If (Me._成本金額3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL. Decimal = treats 1.5 and 1.5000 as equal in the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考單價() As Decimal
            Get
                Return Me._參考單價
            End Get
            Set
                If (Me._參考單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考單價 = value
                    Me.SendPropertyChanged("參考單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考金額() As Decimal
            Get
                Return Me._參考金額
            End Get
            Set
                If (Me._參考金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考金額 = value
                    Me.SendPropertyChanged("參考金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, read with four decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際單價() As Decimal
            Get
                Return Me._實際單價
            End Get
            Set
                If (Me._實際單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際單價 = value
                    Me.SendPropertyChanged("實際單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, not derived from 實際單價 by this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際金額() As Decimal
            Get
                Return Me._實際金額
            End Get
            Set
                If (Me._實際金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際金額 = value
                    Me.SendPropertyChanged("實際金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
        ''' This is a nullable NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set
                If Object.Equals(Me._付款備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set
                If Object.Equals(Me._工作說明, value) = False Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                If (Me._進度 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL with no meaning attached by this class.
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
        ''' NVarChar(8) text, not a number, so "80" sorts after "100" in any string ordering.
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
        ''' This is a nullable NVarChar(14), the same width as in B4C工單印刷明細.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set
                If Object.Equals(Me._紙別名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(14).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙規格() As String
            Get
                Return Me._來紙規格
            End Get
            Set
                If Object.Equals(Me._來紙規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙規格 = value
                    Me.SendPropertyChanged("來紙規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(18).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set
                If Object.Equals(Me._來紙尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set
                If (Me._張數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean; this column exists only in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_捲筒", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 捲筒() As Boolean
            Get
                Return Me._捲筒
            End Get
            Set
                If (Me._捲筒 = value) = False Then
                    Me.SendPropertyChanging
                    Me._捲筒 = value
                    Me.SendPropertyChanged("捲筒")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is NVarChar(8) text and is not converted to a number here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基重() As String
            Get
                Return Me._基重
            End Get
            Set
                If Object.Equals(Me._基重, value) = False Then
                    Me.SendPropertyChanging
                    Me._基重 = value
                    Me.SendPropertyChanged("基重")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) NOT NULL, read with four decimals, up to 99,999.9999.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 令重() As Decimal
            Get
                Return Me._令重
            End Get
            Set
                If (Me._令重 = value) = False Then
                    Me.SendPropertyChanging
                    Me._令重 = value
                    Me.SendPropertyChanged("令重")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte, 0 to 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 價別() As Byte
            Get
                Return Me._價別
            End Get
            Set
                If (Me._價別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._價別 = value
                    Me.SendPropertyChanged("價別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總長米數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總長米數() As Integer
            Get
                Return Me._總長米數
            End Get
            Set
                If (Me._總長米數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總長米數 = value
                    Me.SendPropertyChanged("總長米數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, with four decimals and a ±214,748 range.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本牌價1() As Decimal
            Get
                Return Me._成本牌價1
            End Get
            Set
                If (Me._成本牌價1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本牌價1 = value
                    Me.SendPropertyChanged("成本牌價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, independent of 成本牌價1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本牌價2() As Decimal
            Get
                Return Me._成本牌價2
            End Get
            Set
                If (Me._成本牌價2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本牌價2 = value
                    Me.SendPropertyChanged("成本牌價2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, the third list-price column, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本牌價3() As Decimal
            Get
                Return Me._成本牌價3
            End Get
            Set
                If (Me._成本牌價3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本牌價3 = value
                    Me.SendPropertyChanged("成本牌價3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, not derived from the cost list prices.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考牌價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考牌價() As Decimal
            Get
                Return Me._參考牌價
            End Get
            Set
                If (Me._參考牌價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考牌價 = value
                    Me.SendPropertyChanged("參考牌價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際牌價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際牌價() As Decimal
            Get
                Return Me._實際牌價
            End Get
            Set
                If (Me._實際牌價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際牌價 = value
                    Me.SendPropertyChanged("實際牌價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, so whole numbers only. It is not applied to any price by this
        ''' class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折扣() As Integer
            Get
                Return Me._折扣
            End Get
            Set
                If (Me._折扣 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a TinyInt NOT NULL here, read as a Byte, unlike the NVarChar(4) 單位 of B0C工單編號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set
                If (Me._單位 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(15,2) NOT NULL holds up to 9,999,999,999,999.99 with two decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總平方米() As Decimal
            Get
                Return Me._總平方米
            End Get
            Set
                If (Me._總平方米 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總平方米 = value
                    Me.SendPropertyChanged("總平方米")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL. No association here resolves it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 採購序號() As Integer
            Get
                Return Me._採購序號
            End Get
            Set
                If (Me._採購序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._採購序號 = value
                    Me.SendPropertyChanged("採購序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(12).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set
                If Object.Equals(Me._廠商簡稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(32), kept as text.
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
        ''' SmallMoney NOT NULL, separate from the numbered cost prices.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set
                If (Me._成本單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set
                If (Me._成本金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Decimal(5,2), so NULL reads as Nothing and values carry two decimals
        ''' up to 999.99.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If Object.Equals(Me._匯率, value) = False Then
                    Me.SendPropertyChanging
                    Me._匯率 = value
                    Me.SendPropertyChanged("匯率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable TinyInt read as a Nullable(Of Byte). Nothing and 0 are different
        ''' values here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳款幣別() As System.Nullable(Of Byte)
            Get
                Return Me._帳款幣別
            End Get
            Set
                If Object.Equals(Me._帳款幣別, value) = False Then
                    Me.SendPropertyChanging
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners may subscribe, but LINQ to SQL cannot save changes for this keyless type, so
        ''' the event serves in-memory consumers only.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is called before each field write, with the shared args.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.V4C工單印刷明細")>  _
    Partial Public Class V4C工單印刷明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.V4C工單印刷明細 with no primary key, so LINQ to SQL reads rows of this type but
        ''' refuses to insert, update or delete them. Each query materializes new objects. Its 工單編號
        ''' is the key side of the vVC1工單 association declared near the end of this file.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Storage fields are filled directly on load, so reading rows raises no events.
        ''' </summary>
        Private _序號 As Integer
        Private _工單編號 As String
        Private _開立時間 As Date
        Private _製程順序 As Integer
        Private _製程大綱 As Byte
        Private _製程名稱 As String
        Private _發包方式 As Byte
        Private _折數依據 As Byte
        Private _進度管理 As Boolean
        Private _項目順序 As System.Nullable(Of Integer)
        Private _項目 As String
        Private _計價公式 As Byte
        Private _摘要 As String
        Private _數量 As String
        Private _廠商代號 As String
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        Private _完成日期 As System.Nullable(Of Date)
        Private _應付月份 As String
        Private _成本單價1 As Decimal
        Private _成本金額1 As Decimal
        Private _成本單價2 As Decimal
        Private _成本金額2 As Decimal
        Private _成本單價3 As Decimal
        Private _成本金額3 As Decimal
        Private _參考單價 As Decimal
        Private _參考金額 As Decimal
        Private _實際單價 As Decimal
        Private _實際金額 As Decimal
        Private _請款備註 As String
        Private _付款備註 As String
        Private _工作說明 As String
        Private _進度 As Byte
        Private _狀態 As Integer
        Private _紙張厚薄 As Byte
        Private _成品規格 As String
        Private _付印規格 As String
        Private _付印尺寸 As String
        Private _付印模數 As Integer
        Private _付印頁數 As Decimal
        Private _計價基數 As Integer
        Private _基本量 As Integer
        Private _印刷名稱 As String
        Private _印刷方式 As Byte
        Private _計價色數 As Decimal
        Private _印刷正數 As Integer
        Private _加工放損 As Integer
        Private _印刷放損 As Integer
        Private _完成數量 As Integer
        Private _總台數 As Decimal
        Private _總組數 As Integer
        Private _總版數 As Integer
        Private _前版數 As Integer
        Private _後版數 As Integer
        Private _磅數 As String
        Private _紙別名稱 As String
        Private _來紙規格 As String
        Private _來紙尺寸 As String
        Private _裁切開數 As Integer
        Private _張數 As Integer
        Private _單位 As Byte
        Private _版到 As System.Nullable(Of Boolean)
        Private _起始台號 As Integer
        Private _台號編台 As String
        Private _廠商簡稱 As String
        Private _成本金額 As Decimal

        ''' <summary>
        ''' The constructor sets nothing; instances normally come from queries, since this type
        ''' cannot be inserted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序號 is Int NOT NULL and is not a key here, so equal numbers do not make objects
        ''' identical.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
        ''' VarChar(12) NOT NULL and the ThisKey of vVC1工單. That setter writes into this field only
        ''' in memory.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If Object.Equals(Me._工單編號, value) = False Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime NOT NULL, read back rounded to the minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 開立時間() As Date
            Get
                Return Me._開立時間
            End Get
            Set
                If (Me._開立時間 = value) = False Then
                    Me.SendPropertyChanging
                    Me._開立時間 = value
                    Me.SendPropertyChanged("開立時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set
                If (Me._製程順序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set
                If (Me._製程大綱 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL with CanBeNull False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If Object.Equals(Me._製程名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If (Me._發包方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set
                If (Me._折數依據 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set
                If (Me._進度管理 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable Int, so NULL reads as Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set
                If Object.Equals(Me._項目順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(10).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If Object.Equals(Me._項目, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set
                If (Me._計價公式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(160).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set
                If Object.Equals(Me._摘要, value) = False Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(20) text, not a number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set
                If Object.Equals(Me._數量, value) = False Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is VarChar(8), non-Unicode.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If Object.Equals(Me._廠商代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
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
        ''' Decimal(5,2) NOT NULL, read with two decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                If (Me._營業稅率 = value) = False Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable SmallDateTime.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成日期() As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set
                If Object.Equals(Me._完成日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) values come back padded with spaces.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If Object.Equals(Me._應付月份, value) = False Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, read with four decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set
                If (Me._成本單價1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, read as stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set
                If (Me._成本金額1 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set
                If (Me._成本單價2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set
                If (Me._成本金額2 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set
                If (Me._成本單價3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set
                If (Me._成本金額3 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL, while B4C工單印刷明細 keeps 參考售價 as Int.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考單價() As Decimal
            Get
                Return Me._參考單價
            End Get
            Set
                If (Me._參考單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考單價 = value
                    Me.SendPropertyChanged("參考單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, while B4C工單印刷明細 maps 參考金額 as Int.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 參考金額() As Decimal
            Get
                Return Me._參考金額
            End Get
            Set
                If (Me._參考金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._參考金額 = value
                    Me.SendPropertyChanged("參考金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際單價() As Decimal
            Get
                Return Me._實際單價
            End Get
            Set
                If (Me._實際單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際單價 = value
                    Me.SendPropertyChanged("實際單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 實際金額() As Decimal
            Get
                Return Me._實際金額
            End Get
            Set
                If (Me._實際金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._實際金額 = value
                    Me.SendPropertyChanged("實際金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
        ''' This is a nullable NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set
                If Object.Equals(Me._付款備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set
                If Object.Equals(Me._工作說明, value) = False Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                If (Me._進度 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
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
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙張厚薄() As Byte
            Get
                Return Me._紙張厚薄
            End Get
            Set
                If (Me._紙張厚薄 = value) = False Then
                    Me.SendPropertyChanging
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(14).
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
        ''' This is a nullable NVarChar(14).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set
                If Object.Equals(Me._付印規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(18).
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
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印模數() As Integer
            Get
                Return Me._付印模數
            End Get
            Set
                If (Me._付印模數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL with four decimals, up to 214,748.3647.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印頁數", DbType:="SmallMoney NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印頁數() As Decimal
            Get
                Return Me._付印頁數
            End Get
            Set
                If (Me._付印頁數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._付印頁數 = value
                    Me.SendPropertyChanged("付印頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set
                If (Me._計價基數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set
                If (Me._基本量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL with CanBeNull False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set
                If Object.Equals(Me._印刷名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set
                If (Me._印刷方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) NOT NULL, so fractional values are kept.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價色數() As Decimal
            Get
                Return Me._計價色數
            End Get
            Set
                If (Me._計價色數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價色數 = value
                    Me.SendPropertyChanged("計價色數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷正數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷正數() As Integer
            Get
                Return Me._印刷正數
            End Get
            Set
                If (Me._印刷正數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷正數 = value
                    Me.SendPropertyChanged("印刷正數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工放損", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 加工放損() As Integer
            Get
                Return Me._加工放損
            End Get
            Set
                If (Me._加工放損 = value) = False Then
                    Me.SendPropertyChanging
                    Me._加工放損 = value
                    Me.SendPropertyChanged("加工放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷放損", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷放損() As Integer
            Get
                Return Me._印刷放損
            End Get
            Set
                If (Me._印刷放損 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷放損 = value
                    Me.SendPropertyChanged("印刷放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int here, while B4C工單印刷明細 maps 完成數量 as Decimal(14,4).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set
                If (Me._完成數量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,3) NOT NULL, read with three decimals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總台數", DbType:="Decimal(9,3) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總台數() As Decimal
            Get
                Return Me._總台數
            End Get
            Set
                If (Me._總台數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總台數 = value
                    Me.SendPropertyChanged("總台數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總組數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總組數() As Integer
            Get
                Return Me._總組數
            End Get
            Set
                If (Me._總組數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總組數 = value
                    Me.SendPropertyChanged("總組數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL, not derived from 前版數 and 後版數 here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 總版數() As Integer
            Get
                Return Me._總版數
            End Get
            Set
                If (Me._總版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._總版數 = value
                    Me.SendPropertyChanged("總版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set
                If (Me._前版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set
                If (Me._後版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) text, not a number.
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
        ''' This is a nullable NVarChar(14).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set
                If Object.Equals(Me._紙別名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(14).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙規格() As String
            Get
                Return Me._來紙規格
            End Get
            Set
                If Object.Equals(Me._來紙規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙規格 = value
                    Me.SendPropertyChanged("來紙規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(18).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set
                If Object.Equals(Me._來紙尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裁切開數() As Integer
            Get
                Return Me._裁切開數
            End Get
            Set
                If (Me._裁切開數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set
                If (Me._張數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This TinyInt NOT NULL is read as a Byte.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set
                If (Me._單位 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This nullable Bit has three states, Nothing, True and False. Object.Equals tells Nothing
        ''' apart from False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版到", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 版到() As System.Nullable(Of Boolean)
            Get
                Return Me._版到
            End Get
            Set
                If Object.Equals(Me._版到, value) = False Then
                    Me.SendPropertyChanging
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始台號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 起始台號() As Integer
            Get
                Return Me._起始台號
            End Get
            Set
                If (Me._起始台號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._起始台號 = value
                    Me.SendPropertyChanged("起始台號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(30) NOT NULL with CanBeNull False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 台號編台() As String
            Get
                Return Me._台號編台
            End Get
            Set
                If Object.Equals(Me._台號編台, value) = False Then
                    Me.SendPropertyChanging
                    Me._台號編台 = value
                    Me.SendPropertyChanged("台號編台")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a nullable NVarChar(12).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set
                If Object.Equals(Me._廠商簡稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, while B4C工單印刷明細 maps 成本金額 as Int.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set
                If (Me._成本金額 = value) = False Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' With no primary key, changes signalled here cannot be submitted; only in-memory
        ''' listeners see them.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is called before every field write, passing the shared args.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X42產品資料")>  _
    Partial Public Class X42產品資料
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This maps dbo.X42產品資料 with an identity key 序號. That key is the ThisKey of the X43產品異動
        ''' EntitySet, declared in the partial block at the end of this file, which gathers rows
        ''' whose X42序號 equals it. Setters raise PropertyChanging with the shared empty-named args.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These Storage fields are written by LINQ to SQL during load without running the setters.
        ''' </summary>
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
        ''' The constructor adds nothing. The X43產品異動 EntitySet is created by its own field
        ''' initializer before this body runs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' IDENTITY key, left out of INSERT and read back into _序號 after SubmitChanges. Until then
        ''' a new instance holds 0, so related X43產品異動 rows cannot yet hold its real number.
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
        ''' NVarChar(50) NOT NULL with CanBeNull False, so a new row must carry it. It is not the
        ''' key, so two rows may hold the same text as far as this mapping goes.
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
        ''' This is a nullable NVarChar(100).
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
        ''' This is a nullable NVarChar(16).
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
        ''' This is a nullable NVarChar(16), stored independently of 產品分類.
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
        ''' Decimal(9,2) NOT NULL keeps two decimals, up to 9,999,999.99. So 12.345 cannot be held
        ''' in full and reads back with two decimals.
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
        ''' Decimal(9,2) NOT NULL, like 長mm. Neither value is derived from the other.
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
        ''' This is Decimal(9,2) NOT NULL. A new row inserts 0 unless set.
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
        ''' SmallMoney NOT NULL with four decimals, up to 214,748.3647.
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
        ''' VarChar(8) NOT NULL with CanBeNull False, while B0C工單編號 maps 客戶代號 as nullable
        ''' NVarChar(8). A row here must carry one.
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
        ''' NVarChar(8) text, not a number, so string ordering applies.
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
        ''' This is a nullable NVarChar(14), the same width as 紙別名稱 in the detail classes.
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
        ''' This is VarChar(50), non-Unicode, so characters outside the column's code page are not
        ''' kept.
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
        ''' The six color columns of this class are independent nullable NVarChar(16) properties,
        ''' matching the six in B0C工單編號.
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
        ''' This is a nullable NVarChar(16).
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
        ''' This is a nullable NVarChar(16).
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
        ''' This is a nullable NVarChar(16).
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
        ''' This is a nullable NVarChar(16).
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
        ''' This is a nullable NVarChar(16).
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
        ''' This is a nullable NVarChar(50). It is not resolved to another product by any
        ''' association here.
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
        ''' This is NVarChar(MAX) here, while B0C工單編號 limits 規格描述 to 120 characters. Long text
        ''' copied across fails there on save.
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
        ''' This is a nullable NVarChar(MAX), loaded with every row.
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
        ''' This is a nullable NVarChar(MAX), loaded with every row.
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
        ''' This is a nullable NVarChar(4).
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
        ''' This is mapped as Money NOT NULL despite being a rate, so it keeps four decimals; for
        ''' example 0.05 is stored as 0.0500.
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
        ''' The Date column keeps only the day, so any time part is dropped on save.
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
        ''' The nine columns 自定1 to 自定9 are separate nullable NVarChar(30) properties with no
        ''' meaning set by this class.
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30), the last of the nine.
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
        ''' Money NOT NULL. This and the six price columns after it are stored separately, and
        ''' nothing here converts one into another.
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
        ''' Money NOT NULL, not derived from 單價台幣.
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
        ''' Money NOT NULL.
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
        ''' Money NOT NULL.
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
        ''' Money NOT NULL with four decimals.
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
        ''' Money NOT NULL.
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
        ''' Money NOT NULL, the last of the seven price columns.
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
        ''' This is a nullable NVarChar(50), stored as plain text.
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
        ''' This is a nullable NVarChar(12).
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
        ''' This is a nullable NVarChar(12).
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
        ''' This is an Int NOT NULL that inserts 0 unless set. No stock total is compared with it
        ''' here.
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
        ''' This is a nullable NVarChar(18), the same width as 付印尺寸 in B4C工單印刷明細.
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is an Int NOT NULL. No association in this file uses it.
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(30).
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
        ''' This is a nullable NVarChar(50), separate from 圖檔. Assigning one leaves the other as it
        ''' was.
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
        ''' LINQ to SQL listens here to snapshot originals of tracked products before their first
        ''' edit.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is called before every field write, with the shared args.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ' mapped by DC工單DataContext, read by nobody: the class maps the view and no column
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VCC工單現況")>  _
    Partial Public Class VCC工單現況
    End Class
    ' the other side of associations that the existing entity classes of this namespace name
    Partial Public Class B4C工單印刷明細

        ''' <summary>
        ''' EntityRef is a structure, so this field starts with no entity and
        ''' HasLoadedOrAssignedValue False until a load or an assignment.
        ''' </summary>
        Private _v工單明細V As System.Data.Linq.EntityRef(Of V9C工單明細)

        ''' <summary>
        ''' This association joins this class's B9C序號 to 序號 of V9C工單明細, and IsUnique makes it
        ''' one-to-one. IsForeignKey False means this side is not treated as owning the key, so
        ''' assigning the property never writes B9C序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="V9C工單明細_B4C工單印刷明細", Storage:="_v工單明細V", ThisKey:="B9C序號", OtherKey:="序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property v工單明細V() As V9C工單明細
            Get
                ' On a row attached to a DataContext with deferred loading on, the first read
                ' queries V9C工單明細 by B9C序號. On a new detached instance it returns Nothing.
                Return Me._v工單明細V.Entity
            End Get
            Set
                ' The OrElse part lets the first assignment count even when it equals the current
                ' Entity, such as assigning Nothing to a never-loaded reference. That assignment
                ' marks the reference as set, so a later read does not load from the database.
                If ((Object.Equals(Me._v工單明細V.Entity, value) = False) OrElse (Me._v工單明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    ' Only this side is updated; the V9C工單明細 object gains no reference back to
                    ' this row.
                    Me._v工單明細V.Entity = value
                    Me.SendPropertyChanged("v工單明細V")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B5C工單裝訂明細

        ''' <summary>
        ''' EntityRef is a structure that starts empty, with nothing loaded or assigned.
        ''' </summary>
        Private _v工單明細V As System.Data.Linq.EntityRef(Of V9C工單明細)

        ''' <summary>
        ''' One-to-one from B9C序號 to 序號 of V9C工單明細, with IsForeignKey False, so setting it leaves
        ''' B9C序號 unchanged.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="V9C工單明細_B5C工單裝訂明細", Storage:="_v工單明細V", ThisKey:="B9C序號", OtherKey:="序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property v工單明細V() As V9C工單明細
            Get
                ' This loads on first read only when the row is attached and deferred loading is
                ' enabled; otherwise it returns whatever was assigned, or Nothing.
                Return Me._v工單明細V.Entity
            End Get
            Set
                ' The HasLoadedOrAssignedValue test makes the first assignment register even when
                ' the value equals the unloaded default of Nothing.
                If ((Object.Equals(Me._v工單明細V.Entity, value) = False) OrElse (Me._v工單明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._v工單明細V.Entity = value
                    Me.SendPropertyChanged("v工單明細V")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B1C工單一般明細

        ''' <summary>
        ''' This EntityRef structure starts empty, with HasLoadedOrAssignedValue False.
        ''' </summary>
        Private _v工單明細V As System.Data.Linq.EntityRef(Of V9C工單明細)

        ''' <summary>
        ''' One-to-one from B9C序號 to 序號 of V9C工單明細, with IsForeignKey False. The key column must be
        ''' set on its own.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="V9C工單明細_B1C工單一般明細", Storage:="_v工單明細V", ThisKey:="B9C序號", OtherKey:="序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property v工單明細V() As V9C工單明細
            Get
                Return Me._v工單明細V.Entity
            End Get
            Set
                ' The first assignment always registers, even of Nothing, because the reference
                ' has not yet been loaded or assigned.
                If ((Object.Equals(Me._v工單明細V.Entity, value) = False) OrElse (Me._v工單明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._v工單明細V.Entity = value
                    Me.SendPropertyChanged("v工單明細V")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B9C工單明細

        ''' <summary>
        ''' This EntityRef structure starts empty and is filled on the first read of an attached
        ''' row, or by assignment.
        ''' </summary>
        Private _VC1工單狀態 As System.Data.Linq.EntityRef(Of VC1工單狀態)

        ''' <summary>
        ''' IsForeignKey True makes this side the holder of the key. 工單編號 here matches 工單編號 of
        ''' VC1工單狀態, and the setter below keeps the local column in step when a status object is
        ''' assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_B9C工單明細", Storage:="_VC1工單狀態", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)>  _
        Public Property VC1工單狀態() As VC1工單狀態
            Get
                ' For an attached row with deferred loading, the first read queries VC1工單狀態 by
                ' 工單編號. A detached new instance yields Nothing.
                Return Me._VC1工單狀態.Entity
            End Get
            Set
                ' The HasLoadedOrAssignedValue check lets a first assignment count even when it
                ' matches the unloaded default.
                If ((Object.Equals(Me._VC1工單狀態.Entity, value) = False) OrElse (Me._VC1工單狀態.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._VC1工單狀態.Entity = value
                    ' Assigning Nothing skips the copy, so the column keeps its old value. For
                    ' example, a row holding "X" still holds "X" after the reference is cleared.
                    If ((value Is Nothing) = False) Then
                        ' The value is written to the field, not through the 工單編號 setter, so no
                        ' event names 工單編號. SendPropertyChanging above has already let the tracker
                        ' snapshot the old key.
                        Me._工單編號 = value.工單編號
                    End If
                    Me.SendPropertyChanged("VC1工單狀態")
                End If
            End Set
        End Property
    End Class

    Partial Public Class OW訂單製作

        ''' <summary>
        ''' This EntityRef structure starts empty until it is loaded or assigned.
        ''' </summary>
        Private _v工單 As System.Data.Linq.EntityRef(Of VC1工單狀態)

        ''' <summary>
        ''' IsForeignKey True: 工單編號, which is part of this class's composite primary key, matches
        ''' 工單編號 of VC1工單狀態.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_OW訂單製作", Storage:="_v工單", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)>  _
        Public Property v工單() As VC1工單狀態
            Get
                Return Me._v工單.Entity
            End Get
            Set
                ' The first assignment always registers, even one of Nothing, because
                ' HasLoadedOrAssignedValue is still False.
                If ((Object.Equals(Me._v工單.Entity, value) = False) OrElse (Me._v工單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._v工單.Entity = value
                    ' A non-Nothing value overwrites _工單編號, a key part. That is fine on a new
                    ' instance, but on a tracked row LINQ to SQL refuses the key change at
                    ' SubmitChanges. Nothing leaves the key as it is.
                    If ((value Is Nothing) = False) Then
                        Me._工單編號 = value.工單編號
                    End If
                    Me.SendPropertyChanged("v工單")
                End If
            End Set
        End Property
    End Class

    Partial Public Class V4C工單印刷明細

        ''' <summary>
        ''' This EntityRef structure starts empty.
        ''' </summary>
        Private _vVC1工單 As System.Data.Linq.EntityRef(Of VC1工單狀態)

        ''' <summary>
        ''' IsForeignKey True from 工單編號 to 工單編號 of VC1工單狀態. Loading through it works even though
        ''' this type has no primary key of its own.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_V4C工單印刷明細", Storage:="_vVC1工單", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)>  _
        Public Property vVC1工單() As VC1工單狀態
            Get
                Return Me._vVC1工單.Entity
            End Get
            Set
                If ((Object.Equals(Me._vVC1工單.Entity, value) = False) OrElse (Me._vVC1工單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._vVC1工單.Entity = value
                    ' Only a non-Nothing value copies its 工單編號 here. Because this type has no key,
                    ' the copied value is never submitted.
                    If ((value Is Nothing) = False) Then
                        Me._工單編號 = value.工單編號
                    End If
                    Me.SendPropertyChanged("vVC1工單")
                End If
            End Set
        End Property
    End Class

    Partial Public Class V3C工單紙張明細

        ''' <summary>
        ''' This EntityRef structure starts empty.
        ''' </summary>
        Private _vVC1工單 As System.Data.Linq.EntityRef(Of VC1工單狀態)

        ''' <summary>
        ''' IsForeignKey True from 工單編號 to 工單編號 of VC1工單狀態, used for reading, since this keyless
        ''' type cannot be saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_V3C工單紙張明細", Storage:="_vVC1工單", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)>  _
        Public Property vVC1工單() As VC1工單狀態
            Get
                Return Me._vVC1工單.Entity
            End Get
            Set
                If ((Object.Equals(Me._vVC1工單.Entity, value) = False) OrElse (Me._vVC1工單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._vVC1工單.Entity = value
                    ' When the assigned object is not Nothing, its 工單編號 replaces the local one in
                    ' memory only; assigning Nothing keeps the old value.
                    If ((value Is Nothing) = False) Then
                        Me._工單編號 = value.工單編號
                    End If
                    Me.SendPropertyChanged("vVC1工單")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B9C工單明細

        ''' <summary>
        ''' This EntityRef structure starts empty until it is read or assigned.
        ''' </summary>
        Private _db工單面積明細 As System.Data.Linq.EntityRef(Of B2C工單面積明細)

        ''' <summary>
        ''' One-to-one from this row's 序號 to B9C序號 of B2C工單面積明細. IsForeignKey False means the setter
        ''' changes neither 序號 here nor B9C序號 there.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B2C工單面積明細", Storage:="_db工單面積明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單面積明細() As B2C工單面積明細
            Get
                ' On an attached row, the first read with deferred loading queries B2C工單面積明細 by
                ' 序號. On a new row, 序號 is still 0 until it is inserted.
                Return Me._db工單面積明細.Entity
            End Get
            Set
                ' The OrElse part makes the first assignment register even when it equals the
                ' unloaded Nothing.
                If ((Object.Equals(Me._db工單面積明細.Entity, value) = False) OrElse (Me._db工單面積明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._db工單面積明細.Entity = value
                    Me.SendPropertyChanged("db工單面積明細")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B9C工單明細

        ''' <summary>
        ''' This EntityRef structure starts empty.
        ''' </summary>
        Private _db工單紙張明細 As System.Data.Linq.EntityRef(Of B3C工單紙張明細)

        ''' <summary>
        ''' One-to-one from 序號 to B9C序號 of B3C工單紙張明細. The setter does not write either key column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B3C工單紙張明細", Storage:="_db工單紙張明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單紙張明細() As B3C工單紙張明細
            Get
                Return Me._db工單紙張明細.Entity
            End Get
            Set
                ' A first assignment of Nothing still marks the reference as set, which stops a
                ' later deferred load.
                If ((Object.Equals(Me._db工單紙張明細.Entity, value) = False) OrElse (Me._db工單紙張明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._db工單紙張明細.Entity = value
                    Me.SendPropertyChanged("db工單紙張明細")
                End If
            End Set
        End Property
    End Class

    Partial Public Class X42產品資料

        ''' <summary>
        ''' Unlike EntityRef, EntitySet is a class, so this field is created when the object is
        ''' constructed. The getter therefore never returns Nothing.
        ''' </summary>
        Private _X43產品異動 As New System.Data.Linq.EntitySet(Of X43產品異動)

        ''' <summary>
        ''' This is a one-to-many association from 序號 to X42序號 of X43產品異動, with no IsForeignKey on
        ''' this side. The set gathers rows whose X42序號 equals this product's 序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_X43產品異動", Storage:="_X43產品異動", ThisKey:="序號", OtherKey:="X42序號")>  _
        Public Property X43產品異動() As System.Data.Linq.EntitySet(Of X43產品異動)
            Get
                ' This returns the same EntitySet every time. For an attached product with
                ' deferred loading, enumerating it the first time loads the matching X43產品異動 rows.
                Return Me._X43產品異動
            End Get
            Set
                ' Assign replaces the set's contents with the items of value, and keeps this
                ' EntitySet instance instead of storing the caller's collection.
                Me._X43產品異動.Assign(value)
            End Set
        End Property
    End Class
End Namespace
