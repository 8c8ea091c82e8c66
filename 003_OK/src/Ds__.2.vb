Partial Class Ds廠商 
End Class
