Public Class usrExistenciaMinima

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Reloads the zones (and with them the warehouses and the products), clears the minimum mark
    ''' and empties the grid.
    ''' </summary>
    Public Sub Inicio()
        MuestraZonas(cboZona)
        chkMinimo.Checked = False
        dgvExistencias.DataSource = Nothing
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenes(Val(cboZona.SelectedValue), cboAlmacen)
        CargaProductos_con_Todos(Val(cboZona.SelectedValue))
        MuestraProductos(cboProducto)
    End Sub

    Private Sub cmdConsultar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdConsultar.Click
        Consultar()
    End Sub

    ''' <summary>
    ''' The stock of the warehouse's products (product 0 is all of them), or with the mark only
    ''' those at or below their minimum. Only REVISION, where the counted stock is typed, can be
    ''' edited.
    ''' </summary>
    Public Sub Consultar()
        dgvExistencias.DataSource = ExistenciaMinima(Val(cboZona.SelectedValue), Val(cboAlmacen.SelectedValue), "CONSULTA", Val(cboProducto.SelectedValue), If(chkMinimo.Checked, 1, 0))
        For Each Columna As DataGridViewColumn In dgvExistencias.Columns
            Columna.ReadOnly = Columna.Name <> "REVISION"
        Next
    End Sub

    ''' <summary>
    ''' Every row whose counted stock differs from its stock becomes a line of one adjustment, by
    ''' the difference; today's adjustments of this machine in the warehouse then print, and the
    ''' grid shows the new stock.
    ''' </summary>
    Public Sub Guardar()
        dgvExistencias.EndEdit()
        Dim Diferencias = dgvExistencias.Rows.Cast(Of DataGridViewRow).Where(Function(r) Val(r.Cells("REVISION").Value) <> Val(r.Cells("EXISTENCIA").Value)).ToList()
        If Diferencias.Count = 0 Then RaiseEvent Mensaje("No hay diferencias que ajustar") : Exit Sub
        Try
            Dim Ajuste As Integer = ws.ultimoajuste() + 1
            For Each Fila As DataGridViewRow In Diferencias
                ws.InsertaAjuste(Ajuste, Fila.Cells("ALMACEN").Value, Fila.Cells("NOPRODUCTO").Value, Val(Fila.Cells("REVISION").Value) - Val(Fila.Cells("EXISTENCIA").Value), My.Computer.Name, IDUsuario)
            Next
            RaiseEvent Mensaje("Ajuste " & Ajuste & " registrado: " & Diferencias.Count & " productos de " & cboAlmacen.Text)
            RaiseEvent Imprime(AjustesImprimir(Today, Val(cboAlmacen.SelectedValue)), Config.Paths.PathReportes & "rptAjustes.rdlc")
            Consultar()
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub
End Class
