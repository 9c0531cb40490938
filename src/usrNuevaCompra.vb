Public Class usrNuevaCompra

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Private Lineas As New DataTable

    ''' <summary>
    ''' Forgets the supplier, clears the document, sets its date to today and reloads the zones
    ''' (and with them the purchasing warehouses, the products and an empty list of lines).
    ''' </summary>
    Public Sub Inicio()
        intProveedor = 0
        txtProveedor.Text = ""
        txtComprobante.Text = ""
        dtpComprobante.Value = Today
        nudCantidad.Value = 1
        MuestraZonas(cboZona)
    End Sub

    ''' <summary>
    ''' The lines belong to the zone's products, so a new zone starts them again.
    ''' </summary>
    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenesCentral_Compras(Val(cboZona.SelectedValue), cboAlmacen)
        CargaProductos(Val(cboZona.SelectedValue))
        MuestraProductos(cboProducto)
        Lineas = NuevasLineas()
        dgvDetalle.DataSource = Lineas
    End Sub

    Private Sub cmdProveedor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdProveedor.Click
        formulario_origen = "Proveedores"
        Dim Catalogo As New frmCatalogo
        Catalogo.ShowDialog()
        txtProveedor.Text = If(intProveedor = 0, "", strProveedor & " - " & strRFCProveedor)
    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAgregar.Click
        If cboProducto.SelectedValue Is Nothing Then Exit Sub
        Lineas.Rows.Add(cboProducto.SelectedValue, cboProducto.Text, nudCantidad.Value)
    End Sub

    ''' <summary>
    ''' Records the purchase, then each of its lines, which raises the warehouse's stock; then
    ''' prints it and starts a new one. What the service refuses reaches the user as its message.
    ''' </summary>
    Public Sub Guardar()
        If Lineas.Rows.Count = 0 Then RaiseEvent Mensaje("Agregue al menos un producto") : Exit Sub
        Try
            Dim Compra As Integer = ws.InsertaCompra(Val(cboAlmacen.SelectedValue), intProveedor, txtComprobante.Text, dtpComprobante.Value.Date, IDUsuario)
            For Each Linea As DataRow In Lineas.Rows
                ws.InsertaCompraDetalle(Compra, Linea("Producto"), Linea("Cantidad"))
            Next
            RaiseEvent Mensaje("Compra " & Compra & " registrada: " & Lineas.Compute("Sum(Cantidad)", "") & " articulos")
            RaiseEvent Imprime(CompraImprimir(Compra), Config.Paths.PathReportes & "rptCompra.rdlc")
            Inicio()
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub
End Class
