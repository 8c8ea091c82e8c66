''' <summary>
''' The news list of the main form: table 最新消息 (declared and bound, never filled).
''' </summary>
Public Class vvDataSet最新消息
    Inherits Global.System.Data.DataSet

    Private table最新消息 As New Global.System.Data.DataTable("最新消息")

    Public Sub New()
        MyBase.New("vvDataSet最新消息")
        Me.Tables.Add(Me.table最新消息)
    End Sub

    Public ReadOnly Property 最新消息() As Global.System.Data.DataTable
        Get
            Return Me.table最新消息
        End Get
    End Property
End Class
