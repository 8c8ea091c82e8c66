Namespace DC42
Partial Class A4紙張異動

End Class
End Namespace
