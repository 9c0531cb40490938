''' <summary>
''' Tests promotions and mermas. The constructor opens opc9, showing the new-promotion control, and
''' Agrega adds detail lines. Busca sets warehouse, start date, type and merma flag, presses
''' Consultar and returns the promotion numbers. Assertions read stock and the last promotion number
''' from the service.
''' </summary>
Public Class PromocionesTests
    Inherits Entorno

    Public Sub New()
        Abre()
        Clic(Control(Of Button)("opc9"))
    End Sub

    Private ReadOnly Property Nueva As usrPromociones
        Get
            Return Control(Of usrPromociones)("Promociones")
        End Get
    End Property

    Private ReadOnly Property Consulta As usrConsultaPromociones
        Get
            Return Control(Of usrConsultaPromociones)("B. Promos")
        End Get
    End Property

    Private Sub Agrega(ByVal Producto As String, ByVal Cantidad As Integer)
        Nueva.cboProducto.SelectedValue = Producto
        Nueva.nudCantidad.Value = Cantidad
        Clic(Nueva.cmdAgregar)
    End Sub

    Private Function Busca(ByVal Almacen As String, ByVal Desde As Date, ByVal Tipo As Integer, ByVal Merma As Boolean) As Object()
        Consulta.cboAlmacen.SelectedValue = Almacen
        Consulta.dtpDesde.Value = Desde
        Consulta.cboTipo.SelectedValue = CStr(Tipo)
        Consulta.chkMerma.Checked = Merma
        Boton("Consultar")
        Return Columna(Consulta.dgvPromociones, "Promocion")
    End Function

    <Fact>
    Public Sub NuevaPromocion_SaleDelAlmacenSeImprimeYSeConsulta()
        Nueva.cboTipo.SelectedValue = "2"
        Nueva.txtComentarios.Text = "Expo Torreon"
        ' Product 10 starts at 25, so taking 4 leaves 21. The lines add up to 4 + 2 = 6 products,
        ' and with two promotions seeded this one is number 3.
        Agrega("10", 4)
        Agrega("11", 2)
        Boton("Guardar")
        Assert.Equal("Promocion 3 registrada: 6 productos de ALMACEN CENTRAL LAGUNA", Mensaje)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptPromocion.txt")
        Assert.Equal(3, Impreso.Length)
        Assert.Contains(vbTab & "TERMO ACERO 500 ML" & vbTab & "4" & vbTab, Impreso(1))
        ' Type 2 prints as EVENTO, and the last column is the merma flag, NO here.
        Assert.EndsWith(vbTab & "EVENTO" & vbTab & "NO", Impreso(2))
        Assert.Equal(21, Servidor.Servicio.Existencia(1, 10))
        Assert.Same(Nueva, Control(Of Panel)("pnlContenido").Controls(0))
        Assert.Equal(0, Nueva.dgvDetalle.Rows.Count)
        Boton("Consultar")
        Assert.Equal({"3"}, Busca("1", Today, 0, False))
        Assert.Equal("Productos: 6", Consulta.lblTotal.Text)
        ' Type 1 and the merma flag each exclude it, since it was saved as type 2 without merma.
        Assert.Empty(Busca("1", Today, 1, False))
        Assert.Empty(Busca("1", Today, 0, True))
    End Sub

    <Fact>
    Public Sub NuevaMerma_SeConsultaConLaMarcaPorTipoEImprimeLaElegida()
        Nueva.cboAlmacen.SelectedValue = "2"
        Nueva.chkMerma.Checked = True
        ' Warehouse 2 holds 5 of product 10, so a merma of 2 leaves 3.
        Agrega("10", 2)
        Boton("Guardar")
        Assert.Equal("Merma 3 registrada: 2 productos de ESTACION JUAREZ", Mensaje)
        Assert.Equal(3, Servidor.Servicio.Existencia(2, 10))
        Boton("Consultar")
        Assert.Empty(Busca("2", #11/1/2026#, 0, False))
        ' Mermas appear only with the flag checked. Mermas 2 and 3 total 3 products, so merma 2
        ' has 1, and type 3 keeps only merma 2, which Imprimir then prints.
        Assert.Equal({"2", "3"}, Busca("2", #11/1/2026#, 0, True))
        Assert.Equal("Productos: 3", Consulta.lblTotal.Text)
        Assert.Equal({"2"}, Busca("2", #11/1/2026#, 3, True))
        Clic(Consulta.cmdImprimir)
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptPromocion.txt")
        Assert.Equal(2, Impreso.Length)
        Assert.Contains(vbTab & "GORRA BORDADA" & vbTab & "1" & vbTab, Impreso(1))
        Assert.EndsWith(vbTab & "EMPLEADO" & vbTab & "SI", Impreso(1))
    End Sub

    <Fact>
    Public Sub LineaSinExistencia_NoSeRegistraNingunaLinea()
        Agrega("10", 3)
        ' 21 exceeds the 20 in stock, so the whole save is refused, the valid first line included:
        ' the counter stays at 2 and stock at 25.
        Agrega("11", 21)
        Boton("Guardar")
        Assert.Equal("No hay existencia de 21 GORRA BORDADA en ALMACEN CENTRAL LAGUNA", Mensaje)
        Assert.Equal(2, Servidor.Servicio.UltimaPromocion())
        Assert.Equal(25, Servidor.Servicio.Existencia(1, 10))
        Assert.False(File.Exists(Reportes & "rptPromocion.txt"))
    End Sub
End Class
