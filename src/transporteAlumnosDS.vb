Partial Class transporteAlumnosDS
End Class
