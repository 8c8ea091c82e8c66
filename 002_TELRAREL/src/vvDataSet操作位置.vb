''' <summary>
''' The remembered folders of the 位置 combo (TempOpst.xml): table 操作位置 with one column 位置.
''' </summary>
Public Class vvDataSet操作位置
    Inherits Global.System.Data.DataSet

    Private table操作位置 As New 操作位置DataTable

    Public Sub New()
        MyBase.New("vvDataSet操作位置")
        Me.Tables.Add(Me.table操作位置)
    End Sub

    Public ReadOnly Property 操作位置() As 操作位置DataTable
        Get
            Return Me.table操作位置
        End Get
    End Property

    Public Class 操作位置DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("操作位置")
            Me.Columns.Add("位置", GetType(String))
        End Sub

        Public Function Add操作位置Row(ByVal 位置 As String) As Global.System.Data.DataRow
            Return Me.Rows.Add(位置)
        End Function
    End Class
End Class
