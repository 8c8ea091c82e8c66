' Shared helpers for the program's forms: a clock corrected against the time from
' VicFun.SQLGetDate, connection and version settings, message constants, and null-safe readers
' that pull one field from a BindingSource, DataRow, DataView or grid row with a fallback value.
' Mai_取得啟動秒差 must run before Mai_現在時間 for the correction to apply; until then the offset is zero
' and Mai_現在時間 returns the plain local time. The grid helpers turn off column sorting and make
' rows wrap text with a minimum height, and Mai_GetWindowsVersion names the running Windows
' release.
Imports Vic
Imports VicComponent
Imports VicFun = Vic.VFunction

Public Module TOP_Module
    Public TOP_ConnectionBuilder As DataV.VConnStringBuilder

    Public TOP_軟體版本 As String = "20080515.9"
    ''' <summary>
    ''' Evaluated once, when the module initializes, as the current user's application-data folder
    ''' joined with ErrMessage.xml.
    ''' </summary>
    Public TOP_錯誤訊息檔名 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\ErrMessage.xml"

    Public TOP_資料庫伺服器 As String = "", TOP_資料庫名稱 As String = ""
    Public TOP_資料庫LoginName As String = "", TOP_資料庫PassWord As String = ""

    ''' <summary>
    ''' Seconds to add to the local clock; set by Mai_取得啟動秒差 and zero until then.
    ''' </summary>
    Public TOP_啟動秒差 As Long = 0

    Public Function Mai_現在時間() As DateTime
        Return Now.AddSeconds(TOP_啟動秒差)
    End Function

    Public Sub Mai_取得啟動秒差()
        ' CLng rounds the gap between VicFun.SQLGetDate and the local clock to the nearest whole
        ' second (halves to even), e.g. 10:00:05.6 against a local 10:00:00.0 gives 5.6, stored as
        ' 6, so Mai_現在時間 then runs six seconds ahead of Now.
        TOP_啟動秒差 = CLng(VicFun.SQLGetDate().Subtract(Now).TotalSeconds)
    End Sub

End Module


Public Module Rep_A1VB
    '=========================================
    '傳檔模組
    '=========================================

    '===============================================================
    '要使用 T SQL 或 Linq 時 Import
    '---------------------------------------------------------------
    Public Const STR_警告 As String = "警告:"
    Public Const STR_提示 As String = "提示:"

    Public Const STR_查無資料 As String = "查 無 資 料 ..." 'NoData
    Public Const STR_禁止操作 As String = "禁止操作:"

    ''' <summary>
    ''' Custom DateTime format string: two-digit year followed by two-digit month.
    ''' </summary>
    Public Const STR_yyMM As String = "yyMM"

    Public Enum E0_SQLTable
        O1訂單 = 600
        O2訂單明細 = 601
        MS3材料異動 = 732
    End Enum

    ''' <summary>
    ''' Pairs an E_DataAction with two integer indexes, both zero until assigned.
    ''' </summary>
    Friend Class ActionItem
        Public Action As E_DataAction
        Public Index1, Index2 As Integer
    End Class

    Public Sub Dgv_關閉排序(dgv As VDataGridView)
        Dim i As Integer
        With dgv
            For i = 0 To .Columns.Count - 1
                ' NotSortable stops header clicks from reordering the rows.
                .Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    '讓欄位可自動折行 .WrapMode
    '目的讓非null的儲存格都有資料 顯示不同的顏色
    '讀取一次完整資料後, dgv.AutoResizeRows() 計算會很久，未達效益
    '每一行 dgr.Height=30
    Public Sub Dgv_更新自動折行(dgv As VDataGridView, Optional nn最少行高 As Integer = 30)
        With dgv
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            ' Fits each row to its wrapped content before the loop adjusts heights.
            .AutoResizeRows()
            Dim dgr As DataGridViewRow
            For Each dgr In .Rows
                dgr.DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                ' A minimum of zero or less keeps the auto-fitted heights; otherwise short rows
                ' are raised to the minimum and taller ones padded by 6, e.g. with 30 a row fitted
                ' at 22 becomes 30 and one fitted at 40 becomes 46.
                If nn最少行高 > 0 Then
                    If dgr.Height < nn最少行高 Then
                        dgr.Height = nn最少行高
                    Else
                        dgr.Height += 6
                    End If
                End If
            Next
            .Refresh()
        End With
    End Sub

    '有資料換行
    Public Function Data_文字折行串接(ssStr1 As String, ssStr2 As String) As String
        ' Joins the non-empty arguments with a CRLF between them: ("A","B") gives A, CRLF, B; ("",
        ' "B") gives "B"; two null or empty arguments give an empty string.
        Data_文字折行串接 = ""
        If Not String.IsNullOrEmpty(ssStr1) Then
            Data_文字折行串接 = IIf(Data_文字折行串接.Length = 0, ssStr1, Data_文字折行串接 & vbCrLf & ssStr1)
        End If
        If Not String.IsNullOrEmpty(ssStr2) Then
            Data_文字折行串接 = IIf(Data_文字折行串接.Length = 0, ssStr2, Data_文字折行串接 & vbCrLf & ssStr2)
        End If
    End Function

    '現在時間=現在時間+啟動秒差

    Public Function Tak1_欄位值(bs As BindingSource, ps As Integer, fd As String, vDef As Object) As Object
        ' ps = -1 reads the BindingSource's Current item and any other value reads that position;
        ' an empty source, ps past the last item, or a DBNull field returns vDef.
        Tak1_欄位值 = vDef
        If bs.Count > 0 AndAlso ps <= bs.Count - 1 Then
            Dim myRow As DataRow
            If ps = -1 Then
                myRow = vvGetRow(bs.Current)
            Else
                myRow = vvGetRow(bs(ps))
            End If
            If myRow.IsNull(fd) Then
                Tak1_欄位值 = vDef
            Else
                Tak1_欄位值 = myRow(fd)
            End If
        End If
    End Function

    ''' <summary>
    ''' Unwraps a DataRowView to its DataRow; any other item type yields Nothing.
    ''' </summary>
    Private Function vvGetRow(item As Object) As DataRow
        Dim drv As DataRowView = TryCast(item, DataRowView)
        If drv IsNot Nothing Then
            Return drv.Row
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' A Nothing row or a DBNull field returns vDef.
    ''' </summary>
    Public Function Tak1_欄位值(dr As DataRow, fd As String, vDef As Object) As Object
        Tak1_欄位值 = vDef
        If dr IsNot Nothing Then
            If dr.IsNull(fd) Then
                Tak1_欄位值 = vDef
            Else
                Tak1_欄位值 = dr(fd)
            End If
        End If
    End Function
    '=========================================================
    'VDataGridView 目前資料列欄位值
    '    nRowIndex=-1    :未指定 -> CurrentRow
    '      "            :指定筆數
    '    vDef            :無資料時 -> vDef
    '    Dim Str訂單單號 As String = Tak1_欄位值(vdgvM1訂單, -1, "訂單單號", "")
    '=========================================================
    Public Function Tak1_欄位值(dgv As VDataGridView, nRowIndex As Integer, fd As String, vDef As Object) As Object
        ' Only DBNull.Value is swapped for vDef; a cell whose Value is Nothing comes back as
        ' Nothing.
        Tak1_欄位值 = vDef
        If dgv.Rows.Count > 0 AndAlso nRowIndex <= dgv.Rows.Count - 1 Then
            Dim myR1 As DataGridViewRow
            If nRowIndex = -1 Then
                myR1 = dgv.CurrentRow
            Else
                myR1 = dgv.Rows(nRowIndex)
            End If
            If myR1.Cells(fd).Value Is DBNull.Value Then
                Tak1_欄位值 = vDef
            Else
                Tak1_欄位值 = myR1.Cells(fd).Value
            End If
        End If
    End Function
    ''' <summary>
    ''' Same as the name-based overload but selects the cell by column index.
    ''' </summary>
    Public Function Tak1_欄位值(dgv As VDataGridView, nRowIndex As Integer, nColumnIndex As Integer, vDef As Object) As Object
        Tak1_欄位值 = vDef
        If dgv.Rows.Count > 0 AndAlso nRowIndex <= dgv.Rows.Count - 1 Then
            Dim myR1 As DataGridViewRow
            If nRowIndex = -1 Then
                myR1 = dgv.CurrentRow
            Else
                myR1 = dgv.Rows(nRowIndex)
            End If
            If myR1.Cells(nColumnIndex).Value Is DBNull.Value Then
                Tak1_欄位值 = vDef
            Else
                Tak1_欄位值 = myR1.Cells(nColumnIndex).Value
            End If
        End If
    End Function
    Public Function Tak1_欄位值(dr As DataGridViewRow, fd As String, vDef As Object) As Object
        Tak1_欄位值 = vDef
        If dr IsNot Nothing Then
            If dr.Cells(fd).Value Is DBNull.Value Then
                Tak1_欄位值 = vDef
            Else
                Tak1_欄位值 = dr.Cells(fd).Value
            End If
        End If
    End Function
    Public Function Tak1_欄位值(dv As DataView, nRowIndex As Integer, fd As String, vDef As Object) As Object
        Tak1_欄位值 = vDef
        ' Here -1 is not a current-row marker: any negative index returns vDef.
        If dv.Count > 0 AndAlso nRowIndex <= dv.Count - 1 AndAlso nRowIndex > -1 Then
            If dv(nRowIndex)(fd) Is DBNull.Value Then
                Tak1_欄位值 = vDef
            Else
                Tak1_欄位值 = dv(nRowIndex)(fd)
            End If
        End If
    End Function
    ''' <summary>
    ''' Maps Environment.OSVersion to a release name, e.g. Win32NT 6.1 gives "Windows 7"; versions
    ''' the nested Selects do not match, such as NT 5.3 or major 10, fall through to
    ''' My.Computer.Info.OSPlatform.
    ''' </summary>
    Public Function Mai_GetWindowsVersion() As String
        Dim osInfo As OperatingSystem = Environment.OSVersion
        Select Case osInfo.Platform
            Case PlatformID.Win32Windows
                Select Case osInfo.Version.Minor
                    Case 0
                        Return "Windows 95"
                    Case 10
                        If osInfo.Version.Revision.ToString() = "2222A" Then
                            Return "Windows 98 Second Edition"
                        Else
                            Return "Windows 98"
                        End If
                    Case 90
                        Return "Windows Me"
                End Select
            Case PlatformID.Win32NT
                Select Case osInfo.Version.Major
                    Case 3
                        Return "Windows NT 3.51"
                    Case 4
                        Return "Windows NT 4.0"
                    Case 5
                        Select Case osInfo.Version.Minor
                            Case 0
                                Return "Windows 2000"
                            Case 1
                                Return "Windows XP"
                            Case 2
                                Return "Windows Server 2003"
                        End Select
                    Case 6
                        Select Case osInfo.Version.Minor
                            Case 0
                                Return "Windows Vista"
                            Case 1
                                Return "Windows 7"
                            Case 2
                                Return "Windows 8"
                        End Select
                End Select
        End Select
        Return My.Computer.Info.OSPlatform
    End Function

End Module
