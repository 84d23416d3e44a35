Partial Class materialesDS
End Class
