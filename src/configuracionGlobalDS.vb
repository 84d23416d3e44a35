Partial Class configuracionGeneralDS

Partial Public Class Centros_MedicosDataTable

End Class

Partial Class CiclosDataTable

End Class

End Class
