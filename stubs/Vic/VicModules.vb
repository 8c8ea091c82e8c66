' Stand-in for the maker's library (Vic): modules VFunction, Func and Mai_Module, written from
' their callers in this repository.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace Vic
    ''' <summary>Session-wide connection strings and helper functions.</summary>
    Public Module VFunction
        ''' <summary>Main database connection string (set after connecting, read by every DataContext).</summary>
        Public Property ConnString As String = ""
        Public Property ConnString_發票 As String = ""
        Public Property ConnString_薪資 As String = ""
        Public Property ConnString_圖庫 As String = ""
        Public Property Other資料庫_圖庫 As String = ""
        ''' <summary>The main connection string as a builder (system tables live in the main database).</summary>
        Public ReadOnly Property CS_Sys As SqlConnectionStringBuilder
            Get
                Return New SqlConnectionStringBuilder(ConnString)
            End Get
        End Property
        ''' <summary>Label put in front of every form title.</summary>
        Public Property Conn標示頂標名稱 As String = ""

        ''' <summary>Nothing or DBNull gives the default, anything else the value converted to T.</summary>
        Public Function IsNull(Of T)(ByVal value As Object, ByVal [default] As T) As T
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return [default]
            If TypeOf value Is T Then Return DirectCast(value, T)
            Return CType(Convert.ChangeType(value, GetType(T)), T)
        End Function
        <Extension()>
        Public Function IsNull(ByVal value As String, ByVal [default] As String) As String
            If value Is Nothing Then Return [default]
            Return value
        End Function
        <Extension()>
        Public Function IsNull(ByVal value As Integer, ByVal [default] As Integer) As Integer
            Return value
        End Function
        <Extension()>
        Public Function IsNull(ByVal value As Integer?, ByVal [default] As Integer) As Integer
            If value.HasValue Then Return value.Value
            Return [default]
        End Function

        ''' <summary>Rounds to the given number of decimals: half away from zero, always up or always down.</summary>
        Public Function RoundTo(ByVal value As Decimal, ByVal digits As E0_截取位數, ByVal mode As E0_進位取捨) As Decimal
            Dim n As Integer = CInt(digits)
            Dim f As Decimal = CDec(Math.Pow(10, n))
            Select Case mode
                Case E0_進位取捨.無條件進位
                    Return If(value >= 0, Math.Ceiling(value * f), Math.Floor(value * f)) / f
                Case E0_進位取捨.無條件捨
                    Return If(value >= 0, Math.Floor(value * f), Math.Ceiling(value * f)) / f
                Case Else
                    Return Math.Round(value, n, MidpointRounding.AwayFromZero)
            End Select
        End Function

        ''' <summary>value / divisor rounded to |digits| decimals; zeroValue when divisor is 0.</summary>
        Public Function Slash(ByVal value As Decimal, ByVal divisor As Decimal, ByVal digits As Integer, ByVal zeroValue As Decimal) As Decimal
            If divisor = 0 Then Return zeroValue
            Return Math.Round(value / divisor, Math.Abs(digits), MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>The DataBoundItem of a grid row as T.</summary>
        Public Function vGetRowItem(Of T)(ByVal dgv As DataGridView, ByVal rowIndex As Integer) As T
            If rowIndex < 0 OrElse rowIndex >= dgv.Rows.Count Then Return Nothing
            Dim item As Object = dgv.Rows(rowIndex).DataBoundItem
            If TypeOf item Is T Then Return DirectCast(item, T)
            Return Nothing
        End Function

        ''' <summary>Short date "MM/dd (ddd)"; "" for Nothing.</summary>
        Public Function vDateTo_MMdd_ddd(ByVal d As Date?) As String
            If Not d.HasValue Then Return ""
            Return d.Value.ToString("MM/dd (ddd)", Globalization.CultureInfo.GetCultureInfo("zh-TW"))
        End Function

        ''' <summary>A LINQ result as a DataTable with one column per public property.</summary>
        <Extension()>
        Public Function ToDataTable(Of T)(ByVal source As IEnumerable(Of T)) As DataTable
            Dim dt As New DataTable(GetType(T).Name)
            Dim props = GetType(T).GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(p) p.CanRead AndAlso p.GetIndexParameters().Length = 0).ToArray()
            For Each p In props
                Dim pt As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                dt.Columns.Add(p.Name, pt)
            Next
            For Each item In source
                Dim row = dt.NewRow()
                For Each p In props
                    row(p.Name) = If(p.GetValue(item, Nothing), CObj(DBNull.Value))
                Next
                dt.Rows.Add(row)
            Next
            Return dt
        End Function

        ''' <summary>Commits the pending edit of the BindingSource.</summary>
        Public Sub vEndEdit(ByVal bs As BindingSource)
            If bs Is Nothing Then Return
            bs.EndEdit()
        End Sub

        ''' <summary>The database server's time (SELECT GETDATE()) through ConnString.</summary>
        Public Function SQLGetDate() As Date
            Using cn As New SqlConnection(ConnString)
                Using cmd As New SqlCommand("SELECT GETDATE()", cn)
                    cn.Open()
                    Return CDate(cmd.ExecuteScalar())
                End Using
            End Using
        End Function

        ''' <summary>Normalises a 台寸 size text "W x H": each number gets one decimal (e.g. "25 x 35.5" → "25.0 x 35.5").</summary>
        Public Function vText台寸補點0(ByVal size As String, ByVal flag As Boolean) As String
            If String.IsNullOrEmpty(size) Then Return ""
            Dim parts = MathV.VSize.SplitParts(size)
            If parts.Length = 0 Then Return size
            Dim outp As New List(Of String)
            For Each p In parts
                Dim d As Decimal
                If Decimal.TryParse(p, d) Then
                    outp.Add(If(flag OrElse d <> Math.Truncate(d), d.ToString("0.0###"), d.ToString("0")))
                Else
                    outp.Add(p)
                End If
            Next
            Return String.Join(" x ", outp)
        End Function

        ''' <summary>A size text without its unit words (mm, cm, 吋, 台寸, 公分, 公厘, 才, ").</summary>
        Public Function vText尺寸移除單位(ByVal size As String) As String
            If size Is Nothing Then Return ""
            Dim s As String = size
            For Each u In New String() {"公厘", "公分", "台寸", "英吋", "吋", "才", "mm", "MM", "cm", "CM", """", "inch"}
                s = s.Replace(u, "")
            Next
            Return s.Trim()
        End Function
    End Module

    ''' <summary>UI and enum helpers.</summary>
    Public Module Func
        ''' <summary>Opens a file or folder with its associated program; False on failure.</summary>
        Public Function StartOpen(ByVal path As String) As Boolean
            Try
                Process.Start(path)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub vSetFormat(ByVal col As DataGridViewColumn, ByVal format As E_FormatString)
            Select Case format
                Case E_FormatString.數量
                    vSetFormat(col, "#,##0", DataGridViewContentAlignment.MiddleRight)
                Case E_FormatString.金額
                    vSetFormat(col, "#,##0.##", DataGridViewContentAlignment.MiddleRight)
                Case E_FormatString.Price0_數字
                    vSetFormat(col, "0.####", DataGridViewContentAlignment.MiddleRight)
                Case E_FormatString.日期時間時秒
                    vSetFormat(col, "yyyy/MM/dd HH:mm:ss", DataGridViewContentAlignment.MiddleLeft)
                Case E_FormatString.YYYYMMDDHHMM000
                    vSetFormat(col, "yyyy/MM/dd HH:mm", DataGridViewContentAlignment.MiddleLeft)
            End Select
        End Sub
        Public Sub vSetFormat(ByVal col As DataGridViewColumn, ByVal format As String, ByVal align As DataGridViewContentAlignment)
            col.DefaultCellStyle.Format = format
            If align <> DataGridViewContentAlignment.NotSet Then col.DefaultCellStyle.Alignment = align
        End Sub
        ''' <summary>Shows the enum member name for the stored number.</summary>
        Public Sub vSetFormat(ByVal col As DataGridViewColumn, ByVal enumType As Type)
            col.DefaultCellStyle.FormatProvider = New EnumFormatter(enumType)
            col.DefaultCellStyle.Format = "E"
        End Sub

        Private Class EnumFormatter
            Implements IFormatProvider, ICustomFormatter
            Private ReadOnly m_type As Type
            Public Sub New(ByVal t As Type)
                m_type = t
            End Sub
            Public Function GetFormat(ByVal formatType As Type) As Object Implements IFormatProvider.GetFormat
                If formatType Is GetType(ICustomFormatter) Then Return Me
                Return Nothing
            End Function
            Public Function Format(ByVal fmt As String, ByVal arg As Object, ByVal formatProvider As IFormatProvider) As String Implements ICustomFormatter.Format
                If arg Is Nothing OrElse TypeOf arg Is DBNull Then Return ""
                Try
                    Return [Enum].ToObject(m_type, arg).ToString()
                Catch ex As ArgumentException
                    Return arg.ToString()
                End Try
            End Function
        End Class

        ''' <summary>Fills a ComboBox / VicCombo with the names of the enum's members.</summary>
        Public Sub AddEnumToItem(ByVal cbo As Object, ByVal enumType As Type)
            Dim items As ComboBox.ObjectCollection = cbo.Items
            items.Clear()
            Dim names As New List(Of String)
            For Each ev In [Enum].GetValues(enumType)
                Dim n = [Enum].GetName(enumType, ev)
                If Not names.Contains(n) Then names.Add(n)
            Next
            items.AddRange(names.ToArray())
        End Sub

        ''' <summary>Number, byte or member name → enum member.</summary>
        Public Function EnumParse(Of T)(ByVal value As Object) As T
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            If TypeOf value Is T Then Return DirectCast(value, T)
            If TypeOf value Is String Then
                Dim s = CStr(value).Trim()
                If s = "" Then Return Nothing
                Return DirectCast([Enum].Parse(GetType(T), s), T)
            End If
            Return DirectCast([Enum].ToObject(GetType(T), value), T)
        End Function
    End Module

    ''' <summary>Session globals.</summary>
    Public Module Mai_Module
        ''' <summary>One-letter product/site code.</summary>
        Public Property Mai_軟體識別 As String = ""
        Public Property Mai_操作姓名 As String = ""
        ''' <summary>Running instances of this program (set at start).</summary>
        Public Property Mai_啟動次數 As Integer = 1
        Private m_秒差 As Long?
        ''' <summary>
        ''' Seconds server time − local time. Read once from the server (SQLGetDate) the first time
        ''' it is needed after ConnString is set; 0 when the server cannot be reached then.
        ''' </summary>
        Public Property Mai_啟動秒差 As Long
            Get
                If Not m_秒差.HasValue AndAlso Not String.IsNullOrEmpty(VFunction.ConnString) Then
                    Try
                        m_秒差 = CLng(VFunction.SQLGetDate().Subtract(Now).TotalSeconds)
                    Catch ex As Exception
                        m_秒差 = 0
                    End Try
                End If
                Return m_秒差.GetValueOrDefault()
            End Get
            Set(ByVal value As Long)
                m_秒差 = value
            End Set
        End Property
        ''' <summary>Now, corrected to the server's clock.</summary>
        Public Function Mai_現在時間() As Date
            Return Now.AddSeconds(Mai_啟動秒差)
        End Function
    End Module
End Namespace
