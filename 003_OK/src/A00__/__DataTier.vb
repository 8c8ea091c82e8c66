' Loads the work-order and quote edit lists into the shared ds系統 dataset, and clears one status
' bit on a single work-order or quote number. Each Fill method empties its table, refills it
' through a table adapter and returns its DefaultView. Each Reset runs one parameterized UPDATE on
' its own connection.
Imports System.Data.SqlClient
Imports Vic.DataV
Imports Vic

Namespace A00系統
Partial Public Class 作廢DataTier

    Public Sub New()

    End Sub

    Public Sub New(ByVal connb As VConnStringBuilder)
        Me.New()
        Me.ConnectionBuilder = connb
    End Sub

#Region "工單編輯"
    Public Function FillBy工單編輯() As DataView
        Try
            ' Clearing first keeps rows from an earlier fill out of the result.
            ds系統.B0C工單.Clear()
            Using ta As New Ds系統TableAdapters.ta編輯工單
                ta.Connection.ConnectionString = VFunction.ConnString
                ta.Fill(ds系統.B0C工單)
                Return ds系統.B0C工單.DefaultView
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Reset工單編輯(ByVal no As String) As Boolean
        ' T-SQL applies | and ^ left to right, so the bit is set and then toggled off: 0x10000005
        ' becomes 0x00000005, and 0x00000005 stays as is.
        Dim sql As String = "UPDATE B0C工單編號 SET 狀態 = 狀態 | 0x10000000 ^ 0x10000000 WHERE 工單編號 = @no"

        Using conn As New SqlConnection(VFunction.ConnString)
            Using cmd As New SqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@no", If(no, String.Empty))
                conn.Open()
                ' True when at least one row matched; a Nothing number is sent as an empty string.
                Return cmd.ExecuteNonQuery > 0
            End Using
        End Using
    End Function
#End Region

#Region "估價單編輯"
    Public Function FillBy估價編輯() As DataView
        Try
            ds系統.B0B估價.Clear()
            Using ta As New Ds系統TableAdapters.ta編輯估價
                ta.Connection.ConnectionString = VFunction.ConnString
                ta.Fill(ds系統.B0B估價)
                Return ds系統.B0B估價.DefaultView
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Reset估價編輯(ByVal no As String) As Boolean
        Dim sql As String = "UPDATE B0B估價編號 SET 狀態 = 狀態 | 0x10000000 ^ 0x10000000 WHERE 估價編號 = @no"

        Using conn As New SqlConnection(VFunction.ConnString)
            Using cmd As New SqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@no", If(no, String.Empty))
                conn.Open()
                Return cmd.ExecuteNonQuery > 0
            End Using
        End Using
    End Function
#End Region

End Class
End Namespace
