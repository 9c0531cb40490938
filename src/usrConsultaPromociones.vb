Public Class usrConsultaPromociones

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Reloads the zones (and with them the warehouses) and the promotion types, with TODOS (0)
    ''' first, sets both dates to today, clears the merma mark and empties the grid and its total.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        Dim Tipos As DataTable = CargarContactoPromocion()
        Tipos.Rows.InsertAt(Tipos.NewRow(), 0)
        Tipos.Rows(0).ItemArray = {0, "TODOS"}
        cboTipo.DisplayMember = "DESCRIPCION"
        cboTipo.ValueMember = "Tipo"
        cboTipo.DataSource = Tipos
        chkMerma.Checked = False
        dtpDesde.Value = Today
        dtpHasta.Value = Today
        dgvPromociones.DataSource = Nothing
        lblTotal.Text = ""
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenes(Val(cboZona.SelectedValue), cboAlmacen)
    End Sub

    ''' <summary>
    ''' Promotions, or with the mark the mermas, of the warehouse, days and type chosen.
    ''' </summary>
    Public Sub Consultar()
        dgvPromociones.DataSource = Promociones(Val(cboAlmacen.SelectedValue), dtpDesde.Value.Date, dtpHasta.Value.Date, cboTipo.SelectedValue, If(chkMerma.Checked, 1, 0))
        lblTotal.Text = "Productos: " & suma_productos
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdImprimir.Click
        If dgvPromociones.CurrentRow Is Nothing Then Exit Sub
        RaiseEvent Imprime(PromocionesImprimir(dgvPromociones.CurrentRow.Cells("Promocion").Value), Config.Paths.PathReportes & "rptPromocion.rdlc")
    End Sub
End Class
