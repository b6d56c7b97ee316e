Partial Class Form4
End Class
