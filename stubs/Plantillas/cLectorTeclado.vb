' Stand-in for the maker's Tools.cLectorTeclado (not to be had). A keyboard-wedge card reader
' types its read into a text box and ends it with Enter: this gathers those keys and raises
' KeyPresionada with the whole read.
Namespace Tools
    Public Class cLectorTeclado
        Private WithEvents Caja As TextBox
        Private Lectura As String = ""

        Public Event KeyPresionada(ByVal Key As String)

        Public Sub Iniciar(ByVal Caja As TextBox)
            Me.Caja = Caja
            Lectura = ""
        End Sub

        Private Sub Caja_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Caja.KeyPress
            If e.KeyChar = ChrW(Keys.Enter) Then
                Dim Leido As String = Lectura
                Lectura = ""
                RaiseEvent KeyPresionada(Leido)
            Else
                Lectura &= e.KeyChar
            End If
        End Sub
    End Class
End Namespace
