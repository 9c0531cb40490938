''' <summary>
''' Exercises the balance screen shown at startup. Consulta types a card into the text box and
''' presses Enter. BuscaPorNombre drives the catalog dialog through ConDialogo. The reader tests
''' feed card data as keystrokes or through the serial control's event, and every check reads the
''' name, points and zone the screen shows.
''' </summary>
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
        ' An unknown card clears the previous client's points and zone. A number written in
        ' exponent form is also reported as a missing client rather than cleared as non-numeric
        ' text.
        Consulta("999")
        Assert.Equal("No Existe el Cliente", Saldo.txtNombre.Text)
        Assert.Equal("0 ptos", Saldo.lblPuntos.Text)
        Assert.Equal("", Saldo.lblZona.Text)
        Consulta("100001")
        Consulta("1e10")
        Assert.Equal("No Existe el Cliente", Saldo.txtNombre.Text)
    End Sub

    <Fact>
    Public Sub TextoNoNumerico_LimpiaLaPantalla()
        Consulta("100002")
        ' Non-numeric input empties the text box and resets the name to a dot and the points to 0.
        Consulta("12a")
        Assert.Equal("", Saldo.TextBox1.Text)
        Assert.Equal(".", Saldo.txtNombre.Text)
        Assert.Equal("0 ptos", Saldo.lblPuntos.Text)
    End Sub

    Private Sub BuscaPorNombre(ByVal Texto As String, ByVal Usar As Action(Of frmCatalogo))
        ConDialogo(Of frmCatalogo)(Sub() Clic(Saldo.cmdNombre), Sub(Dialogo)
                                                                   ' The search text is set and Buscar clicked before
                                                                   ' Usar runs, so Usar sees the filtered rows.
                                                                   Dialogo.txtBuscar.Text = Texto
                                                                   Clic(Dialogo.cmdBuscar)
                                                                   Usar(Dialogo)
                                                               End Sub)
    End Sub

    <Fact>
    Public Sub PorNombre_ElClienteElegidoMuestraSuSaldoYZona()
        ' Two clients match; accepting row index 1 loads card 100003 with 75 points.
        BuscaPorNombre("maria", Sub(Dialogo)
                                    Assert.Equal({"MARIA LOPEZ GARCIA", "MARIA FERNANDA RUIZ"}, Columna(Dialogo.dgvDatos, "Nombre"))
                                    Dialogo.dgvDatos.CurrentCell = Dialogo.dgvDatos.Rows(1).Cells(0)
                                    Clic(Dialogo.cmdAceptar)
                                End Sub)
        Assert.Equal("100003", Saldo.TextBox1.Text)
        Assert.Equal("MARIA FERNANDA RUIZ", Saldo.txtNombre.Text)
        Assert.Equal("75 ptos", Saldo.lblPuntos.Text)
        Assert.Equal("Cliente Pertenece A: LAGUNA", Saldo.lblZona.Text)
    End Sub

    <Fact>
    Public Sub PorNombreSinElegir_DejaLaPantallaComoEstaba()
        ' Accepting with nothing chosen and closing the dialog both leave intCliente at 0 and the
        ' previous client on screen.
        BuscaPorNombre("perez", Sub(Dialogo) Clic(Dialogo.cmdAceptar))
        Consulta("100001")
        BuscaPorNombre("perez", Sub(Dialogo) Dialogo.Close())
        Assert.Equal(0, intCliente)
        Assert.Equal("MARIA LOPEZ GARCIA", Saldo.txtNombre.Text)
        Assert.Equal("1500 ptos", Saldo.lblPuntos.Text)
    End Sub

    <Fact>
    Public Sub ClicEnLosPuntos_ListaLasTransaccionesDeLaTarjetaYLasImprime()
        Consulta("100001")
        ' An early start date brings the card's three transactions. Printing them gives four
        ' lines, and each line after the first carries the client's name.
        ConDialogo(Of frmCatalogo)(Sub() Clic(Saldo.lblPuntos), Sub(Dialogo)
                                                                    Dialogo.dtpDe.Value = #1/1/2000#
                                                                    Clic(Dialogo.cmdBuscar)
                                                                    Assert.Equal({"600", "500", "400"}, Columna(Dialogo.dgvDatos, "PUNTOS"))
                                                                    Clic(Dialogo.cmdImprimir)
                                                                    Dialogo.Close()
                                                                End Sub)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptTransacciones.txt")
        Assert.Equal(4, Impreso.Length)
        Assert.All(Impreso.Skip(1), Sub(Linea) Assert.Contains("MARIA LOPEZ GARCIA", Linea))
    End Sub

    <Fact>
    Public Sub LectorUSB_LaLecturaMuestraElSaldoYUnaNoNumericaLimpia()
        ' Registering this machine as a reader station and pressing Cancelar switches the label to
        ' the reader caption. The swiped string then reduces to its card number, and a string with
        ' no card clears the screen.
        Servidor.Servicio.D.MaquinasLector.Add(My.Computer.Name)
        Clic(Control(Of Button)("btnCancelar"))
        Assert.Equal("Lector VZN", Saldo.Label2.Text)
        Escribe(Saldo.TextBox1, ";100002=2512?")
        Tecla(Saldo.TextBox1, Keys.Enter)
        Assert.Equal("100002", Saldo.TextBox1.Text)
        Assert.Equal("JUAN PEREZ SOTO", Saldo.txtNombre.Text)
        Assert.Equal("320 ptos", Saldo.lblPuntos.Text)
        Escribe(Saldo.TextBox1, "%E?")
        Tecla(Saldo.TextBox1, Keys.Enter)
        Assert.Equal("", Saldo.TextBox1.Text)
        Assert.Equal("0 ptos", Saldo.lblPuntos.Text)
    End Sub

    <Fact>
    Public Sub LectorSerial_ElDatoRecibidoEnSuHiloMuestraElSaldo()
        ' Reads the private backing delegate of the DatoRecibido event and invokes it on a worker
        ' thread, as a serial port would. The test thread pumps the message loop until the call
        ' ends, so any work marshalled back to the UI thread can run instead of waiting forever.
        Dim Evento = CType(GetType(usr232).GetField("DatoRecibidoEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(RS232), usr232.DatoRecibidoEventHandler)
        Dim Lee = Sub(Dato As String)
                      Dim Lectura As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub() Evento(Dato))
                      While Not Lectura.IsCompleted
                          Application.DoEvents()
                      End While
                  End Sub
        Lee("100003")
        Assert.Equal("100003", Saldo.TextBox1.Text)
        Assert.Equal("MARIA FERNANDA RUIZ", Saldo.txtNombre.Text)
        Assert.Equal("75 ptos", Saldo.lblPuntos.Text)
        ' A non-numeric character in the reading yields no client.
        Lee("10?003")
        Assert.Equal("No Existe el Cliente", Saldo.txtNombre.Text)
    End Sub
End Class
