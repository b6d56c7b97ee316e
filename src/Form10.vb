Partial Class Form10
End Class
