Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

''' <summary>
''' SqlRun FILE DATABASE: sends each GO-separated batch of FILE to DATABASE on 127.0.0.1 (the SQL Server stand-in),
''' as the program's own SqlClient does. Prints the failing batches; exit code 1 when one failed.
''' </summary>
Module SqlRun
    Function Main(args As String()) As Integer
        Dim failed = 0
        Using cn As New SqlConnection("Data Source=127.0.0.1;Initial Catalog=" & args(1) & ";User ID=Sender;Password=x")
            cn.Open()
            For Each batch In Regex.Split(IO.File.ReadAllText(args(0)), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If batch.Trim() = "" Then Continue For
                Try
                    Using cmd As New SqlCommand(batch, cn)
                        cmd.ExecuteNonQuery()
                    End Using
                Catch ex As SqlException
                    Console.Error.WriteLine(args(1) & ": " & ex.Message & " in: " & batch.Trim().Split(ControlChars.Lf)(0))
                    failed += 1
                End Try
            Next
        End Using
        Console.WriteLine(args(1) & ": " & args(0) & If(failed = 0, " loaded", " loaded with " & failed & " failing batches"))
        Return If(failed = 0, 0, 1)
    End Function
End Module
