Public Class usrEditaCliente
    Inherits UserControl

    Event Mensaje(ByVal Texto As String)
    Event Termino()
    Public Property Cliente As wsFidelidad.clsCliente

    Public Sub Inicio()
    End Sub

    Public Sub GuardarCliente()
    End Sub
End Class
