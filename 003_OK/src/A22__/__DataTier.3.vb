' Keeps the price catalogue in memory and saves it back to the database. The catalogue holds
' process items (B0A), five price tables (general, area, paper, print, binding), discount tiers,
' price-level tiers and vendor cost tables. Initialize builds one typed dataset, its table
' adapters and a tree of BindingSources, with each price source bound as a child of the process
' source through a foreign-key relation. When the current process row moves, On製程Changed points
' bs牌價 at the price table named by that row's 計價公式, rebuilds the tier sources, reloads vendor cost
' data and raises events in a fixed order. The 牌價等級 and 成本代號 properties reload rows for one price
' level or one vendor. Update saves one table, and the row-change handlers report dataset edits
' through a single RowChanged event.
Imports System.Drawing
Imports System.Windows.Forms
Imports Vic
Imports Vic.DataV
Namespace A22價目
Public Class 價目DataTier
    Inherits DataTierBase
#Region "private const field"
    ''' <summary>
    ''' DataTable.Select filter used with the C_起始數量 descending sort, so the first matching row is
    ''' the tier with the largest start quantity not above the given quantity.
    ''' </summary>
    Private Const C_FIND科目折數 As String = "製程序號={0} AND 起始數量<={1}"
    Private Const C_FIND牌價級數 As String = "價目序號={0} AND 起始數量<={1}"
    Private Const C_GET印刷牌價 As String = "製程序號={0} AND 紙張厚薄={1} AND 付印規格='{2}'"
    Private Const C_GET工作類別 As String = "製程序號={0} AND 工作類別='{1}'"
    Private Const C_GET裝訂方式 As String = "製程序號={0} AND 裝訂方式='{1}' AND 裝訂紙類={2}"
    Private Const C_GET紙別名稱 As String = "製程序號={0} AND 紙別名稱='{1}' AND 來紙規格='{2}'"
    Private Const C_起始數量 As String = "起始數量 DESC"
    ''' <summary>
    ''' Selects only tier rows whose 牌價等級 is empty, which is the default level; Copy牌價級數 uses it for
    ''' both the source and the destination number.
    ''' </summary>
    Private Const C_價目序號 As String = "價目序號={0} AND 牌價等級=''"
    ''' <summary>
    ''' Messages for the exceptions thrown by the Copy methods when the source is empty, equals the
    ''' destination, or matches no loaded row.
    ''' </summary>
    Private Const C_不可空白 As String = "資料來源不可空白"
    Private Const C_不可相同 As String = "資料來源與目的不可相同"
    Private Const C_無法複製 As String = "資料來源不存在，無法複製"
    Private Const C_複製失敗 As String = "複製失敗"
    ''' <summary>
    ''' BindingSource filter on the cost-vendor list; the category is matched as a substring, so
    ''' 'AB' also matches a vendor whose category is 'XABY'.
    ''' </summary>
    Private Const C_FILTER廠商分類 As String = "廠商分類 Like '%{0}%'"
    ''' <summary>
    ''' These filters count child rows through the vendor-cost relations, so they keep only price
    ''' rows that have at least one cost row for the vendor now loaded into BXC成本級數 by Change成本廠商.
    ''' Paper uses the BXD paper-cost relation instead of a BXC one.
    ''' </summary>
    Public Const C_FILTER牌價廠商_B1A As String = "count(child(BXC_B1A).價目序號)>0"
    Public Const C_FILTER牌價廠商_B2A As String = "count(child(BXC_B2A).價目序號)>0"
    Public Const C_FILTER牌價廠商_B4A As String = "count(child(BXC_B4A).價目序號)>0"
    Public Const C_FILTER牌價廠商_B5A As String = "count(child(BXC_B5A).價目序號)>0"
    Public Const C_FILTER牌價廠商_B3A As String = "count(child(BXD紙張成本_B3A紙張牌價).單價)>0"
    ''' <summary>
    ''' Expressions for the computed cost columns of B3A紙張牌價, assigned in Change成本廠商; isnull yields
    ''' 0 or '' for a paper row that has no cost row for the loaded vendor.
    ''' </summary>
    Private Const C_BXD_B3A單價 As String = "isnull(sum(child(BXD紙張成本_B3A紙張牌價).單價),0)"
    Private Const C_BXD_B3A折扣 As String = "isnull(sum(child(BXD紙張成本_B3A紙張牌價).折扣比),0)"
    Private Const C_BXD_B3A備註 As String = "isnull(max(child(BXD紙張成本_B3A紙張牌價).備註),'')"
#Region "Relation Name"
    ''' <summary>
    ''' Relation names from each price table to BXC成本級數; Change牌價表 uses them as the DataMember of
    ''' the child bs成本級數 source.
    ''' </summary>
    Private Const C_BXC_B1A As String = "BXC_B1A"
    Private Const C_BXC_B4A As String = "BXC_B4A"
    Private Const C_BXC_B2A As String = "BXC_B2A"
    Private Const C_BXC_B3A As String = "BXC_B3A"
    Private Const C_BXC_B5A As String = "BXC_B5A"
    ''' <summary>
    ''' Relation names from each price table to BYC牌價級數; Change牌價表 and Create牌價級數BindingSource use
    ''' them to bind tier rows under the current price row.
    ''' </summary>
    Private Const C_BYC_B5A As String = "BYC牌價級數_B5A裝訂牌價"
    Private Const C_BYC_B4A As String = "BYC牌價級數_B4A印刷牌價"
    Private Const C_BYC_B3A As String = "BYC牌價級數_B3A紙張牌價"
    Private Const C_BYC_B2A As String = "BYC牌價級數_B2A面積牌價"
    Private Const C_BYC_B1A As String = "BYC牌價級數_B1A一般牌價"
    Private Const C_BXD_B3A As String = "BXD紙張成本_B3A紙張牌價"

    ''' <summary>
    ''' Foreign-key relation names from B0A製程科目 to each child table; used as DataMember so each
    ''' child source shows only the rows of the current process.
    ''' </summary>
    Private Const C_FK_BYB_B0A As String = "FK_BYB科目折數_B0A製程科目"
    Private Const C_FK_B5A_B0A As String = "FK_B5A裝訂牌價_B0A製程科目"
    Private Const C_FK_B4A_B0A As String = "FK_B4A印刷牌價_B0A製程科目"
    Private Const C_FK_B3A_B0A As String = "FK_B3A紙張牌價_B0A製程科目"
    Private Const C_FK_B2A_B0A As String = "FK_B2A面積牌價_B0A製程科目"
    Private Const C_FK_B1A_B0A As String = "FK_B1A一般牌價_B0A製程科目"
#End Region
#End Region
#Region "Pirvate Field"
#Region "Table Adapter"
    Friend WithEvents ds價目 As Ds價目
    Friend WithEvents ta製程 As Ds價目TableAdapters.ta製程科目
    Friend WithEvents ta一般 As Ds價目TableAdapters.ta一般牌價
    Friend WithEvents ta印刷 As Ds價目TableAdapters.ta印刷牌價
    Friend WithEvents ta面積 As Ds價目TableAdapters.ta面積牌價
    Friend WithEvents ta紙張 As Ds價目TableAdapters.ta紙張牌價
    Friend WithEvents ta裝訂 As Ds價目TableAdapters.ta裝訂牌價
    Friend WithEvents ta科目折數 As Ds價目TableAdapters.ta科目折數
    Friend WithEvents ta牌價級數 As Ds價目TableAdapters.ta牌價級數
    Friend WithEvents ta成本廠商 As Ds價目TableAdapters.ta成本廠商
    Friend WithEvents ta成本日期 As Ds價目TableAdapters.ta成本日期
    Friend WithEvents ta成本級數 As Ds價目TableAdapters.ta成本級數
    Friend WithEvents ta成本紙張 As Ds價目TableAdapters.ta紙張成本
    Friend WithEvents ta牌價成本 As Ds價目TableAdapters.ta牌價成本
#End Region
#Region "Binding Source"
    Friend WithEvents bs製程 As BindingSource
    Friend WithEvents bs一般 As BindingSource
    Friend WithEvents bs印刷 As BindingSource
    Friend WithEvents bs面積 As BindingSource
    Friend WithEvents bs紙張 As BindingSource
    Friend WithEvents bs裝訂 As BindingSource
    ''' <summary>
    ''' Not WithEvents: this is an alias to whichever of the five price sources Change牌價表 picked, so
    ''' its events arrive through that source's own handlers.
    ''' </summary>
    Friend bs牌價 As BindingSource
    Friend WithEvents bs科目折數 As BindingSource
    Friend WithEvents bs牌價級數 As BindingSource
    Friend WithEvents bs成本廠商 As BindingSource
    Friend WithEvents bs成本級數 As BindingSource
    Friend WithEvents bs成本紙張 As BindingSource
#End Region
    ''' <summary>
    ''' Pricing formula of the table aliased by bs牌價; On製程Changed compares it with the new process
    ''' row and rebuilds the sources only when it differs.
    ''' </summary>
    Private m_current計價公式 As E2_計價公式
    ''' <summary>
    ''' Last unit basis reported; On牌價Changed raises 單價依據Changed only when the basis of the new
    ''' current row differs from it.
    ''' </summary>
    Private m_current單價依據 As E2_單價依據
    Private m_last製程順序 As Integer
    ''' <summary>
    ''' Scratch table for the per-pound, plastic and cost grids. CreateTabel紙別 reloads it for every
    ''' query, so a new GetData call discards unsaved edits from the previous grid. Update紙張價格 and
    ''' Update紙張成本 read its pending changes.
    ''' </summary>
    Private m_dt紙張 As DataTable
    ''' <summary>
    ''' Current price level. It starts as Nothing, so the String.Empty passed by FillAll is not
    ''' Equal to it and the default level is loaded on first fill.
    ''' </summary>
    Private m_priceLevel As String
    ''' <summary>
    ''' Vendor code whose BXD and BXC cost rows are loaded; set only by Change成本廠商.
    ''' </summary>
    Private m_compNo As String
    Private m_filter成本 As Boolean
    ''' <summary>
    ''' Set by On製程Changed before it reloads vendor data. If the FilterBy成本 setter runs meanwhile,
    ''' it clears the flag instead of raising, and On製程Changed raises FilterBy成本Changed itself after
    ''' its other events.
    ''' </summary>
    Private m_suspendEvent As Boolean
    ''' <summary>
    ''' Destination rows found by CopyFrom紙張 and deleted by CopyTo紙張; CopyTo紙張 reads its Length, so
    ''' CopyFrom紙張 must have run first.
    ''' </summary>
    Private m_drExist紙張 As Ds價目.B3A紙張牌價Row()
#End Region
#Region "Public Event"
#Region "DataTier Event"
    '製程科目改變，不是指換料號
    Public Event 製程CurrentChanged As EventHandler
    ''' <summary>
    ''' Raised by On牌價Changed on each position change of a committed price row.
    ''' </summary>
    Public Event 牌價CurrentChanged As EventHandler
    '表格models改變，如紙張，印刷...
    Public Event 牌價表Changed As 牌價表ChangedEventHandler
    Public Event 單價依據Changed As 單價依據ChangedEventHandler
    Public Event RowChanged As RowChangedEventHandler
    Public Event FilterBy成本Changed As EventHandler
#End Region
#End Region
#Region "Constructor"
    ''' <summary>
    ''' Creates the instance without a connection; the adapters get their connection string through
    ''' ChangeConnString once ConnectionBuilder is set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Stores the builder on the base class; ChangeConnString is the override that copies its
    ''' ConnectionString into every adapter.
    ''' </summary>
    Public Sub New(connb As VConnStringBuilder)
        MyBase.New()
        ConnectionBuilder = connb
    End Sub

