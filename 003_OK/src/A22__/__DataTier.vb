' Keeps a typed DataSet of B1群組, B2項目 and B3計價 rows, plus PAB對應 and the PB1群組/PB2項目 tables, in
' step with the database for editing screens. Initialize builds the dataset, one table adapter per
' table, and a chain of binding sources sorted by 順序. In that chain, B2項目 follows the current B1群組
' row and B3計價 follows the current B2項目 row. Grid edits go through the binding sources and are
' saved by the table adapters, while per-record lookups and edits use the DC價目DataContext and then
' reload the affected rows into the dataset. m_dc is created only by the connection-builder
' constructor, so every member that uses it needs that constructor.
Imports Vic
Imports Vic.DataV
Imports System.ComponentModel
Namespace A22價目
Public Class 加工DataTier
    Inherits DataTierBase
    Friend WithEvents ds加工 As Ds加工
    Friend WithEvents ta群組 As Ds加工TableAdapters.ta群組
    Friend WithEvents ta項目 As Ds加工TableAdapters.ta項目
    Friend WithEvents ta計價 As Ds加工TableAdapters.ta計價
    Friend WithEvents ta對應 As Ds加工TableAdapters.ta對應
    Friend WithEvents taPB1 As Ds加工TableAdapters.taPB1
    Friend WithEvents taPB2 As Ds加工TableAdapters.taPB2
    Friend WithEvents bs對應 As BindingSource
    Friend WithEvents bs群組 As BindingSource
    Friend WithEvents bs項目 As BindingSource
    Friend WithEvents bs計價 As BindingSource
    Friend WithEvents bsPB1 As BindingSource
    Friend WithEvents bsPB2 As BindingSource
    ''' <summary>
    ''' LINQ to SQL context used for single-entity lookups, duplicate checks, copies and saves that
    ''' bypass the dataset.
    ''' </summary>
    Private m_dc As DC價目DataContext

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal connb As VConnStringBuilder)
        ConnectionBuilder = connb
        m_dc = New DC價目DataContext(connb.ConnectionString)
    End Sub
    Protected Overrides Function Initialize() As System.Data.DataSet
        ds加工 = New Ds加工
        ds加工.DataSetName = "Ds加工"
        ta群組 = New Ds加工TableAdapters.ta群組
        ta項目 = New Ds加工TableAdapters.ta項目
        ta計價 = New Ds加工TableAdapters.ta計價
        ta對應 = New Ds加工TableAdapters.ta對應
        taPB1 = New Ds加工TableAdapters.taPB1
        taPB2 = New Ds加工TableAdapters.taPB2

        ' With this off, FillBy序 and FillByPB2 add or refresh rows in B3計価 instead of replacing
        ' the whole table; FillAll clears the dataset first, so a full reload does not duplicate
        ' rows.
        ta計價.ClearBeforeFill = False

        bs群組 = New BindingSource(ds加工, ds加工.B1群組.TableName)
        ' Binding through the relation name makes this list show only children of the current
        ' parent row, and AddNew on it creates rows already linked to that parent.
        bs項目 = New BindingSource(bs群組, "PB2_PB1")
        bs計價 = New BindingSource(bs項目, "PB3_PB2")

        bs對應 = New BindingSource(ds加工, ds加工.PAB對應.TableName)
        bs對應.Sort = "順序"
        bs群組.Sort = "順序"
        bs項目.Sort = "順序"
        bs計價.Sort = "順序"

        Return ds加工
    End Function
    ''' <summary>
    ''' Pushes the builder's current connection string into every table adapter's connection.
    ''' </summary>
    Protected Overrides Sub ChangeConnString()
        ta對應.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta群組.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta項目.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta計價.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        taPB1.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        taPB2.Connection.ConnectionString = ConnectionBuilder.ConnectionString
    End Sub

    Public Overrides Function FillAll() As Integer
        Try
            ' Clearing first is needed because ta計價 no longer clears before filling.
            ds加工.Clear()
            ta群組.Fill(ds加工.B1群組)
            ta項目.Fill(ds加工.B2項目)
            ta計價.Fill(ds加工.B3計價)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub FillBy對應(ByVal no As Integer)
        Try
            ' The DataContext is queried only when at least one row was loaded for this number.
            ' Val reads leading digits and gives 0 for non-numeric text, so for example "120g"
            ' becomes 120. Check對應加工 runs only when either value is positive.
            If ta對應.Fill(ds加工.PAB對應, no) > 0 Then
                Dim wt As Integer = CInt(Val(m_dc.GetPP磅數(no))), spc As Integer
                spc = m_dc.GetPP規格面積(no)
                If wt > 0 OrElse spc > 0 Then Check對應加工(wt, spc)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub Fill可選加工(ByVal no As Integer)
        Try
            taPB1.Fill(ds加工.PB1群組, no)
            taPB2.Fill(ds加工.PB2項目, no)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#Region "群組"
    Public ReadOnly Property BindingSource群組() As BindingSource
        Get
            Return bs群組
        End Get
    End Property
    ''' <summary>
    ''' Takes the first column of the grid's current row as the key and loads the matching entity
    ''' from the DataContext. It returns Nothing when no row matches, and SingleOrDefault throws
    ''' when several rows match.
    ''' </summary>
    Public ReadOnly Property Current群組() As PB1加工
        Get
            Dim hk As Integer = GetRow(bs群組.Current).ItemArray(0)
            Return m_dc.PB1加工.SingleOrDefault(Function(r) r.序號 = hk)
        End Get
    End Property
    ''' <summary>
    ''' A name stored on more than one row makes SingleOrDefault throw rather than return True.
    ''' </summary>
    Public Function IsExist群組(ByVal name As String) As Boolean
        Return m_dc.PB1加工.SingleOrDefault(Function(r) r.項目 = name) IsNot Nothing
    End Function

    ''' <summary>
    ''' Copies the entity's fields into the new row by column ordinal, leaving ordinal 0 to the key.
    ''' EndEdit commits the row to the table, and Update then saves the table, including any other
    ''' pending B1群組 changes. Returns True when at least one database row was affected.
    ''' </summary>
    Public Function AddNew群組(ByVal pb1 As PB1加工) As Boolean
        Dim dv As DataRowView = bs群組.AddNew
        With pb1
            dv.Item(1) = .項目
            dv.Item(4) = .計價方式
            dv.Item(3) = .規格限制
            dv.Item(2) = .磅數限制
        End With
        dv.EndEdit()
        Try
            Return ta群組.Update(ds加工.B1群組) > 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub Update群組(ByVal pb1 As PB1加工)
        Try
            Dim no As Integer = pb1.序號
            ' Renames the local row so the grid shows the new name without a refill; if no local
            ' row has this 序號, this line throws before anything is saved.
            ds加工.B1群組.SingleOrDefault(Function(r) r.序號 = no).項目 = pb1.項目
            ' KeepChanges reloads database values but keeps the properties already changed on pb1,
            ' so SubmitChanges writes only those edits.
            m_dc.Refresh(System.Data.Linq.RefreshMode.KeepChanges, pb1)
            m_dc.SubmitChanges()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub Delete群組()
        ' HasChanges looks at every table, but this call saves only pending B1群組 edits, so they
        ' are not lost when the delete is sent.
        If ds加工.HasChanges Then Update群組()
        bs群組.RemoveCurrent()
        Try
            ta群組.Update(ds加工.B1群組)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub MoveUp群組()
        RowMoveUp(bs群組, "順序")
    End Sub
    Public Sub MoveDown群組()
        RowMoveDown(bs群組, "順序")
    End Sub
    ''' <summary>
    ''' Ends any open edit on the current row so it is included in the save.
    ''' </summary>
    Public Sub Update群組()
        vEndEdit(bs群組)
        Try
            ta群組.Update(ds加工.B1群組)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#End Region
#Region "項目"
    Public ReadOnly Property BindingSource項目() As BindingSource
        Get
            Return bs項目
        End Get
    End Property
    Public ReadOnly Property Current項目() As PB2項目
        Get
            Dim hk As Integer = GetRow(bs項目.Current).ItemArray(0)
            Return m_dc.PB2項目.SingleOrDefault(Function(r) r.序號 = hk)
        End Get

    End Property
    ''' <summary>
    ''' The check is scoped to the current B1群組 row, so the same name under another group does not
    ''' count as existing.
    ''' </summary>
    Public Function IsExist項目(ByVal name As String) As Boolean
        Dim groupNo As Integer = Current群組.序號
        Return m_dc.PB2項目.SingleOrDefault(Function(r) r.PB1序號 = groupNo AndAlso r.項目 = name) IsNot Nothing
    End Function

    ''' <summary>
    ''' Same pattern as AddNew群組; the parent link comes from the relation-bound binding source, not
    ''' from pb2.
    ''' </summary>
    Public Function AddNew項目(ByVal pb2 As PB2項目) As Boolean
        Dim dv As DataRowView = bs項目.AddNew
        With pb2
            dv.Item(2) = .項目
            dv.Item(3) = .單價
            dv.Item(4) = .單位
            dv.Item(6) = .基本價
            dv.Item(7) = .附加名稱
            dv.Item(8) = .附加費用
            dv.Item(5) = .計價基數
            dv.Item(9) = .會員免費
        End With
        dv.EndEdit()
        Try
            Return ta項目.Update(ds加工.B2項目) > 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function Update項目(ByVal pb2 As PB2項目) As Boolean
        Try
            m_dc.Refresh(System.Data.Linq.RefreshMode.KeepChanges, pb2)
            m_dc.SubmitChanges()
            ' ClearBeforeFill is switched off only for this call, so just the saved row is
            ' reloaded while the rest of B2項目 stays. It is set back to True afterwards.
            With ta項目
                .ClearBeforeFill = False
                .FillBy序(ds加工.B2項目, pb2.序號)
                .ClearBeforeFill = True
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub Delete項目()
        If ds加工.HasChanges Then Update項目()
        bs項目.RemoveCurrent()
        Try
            ta項目.Update(ds加工.B2項目)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub MoveUp項目()
        RowMoveUp(bs項目, "順序")
    End Sub
    Public Sub MoveDown項目()
        RowMoveDown(bs項目, "順序")
    End Sub
    Public Sub Update項目()
        vEndEdit(bs項目)
        Try
            ta項目.Update(ds加工.B2項目)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Copies the B3計価 rows of item nos to item nod through the DataContext, then loads nod's rows
    ''' and returns how many were loaded. Returns 0 if either item is missing from the local table
    ''' or the two items belong to different groups.
    ''' </summary>
    Public Function CopyTo項目(ByVal nos As Integer, ByVal nod As Integer) As Integer
        Dim s As Ds加工.B2項目Row = ds加工.B2項目.SingleOrDefault(Function(r) r.序號 = nos), _
            t As Ds加工.B2項目Row = ds加工.B2項目.SingleOrDefault(Function(r) r.序號 = nod)
        If s Is Nothing OrElse t Is Nothing Then Return 0
        If s.PB1序號 <> t.PB1序號 Then Return 0
        Try
            ' The source group's 計價方式 picks the copy routine: 自訂 and 其他 copy nothing, 數量 and the
            ' two 磅數-based methods have their own routines, and every other method uses CopyPB3項目.
            Select Case EnumParse(Of frm.A1.E3_計價方式)(s.B1群組Row.計價方式)
                Case frm.A1.E3_計價方式.自訂, frm.A1.E3_計價方式.其他
                    Return 0
                Case frm.A1.E3_計價方式.數量
                    m_dc.CopyPB3數量(nos, nod)
                Case frm.A1.E3_計價方式.磅數, frm.A1.E3_計價方式.以數量磅數
                    m_dc.CopyPB3磅數(nos, nod)
                Case Else
                    m_dc.CopyPB3項目(nos, nod)
            End Select
            ' Because ta計價 does not clear first, nod's rows are merged into the loaded table and
            ' the other items' rows remain.
            Return ta計價.FillByPB2(ds加工.B3計價, nod)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region
