Partial Class Ds進度
    Partial Class V1工單DataTable

    End Class

End Class
