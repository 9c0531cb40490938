Public Class frmCatalogo
    Inherits Form

    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)
End Class
