' Writes and reads a change log for records of other tables, each entry keyed by a table number
' plus either a string or an integer primary key. All four public writers go through one private
' routine, which either overwrites the newest matching modify entry or inserts a new one, then
' stamps time, computer, user and memo and submits at once. Readers query two views, one per key
' type, filtering on the action code 0, 1 or 2. Mod_異動紀錄 moves existing entries to a new string
' key when a record's key changes.
Imports System.Linq
Imports System
Imports VB = Microsoft.VisualBasic

Partial Public Class DC221加入異動紀錄DataContext

  ''' <summary>
  ''' Re-keys every log entry of the table from the old string key to the new one and swaps the old
  ''' key for the new inside each memo. For example, memo "A01 改價" with old "A01" and new "B7"
  ''' becomes "B7 改價", then is cut to 30 characters. Each row is submitted on its own, so an error
  ''' part-way leaves earlier rows changed. The result is True or an exception, never False.
  ''' </summary>
  Function Mod_異動紀錄(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal ssValueOld As String, ByVal ssValueNew As String) As Boolean
    Dim ssFix$ = ""
    Dim myBo As Boolean = False
    Dim tableName% = table
    Try
      ' ToArray fetches all matching rows once, before any of them is edited and submitted.
      For Each r As DC221.異動紀錄 In (From rec In Me.異動紀錄 Where rec.資料表 = tableName AndAlso rec.PkeyChar = ssValueOld Select rec).ToArray
        ' A null memo is treated as empty, so Replace does not fail.
        ssFix = Microsoft.VisualBasic.Left(Vic.VFunction.IsNull(r.備註, "").Replace(ssValueOld, ssValueNew), 30)
        r.PkeyChar = ssValueNew
        r.備註 = ssFix
        Me.SubmitChanges()
      Next
      myBo = True
    Catch ex As Exception
      Throw ex
    End Try
    Return myBo
  End Function

  ' The change-log writers Lib_異動_鎖定 calls. Add_異動紀錄 keeps one 修改 row per record, which the
  ' latest change overwrites (the single-row history dialog shows it); Add_異動紀錄_連續 appends a
  ' row for every change (the 多筆 dialog lists them). 新增 and 刪除 always append. 動作 is the
  ' E_DataAction value (0 新增, 1 修改, 2 刪除), as the Get_異動_* readers expect.
  Function Add_異動紀錄(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String, ByVal eeAction As E_DataAction, Optional ByVal memo As String = "") As Boolean
    Return Add_異動紀錄_寫入(table, pkValue, Nothing, eeAction, memo, False)
  End Function
  Function Add_異動紀錄(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer, ByVal eeAction As E_DataAction, Optional ByVal memo As String = "") As Boolean
    Return Add_異動紀錄_寫入(table, Nothing, pkValue, eeAction, memo, False)
  End Function
  Function Add_異動紀錄_連續(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String, ByVal eeAction As E_DataAction, Optional ByVal memo As String = "") As Boolean
    Return Add_異動紀錄_寫入(table, pkValue, Nothing, eeAction, memo, True)
  End Function
  Function Add_異動紀錄_連續(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer, ByVal eeAction As E_DataAction, Optional ByVal memo As String = "") As Boolean
    Return Add_異動紀錄_寫入(table, Nothing, pkValue, eeAction, memo, True)
  End Function

  ''' <summary>
  ''' Exactly one of ssKey and nnKey carries the key. The other stays Nothing and is stored that way
  ''' in its column.
  ''' </summary>
  Private Function Add_異動紀錄_寫入(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal ssKey As String, ByVal nnKey As Integer?, ByVal eeAction As E_DataAction, ByVal memo As String, ByVal bb連續 As Boolean) As Boolean
    Dim tableName As Integer = table
    Dim nn動作 As Byte = CByte(eeAction)
    Dim r As DC221.異動紀錄 = Nothing
    ' An existing row is reused only for a modify action on a non-continuous call. Create, delete
    ' and 連續 calls always insert.
    If Not bb連續 AndAlso eeAction = E_DataAction.修改 Then
      Dim q = From rec In Me.異動紀錄 Where rec.資料表 = tableName AndAlso rec.動作 = nn動作
      ' nnKey.HasValue picks the key column. The Integer overloads pass a value, and the String
      ' overloads pass Nothing.
      If nnKey.HasValue Then
        q = q.Where(Function(rec) rec.PKeyInt = nnKey.Value)
      Else
        q = q.Where(Function(rec) rec.PkeyChar = ssKey)
      End If
      ' If earlier continuous calls left several modify rows, the one with the highest 序 is the
      ' one overwritten.
      r = q.OrderByDescending(Function(rec) rec.序).FirstOrDefault
    End If
    If r Is Nothing Then
      r = New DC221.異動紀錄
      r.資料表 = tableName
      r.動作 = nn動作
      r.PkeyChar = ssKey
      r.PKeyInt = nnKey
      Me.異動紀錄.InsertOnSubmit(r)
    End If
    r.時間 = Mai_現在時間
    ' With no current user, the 使用者 of a reused row keeps its previous value.
    If TOP_使用者C IsNot Nothing Then r.使用者 = TOP_使用者C.人事序號
    r.電腦 = My.Computer.Name
    ' A memo of Nothing is stored as empty text, and anything longer than 30 characters is cut.
    r.備註 = VB.Left(If(memo, ""), 30)
    Me.SubmitChanges()
    ' Failures surface as exceptions from SubmitChanges, so callers only ever see True.
    Return True
  End Function

  Function Get_異動_建檔(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As DC221.V異動ByChar
    Dim tableName As Integer = table
    Dim ls_key As String = pkValue
    ' No ordering is applied, so if several create entries exist, which one is returned is not
    ' fixed.
    Dim result As DC221.V異動ByChar = Me.V異動ByChar.FirstOrDefault(Function(r) r.資料表 = tableName AndAlso r.PkeyChar = ls_key AndAlso r.動作 = 0)
    If result Is Nothing Then
      Return Nothing
    End If
    Return result
  End Function
  Function Get_異動_建檔(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer) As DC221.V異動ByInt
    Dim tableName As Integer = table
    Dim ls_key As Integer = pkValue
    Dim result As DC221.V異動ByInt = Me.V異動ByInt.FirstOrDefault(Function(r) r.資料表 = tableName AndAlso
                                                                                  r.PkeyInt = ls_key AndAlso
                                                                                  r.動作 = 0)
    If result Is Nothing Then
      Return Nothing
    End If
    Return result
  End Function
  ''' <summary>
  ''' Takes the first of the newest-first list, or Nothing when the record has no modify entries.
  ''' </summary>
  Function Get_異動_修改(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As DC221.V異動ByChar
    Dim R As List(Of DC221.V異動ByChar) = Get_異動_修改C_List(table, pkValue)
    If R.Count > 0 Then Return R(0)
    Return Nothing
  End Function

  Function Get_異動_修改(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer) As DC221.V異動ByInt
    Dim R As List(Of DC221.V異動ByInt) = Get_異動_修改I_List(table, pkValue)
    If R.Count > 0 Then Return R(0)
    Return Nothing
  End Function
  Function Get_異動_刪除(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As DC221.V異動ByChar
    Dim R As List(Of DC221.V異動ByChar) = Get_異動_刪除C_List(table, pkValue)
    If R.Count > 0 Then Return R(0)
    Return Nothing
  End Function

  Function Get_異動_刪除(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer) As DC221.V異動ByInt
    Dim R As List(Of DC221.V異動ByInt) = Get_異動_刪除I_List(table, pkValue)
    If R.Count > 0 Then Return R(0)
    Return Nothing
  End Function

  Function Get_異動_修改C_List(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As List(Of DC221.V異動ByChar)
    Dim tableName As Integer = table
    Dim ls_key As String = pkValue
    ' Sorted by 時間, not by 序 as the writer uses, so entries with equal times come back in no fixed
    ' order.
    Dim query = From r In Me.V異動ByChar Where r.資料表 = tableName AndAlso r.PkeyChar = ls_key AndAlso r.動作 = 1 Order By r.時間 Descending Select r
    Return query.ToList
  End Function
  Function Get_異動_修改I_List(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer) As List(Of DC221.V異動ByInt)
    Dim tableName As Integer = table
    Dim ls_key As Integer = pkValue
    Dim query = From r In Me.V異動ByInt Where r.資料表 = tableName AndAlso
                             r.PkeyInt = ls_key AndAlso
                             r.動作 = 1 Order By r.時間 Descending Select r
    Return query.ToList
  End Function
  Function Get_異動_刪除C_List(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As List(Of DC221.V異動ByChar)
    Dim tableName As Integer = table
    Dim ls_key As String = pkValue
    ' Same shape as the modify list, with action code 2. An empty list means no delete was logged
    ' for this key.
    Dim query = From r In Me.V異動ByChar Where r.資料表 = tableName AndAlso r.PkeyChar = ls_key AndAlso r.動作 = 2 Order By r.時間 Descending Select r
    Return query.ToList
  End Function
  Function Get_異動_刪除I_List(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As Integer) As List(Of DC221.V異動ByInt)
    Dim tableName As Integer = table
    Dim ls_key As Integer = pkValue
    Dim query = From r In Me.V異動ByInt Where r.資料表 = tableName AndAlso
                             r.PkeyInt = ls_key AndAlso
                             r.動作 = 2 Order By r.時間 Descending Select r
    Return query.ToList
  End Function
End Class
