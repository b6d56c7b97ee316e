Partial Class Form6
End Class
