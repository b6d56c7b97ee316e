Partial Class Form5
End Class
