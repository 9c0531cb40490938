''' <summary>
''' Tests transfers between warehouses. The constructor opens opc7 with the new-transfer control,
''' and Agrega adds detail lines. Busca filters the query by destination, start date and status and
''' returns the transfer numbers. Checks cover the service's stock and counter, the printed report
''' and the query totals.
''' </summary>
Public Class TransferenciasTests
    Inherits Entorno

    Public Sub New()
        Abre()
        Clic(Control(Of Button)("opc7"))
    End Sub

    Private ReadOnly Property Nuevo As usrTransferencias
        Get
            Return Control(Of usrTransferencias)("Traspasos")
        End Get
    End Property

    Private ReadOnly Property Consulta As usrConsultaTransferencia
        Get
            Return Control(Of usrConsultaTransferencia)("B.Trapasos")
        End Get
    End Property

    Private Sub Agrega(ByVal Producto As String, ByVal Cantidad As Integer)
        Nuevo.cboProducto.SelectedValue = Producto
        Nuevo.nudCantidad.Value = Cantidad
        Clic(Nuevo.cmdAgregar)
    End Sub

    Private Function Busca(ByVal A As String, ByVal Desde As Date, ByVal Estatus As Integer) As Object()
        Consulta.cboA.SelectedValue = A
        Consulta.dtpDesde.Value = Desde
        Consulta.cboEstatus.SelectedValue = CStr(Estatus)
        Boton("Consultar")
        Return Columna(Consulta.dgvTraspasos, "Traspaso")
    End Function

    <Fact>
    Public Sub NuevoTraspaso_SaleDelAlmacenSeImprimeYQuedaPorEntregar()
        Nuevo.cboA.SelectedValue = "2"
        Nuevo.txtComentarios.Text = "Reposicion"
        ' One transfer is seeded, so this one is number 2. Its 3 units leave warehouse 1, taking
        ' product 10 from 25 to 22, and it prints as POR ENTREGAR.
        Agrega("10", 3)
        Boton("Guardar")
        Assert.Equal("Traspaso 2 registrado: 3 productos de ALMACEN CENTRAL LAGUNA a ESTACION JUAREZ", Mensaje)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptTraspaso.txt")
        Assert.Equal(2, Impreso.Length)
        Assert.StartsWith("2" & vbTab, Impreso(1))
        Assert.Contains(vbTab & "TERMO ACERO 500 ML" & vbTab, Impreso(1))
        Assert.Contains(vbTab & "POR ENTREGAR" & vbTab, Impreso(1))
        Assert.Equal(22, Servidor.Servicio.Existencia(1, 10))
        Assert.Same(Nuevo, Control(Of Panel)("pnlContenido").Controls(0))
        Assert.Equal(0, Nuevo.dgvDetalle.Rows.Count)
        Boton("Consultar")
        ' Both transfers to warehouse 2 total 18 products, so transfer 1 has 15. Status 1 keeps
        ' the pending one and status 2 the delivered one.
        Assert.Equal({"1", "2"}, Busca("2", #11/1/2026#, 0))
        Assert.Equal({"ENTREGADA (cajero)", "POR ENTREGAR"}, Columna(Consulta.dgvTraspasos, "Estatus"))
        Assert.Equal("Productos: 18", Consulta.lblTotal.Text)
        Assert.Equal({"2"}, Busca("2", #11/1/2026#, 1))
        Assert.Equal({"1"}, Busca("2", #11/1/2026#, 2))
        Assert.Equal("Productos: 15", Consulta.lblTotal.Text)
    End Sub

    <Fact>
    Public Sub LineaSinExistencia_NoSeRegistraNingunaLinea()
        Nuevo.cboA.SelectedValue = "2"
        Agrega("10", 3)
        ' 21 exceeds the 20 in stock, so nothing is saved, yet the detail keeps both lines for
        ' correction.
        Agrega("11", 21)
        Boton("Guardar")
        Assert.Equal("No hay existencia de 21 GORRA BORDADA en ALMACEN CENTRAL LAGUNA", Mensaje)
        Assert.Equal(1, Servidor.Servicio.UltimoTraspaso())
        Assert.Equal(25, Servidor.Servicio.Existencia(1, 10))
        Assert.False(File.Exists(Reportes & "rptTraspaso.txt"))
        Assert.Equal(2, Nuevo.dgvDetalle.Rows.Count)
    End Sub

    <Fact>
    Public Sub Consulta_FiltraPorAlmacenesYFechasEImprimeElElegido()
        Boton("Consultar")
        ' Destination 1 and a start date after transfer 1 both return nothing. Printing transfer 1
        ' gives three lines, with its second item on the last.
        Assert.Empty(Busca("1", #11/1/2026#, 0))
        Assert.Empty(Busca("2", #12/3/2026#, 0))
        Assert.Equal({"1"}, Busca("2", #12/2/2026#, 0))
        Clic(Consulta.cmdImprimir)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptTraspaso.txt")
        Assert.Equal(3, Impreso.Length)
        Assert.Contains(vbTab & "GORRA BORDADA" & vbTab, Impreso(2))
        Assert.Same(Consulta, Control(Of Panel)("pnlContenido").Controls(0))
        ' With the service stopped, Consultar raises a modal warning, matched here as any Form,
        ' and leaves the grid empty.
        Servidor.Detener()
        Dim Avisado As Boolean = False
        ConDialogo(Of Form)(Sub() Boton("Consultar"), Sub(Aviso)
                                                        Avisado = True
                                                        Aviso.Close()
                                                    End Sub)
        Assert.True(Avisado)
        Assert.Equal(0, Consulta.dgvTraspasos.Rows.Count)
    End Sub
End Class
