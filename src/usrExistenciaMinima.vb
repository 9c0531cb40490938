Public Class usrExistenciaMinima
    Inherits UserControl

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Public Sub Inicio()
    End Sub

    Public Sub Consultar()
    End Sub

    Public Sub Guardar()
    End Sub
End Class
