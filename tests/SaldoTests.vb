Public Class SaldoTests
    Inherits Entorno

    Private Saldo As usrSaldo

    Public Sub New()
        Abre()
        Saldo = Control(Of usrSaldo)("Saldos")
    End Sub

    Private Sub Consulta(ByVal Tarjeta As String)
        Saldo.TextBox1.Text = Tarjeta
        Tecla(Saldo.TextBox1, Keys.Enter)
    End Sub

    <Fact>
    Public Sub TarjetaExistente_MuestraNombrePuntosYZona()
        Consulta("100001")
        Assert.Equal("MARIA LOPEZ GARCIA", Saldo.txtNombre.Text)
        Assert.Equal("1500 ptos", Saldo.lblPuntos.Text)
        Assert.Equal("Cliente Pertenece A: LAGUNA", Saldo.lblZona.Text)
    End Sub

    <Fact>
    Public Sub TarjetaDesconocida_DiceQueNoExisteYBorraAlClienteAnterior()
        Consulta("100001")
        Consulta("999")
        Assert.Equal("No Existe el Cliente", Saldo.txtNombre.Text)
        Assert.Equal("0 ptos", Saldo.lblPuntos.Text)
        Assert.Equal("", Saldo.lblZona.Text)
    End Sub

    <Fact>
    Public Sub TextoNoNumerico_LimpiaLaPantalla()
        Consulta("100002")
        Consulta("12a")
        Assert.Equal("", Saldo.TextBox1.Text)
        Assert.Equal(".", Saldo.txtNombre.Text)
        Assert.Equal("0 ptos", Saldo.lblPuntos.Text)
    End Sub
End Class
