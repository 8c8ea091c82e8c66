' Extends the partial employee record class with computed display properties that are marked
' bindable and set to trigger a designer repaint when changed. The properties are a selection flag
' and a Code128 barcode built from the record's 序 offset by 80000000. Paid-leave days and a
' seniority string come from the hire date compared with Mai_現在時間. Department text and permission
' level and description are looked up by the record's 序 and 權限 codes.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.OleDb
Imports Pridania
Imports Pridania.VFunction

Namespace DC14
Partial Public Class X01人事資料
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public Property 選 As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for 選; a new instance starts unchecked.
    ''' </summary>
    Dim m_check As Boolean = False
    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)>
    Public ReadOnly Property Code128 As String
        Get
            Dim fontFunc = New FontEncoder
            ' The offset makes the barcode text eight digits for small sequence numbers, e.g. 序 =
            ' 123 gives "80000123" before encoding.
            Return fontFunc.Code128((80000000L + 序).ToString, 0, False)
        End Get
    End Property
    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)>
    Public ReadOnly Property Code128數字 As String
        Get
            Return (80000000L + 序).ToString
        End Get
    End Property
    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)>
    Public ReadOnly Property 特休日 As Integer

        Get
            Dim result As Integer = 0
            Dim xDay As Decimal = 0
            Dim dN As Date = Mai_現在時間.Date
            ' Under 182 days of service xDay stays 0, so every tier test below fails and the
            ' result is 0.
            If dN.Date.Subtract(_到職日期).TotalDays > 182 Then
                Dim T = dN.Subtract(_到職日期)
                ' Years are counted as 365-day units with a fractional part, e.g. 800 days gives
                ' about 2.19 and so 10 days.
                xDay = CType(T.TotalDays / 365, Decimal)
            End If
            result = 0
            ' Comparisons are strict, so exactly 1.0 years still yields 3. Service from just over
            ' 5 through 10 years stays at 15, then adds one day per year, capped at 30 past 24
            ' years.
            If xDay > 24 Then
                result = 30
            ElseIf xDay > 23 Then
                result = 29
            ElseIf xDay > 22 Then
                result = 28
            ElseIf xDay > 21 Then
                result = 27
            ElseIf xDay > 20 Then
                result = 26
            ElseIf xDay > 19 Then
                result = 25
            ElseIf xDay > 18 Then
                result = 24
            ElseIf xDay > 17 Then
                result = 23
            ElseIf xDay > 16 Then
                result = 22
            ElseIf xDay > 15 Then
                result = 21
            ElseIf xDay > 14 Then
                result = 20
            ElseIf xDay > 13 Then
                result = 19
            ElseIf xDay > 12 Then
                result = 18
            ElseIf xDay > 11 Then
                result = 17
            ElseIf xDay > 10 Then
                result = 16
            ElseIf xDay > 5 Then
                result = 15
            ElseIf xDay > 3 Then
                result = 14
            ElseIf xDay > 2 Then
                result = 10
            ElseIf xDay > 1 Then
                result = 7
            ElseIf xDay > 0.5 Then
                result = 3
            End If
            Return result
        End Get
    End Property
    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)>
    Public ReadOnly Property 年資S As String
        Get
            Dim dx As Long
            ' DateDiff counts month boundaries crossed, minus one. For example, hiring in the
            ' first month and reading in the third month of the next year gives 14 - 1 = 13, shown
            ' as "1年1個月". Less than a month gives -1, which yields an empty string.
            dx = DateDiff(DateInterval.Month, 到職日期.Date, Mai_現在時間.Date) - 1
            Dim ms As Integer = dx Mod 12
            dx = dx \ 12
            Dim st As String = ""
            If dx > 0 Then
                st = String.Format("{0}年", dx)
            End If
            If ms > 0 Then
                st = st & String.Format("{0}個月", ms)
            End If
            Return st
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)>
    Public ReadOnly Property 部門S As String
        Get
            Return TOP_DC常駐.Take_員工_部門S(序)
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)>
    Public Property 資料權限E As E1_資料權限
        Get
            Return 資料權限
        End Get
        Set(ByVal value As E1_資料權限)
            資料權限 = value
        End Set
    End Property

    Public ReadOnly Property 權限等級S() As String
        Get
            ' The Static context is created once per instance and reused by later reads of this
            ' property.
            Static dc As New DC14員工資料DataContext(ConnString)
            Dim Result As String = ""
            Dim 序 As Integer = Me.權限
            If 序 > 0 Then
                ' SingleOrDefault raises an exception if more than one 權限等級 row shares this code.
                Dim t = (From a In dc.權限等級 Where a.代號 = 序).SingleOrDefault
                If t IsNot Nothing Then
                    Result = t.等級
                End If
            End If
            Return Result
        End Get
    End Property

    Public ReadOnly Property 權限描述S() As String
        Get
            ' This repeats the lookup in 權限等級S with a separate Static context, returning 描述
            ' instead of 等級.
            Static dc As New DC14員工資料DataContext(ConnString)
            Dim Result As String = ""
            Dim 序 As Integer = Me.權限
            If 序 > 0 Then
                Dim t = (From a In dc.權限等級 Where a.代號 = 序).SingleOrDefault
                If t IsNot Nothing Then
                    Result = t.描述
                End If
            End If
            Return Result
        End Get
    End Property
End Class
End Namespace
