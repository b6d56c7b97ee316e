Partial Class Form3
End Class