#Region "計價"

    Public ReadOnly Property BindingSource計價() As BindingSource
        Get
            Return bs計價
        End Get
    End Property
    Public ReadOnly Property Current計價() As PB3計價
        Get
            Dim hk As Integer = GetRow(bs計價.Current).ItemArray(0)
            Return m_dc.PB3計價.SingleOrDefault(Function(r) r.序 = hk)
        End Get
    End Property
    ''' <summary>
    ''' The current group's 計價方式 decides which fields make a B3計価 row unique within the current
    ''' item, for example 規格 alone for 規格, or 規格 plus 數量o for 規格數量; methods not listed always report
    ''' False.
    ''' </summary>
    Public Function IsExist計價(ByVal spec As String, ByVal pname As String, ByVal qty As Integer) As Boolean
        Dim itemNo As Integer = Current項目.序號
        Select Case Current群組.計價方式
            Case frm.A1.E3_計價方式.規格
                Return m_dc.PB3計價.SingleOrDefault(Function(r) r.PB2序號 = itemNo AndAlso r.規格 = spec) IsNot Nothing
            Case frm.A1.E3_計價方式.磅數
                Return m_dc.PB3計價.SingleOrDefault(Function(r) r.PB2序號 = itemNo AndAlso r.磅數 = pname) IsNot Nothing
            Case frm.A1.E3_計價方式.數量
                Return m_dc.PB3計價.SingleOrDefault(Function(r) r.PB2序號 = itemNo AndAlso r.數量o = qty) IsNot Nothing
            Case frm.A1.E3_計價方式.規格面積
                Return m_dc.PB3計價.SingleOrDefault(Function(r) r.PB2序號 = itemNo AndAlso r.規格 = spec AndAlso r.磅數 = pname) IsNot Nothing
            Case frm.A1.E3_計價方式.規格數量
                Return m_dc.PB3計價.SingleOrDefault(Function(r) r.PB2序號 = itemNo AndAlso r.規格 = spec AndAlso r.數量o = qty) IsNot Nothing
            Case frm.A1.E3_計價方式.以數量磅數
                Return m_dc.PB3計價.SingleOrDefault(Function(r) r.PB2序號 = itemNo AndAlso r.磅數 = pname AndAlso r.數量o = qty) IsNot Nothing
            Case Else
                Return False
        End Select

    End Function


    Public Function AddNew計價(ByVal pb3 As PB3計價) As Boolean
        Dim dv As DataRowView = bs計價.AddNew
        With pb3
            dv.Item(2) = .規格
            dv.Item(3) = .磅數
            ' 數量 is written only when 數量o has a value; otherwise the column keeps the new row's
            ' default.
            If .數量o.HasValue Then dv.Item(4) = .數量
            dv.Item(5) = .單價
            dv.Item(6) = .基本價
            dv.Item(7) = .計價基數
            dv.Item(8) = .附加名稱
            dv.Item(9) = .附加費用
        End With
        dv.EndEdit()
        Try
            Return ta計價.Update(ds加工.B3計價) > 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function Update計價(ByVal pb3 As PB3計價) As Boolean
        Try
            m_dc.Refresh(System.Data.Linq.RefreshMode.KeepChanges, pb3)
            m_dc.SubmitChanges()
            ' Reloads only the saved row, merging into B3計価 because ClearBeforeFill was turned off
            ' in Initialize.
            ta計價.FillBy序(ds加工.B3計價, pb3.序)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub Delete計價()
        If ds加工.HasChanges Then Update計價()
        bs計價.RemoveCurrent()
        Try
            ta計價.Update(ds加工.B3計價)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub MoveUp計價()
        RowMoveUp(bs計價, "順序")
    End Sub
    Public Sub MoveDown計價()
        RowMoveDown(bs計價, "順序")
    End Sub
    Public Sub Update計價()
        vEndEdit(bs計價)
        Try
            ta計價.Update(ds加工.B3計價)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Cached pair returned by BindingSource可選加工, with bsPB1 at index 0 and bsPB2 at index 1.
    ''' </summary>
    Dim dy() As BindingSource
    Public ReadOnly Property BindingSource可選加工() As BindingSource()
        Get
            ' The sources are created on first access only, so later calls return the same array;
            ' the rows come from Fill可選加工.
            If bsPB1 Is Nothing Then
                bsPB1 = New BindingSource(ds加工, ds加工.PB1群組.TableName)
                bsPB2 = New BindingSource(bsPB1, "PB1_PB2")
                bsPB1.Sort = "順序"
                bsPB2.Sort = "順序"
                dy = New BindingSource() {bsPB1, bsPB2}
            End If
            Return dy
        End Get
    End Property
