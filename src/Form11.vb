Partial Class Form11
End Class