#End Region
#Region "DataTierBase override member"
    ''' <summary>
    ''' Builds the dataset, all table adapters and the bound source tree, then hands the dataset to
    ''' the base class.
    ''' </summary>
    Protected Overrides Function Initialize() As DataSet
        ds價目 = New Ds價目
        With ds價目
            .DataSetName = "ds價目"
        End With
        ta製程 = New Ds價目TableAdapters.ta製程科目
        ta一般 = New Ds價目TableAdapters.ta一般牌價
        ta印刷 = New Ds價目TableAdapters.ta印刷牌價
        ta面積 = New Ds價目TableAdapters.ta面積牌價
        ta紙張 = New Ds價目TableAdapters.ta紙張牌價
        ta裝訂 = New Ds價目TableAdapters.ta裝訂牌價
        ta科目折數 = New Ds價目TableAdapters.ta科目折數
        ta牌價級數 = New Ds價目TableAdapters.ta牌價級數
        ta成本廠商 = New Ds價目TableAdapters.ta成本廠商
        ta成本日期 = New Ds價目TableAdapters.ta成本日期
        '因為在此填入成本廠商 所以不再動態載入 就不可Clear 會讓計價公式是2 的載不到資料
        ta成本廠商.ClearBeforeFill = False
        ta成本級數 = New Ds價目TableAdapters.ta成本級數
        ta成本紙張 = New Ds價目TableAdapters.ta紙張成本
        ta牌價成本 = New Ds價目TableAdapters.ta牌價成本

        ' bs製程 is the root source; each child below is built over bs製程 plus a relation name, so
        ' its list follows the current process row.
        bs製程 = New BindingSource(ds價目, ds價目.B0A製程科目.TableName)
        bs一般 = New BindingSource(bs製程, C_FK_B1A_B0A)
        bs面積 = New BindingSource(bs製程, C_FK_B2A_B0A)
        bs紙張 = New BindingSource(bs製程, C_FK_B3A_B0A)
        bs印刷 = New BindingSource(bs製程, C_FK_B4A_B0A)
        bs裝訂 = New BindingSource(bs製程, C_FK_B5A_B0A)
        bs科目折數 = New BindingSource(bs製程, C_FK_BYB_B0A)
        ' Bound to the whole tier table at first; Change牌價表 replaces it with a child of bs牌價 once
        ' a process row becomes current.
        bs牌價級數 = New BindingSource(ds價目, ds價目.BYC牌價級數.TableName)
        With ds價目
            ' RowChanged and RowDeleted from the tier and cost tables all go to OnRowChaned. BXD
            ' uses ColumnChanged instead, so every cell edit is reported. Change成本廠商 and
            ' Change牌價等級 detach the RowChanged handlers around their fills.
            AddHandler .BYB科目折數.RowChanged, AddressOf OnRowChaned
            AddHandler .BYB科目折數.RowDeleted, AddressOf OnRowChaned
            AddHandler .BYC牌價級數.RowChanged, AddressOf OnRowChaned
            AddHandler .BYC牌價級數.RowDeleted, AddressOf OnRowChaned
            AddHandler .BXC成本級數.RowChanged, AddressOf OnRowChaned
            AddHandler .BXC成本級數.RowDeleted, AddressOf OnRowChaned
            AddHandler .BXD紙張成本.ColumnChanged, AddressOf OnColumnChanged
            AddHandler .BXD紙張成本.RowDeleted, AddressOf OnRowChaned
        End With
        Return ds價目
    End Function
    ''' <summary>
    ''' Every adapter keeps its own connection, so any adapter added to the class must also be
    ''' listed here, or it keeps its previous connection string.
    ''' </summary>
    Protected Overrides Sub ChangeConnString()
        With ConnectionBuilder
            ta製程.Connection.ConnectionString = .ConnectionString
            ta一般.Connection.ConnectionString = .ConnectionString
            ta印刷.Connection.ConnectionString = .ConnectionString
            ta面積.Connection.ConnectionString = .ConnectionString
            ta紙張.Connection.ConnectionString = .ConnectionString
            ta裝訂.Connection.ConnectionString = .ConnectionString
            ta科目折數.Connection.ConnectionString = .ConnectionString
            ta牌價級數.Connection.ConnectionString = .ConnectionString
            ta成本日期.Connection.ConnectionString = .ConnectionString
            ta成本廠商.Connection.ConnectionString = .ConnectionString
            ta成本級數.Connection.ConnectionString = .ConnectionString
            ta成本紙張.Connection.ConnectionString = .ConnectionString
            ta牌價成本.Connection.ConnectionString = .ConnectionString
        End With
    End Sub
    ''' <summary>
    ''' Clears the whole dataset, then fills process items before the five price tables so that
    ''' child rows have their parent rows. It returns the summed row counts. Cost vendors are
    ''' refilled only if BindingSource成本廠商 has been created.
    ''' </summary>
    Public Overrides Function FillAll() As Integer
        Try
            ds價目.Clear()
            Dim rows As Integer = FillBy(價目表列.製程科目)
            rows += FillBy(價目表列.一般牌價)
            rows += FillBy(價目表列.印刷牌價)
            rows += FillBy(價目表列.面積牌價)
            rows += FillBy(價目表列.紙張牌價)
            rows += FillBy(價目表列.裝訂牌價)
            '重新置換資料表的datarow
            Change牌價等級(String.Empty)
            ' ds價目.Clear above has already emptied DV成本廠商, so the non-clearing fill set in
            ' Initialize does not duplicate vendor rows here.
            If Me.bs成本廠商 IsNot Nothing Then rows += FillBy(價目表列.成本廠商)
            Return rows
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#Region "method---------------------------------------------------"
    ''' <summary>
    ''' Fills one table and returns the adapter's row count. SuspendBinding during the fill makes
    ''' On牌價Changed return early, because it checks IsBindingSuspended.
    ''' </summary>
    Public Function FillBy(table As 價目表列) As Integer
        Try
            Dim rcount As Integer
            Dim id As Object
            Select Case table
                Case 價目表列.製程科目
                    bs製程.SuspendBinding()
                    rcount = Me.ta製程.Fill(ds價目.B0A製程科目)
                    bs製程.ResumeBinding()
                    ' Only the first row is checked: a null 製程順序 there causes the whole list to be
                    ' renumbered and saved at once.
                    If bs製程.Count > 0 Then
                        id = DataTierBase.GetRow(bs製程(0)).Item("製程順序")
                        If IsDBNull(id) Then DataTierBase.ResetRowOrder(bs製程, "製程順序") : Me.Update(價目表列.製程科目)
                    End If
                Case 價目表列.一般牌價
                    bs一般.SuspendBinding()
                    rcount = ta一般.Fill(ds價目.B1A一般牌價)
                    bs一般.ResumeBinding()
                    '處理順序
                    If Me.OrderIsNull(bs一般) Then Me.Update(價目表列.一般牌價)
                ' Print and paper rows go through no 順序 renumbering step after their fill.
                Case 價目表列.印刷牌價
                    bs印刷.SuspendBinding()
                    rcount = ta印刷.Fill(ds價目.B4A印刷牌價)
                    bs印刷.ResumeBinding()
                Case 價目表列.面積牌價
                    bs面積.SuspendBinding()
                    rcount = ta面積.Fill(ds價目.B2A面積牌價)
                    bs面積.ResumeBinding()
                    If Me.OrderIsNull(bs面積) Then Me.Update(價目表列.面積牌價)
                Case 價目表列.紙張牌價
                    bs紙張.SuspendBinding()
                    rcount = ta紙張.Fill(ds價目.B3A紙張牌價)
                    bs紙張.ResumeBinding()
                Case 價目表列.裝訂牌價
                    bs裝訂.SuspendBinding()
                    rcount = ta裝訂.Fill(ds價目.B5A裝訂牌價)
                    bs裝訂.ResumeBinding()
                    If Me.OrderIsNull(bs裝訂) Then Me.Update(價目表列.裝訂牌價)
                Case 價目表列.成本廠商
                    ' Fills without clearing (ClearBeforeFill was set False in Initialize), so
                    ' existing vendor rows stay unless the table was cleared first.
                    rcount = ta成本廠商.Fill(ds價目.DV成本廠商)
                Case 價目表列.紙張成本
                    ' Loads paper cost rows only for the vendor in 成本代號.
                    rcount = ta成本紙張.Fill(ds價目.BXD紙張成本, 成本代號)
            End Select
            Return rcount
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '處理順序
    Private Function OrderIsNull(ByVal bs As BindingSource) As Boolean
        If bs.Count > 0 Then
            Dim id As Object
            Try
                id = DataTierBase.GetRow(bs(0)).Item("順序")
                If IsDBNull(id) Then DataTierBase.ResetRowOrder(bs, "順序") : Return True
            Catch e As ArgumentException
                Return False
            End Try
        End If
        Return False
    End Function
    ''' <summary>
    ''' Returns the number of distinct 價目序號 among the loaded tier rows, not the row count; for
    ''' example, 5 tier rows over price numbers 11 and 12 give 2.
    ''' </summary>
    Public Function FillBy成本級數(no As String) As Integer
        Me.ta成本級數.Fill(ds價目.BXC成本級數, no)
        Return Me.ds價目.BXC成本級數.Select(Function(r) r.價目序號).Distinct.Count
    End Function
    ''' <summary>
    ''' Each CurrentXRow wraps the DataRow behind the source's current DataRowView and returns
    ''' Nothing when the source has no current item.
    ''' </summary>
    Public Function Current製程Row() As 製程科目Row
        Dim drv As DataRowView = bs製程.Current
        If drv Is Nothing Then Return Nothing
        Return New 製程科目Row(drv.Row)
    End Function
    Public Function Current一般Row() As 一般牌價Row
        Dim drv As DataRowView = bs一般.Current
        If drv Is Nothing Then Return Nothing
        Return New 一般牌價Row(drv.Row)
    End Function
    Public Function Current面積Row() As 面積牌價Row
        Dim drv As DataRowView = bs面積.Current
        If drv Is Nothing Then Return Nothing
        Return New 面積牌價Row(drv.Row)
    End Function
    Public Function Current紙張Row() As 紙張牌價Row
        Dim drv As DataRowView = bs紙張.Current
        If drv Is Nothing Then Return Nothing
        Return New 紙張牌價Row(drv.Row)
    End Function
    Public Function Current印刷Row() As 印刷牌價Row
        Dim drv As DataRowView = bs印刷.Current
        If drv Is Nothing Then Return Nothing
        Return New 印刷牌價Row(drv.Row)
    End Function
    Public Function Current裝訂Row() As 裝訂牌價Row
        Dim drv As DataRowView = bs裝訂.Current
        If drv Is Nothing Then Return Nothing
        Return New 裝訂牌價Row(drv.Row)
    End Function
#End Region
#Region "public readonly Property"
    ''' <summary>
    ''' Read-only access to the typed tables of the shared dataset; callers edit the same rows the
    ''' binding sources show.
    ''' </summary>
    Public ReadOnly Property B0A製程科目 As Ds價目.B0A製程科目DataTable
        Get
            Return ds價目.B0A製程科目
        End Get
    End Property
    Public ReadOnly Property B1A一般牌價 As Ds價目.B1A一般牌價DataTable
        Get
            Return ds價目.B1A一般牌價
        End Get
    End Property
    Public ReadOnly Property B2A面積牌價 As Ds價目.B2A面積牌價DataTable
        Get
            Return ds價目.B2A面積牌價
        End Get
    End Property
    Public ReadOnly Property B3A紙張牌價 As Ds價目.B3A紙張牌價DataTable
        Get
            Return ds價目.B3A紙張牌價
        End Get
    End Property
    Public ReadOnly Property B4A印刷牌價 As Ds價目.B4A印刷牌價DataTable
        Get
            Return ds價目.B4A印刷牌價
        End Get
    End Property
    Public ReadOnly Property B5A裝訂牌價 As Ds價目.B5A裝訂牌價DataTable
        Get
            Return ds價目.B5A裝訂牌價
        End Get
    End Property
    Public ReadOnly Property BXC成本級數 As Ds價目.BXC成本級數DataTable
        Get
            Return ds價目.BXC成本級數
        End Get
    End Property
    Public ReadOnly Property BYC牌價級數 As Ds價目.BYC牌價級數DataTable
        Get
            Return ds價目.BYC牌價級數
        End Get
    End Property
#End Region
#Region "public BindingSource"
    ''' <summary>
    ''' Accessors for the source tree; BindingSource牌價表 returns Nothing until On製程Changed has first
    ''' called Change牌價表.
    ''' </summary>
    Public ReadOnly Property BindingSource製程 As BindingSource
        Get
            Return bs製程
        End Get
    End Property
    Public ReadOnly Property BindingSource一般 As BindingSource
        Get
            Return bs一般
        End Get
    End Property
    Public ReadOnly Property BindingSource印刷 As BindingSource
        Get
            Return bs印刷
        End Get
    End Property
    Public ReadOnly Property BindingSource面積 As BindingSource
        Get
            Return bs面積
        End Get
    End Property
    Public ReadOnly Property BindingSource紙張 As BindingSource
        Get
            Return bs紙張
        End Get
    End Property
    Public ReadOnly Property BindingSource裝訂 As BindingSource
        Get
            Return bs裝訂
        End Get
    End Property
    Public ReadOnly Property BindingSource牌價表 As BindingSource
        Get
            Return bs牌價
        End Get
    End Property
    Public ReadOnly Property BindingSource科目折數 As BindingSource
        Get
            Return bs科目折數
        End Get
    End Property
    Public ReadOnly Property BindingSource牌價級數 As BindingSource
        Get
            Return bs牌價級數
        End Get
    End Property
    ''' <summary>
    ''' Created on first access: this fills DV成本廠商 and then binds the source. Assigning the
    ''' WithEvents field hooks bs成本廠商_CurrentChanged. From then on, FillAll and On製程Changed also
    ''' handle vendors, because they test this field for Nothing.
    ''' </summary>
    Public ReadOnly Property BindingSource成本廠商 As BindingSource
        Get
            If bs成本廠商 Is Nothing Then
                FillBy(價目表列.成本廠商)
                bs成本廠商 = New BindingSource(ds價目, ds價目.DV成本廠商.TableName)
            End If
            Return bs成本廠商
        End Get
    End Property
    ''' <summary>
    ''' Created over the whole table on first use; Change牌價表 replaces it with a child of bs牌價.
    ''' </summary>
    Public ReadOnly Property BindingSource成本級數 As BindingSource
        Get
            If bs成本級數 Is Nothing Then bs成本級數 = New BindingSource(ds價目, ds價目.BXC成本級數.TableName)
            Return bs成本級數
        End Get
    End Property
    Public ReadOnly Property BindingSource紙張成本 As BindingSource
        Get
            ' Child of bs紙張 through the BXD relation, so it lists the cost rows of the current
            ' paper price row for the loaded vendor.
            If bs成本紙張 Is Nothing Then bs成本紙張 = New BindingSource(bs紙張, C_BXD_B3A)
            Return bs成本紙張
        End Get
    End Property
    ''' <summary>
    ''' A second source over the process table with its own position, so moving it does not fire
    ''' this class's bs製程 handlers.
    ''' </summary>
    Public Function Create製程BindingSource() As BindingSource
        Return New BindingSource(Me.ds價目, ds價目.B0A製程科目.TableName)
    End Function
    ''' <summary>
    ''' Builds a price source under a caller-supplied process source, so another view can follow a
    ''' different current process. Tables other than the five price tables return Nothing.
    ''' </summary>
    Public Function Create牌價BindingSource(ByVal bs製程 As BindingSource, table As 價目表列) As BindingSource
        Dim list As String = ""
        Select Case table
            Case 價目表列.一般牌價
                list = C_FK_B1A_B0A
            Case 價目表列.面積牌價
                list = C_FK_B2A_B0A
            Case 價目表列.紙張牌價
                list = C_FK_B3A_B0A
            Case 價目表列.印刷牌價
                list = C_FK_B4A_B0A
            Case 價目表列.裝訂牌價
                list = C_FK_B5A_B0A
            Case Else
                Return Nothing
        End Select
        Return New BindingSource(bs製程, list)
    End Function
    ''' <summary>
    ''' Unfiltered source over the whole price table, not tied to any process row.
    ''' </summary>
    Public Function Create牌價BindingSource(table As 價目表列) As BindingSource
        Dim list As String = ""
        Select Case table
            Case 價目表列.一般牌價
                list = ds價目.B1A一般牌價.TableName
            Case 價目表列.面積牌價
                list = ds價目.B2A面積牌價.TableName
            Case 價目表列.紙張牌價
                list = ds價目.B3A紙張牌價.TableName
            Case 價目表列.印刷牌價
                list = ds價目.B4A印刷牌價.TableName
            Case 價目表列.裝訂牌價
                list = ds價目.B5A裝訂牌價.TableName
            Case Else
                Return Nothing
        End Select
        Return New BindingSource(Me.ds價目, list)
    End Function
    ''' <summary>
    ''' Picks the tier relation from character index 4 of the DataMember. It expects the FK relation
    ''' names used by the first Create牌價BindingSource overload: for "FK_B4A印刷牌價_B0A製程科目", index 4 is
    ''' "4", which gives C_BYC_B4A.
    ''' </summary>
    Public Function Create牌價級數BindingSource(bs牌價 As BindingSource) As BindingSource
        If bs牌價 Is Nothing Then Return Nothing
        If String.IsNullOrEmpty(bs牌價.DataMember) Then Return Nothing
        Dim list As String = ""
        Select Case CInt(bs牌價.DataMember.Substring(4, 1))
            Case 1
                list = C_BYC_B1A
            Case 2
                list = C_BYC_B2A
            Case 3
                list = C_BYC_B3A
            Case 4
                list = C_BYC_B4A
            Case 5
                list = C_BYC_B5A
            Case Else
                Return Nothing
        End Select
        Return New BindingSource(bs牌價, list)
    End Function
#End Region
#Region "Binding To Control"
    ''' <summary>
    ''' The enum member name is used as the column name, so each field enum must match the table's
    ''' column names exactly.
    ''' </summary>
    Public Sub BindingTo製程(ByVal control As Control, ByVal field As 製程科目欄位)
        Dim dc As DataColumn = ds價目.B0A製程科目.Columns(field.ToString)
        Me.BindingToControl(control, bs製程, dc)
    End Sub
    Public Sub BindingTo一般(ByVal control As Control, ByVal field As 一般牌價欄位)
        Dim dc As DataColumn = ds價目.B1A一般牌價.Columns(field.ToString)
        Me.BindingToControl(control, bs一般, dc)
    End Sub
    Public Sub BindingTo面積(ByVal control As Control, ByVal field As 面積牌價欄位)
        Dim dc As DataColumn = ds價目.B2A面積牌價.Columns(field.ToString)
        Me.BindingToControl(control, bs面積, dc)
    End Sub
    Public Sub BindingTo紙張(ByVal control As Control, ByVal field As 紙張牌價欄位)
        Dim dc As DataColumn = ds價目.B3A紙張牌價.Columns(field.ToString)
        Me.BindingToControl(control, bs紙張, dc)
    End Sub
    Public Sub BindingTo印刷(ByVal control As Control, ByVal field As 印刷牌價欄位)
        Dim dc As DataColumn = ds價目.B4A印刷牌價.Columns(field.ToString)
        Me.BindingToControl(control, bs印刷, dc)
    End Sub
    Public Sub BindingTo裝訂(ByVal control As Control, ByVal field As 裝訂牌價欄位)
        Dim dc As DataColumn = ds價目.B5A裝訂牌價.Columns(field.ToString)
        Me.BindingToControl(control, bs裝訂, dc)
    End Sub
#End Region
#Region "資料行次"
    ''' <summary>
    ''' Swaps 製程順序 values through the base helpers; nothing is saved until Update is called for
    ''' 製程科目.
    ''' </summary>
    Public Sub 製程科目MoveUp()
        DataTierBase.RowMoveUp(bs製程, 製程科目欄位.製程順序)
    End Sub
    Public Sub 製程科目MoveDown()
        DataTierBase.RowMoveDown(bs製程, 製程科目欄位.製程順序)
    End Sub
    ''' <summary>
    ''' Only the general, area and binding tables have a 順序 column handled here; other table values
    ''' are ignored.
    ''' </summary>
    Public Sub 順序MoveUp(table As 價目表列)
        Select Case table
            Case 價目表列.一般牌價
                DataTierBase.RowMoveUp(bs一般, 一般牌價欄位.順序)
            Case 價目表列.面積牌價
                DataTierBase.RowMoveUp(bs面積, 面積牌價欄位.順序)
            Case 價目表列.裝訂牌價
                DataTierBase.RowMoveUp(bs裝訂, 裝訂牌價欄位.順序)
            Case Else
                Return
        End Select
    End Sub
    Public Sub 順序MoveDown(table As 價目表列)
        Select Case table
            Case 價目表列.一般牌價
                DataTierBase.RowMoveDown(bs一般, 一般牌價欄位.順序)
            Case 價目表列.面積牌價
                DataTierBase.RowMoveDown(bs面積, 面積牌價欄位.順序)
            Case 價目表列.裝訂牌價
                DataTierBase.RowMoveDown(bs裝訂, 裝訂牌價欄位.順序)
            Case Else
                Return
        End Select
    End Sub
#End Region
#Region "取得製程廠商數據,彈盤報價以廠商為單位計算"
    ''' <summary>
    ''' Shared, so it opens its own connection from VFunction.ConnString rather than the instance
    ''' adapters. It returns the vendor category of the first process with that name, or an empty
    ''' string when none is found.
    ''' </summary>
    Public Shared Function Get製程廠商(item As String) As String

        Dim selectstring As String = "SELECT 廠商分類 FROM B0A製程科目 WHERE 製程名稱 = @製程名稱"
        Try
            Using conn As New SqlClient.SqlConnection(VFunction.ConnString)
                Using cmd As New SqlClient.SqlCommand(selectstring, conn)
                    cmd.Parameters.AddWithValue("@製程名稱", If(item, String.Empty))
                    conn.Open()
                    selectstring = cmd.ExecuteScalar
                    conn.Close()
                End Using
            End Using
            Return IIf(String.IsNullOrEmpty(selectstring), String.Empty, selectstring)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region
