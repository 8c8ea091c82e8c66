' Provides the data tier for the 規格尺寸 table. It owns a typed dataset, a table adapter and a
' BindingSource that the other members all share. Initialize creates those three objects, so every
' other member needs it to have run first. FillAll then loads the rows through the adapter, and
' edits made through bs規格 are sent back by Update規格. The Set規格 overloads copy the current 規格
' values from bs規格 into combo boxes.
Imports Vic
Imports Vic.DataV
Imports Vic.Func

Namespace L01

Public Class 規格尺寸DataTier

    Inherits Vic.DataTierBase

    Friend WithEvents ds規格尺寸 As L01_Ds規格尺寸
    Friend WithEvents ta規格 As OK.L01_Ds規格尺寸TableAdapters.ta規格尺寸
    Friend WithEvents bs規格 As BindingSource
    Public Sub New(ByVal connb As VConnStringBuilder)
        ConnectionBuilder = connb
    End Sub
    Protected Overrides Function Initialize() As DataSet
        ds規格尺寸 = New L01_Ds規格尺寸()
        ds規格尺寸.DataSetName = "L01_Ds規格尺寸"
        ta規格 = New L01_Ds規格尺寸TableAdapters.ta規格尺寸()
        bs規格 = New BindingSource(ds規格尺寸, ds規格尺寸.規格尺寸.TableName)
        ' The enum member name is used as the column name, so 規格欄位 names must match the column
        ' names. BindingTo規格 relies on the same rule.
        bs規格.Sort = 規格欄位.規格.ToString()
        Return ds規格尺寸
    End Function
    Public Overrides Function FillAll() As Integer
        Try
            Dim rtn As Integer = ta規格.Fill(ds規格尺寸.規格尺寸)
            Return rtn
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Protected Overrides Sub ChangeConnString()
        ' Copies the builder's current connection string into the adapter's connection, so later
        ' Fill and Update calls use it.
        ta規格.Connection.ConnectionString = ConnectionBuilder.ConnectionString
    End Sub
    Public Function BindingTo規格(ByVal control As Control, ByVal field As 規格欄位) As Binding
        ' If field has no column of that name, Columns returns Nothing, and Nothing is what gets
        ' passed on to BindingToControl.
        Dim dc As DataColumn = ds規格尺寸.規格尺寸.Columns(field.ToString())
        Return Me.BindingToControl(control, bs規格, dc)
    End Function
    Public ReadOnly Property BindingSource規格() As BindingSource
        Get
            Return bs規格
        End Get
    End Property
    Public Sub AddNew規格()
        ' Cancels any pending edit on the current item first, so a half-edited row is not
        ' committed by the add.
        bs規格.CancelEdit()
        bs規格.AddNew()
    End Sub
    Public Sub Delete規格()
        ' The removal is saved to the database at once. A concurrency failure inside Update規格 is
        ' reported there, not here.
        bs規格.RemoveCurrent()
        Update規格()
    End Sub
    Public Function Update規格() As Boolean
        ' Commits the pending edit in bs規格 before the adapter runs, so the value still being typed
        ' is included. Only DBConcurrencyException is turned into a message and False; any other
        ' error propagates.
        vEndEdit(bs規格)
        Try
            ta規格.Update(ds規格尺寸.規格尺寸)
            Return True
        Catch ex As DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function IsExist規格(ByVal data As String) As Boolean
        ' True means the value must not be accepted as new. Blank input gives True: for example, "
        ' " trims to "" and returns True. Any error from the query also gives True.
        If String.IsNullOrEmpty(data.TrimEnd()) Then Return True
        Try
            Const p1 As Integer = 0
            Return ta規格.Query規格(data) > p1
        Catch ex As Exception
            Return True
        End Try
    End Function
    ''' <summary>
    ''' The items copy the rows bs規格 holds at call time, in its 規格 sort order, and later row changes
    ''' do not update them. When space is True, a leading "" item allows an empty choice.
    ''' </summary>
    Public Sub Set規格(ByVal cbo As ComboBox, Optional ByVal space As Boolean = False)
        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.PowderBlue
            .MaxDropDownItems = 10
            .Items.Clear()
            If space Then .Items.Add("")
            .Items.AddRange(GetColumnItems(Of String)(bs規格, ds規格尺寸.規格尺寸.規格Column.ColumnName, False))
        End With
    End Sub
    ''' <summary>
    ''' For VicCombo, only the style and items are set. The color and drop-down size used for a
    ''' plain ComboBox are left alone.
    ''' </summary>
    Public Sub Set規格(ByVal cbo As VicCombo, Optional ByVal space As Boolean = False)
        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            If space Then .Items.Add("")
            .Items.AddRange(GetColumnItems(Of String)(bs規格, ds規格尺寸.規格尺寸.規格Column.ColumnName, False))
        End With
    End Sub
    Public Sub Set規格(ByVal cbo As DataGridViewComboBoxColumn, Optional ByVal space As Boolean = False)
        With cbo
            .MaxDropDownItems = 10
            .Items.Clear()
            If space Then .Items.Add("")
            .Items.AddRange(GetColumnItems(Of String)(bs規格, ds規格尺寸.規格尺寸.規格Column.ColumnName, False))
        End With
    End Sub
    Private Sub bs規格_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bs規格.ListChanged
        ' Every list change on bs規格, including the one caused by AddNew規格, is passed to
        ' GetNewOrder.
        GetNewOrder(bs規格, e)
    End Sub

End Class
End Namespace
