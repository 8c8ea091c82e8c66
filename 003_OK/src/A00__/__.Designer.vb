Namespace A00系統
Friend Class 公司DataTier
    Private dc As DC系統DataContext

    Private bs公司 As BindingSource
    Private bs部門 As BindingSource

    Public Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
        dc = New DC系統DataContext(connb.ConnectionString)

        bs公司 = New BindingSource
        bs公司.DataSource = dc.X91公司

        bs部門 = New BindingSource(bs公司, "db部門")
    End Sub

    Public ReadOnly Property BindingSource公司() As BindingSource
        Get
            Return bs公司
        End Get
    End Property

    Public ReadOnly Property BindingSource部門() As BindingSource
        Get
            Return bs部門
        End Get
    End Property

    Public Function FillAll() As Integer
        bs公司.DataSource = From dt In dc.X91公司 Order By dt.順序
    End Function

    Public Sub Update()
        bs部門.EndEdit()
        bs公司.EndEdit()

        dc.SubmitChanges()
    End Sub

End Class
End Namespace