#Region "每令售價"
    ''' <summary>
    ''' Builds the tail of a SELECT for SqlQueryToArray. 製程序號 goes through CInt, so a non-numeric
    ''' string throws before any query. The spec is quoted with SqlText. 價別 1 selects the per-ream
    ''' rows.
    ''' </summary>
    Public Function GetItems紙每令紙別(nn製程序號 As String, ss來紙規格 As String) As String()
        Dim sfilter As String = String.Format("WHERE (製程序號 = {0}) AND (價別 = 1) AND (來紙規格 = N'{1}') ORDER BY 紙別名稱", CInt(nn製程序號), SqlText(ss來紙規格))
        Return DataTierBase.SqlQueryToArray("B3A紙張牌價", "紙別名稱", sfilter)
    End Function
    ''' <summary>
    ''' Same list restricted by an inner join to papers that have a BXD cost row for the vendor; the
    ''' column is qualified with A. because the join brings in a second table.
    ''' </summary>
    Public Function GetItems紙每令紙別(nn製程序號 As String, ss來紙規格 As String, ss廠商代號 As String) As String()
        Dim sfilter As String = String.Format(" AS A INNER JOIN BXD紙張成本 AS D ON A.紙張序號 = D.紙張序號 WHERE (製程序號 = {0}) AND (價別 = 1) AND (來紙規格 = N'{1}') AND (D.廠商代號 = N'{2}') ORDER BY 紙別名稱", CInt(nn製程序號), SqlText(ss來紙規格), SqlText(ss廠商代號))
        Return DataTierBase.SqlQueryToArray("B3A紙張牌價", "A.紙別名稱", sfilter)
    End Function
    ''' <summary>
    ''' Per-sheet counterpart of GetItems紙每令紙別, selecting 價別 2 instead of 1.
    ''' </summary>
    Public Function GetItems紙每張紙別(nn製程序號 As String, ss來紙規格 As String) As String()
        Dim sfilter As String = String.Format("WHERE (製程序號 = {0}) AND (價別 = 2) AND (來紙規格 = N'{1}') ORDER BY 紙別名稱", CInt(nn製程序號), SqlText(ss來紙規格))
        Return DataTierBase.SqlQueryToArray("B3A紙張牌價", "紙別名稱", sfilter)
    End Function
    Public Function GetItems紙每張紙別(nn製程序號 As String, ss來紙規格 As String, ss廠商代號 As String) As String()
        Dim sfilter As String = String.Format(" AS A INNER JOIN BXD紙張成本 AS D ON A.紙張序號 = D.紙張序號 WHERE (製程序號 = {0}) AND (價別 = 2) AND (來紙規格 = N'{1}') AND (D.廠商代號 = N'{2}') ORDER BY 紙別名稱", CInt(nn製程序號), SqlText(ss來紙規格), SqlText(ss廠商代號))
        Return DataTierBase.SqlQueryToArray("B3A紙張牌價", "A.紙別名稱", sfilter)
    End Function
    ''' <summary>
    ''' Turns Nothing into an empty string and doubles single quotes, so "A'4" becomes "A''4" inside
    ''' the N'...' literal.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return If(value, String.Empty).Replace("'", "''")
    End Function
#End Region
#Region "紙張牌價"
    ''' <summary>
    ''' No 製程序號 condition, so names are collected from the per-ream rows of every process.
    ''' </summary>
    Public Function GetItems標準紙別(paper As String) As String()
        Dim sfilter As String = String.Format("WHERE (價別 = 1) AND (來紙規格 = N'{0}') ORDER BY 紙別名稱", SqlText(paper))
        Return DataTierBase.SqlQueryToArray("B3A紙張牌價", "紙別名稱", sfilter)
    End Function
    Public Function GetItems標準紙別(paper As String, cno As String) As String()
        Dim sfilter As String = String.Format(" AS A INNER JOIN BXD紙張成本 AS D ON A.紙張序號 = D.紙張序號 WHERE (價別 = 1) AND (來紙規格 = N'{0}') AND (廠商代號 = N'{1}') ORDER BY 紙別名稱", SqlText(paper), SqlText(cno))
        Return DataTierBase.SqlQueryToArray("B3A紙張牌價", "A.紙別名稱", sfilter)
    End Function
    '將資料轉換成新的Dataview
    Public Function GetData每令紙別(ByVal paperName As String, paperSpec As String) As DataView
        ' Filters the loaded table, not the database. The name and spec are put into the filter
        ' unquoted, and rows are sorted by 磅數.
        Dim filter As String = "價別=1 AND 紙別名稱='{0}' AND 來紙規格='{1}'"
        filter = String.Format(filter, paperName, paperSpec)
        Return New DataView(ds價目.B3A紙張牌價, filter, "磅數", DataViewRowState.CurrentRows)
    End Function
    Public Function GetData每張紙別(ByVal paperName As String, paperSpec As String) As DataView
        Dim filter As String = "價別=2 AND 紙別名稱='{0}' AND 來紙規格='{1}'"
        filter = String.Format(filter, paperName, paperSpec)
        Return New DataView(ds價目.B3A紙張牌價, filter, "磅數", DataViewRowState.CurrentRows)
    End Function
    '將資料轉換成新的Dataview
    Public Function GetData每磅紙別() As DataView
        ' Reads from the database into m_dt紙張. DISTINCT over name, price and discount gives one
        ' row per name when all rows of that name share those values.
        Dim selectCommand As String = "SELECT DISTINCT 紙別名稱, 單價, 折扣比 FROM B3A紙張牌價 WHERE (價別 = 0) ORDER BY 紙別名稱"
        Return Me.CreateTabel紙別(selectCommand)
    End Function
    '將資料轉換成新的Dataview
    Public Function GetData塑膠紙別() As DataView
        ' Plastic rows use 價別 3 and also carry 令重, which Update塑膠 writes back.
        Dim selectCommand As String = "SELECT DISTINCT 紙別名稱, 單價, 令重, 折扣比 FROM B3A紙張牌價 WHERE (價別 = 3) ORDER BY 紙別名稱"
        Return Me.CreateTabel紙別(selectCommand)
    End Function
    ''' <summary>
    ''' Per-ream and per-sheet prices are edited in the bound B3A table and saved through the normal
    ''' Update. Per-pound and plastic prices are edited in m_dt紙張 and written row by row by name. A
    ''' concurrency conflict only shows a message and returns 0.
    ''' </summary>
    Public Function Update紙張價格(type As E2_紙張價別) As Integer
        Try
            If type = E2_紙張價別.每令 OrElse type = E2_紙張價別.每張 Then
                Return Me.Update(價目表列.紙張牌價)
            End If
            If Me.m_dt紙張 Is Nothing Then Return 0
            Dim dtx As DataTable = Me.m_dt紙張.GetChanges
            If dtx Is Nothing Then Return 0

            Dim rows As Integer
            ' The connection is opened once around the per-row adapter calls and the refill, and
            ' closed after the refill so B3A shows the saved prices.
            Me.ta紙張.Connection.Open()
            Select Case type
                Case E2_紙張價別.每磅
                    rows = Update紙張每磅(dtx)
                Case E2_紙張價別.塑膠
                    rows = Update塑膠(dtx)
            End Select
            Me.ta紙張.Fill(Me.ds價目.B3A紙張牌價)
            Me.ta紙張.Connection.Close()
            Me.m_dt紙張.AcceptChanges()
            Return rows
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Column positions follow the SELECT in GetData每磅紙別: 0 name, 1 price, 2 discount. For example,
    ''' a row ("X", 12.5, 90) becomes Update紙張每磅(12.5, 90, "X").
    ''' </summary>
    Private Function Update紙張每磅(ByVal dtx As DataTable) As Integer
        Dim name As String
        Dim isSpec As Integer
        Dim price As Decimal
        Dim rows As Integer
        For Each dr As DataRow In dtx.Rows
            name = CStr(dr(0))
            price = CDec(dr(1))
            isSpec = CInt(dr(2))
            rows += Me.ta紙張.Update紙張每磅(price, isSpec, name)
        Next
        Return rows
    End Function
    ''' <summary>
    ''' Column positions follow GetData塑膠紙別: 0 name, 1 price, 2 ream weight, 3 discount, passed in
    ''' the adapter's order weight, price, discount, name.
    ''' </summary>
    Private Function Update塑膠(ByVal dtx As DataTable) As Integer
        Dim name As String
        Dim isSpec As Integer
        Dim price As Decimal
        Dim weight As Decimal
        Dim rows As Integer
        For Each dr As DataRow In dtx.Rows
            name = CStr(dr(0))
            price = CDec(dr(1))
            weight = CDec(dr(2))
            isSpec = CInt(dr(3))
            rows += Me.ta紙張.Update塑膠(weight, price, isSpec, name)
        Next
        Return rows
    End Function
    ''' <summary>
    ''' Overload for fixed SQL text with no parameters.
    ''' </summary>
    Private Function CreateTabel紙別(ByVal sqlSelect As String) As DataView
        Return Me.CreateTabel紙別(sqlSelect, New SqlClient.SqlParameter() {})
    End Function
    ''' <summary>
    ''' Reuses m_dt紙張. Reset drops both rows and columns, so the schema comes from each new query.
    ''' The query runs on ta紙張's connection, and Prepare is called only when the parameter list is
    ''' empty. The view blocks adds and deletes, so only edited rows reach the Update methods.
    ''' </summary>
    Private Function CreateTabel紙別(ByVal sqlSelect As String, ByVal ParamArray parameters() As SqlClient.SqlParameter) As DataView
        Dim cn As SqlClient.SqlConnection = Me.ta紙張.Connection
        If Me.m_dt紙張 Is Nothing Then
            Me.m_dt紙張 = New DataTable
        Else
            Me.m_dt紙張.Reset()
        End If

        Try
            Using cmd As New SqlClient.SqlCommand(sqlSelect, cn)
                cmd.Parameters.AddRange(parameters)
                cn.Open()
                If parameters.Length = 0 Then cmd.Prepare()
                Me.m_dt紙張.Load(cmd.ExecuteReader)
                cn.Close()
            End Using
            Dim dv紙 As New DataView(Me.m_dt紙張)
            dv紙.AllowNew = False
            dv紙.AllowDelete = False
            Return dv紙
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub Set紙別(cbo As ComboBox)
        ' Distinct names from the table's DefaultView, so any filter set on that view narrows the
        ' list; rows of all loaded processes are included.
        Dim dt紙 As DataTable = ds價目.B3A紙張牌價.DefaultView.ToTable(True, "紙別名稱")
        If dt紙 Is Nothing Then Exit Sub
        With cbo
            .Items.Clear()
            For i As Integer = 0 To dt紙.Rows.Count - 1
                cbo.Items.Add(dt紙.Rows(i)(0))
            Next
            .MaxDropDownItems = 10
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.PowderBlue
            .Sorted = True
        End With
    End Sub
    ''' <summary>
    ''' Without a vendor, names come from the whole loaded table. With a vendor, the database is
    ''' queried for the current process only. Reading Current製程Row.製程序號 requires a current process
    ''' row.
    ''' </summary>
    Public Function Get紙別(Optional ByVal ss廠商代號 As String = "") As String()
        Dim nn製程序號 As Integer = Me.Current製程Row.製程序號
        Dim dt紙 As DataTable
        If String.IsNullOrEmpty(ss廠商代號) Then
            dt紙 = ds價目.B3A紙張牌價.DefaultView.ToTable(True, "紙別名稱")
        Else
            dt紙 = New DataTable
            Dim selectString As String = "SELECT DISTINCT B3A.紙別名稱 FROM B3A紙張牌價 AS B3A INNER JOIN BXD紙張成本 AS BXD ON B3A.紙張序號 = BXD.紙張序號 WHERE (B3A.製程序號 = @製程序號) AND (BXD.廠商代號 = @廠商代號)"
            Using com As New SqlClient.SqlCommand(selectString, Me.ta紙張.Connection)
                With com
                    .Connection.Open()
                    .Parameters.AddWithValue("@製程序號", nn製程序號)
                    .Parameters.AddWithValue("@廠商代號", ss廠商代號)
                    ' CloseConnection closes the shared adapter connection once Load has read and
                    ' closed the reader.
                    dt紙.Load(.ExecuteReader(CommandBehavior.CloseConnection))
                End With
            End Using
        End If
        Dim items() As String = New String() {}
        If dt紙 IsNot Nothing Then
            ReDim items(dt紙.Rows.Count - 1)
            For i As Integer = 0 To dt紙.Rows.Count - 1
                items(i) = CStr(dt紙.Rows(i)(0))
            Next
        End If
        Return items
    End Function
    ''' <summary>
    ''' Counts loaded rows of the name across all processes; the name is put into the filter as is.
    ''' </summary>
    Public Function Count紙別(paperName As String) As Integer
        Dim f As String = String.Format("紙別名稱='{0}'", paperName)
        Return CInt(Me.ds價目.B3A紙張牌價.Compute("Count(紙別名稱)", f))
    End Function
#End Region
#Region "TEST 紙張成本 "
    '廠商成本-------------------------------------------------------
    Public Function Add廠商紙別(ss廠商代號 As String, paperName As String) As Integer
        If String.IsNullOrEmpty(ss廠商代號) Then
            Throw New Exception("廠商代號不可為空白")
        End If
        If Me.bs成本廠商.Find("廠商代號", ss廠商代號) < 0 Then
            Throw New Exception("廠商代號不存在，無法新增")
        End If
        If String.IsNullOrEmpty(paperName) Then
            Throw New Exception("紙別名稱空白，無法新增")
        End If
        Dim rows As Integer
        Dim nn製程序號 As Integer = Me.Current製程Row.製程序號
        With Me.ta成本紙張
            .ClearBeforeFill = False
            rows = .Add廠商紙別(Me.ds價目.BXD紙張成本, nn製程序號, ss廠商代號, paperName)
            .ClearBeforeFill = True
        End With

        Return rows
    End Function
    ''' <summary>
    ''' Same checks as Add廠商紙別, then the adapter deletes the cost row for the current process,
    ''' vendor and paper name.
    ''' </summary>
    Public Sub Delete廠商紙別(ss廠商代號 As String, paperName As String)
        If String.IsNullOrEmpty(ss廠商代號) Then
            Throw New Exception("廠商代號不可為空白")
        End If
        If Me.bs成本廠商.Find("廠商代號", ss廠商代號) < 0 Then
            Throw New Exception("廠商代號不存在，無法新增")
        End If
        If String.IsNullOrEmpty(paperName) Then
            Throw New Exception("紙別名稱空白，無法新增")
        End If
        Dim nn製程序號 As Integer = Me.Current製程Row.製程序號
        Me.ta成本紙張.Delete廠商紙別(Me.ds價目.BXD紙張成本, nn製程序號, ss廠商代號, paperName)
    End Sub
    ''' <summary>
    ''' Reloads the BXD and BXC rows of the current vendor and reapplies the price filter through
    ''' Change成本廠商.
    ''' </summary>
    Public Sub Refresh成本紙張()
        Me.Change成本廠商(Me.成本代號)
    End Sub
    '廠商成本複製
    Public Sub Copy廠商成本(sNo As Integer, fromNo As String, toNo As String)
        If String.IsNullOrEmpty(sNo) Then
            Throw New Exception("製程科目序號不可為空白")
        End If
        If String.IsNullOrEmpty(fromNo) OrElse String.IsNullOrEmpty(toNo) Then
            Throw New Exception("廠商代號不可為空白")
        End If
        If Me.ds價目.B0A製程科目.FindBy製程序號(sNo) IsNot Nothing Then
            If Me.bs成本廠商.Find("廠商代號", toNo) < 0 Then
                Throw New Exception("目標廠商代號不存在")
            End If
            Me.ta成本級數.Copy廠商成本(sNo, fromNo, toNo)
        End If
    End Sub
    ''' <summary>
    ''' The CTE picks the per-ream paper rows of one name and spec. Joining them to the current
    ''' vendor's BXD rows gives each weight with the vendor price next to the catalogue price
    ''' (標準單價). Result rows keep the BXD key, so Update紙張成本 can merge them back.
    ''' </summary>
    Public Function GetData每令成本(ByVal paperName As String, paperSpec As String) As DataView
        Dim filter As String = <SQL>WITH A AS (SELECT 紙張序號, 磅數, 令重, 單價 AS 標準單價 FROM B3A紙張牌價 WHERE (價別=1 AND 紙別名稱=@紙別名稱 AND 來紙規格=@來紙規格)) SELECT BXD.紙張序號, BXD.廠商代號, A.磅數, A.令重, BXD.單價, BXD.折扣比, A.標準單價, 異動日期 FROM A INNER JOIN BXD紙張成本 AS BXD ON A.紙張序號 = BXD.紙張序號 WHERE (BXD.廠商代號 = @廠商代號) ORDER BY A.磅數</SQL>
        Return Me.CreateTabel紙別(filter,
                                  New SqlClient.SqlParameter("@紙別名稱", If(paperName, String.Empty)),
                                  New SqlClient.SqlParameter("@來紙規格", If(paperSpec, String.Empty)),
                                  New SqlClient.SqlParameter("@廠商代號", If(Me.成本代號, String.Empty)))
    End Function
    ''' <summary>
    ''' Per-sheet version of GetData每令成本 using 價別 2; it returns no 異動日期 column.
    ''' </summary>
    Public Function GetData每張成本(ByVal paperName As String, paperSpec As String) As DataView
        Dim filter As String = <SQL>WITH A AS (SELECT 紙張序號, 磅數, 令重, 單價 AS 標準單價 FROM B3A紙張牌價 WHERE (價別=2 AND 紙別名稱=@紙別名稱 AND 來紙規格=@來紙規格)) SELECT BXD.紙張序號, BXD.廠商代號, A.磅數, A.令重, BXD.單價, BXD.折扣比, A.標準單價 FROM A INNER JOIN BXD紙張成本 AS BXD ON A.紙張序號 = BXD.紙張序號 WHERE (BXD.廠商代號 = @廠商代號) ORDER BY A.磅數</SQL>
        Return Me.CreateTabel紙別(filter,
                                  New SqlClient.SqlParameter("@紙別名稱", If(paperName, String.Empty)),
                                  New SqlClient.SqlParameter("@來紙規格", If(paperSpec, String.Empty)),
                                  New SqlClient.SqlParameter("@廠商代號", If(Me.成本代號, String.Empty)))
    End Function
    ''' <summary>
    ''' Per-pound rows are reduced to one row per name, and Update紙張成本 writes them back by name and
    ''' type instead of by key.
    ''' </summary>
    Public Function GetData每磅成本() As DataView
        Dim filter As String = <SQL>WITH A AS (SELECT 紙張序號, 紙別名稱, 單價 AS 標準單價 FROM B3A紙張牌價 WHERE (價別 = 0)) SELECT DISTINCT A.紙別名稱, BXD.單價, BXD.折扣比, A.標準單價, 異動日期 FROM A INNER JOIN BXD紙張成本 AS BXD ON A.紙張序號 = BXD.紙張序號 WHERE (BXD.廠商代號 = @廠商代號) ORDER BY A.紙別名稱</SQL>
        Return Me.CreateTabel紙別(filter, New SqlClient.SqlParameter("@廠商代號", If(Me.成本代號, String.Empty)))
    End Function
    ''' <summary>
    ''' Plastic version of GetData每磅成本 using 價別 3, with 令重 from the catalogue row.
    ''' </summary>
    Public Function GetData塑膠成本() As DataView
        Dim filter As String = <SQL>WITH A AS (SELECT 紙張序號, 紙別名稱, 令重, 單價 AS 標準單價 FROM B3A紙張牌價 WHERE (價別 = 3)) SELECT DISTINCT A.紙別名稱, A.令重, BXD.單價, BXD.折扣比, A.標準單價, 異動日期 FROM A INNER JOIN BXD紙張成本 AS BXD ON A.紙張序號 = BXD.紙張序號 WHERE (BXD.廠商代號 = @廠商代號) ORDER BY A.紙別名稱</SQL>
        Return Me.CreateTabel紙別(filter, New SqlClient.SqlParameter("@廠商代號", If(Me.成本代號, String.Empty)))
    End Function
    ''' <summary>
    ''' Per-pound and plastic rows are written one by one with the type byte, vendor and name, then
    ''' BXD is refilled. Per-ream and per-sheet rows are merged into BXD and saved through Update.
    ''' Only the first branch adds to the returned count.
    ''' </summary>
    Public Function Update紙張成本(type As E2_紙張價別) As Integer
        Dim no As String = Me.成本代號
        Try
            If Me.m_dt紙張 Is Nothing Then Return 0
            Dim dtx As DataTable = Me.m_dt紙張.GetChanges
            If dtx Is Nothing Then Return 0
            Dim rows As Integer

            Select Case type
                Case E2_紙張價別.每磅, E2_紙張價別.塑膠
                    Dim name As String
                    Dim isSpec As Integer
                    Dim price As Decimal
                    Dim d As Date?
                    Me.ta成本紙張.Connection.Open()
                    ' Columns are read by name here, because the SELECT behind m_dt紙張 differs
                    ' between per-pound and plastic.
                    For Each dr As DataRow In dtx.Rows
                        name = CStr(dr(紙張牌價欄位.紙別名稱.ToString))
                        price = CDec(dr(紙張成本欄位.單價.ToString))
                        isSpec = CInt(dr(紙張成本欄位.折扣比.ToString))
                        d = dr(紙張成本欄位.異動日期.ToString)
                        rows += Me.ta成本紙張.Update紙每磅塑膠(CByte(type), no, name, price, isSpec, d)
                    Next
                    Me.FillBy(價目表列.紙張成本)
                    Me.ta成本紙張.Connection.Close()
                Case E2_紙張價別.每令, E2_紙張價別.每張
                    ' preserveChanges False lets the edited values win. MissingSchemaAction.Ignore
                    ' drops the extra grid columns (磅數, 令重, 標準單價) that BXD does not have. Rows are
                    ' matched by BXD's primary key.
                    Me.ds價目.BXD紙張成本.Merge(dtx, False, MissingSchemaAction.Ignore)
                    '在ds價目Merge後面AcceptChanges 不然會undelete
                    Me.Update(價目表列.紙張成本)
            End Select
            Me.m_dt紙張.AcceptChanges()
            Return rows
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#Region "常用於datagridview 新增資料數據"
    ''' <summary>
    ''' Any pending edit is cancelled first, so the grid holds one new row at a time. Tier and cost
    ''' tables have no case, so AddNew is a no-op for them.
    ''' </summary>
    Public Sub AddNew(table As 價目表列)
        Me.CancelEdit(table)
        Select Case table
            Case 價目表列.製程科目
                Me.bs製程.AddNew()
            Case 價目表列.一般牌價
                Me.bs一般.AddNew()
            Case 價目表列.印刷牌價
                '如果是正在新增的自訂牌價不可新增
                If String.IsNullOrEmpty(Me.牌價等級) Then Me.bs印刷.AddNew()
            Case 價目表列.面積牌價
                Me.bs面積.AddNew()
            Case 價目表列.紙張牌價
                Me.bs紙張.AddNew()
            Case 價目表列.裝訂牌價
                Me.bs裝訂.AddNew()
            Case Else
                Return
        End Select
    End Sub
    ''' <summary>
    ''' Removes the current row and saves that table at once through Update. A print row under a
    ''' selected price level instead has its custom price deleted in the database.
    ''' </summary>
    Public Sub Delete(table As 價目表列)
        Select Case table
            Case 價目表列.製程科目
                Me.bs製程.RemoveCurrent()
            Case 價目表列.一般牌價
                Me.bs一般.RemoveCurrent()
            Case 價目表列.印刷牌價
                If String.IsNullOrEmpty(Me.牌價等級) Then
                    Me.bs印刷.RemoveCurrent()
                Else
                    Me.Delete印刷自訂計價()
                End If
            Case 價目表列.面積牌價
                Me.bs面積.RemoveCurrent()
            Case 價目表列.紙張牌價
                Me.bs紙張.RemoveCurrent()
            Case 價目表列.裝訂牌價
                Me.bs裝訂.RemoveCurrent()
            Case 價目表列.科目折數
                Me.bs科目折數.RemoveCurrent()
            Case 價目表列.牌價級數
                Me.bs牌價級數.RemoveCurrent()
            Case 價目表列.成本級數
                Me.BindingSource成本級數.RemoveCurrent()
            Case 價目表列.紙張成本
                Me.BindingSource紙張成本.RemoveCurrent()
        End Select

        Me.Update(table)

    End Sub
    ''' <summary>
    ''' Acts only on a custom print row. It deletes the custom price for this level, then reloads
    ''' just that print number without clearing the table, so the other print rows are untouched.
    ''' </summary>
    Public Sub Delete印刷自訂計價()
        If String.IsNullOrEmpty(Me.牌價等級) Then Exit Sub
        If Me.bs印刷.Position < 0 Then Exit Sub
        Dim no As String
        With Me.Current印刷Row
            If .Is自訂 Then
                no = CStr(.印刷序號)
                With Me.ta印刷
                    .Delete自訂(CInt(no), Me.牌價等級)
                    .ClearBeforeFill = False
                    .FillByNo(ds價目.B4A印刷牌價, CInt(no))
                    .ClearBeforeFill = True
                End With
            End If
        End With
    End Sub
    ''' <summary>
    ''' Discards the uncommitted edit on the matching source; the cost sources are reached through
    ''' their properties, which create them if needed.
    ''' </summary>
    Public Sub CancelEdit(table As 價目表列)
        Select Case table
            Case 價目表列.製程科目
                Me.bs製程.CancelEdit()
            Case 價目表列.一般牌價
                Me.bs一般.CancelEdit()
            Case 價目表列.印刷牌價
                Me.bs印刷.CancelEdit()
            Case 價目表列.面積牌價
                Me.bs面積.CancelEdit()
            Case 價目表列.紙張牌價
                Me.bs紙張.CancelEdit()
            Case 價目表列.裝訂牌價
                Me.bs裝訂.CancelEdit()
            Case 價目表列.科目折數
                Me.bs科目折數.CancelEdit()
            Case 價目表列.牌價級數
                Me.bs牌價級數.CancelEdit()
            Case 價目表列.成本級數
                Me.BindingSource成本級數.CancelEdit()
            Case 價目表列.紙張成本
                Me.BindingSource紙張成本.CancelEdit()
        End Select
    End Sub
    ''' <summary>
    ''' Pushes pending control edits into the DataRow, so the HasChanges test in Update can see
    ''' them.
    ''' </summary>
    Public Sub EndEdit(table As 價目表列)
        Select Case table
            Case 價目表列.製程科目
                Me.bs製程.EndEdit()
            Case 價目表列.一般牌價
                Me.bs一般.EndEdit()
            Case 價目表列.印刷牌價
                Me.bs印刷.EndEdit()
            Case 價目表列.面積牌價
                Me.bs面積.EndEdit()
            Case 價目表列.紙張牌價
                Me.bs紙張.EndEdit()
            Case 價目表列.裝訂牌價
                Me.bs裝訂.EndEdit()
            Case 價目表列.科目折數
                Me.bs科目折數.EndEdit()
            Case 價目表列.牌價級數
                Me.bs牌價級數.EndEdit()
            Case 價目表列.成本級數
                Me.BindingSource成本級數.EndEdit()
            Case 價目表列.紙張成本
                Me.BindingSource紙張成本.EndEdit()
        End Select
    End Sub
#End Region
#Region "UPDATE"
    ''' <summary>
    ''' Saves a changes table with the matching adapter, merges the saved rows into the loaded table
    ''' and accepts every change in the dataset. A concurrency conflict only shows a message box.
    ''' </summary>
    Private Function UpdateMerge(ByVal dtlist As 價目表列, table As DataTable) As Integer
        Try
            Dim rows As Integer
            Select Case dtlist
                Case 價目表列.製程科目
                    rows = ta製程.Update(CType(table, Ds價目.B0A製程科目DataTable))
                    ds價目.B0A製程科目.Merge(table)
                Case 價目表列.一般牌價
                    rows = ta一般.Update(CType(table, Ds價目.B1A一般牌價DataTable))
                    ds價目.B1A一般牌價.Merge(table)
                Case 價目表列.印刷牌價
                    rows = ta印刷.Update(CType(table, Ds價目.B4A印刷牌價DataTable))
                    ds價目.B4A印刷牌價.Merge(table)
                Case 價目表列.面積牌價
                    rows = ta面積.Update(CType(table, Ds價目.B2A面積牌價DataTable))
                    ds價目.B2A面積牌價.Merge(table)
                Case 價目表列.紙張牌價
                    rows = ta紙張.Update(CType(table, Ds價目.B3A紙張牌價DataTable))
                    ds價目.B3A紙張牌價.Merge(table)
                Case 價目表列.裝訂牌價
                    rows = ta裝訂.Update(CType(table, Ds價目.B5A裝訂牌價DataTable))
                    ds價目.B5A裝訂牌價.Merge(table)
                Case 價目表列.科目折數
                    rows = ta科目折數.Update(CType(table, Ds價目.BYB科目折數DataTable))
                    ds價目.BYB科目折數.Merge(table)
                Case 價目表列.牌價級數
                    rows = ta牌價級數.Update(CType(table, Ds價目.BYC牌價級數DataTable))
                    ds價目.BYB科目折數.Merge(table)
                Case 價目表列.成本級數
                    rows = ta成本級數.Update(CType(table, Ds價目.BXC成本級數DataTable))
                    ds價目.BXC成本級數.Merge(table)
                Case 價目表列.紙張成本
                    rows = ta成本紙張.Update(CType(table, Ds價目.BXD紙張成本DataTable))
                    ds價目.BXD紙張成本.Merge(table)
            End Select
            ds價目.AcceptChanges()
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation)
        Catch e As ConstraintException
            Throw e
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' EndEdit runs first so grid edits count. HasChanges covers the whole dataset, so the call
    ''' returns 0 only when no table has pending changes. Computed expression columns are emptied
    ''' around each adapter update and restored after it, which makes them recalculate.
    ''' </summary>
    Public Function Update(tableList As 價目表列) As Integer
        Dim rows As Integer = 0
        Me.EndEdit(tableList)
        If Not ds價目.HasChanges Then Return 0
        Select Case tableList
            Case 價目表列.製程科目
                rows = UpdateByAdapter(Me.ta製程, ds價目.B0A製程科目)
                ' Refreshes the price sources and vendor data after process rows are saved,
                ' because 計價公式 or 廠商分類 may have changed.
                On製程Changed()
            Case 價目表列.一般牌價
                '改掉成本價expression 不然會出錯
                With ds價目.B1A一般牌價
                    Dim u As String = .成本價Column.Expression
                    .成本價Column.Expression = String.Empty
                    rows = UpdateByAdapter(Me.ta一般, ds價目.B1A一般牌價)
                    .成本價Column.Expression = u
                End With
            ' Under a price level, only the current print row is saved, as a custom price, and
            ' rows stays 0.
            Case 價目表列.印刷牌價
                If String.IsNullOrEmpty(Me.牌價等級) Then
                    With ds價目.B4A印刷牌價
                        Dim u As String = .成本價Column.Expression
                        .成本價Column.Expression = String.Empty
                        rows = UpdateByAdapter(Me.ta印刷, ds價目.B4A印刷牌價)
                        .成本價Column.Expression = u
                    End With
                Else
                    Me.Update印刷自訂計價()
                End If
            Case 價目表列.面積牌價
                With ds價目.B2A面積牌價
                    Dim u As String = .成本價Column.Expression
                    .成本價Column.Expression = String.Empty
                    rows = UpdateByAdapter(Me.ta面積, ds價目.B2A面積牌價)
                    .成本價Column.Expression = u
                End With
            Case 價目表列.紙張牌價
                '處理計算欄位
                With ds價目.B3A紙張牌價
                    Dim u1 As String = .成本折扣Column.Expression
                    Dim u2 As String = .成本單價Column.Expression
                    Dim u3 As String = .成本備註Column.Expression
                    .成本折扣Column.Expression = String.Empty
                    .成本單價Column.Expression = String.Empty
                    .成本備註Column.Expression = String.Empty
                    rows = UpdateByAdapter(Me.ta紙張, ds價目.B3A紙張牌價)
                    .成本折扣Column.Expression = u1
                    .成本單價Column.Expression = u2
                    .成本備註Column.Expression = u3
                End With
            Case 價目表列.裝訂牌價
                With ds價目.B5A裝訂牌價
                    Dim u As String = .成本價Column.Expression
                    .成本價Column.Expression = String.Empty
                    rows = UpdateByAdapter(Me.ta裝訂, ds價目.B5A裝訂牌價)
                    .成本價Column.Expression = u
                End With
            Case 價目表列.科目折數
                rows = UpdateByAdapter(Me.ta科目折數, Me.ds價目.BYB科目折數)
            Case 價目表列.牌價級數
                rows = UpdateByAdapter(Me.ta牌價級數, Me.ds價目.BYC牌價級數)
            ' After cost tiers are saved, the cost-date list for the current process is refilled
            ' and the current vendor's row in DV成本廠商 is reloaded by number. Other vendor rows
            ' stay, since that adapter does not clear before filling.
            Case 價目表列.成本級數
                rows = UpdateByAdapter(Me.ta成本級數, Me.ds價目.BXC成本級數)
                Dim dr As 製程科目Row = Me.Current製程Row()
                Call Me.Fill成本日期(dr.製程序號, dr.計價公式)
                dr = Nothing
                Me.ta成本廠商.FillByNo(Me.ds價目.DV成本廠商, Me.成本代號)
            Case 價目表列.紙張成本
                Try
                    ' Saved directly with the adapter instead of UpdateByAdapter, with its own
                    ' concurrency message.
                    rows = Me.ta成本紙張.Update(Me.ds價目.BXD紙張成本)
                    Dim dr As 製程科目Row = Me.Current製程Row()
                    Call Me.Fill成本日期(dr.製程序號, dr.計價公式)
                    dr = Nothing
                    Me.ta成本廠商.FillByNo(Me.ds價目.DV成本廠商, Me.成本代號)
                Catch ex As DBConcurrencyException
                    MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation)
                Catch ex As Exception
                    Throw ex
                End Try
        End Select
        Return rows
    End Function
    ''' <summary>
    ''' If the current print row already has a custom price, that price is updated. Otherwise the
    ''' row is stamped with the current level and inserted as a new custom price. AcceptChanges
    ''' afterwards clears the row state, so the edit is not later sent as a change to the base print
    ''' row.
    ''' </summary>
    Public Sub Update印刷自訂計價()
        If Me.bs印刷.Position < 0 Then Exit Sub
        Me.bs印刷.EndEdit()
        If String.IsNullOrEmpty(Me.牌價等級) Then Exit Sub
        With Me.Current印刷Row
            If .Is自訂 Then
                ta印刷.Update自訂(.計價基數, .每令售價, .基本量, .印刷序號, .自訂牌價)
            Else
                .自訂牌價 = Me.牌價等級
                ta印刷.Insert自訂(.印刷序號, .自訂牌價, .計價基數, .每令售價, .基本量)
            End If
            Me.ds價目.B4A印刷牌價.AcceptChanges()
        End With
    End Sub
    ''' <summary>
    ''' Writes only 工作說明 for each modified process row, keyed by 製程序號. AcceptChanges then marks
    ''' every change in the process table as saved, including edits to other columns.
    ''' </summary>
    Public Function Update工作說明() As Integer
        Me.bs製程.EndEdit()
        Try
            Dim rows As Integer
            If Me.ds價目.HasChanges(DataRowState.Modified) Then
                Dim dtx As DataTable = Me.ds價目.B0A製程科目.GetChanges(DataRowState.Modified)
                Dim dr As Ds價目.B0A製程科目Row
                For Each dr In CType(dtx, Ds價目.B0A製程科目DataTable)
                    rows += ta製程.Update工作說明(CStr(dr("工作說明")), CInt(dr("製程序號")))
                Next
                ds價目.B0A製程科目.AcceptChanges()
            End If
            Return rows
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as Update工作說明, writing only the 請款備註 column.
    ''' </summary>
    Public Function Update請款備註() As Integer
        Me.bs製程.EndEdit()
        Try
            Dim rows As Integer
            If Me.ds價目.HasChanges(DataRowState.Modified) Then
                Dim dtx As DataTable = Me.ds價目.B0A製程科目.GetChanges(DataRowState.Modified)
                Dim dr As Ds價目.B0A製程科目Row
                For Each dr In CType(dtx, Ds價目.B0A製程科目DataTable)
                    rows += ta製程.Update請款備註(CStr(dr("請款備註")), CInt(dr("製程序號")))
                Next
                ds價目.B0A製程科目.AcceptChanges()
            End If
            Return rows
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as Update工作說明, writing only the 指送地點 column.
    ''' </summary>
    Public Function Update指送地點() As Integer
        Me.bs製程.EndEdit()
        Try
            Dim rows As Integer
            If Me.ds價目.HasChanges(DataRowState.Modified) Then
                Dim dtx As DataTable = Me.ds價目.B0A製程科目.GetChanges(DataRowState.Modified)
                Dim dr As Ds價目.B0A製程科目Row
                For Each dr In CType(dtx, Ds價目.B0A製程科目DataTable)
                    rows += ta製程.Update指送地點(CStr(dr("指送地點")), CInt(dr("製程序號")))
                Next
                ds價目.B0A製程科目.AcceptChanges()
            End If
            Return rows
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#Region "Check Value"
    ''' <summary>檢查製程名稱,值已存在返回代號</summary>
    Public Function IsExist製程名稱(value As String) As Integer
        ' Trailing spaces are trimmed before the lookup. Any exception, including a Nothing value,
        ' is reported as -1.
        Try
            Return ta製程.Query製程(value.TrimEnd)
        Catch ex As Exception
            Return -1
        End Try
    End Function
#End Region
#Region "Copy"
    ''' <summary>
    ''' Copies one general price row to another work category of the same process. A missing
    ''' destination is created with the given price. An existing one takes the source's basis, unit
    ''' price and base values, so the price argument is then not used. Saving happens before the
    ''' tier copy, so the copy uses the key the saved row holds.
    ''' </summary>
    Public Function Copy一般(no As Integer, sname As String, dname As String, price As Decimal) As Boolean
        If String.IsNullOrEmpty(sname) Then Throw New ArgumentNullException("工作類別", C_不可空白)
        If sname = dname Then Throw New ArgumentNullException("工作類別", C_不可相同)
        Dim rowDelete As Ds價目.B1A一般牌價Row
        Dim dRowsDelete() As Ds價目.B1A一般牌價Row
        Dim rowNew As Ds價目.B1A一般牌價Row
        Dim dRowsNew() As Ds價目.B1A一般牌價Row
        Dim filter As String
        Dim fNew As String
        filter = String.Format(C_GET工作類別, no, sname)
        fNew = String.Format(C_GET工作類別, no, dname)

        dRowsDelete = CType(ds價目.B1A一般牌價.Select(filter), Ds價目.B1A一般牌價Row())

        If dRowsDelete.Length = 0 Then Throw New Exception(C_無法複製)
        rowDelete = dRowsDelete(0)
        dRowsNew = CType(ds價目.B1A一般牌價.Select(fNew), Ds價目.B1A一般牌價Row())
        If dRowsNew.Length = 0 Then
            rowNew = ds價目.B1A一般牌價.AddB1A一般牌價Row(rowDelete.B0A製程科目Row, dname, _
                                                rowDelete.單價依據, price, _
                                                rowDelete.基本量, rowDelete.基本價, rowDelete.順序)
        Else
            rowNew = dRowsNew(0)
            rowNew.單價依據 = rowDelete.單價依據
            rowNew.銷售單價 = rowDelete.銷售單價
            rowNew.基本價 = rowDelete.基本價
            rowNew.基本量 = rowDelete.基本量
        End If

        rowNew.EndEdit()
        Try
            Me.Update(價目表列.一般牌價)
            Me.Copy牌價級數(rowDelete.一般序號, rowNew.一般序號)
        Catch ex As Exception
            Throw New Exception(C_複製失敗, ex)
        End Try


        Return True
    End Function
    ''' <summary>
    ''' Area version of Copy一般: a new row gets the given price, while an existing row takes 價別,
    ''' basis, 銷售基價 and base values from the source.
    ''' </summary>
    Public Function Copy面積(no As Integer, sname As String, dname As String, price As Decimal) As Boolean

        If String.IsNullOrEmpty(sname) Then Throw New ArgumentNullException("工作類別", C_不可空白)
        If sname = dname Then Throw New ArgumentNullException("工作類別", C_不可相同)
        Dim rowDelete As Ds價目.B2A面積牌價Row
        Dim dRowsDelete() As Ds價目.B2A面積牌價Row
        Dim rowNew As Ds價目.B2A面積牌價Row
        Dim dRowsNew() As Ds價目.B2A面積牌價Row
        Dim filter As String
        Dim fNew As String
        filter = String.Format(C_GET工作類別, no, sname)
        fNew = String.Format(C_GET工作類別, no, dname)

        dRowsDelete = CType(ds價目.B2A面積牌價.Select(filter), Ds價目.B2A面積牌價Row())

        If dRowsDelete.Length = 0 Then Throw New Exception(C_無法複製)
        rowDelete = dRowsDelete(0)
        dRowsNew = CType(ds價目.B2A面積牌價.Select(fNew), Ds價目.B2A面積牌價Row())
        If dRowsNew.Length = 0 Then
            rowNew = ds價目.B2A面積牌價.AddB2A面積牌價Row(rowDelete.B0A製程科目Row, dname, _
                                           rowDelete.價別, rowDelete.單價依據, price, _
                                           rowDelete.基本價, rowDelete.基本面積, rowDelete.順序)
        Else
            rowNew = dRowsNew(0)
            rowNew.價別 = rowDelete.價別
            rowNew.單價依據 = rowDelete.單價依據
            rowNew.銷售基價 = rowDelete.銷售基價
            rowNew.基本價 = rowDelete.基本價
            rowNew.基本面積 = rowDelete.基本面積
        End If

        rowNew.EndEdit()
        Try
            Me.Update(價目表列.面積牌價)
            Me.Copy牌價級數(rowDelete.面積序號, rowNew.面積序號)
        Catch ex As Exception
            Throw New Exception(C_複製失敗, ex)
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Binding rows are keyed by method plus paper type, so the same method with a different type
    ''' is a valid target. Both a new and an existing target get the given price per unit.
    ''' </summary>
    Public Function Copy裝訂(no As Integer, sname As String, stype As Byte, dname As String, dtype As Byte, price As Decimal) As Boolean
        If String.IsNullOrEmpty(sname) Then Throw New ArgumentNullException("裝訂方式", C_不可空白)
        If sname = dname AndAlso stype = dtype Then Throw New ArgumentNullException("裝訂方式、紙類", C_不可相同)
        Dim rowDelete As Ds價目.B5A裝訂牌價Row
        Dim dRowsDelete() As Ds價目.B5A裝訂牌價Row
        Dim rowNew As Ds價目.B5A裝訂牌價Row
        Dim dRowsNew() As Ds價目.B5A裝訂牌價Row
        Dim filter As String
        Dim fNew As String
        filter = String.Format(C_GET裝訂方式, no, sname, stype)
        fNew = String.Format(C_GET裝訂方式, no, dname, dtype)

        dRowsDelete = CType(ds價目.B5A裝訂牌價.Select(filter), Ds價目.B5A裝訂牌價Row())

        If dRowsDelete.Length = 0 Then Throw New Exception(C_無法複製)
        rowDelete = dRowsDelete(0)
        dRowsNew = CType(ds價目.B5A裝訂牌價.Select(fNew), Ds價目.B5A裝訂牌價Row())
        If dRowsNew.Length = 0 Then
            rowNew = ds價目.B5A裝訂牌價.AddB5A裝訂牌價Row(rowDelete.B0A製程科目Row, dname, dtype, price, rowDelete.基本價, rowDelete.順序)

        Else
            rowNew = dRowsNew(0)
            rowNew.每台售價 = price
            rowNew.基本價 = rowDelete.基本價
        End If

        rowNew.EndEdit()
        Try
            Me.Update(價目表列.裝訂牌價)
            Me.Copy牌價級數(rowDelete.裝訂序號, rowNew.裝訂序號)
        Catch ex As Exception
            Throw New Exception(C_複製失敗, ex)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' percent scales the ream price and the tier amounts. With percent 90, p is 0.9 and a price of
    ''' 1500 becomes 1350. Convert.ToInt32 rounds halves to even, so 1255 × 0.9 = 1129.5 becomes
    ''' 1130.
    ''' </summary>
    Public Function Copy印刷(no As Integer, stype As Byte, sspec As String, dtype As Byte, dspec As String, Optional percent As Integer = 100) As Boolean
        If stype = dtype AndAlso sspec = dspec Then Throw New ArgumentNullException("紙張厚薄、付印規格", "資料來源與目的不可完全相同")

        Dim rowDelete As Ds價目.B4A印刷牌價Row
        Dim dRowsDelete() As Ds價目.B4A印刷牌價Row
        Dim rowNew As Ds價目.B4A印刷牌價Row
        Dim dRowsNew() As Ds價目.B4A印刷牌價Row
        Dim fDel As String
        Dim fNew As String
        Dim p As Decimal = percent * 0.01D
        fDel = String.Format(C_GET印刷牌價, no, stype, sspec)
        fNew = String.Format(C_GET印刷牌價, no, dtype, dspec)

        dRowsDelete = CType(ds價目.B4A印刷牌價.Select(fDel), Ds價目.B4A印刷牌價Row())

        If dRowsDelete.Length = 0 Then Throw New Exception(C_無法複製)
        rowDelete = dRowsDelete(0)
        dRowsNew = CType(ds價目.B4A印刷牌價.Select(fNew), Ds價目.B4A印刷牌價Row())
        If dRowsNew.Length = 0 Then
            rowNew = ds價目.B4A印刷牌價.AddB4A印刷牌價Row(rowDelete.B0A製程科目Row, dtype, dspec, rowDelete.計價基數,
                                                    Convert.ToInt32(rowDelete.每令售價 * p), rowDelete.基本量, Nothing)
        Else
            rowNew = dRowsNew(0)
            rowNew.計價基數 = rowDelete.計價基數
            rowNew.每令售價 = Convert.ToInt32(rowDelete.每令售價 * p)
            rowNew.基本量 = rowDelete.基本量
        End If

        rowNew.EndEdit()
        Try
            Me.Update(價目表列.印刷牌價)
            Me.Copy牌價級數(rowDelete.印刷序號, rowNew.印刷序號, p)
        Catch ex As Exception
            Throw New Exception(C_複製失敗, ex)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Only builds a detached table of copies, with the new name, spec, size and type and an empty
    ''' key. Nothing is saved here, but existing destination rows are recorded in m_drExist紙張 for
    ''' CopyTo紙張. The array order must match B3A's column order.
    ''' </summary>
    Public Function CopyFrom紙張(no As Integer, sname As String, sspec As String, dname As String, dspec As String, dtype As Byte, dsize As String) As DataTable
        Dim rowNew As Ds價目.B3A紙張牌價Row
        Dim dRows() As Ds價目.B3A紙張牌價Row
        Dim rows As New Ds價目.B3A紙張牌價DataTable
        If String.IsNullOrEmpty(sname) OrElse String.IsNullOrEmpty(sspec) Then Throw New ArgumentNullException("紙別名稱或規格", C_不可空白)
        If sname = dname AndAlso sspec = dspec Then Throw New ArgumentNullException("紙別名稱、規格", C_不可相同)
        Dim filter As String
        Dim fNew As String
        filter = String.Format(C_GET紙別名稱, no, sname, sspec)
        fNew = String.Format(C_GET紙別名稱, no, dname, dspec)
        dRows = CType(ds價目.B3A紙張牌價.Select(filter), Ds價目.B3A紙張牌價Row())
        If dRows.Length = 0 Then Throw New Exception(C_無法複製)
        Me.m_drExist紙張 = CType(ds價目.B3A紙張牌價.Select(fNew), Ds價目.B3A紙張牌價Row())

        rows.BeginLoadData()
        For Each dr1 As Ds價目.B3A紙張牌價Row In dRows
            With dr1
                rows.LoadDataRow(New Object() {Nothing, _
                                               .製程序號, _
                                               .磅數, _
                                               dname, _
                                               dspec, _
                                               dsize, _
                                               dtype, _
                                               .條數, _
                                               .基重, _
                                               .令重, _
                                               .價別, _
                                               .單價, _
                                               Nothing, _
                                               .折扣比}, False)
            End With
        Next
        rows.EndLoadData()
        Return rows
    End Function
    ''' <summary>
    ''' Deletes and saves the recorded destination rows first, then inserts the prepared copies and
    ''' merges them into the loaded table. Both constraint and SQL errors are reported as
    ''' ConstraintException, after pending B3A changes are rejected.
    ''' </summary>
    Public Sub CopyTo紙張(table As DataTable)
        If table Is Nothing Then Throw New Exception("無資料可以儲存！")
        Dim dt紙張 As Ds價目.B3A紙張牌價DataTable = TryCast(table, Ds價目.B3A紙張牌價DataTable)
        If dt紙張 Is Nothing Then Throw New Exception("資料表格式錯誤無法儲存！")
        '如果目的規則存在會有DialogResult 先刪掉原來的資料
        If Me.m_drExist紙張.Length > 0 Then
            Array.ForEach(Of DataRow)(Me.m_drExist紙張, AddressOf DeleteRows)
            Me.ta紙張.Update(CType(Me.m_drExist紙張, DataRow()))
        End If
        Try
            UpdateByAdapter(Me.ta紙張, table)
            Me.ds價目.B3A紙張牌價.Merge(table)
            ds價目.AcceptChanges()
        Catch ex As ConstraintException
            Me.ds價目.B3A紙張牌價.RejectChanges()
            Throw New ConstraintException("要新增的資料已存在!無法新增", ex)
        Catch ex As SqlClient.SqlException
            Me.ds價目.B3A紙張牌價.RejectChanges()
            Throw New ConstraintException("要新增的資料已存在!無法新增", ex)
        Catch ex As Exception
            Me.ds價目.B3A紙張牌價.RejectChanges()
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the destination's default-level tiers with the source's, scaled by percent. For
    ''' example, tiers (0, 100) and (500, 80) with percent 0.9 become (0, 90) and (500, 72). The
    ''' values go in column order: 價目序號, 牌價等級, 起始數量, 金額.
    ''' </summary>
    Private Sub Copy牌價級數(ByVal sno As Integer, ByVal dno As Integer, Optional percent As Decimal = 1D)
        Dim f As String = String.Format(C_價目序號, dno)
        Dim dr(-1) As DataRow
        dr = Me.ds價目.BYC牌價級數.Select(f)
        If dr.Length > 0 Then Array.ForEach(Of DataRow)(dr, AddressOf DeleteRows)
        ' Saves the deletions before the new rows are loaded; an empty array leaves nothing to
        ' send.
        ta牌價級數.Update(dr)
        f = String.Format(C_價目序號, sno)
        Dim drx() As Ds價目.BYC牌價級數Row = CType(Me.ds價目.BYC牌價級數.Select(f), Ds價目.BYC牌價級數Row())
        If drx.Length = 0 Then Exit Sub
        Me.ds價目.BYC牌價級數.BeginLoadData()
        For Each dr1 As Ds價目.BYC牌價級數Row In drx
            Me.ds價目.BYC牌價級數.LoadDataRow(New Object() {dno,
                                                            dr1.牌價等級,
                                                            dr1.起始數量,
                                                            dr1.金額 * percent},
                                              False)
        Next
        Me.ds價目.BYC牌價級數.EndLoadData()
        Me.Update(價目表列.牌價級數)
    End Sub
    Private Sub DeleteRows(ByVal dr As DataRow)
        dr.Delete()
    End Sub
#End Region
#Region "將內容載入控制器"
    ''' <summary>
    ''' Lists each distinct 付印規格 of the current process's print rows after a leading blank item.
    ''' </summary>
    Public Sub Set印刷規格(cbo As ComboBox)
        cbo.Items.Clear()
        cbo.Items.Add("")
        Dim row As 印刷牌價Row = Nothing
        If Me.bs印刷.Count > 0 Then
            For i As Integer = 0 To Me.bs印刷.Count - 1
                row = 印刷牌價Row.GetRow(Me.bs印刷(i))
                If cbo.Items.Contains(row.付印規格) = False Then _
                    cbo.Items.Add(row.付印規格)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same list, keeping only print rows of the given paper thickness.
    ''' </summary>
    Public Sub Set印刷規格(cbo As ComboBox, paper As E2_紙張厚薄)
        cbo.Items.Clear()
        cbo.Items.Add("")
        Dim row As 印刷牌價Row = Nothing
        If Me.bs印刷.Count > 0 Then
            For i As Integer = 0 To Me.bs印刷.Count - 1
                row = 印刷牌價Row.GetRow(Me.bs印刷(i))
                If row.紙張厚薄 <> paper Then Continue For
                If cbo.Items.Contains(row.付印規格) = False Then _
                    cbo.Items.Add(row.付印規格)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Grid-column version of the unfiltered 付印規格 list.
    ''' </summary>
    Public Sub Set印刷規格(cbo As DataGridViewComboBoxColumn)
        cbo.Items.Clear()
        cbo.Items.Add("")
        Dim row As 印刷牌價Row = Nothing
        If Me.bs印刷.Count > 0 Then
            For i As Integer = 0 To Me.bs印刷.Count - 1
                row = 印刷牌價Row.GetRow(Me.bs印刷(i))
                If cbo.Items.Contains(row.付印規格) = False Then _
                    cbo.Items.Add(row.付印規格)
            Next
        End If
    End Sub
    ''' <summary>
    ''' With a vendor code, BXC成本級數 is refilled for that vendor without changing 成本代號. Only binding
    ''' methods with cost rows for that vendor are then listed. Without one, all methods in the
    ''' loaded table are listed. The lists cover every loaded process, not only the current one.
    ''' </summary>
    Public Sub Set裝訂(cbo As ComboBox, cno As String, Optional mode As ComboBoxStyle = ComboBoxStyle.DropDownList)
        Dim itemArray As IEnumerable(Of String)
        If cno.Length > 0 Then
            Me.ta成本級數.Fill(Me.ds價目.BXC成本級數, cno)
            itemArray = Me.ds價目.B5A裝訂牌價.Where(Function(r) r.GetBXC成本級數Rows.Count > 0).Select(Function(r) r.裝訂方式).Distinct
        Else
            itemArray = Me.ds價目.B5A裝訂牌價.Select(Function(r) r.裝訂方式).Distinct
        End If
        With cbo.Items
            .Clear()
            .Add("")
            .AddRange(itemArray.ToArray)
        End With
        cbo.DropDownStyle = mode
        If mode = ComboBoxStyle.DropDownList Then
            cbo.BackColor = Color.PowderBlue
        Else
            cbo.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same list for a VicCombo, without the back-colour change.
    ''' </summary>
    Public Sub Set裝訂(cbo As VicCombo, cno As String, Optional mode As ComboBoxStyle = ComboBoxStyle.DropDownList)
        Dim itemArray As IEnumerable(Of String)
        If cno.Length > 0 Then
            Me.ta成本級數.Fill(Me.ds價目.BXC成本級數, cno)
            itemArray = Me.ds價目.B5A裝訂牌價.Where(Function(r) r.GetBXC成本級數Rows.Count > 0).Select(Function(r) r.裝訂方式).Distinct
        Else
            itemArray = Me.ds價目.B5A裝訂牌價.Select(Function(r) r.裝訂方式).Distinct
        End If
        With cbo
            .Items.Clear()
            .Items.Add("")
            .Items.AddRange(itemArray.ToArray)
            .DropDownStyle = mode
        End With
    End Sub
