' Stand-in for the maker's library (Vic): grid, binding navigator and mask-group component,
' written from their callers in this repository.
Imports System.ComponentModel

Namespace Vic
    ''' <summary>DataGridView with helpers to bind and lay out columns.</summary>
    Public Class VDataGridView
        Inherits DataGridView

        ''' <summary>Binds to bs; autoGenerate False leaves the columns to vSetColumn.</summary>
        Public Sub vSetDataSource(ByVal bs As BindingSource, ByVal autoGenerate As Boolean)
            AutoGenerateColumns = autoGenerate
            DataSource = bs
        End Sub

        ''' <summary>
        ''' Column index shows dataPropertyName; width -1 fills the rest. Columns are added as
        ''' needed. header defaults to the property name.
        ''' </summary>
        Public Sub vSetColumn(ByVal index As Integer, ByVal dataPropertyName As String, ByVal width As Integer,
                              Optional ByVal format As E_FormatString = E_FormatString.無, Optional ByVal header As String = Nothing)
            While Columns.Count <= index
                Dim c As New DataGridViewTextBoxColumn()
                c.Name = "vCol" & Columns.Count
                Columns.Add(c)
            End While
            Dim col = Columns(index)
            col.DataPropertyName = dataPropertyName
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
