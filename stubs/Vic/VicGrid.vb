' Stand-in for the maker's library (Vic): grid, binding navigator and mask-group component,
' written from their callers in this repository.
Imports System.ComponentModel

Namespace Vic
    ''' <summary>DataGridView with helpers to bind and lay out columns.</summary>
    Public Class VDataGridView
        Inherits DataGridView

        ' The forms' designers set DataMember against a design-time source (e.g. a DataContext type whose
        ' property names a table); the code then gives the BindingSource rows instead. .NET's grid drops a
        ' DataMember that names no property of the source's items and shows the list itself; Mono's grid
        ' throws ArgumentException("dataMember"). These members do what .NET does.
        Public Shadows Property DataMember As String
            Get
                Return MyBase.DataMember
            End Get
            Set(ByVal value As String)
                MyBase.DataMember = If(MemberFits(MyBase.DataSource, value), value, "")
            End Set
        End Property
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(ByVal value As Object)
                If Not MemberFits(value, MyBase.DataMember) Then MyBase.DataMember = ""
                MyBase.DataSource = value
                m_Bs = TryCast(value, BindingSource)
            End Set
        End Property
        ' .NET maps the columns to the fields again when the BindingSource is given a new source (new
        ' item type); Mono's grid keeps the mapping made at binding time and shows empty cells.
        Private WithEvents m_Bs As BindingSource
        Private Sub m_Bs_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_Bs.DataSourceChanged, m_Bs.DataMemberChanged
            OnBindingContextChanged(EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            If Not MemberFits(MyBase.DataSource, MyBase.DataMember) Then MyBase.DataMember = ""
            MyBase.OnBindingContextChanged(e)
        End Sub
        Private Shared Function MemberFits(ByVal source As Object, ByVal member As String) As Boolean
            If source Is Nothing OrElse String.IsNullOrEmpty(member) Then Return True
            Return ListBindingHelper.GetListItemProperties(source).Find(member, True) IsNot Nothing
        End Function

        ''' <summary>Binds to bs; autoGenerate False leaves the columns to vSetColumn.</summary>
        Public Sub vSetDataSource(ByVal bs As BindingSource, ByVal autoGenerate As Boolean)
            AutoGenerateColumns = autoGenerate
            DataSource = bs
        End Sub

        ''' <summary>
        ''' Column index shows dataPropertyName; width -1 fills the rest. Columns are added as
        ''' needed. The column is named after the property (callers look it up by that name);
        ''' header defaults to the property name.
        ''' </summary>
        Public Sub vSetColumn(ByVal index As Integer, ByVal dataPropertyName As String, ByVal width As Integer,
                              Optional ByVal format As E_FormatString = E_FormatString.無, Optional ByVal header As String = Nothing)
            While Columns.Count <= index
                Dim c As New DataGridViewTextBoxColumn()
                c.Name = "vCol" & Columns.Count
                Columns.Add(c)
            End While
            Dim col = Columns(index)
            col.Name = dataPropertyName
            col.DataPropertyName = dataPropertyName
            ' .NET maps a bound column to its new field at once; Mono's grid maps columns only when it
            ' binds, so the grid binds again.
            If DataSource IsNot Nothing Then OnBindingContextChanged(EventArgs.Empty)
            col.HeaderText = If(String.IsNullOrEmpty(header), dataPropertyName, header)
            If width < 0 Then
                col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Else
                col.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
                col.Width = width
            End If
            If format <> E_FormatString.無 Then Func.vSetFormat(col, format)
        End Sub

        ''' <summary>Makes every column read-only (callers then open single columns).</summary>
        Public Sub vSetColumnsReadOnly()
            For Each c As DataGridViewColumn In Columns
                c.ReadOnly = True
            Next
        End Sub

        ''' <summary>Row height (sic).</summary>
        Public Property vRowHight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(ByVal value As Integer)
                RowTemplate.Height = value
                For Each r As DataGridViewRow In Rows
                    r.Height = value
                Next
            End Set
        End Property
    End Class

    ''' <summary>BindingNavigator of the maker's forms.</summary>
    Public Class VBindingToolBar
        Inherits BindingNavigator
        Public Sub New()
            MyBase.New(False)
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Public Sub New(ByVal addStandardItems As Boolean)
            MyBase.New(addStandardItems)
        End Sub
    End Class

    ''' <summary>Groups VicText controls (their vvMaskControl) so one assignment switches their mask mode.</summary>
    Public Class VicMaskControler
        Inherits Component
        Private ReadOnly m_members As New List(Of VicCaptionBase)
        Private m_mode As EE_Vic遮罩模式 = EE_Vic遮罩模式.可編輯

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Friend Sub Add(ByVal c As VicCaptionBase)
            If Not m_members.Contains(c) Then m_members.Add(c)
        End Sub
        Friend Sub Remove(ByVal c As VicCaptionBase)
            m_members.Remove(c)
        End Sub

        Public Property vv遮罩模式 As EE_Vic遮罩模式
            Get
                Return m_mode
            End Get
            Set(ByVal value As EE_Vic遮罩模式)
                m_mode = value
                For Each c In m_members
                    c.vv遮罩模式 = value
                Next
            End Set
        End Property
    End Class
End Namespace
