Public Class usrReporteMovimientos
    Inherits UserControl

    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Public Sub Inicio()
    End Sub

    Public Sub consultar()
    End Sub

    Public Sub Imprimir()
    End Sub
End Class
