' Stand-in for the maker's library (Vic.DataV, Vic.MathV): connection-string builder, date filter
' and paper-size value, written from their callers in this repository.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Vic.DataV
    ''' <summary>SQL Server connection-string builder (code in Pridania.DataV.VConnStringBuilder).</summary>
    Public Class VConnStringBuilder
        Inherits Global.Pridania.DataV.VConnStringBuilder
        Public Shadows Property ConnectionMode As E_登入驗證模式
            Get
                Return CType(MyBase.ConnectionMode, E_登入驗證模式)
            End Get
            Set(ByVal value As E_登入驗證模式)
                MyBase.ConnectionMode = CType(value, Global.Pridania.DataV.E_登入驗證模式)
            End Set
        End Property
    End Class

    ''' <summary>Date-range filter on a yyyyMMdd text column.</summary>
    Public Class DataFilter
        Public Property ColumnName As String = "日期"
        Public Property StartDate As Date = Today
        Public Property EndDate As Date = Today
        ''' <summary>e.g. "( 日期 &gt;= '20140102' ) AND ( 日期 &lt;= '20140128' )"</summary>
        Public Function GetResult() As String
            Return String.Format("( {0} >= '{1:yyyyMMdd}' ) AND ( {0} <= '{2:yyyyMMdd}' )", ColumnName, StartDate, EndDate)
        End Function
    End Class
End Namespace

Namespace Pridania.DataV
    ''' <summary>
    ''' SQL Server connection string from server, database, login mode and password. The code lives
    ''' here under the library's older name; Vic.DataV.VConnStringBuilder is the same builder (a
    ''' caller hands a Vic builder to a method typed with this one).
    ''' </summary>
    Public Class VConnStringBuilder
        ''' <summary>Catalog name meaning "not configured yet".</summary>
        Public ReadOnly Property DefaultDataSource As String
            Get
                Return "master"
            End Get
        End Property
        ''' <summary>server[\instance][,port]</summary>
        Public Property DataSource As String = ""
        Public Property InitialCatalog As String = "master"
        Public Property ConnectionMode As E_登入驗證模式 = E_登入驗證模式.SQL
        Public Property UserID As String = "sa"
        Public Property Password As String = ""
        Public Property ConnectTimeout As Integer = 15

        Public ReadOnly Property ConnectionString As String
            Get
                Dim b As New SqlConnectionStringBuilder()
                b.DataSource = If(DataSource, "")
                b.InitialCatalog = If(InitialCatalog, "")
                If ConnectionMode = E_登入驗證模式.WIN Then
                    b.IntegratedSecurity = True
                Else
                    b.IntegratedSecurity = False
                    b.UserID = If(String.IsNullOrEmpty(UserID), "sa", UserID)
                    b.Password = If(Password, "")
                End If
                b.ConnectTimeout = ConnectTimeout
                Return b.ConnectionString
            End Get
        End Property

        ''' <summary>Opens and closes a connection; False when it cannot be opened.</summary>
        Public Function TestConnection() As Boolean
            Try
                Using cn As New SqlConnection(ConnectionString)
                    cn.Open()
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Overrides Function ToString() As String
            Return ConnectionString
        End Function
    End Class

End Namespace

Namespace Vic.MathV
    ''' <summary>A two-dimension size ("31 x 43") with its length unit.</summary>
    Public Structure VSize
        Private m_v1 As Decimal
        Private m_v2 As Decimal
        Private m_unit As LengthUnitType

        Public Sub New(ByVal v1 As Decimal, ByVal v2 As Decimal, ByVal unit As LengthUnitType)
            m_v1 = v1 : m_v2 = v2 : m_unit = unit
        End Sub

        Public ReadOnly Property Value1 As Decimal
            Get
                Return m_v1
            End Get
        End Property
        Public ReadOnly Property Value2 As Decimal
            Get
                Return m_v2
            End Get
        End Property
        Public ReadOnly Property LengthUnit As LengthUnitType
            Get
                Return m_unit
            End Get
        End Property
        ''' <summary>Value1 × Value2 in LengthUnit².</summary>
        Public ReadOnly Property AreaValue As Decimal
            Get
                Return m_v1 * m_v2
            End Get
        End Property
        ''' <summary>Area in 平方台尺 (1 台尺 = 10 台寸 = 30.303 cm).</summary>
        Public ReadOnly Property Area平方台尺 As Decimal
            Get
                Dim c = ConvertTo(LengthUnitType.台寸)
                Return c.AreaValue / 100D
            End Get
        End Property
        ''' <summary>Area in thousands of square inches.</summary>
        Public ReadOnly Property Area仟平方英吋 As Decimal
            Get
                Return ConvertTo(LengthUnitType.吋).AreaValue / 1000D
            End Get
        End Property

        ''' <summary>Millimetres per unit.</summary>
        Private Shared Function MmPer(ByVal unit As LengthUnitType) As Decimal
            Select Case unit
                Case LengthUnitType.公厘 : Return 1D
                Case LengthUnitType.公分, LengthUnitType.才 : Return 10D
                Case LengthUnitType.台寸 : Return 1000D / 33D
                Case Else : Return 25.4D
            End Select
        End Function

        Public Function ConvertTo(ByVal unit As LengthUnitType) As VSize
            If unit = LengthUnitType.zFit Then unit = LengthUnitType.吋
            Dim f As Decimal = MmPer(m_unit) / MmPer(unit)
            Return New VSize(Math.Round(m_v1 * f, 4), Math.Round(m_v2 * f, 4), unit)
        End Function

        ''' <summary>Numbers of a size text split on x / X / * / ×.</summary>
        Friend Shared Function SplitParts(ByVal text As String) As String()
            Return Regex.Split(text.Trim(), "\s*[xX\*×＊Ｘｘ]\s*").Where(Function(s) s.Trim() <> "").Select(Function(s) s.Trim()).ToArray()
        End Function

        ''' <summary>"31 x 43", "310x430mm", "25.5 X 35 台寸" … ; zFit takes the unit from the text (inches when none).</summary>
        Public Shared Function Parse(ByVal text As String, Optional ByVal unit As LengthUnitType = LengthUnitType.zFit) As VSize
            If String.IsNullOrEmpty(text) Then Return New VSize(0, 0, If(unit = LengthUnitType.zFit, LengthUnitType.吋, unit))
            If unit = LengthUnitType.zFit Then
                Dim t = text.ToLowerInvariant()
                If t.Contains("mm") OrElse t.Contains("公厘") Then
                    unit = LengthUnitType.公厘
                ElseIf t.Contains("cm") OrElse t.Contains("公分") Then
                    unit = LengthUnitType.公分
                ElseIf t.Contains("台寸") Then
                    unit = LengthUnitType.台寸
                ElseIf t.Contains("才") Then
                    unit = LengthUnitType.才
                Else
                    unit = LengthUnitType.吋
                End If
            End If
            Dim nums As New List(Of Decimal)
            For Each m As Match In Regex.Matches(text, "\d+(\.\d+)?")
                nums.Add(Decimal.Parse(m.Value, CultureInfo.InvariantCulture))
                If nums.Count = 2 Then Exit For
            Next
            Dim v1 As Decimal = If(nums.Count > 0, nums(0), 0D)
            Dim v2 As Decimal = If(nums.Count > 1, nums(1), 0D)
            Return New VSize(v1, v2, unit)
        End Function

        Public Overrides Function ToString() As String
            Return String.Format("{0} x {1}", m_v1, m_v2)
        End Function
    End Structure
End Namespace
