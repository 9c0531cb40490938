''' <summary>
''' Edits one customer that comes from the loyalty service. Inicio must run before Cliente is set.
''' It drops the held customer, blanks the text boxes placed directly on the control, clears both
''' marks and binds the states. Setting DataSource normally raises cboEstado's change, which binds
''' that state's cities. Setting Cliente keeps the object in mCliente and asks the service for the
''' state of its city. It selects that state first, so the city list is reloaded for it before the
''' city is selected there. Setting it to Nothing throws at the first field read. GuardarCliente
''' writes the edited fields back onto that same object, leaves the card number as it was, and sends
''' the object to EditaCliente. Any exception in that path, an unset customer included, is reported
''' through Mensaje instead of escaping.
''' </summary>
Public Class usrEditaCliente

    Event Mensaje(ByVal Texto As String)
    Event Termino()
    Private mCliente As wsFidelidad.clsCliente

    ''' <summary>
    ''' Setting it shows the customer; its city's state is looked up so both lists stand on it.
    ''' </summary>
    Public Property Cliente As wsFidelidad.clsCliente
        Get
            Return mCliente
        End Get
        Set(ByVal value As wsFidelidad.clsCliente)
            mCliente = value
            txtTarjeta.Text = value.Tarjeta
            txtNombre.Text = value.Nombre
            txtRFC.Text = value.RFC
            txtCalle.Text = value.Calle
            txtColonia.Text = value.Colonia
            cboEstado.SelectedValue = CStr(ws.DatosCiudad(value.Ciudad).Estado)
            cboCiudad.SelectedValue = CStr(value.Ciudad)
            txtCodigoPostal.Text = value.CodigoPostal
            txtTelefono1.Text = value.Telefono1
            txtTelefono2.Text = value.Telefono2
            txtCorreo.Text = value.Correo
            chkActiva.Checked = value.Activa
            chkEnviaCorreo.Checked = value.EnviaCorreo
        End Set
    End Property

    Public Sub Inicio()
        mCliente = Nothing
        For Each Caja As TextBox In Controls.OfType(Of TextBox)()
            Caja.Text = ""
        Next
        chkActiva.Checked = False
        chkEnviaCorreo.Checked = False
        cboEstado.DisplayMember = "Estado"
        cboEstado.ValueMember = "ID"
        cboEstado.DataSource = CargaEstados()
    End Sub

    Private Sub cboEstado_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboEstado.SelectedIndexChanged
        cboCiudad.DisplayMember = "Ciudad"
        cboCiudad.ValueMember = "ID"
        cboCiudad.DataSource = CargaCiudades(Val(cboEstado.SelectedValue))
    End Sub

    ''' <summary>
    ''' Sends the customer with the edited fields; the service's answer is told either way, and
    ''' only a saved one ends the edit.
    ''' </summary>
    Public Sub GuardarCliente()
        Try
            mCliente.Nombre = txtNombre.Text
            mCliente.RFC = txtRFC.Text
            mCliente.Calle = txtCalle.Text
            mCliente.Colonia = txtColonia.Text
            mCliente.Ciudad = Val(cboCiudad.SelectedValue)
            mCliente.CodigoPostal = txtCodigoPostal.Text
            mCliente.Telefono1 = txtTelefono1.Text
            mCliente.Telefono2 = txtTelefono2.Text
            mCliente.Correo = txtCorreo.Text
            mCliente.Activa = chkActiva.Checked
            mCliente.EnviaCorreo = chkEnviaCorreo.Checked
            Dim Respuesta As wsFidelidad.clsRespuesta = ws.EditaCliente(mCliente)
            RaiseEvent Mensaje(Respuesta.Mensaje)
            If Respuesta.Valor Then RaiseEvent Termino()
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub
End Class
