Imports System.Linq
Imports System
Imports VB = Microsoft.VisualBasic

Partial Public Class DC221加入異動紀錄DataContext

  Function Mod_異動紀錄(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal ssValueOld As String, ByVal ssValueNew As String) As Boolean
    Dim ssFix$ = ""
    Dim myBo As Boolean = False
    ' The enum is compared against 資料表 by its integer value.
    Dim tableName% = table
    Try
      ' ToArray loads every matching row first, so changing PkeyChar inside the loop cannot
      ' disturb the query being iterated.
      For Each r As DC221.異動紀錄 In (From rec In Me.異動紀錄 Where rec.資料表 = tableName AndAlso rec.PkeyChar = ssValueOld Select rec).ToArray
        ' A null note counts as empty; after the old key is replaced the note is cut to 30
        ' characters, so a longer new key can lose the note's tail.
        ssFix = Microsoft.VisualBasic.Left(Vic.VFunction.IsNull(r.備註, "").Replace(ssValueOld, ssValueNew), 30)
        r.PkeyChar = ssValueNew
        r.備註 = ssFix
        ' Each row is committed on its own; if a later row fails, rows already saved keep the new
        ' key.
        Me.SubmitChanges()
      Next
      ' True even when no row matched; failures reach the caller as exceptions, never as False.
      myBo = True
    Catch ex As Exception
      Throw ex
    End Try
    Return myBo
  End Function

  Function Get_異動_建檔(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As DC221.V異動ByChar
    Dim tableName As Integer = table
    Dim ls_key As String = pkValue
    ' No ordering here, so with several action-0 rows, which one comes back is up to the database.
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
  Function Get_異動_修改(ByVal table As Lib_異動_鎖定.E0_SQLTable, ByVal pkValue As String) As DC221.V異動ByChar
    Dim R As List(Of DC221.V異動ByChar) = Get_異動_修改C_List(table, pkValue)
    ' The list is sorted newest first, so R(0) is the latest change; Nothing when there is none.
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
    ' Rows with equal 時間 have no defined order among themselves.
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
