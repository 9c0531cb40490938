''' <summary>
''' Lookup dialog. What it looks up depends on formulario_origen, set by the caller before it is
''' created: "NombreCliente" picks a customer by name, "DetalleTransacciones" lists the
''' transactions of NumeroTarjeta and prints them, "Proveedores" picks an active supplier.
''' </summary>
Public Class frmCatalogo

    ''' <summary>
    ''' Raised by the print button with a freshly queried table and the full report path. The dialog
    ''' prints nothing itself, so with no handler attached the click has no visible effect.
    ''' </summary>
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)

    Private Sub frmCatalogo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Any other value of formulario_origen leaves every control as designed and loads nothing.
        Select Case formulario_origen
            Case "NombreCliente"
                Text = "Clientes por nombre"
                ' Zero tells the caller that nothing was picked.
                intCliente = 0
                dtpDe.Visible = False
                dtpA.Visible = False
                cmdImprimir.Visible = False
            Case "DetalleTransacciones"
                Text = "Transacciones de la tarjeta " & NumeroTarjeta
                txtBuscar.Visible = False
                cmdAceptar.Visible = False
                ' Starts a year back, so the automatic search below already covers the last year
                ' up to whatever dtpA holds.
                dtpDe.Value = Today.AddYears(-1)
                Buscar()
            Case "Proveedores"
                Text = "Proveedores"
                intProveedor = 0
                dtpDe.Visible = False
                dtpA.Visible = False
                cmdImprimir.Visible = False
                Buscar()
        End Select
    End Sub

    ''' <summary>
    ''' Load calls this directly for transactions and suppliers. Customers wait for a typed name and
    ''' a press of the button.
    ''' </summary>
    Private Sub Buscar() Handles cmdBuscar.Click
        Select Case formulario_origen
            Case "NombreCliente"
                BuscaClienteXNombre(txtBuscar.Text)
                dgvDatos.DataSource = dtProveedores
            Case "DetalleTransacciones"
                ' The card number fills both of the first two arguments, and .Date drops the time
                ' of each picker.
                BuscarTransacciones(NumeroTarjeta, NumeroTarjeta, dtpDe.Value.Date, dtpA.Value.Date)
                dgvDatos.DataSource = dtTransacciones
            Case "Proveedores"
                ' Suppliers of every zone whose name holds the text.
                BuscaProveedores(0, txtBuscar.Text, "")
                dgvDatos.DataSource = dtProveedores
        End Select
    End Sub

    Private Sub Elegir() Handles cmdAceptar.Click, dgvDatos.CellDoubleClick
        If dgvDatos.CurrentRow Is Nothing Then Exit Sub
        ' The cast needs a bound source whose rows surface as DataRowView. Every column name read
        ' below must exist in that table, or the indexer throws.
        Dim Fila As DataRowView = dgvDatos.CurrentRow.DataBoundItem
        Select Case formulario_origen
            Case "NombreCliente"
                ' Both fields get the card number. A nonzero intCliente is what tells the caller
                ' that a customer was picked.
                intCliente = Fila("Tarjeta")
                TarjetaClienteNombre = Fila("Tarjeta")
                strNombreCliente = Fila("Nombre")
                SaldoClienteXNombre = Fila("Saldo")
                ZonaCliente = Fila("Zona")
            Case "Proveedores"
                ' Callers compare intProveedor with 0 after ShowDialog; the other supplier fields
                ' are only read when it is nonzero.
                intProveedor = Fila("intProveedor")
                strProveedor = Fila("strProveedor")
                strRFCProveedor = Fila("strRFC")
                strDireccionProveedor = Fila("strDireccion")
                strNoInteriorProveedor = Fila("strNoInterior")
                strNoExteriorProveedor = Fila("strNoExterior")
                strColoniaProveedor = Fila("strColonia")
                strMunicipioProveedor = Fila("strMunicipio")
                strEstadoProveedor = Fila("strEstado")
                strTelefonoProveedor = Fila("strTelefono")
                strTelefono2Proveedor = Fila("strTelefono2")
            Case Else
                Exit Sub
        End Select
        ' Reached only after a pick, so the shared fields are filled before ShowDialog returns to
        ' the caller.
        Close()
    End Sub

    Private Sub cmdImprimir_Click() Handles cmdImprimir.Click
        ' Queries again with the pickers' current dates instead of printing the grid's rows, so
        ' dates changed without searching still reach the report.
        RaiseEvent Imprime(TransaccionesImprimir(NumeroTarjeta, NumeroTarjeta, dtpDe.Value.Date, dtpA.Value.Date), Config.Paths.PathReportes & "rptTransacciones.rdlc")
    End Sub
End Class
