Public Class usrClientes
    Inherits UserControl

    Event Mensaje(ByVal Texto As String)
    Event Editar(ByVal Cliente As wsFidelidad.clsCliente)

    Public Sub Inicio()
    End Sub

    Public Sub Consulta()
    End Sub

    Public Sub Cancelar()
    End Sub
End Class
