' Stand-in for behaviours of the .NET Framework's BindingSource that Mono's Windows Forms lacks.
' 1. A source bound to another BindingSource through a relation follows the parent's current row:
'    Mono resolves the related list once, when the source is made, and never again; while the parent
'    has no row it gives a list that can't be sorted, and setting Sort then throws ArgumentException.
' 2. .NET applies the Sort string to every list the source is given; Mono keeps it but applies it once.
'    A Sort set while the list can't be sorted (a Type as DataSource, before the data is bound) is kept
'    and applied to the first list that can; Mono throws ArgumentException.
' 3. .NET raises PositionChanged when the position moves; Mono also raises it at every change of an
'    empty list (position -1 before and after), before the data tiers have made all their sources.
' 4. .NET moves the position to the item AddNew adds, so controls bound to the source show the new row;
'    Mono leaves the position where it was.
' The data tiers make such sources and set their Sort before they are filled. Linked into a part's
' build, this class stands before System.Windows.Forms.BindingSource in the part's own namespace, so
' the part's code keeps its lines. A part whose public members name the framework's BindingSource
' unqualified (frm.A1) defines MonoShimNamespace and names this class Mono.BindingSource where it needs it.
Imports System.ComponentModel
Imports System.Reflection

#If MonoShimNamespace Then
Namespace Mono
#End If
Public Class BindingSource
    Inherits System.Windows.Forms.BindingSource

    Private Shared ReadOnly s_ResetList As MethodInfo = GetType(System.Windows.Forms.BindingSource).GetMethod("ResetList", BindingFlags.Instance Or BindingFlags.NonPublic)
    Private Shared ReadOnly s_SetList As MethodInfo = GetType(System.Windows.Forms.BindingSource).GetMethod("SetList", BindingFlags.Instance Or BindingFlags.NonPublic)
    Private m_Parent As System.Windows.Forms.BindingSource
    Private m_Applying As Boolean
    Private m_LastPosition As Integer = -1
    Private m_PendingSort As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Public Sub New(dataSource As Object, dataMember As String)
        MyBase.New(dataSource, dataMember)
        m_Parent = TryCast(dataSource, System.Windows.Forms.BindingSource)
        If m_Parent Is Nothing OrElse String.IsNullOrEmpty(dataMember) OrElse s_ResetList Is Nothing OrElse s_SetList Is Nothing Then Return
        AddHandler m_Parent.CurrentChanged, AddressOf Parent_Changed
        AddHandler m_Parent.ListChanged, AddressOf Parent_Changed
        UseEmptyChildView()
    End Sub

    ' Resolves the related list again for the parent's current row; with no current row, the list is empty.
    Private Sub Parent_Changed(sender As Object, e As EventArgs)
        Dim hasRow = m_Parent.Position >= 0 AndAlso m_Parent.Position < m_Parent.Count
        If hasRow Then s_ResetList.Invoke(Me, Nothing)
        UseEmptyChildView(Not hasRow)
    End Sub

    ' No parent row: an empty view of the child table, as .NET gives.
    Private Sub UseEmptyChildView(Optional noParentRow As Boolean = False)
        Dim parentView = If(m_Parent Is Nothing, Nothing, TryCast(m_Parent.List, DataView))
        If m_Parent Is Nothing OrElse (TypeOf List Is DataView AndAlso Not noParentRow) OrElse parentView Is Nothing OrElse Not parentView.Table.ChildRelations.Contains(DataMember) Then Return
        Dim childTable = parentView.Table.ChildRelations(DataMember).ChildTable
        s_SetList.Invoke(Me, New Object() {New DataView(childTable, "", "", DataViewRowState.None)})
    End Sub

    Public Shadows Property Sort As String
        Get
            Return If(m_PendingSort, MyBase.Sort)
        End Get
        Set(value As String)
            m_PendingSort = Nothing
            If String.IsNullOrEmpty(value) OrElse SupportsSorting Then MyBase.Sort = value Else m_PendingSort = value
        End Set
    End Property

    Protected Overrides Sub OnListChanged(e As ListChangedEventArgs)
        If m_Parent IsNot Nothing AndAlso Not TypeOf List Is DataView Then UseEmptyChildView() : Return
        Dim sortText = If(m_PendingSort, MyBase.Sort)
        If e.ListChangedType <> ListChangedType.Reset OrElse m_Applying OrElse (m_Parent Is Nothing AndAlso m_PendingSort Is Nothing) OrElse String.IsNullOrEmpty(sortText) OrElse Not SupportsSorting Then
            MyBase.OnListChanged(e)
            Return
        End If
        m_Applying = True
        m_PendingSort = Nothing
        Try
            MyBase.Sort = sortText
        Finally
            m_Applying = False
        End Try
        MyBase.OnListChanged(e)
        ' the current row may be another one now: the sources below follow it
        OnCurrentChanged(EventArgs.Empty)
    End Sub

    Public Overrides Function AddNew() As Object
        Dim item = MyBase.AddNew()
        Dim index = List.IndexOf(item)
        If index >= 0 Then Position = index
        Return item
    End Function

    Protected Overrides Sub OnPositionChanged(e As EventArgs)
        If Position = -1 AndAlso m_LastPosition = -1 Then Return
        m_LastPosition = Position
        MyBase.OnPositionChanged(e)
    End Sub
End Class
#If MonoShimNamespace Then
End Namespace
#End If
