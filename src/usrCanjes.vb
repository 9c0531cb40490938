Public Class usrCanjes

    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Reloads the zones (and with them the warehouses), clears the card and name filters, sets
    ''' both dates to today and empties the grid.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        txtTarjeta.Text = ""
        txtNombre.Text = ""
        dtpDe.Value = Today
        dtpA.Value = Today
        dgvCanjes.DataSource = Nothing
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenes(Val(cboZona.SelectedValue), cboAlmacen)
    End Sub

    ''' <summary>
    ''' An empty card box matches every card, an empty name every name.
    ''' </summary>
    Public Sub Consulta()
        dgvCanjes.DataSource = Datos(Val(cboZona.SelectedValue), Val(cboAlmacen.SelectedValue), Val(txtTarjeta.Text), txtNombre.Text, dtpDe.Value.Date, dtpA.Value.Date)
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdImprimir.Click
        If dgvCanjes.CurrentRow Is Nothing Then Exit Sub
        RaiseEvent Imprime(DatosImprimir(dgvCanjes.CurrentRow.Cells("FolioCanje").Value), Config.Paths.PathReportes & "rptCanje.rdlc")
    End Sub
End Class
