Public Class usrNuevoCanje

    Event Mensaje(ByVal Texto As String)
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    ''' <summary>
    ''' Clears the card, reloads the zones (and with them warehouses, products and their ways of
    ''' redeeming) and sets the quantity back to 1.
    ''' </summary>
    Public Sub Inicio()
        txtTarjeta.Text = ""
        lblCliente.Text = ""
        nudCantidad.Value = 1
        MuestraZonas(cboZona)
        txtTarjeta.Select()
    End Sub

    Private Sub txtTarjeta_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtTarjeta.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Try
            Dim Cliente As wsFidelidad.clsCliente = ws.ObtenerCliente(Val(txtTarjeta.Text), 0)
            lblCliente.Text = Cliente.Nombre & " - " & Convert.ToInt32(Cliente.Saldo) & " ptos"
        Catch ex As Exception
            lblCliente.Text = "No Existe el Cliente"
        End Try
    End Sub

    Private Sub cboZona_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboZona.SelectedIndexChanged
        CargaAlmacenes(Val(cboZona.SelectedValue), cboAlmacen)
        CargaProductos(Val(cboZona.SelectedValue))
        MuestraProductos(cboProducto)
    End Sub

    ''' <summary>
    ''' Lists the product's ways of redeeming in listaTipoCanje order, so the chosen index is the
    ''' chosen type.
    ''' </summary>
    Private Sub cboProducto_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboProducto.SelectedIndexChanged
        listaTipoCanje = ws.ObtenerTiposCanje(Val(cboProducto.SelectedValue))
        cboTipoCanje.Items.Clear()
        For Each Tipo As wsFidelidad.clsTiposCanje In listaTipoCanje
            cboTipoCanje.Items.Add(Tipo.Puntos & " ptos" & If(Tipo.Pesos > 0, " + $" & FormatNumber(Tipo.Pesos, 2), ""))
        Next
        If cboTipoCanje.Items.Count > 0 Then cboTipoCanje.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The points and pesos of the chosen type are per piece. What the service refuses reaches
    ''' the user as its message, and nothing prints.
    ''' </summary>
    Public Sub GuardarCanje(ByVal Usuario As String)
        Try
            Dim Tipo As wsFidelidad.clsTiposCanje = listaTipoCanje(cboTipoCanje.SelectedIndex)
            Dim Canje As New wsFidelidad.clsCanje With {.Tarjeta = Val(txtTarjeta.Text), .Almacen = Val(cboAlmacen.SelectedValue), .Producto = Val(cboProducto.SelectedValue), .Cantidad = nudCantidad.Value, .Puntos = Tipo.Puntos * nudCantidad.Value, .Pesos = Tipo.Pesos * nudCantidad.Value, .Usuario = IDUsuario}
            Dim Folio As Integer = ws.InsertaCanje(Canje)
            RaiseEvent Mensaje("Canje " & Folio & " registrado por " & Usuario & ": " & Canje.Puntos & " ptos")
            RaiseEvent Imprime(DatosImprimir(Folio), Config.Paths.PathReportes & "rptCanje.rdlc")
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub
End Class
