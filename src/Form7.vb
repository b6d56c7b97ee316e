Partial Class Form7
End Class
