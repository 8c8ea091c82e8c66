' Maps one row of the East.Ta5工單進度 table to an object for LINQ to SQL, and adds read-only display
' strings built from that row for data binding. LINQ to SQL reads and fills the private fields
' named in each Column attribute's Storage directly. Other code changes values through the public
' properties instead. Each setter raises PropertyChanging before it writes the field and
' PropertyChanged after, so a DataContext can keep the old value and bound controls can refresh.
' The display properties recompute their text from the same private fields on every read, through
' the Data_東莞_ helpers, TOP_DC常駐 and Vic.VFunction. No change notification is ever raised under a
' display property's own name.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC67
    ''' <summary>
    ''' The class has no association members, so related text such as employee names and customer
    ''' labels comes only from the helper calls in the display properties, never from joined rows.
    ''' </summary>
    <Table(Name:="East.Ta5工單進度")> _
    Public Class Ta5工單進度
        Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private Members"
        ' Column Backing Storage
        Private _工單編號 As String
        ''' <summary>
        ''' _工單編號 and _工單組別 both carry IsPrimaryKey, so they form a composite key. One 工單編號 can
        ''' appear in several rows that differ only in this group number, and a DataContext
        ''' identifies each row by the pair.
        ''' </summary>
        Private _工單組別 As Integer
        ''' <summary>
        ''' _組數 is read by 工單_組別S, which shows the group number beside the order number only when
        ''' this count is above 1.
        ''' </summary>
        Private _組數 As Integer
        Private _工單名稱 As String
        ''' <summary>
        ''' _簽核日期 is the only nullable field, matching the only date column without NOT NULL.
        ''' Nothing here stands for a NULL in the database.
        ''' </summary>
        Private _簽核日期 As Date?
        Private _業務 As Integer
        Private _工務 As Integer
        ''' <summary>
        ''' These five Boolean flags are passed together, always in the same order, to Data_東莞_特征 by
        ''' both 特徵S and 業務跟單特徵S. Any change to that order must be made in both places.
        ''' </summary>
        Private _特徵重做 As Boolean
        Private _特徵打樣 As Boolean
        Private _特徵急件 As Boolean
        Private _特徵特采 As Boolean
        Private _特徵代工 As Boolean
        ''' <summary>
        ''' _客戶代號 feeds both 代號 and 客戶, while _客戶簡稱 is read only by 客戶. The raw fields go to the
        ''' helpers, not the properties.
        ''' </summary>
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        ''' <summary>
        ''' _訂單分帳 is stored as a plain Int column, but 訂單分帳S shows it by casting it to the EI_訂單分帳
        ''' enum.
        ''' </summary>
        Private _訂單分帳 As Integer
        ''' <summary>
        ''' _工單日期 and _預交日期 are non-nullable Date fields. A new object therefore starts them at
        ''' Date's default value rather than at an empty value.
        ''' </summary>
        Private _工單日期 As Date
        Private _進度排程 As Integer
        Private _預交日期 As Date
        Private _生產規格 As String
        Private _印刷顏色 As String
        Private _數量放損 As String
        ''' <summary>
        ''' _A01 to _A30 are thirty string slots with the same shape: a nullable NVarChar(120)
        ''' column, a raw property, and a TextAxx display property that passes the raw field to
        ''' Data_東莞_進度工單_Text.
        ''' </summary>
        Private _A01 As String
        Private _A02 As String
        Private _A03 As String
        Private _A04 As String
        Private _A05 As String
        Private _A06 As String
        Private _A07 As String
        Private _A08 As String
        Private _A09 As String
        Private _A10 As String
        Private _A11 As String
        Private _A12 As String
        Private _A13 As String
        Private _A14 As String
        Private _A15 As String
        Private _A16 As String
        Private _A17 As String
        Private _A18 As String
        Private _A19 As String
        Private _A20 As String
        Private _A21 As String
        Private _A22 As String
        Private _A23 As String
        Private _A24 As String
        Private _A25 As String
        Private _A26 As String
        Private _A27 As String
        Private _A28 As String
        Private _A29 As String
        Private _A30 As String
        ''' <summary>
        ''' _C01 to _C10 follow the same pattern as the A slots: nullable NVarChar(120) columns,
        ''' each paired with a TextCxx display property further down.
        ''' </summary>
        Private _C01 As String
        Private _C02 As String
        Private _C03 As String
        Private _C04 As String
        Private _C05 As String
        Private _C06 As String
        Private _C07 As String
        Private _C08 As String
        Private _C09 As String
        Private _C10 As String
