' Builds verified connection strings for two ERP databases, then passes employee records to a data
' context that adds an employee, updates one, or gives an employee a new code by name. Each
' builder copies the server and password from TOP_ConnectionBuilder and switches to Windows
' authentication. A builder returns a string only after a test connection and a small sample query
' both succeed; otherwise it returns an empty string. The employee subroutines do nothing when
' handed an empty string, and each opens its own DC14 context, which is disposed when the call
' ends.
Imports VicComponent.Extension系統

Public Module Lib_ERP員工_From薪資

    ''' <summary>
    ''' Returns an empty string when the name is null or empty, when TestConnection fails, or when
    ''' the sample query throws.
    ''' </summary>
    Public Function Take_ERP_印刷connString(ByVal ss印刷資料庫名稱 As String) As String
        Dim reValue As String = ""
        If (Not String.IsNullOrEmpty(ss印刷資料庫名稱)) Then
            Dim i As New Vic.DataV.VConnStringBuilder
            i.DataSource = TOP_ConnectionBuilder.DataSource
            i.InitialCatalog = ss印刷資料庫名稱
            i.ConnectionMode = Vic.DataV.E_登入驗證模式.Windows驗證
            i.Password = TOP_ConnectionBuilder.Password
            ' A successful connection only proves the server and catalog can be reached; the query
            ' below also checks that the catalog has the order detail table DC27 maps.
            If (i.TestConnection()) Then
                reValue = i.ConnectionString
                Try
                    Using dc27 As New DC27訂單出貨DataContext(reValue)

                        ' Take(10).ToArray makes the query run on the server right away, and the
                        ' rows are discarded, so its only effect is to throw if the table or
                        ' column is missing.
                        Dim _序號 = (From aa In dc27.O2訂單明細
                                   Select aa.序號
                                   ).Take(10).ToArray

                    End Using
                Catch ex As Exception
                    ' Clearing the string makes a bad catalog look to the caller the same as a
                    ' blank name.
                    reValue = String.Empty
                End Try
            End If
        End If
        Return reValue
    End Function
    ''' <summary>
    ''' Follows the same steps as the printing builder, but checks the catalog against DC17's
    ''' PP印品0全部 table instead.
    ''' </summary>
    Public Function Take_ERP_合版connString(ByVal ss合版資料庫名稱 As String) As String
        Dim reValue As String = ""
        If (Not String.IsNullOrEmpty(ss合版資料庫名稱)) Then
            Dim i As New Vic.DataV.VConnStringBuilder
            i.DataSource = TOP_ConnectionBuilder.DataSource
            i.InitialCatalog = ss合版資料庫名稱
            i.ConnectionMode = Vic.DataV.E_登入驗證模式.Windows驗證
            i.Password = TOP_ConnectionBuilder.Password
            If (i.TestConnection()) Then
                reValue = i.ConnectionString
                Try
                    Using dc17 As New DC17階層價目DataContext(reValue)

                        Dim _序號 = (From aa In dc17.PP印品0全部
                                    Select aa.PP序號
                                    ).Take(10).ToArray

                    End Using
                Catch ex As Exception
                    reValue = String.Empty
                End Try
            End If
        End If
        Return reValue
    End Function
    ''' <summary>
    ''' Passes every field through unchanged to Take_員工_新增一筆, with True as an extra final argument.
    ''' </summary>
    Public Sub Sub_ERP_新增_員工資料(ByVal ssERP_ConnString As String, ByVal s01分機號碼 As String, ByVal s02代號 As String, ByVal d03出生日期? As Date, ByVal s04行動電話 As String, ByVal s05住家電話 As String, ByVal s06身分證號 As String, ByVal d07到職日期 As Date, ByVal s08姓名 As String, ByVal b09性別 As Boolean, ByVal b10相片 As System.Data.Linq.Binary, ByVal s11通訊地址 As String, ByVal s12連絡人 As String, ByVal s13連絡人電話 As String, ByVal s14連絡人關係 As String, ByVal s15部門 As String, ByVal s16備註 As String, ByVal s17郵遞區號 As String, ByVal s18電子信箱 As String, ByVal s19縣市鄉鎮 As String, ByVal s20職稱 As String, ByVal d21離職日期 As System.Nullable(Of Date))
        If (Not String.IsNullOrEmpty(ssERP_ConnString)) Then
            Using dc14 As New DC14員工資料DataContext(ssERP_ConnString)
                dc14.Take_員工_新增一筆(s01分機號碼, s02代號, d03出生日期, s04行動電話, s05住家電話, s06身分證號, d07到職日期, s08姓名, b09性別, b10相片, s11通訊地址, s12連絡人, s13連絡人電話, s14連絡人關係, s15部門, s16備註, s17郵遞區號, s18電子信箱, s19縣市鄉鎮, s20職稱, d21離職日期, True)
            End Using

        End If

    End Sub
    ''' <summary>
    ''' Passes the same fields as the add call to Take_員工_修改資料, without the extra True argument.
    ''' </summary>
    Public Sub Sub_ERP_修改_員工資料(ByVal ssERP_ConnString As String, ByVal s01分機號碼 As String, ByVal s02代號 As String, ByVal d03出生日期? As Date, ByVal s04行動電話 As String, ByVal s05住家電話 As String, ByVal s06身分證號 As String, ByVal d07到職日期 As Date, ByVal s08姓名 As String, ByVal b09性別 As Boolean, ByVal b10相片 As System.Data.Linq.Binary, ByVal s11通訊地址 As String, ByVal s12連絡人 As String, ByVal s13連絡人電話 As String, ByVal s14連絡人關係 As String, ByVal s15部門 As String, ByVal s16備註 As String, ByVal s17郵遞區號 As String, ByVal s18電子信箱 As String, ByVal s19縣市鄉鎮 As String, ByVal s20職稱 As String, ByVal d21離職日期 As System.Nullable(Of Date))
        If (Not String.IsNullOrEmpty(ssERP_ConnString)) Then
            Using dc14 As New DC14員工資料DataContext(ssERP_ConnString)
                dc14.Take_員工_修改資料(s01分機號碼, s02代號, d03出生日期, s04行動電話, s05住家電話, s06身分證號, d07到職日期, s08姓名, b09性別, b10相片, s11通訊地址, s12連絡人, s13連絡人電話, s14連絡人關係, s15部門, s16備註, s17郵遞區號, s18電子信箱, s19縣市鄉鎮, s20職稱, d21離職日期)
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Looks up the employee by name, not by code, so the old code does not need to be known.
    ''' </summary>
    Public Sub Sub_ERP_修改_員工_根據姓名改新代號(ByVal ssERP_ConnString As String, ByVal ss姓名 As String, ByVal ss新代號 As String)
        If (Not String.IsNullOrEmpty(ssERP_ConnString)) Then
            Using dc14 As New DC14員工資料DataContext(ssERP_ConnString)
                dc14.Take_員工_根據姓名改新代號(ss姓名, ss新代號)
            End Using

        End If

    End Sub

End Module
