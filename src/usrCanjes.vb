Public Class usrCanjes
    Inherits UserControl

    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Public Sub Inicio()
    End Sub

    Public Sub Consulta()
    End Sub
End Class
