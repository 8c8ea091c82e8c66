' Wraps a personnel data set that holds staff, permission levels and permission entries, and
' exposes it through table adapters and binding sources. Initialize builds the data set, the three
' adapters and four binding sources. The permission-entry and applied-staff sources are chained to
' the permission-level source by relation name, so they list only the children of the level that
' is current. FillAll loads levels, then entries, then staff. Edits go through the binding
' sources, and each Update method ends the edit before sending its table through its adapter.
Namespace A91人事
Public Class 人事DataTier
    Inherits Vic.DataTierBase

    ''' <summary>
    ''' Typed data set and its adapters, created in Initialize; the WithEvents binding sources let
    ''' the PositionChanged handlers at the end attach by Handles.
    ''' </summary>
    Friend WithEvents ds人事 As Ds人事
    Friend WithEvents ta人事 As Ds人事TableAdapters.ta人事
    Friend WithEvents ta權限 As Ds人事TableAdapters.ta權限等級
    Friend WithEvents ta權限內容 As Ds人事TableAdapters.ta權限內容

    Friend WithEvents bs人事 As BindingSource
    Friend WithEvents bs權限 As System.Windows.Forms.BindingSource
    Friend WithEvents bs權限內容 As System.Windows.Forms.BindingSource
    Friend WithEvents bs套用人事 As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Backing flag for AllowColumn選.
    ''' </summary>
    Private m_select As Boolean
	Private m_eType As List(Of Type)
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Runs the parameterless constructor first, then sets ConnectionBuilder.
    ''' </summary>
    Public Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
        Me.New()
        Me.ConnectionBuilder = connb
    End Sub
    Protected Overrides Function Initialize() As System.Data.DataSet
        ds人事 = New Ds人事
        ds人事.DataSetName = "Ds人事"

        ta人事 = New Ds人事TableAdapters.ta人事
        ta權限 = New Ds人事TableAdapters.ta權限等級
        ta權限內容 = New Ds人事TableAdapters.ta權限內容
        bs人事 = New BindingSource(ds人事, ds人事.X01人事.TableName)
        bs權限 = New BindingSource(ds人事, ds人事.Z01權限等級.TableName)
        ' The data source is bs權限 and the data member is a relation name, so these two sources
        ' follow the current permission level and list only its child rows.
        bs權限內容 = New BindingSource(bs權限, "FK_Z02_Z01")
        bs套用人事 = New BindingSource(bs權限, "Z01_X01")

        Return ds人事
    End Function
    ''' <summary>
    ''' All three adapters get the same connection string; any adapter added to this class has to be
    ''' added here as well.
    ''' </summary>
    Protected Overrides Sub ChangeConnString()
        ta人事.Connection.ConnectionString = Me.ConnectionBuilder.ConnectionString
        ta權限.Connection.ConnectionString = Me.ConnectionBuilder.ConnectionString
        ta權限內容.Connection.ConnectionString = Me.ConnectionBuilder.ConnectionString
    End Sub
    ''' <summary>
    ''' The data set is cleared first, then the level table is filled before its entries. Binding on
    ''' the staff source is suspended during its fill. The returned count comes only from the staff
    ''' fill.
    ''' </summary>
    Public Overrides Function FillAll() As Integer
        Try
            Me.ds人事.Clear()
            ta權限.Fill(Me.ds人事.Z01權限等級)
            ta權限內容.Fill(Me.ds人事.Z02權限內容)

            bs人事.SuspendBinding()
            FillAll = ta人事.Fill(ds人事.X01人事)
            bs人事.ResumeBinding()
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public ReadOnly Property DataSet() As Ds人事
        Get
            Return ds人事
        End Get
    End Property
    Public ReadOnly Property BindingSource人事() As BindingSource
        Get
            Return bs人事
        End Get
    End Property
    Public ReadOnly Property BindingSource權限等級() As BindingSource
        Get
            Return bs權限
        End Get
    End Property
    Public ReadOnly Property BindingSource套用人事() As BindingSource
        Get
            Return bs套用人事
        End Get
    End Property
    

    Public Property AllowColumn選() As Boolean
        Get
            Return m_select
        End Get
        Set(ByVal value As Boolean)
            ' Unchanged values return early, so the column is added or removed only when the flag
            ' actually flips.
            If value = m_select Then Exit Property

            m_select = value

            If m_select Then
                Me.AddColumn選(ds人事.X01人事)
            Else
                Me.RemoveColumn選(ds人事.X01人事)
            End If
        End Set
    End Property


#Region " DataRow 取值Row查詢 "

    ''' <summary>
    ''' With the default clear of False, the fetched rows are merged into the rows already loaded.
    ''' ClearBeforeFill is set back to True so later fills on this adapter start from an empty
    ''' table. Returns True when at least one row came back.
    ''' </summary>
    Public Function FillBy代號(ByVal no As String, Optional ByVal clear As Boolean = False) As Boolean
        Try
            Dim rows As Integer
            With ta人事

                .ClearBeforeFill = clear
                rows = .FillBy代號(ds人事.X01人事, no)
                .ClearBeforeFill = True
            End With
            Return rows > 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function FindBy人事代號(ByVal no As String) As 人事Row
        Dim row As Ds人事.X01人事Row
        ' SingleOrDefault gives Nothing when no row has this 代號 and throws when more than one
        ' does.
        row = (From temp As Ds人事.X01人事Row In ds人事.X01人事 Where temp.代號 = no).SingleOrDefault
        If row Is Nothing Then Return Nothing

        Return New 人事Row(row)
    End Function

    ''' <summary>
    ''' Example: with group "A", GetLastNo("A%") returns "A0012". Removing "A" leaves "0012", which
    ''' becomes 13 padded to 4 digits, "0013", and the result is "A0013". Replace drops every
    ''' occurrence of group, not only the prefix. An empty group gives the pattern "%". A missing or
    ''' non-numeric remainder yields an empty string.
    ''' </summary>
    Public Function GetNew人事代號(ByVal group As String) As String
        Dim no As String
        no = ta人事.GetLastNo(String.Format("{0}%", group))

        If no Is Nothing Then Return String.Empty

        If Not String.IsNullOrEmpty(group) Then
            no = no.Replace(group, "")
        End If

        If Not IsNumeric(no) Then Return String.Empty

        '列1003為 0003
        no = (Val(no) + 1).ToString.PadLeft(no.Length, "0")
        '在加入群組
        Return group & no
    End Function
    Public Function Current人事Row() As 人事Row
        Dim row As Ds人事.X01人事Row

        Dim rowView As DataRowView
        ' Nothing when there is no current item or it is not a DataRowView.
        rowView = TryCast(bs人事.Current, DataRowView)
        If rowView Is Nothing Then Return Nothing
        row = CType(rowView.Row, Ds人事.X01人事Row)

        Return New 人事Row(row)
    End Function
    Public Function Current權限Row() As 權限Row
        Dim row As Ds人事.Z01權限等級Row

        Dim rowView As DataRowView
        rowView = TryCast(bs權限.Current, DataRowView)
        If rowView Is Nothing Then Return Nothing
        row = CType(rowView.Row, Ds人事.Z01權限等級Row)

        Return New 權限Row(row)
    End Function

