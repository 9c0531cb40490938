Public Class usrClientes

    Event Mensaje(ByVal Texto As String)
    Event Editar(ByVal Cliente As wsFidelidad.clsCliente)

    ''' <summary>
    ''' Reloads the zones, clears the card and name, leaves the dates out and empties the grid.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        txtTarjeta.Text = ""
        txtNombre.Text = ""
        dtpDe.Checked = False
        dgvClientes.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' With "Alta de" unchecked, both dates go as 1900-01-01, which the service takes as no date
    ''' filter, as DatoCliente does; checked, the customers registered between the two dates.
    ''' </summary>
    Public Sub Consulta()
        Dim De As Date = If(dtpDe.Checked, dtpDe.Value.Date, #1/1/1900#)
        Dim A As Date = If(dtpDe.Checked, dtpA.Value.Date, #1/1/1900#)
        dgvClientes.DataSource = DatosClientes(Val(cboZona.SelectedValue), Val(txtTarjeta.Text), txtNombre.Text, De, A)
        RaiseEvent Mensaje(dgvClientes.Rows.Count & " clientes")
    End Sub

    Public Sub Cancelar()
        RaiseEvent Mensaje("")
    End Sub

    Private Sub dgvClientes_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvClientes.CellDoubleClick
        If dgvClientes.CurrentRow Is Nothing Then Exit Sub
        RaiseEvent Editar(DatoCliente(dgvClientes.CurrentRow.Cells("Zona").Value, dgvClientes.CurrentRow.Cells("Tarjeta").Value))
    End Sub
End Class