#End Region
#Region "對應"
    Public ReadOnly Property BindingSource對應() As BindingSource
        Get
            Return bs對應
        End Get
    End Property
    Public Function BindingTo對應(ByVal control As Control, ByVal field As PAB欄位) As Binding
        ' Looks the column up by the enum member's name, so PAB欄位 names must match PAB對應 column
        ' names. An unmatched name gives no column.
        Dim dc As DataColumn = ds加工.PAB對應.Columns(field.ToString)
        Return BindingToControl(control, bs對應, dc)
    End Function
    Public Function Current對應() As PAB加工對應

        Dim hk As Integer = GetRow(bs對應.Current).ItemArray(0)
        Return m_dc.PAB加工對應.SingleOrDefault(Function(r) r.序 = hk)
    End Function
    ''' <summary>
    ''' Inserts through the DataContext rather than the dataset, then refills PAB對應 for the same
    ''' PP序號 so the grid picks up the new row with its database-assigned key.
    ''' </summary>
    Public Function AddNew對應(ByVal pab As PAB加工對應) As Boolean
        m_dc.PAB加工對應.InsertOnSubmit(pab)
        m_dc.SubmitChanges()
        Dim no As Integer = pab.PP序號
        ta對應.Fill(ds加工.PAB對應, no)
    End Function

    Public Function Update對應() As Boolean
        vEndEdit(bs對應)
        Try
            ta對應.Update(ds加工.PAB對應)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub Delete對應()
        If ds加工.HasChanges Then Update對應()
        bs對應.RemoveCurrent()
        Try
            ta對應.Update(ds加工.PAB對應)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub MoveUp對應()
        RowMoveUp(bs對應, "順序")
    End Sub
    Public Sub MoveDown對應()
        RowMoveDown(bs對應, "順序")
    End Sub
#End Region


    ''' <summary>
    ''' Handles list changes for 群組, 項目 and 計價 only; sender tells GetNewOrder which source changed.
    ''' bs對應 and the PB sources are not wired here.
    ''' </summary>
    Private Sub bs群組_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bs群組.ListChanged, bs項目.ListChanged, bs計價.ListChanged
        GetNewOrder(sender, e)
    End Sub


End Class
End Namespace
