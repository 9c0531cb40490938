''' <summary>
''' Drives the purchase screens end to end against the in-process service. The constructor opens the
''' form and presses the option that shows the new-purchase control. The properties look their
''' controls up by name on every access, so they follow whichever screen is current. Agrega adds a
''' detail line, Consulta sets the query filters and returns the grid's purchase numbers, and each
''' test checks messages, printed lines and stock read straight from the service.
''' </summary>
Public Class ComprasTests
    Inherits Entorno

    Public Sub New()
        Abre()
        Clic(Control(Of Button)("opc5"))
    End Sub

    Private ReadOnly Property Nueva As usrNuevaCompra
        Get
            Return Control(Of usrNuevaCompra)("+Compra")
        End Get
    End Property

    Private ReadOnly Property Compras As usrCompras
        Get
            Return Control(Of usrCompras)("Compras")
        End Get
    End Property

    Private Sub Agrega(ByVal Producto As String, ByVal Cantidad As Integer)
        Nueva.cboProducto.SelectedValue = Producto
        Nueva.nudCantidad.Value = Cantidad
        Clic(Nueva.cmdAgregar)
    End Sub

    ''' <summary>
    ''' An empty Proveedor applies no supplier filter, as the unfiltered query returning both
    ''' purchases shows; cell values come back as Object.
    ''' </summary>
    Private Function Consulta(ByVal Zona As String, ByVal Almacen As String, ByVal De As Date, Optional ByVal Proveedor As String = "") As Object()
        Compras.cboZona.SelectedValue = Zona
        Compras.cboAlmacen.SelectedValue = Almacen
        Compras.txtProveedor.Text = Proveedor
        Compras.dtpDe.Value = De
        Boton("Consultar")
        Return Columna(Compras.dgvCompras, "Compra")
    End Function

    <Fact>
    Public Sub NuevaCompra_GuardaSusLineasSubeLaExistenciaImprimeYSeConsulta()
        ' Accepting row index 1 picks supplier 2, and the new screen then shows its name with its
        ' tax ID.
        ConDialogo(Of frmCatalogo)(Sub() Clic(Nueva.cmdProveedor), Sub(Dialogo)
                                                                       Assert.Equal({"1", "2"}, Columna(Dialogo.dgvDatos, "intProveedor"))
                                                                       Dialogo.dgvDatos.CurrentCell = Dialogo.dgvDatos.Rows(1).Cells(0)
                                                                       Clic(Dialogo.cmdAceptar)
                                                                   End Sub)
        Assert.Equal("PROMOCIONALES DEL NORTE - PNO1105053H2", Nueva.txtProveedor.Text)
        Nueva.txtComprobante.Text = "B-15"
        ' Seeded stock in warehouse 1 is 25 of product 10 and 20 of product 11, so 4 and 6 raise
        ' them to 29 and 26. The message counts 4 + 6 = 10 articles, and with three seeded
        ' purchases this one is number 4.
        Agrega("10", 4)
        Agrega("11", 6)
        Boton("Guardar")
        Assert.Equal("Compra 4 registrada: 10 articulos", Mensaje)
        ' The report folder is new for each test, so the file comes only from this save: the first
        ' product's row sits at index 1, and the purchase, supplier and document text at index 2.
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptCompra.txt")
        Assert.Equal(3, Impreso.Length)
        Assert.StartsWith("ALMACEN CENTRAL LAGUNA" & vbTab & "COMPRA" & vbTab & "TERMO ACERO 500 ML" & vbTab & "4" & vbTab, Impreso(1))
        Assert.Contains("Compra 4, PROMOCIONALES DEL NORTE, documento B-15", Impreso(2))
        Assert.Equal(29, Servidor.Servicio.Existencia(1, 10))
        Assert.Equal(26, Servidor.Servicio.Existencia(1, 11))
        ' After saving, the new-purchase control stays shown with its detail emptied.
        Assert.Same(Nueva, Control(Of Panel)("pnlContenido").Controls(0))
        Assert.Equal(0, Nueva.dgvDetalle.Rows.Count)
        Boton("Consultar")
        ' Today as the start date leaves only the purchase just saved.
        Assert.Equal({"4"}, Consulta("1", "1", Today))
        Assert.Equal("Articulos: 10", Compras.lblTotal.Text)
    End Sub

    <Fact>
    Public Sub Consulta_FiltraPorAlmacenFechasYProveedorConSuTotalEImprimeLaElegida()
        Boton("Consultar")
        ' The two seeded purchases of warehouse 1 total 60; supplier 2 keeps purchase 2 with 10,
        ' so purchase 1 carries 50, and a later start drops it.
        Assert.Equal({"1", "2"}, Consulta("1", "1", #11/1/2026#))
        Assert.Equal("Articulos: 60", Compras.lblTotal.Text)
        Assert.Equal({"2"}, Consulta("1", "1", #11/1/2026#, Proveedor:="2"))
        Assert.Equal("Articulos: 10", Compras.lblTotal.Text)
        Assert.Equal({"2"}, Consulta("1", "1", #12/2/2026#))
        ' Only purchase 3 is in zone 2, warehouse 4, so Imprimir prints it alone: two lines, the
        ' item being 15 units.
        Assert.Equal({"3"}, Consulta("2", "4", #11/1/2026#))
        Assert.Equal("PROMOCIONALES DEL NORTE", Compras.dgvCompras.Rows(0).Cells("Proveedor").Value)
        Clic(Compras.cmdImprimir)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptCompra.txt")
        Assert.Equal(2, Impreso.Length)
        Assert.StartsWith("ALMACEN CENTRAL NORTE" & vbTab & "COMPRA" & vbTab & "PARAGUAS" & vbTab & "15" & vbTab, Impreso(1))
    End Sub

    <Fact>
    Public Sub SinLineasOSinProveedor_NoSeRegistraNada()
        ' An empty detail fails first; closing the catalog unaccepted leaves the supplier blank,
        ' so the next save fails on it.
        Boton("Guardar")
        Assert.Equal("Agregue al menos un producto", Mensaje)
        ConDialogo(Of frmCatalogo)(Sub() Clic(Nueva.cmdProveedor), Sub(Dialogo) Dialogo.Close())
        Assert.Equal("", Nueva.txtProveedor.Text)
        Agrega("10", 4)
        Boton("Guardar")
        Assert.Equal("No Existe el Proveedor", Mensaje)
        ' Neither refused save reaches the service: three purchases, stock 25 and no report.
        Assert.Equal(3, Servidor.Servicio.D.Compras.Count)
        Assert.Equal(25, Servidor.Servicio.Existencia(1, 10))
        Assert.False(File.Exists(Reportes & "rptCompra.txt"))
    End Sub
End Class