#End Region

        ''' <summary>
        ''' The constructor sets nothing, so a new object keeps the language defaults: strings
        ''' Nothing, integers 0, flags False, 簽核日期 Nothing. The NOT NULL string columns 工單編號, 客戶代號
        ''' and 客戶簡稱 stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Storage points LINQ to SQL at _工單編號 itself, so loading a row writes the field without
        ''' passing through this setter and raises no events. The setter does no length check
        ''' against the 12-character column.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals treats Nothing and Nothing as equal, but Nothing and ""
                ' as different, and it compares ordinally and case-sensitively. Setting "ab" over
                ' "AB" counts as a change, while setting the same text again returns without any
                ' event.
                If (String.Equals(Me._工單編號, value) = False) Then
                    ' The changing event must be raised before the field is overwritten, so a
                    ' listening DataContext can still read the original value. Raising it after
                    ' the assignment would record the new value as the original, and the edit
                    ' would not be seen as an update.
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    ' The literal must match the property name exactly, because binding listeners
                    ' match on this string. Renaming the property without changing the literal
                    ' stops bound controls from refreshing for it.
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 工單組別 is the second part of the composite key. As an Integer it can never be Nothing, so
        ''' a new object's group number is 0 until set.
        ''' </summary>
        <Column(Storage:="_工單組別", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                ' "(a = b) = False" works the same as a <> b. For example, assigning 2 over 2
                ' raises nothing, while assigning 3 over 2 raises both events.
                If ((Me._工單組別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 組數 has no role in the key. It is used only for display, as the threshold test in 工單_組別S.
        ''' </summary>
        <Column(Storage:="_組數", DbType:="Int NOT NULL")> _
        Public Property 組數() As Integer
            Get
                Return Me._組數
            End Get
            Set(ByVal value As Integer)
                If ((Me._組數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column allows NULL and up to 100 characters, but the setter accepts any string,
        ''' including Nothing and longer text.
        ''' </summary>
        <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only whole minutes, so seconds assigned here do not come back
        ''' unchanged after the row is saved and reloaded.
        ''' </summary>
        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As Date?
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As Date?)
                ' Nullable equality treats two Nothing values as equal and Nothing against any
                ' date as different. Clearing a set date or setting a cleared one therefore always
                ' raises both events.
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 業務 and 工務 are plain integers here. 業務跟單特徵S passes each one to TOP_DC常駐.Take_員工_姓名 to get
        ''' the text it shows.
        ''' </summary>
        <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務 = value
                    Me.SendPropertyChanged("業務")
                End If
            End Set
        End Property

        <Column(Storage:="_工務", DbType:="Int NOT NULL")> _
        Public Property 工務() As Integer
            Get
                Return Me._工務
            End Get
            Set(ByVal value As Integer)
                If ((Me._工務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工務 = value
                    Me.SendPropertyChanged("工務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each flag maps to a Bit NOT NULL column, so the database cannot hold a third state
        ''' beside True and False.
        ''' </summary>
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
         Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                ' With Booleans, a change is raised only when the flag actually flips. Writing
                ' True over True does nothing.
                If ((Me._特徵重做 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵重做 = value
                    Me.SendPropertyChanged("特徵重做")
                End If
            End Set
        End Property

        <Column(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> _
        Public Property 特徵打樣() As Boolean
            Get
                Return Me._特徵打樣
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵打樣 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵打樣 = value
                    Me.SendPropertyChanged("特徵打樣")
                End If
            End Set
        End Property

        <Column(Storage:="_特徵急件", DbType:="Bit NOT NULL")> _
        Public Property 特徵急件() As Boolean
            Get
                Return Me._特徵急件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵急件 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵急件 = value
                    Me.SendPropertyChanged("特徵急件")
                End If
            End Set
        End Property

        <Column(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
        Public Property 特徵特采() As Boolean
            Get
                Return Me._特徵特采
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵特采 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵特采 = value
                    Me.SendPropertyChanged("特徵特采")
                End If
            End Set
        End Property

        <Column(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
         Public Property 特徵代工() As Boolean
            Get
                Return Me._特徵代工
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵代工 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵代工 = value
                    Me.SendPropertyChanged("特徵代工")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8) is a non-Unicode, 8-character column, unlike the NVarChar columns used by
        ''' most of the other text fields in this class.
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

        ''' <summary>
        ''' 客戶簡稱 is declared NOT NULL with CanBeNull False, while 客戶 tolerates it at display time
        ''' only as far as Data_東莞_客戶簡稱_X does.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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
        ''' 訂單分帳 is compared and stored as a raw integer. Only 訂單分帳S turns it into enum text.
        ''' </summary>
        <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單分帳 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單分帳 = value
                    Me.SendPropertyChanged("訂單分帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Date NOT NULL column keeps the day only, so any time of day set here is dropped when
        ''' the row is written.
        ''' </summary>
        <Column(Storage:="_工單日期", DbType:="Date NOT NULL")> _
     Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set(ByVal value As Date)
                ' Date equality compares the full tick value. Assigning the same day with a
                ' different time counts as a change and raises events, even though the stored day
                ' stays the same.
                If ((Me._工單日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' In this class, 進度排程 is read only through its own property. No display property uses it.
        ''' </summary>
        <Column(Storage:="_進度排程", DbType:="Int NOT NULL")> _
     Public Property 進度排程() As Integer
            Get
                Return Me._進度排程
            End Get
            Set(ByVal value As Integer)
                If ((Me._進度排程 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度排程 = value
                    Me.SendPropertyChanged("進度排程")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the fully qualified form of the same ColumnAttribute written as Column
        ''' elsewhere, so the mapping behaves the same way.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")> _
     Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As Date)
                If ((Me._預交日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        <Column(Storage:="_生產規格", DbType:="NVarChar(20)")> _
        Public Property 生產規格() As String
            Get
                Return Me._生產規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產規格 = value
                    Me.SendPropertyChanged("生產規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 印刷顏色 allows up to 200 characters, the widest text column here. Like the other nullable
        ''' strings, its setter accepts Nothing.
        ''' </summary>
        <Column(Storage:="_印刷顏色", DbType:="NVarChar(200)")> _
        Public Property 印刷顏色() As String
            Get
                Return Me._印刷顏色
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷顏色, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷顏色 = value
                    Me.SendPropertyChanged("印刷顏色")
                End If
            End Set
        End Property

        <Column(Storage:="_數量放損", DbType:="NVarChar(20)")> _
        Public Property 數量放損() As String
            Get
                Return Me._數量放損
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量放損, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量放損 = value
                    Me.SendPropertyChanged("數量放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A01 is the first of thirty identical column properties. Adding another slot means adding
        ''' a field, a Column attribute naming that field, a setter whose literal matches the
        ''' property name, and a matching Text property.
        ''' </summary>
        <Column(Storage:="_A01", DbType:="NVarChar(120)")> _
        Public Property A01() As String
            Get
                Return Me._A01
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A01, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A01 = value
                    Me.SendPropertyChanged("A01")
                End If
            End Set
        End Property

        <Column(Storage:="_A02", DbType:="NVarChar(120)")> _
        Public Property A02() As String
            Get
                Return Me._A02
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A02, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A02 = value
                    Me.SendPropertyChanged("A02")
                End If
            End Set
        End Property

        <Column(Storage:="_A03", DbType:="NVarChar(120)")> _
        Public Property A03() As String
            Get
                Return Me._A03
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A03, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A03 = value
                    Me.SendPropertyChanged("A03")
                End If
            End Set
        End Property

        <Column(Storage:="_A04", DbType:="NVarChar(120)")> _
        Public Property A04() As String
            Get
                Return Me._A04
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A04, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A04 = value
                    Me.SendPropertyChanged("A04")
                End If
            End Set
        End Property

        <Column(Storage:="_A05", DbType:="NVarChar(120)")> _
        Public Property A05() As String
            Get
                Return Me._A05
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A05, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A05 = value
                    Me.SendPropertyChanged("A05")
                End If
            End Set
        End Property

        <Column(Storage:="_A06", DbType:="NVarChar(120)")> _
        Public Property A06() As String
            Get
                Return Me._A06
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A06, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A06 = value
                    Me.SendPropertyChanged("A06")
                End If
            End Set
        End Property

        <Column(Storage:="_A07", DbType:="NVarChar(120)")> _
        Public Property A07() As String
            Get
                Return Me._A07
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A07, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A07 = value
                    Me.SendPropertyChanged("A07")
                End If
            End Set
        End Property

        <Column(Storage:="_A08", DbType:="NVarChar(120)")> _
        Public Property A08() As String
            Get
                Return Me._A08
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A08, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A08 = value
                    Me.SendPropertyChanged("A08")
                End If
            End Set
        End Property

        <Column(Storage:="_A09", DbType:="NVarChar(120)")> _
        Public Property A09() As String
            Get
                Return Me._A09
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A09, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A09 = value
                    Me.SendPropertyChanged("A09")
                End If
            End Set
        End Property

        <Column(Storage:="_A10", DbType:="NVarChar(120)")> _
        Public Property A10() As String
            Get
                Return Me._A10
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A10, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A10 = value
                    Me.SendPropertyChanged("A10")
                End If
            End Set
        End Property

        <Column(Storage:="_A11", DbType:="NVarChar(120)")> _
        Public Property A11() As String
            Get
                Return Me._A11
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A11, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A11 = value
                    Me.SendPropertyChanged("A11")
                End If
            End Set
        End Property

        <Column(Storage:="_A12", DbType:="NVarChar(120)")> _
        Public Property A12() As String
            Get
                Return Me._A12
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A12, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A12 = value
                    Me.SendPropertyChanged("A12")
                End If
            End Set
        End Property

        <Column(Storage:="_A13", DbType:="NVarChar(120)")> _
        Public Property A13() As String
            Get
                Return Me._A13
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A13, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A13 = value
                    Me.SendPropertyChanged("A13")
                End If
            End Set
        End Property

        <Column(Storage:="_A14", DbType:="NVarChar(120)")> _
        Public Property A14() As String
            Get
                Return Me._A14
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A14, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A14 = value
                    Me.SendPropertyChanged("A14")
                End If
            End Set
        End Property

        <Column(Storage:="_A15", DbType:="NVarChar(120)")> _
        Public Property A15() As String
            Get
                Return Me._A15
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A15, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A15 = value
                    Me.SendPropertyChanged("A15")
                End If
            End Set
        End Property

        <Column(Storage:="_A16", DbType:="NVarChar(120)")> _
        Public Property A16() As String
            Get
                Return Me._A16
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A16, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A16 = value
                    Me.SendPropertyChanged("A16")
                End If
            End Set
        End Property

        <Column(Storage:="_A17", DbType:="NVarChar(120)")> _
        Public Property A17() As String
            Get
                Return Me._A17
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A17, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A17 = value
                    Me.SendPropertyChanged("A17")
                End If
            End Set
        End Property

        <Column(Storage:="_A18", DbType:="NVarChar(120)")> _
        Public Property A18() As String
            Get
                Return Me._A18
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A18, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A18 = value
                    Me.SendPropertyChanged("A18")
                End If
            End Set
        End Property

        <Column(Storage:="_A19", DbType:="NVarChar(120)")> _
        Public Property A19() As String
            Get
                Return Me._A19
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A19, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A19 = value
                    Me.SendPropertyChanged("A19")
                End If
            End Set
        End Property

        <Column(Storage:="_A20", DbType:="NVarChar(120)")> _
        Public Property A20() As String
            Get
                Return Me._A20
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A20, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A20 = value
                    Me.SendPropertyChanged("A20")
                End If
            End Set
        End Property

        <Column(Storage:="_A21", DbType:="NVarChar(120)")> _
        Public Property A21() As String
            Get
                Return Me._A21
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A21, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A21 = value
                    Me.SendPropertyChanged("A21")
                End If
            End Set
        End Property

        <Column(Storage:="_A22", DbType:="NVarChar(120)")> _
        Public Property A22() As String
            Get
                Return Me._A22
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A22, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A22 = value
                    Me.SendPropertyChanged("A22")
                End If
            End Set
        End Property

        <Column(Storage:="_A23", DbType:="NVarChar(120)")> _
        Public Property A23() As String
            Get
                Return Me._A23
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A23, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A23 = value
                    Me.SendPropertyChanged("A23")
                End If
            End Set
        End Property

        <Column(Storage:="_A24", DbType:="NVarChar(120)")> _
        Public Property A24() As String
            Get
                Return Me._A24
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A24, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A24 = value
                    Me.SendPropertyChanged("A24")
                End If
            End Set
        End Property

        <Column(Storage:="_A25", DbType:="NVarChar(120)")> _
        Public Property A25() As String
            Get
                Return Me._A25
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A25, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A25 = value
                    Me.SendPropertyChanged("A25")
                End If
            End Set
        End Property

        <Column(Storage:="_A26", DbType:="NVarChar(120)")> _
        Public Property A26() As String
            Get
                Return Me._A26
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A26, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A26 = value
                    Me.SendPropertyChanged("A26")
                End If
            End Set
        End Property

        <Column(Storage:="_A27", DbType:="NVarChar(120)")> _
        Public Property A27() As String
            Get
                Return Me._A27
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A27, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A27 = value
                    Me.SendPropertyChanged("A27")
                End If
            End Set
        End Property

        <Column(Storage:="_A28", DbType:="NVarChar(120)")> _
        Public Property A28() As String
            Get
                Return Me._A28
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A28, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A28 = value
                    Me.SendPropertyChanged("A28")
                End If
            End Set
        End Property

        <Column(Storage:="_A29", DbType:="NVarChar(120)")> _
        Public Property A29() As String
            Get
                Return Me._A29
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A29, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A29 = value
                    Me.SendPropertyChanged("A29")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A30 closes the A group. Its display form is read through TextA30 further down.
        ''' </summary>
        <Column(Storage:="_A30", DbType:="NVarChar(120)")> _
        Public Property A30() As String
            Get
                Return Me._A30
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A30, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A30 = value
                    Me.SendPropertyChanged("A30")
                End If
            End Set
        End Property

        ''' <summary>
        ''' C01 starts the C group of ten columns, which repeat the A pattern with the same
        ''' NVarChar(120) type and the same change notification.
        ''' </summary>
        <Column(Storage:="_C01", DbType:="NVarChar(120)")> _
         Public Property C01() As String
            Get
                Return Me._C01
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C01, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C01 = value
                    Me.SendPropertyChanged("C01")
                End If
            End Set
        End Property

        <Column(Storage:="_C02", DbType:="NVarChar(120)")> _
         Public Property C02() As String
            Get
                Return Me._C02
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C02, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C02 = value
                    Me.SendPropertyChanged("C02")
                End If
            End Set
        End Property

        <Column(Storage:="_C03", DbType:="NVarChar(120)")> _
         Public Property C03() As String
            Get
                Return Me._C03
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C03, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C03 = value
                    Me.SendPropertyChanged("C03")
                End If
            End Set
        End Property

        <Column(Storage:="_C04", DbType:="NVarChar(120)")> _
         Public Property C04() As String
            Get
                Return Me._C04
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C04, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C04 = value
                    Me.SendPropertyChanged("C04")
                End If
            End Set
        End Property

        <Column(Storage:="_C05", DbType:="NVarChar(120)")> _
         Public Property C05() As String
            Get
                Return Me._C05
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C05, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C05 = value
                    Me.SendPropertyChanged("C05")
                End If
            End Set
        End Property

        <Column(Storage:="_C06", DbType:="NVarChar(120)")> _
         Public Property C06() As String
            Get
                Return Me._C06
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C06, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C06 = value
                    Me.SendPropertyChanged("C06")
                End If
            End Set
        End Property

        <Column(Storage:="_C07", DbType:="NVarChar(120)")> _
         Public Property C07() As String
            Get
                Return Me._C07
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C07, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C07 = value
                    Me.SendPropertyChanged("C07")
                End If
            End Set
        End Property

        <Column(Storage:="_C08", DbType:="NVarChar(120)")> _
         Public Property C08() As String
            Get
                Return Me._C08
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C08, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C08 = value
                    Me.SendPropertyChanged("C08")
                End If
            End Set
        End Property

        <Column(Storage:="_C09", DbType:="NVarChar(120)")> _
         Public Property C09() As String
            Get
                Return Me._C09
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C09, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C09 = value
                    Me.SendPropertyChanged("C09")
                End If
            End Set
        End Property

        ''' <summary>
        ''' C10 closes the C group. Each C property's raw value is kept separate from its display
        ''' text in TextC10 and its siblings.
        ''' </summary>
        <Column(Storage:="_C10", DbType:="NVarChar(120)")> _
         Public Property C10() As String
            Get
                Return Me._C10
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C10, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C10 = value
                    Me.SendPropertyChanged("C10")
                End If
            End Set
        End Property

#Region "INotifyPropertyChanging, INotifyPropertyChanged Members"

        ''' <summary>
        ''' These two events fulfil the interfaces declared on the class. For them, VB creates
        ''' hidden delegate fields named PropertyChangingEvent and PropertyChangedEvent, which the
        ''' Send methods test.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

        ''' <summary>
        ''' Every setter calls this just before assigning. It is Overridable, so a derived class can
        ''' hook in before any field changes.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' The delegate field is Nothing while no handler is attached, for example before the
            ' object is tracked or bound. In that case no arguments object is used.
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs is built for each call so listeners get the exact
        ''' property name, unlike the shared changing arguments.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' One shared arguments object with an empty property name is reused for every changing
        ''' event of every instance. A changing listener therefore learns which object is about to
        ''' change, but not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Bindable marks this read-only text as meant for data binding. RefreshProperties.Repaint
        ''' asks a property grid to redraw when values change.
        ''' </summary>
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' The raw customer code goes straight to Data_東莞_客戶代號_X, so the shown text depends
                ' entirely on that helper.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Both the code and the stored short name are passed, so the helper can use either
                ' one to build the shown customer text.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 訂單分帳S() As String
            Get
                ' The integer is cast to EI_訂單分帳 and turned to text. A value with a defined enum
                ' member shows that member's name, while an undefined value, such as 7 with no
                ' member, shows as the digits "7".
                Return CType(_訂單分帳, EI_訂單分帳).ToString
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 特徵S() As String
            Get
                ' The flags are read through their public properties, which return the same fields
                ' the setters maintain.
                Dim F As String = Data_東莞_特征(特徵重做, 特徵打樣, 特徵急件, 特徵特采, 特徵代工)
                ' An empty or Nothing result gives String.Empty rather than "()", so a row with no
                ' flagged traits shows nothing.
                If String.IsNullOrEmpty(F) Then Return String.Empty
                ' Any non-empty helper text is wrapped in parentheses, so a helper result "abc" is
                ' shown as "(abc)".
                Return "(" & F & ")"
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property 業務跟單特徵S() As String
            Get
                ' Leading with "" keeps the expression a string concatenation. The single space is
                ' always added, so when both name lookups return empty text the result is " ".
                Dim A As String = "" & TOP_DC常駐.Take_員工_姓名(_業務) & " " & TOP_DC常駐.Take_員工_姓名(_工務)
                Dim F As String = Data_東莞_特征(特徵重做, 特徵打樣, 特徵急件, 特徵特采, 特徵代工)
                ' With no trait text, only the name line is returned, with no trailing line break.
                If String.IsNullOrEmpty(F) Then Return A
                ' The names and the parenthesised traits are joined by a bare line feed, not by
                ' the carriage-return pair that 簽核_預交S uses, so a control must accept LF-only
                ' breaks to show two lines.
                Return A & vbLf & "(" & F & ")"
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property 簽核_預交S() As String
            Get
                ' The nullable sign-off date and the non-nullable due date are each formatted by
                ' vDateTo_MMdd_ddd and joined by vbNewLine, giving a two-line cell with the
                ' sign-off date on top.
                Return String.Concat(Vic.VFunction.vDateTo_MMdd_ddd(_簽核日期), vbNewLine, Vic.VFunction.vDateTo_MMdd_ddd(_預交日期))
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property 工單_組別S() As String
            Get
                ' The group number appears only when there is more than one group. For example,
                ' number "W1", group 2 and count 3 give "W1 (2)", while a count of 1, 0 or a
                ' negative value gives just "W1".
                If _組數 > 1 Then
                    Return _工單編號 & " (" & _工單組別.ToString & ")"
                Else
                    Return _工單編號
                End If
            End Get
        End Property
        ''' <summary>
        ''' TextA01 and every Text property after it only wraps the raw field in Data_東莞_進度工單_Text.
        ''' Setting A01 raises PropertyChanged for "A01" only, never for "TextA01".
        ''' </summary>
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA01() As String
            Get
                ' The backing field is passed, not the A01 property. Reading this property raises
                ' no events and does not touch the setter.
                Return Data_東莞_進度工單_Text(_A01)
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA02() As String
            Get
                Return Data_東莞_進度工單_Text(_A02)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA03() As String
            Get
                Return Data_東莞_進度工單_Text(_A03)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA04() As String
            Get
                Return Data_東莞_進度工單_Text(_A04)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA05() As String
            Get
                Return Data_東莞_進度工單_Text(_A05)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA06() As String
            Get
                Return Data_東莞_進度工單_Text(_A06)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA07() As String
            Get
                Return Data_東莞_進度工單_Text(_A07)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA08() As String
            Get
                Return Data_東莞_進度工單_Text(_A08)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA09() As String
            Get
                Return Data_東莞_進度工單_Text(_A09)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA10() As String
            Get
                Return Data_東莞_進度工單_Text(_A10)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA11() As String
            Get
                Return Data_東莞_進度工單_Text(_A11)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA12() As String
            Get
                Return Data_東莞_進度工單_Text(_A12)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA13() As String
            Get
                Return Data_東莞_進度工單_Text(_A13)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA14() As String
            Get
                Return Data_東莞_進度工單_Text(_A14)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA15() As String
            Get
                Return Data_東莞_進度工單_Text(_A15)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA16() As String
            Get
                Return Data_東莞_進度工單_Text(_A16)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA17() As String
            Get
                Return Data_東莞_進度工單_Text(_A17)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA18() As String
            Get
                Return Data_東莞_進度工單_Text(_A18)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA19() As String
            Get
                Return Data_東莞_進度工單_Text(_A19)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA20() As String
            Get
                Return Data_東莞_進度工單_Text(_A20)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA21() As String
            Get
                Return Data_東莞_進度工單_Text(_A21)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA22() As String
            Get
                Return Data_東莞_進度工單_Text(_A22)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA23() As String
            Get
                Return Data_東莞_進度工單_Text(_A23)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA24() As String
            Get
                Return Data_東莞_進度工單_Text(_A24)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA25() As String
            Get
                Return Data_東莞_進度工單_Text(_A25)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA26() As String
            Get
                Return Data_東莞_進度工單_Text(_A26)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA27() As String
            Get
                Return Data_東莞_進度工單_Text(_A27)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA28() As String
            Get
                Return Data_東莞_進度工單_Text(_A28)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA29() As String
            Get
                Return Data_東莞_進度工單_Text(_A29)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextA30() As String
            Get
                ' TextA30 ends the A display set. Each TextAxx reads the field with its own
                ' suffix, so a copied line that keeps the wrong field name would show another
                ' slot's value.
                Return Data_東莞_進度工單_Text(_A30)
            End Get
        End Property

        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC01() As String
            Get
                ' TextC01 begins the C display set. It uses the same Data_東莞_進度工單_Text helper as
                ' the A slots, so both groups are formatted the same way.
                Return Data_東莞_進度工單_Text(_C01)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC02() As String
            Get
                Return Data_東莞_進度工單_Text(_C02)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC03() As String
            Get
                Return Data_東莞_進度工單_Text(_C03)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC04() As String
            Get
                Return Data_東莞_進度工單_Text(_C04)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC05() As String
            Get
                Return Data_東莞_進度工單_Text(_C05)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC06() As String
            Get
                Return Data_東莞_進度工單_Text(_C06)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC07() As String
            Get
                Return Data_東莞_進度工單_Text(_C07)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC08() As String
            Get
                Return Data_東莞_進度工單_Text(_C08)
            End Get
        End Property
        <Bindable(True), _
            RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC09() As String
            Get
                Return Data_東莞_進度工單_Text(_C09)
            End Get
        End Property
        <Bindable(True), _
        RefreshProperties(RefreshProperties.Repaint)> _
         Public ReadOnly Property TextC10() As String
            Get
                ' TextC10 is the last display property. Like the others, it is recomputed on every
                ' read, because no cached text exists to go stale.
                Return Data_東莞_進度工單_Text(_C10)
            End Get
        End Property
    End Class
End Namespace