#End Region
#Region "Get Value"
    ''' <summary>
    ''' Picks the discount tier with the highest start quantity not above qty and scales 折數 by 0.1.
    ''' With tiers 0→10 and 1000→9, qty 1500 gives 0.9 and qty 500 gives 1.0. With no tier it
    ''' returns 1 (full price).
    ''' </summary>
    Public Function Get科目折數(ByVal no As Integer, ByVal qty As Decimal) As Decimal
        Dim filter As String = String.Format(C_FIND科目折數, no, qty)
        Dim dr() As Ds價目.BYB科目折數Row
        dr = CType(Me.ds價目.BYB科目折數.Select(filter, C_起始數量), Ds價目.BYB科目折數Row())
        If dr.Length > 0 Then
            Return dr(0).折數 * 0.1D
        Else
            Return 1D
        End If

    End Function
    ''' <summary>
    ''' Same tier lookup for price levels, returning the amount; with tiers 0→120 and 500→100, qty
    ''' 800 gives 100, and with no tier it returns 0.
    ''' </summary>
    Public Function Get牌價級數(ByVal no As Integer, ByVal qty As Decimal) As Decimal
        Dim filter As String = String.Format(C_FIND牌價級數, no, qty)
        Dim dr() As Ds價目.BYC牌價級數Row
        dr = CType(Me.ds價目.BYC牌價級數.Select(filter, C_起始數量), Ds價目.BYC牌價級數Row())
        If dr.Length > 0 Then
            Return dr(0).金額
        Else
            Return 0D
        End If
    End Function
    ''' <summary>
    ''' Price numbers whose first digit is 3 load paper cost. Others load tier cost for qty, then
    ''' delete each row whose vendor equals the previous row's, keeping the first row of each run;
    ''' vendors A, A, B keep the first A and B. The view shows only Unchanged rows, which hides the
    ''' deleted ones.
    ''' </summary>
    Public Function Get成本(ByVal priceNo As Integer, Optional ByVal qty As Decimal = 0) As DataView
        If CStr(priceNo.ToString.Chars(0)) = "3" Then
            Me.ta牌價成本.FillBy紙張(Me.ds價目.DV牌價成本, priceNo)
        Else
            Me.ta牌價成本.FillBy級數(Me.ds價目.DV牌價成本, priceNo, qty)
            Dim dt As Ds價目.DV牌價成本DataTable
            dt = Me.ds價目.DV牌價成本
            If dt.Count > 0 Then
                Dim s As String = ""
                For i As Integer = 0 To dt.Count - 1
                    If dt(i).廠商代號 = s Then
                        dt(i).Delete()
                    Else
                        s = dt(i).廠商代號
                    End If
                Next
            End If
            dt = Nothing
        End If
        Return New DataView(Me.ds價目.DV牌價成本, "", "", DataViewRowState.Unchanged)
    End Function
#End Region
#Region "Check Value"
    ''' <summary>
    ''' An empty name is the default level and counts as existing without a database check.
    ''' </summary>
    Public Function Check牌價等級(ByVal name As String) As Boolean
        If String.IsNullOrEmpty(name) Then Return True
        Return CInt(ta科目折數.IsExist牌價等級(name)) > 0
    End Function
