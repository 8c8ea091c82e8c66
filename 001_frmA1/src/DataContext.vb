' Adds list-reordering and vendor-seeding helpers to the LINQ to SQL data context. The three
' reorder methods run one algorithm on B1A一般牌價, B2A面積牌價 and B5A裝訂牌價, each limited to one 製程序號: a
' chosen row takes a target row's 順序, the target moves down one, and later rows are renumbered.
' Add廠商紙別 links paper rows of one name to a vendor in BXD紙張成本. Changes are saved with
' SubmitChanges before each method returns.
Imports System.Data.Linq
Imports System.Data.SqlClient
Imports Vic

Partial Public Class DC24製程價目DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Moves row nn新的序號 to just before row nn目前序號 in 順序 order, and both keys must exist among the
    ''' process's rows. Example: keys A to E at 順序 1 to 5, current C, new E gives A1, B2, E3, C4,
    ''' D5.
    ''' </summary>
    Public Sub Exp_插入B1A一般順序(ByVal nn製程序號 As Integer, ByVal nn目前序號 As Integer, ByVal nn新的序號 As Integer)
        Dim aa1 = From r In Me.B1A一般牌價 Where r.製程序號 = nn製程序號 Select r Order By r.順序

        Dim aa = aa1.ToArray
        If aa.Count < 4 Then Exit Sub

        Dim mm_old = (From r In aa Where r.製程序號 = nn製程序號 AndAlso r.一般序號 = nn新的序號).SingleOrDefault
        Dim mm_new = (From r In aa Where r.製程序號 = nn製程序號 AndAlso r.一般序號 = nn目前序號).SingleOrDefault

        Dim n As Integer = 0
        Dim s實際 As Integer = 0
        ' A null 順序 on the current row makes numbering start at 0.
        If mm_new.順序.HasValue = True Then s實際 = mm_new.順序.Value
        Dim z3 = 0
        ' z3 is the current row's index in the sorted array, so rows before it keep their 順序.
        For n = 0 To aa.Count - 1 Step 1
            If aa(n).一般序號 = nn目前序號 Then
                z3 = n
                Exit For
            End If
        Next

        mm_old.順序 = s實際
        s實際 += 1

        mm_new.順序 = s實際

        For n = z3 + 1 To aa.Count - 1 Step 1
            If aa(n).一般序號 = nn新的序號 Then
                ' The moved row already has its number, so it is skipped and the rows after the
                ' current one stay consecutive.
                Continue For
            Else
                s實際 += 1
                aa(n).順序 = s實際
            End If
        Next

        Me.SubmitChanges()

        mm_new = Nothing
        mm_old = Nothing
        aa = Nothing
    End Sub

    ''' <summary>
    ''' Same reordering as Exp_插入B1A一般順序, keyed by 面積序號.
    ''' </summary>
    Public Sub Exp_插入B2A面積順序(ByVal nn製程序號 As Integer, ByVal nn目前序號 As Integer, ByVal nn新的序號 As Integer)
        Dim aa1 = From r In Me.B2A面積牌價 Where r.製程序號 = nn製程序號 Select r Order By r.順序

        Dim aa = aa1.ToArray
        If aa.Count < 4 Then Exit Sub

        Dim mm_old = (From r In aa Where r.製程序號 = nn製程序號 AndAlso r.面積序號 = nn新的序號).SingleOrDefault
        Dim mm_new = (From r In aa Where r.製程序號 = nn製程序號 AndAlso r.面積序號 = nn目前序號).SingleOrDefault

        Dim n As Integer = 0
        Dim s實際 As Integer = 0
        If mm_new.順序.HasValue = True Then s實際 = mm_new.順序.Value
        Dim z3 = 0
        For n = 0 To aa.Count - 1 Step 1
            If aa(n).面積序號 = nn目前序號 Then
                z3 = n
                Exit For
            End If
        Next

        mm_old.順序 = s實際
        s實際 += 1

        mm_new.順序 = s實際

        For n = z3 + 1 To aa.Count - 1 Step 1
            If aa(n).面積序號 = nn新的序號 Then
                Continue For
            Else
                s實際 += 1
                aa(n).順序 = s實際
            End If
        Next

        Me.SubmitChanges()

        mm_new = Nothing
        mm_old = Nothing
        aa = Nothing
    End Sub

    ''' <summary>
    ''' Same reordering as Exp_插入B1A一般順序, keyed by 裝訂序號.
    ''' </summary>
    Public Sub Exp_插入B5A裝訂順序(ByVal nn製程序號 As Integer, ByVal nn目前序號 As Integer, ByVal nn新的序號 As Integer)
        Dim aa1 = From r In Me.B5A裝訂牌價 Where r.製程序號 = nn製程序號 Select r Order By r.順序

        Dim aa = aa1.ToArray
        If aa.Count < 4 Then Exit Sub

        Dim mm_old = (From r In aa Where r.製程序號 = nn製程序號 AndAlso r.裝訂序號 = nn新的序號).SingleOrDefault
        Dim mm_new = (From r In aa Where r.製程序號 = nn製程序號 AndAlso r.裝訂序號 = nn目前序號).SingleOrDefault

        Dim n As Integer = 0
        Dim s實際 As Integer = 0
        If mm_new.順序.HasValue = True Then s實際 = mm_new.順序.Value
        Dim z3 = 0
        For n = 0 To aa.Count - 1 Step 1
            If aa(n).裝訂序號 = nn目前序號 Then
                z3 = n
                Exit For
            End If
        Next

        mm_old.順序 = s實際
        s實際 += 1

        mm_new.順序 = s實際

        For n = z3 + 1 To aa.Count - 1 Step 1
            If aa(n).裝訂序號 = nn新的序號 Then
                Continue For
            Else
                s實際 += 1
                aa(n).順序 = s實際
            End If
        Next

        Me.SubmitChanges()

        mm_new = Nothing
        mm_old = Nothing
        aa = Nothing
    End Sub

    ''' <summary>
    ''' For each 紙張序號 named ss紙別名稱 under the process that the vendor lacks, inserts a cost row at
    ''' discount 100, dated with the date part of Mai_現在時間.
    ''' </summary>
    Public Sub Add廠商紙別(ByVal nn製程序號 As Integer, ByVal ss廠商代號 As String, ByVal ss紙別名稱 As String)
        Dim aa1 = From r In Me.B3A紙張牌價 Where r.製程序號 = nn製程序號 AndAlso r.紙別名稱 = ss紙別名稱 Select r.紙張序號
        Dim aa = aa1.ToArray
        If aa.Count = 0 Then Exit Sub

        Dim b1 = From r In Me.BXD紙張成本 Where r.廠商代號 = ss廠商代號 Select r.紙張序號
        ' Ids the vendor already has are read once, and the membership test checks only this
        ' snapshot.
        Dim b = b1.ToArray


        For n As Integer = 0 To aa.Count - 1 Step 1
            If b.Contains(aa(n)) = False Then
                Dim mm As New DC24.BXD紙張成本
                mm.折扣比 = 100
                mm.紙張序號 = aa(n)
                mm.異動日期 = Mai_現在時間.Date
                mm.廠商代號 = ss廠商代號
                Me.BXD紙張成本.InsertOnSubmit(mm)
                ' Each insert is committed on its own, so if a later insert fails, the earlier
                ' ones stay saved.
                Me.SubmitChanges()
            End If
        Next
    End Sub
End Class
