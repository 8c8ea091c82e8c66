Partial Class Ds客戶
    Partial Class X11客戶資料DataTable

    End Class

End Class
