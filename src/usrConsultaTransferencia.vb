''' <summary>
''' Queries the transfers between warehouses of one zone and prints any one of them. Inicio fills
''' the zones, and each zone change reloads two lists: the sending list gets the zone's central
''' warehouses and the receiving list gets all of its warehouses. Inicio also binds the statuses,
''' clears the dates and empties the grid. Consultar sends both warehouse values, the dates without
''' their time and the status to Traspasos, then shows the shared suma_productos as the total. The
''' print button takes the Traspaso cell of the current row and raises Imprime; with no row selected
''' nothing is raised.
''' </summary>
Public Class usrConsultaTransferencia

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Reloads the zones (and with them the warehouses) and the statuses, sets both dates to today
    ''' and empties the grid and its total.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        cboEstatus.DisplayMember = "DESCRIPCION"
        cboEstatus.ValueMember = "Tipo"
        cboEstatus.DataSource = EstatusTraspasos()
        dtpDesde.Value = Today
        dtpHasta.Value = Today
        dgvTraspasos.DataSource = Nothing
        lblTotal.Text = ""
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenesCentral(Val(cboZona.SelectedValue), cboDe)
        CargaAlmacenes(Val(cboZona.SelectedValue), cboA)
    End Sub

    Public Sub Consultar()
        dgvTraspasos.DataSource = Traspasos(Val(cboDe.SelectedValue), Val(cboA.SelectedValue), dtpDesde.Value.Date, dtpHasta.Value.Date, Val(cboEstatus.SelectedValue))
        lblTotal.Text = "Productos: " & suma_productos
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdImprimir.Click
        If dgvTraspasos.CurrentRow Is Nothing Then Exit Sub
        RaiseEvent Imprime(TraspasoImprimir(dgvTraspasos.CurrentRow.Cells("Traspaso").Value), Config.Paths.PathReportes & "rptTraspaso.rdlc")
    End Sub
End Class
