Public Class usrReporteMovimientos

    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Reloads the zones (and with them the warehouses and the products) and the movement types,
    ''' sets both dates to today and empties the grid.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        cboTipo.DisplayMember = "DESCRIPCION"
        cboTipo.ValueMember = "Tipo"
        cboTipo.DataSource = CargarTiposMovimientos()
        dtpDesde.Value = Today
        dtpHasta.Value = Today
        dgvMovimientos.DataSource = Nothing
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenes(Val(cboZona.SelectedValue), cboAlmacen)
        CargaProductos_con_Todos(Val(cboZona.SelectedValue))
        MuestraProductos(cboProducto)
    End Sub

    ''' <summary>
    ''' The movements of the warehouse, days, product (0 is all) and type; redemptions (type "5")
    ''' come with their own columns.
    ''' </summary>
    Public Sub consultar()
        dgvMovimientos.DataSource = BitacoraMovimientos(Val(cboAlmacen.SelectedValue), dtpDesde.Value.Date, dtpHasta.Value.Date, Val(cboProducto.SelectedValue), cboTipo.SelectedValue)
    End Sub

    Public Sub Imprimir()
        RaiseEvent Imprime(Bitacora(Val(cboAlmacen.SelectedValue), dtpDesde.Value.Date, dtpHasta.Value.Date, Val(cboProducto.SelectedValue), cboTipo.SelectedValue), Config.Paths.PathReportes & "rptBitacora.rdlc")
    End Sub
End Class
