Public Class usrPromociones

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Private Lineas As New DataTable

    ''' <summary>
    ''' Clears the comments and the merma mark, reloads the promotion types and the zones (and
    ''' with them the warehouses, the products and an empty list of lines).
    ''' </summary>
    Public Sub Inicio()
        txtComentarios.Text = ""
        chkMerma.Checked = False
        nudCantidad.Value = 1
        cboTipo.DisplayMember = "DESCRIPCION"
        cboTipo.ValueMember = "Tipo"
        cboTipo.DataSource = CargarContactoPromocion()
        MuestraZonas(cboZona)
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenes(Val(cboZona.SelectedValue), cboAlmacen)
        CargaProductos(Val(cboZona.SelectedValue))
        MuestraProductos(cboProducto)
        Lineas = NuevasLineas()
        dgvDetalle.DataSource = Lineas
    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAgregar.Click
        If cboProducto.SelectedValue Is Nothing Then Exit Sub
        Lineas.Rows.Add(cboProducto.SelectedValue, cboProducto.Text, nudCantidad.Value)
    End Sub

    ''' <summary>
    ''' The products leave the warehouse, given out as a promotion or written off as merma: every
    ''' line must be covered by its stock before anything is recorded. The lines then go under the
    ''' folio that follows the last one, and it prints.
    ''' </summary>
    Public Sub Guardar()
        If Lineas.Rows.Count = 0 Then RaiseEvent Mensaje("Agregue al menos un producto") : Exit Sub
        Try
            Dim Falta As String = FaltaExistencia(Val(cboAlmacen.SelectedValue), cboAlmacen.Text, Lineas)
            If Falta <> "" Then RaiseEvent Mensaje(Falta) : Exit Sub
            Dim Promocion As Integer = ws.UltimaPromocion() + 1
            For Each Linea As DataRow In Lineas.Rows
                ws.InsertaPromocion(Promocion, Val(cboAlmacen.SelectedValue), Linea("Producto"), Linea("Cantidad"), Val(cboTipo.SelectedValue), txtComentarios.Text, If(chkMerma.Checked, 1, 0), IDUsuario)
            Next
            RaiseEvent Mensaje(If(chkMerma.Checked, "Merma ", "Promocion ") & Promocion & " registrada: " & Lineas.Compute("Sum(Cantidad)", "") & " productos de " & cboAlmacen.Text)
            RaiseEvent Imprime(PromocionesImprimir(Promocion), Config.Paths.PathReportes & "rptPromocion.rdlc")
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub
End Class