#End Region

#Region " BindingSource 控制屬性 "

    ''' <summary>
    ''' Binds the combo to a fresh DataView of the level table, showing 等級 and returning 代號.
    ''' DropDownList permits only listed values.
    ''' </summary>
    Public Sub Set權限等級(ByVal cbo As ComboBox)
        Dim view As DataView
        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.PowderBlue
            .MaxDropDownItems = 10
            view = New System.Data.DataView(Me.ds人事.Z01權限等級)
            .DisplayMember = ds人事.Z01權限等級.等級Column.ColumnName
            .ValueMember = ds人事.Z01權限等級.代號Column.ColumnName
            .DataSource = view

        End With
    End Sub
    Public Function BindingTo人事(ByVal control As Control, ByVal field As 人事欄位) As Binding
        Dim col As DataColumn
        ' The column is found by the enum member's name, so 人事欄位 names must match the column
        ' names.
        col = ds人事.X01人事.Columns(field.ToString)

        'Determine the control and set value list type
        If (TypeOf control Is Label OrElse TypeOf control Is Vic.VicLabel) Then
            ' For labels bound to 學歷 only, a type is stored in Tag; other fields leave Tag
            ' untouched.
            Select Case field
                Case 人事欄位.學歷
                    control.Tag = GetType(frm.A1.E0_學歷)
                Case Else
            End Select
        End If

        Return Me.BindingToControl(control, Me.bs人事, col)
    End Function
    Public Function BindingTo權限等級(ByVal control As Control, ByVal field As 權限欄位) As Binding
        Dim col As DataColumn
        col = ds人事.Z01權限等級.Columns(field.ToString)
        Return Me.BindingToControl(control, Me.bs權限, col)

    End Function

