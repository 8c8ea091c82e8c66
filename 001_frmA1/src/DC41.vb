' Defines a LINQ to SQL DataContext that exposes print-scheduling tables as queryable Table
' properties and adds helpers on top of them. One helper fills a combo box with the active
' printing machines, one sums the finished quantities for a print job and group, and one moves
' schedule rows to another machine. The move helper first finds the highest 順序 for the target
' machine on a date, then gives each moved row a higher 順序 after that value. All helpers share the
' context's change tracker, and only Change排班機台 writes to the database.
Imports Microsoft.VisualBasic
Imports System.Data.Linq
Imports frm.A1.DC41

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="ixmelix")> _
Public Class DC41印工排程DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' A single shared AttributeMappingSource reads the Table and Column attributes on the entity
    ''' classes. Sharing it across all constructors lets the mapping be built once rather than for
    ''' every new context.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

#Region "Constructor"
    ''' <summary>
    ''' Uses the connection string stored in application settings; the other overloads let the
    ''' caller supply a connection or a mapping source.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.欣興印刷ConnectionString1, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
#End Region

    Public ReadOnly Property P01印工業績() As System.Data.Linq.Table(Of P01印工業績)
        Get
            Return Me.GetTable(Of P01印工業績)()
        End Get
    End Property

    Public ReadOnly Property P02印刷機台() As System.Data.Linq.Table(Of P02印刷機台)
        Get
            Return Me.GetTable(Of P02印刷機台)()
        End Get
    End Property

    Public ReadOnly Property P03機台業績() As System.Data.Linq.Table(Of P03機台業績)
        Get
            Return Me.GetTable(Of P03機台業績)()
        End Get
    End Property

    Public ReadOnly Property P04班別() As System.Data.Linq.Table(Of P04班別)
        Get
            Return Me.GetTable(Of P04班別)()
        End Get
    End Property

    Public ReadOnly Property P05班別業績() As System.Data.Linq.Table(Of P05班別業績)
        Get
            Return Me.GetTable(Of P05班別業績)()
        End Get
    End Property

    Public ReadOnly Property PW1印刷排程() As System.Data.Linq.Table(Of PW1印刷排程)
        Get
            Return Me.GetTable(Of PW1印刷排程)()
        End Get
    End Property

    Public ReadOnly Property PW2印刷工作班別() As System.Data.Linq.Table(Of PW2印刷工作班別)
        Get
            Return Me.GetTable(Of PW2印刷工作班別)()
        End Get
    End Property

    Public ReadOnly Property PW3印刷工作明細() As System.Data.Linq.Table(Of PW3印刷工作明細)
        Get
            Return Me.GetTable(Of PW3印刷工作明細)()
        End Get
    End Property

    Public ReadOnly Property VCP工單付印() As System.Data.Linq.Table(Of VCP工單付印)
        Get
            Return Me.GetTable(Of VCP工單付印)()
        End Get
    End Property

    Public ReadOnly Property B0C工單編號() As System.Data.Linq.Table(Of B0C工單編號)
        Get
            Return Me.GetTable(Of B0C工單編號)()
        End Get
    End Property

    Public ReadOnly Property B4C工單印刷明細() As System.Data.Linq.Table(Of B4C工單印刷明細)
        Get
            Return Me.GetTable(Of B4C工單印刷明細)()
        End Get
    End Property

    ''' <summary>
    ''' Loads machines that are not 停用, ordered by 順序, and binds them with 名稱 as the shown text and
    ''' 序 as the SelectedValue. This overload targets Vic.VicCombo, which takes its colour through
    ''' vvBackColor instead of BackColor.
    ''' </summary>
    Public Sub Take_機台名稱_ComBox(cbo As Vic.VicCombo) '印刷機台進行設定
        Dim qq = From r In P02印刷機台 Where Not r.停用 Order By r.順序
        Dim xx As List(Of P02印刷機台) = (From r In qq ).ToList
        '-- 增加空白 --
        If xx.Count = 0 Then
            ' Only when no active machine exists, a placeholder with an empty name and 序 0 is
            ' added, so the list bound to the control is never empty and SelectedValue reads 0.
            xx.Insert(0, New P02印刷機台 With {.名稱 = "", .序 = 0})
        End If

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            .DisplayMember = "名稱"
            .ValueMember = "序"
            .DataSource = xx
        End With
    End Sub

    ''' <summary>
    ''' Same query and binding as the Vic.VicCombo overload, but applied to a standard WinForms
    ''' ComboBox.
    ''' </summary>
    Public Sub Take_機台名稱_ComBox(cbo As ComboBox) '印刷機台進行設定
        Dim qq = From r In P02印刷機台 Where Not r.停用 Order By r.順序
        Dim xx As List(Of P02印刷機台) = (From r In qq).ToList
        '-- 增加空白 --
        If xx.Count = 0 Then
            xx.Insert(0, New P02印刷機台 With {.名稱 = "", .序 = 0})
        End If

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 20
            .DisplayMember = "名稱"
            .ValueMember = "序"
            .DataSource = xx
        End With
    End Sub


    ''' <summary>
    ''' Returns 0 without querying when 印刷序號 is not positive or 組別 is Nothing or empty. Otherwise it
    ''' adds 完成數量 over every PW3印刷工作明細 row matching both values, so rows with 完成數量 5, 7 and 3 give
    ''' 15.
    ''' </summary>
    Public Function Take_已完數量(nn印刷序號 As Integer, ss組別 As String) As Integer
        Dim xx As Integer = 0
        If nn印刷序號 > 0 AndAlso Not String.IsNullOrEmpty(ss組別) Then
            Dim qPW31 = From r In PW3印刷工作明細
                        Where r.印刷序號 = nn印刷序號 AndAlso r.組別 = ss組別
            Dim ary = (From r In qPW31).ToArray
            If ary.Count > 0 Then
                For index = 0 To ary.Count - 1
                    xx += ary(index).完成數量
                Next
            End If
        End If
        Return xx
    End Function

    ''' <summary>
    ''' Moves schedule rows to another machine and returns how many were moved. An empty array
    ''' returns 0 before any query runs.
    ''' </summary>
    Public Function Change排班機台(dd日期 As Date, nnArr排程序號() As Integer, nn新的機台序號 As Integer) As Integer
        Dim xx As Integer = 0
        If nnArr排程序號.Count = 0 Then Return xx

        ' The highest 順序 already used on the target machine for that date, or 0 if none. Each
        ' moved row is placed after it, two apart: with a maximum of 6, two moved rows get 8 and
        ' 10.
        Dim 序號 As Integer = subp日期機號最大順序(dd日期, nn新的機台序號)
        Dim nn排程序號 As Integer = 0
        For index = 0 To nnArr排程序號.Count - 1
            nn排程序號 = nnArr排程序號(index)
            ' SingleOrDefault returns Nothing for an unknown 序, and that entry is skipped. It
            ' would throw if more than one row matched.
            Dim sing As PW1印刷排程 = (From r In PW1印刷排程 Where r.序 = nn排程序號).SingleOrDefault
            If sing IsNot Nothing Then
                ' Only rows whose 進度 is 0 are moved. Rows with any other 進度 keep their machine and
                ' order, and are not counted in the result.
                If sing.進度 = 0 Then
                    xx += 1 '只要一筆異動 xx == 1
                    序號 += 2
                    sing.機台序號 = nn新的機台序號
                    sing.順序 = 序號
                End If
            End If
        Next
        ' All moved rows are written in one SubmitChanges call after the loop. The call is also
        ' made when nothing was changed.
        Me.SubmitChanges()
        Return xx
    End Function
    ''' <summary>
    ''' Compares only the date part of 日期, so rows at any time on that day count. It returns 0 when
    ''' the machine has no rows that day.
    ''' </summary>
    Private Function subp日期機號最大順序(pdate As Date, pno As Integer) As Integer
        Dim xx As Integer = 0
        Dim rPW1 As PW1印刷排程 = (From r In Me.PW1印刷排程 Where r.日期.Date = pdate.Date AndAlso r.機台序號 = pno Order By r.順序 Descending Select r).FirstOrDefault
        If rPW1 IsNot Nothing Then
            xx = rPW1.順序
        End If
        Return xx
    End Function
End Class
