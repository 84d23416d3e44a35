Option Strict Off
Option Explicit On

Partial Public Class ImpresionFacturasRecibosDS
    Partial Class Vw_Consulta_Facturas_Recibos_ImpresionDataTable
    End Class

End Class