#End Region
#Region " 人 事 DataTier "
    Public Sub AddNew人事()
        ' Any pending edit is cancelled before a new row is started.
        bs人事.CancelEdit()
        bs人事.AddNew()
    End Sub
    Public Sub Delete人事()
        ' The removal is saved straight away through Update人事.
        bs人事.RemoveCurrent()
        Me.Update人事()
    End Sub
    Public Sub CancelEdit人事()
        bs人事.CancelEdit()
    End Sub
    Public Function Update人事() As Boolean
        Try
            ' The pending edit is ended first so the adapter sees the current control values.
            Vic.VFunction.vEndEdit(Me.bs人事)
            ta人事.Update(Me.ds人事.X01人事)
            Return True
        Catch ex As DBConcurrencyException
            ' A concurrency conflict is reported to the user and turned into False; other
            ' exceptions propagate.
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function Update套用權限() As Boolean
        Vic.VFunction.vEndEdit(Me.bs人事)

        Try
            ' HasChanges looks at every table in the data set. Only the current staff row is
            ' written, through a dedicated query keyed by 序.
            If ds人事.HasChanges Then
                Dim row As 人事Row
                row = Current人事Row()
                If row IsNot Nothing Then
                    ta人事.Update權限等級(row.帳號, row.密碼, row.權限代號, row.序)
                    ' AcceptChanges marks every row of the staff table unchanged, not just the one
                    ' written.
                    ds人事.X01人事.AcceptChanges()
                End If
            End If
            Return True
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Any exception yields False, so a failed query reads the same as "not found".
    ''' </summary>
    Public Function IsExist代號(ByVal no As String) As Boolean
        Try
            Return ta人事.isExist代號(no)
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function IsExist姓名(ByVal name As String, ByVal id As String) As Boolean
        Try
            '2.0.3.0
            Return ta人事.IsExist姓名(name, id)
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Shared, so it builds its own adapter on Vic.VFunction.ConnString; Using disposes it. It can
    ''' be called without an instance.
    ''' </summary>
    Public Shared Function IsExist帳號(ByVal no As String) As Boolean
        Try
            Using ta As New Ds人事TableAdapters.ta人事
                ta.Connection.ConnectionString = Vic.VFunction.ConnString
                Return ta.isExist帳號(no)
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function IsExist暱稱(ByVal name As String) As Boolean
        Try
            ' Exists when the query result is nonzero.
            Return ta人事.Query暱稱(name) <> 0
        Catch ex As Exception
            Return False
        End Try

    End Function
#End Region

#Region " 權 限 等 級 DataTier "
    Public Sub AddNew權限等級()
        bs權限.CancelEdit()
        bs權限.AddNew()
    End Sub
    ''' <summary>
    ''' Starts a new level through the overload above, fills 等級 and 描述, then ends the edit. The row
    ''' reaches the database only on Update權限等級.
    ''' </summary>
    Public Sub AddNew權限等級(ByVal colName As String, ByVal colNote As String)
        Me.AddNew權限等級()
        Dim row As Ds人事.Z01權限等級Row

        row = GetRow(bs權限.Current)
        row.等級 = colName
        row.描述 = colNote
        Vic.VFunction.vEndEdit(bs權限)
    End Sub
    Public Sub Delete權限等級()
        ' The removal is saved straight away.
        bs權限.RemoveCurrent()
        Me.Update權限等級()
    End Sub
    Public Sub CancelEdit權限等級()
        bs權限.CancelEdit()
    End Sub
    Public Function Update權限等級() As Boolean
        Vic.VFunction.vEndEdit(bs權限)

        Try
            ta權限.Update(ds人事.Z01權限等級)
            Return True
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function IsExist等級(ByVal name As String) As Boolean
        Try
            Return ta權限.isExist等級(name)
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region
#Region " 權限內容 DataTier "
    Public Function Get權限內容(ByVal item As String) As Integer
        ' Works only on the entries of the current level. Returns 0 when that level has no entries
        ' or none matches item; otherwise it returns the 權限 value.
        If bs權限內容.Count = 0 Then Return 0

        Dim index As Integer
        index = Find(bs權限內容, "項目", item)
        If index < 0 Then Return 0

        Dim value As Integer
        value = GetRow(bs權限內容.Item(index))("權限")

        Return value
    End Function
    ''' <summary>
    ''' Adds an entry when item is not found, otherwise overwrites its 權限. Nothing is saved until
    ''' Update權限內容.
    ''' </summary>
    Public Sub Change權限內容(ByVal item As String, ByVal value As Integer)
        Dim index As Integer
        index = Find(bs權限內容, "項目", item)
        If index < 0 Then 'add
            bs權限內容.AddNew()
            GetRow(bs權限內容.Current)("項目") = item
            GetRow(bs權限內容.Current)("權限") = value

        Else 'change
            GetRow(bs權限內容.Item(index))("權限") = value
        End If
        Vic.VFunction.vEndEdit(bs權限內容)

    End Sub


    Public Function Update權限內容() As Boolean
        Vic.VFunction.vEndEdit(bs權限內容)

        Try
            ta權限內容.Update(ds人事.Z02權限內容)
            Return True
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' ClearBeforeFill is turned off so the copied rows are appended to the loaded entries, then
    ''' restored. The adapter's row count is returned.
    ''' </summary>
    Public Function Copy權限內容(ByVal fromNo As Integer, ByVal toNo As Integer)
        Try
            With ta權限內容
                .ClearBeforeFill = False
                Copy權限內容 = .FillByCopy(ds人事.Z02權限內容, fromNo, toNo)
                .ClearBeforeFill = True
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Function


#End Region
#Region " Binding Event "
    Public Event 人事PositionChanged As EventHandler
    ''' <summary>
    ''' The staff source's position changes are re-raised with Me as sender.
    ''' </summary>
    Private Sub bs人事_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs人事.PositionChanged
        RaiseEvent 人事PositionChanged(Me, e)
    End Sub
    Public Event 權限等級PositionChanged As EventHandler
    ''' <summary>
    ''' The level source's position changes are re-raised with Me as sender.
    ''' </summary>
    Private Sub bs權限_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs權限.PositionChanged
        RaiseEvent 權限等級PositionChanged(Me, e)
    End Sub
#End Region
End Class
End Namespace
