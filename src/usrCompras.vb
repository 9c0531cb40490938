Public Class usrCompras

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Reloads the zones (and with them the purchasing warehouses), clears the supplier, sets both
    ''' dates to today and empties the grid and its total.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        txtProveedor.Text = ""
        dtpDe.Value = Today
        dtpA.Value = Today
        dgvCompras.DataSource = Nothing
        lblTotal.Text = ""
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenesCentral_Compras(Val(cboZona.SelectedValue), cboAlmacen)
    End Sub

    ''' <summary>
    ''' The supplier box takes the supplier's number; the pick writes it there.
    ''' </summary>
    Private Sub cmdProveedor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdProveedor.Click
        formulario_origen = "Proveedores"
        Dim Catalogo As New frmCatalogo
        Catalogo.ShowDialog()
        txtProveedor.Text = If(intProveedor = 0, "", CStr(intProveedor))
    End Sub

    ''' <summary>
    ''' An empty supplier box matches every supplier.
    ''' </summary>
    Public Sub Consultar()
        dgvCompras.DataSource = Compras(Val(cboZona.SelectedValue), Val(cboAlmacen.SelectedValue), dtpDe.Value.Date, dtpA.Value.Date, txtProveedor.Text)
        lblTotal.Text = "Articulos: " & suma_productos
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdImprimir.Click
        If dgvCompras.CurrentRow Is Nothing Then Exit Sub
        RaiseEvent Imprime(CompraImprimir(dgvCompras.CurrentRow.Cells("Compra").Value), Config.Paths.PathReportes & "rptCompra.rdlc")
    End Sub
End Class
