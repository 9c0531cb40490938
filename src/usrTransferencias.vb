Public Class usrTransferencias

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Private Lineas As New DataTable

    ''' <summary>
    ''' Clears the comments and reloads the zones (and with them the warehouses, the products and
    ''' an empty list of lines).
    ''' </summary>
    Public Sub Inicio()
        txtComentarios.Text = ""
        nudCantidad.Value = 1
        MuestraZonas(cboZona)
    End Sub

    ''' <summary>
    ''' A transfer sends from a central warehouse of the zone to any warehouse of it; a new zone
    ''' starts the lines again.
    ''' </summary>
    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenesCentral(Val(cboZona.SelectedValue), cboDe)
        CargaAlmacenes(Val(cboZona.SelectedValue), cboA)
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
    ''' Every line must be covered by the stock of the sending warehouse before anything is
    ''' recorded. The lines then go under the folio that follows the last one, and it prints.
    ''' </summary>
    Public Sub Guardar()
        If Lineas.Rows.Count = 0 Then RaiseEvent Mensaje("Agregue al menos un producto") : Exit Sub
        Try
            Dim Falta As String = FaltaExistencia(Val(cboDe.SelectedValue), cboDe.Text, Lineas)
            If Falta <> "" Then RaiseEvent Mensaje(Falta) : Exit Sub
            Dim Traspaso As Integer = ws.UltimoTraspaso() + 1
            For Each Linea As DataRow In Lineas.Rows
                ws.spInsertaTransferencia(Traspaso, Val(cboDe.SelectedValue), Val(cboA.SelectedValue), Linea("Producto"), Linea("Cantidad"), txtComentarios.Text, IDUsuario)
            Next
            RaiseEvent Mensaje("Traspaso " & Traspaso & " registrado: " & Lineas.Compute("Sum(Cantidad)", "") & " productos de " & cboDe.Text & " a " & cboA.Text)
            RaiseEvent Imprime(TraspasoImprimir(Traspaso), Config.Paths.PathReportes & "rptTraspaso.rdlc")
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub
End Class
