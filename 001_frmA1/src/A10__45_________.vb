Public Class A10系統45基底製程異動_多筆
    Dim m_Dc As New DC22使用權限DataContext(Vic.VFunction.ConnString)
    ''' <summary>
    ''' Both constructors overwrite this default, so it only decides which table's change records
    ''' are queried.
    ''' </summary>
    Dim m_eeSQLTable As Lib_異動_鎖定.E0_SQLTable = Lib_異動_鎖定.E0_SQLTable.A1庫存位置
    ''' <summary>
    ''' Stays 0 when the string-key constructor is used, which sends Form_Shown to the string-key
    ''' query.
    ''' </summary>
    Dim m_nn序號 As Integer = 0
    Dim m_ss編號 As String = ""
    Sub New(ByVal eeSQLTable As Lib_異動_鎖定.E0_SQLTable, ByVal nn序號 As Integer)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_eeSQLTable = eeSQLTable
        m_nn序號 = nn序號
    End Sub
    ''' <summary>
    ''' For records whose key is text rather than an integer.
    ''' </summary>
    Sub New(ByVal eeSQLTable As Lib_異動_鎖定.E0_SQLTable, ByVal ss編號 As String)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_eeSQLTable = eeSQLTable
        m_ss編號 = ss編號
    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call Vic.Func.vSetFormat(vvA時間Column, "yyyy/MM/dd HH:mm", DataGridViewContentAlignment.NotSet)
        ' Shows the action column through the E_DataAction enum.
        Call Vic.Func.vSetFormat(vvA動作Column, GetType(Vic.E_DataAction))
    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Cursor = Cursors.WaitCursor

        ' Only a positive number picks the integer-key query; New(table, 0) searches by m_ss編號
        ' instead.
        If m_nn序號 > 0 Then
            ' Loads change records for this table and key, newest first.
            bs異動紀錄.DataSource = From r In m_Dc.異動紀錄
                                    Where r.資料表 = m_eeSQLTable And r.PKeyInt = m_nn序號
                                    Order By r.時間 Descending
                                    Select r
        Else
            bs異動紀錄.DataSource = From r In m_Dc.異動紀錄
                                    Where r.資料表 = m_eeSQLTable And r.PkeyChar = m_ss編號
                                    Order By r.時間 Descending
                                    Select r
        End If

        ' Refreshes the bound grid so it shows the new query.
        bs異動紀錄.ResetBindings(False)
        Me.Cursor = Cursors.Default
        ' When nothing matches, the user is told and the form closes right after opening.
        If bs異動紀錄.Count = 0 Then
            MsgBox("查无资料 ... ", 0, "提示:")
            Me.Close()
        End If
    End Sub
End Class
