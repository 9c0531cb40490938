''' <summary>
''' xUnit tests of the redemption screens, driven through the controls against the Servidor service.
''' xUnit builds a new instance for each test, so the constructor opens the application and clicks
''' opc1 before every test and keeps the usrCanjes list it shows. Nuevo is looked up again on every
''' read instead of being stored. Consulta and Canjea fill the screens as a user would, and each
''' test then checks the grid, the message, rptCanje.txt or the stored data.
''' </summary>
Public Class CanjesTests
    Inherits Entorno

    Private Canjes As usrCanjes

    Public Sub New()
        Abre()
        Clic(Control(Of Button)("opc1"))
        Canjes = Control(Of usrCanjes)("Canjes")
    End Sub

    Private ReadOnly Property Nuevo As usrNuevoCanje
        Get
            Return Control(Of usrNuevoCanje)("Nuevo")
        End Get
    End Property

    ''' <summary>
    ''' Every filter is set, empty card and name included, so no call inherits the previous call's
    ''' filters; the result is the FolioCanje column of the grid.
    ''' </summary>
    Private Function Consulta(ByVal Zona As String, ByVal Almacen As String, ByVal De As Date, Optional ByVal Tarjeta As String = "", Optional ByVal Nombre As String = "") As Object()
        Canjes.cboZona.SelectedValue = Zona
        Canjes.cboAlmacen.SelectedValue = Almacen
        Canjes.txtTarjeta.Text = Tarjeta
        Canjes.txtNombre.Text = Nombre
        Canjes.dtpDe.Value = De
        Boton("Consultar")
        Return Columna(Canjes.dgvCanjes, "FolioCanje")
    End Function

    ''' <summary>
    ''' The card is confirmed with Enter before the other fields are set. Warehouse 2 is fixed, and
    ''' Tipo is an index into cboTipoCanje, whose items depend on the product chosen.
    ''' </summary>
    Private Sub Canjea(ByVal Tarjeta As String, ByVal Producto As String, Optional ByVal Tipo As Integer = 0, Optional ByVal Cantidad As Integer = 1)
        Nuevo.txtTarjeta.Text = Tarjeta
        Tecla(Nuevo.txtTarjeta, Keys.Enter)
        Nuevo.cboAlmacen.SelectedValue = "2"
        Nuevo.cboProducto.SelectedValue = Producto
        Nuevo.cboTipoCanje.SelectedIndex = Tipo
        Nuevo.nudCantidad.Value = Cantidad
        Boton("Guardar")
    End Sub

    <Fact>
    Public Sub Consulta_FiltraPorZonaAlmacenTarjetaNombreYFechas()
        ' Folio 1 is in zone 1, warehouse 2, and folio 2 is in zone 2, warehouse 5, for JUAN PEREZ
        ' SOTO. Since "perez" finds him, the name filter matches part of a name in any letter
        ' case.
        Assert.Equal({"1"}, Consulta("1", "2", #11/1/2026#))
        Assert.Empty(Consulta("1", "1", #11/1/2026#))
        Assert.Empty(Consulta("1", "2", #11/1/2026#, Tarjeta:="100003"))
        Assert.Equal({"2"}, Consulta("2", "5", #11/1/2026#, Nombre:="perez"))
        Assert.Equal("JUAN PEREZ SOTO", Canjes.dgvCanjes.Rows(0).Cells("Nombre").Value)
        Assert.Empty(Consulta("2", "5", #11/1/2026#, Nombre:="maria"))
        Assert.Empty(Consulta("2", "5", #11/29/2026#))
    End Sub

    <Fact>
    Public Sub ElegidoEnLaLista_SeReimprime()
        Consulta("1", "2", #11/1/2026#)
        Clic(Canjes.cmdImprimir)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptCanje.txt")
        Assert.Equal(2, Impreso.Length)
        Assert.StartsWith("1" & vbTab, Impreso(1))
        Assert.Contains("MARIA LOPEZ GARCIA", Impreso(1))
    End Sub

    <Fact>
    Public Sub NuevoCanje_BajaElSaldoImprimeYApareceEnLaLista()
        Boton("Nuevo")
        Canjea("100001", "10")
        ' Card 100001 pays 800 points and is left with 700, so it starts at 1500. The folio is 3
        ' because folios 1 and 2 already exist.
        Assert.Equal("Canje 3 registrado por " & Environment.UserName & ": 800 ptos", Mensaje)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptCanje.txt")
        Assert.StartsWith("3" & vbTab, Impreso(1))
        Assert.Same(Canjes, Control(Of Panel)("pnlContenido").Controls(0))
        Assert.Equal({"1", "3"}, Consulta("1", "2", #11/1/2026#))
        Clic(Control(Of Button)("opc0"))
        Dim Saldo As usrSaldo = Control(Of usrSaldo)("Saldos")
        Saldo.TextBox1.Text = "100001"
        Tecla(Saldo.TextBox1, Keys.Enter)
        Assert.Equal("700 ptos", Saldo.lblPuntos.Text)
    End Sub

    <Fact>
    Public Sub Rechazado_LoDiceYNoRegistraNiImprime()
        Boton("Nuevo")
        Canjea("100003", "10")
        ' Card 100003 has 75 points, fewer than the 800 that product 10 costs.
        Assert.Equal("Saldo insuficiente: la tarjeta tiene 75 ptos", Mensaje)
        Canjea("999", "10")
        Assert.Equal("No Existe el Cliente", Nuevo.lblCliente.Text)
        Assert.Equal("No Existe el Cliente", Mensaje)
        Assert.Same(Nuevo, Control(Of Panel)("pnlContenido").Controls(0))
        ' Neither refusal adds a redemption, changes the balance of Clientes(2), which is card
        ' 100003, or prints a report.
        Assert.Equal(2, Servidor.Servicio.D.Canjes.Count)
        Assert.Equal(75D, Servidor.Servicio.D.Clientes(2).Saldo)
        Assert.False(File.Exists(Reportes & "rptCanje.txt"))
    End Sub

    <Fact>
    Public Sub PuntosYPesosDelTipo_SeMultiplicanPorLaCantidad()
        Boton("Nuevo")
        Nuevo.cboProducto.SelectedValue = "10"
        ' Type 1 costs 400 points plus 150 pesos a unit, so two units store 800 points and 300
        ' pesos.
        Assert.Equal({"800 ptos", "400 ptos + $150.00"}, Nuevo.cboTipoCanje.Items.Cast(Of String).ToArray())
        Canjea("100001", "10", Tipo:=1, Cantidad:=2)
        Dim Canje As wsFidelidad.clsCanje = Servidor.Servicio.D.Canjes.Last()
        Assert.Equal({2, 800}, {Canje.Cantidad, Canje.Puntos})
        Assert.Equal(300D, Canje.Pesos)
    End Sub

    <Fact>
    Public Sub AlmacenesYProductosInactivos_NoSeOfrecen()
        Boton("Nuevo")
        ' Choosing zone 2 reloads cboProducto with that zone's products, here only PARAGUAS.
        Assert.Equal({"ALMACEN CENTRAL LAGUNA", "ESTACION JUAREZ"}, CType(Nuevo.cboAlmacen.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("Nombre")).ToArray())
        Assert.Equal({"TERMO ACERO 500 ML", "GORRA BORDADA"}, dtProd.Rows.Cast(Of DataRow)().Select(Function(r) r("Descripcion")).ToArray())
        Nuevo.cboZona.SelectedValue = "2"
        Assert.Equal({"PARAGUAS"}, CType(Nuevo.cboProducto.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("Descripcion")).ToArray())
    End Sub
End Class