#End Region
#Region "Property"
    Public Property 牌價等級() As String
        Get
            Return Me.m_priceLevel
        End Get
        Set(ByVal value As String)
            ' Setting the same level again does nothing; a new value reloads custom print rows and
            ' tiers through Change牌價等級.
            If value.Equals(Me.m_priceLevel) Then Return
            Call Change牌價等級(value)
        End Set
    End Property
    Public ReadOnly Property Current計價公式() As String
        Get
            ' The formula enum is cast to its byte value and returned as a decimal string.
            Return CStr(CByte(Me.m_current計價公式))
        End Get
    End Property
    Public Property 成本代號() As String
        Get
            Return Me.m_compNo
        End Get
        Set(ByVal value As String)
            ' Empty values are ignored here, so the vendor cannot be cleared through this
            ' property, only through Change成本廠商.
            If String.IsNullOrEmpty(value) Then Exit Property
            If value.Equals(Me.m_compNo) Then Return
            Call Me.Change成本廠商(value)
        End Set
    End Property
    Public Property FilterBy成本 As Boolean
        Get
            Return Me.m_filter成本
        End Get
        Set(value As Boolean)
            ' Filtering keeps only price rows that have cost rows for the loaded vendor, across
            ' all five price sources at once, and clearing it removes all five filters.
            If value = Me.m_filter成本 Then Return
            Me.m_filter成本 = value
            If value Then
                bs一般.Filter = C_FILTER牌價廠商_B1A
                bs面積.Filter = C_FILTER牌價廠商_B2A
                bs紙張.Filter = C_FILTER牌價廠商_B3A
                bs印刷.Filter = C_FILTER牌價廠商_B4A
                bs裝訂.Filter = C_FILTER牌價廠商_B5A
            Else
                bs一般.RemoveFilter()
                bs面積.RemoveFilter()
                bs紙張.RemoveFilter()
                bs印刷.RemoveFilter()
                bs裝訂.RemoveFilter()
            End If
            If m_suspendEvent Then 'Me.Change成本廠商()重設過濾值觸發事件
                Me.m_suspendEvent = False
            Else
                OnFilterBy成本Changed(EventArgs.Empty)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Overridable so a derived tier can act before or instead of raising the event.
    ''' </summary>
    Public Overridable Sub OnFilterBy成本Changed(ByVal e As EventArgs)
        RaiseEvent FilterBy成本Changed(Me, e)
    End Sub


#Region "bs成本廠商 change handler"
    ''' <summary>
    ''' The RowChanged handlers are detached while BXD and BXC are refilled, so the loaded rows do
    ''' not report as edits. The vendor default values make new cost rows belong to this vendor. For
    ''' the paper formula, the cost expressions are cleared and reassigned so they recalculate over
    ''' the new BXD rows.
    ''' </summary>
    Public Function Change成本廠商(ByVal no As String) As Integer
        RemoveHandler ds價目.BXC成本級數.RowChanged, AddressOf OnRowChaned
        RemoveHandler ds價目.BXD紙張成本.ColumnChanged, AddressOf OnColumnChanged
        Dim rows As Integer = 0
        rows = Me.ta成本紙張.Fill(ds價目.BXD紙張成本, no)
        rows += Me.ta成本級數.Fill(ds價目.BXC成本級數, no)
        With ds價目
            .BXC成本級數.廠商代號Column.DefaultValue = no
            .BXD紙張成本.廠商代號Column.DefaultValue = no
        End With
        Me.m_compNo = no
        AddHandler ds價目.BXC成本級數.RowChanged, AddressOf OnRowChaned
        AddHandler ds價目.BXD紙張成本.ColumnChanged, AddressOf OnColumnChanged

        ' bs牌價 is Nothing before any process row has become current; in that case only the data is
        ' reloaded.
        If Me.bs牌價 IsNot Nothing Then

            With Me.ds價目.B3A紙張牌價
                Select Case m_current計價公式
                    Case E2_計價公式.紙張牌價
                        .成本單價Column.Expression = ""
                        .成本折扣Column.Expression = ""
                        .成本備註Column.Expression = ""
                        .成本單價Column.Expression = C_BXD_B3A單價
                        .成本折扣Column.Expression = C_BXD_B3A折扣
                        .成本備註Column.Expression = C_BXD_B3A備註
                End Select
            End With
            Me.bs牌價.RemoveFilter()
            Select Case m_current計價公式
                Case E2_計價公式.一般牌價
                    Me.bs牌價.Filter = C_FILTER牌價廠商_B1A
                Case E2_計價公式.面積牌價
                    Me.bs牌價.Filter = C_FILTER牌價廠商_B2A
                Case E2_計價公式.紙張牌價
                    Me.bs牌價.Filter = C_FILTER牌價廠商_B3A
                Case E2_計價公式.印刷牌價
                    Me.bs牌價.Filter = C_FILTER牌價廠商_B4A
                Case E2_計價公式.裝訂牌價
                    Me.bs牌價.Filter = C_FILTER牌價廠商_B5A
            End Select
            ' If the vendor has no cost rows for any price row of the current process, the filter
            ' would show nothing. It is removed instead and FilterBy成本 turns off.
            If Me.bs牌價.Count = 0 Then
                Me.bs牌價.RemoveFilter()
                Me.FilterBy成本 = False
            Else
                Me.FilterBy成本 = True
            End If
        End If
        Return rows
    End Function
#End Region
    ''' <summary>
    ''' Returns -1 when the level is already loaded. Otherwise it loads the custom print prices,
    ''' discount tiers and price tiers for the level. The returned count covers the tiers only, not
    ''' the print rows.
    ''' </summary>
    Public Function Change牌價等級(ByVal name As String) As Integer
        If name.Equals(Me.m_priceLevel) Then Return -1
        RemoveHandler ds價目.BYB科目折數.RowChanged, AddressOf OnRowChaned
        RemoveHandler ds價目.BYC牌價級數.RowChanged, AddressOf OnRowChaned
        Dim rows As Integer = 0
        Me.ta印刷.FillBy自訂(Me.ds價目.B4A印刷牌價, name)
        rows = Me.ta科目折數.Fill(Me.ds價目.BYB科目折數, name)
        rows += Me.ta牌價級數.Fill(Me.ds價目.BYC牌價級數, name)
        With Me.ds價目
            .BYB科目折數.牌價等級Column.DefaultValue = name
            .BYC牌價級數.牌價等級Column.DefaultValue = name
        End With
        Me.m_priceLevel = name
        AddHandler ds價目.BYB科目折數.RowChanged, AddressOf OnRowChaned
        AddHandler ds價目.BYC牌價級數.RowChanged, AddressOf OnRowChaned
        Return rows
    End Function
    '牌價等級複製
    Public Function Copy牌價等級(fromName As String, toName As String) As Integer
        If String.IsNullOrEmpty(toName.Trim) Then Throw New Exception("目標等級名稱不可為空白")
        If fromName.Trim = toName.Trim Then Throw New Exception("來源及目標等級名稱不可相同")
        If Me.Check牌價等級(fromName) = False Then Throw New Exception("沒有來源等級名稱的資料可以複製")
        Me.ta科目折數.Copy牌價等級(fromName, toName)

        Me.subpSet專用牌價(toName)
        Return Me.Change牌價等級(toName)

    End Function

    ''' <summary>
    ''' Returns the number of customer rows changed, or -1 on any error; Copy牌價等級 does not check the
    ''' result.
    ''' </summary>
    Private Function subpSet專用牌價(ByVal ss代號 As String) As Integer
        Dim rows As Integer = 0
        Dim sqlPrice As String = "UPDATE [dbo].[X11客戶資料] SET 牌價等級 = @牌價等級 WHERE [客戶代號] = @客戶代號"
        Using cn As New SqlClient.SqlConnection(VFunction.ConnString)
            Using cmd As New SqlClient.SqlCommand(sqlPrice, cn)
                Try
                    cmd.CommandType = CommandType.Text
                    cmd.Parameters.AddWithValue("@牌價等級", "專用")
                    cmd.Parameters.AddWithValue("@客戶代號", If(ss代號, String.Empty))
                    cn.Open()
                    rows = cmd.ExecuteNonQuery()
                Catch ex As Exception
                    rows = -1
                Finally
                    cn.Close()
                End Try
            End Using
        End Using
        Return rows
    End Function
    '牌價等級製程複製
    Public Function Copy牌價等級(fromName As String, toName As String, item As String) As Integer
        If String.IsNullOrEmpty(toName.Trim) Then Throw New Exception("目標等級名稱不可為空白")
        If fromName.Trim = toName.Trim Then Throw New Exception("來源及目標等級名稱不可相同")
        If Me.Check牌價等級(fromName) = False Then Throw New Exception("沒有來源等級名稱的資料可以複製")
        Dim sntm As Integer
        Dim snno As Integer
        sntm = Me.bs製程.Find("製程名稱", item)
        If sntm < 0 Then Throw New Exception("沒有指定製程科目名稱的資料可以複製")

        snno = 製程科目Row.GetRow(Me.bs製程(sntm)).製程序號
        Me.ta科目折數.Copy科目牌價等級(fromName, toName, snno)
        Return -1
    End Function

    '複製印刷規格價目資料到自訂牌價
    Public Function Copy印刷級數(pSpec As String) As Boolean
        Me.bs牌價級數.EndEdit()
        If Me.bs印刷.Count = 0 Then Return False
        If Me.m_current計價公式 <> E2_計價公式.印刷牌價 Then Return False
        If Me.bs牌價級數.Count = 0 Then Return False
        Dim type As Byte = CByte(Me.Current印刷Row.紙張厚薄)
        Dim f As String = String.Format("紙張厚薄 = {0} AND 付印規格 = '{1}'", type, pSpec)
        Dim dr() As Ds價目.B4A印刷牌價Row = CType(Me.ds價目.B4A印刷牌價.Select(f), Ds價目.B4A印刷牌價Row())
        If dr.Length <= 0 Then Return False
        RemoveHandler ds價目.BYC牌價級數.RowChanged, AddressOf OnRowChaned
        RemoveHandler ds價目.BYC牌價級數.RowDeleted, AddressOf OnRowChaned
        Using dt As DataTable = CType(Me.bs牌價級數(0), DataRowView).DataView.ToTable
            Dim pno As Integer = dr(0).印刷序號
            f = String.Format("價目序號 = {0}", pno)
            Dim drx() As Ds價目.BYC牌價級數Row = CType(Me.ds價目.BYC牌價級數.Select(f), Ds價目.BYC牌價級數Row())
            For i As Integer = drx.Length - 1 To 0 Step -1
                drx(i).Delete()
            Next
            Dim drr As DataRow
            Dim dra As DataRow
            For i As Integer = 0 To dt.Rows.Count - 1
                drr = dt.Rows(i)
                With Me.ds價目.BYC牌價級數()
                    dra = .NewBYC牌價級數Row
                    ' Column 0 becomes the target print number; columns 1 to 3 keep the level,
                    ' start quantity and amount from the snapshot.
                    dra.ItemArray = New Object() {pno, drr(1), drr(2), drr(3)}
                    .AddBYC牌價級數Row(CType(dra, Ds價目.BYC牌價級數Row))
                End With
            Next
        End Using
        Try
            Me.Update(價目表列.牌價級數)
        Catch ex As Exception
            Throw ex
        End Try
        AddHandler ds價目.BYC牌價級數.RowChanged, AddressOf OnRowChaned
        AddHandler ds價目.BYC牌價級數.RowDeleted, AddressOf OnRowChaned
        Return True
    End Function
    ''' <summary>
    ''' Deletes in the database all tiers of the current level for print rows of the current
    ''' thickness. It then gives each of those print rows a copy of the current row's tiers; 3 print
    ''' rows with 4 tiers each insert 12 rows. Finally the level's tiers are reloaded with the
    ''' handler detached.
    ''' </summary>
    Public Sub Reset印刷級數表()
        Me.bs牌價級數.EndEdit()
        If Me.bs印刷.Count = 0 Then Exit Sub
        If Me.m_current計價公式 <> E2_計價公式.印刷牌價 Then Exit Sub
        '先刪除自訂牌價
        Dim type As Byte = CByte(Me.Current印刷Row.紙張厚薄)
        Me.ta牌價級數.Delete印刷級數(type, Me.牌價等級)
        '重新複製
        If Me.bs牌價級數.Count > 0 Then
            Using dt As New Ds價目.BYC牌價級數DataTable()
                Using t As DataTable = CType(Me.bs牌價級數(0), DataRowView).DataView.ToTable
                    Dim dr() As DataRow = Me.ds價目.B4A印刷牌價.Select(String.Format("紙張厚薄 = {0}", type))
                    Dim dr1 As DataRow
                    Dim dr2 As DataRow
                    For Each dr3 As DataRow In dr
                        dr1 = dr3
                        For Each dr2 In t.Rows
                            'Loaddatarow 無法改datarow state 所以偷用the dataRow 的方式傳入其他值相同,
                            ' but 無法傳進pk 原因有可能是pk已初始定義為包含資料行的唯一識別碼
                            ' the dataset collect relation  於是回呼ondatarowchanged
                            Dim dra As Ds價目.BYC牌價級數Row = dt.NewBYC牌價級數Row
                            dra.ItemArray = New Object() {dr1(0), dr2(1), dr2(2), dr2(3)}
                            dt.AddBYC牌價級數Row(dra)
                        Next
                    Next
                End Using
                Try
                    Me.ta牌價級數.Update(dt)
                Catch ex As Exception
                    Throw ex
                End Try
            End Using
            RemoveHandler ds價目.BYC牌價級數.RowChanged, AddressOf OnRowChaned
            Me.ta牌價級數.Fill(Me.ds價目.BYC牌價級數, Me.牌價等級)
            AddHandler ds價目.BYC牌價級數.RowChanged, AddressOf OnRowChaned
        End If
    End Sub
    ''' <summary>
    ''' Points bs牌價 at the price source for the formula and replaces bs成本級數 and bs牌價級數 with new
    ''' children of it, sorted by start quantity. Views bound to the old tier sources must rebind,
    ''' which On製程Changed signals with 牌價表Changed.
    ''' </summary>
    Private Sub Change牌價表(type As E2_計價公式)
        Dim rs As String = ""
        Dim bxc As String = ""

        Select Case type
            Case E2_計價公式.一般牌價
                Me.bs牌價 = Me.bs一般
                rs = C_BYC_B1A
                bxc = C_BXC_B1A
            Case E2_計價公式.印刷牌價
                Me.bs牌價 = Me.bs印刷
                rs = C_BYC_B4A
                bxc = C_BXC_B4A
            Case E2_計價公式.面積牌價
                Me.bs牌價 = Me.bs面積
                rs = C_BYC_B2A
                bxc = C_BXC_B2A
            Case E2_計價公式.紙張牌價
                Me.bs牌價 = Me.bs紙張
                rs = C_BYC_B3A
                bxc = C_BXC_B3A
            Case E2_計價公式.裝訂牌價
                Me.bs牌價 = Me.bs裝訂
                rs = C_BYC_B5A
                bxc = C_BXC_B5A
        End Select
        m_current計價公式 = type
        bs成本級數 = New BindingSource(Me.bs牌價, bxc)
        bs成本級數.Sort = 成本級數欄位.起始數量.ToString
        Me.bs牌價級數 = New BindingSource(Me.bs牌價, rs)
        Me.bs牌價級數.Sort = 牌價級數欄位.起始數量.ToString
    End Sub
    '表格有資料被改變時，除非加入或刪除，將經由此處理
    Private Sub OnColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        RaiseEvent RowChanged(sender, New RowChangedEventArgs(價目表列.紙張成本, DataRowAction.Change))
    End Sub

    ''' <summary>
    ''' Reports adds and deletes only for rows carrying a pending state, and changes only for
    ''' Modified rows. Commit, rollback and other actions are dropped. The sending table is then
    ''' mapped to its 價目表列 value.
    ''' </summary>
    Private Sub OnRowChaned(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        Select Case e.Action
            Case DataRowAction.Add, DataRowAction.Delete
                If e.Row.RowState = DataRowState.Unchanged Then Exit Sub
            Case DataRowAction.Change
                If e.Row.RowState <> DataRowState.Modified Then Exit Sub
            Case Else
                Return
        End Select
        Dim tm As 價目表列
        With Me.ds價目
            Select Case CType(sender, DataTable).TableName
                Case .BYB科目折數.TableName
                    tm = 價目表列.科目折數
                Case .BYC牌價級數.TableName
                    tm = 價目表列.牌價級數
                Case .BXD紙張成本.TableName
                    tm = 價目表列.紙張成本
                Case .BXC成本級數.TableName
                    tm = 價目表列.成本級數
                Case Else
                    Return
            End Select
        End With
        RaiseEvent RowChanged(Me, New RowChangedEventArgs(tm, e.Action))

    End Sub
#Region "成本廠商Change事件"
    ''' <summary>
    ''' An empty code is used when no vendor is selected. The cost data is reloaded only when the
    ''' selected code differs from 成本代號.
    ''' </summary>
    Private Sub bs成本廠商_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs成本廠商.CurrentChanged
        Dim no As String = ""
        If bs成本廠商.Position > -1 Then
            Dim dr As DataRow = DataTierBase.GetRow(bs成本廠商.Current)
            no = CStr(dr("廠商代號"))
        End If
        If no.Equals(Me.成本代號) = False Then Me.Change成本廠商(no)
    End Sub
#End Region
#Region "製程Change events"
    ''' <summary>
    ''' A Reset refreshes all dependent sources. A newly added row that is still detached gets 製程順序
    ''' one above the last row's value, so a last value of 7 gives 8.
    ''' </summary>
    Private Sub bs製程_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bs製程.ListChanged
        Select Case e.ListChangedType
            Case System.ComponentModel.ListChangedType.Reset
                On製程Changed()
            Case System.ComponentModel.ListChangedType.ItemAdded
                Dim dr As DataRow = DataTierBase.GetRow(bs製程(e.NewIndex))
                If dr.RowState = DataRowState.Detached Then
                    Dim id As Object = DataTierBase.GetLastRowValue(bs製程, "製程順序")
                    dr.Item("製程順序") = CInt(id) + 1
                End If
        End Select

    End Sub
    Private Sub bs製程_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bs製程.PositionChanged
        Me.On製程Changed()
    End Sub
    ''' <summary>
    ''' Detached new rows are skipped until committed. The price sources are rebuilt only when the
    ''' formula changes, and null 順序 values are renumbered without saving. The vendor list is
    ''' refiltered by the process's vendor category and its current vendor is loaded. Events follow
    ''' in order: 製程CurrentChanged, 牌價表Changed, FilterBy成本Changed, then the price-row update.
    ''' </summary>
    Private Sub On製程Changed()
        If bs製程.Position > -1 Then
            If DataTierBase.GetRow(bs製程.Current).RowState = DataRowState.Detached Then Return
            Dim drp As 製程科目Row = Me.Current製程Row
            Dim priceValueChanged As Boolean = False
            If bs牌價 Is Nothing OrElse m_current計價公式 <> drp.計價公式 Then
                Change牌價表(drp.計價公式)
                priceValueChanged = True
            End If
            '處理順序
            If OrderIsNull(bs牌價) Then DataTierBase.ResetRowOrder(bs牌價, "順序")
            Me.m_suspendEvent = True
            If bs成本廠商 IsNot Nothing Then
                Me.Fill成本日期(drp.製程序號, drp.計價公式)
                If String.IsNullOrEmpty(drp.廠商分類) Then
                    bs成本廠商.RemoveFilter()
                Else
                    ' A category "AB" gives the filter 廠商分類 Like '%AB%'.
                    bs成本廠商.Filter = String.Format(C_FILTER廠商分類, drp.廠商分類)
                End If

                ' The current item of the newly filtered vendor list is loaded, so the cost data
                ' matches the vendor the list now shows.
                If Me.bs成本廠商.Count > 0 Then
                    Dim no As String = CStr(DataTierBase.GetRow(Me.bs成本廠商.Current).Item("廠商代號"))
                    Me.Change成本廠商(no)
                End If
            End If
            RaiseEvent 製程CurrentChanged(Me, EventArgs.Empty)
            If priceValueChanged Then RaiseEvent 牌價表Changed(Me, New 牌價表ChangedEventArgs(Me.m_current計價公式))
            If Not Me.m_suspendEvent Then RaiseEvent FilterBy成本Changed(Me, EventArgs.Empty)
            Me.m_suspendEvent = False
            Me.On牌價Changed(Me.bs牌價)

        End If
    End Sub
    ''' <summary>
    ''' Chooses the cost-date query by formula; general and any other formula use the plain Fill.
    ''' </summary>
    Private Sub Fill成本日期(no As Integer, eType As E2_計價公式)
        Select Case eType
            Case E2_計價公式.面積牌價
                Me.ta成本日期.FillBy面積(Me.ds價目.DV成本日期, no)
            Case E2_計價公式.紙張牌價
                Me.ta成本日期.FillBy紙張(Me.ds價目.DV成本日期, no)
            Case E2_計價公式.印刷牌價
                Me.ta成本日期.FillBy印刷(Me.ds價目.DV成本日期, no)
            Case E2_計價公式.裝訂牌價
                Me.ta成本日期.FillBy裝訂(Me.ds價目.DV成本日期, no)
            Case Else
                Me.ta成本日期.Fill(Me.ds價目.DV成本日期, no)
        End Select
    End Sub
#End Region
#Region "表格Change events"
    ''' <summary>
    ''' A new detached row gets 順序 one above the larger of the row count and the last row's order.
    ''' With 5 rows (the new one included) and a last order of 3, it gets 6; with a last order of
    ''' 10, it gets 11.
    ''' </summary>
    Private Sub bs_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bs一般.ListChanged, bs面積.ListChanged, bs裝訂.ListChanged
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Return
        Dim bs As BindingSource = TryCast(sender, BindingSource)
        If bs.Count > 0 AndAlso bs.Count > e.NewIndex Then
            Dim dr As DataRow = DataTierBase.GetRow(bs(e.NewIndex))
            If dr.RowState = DataRowState.Detached Then
                Dim id As Object = DataTierBase.GetLastRowValue(bs, "順序")
                dr.Item("順序") = Math.Max(bs.Count, CInt(id)) + 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Print and paper sources are handled here as well, though they get no automatic 順序 on add.
    ''' </summary>
    Private Sub bs牌價_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs裝訂.PositionChanged, bs面積.PositionChanged, bs一般.PositionChanged, bs印刷.PositionChanged, bs紙張.PositionChanged
        On牌價Changed(CType(sender, BindingSource))

    End Sub
    ''' <summary>
    ''' Returns early while binding is suspended during FillBy, and for detached new rows. The unit
    ''' basis is 面積 for paper, read from the row for general and area, and 每令 otherwise.
    ''' 牌價CurrentChanged is raised each time, but 單價依據Changed only when the basis differs from the
    ''' last one.
    ''' </summary>
    Private Sub On牌價Changed(bs As BindingSource)
        If bs.IsBindingSuspended Then Return
        If bs.Position > -1 Then
            Dim dr As DataRow = DataTierBase.GetRow(bs.Current)
            If dr.RowState = DataRowState.Detached Then Return
            Dim k As E2_單價依據
            Select Case m_current計價公式
                Case E2_計價公式.紙張牌價
                    k = E2_單價依據.面積
                Case E2_計價公式.一般牌價, E2_計價公式.面積牌價
                    k = Vic.Func.EnumParse(Of E2_單價依據)(dr("單價依據"))
                Case Else
                    k = E2_單價依據.每令
            End Select
            RaiseEvent 牌價CurrentChanged(Me, EventArgs.Empty)
            If k <> Me.m_current單價依據 Then
                Me.m_current單價依據 = k
                RaiseEvent 單價依據Changed(Me, New 單價依據ChangedEventArgs(Me.m_current單價依據))
            End If
        End If
    End Sub
#End Region
#End Region
End Class
End Namespace
