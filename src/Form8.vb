Partial Class Form8
End Class
