' Turns a postal address into coordinates through the Google Geocoding web service and measures
' the great-circle distance in kilometres from a start point held in two public fields. Get_公里數
' and Get_座標 share the same path: fetch the JSON text as lines, pick out the two numbers after the
' location line, then (for the distance only) apply the spherical law of cosines. Any failure
' along the way yields zeros rather than an exception.
Imports System.Net
Imports System.IO

Public Class Ship_Class
    ''' <summary>
    ''' 取得起始經度座標
    ''' </summary>
    Public A1出發_經度x As Double = 0
    ''' <summary>
    ''' 取得起始緯度座標
    ''' </summary>
    Public A2出發_緯度y As Double = 0

    ''' <summary>
    ''' 查詢GPS位置的公里(為單趟距離)
    ''' </summary>
    Public Function Get_公里數(ByVal ss完整地址 As String) As Long
        ' Stays 0 when the flag is false, when no lines come back, or when any coordinate is not
        ' positive.
        Dim x101 As Long = 0
        If TOP_是否網際網路 Then

            Dim GPS座標() As String = subp取得座標Json_ToStringArr(ss完整地址)
            If GPS座標.Length > 0 Then
                Dim Arr取得座標 As Double() = subp取得座標Json_Arr(GPS座標)
                ' The start fields fill the first two parameters and the looked-up values fill the
                ' last two, in array order.
                x101 = subp取得2點GPS的距離km(A1出發_經度x, A2出發_緯度y, Arr取得座標(0), Arr取得座標(1))
            End If
        End If
        Return x101
    End Function

    ''' <summary>
    ''' 取得GPS座標
    ''' </summary>
    Public Function Get_座標(ByVal ss完整地址 As String) As Double()
        Dim Arr取得座標(1) As Double
        Arr取得座標(0) = 0
        Arr取得座標(1) = 0

        Dim GPS座標() As String = subp取得座標Json_ToStringArr(ss完整地址)
        If GPS座標.Length > 0 Then
            Arr取得座標 = subp取得座標Json_Arr(GPS座標)
        End If

        Return Arr取得座標
    End Function

    ''' <summary>
    ''' Any exception, including network errors, is swallowed and gives an empty array.
    ''' </summary>
    Private Function subp取得座標Json_ToStringArr(ByVal ss完整地址 As String) As String()

        Dim list11 As New List(Of String)

        Try
            If ss完整地址.Length > 0 Then

                Dim request As WebRequest
                Dim response As WebResponse

                Dim formatUrl As String
                formatUrl = "https://maps.googleapis.com/maps/api/geocode/json?address={0}&sensor=false&language=zh-tw"

                Dim url As String
                ' The address is placed into the query string exactly as given.
                url = String.Format(formatUrl, ss完整地址)

                Dim responseString As String
                responseString = String.Empty

                request = WebRequest.Create(url)
                response = request.GetResponse

                Using reader As StreamReader = New StreamReader(response.GetResponseStream)

                    responseString = reader.ReadToEnd()
                    reader.Close()

                End Using

                If String.IsNullOrEmpty(responseString) = False Then
                    '將多餘的空白拿掉
                    Dim str1 As String = responseString.Replace(" ", String.Empty)

                    '用 RichTextBox 將JSON的字串分行
                    Dim txtResponse As New RichTextBox

                    txtResponse.Text = str1.ToString
                    ' The RichTextBox is used only to split the text into lines.
                    list11.AddRange(txtResponse.Lines)

                End If

                request = Nothing
                response = Nothing

            End If
        Catch ex As Exception

        End Try

        Return list11.ToArray

    End Function

    Private Function subp取得座標Json_Arr(ByVal ArrJson As String()) As Double()
        Dim Arr取得座標(1) As Double
        Arr取得座標(0) = 0
        Arr取得座標(1) = 0

        Dim i30 As String = String.Empty
        Dim i31 As String = String.Empty

        Dim c20c As Char = Convert.ToChar(34)
        Dim s24stra As String = c20c.ToString

        Dim s31stra As String = s24stra & "location" & s24stra & ":{"


        ' Needs the key and each value on its own line; fewer than 11 lines leaves both values
        ' empty.
        If ArrJson.Length > 10 Then
            For i21 As Integer = 0 To ArrJson.Length - 1
                If ArrJson(i21) = s31stra Then
                    i30 = ArrJson(i21 + 1)
                    i31 = ArrJson(i21 + 2)
                    Exit For
                End If

            Next
        End If

        If i30.Contains(",") Then
            i30 = i30.Split(","c)(0)
            If i30.Contains(":") Then
                ' For example, "lat":25.03, splits on the comma to "lat":25.03 and then on the
                ' colon to 25.03.
                i30 = i30.Split(":"c)(1)
            End If
        End If

        If i31.Contains(":") Then
            i31 = i31.Split(":"c)(1)
        End If

        ' If either value is missing, both are zeroed so that a half-read pair is never returned.
        If String.IsNullOrEmpty(i30) = True OrElse String.IsNullOrEmpty(i31) = True Then
            i30 = "0"
            i31 = "0"
        End If


        ' Val reads leading numeric text and gives 0 for text that is not a number.
        Arr取得座標(0) = Val(i30)
        Arr取得座標(1) = Val(i31)
        Return Arr取得座標
    End Function

    Private Function subp取得2點GPS的距離km(ByVal Lat1 As Double, ByVal Long1 As Double, ByVal Lat2 As Double, ByVal Long2 As Double) As Long
        Dim km As Long = 0

        ' Points with a zero or negative coordinate, such as western or southern ones, give 0.
        If Lat1 > 0 AndAlso Lat2 > 0 AndAlso Long1 > 0 AndAlso Long2 > 0 Then
        Else
            Return km
        End If

        Dim p1 As Double = ConvertDegreeToRadians(Lat1)
        Dim p2 As Double = ConvertDegreeToRadians(Lat2)
        Dim q1 As Double = ConvertDegreeToRadians(Long1)
        Dim q2 As Double = ConvertDegreeToRadians(Long2)
        Dim d As Double

        Dim EarthRadiusKM As Double = 6371

        Dim cosAngle As Double = Math.Sin(p1) * Math.Sin(p2) + Math.Cos(p1) * Math.Cos(p2) * Math.Cos(q2 - q1)
        ' Rounding can push the value just past ±1, which would make Acos return NaN.
        cosAngle = Math.Min(1.0, Math.Max(-1.0, cosAngle))
        d = Math.Acos(cosAngle) * EarthRadiusKM

        ' Rounds up, so 12.1 km becomes 13, and identical points give 0.
        km = Convert.ToInt64(Math.Ceiling(d))

        Return km
    End Function

    Private Function ConvertDegreeToRadians(ByVal degrees As Double) As Double
        ' For example, 180 degrees becomes π.
        Return (Math.PI / 180) * degrees
    End Function

End Class
