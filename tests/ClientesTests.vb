''' <summary>
''' xUnit tests of the client screens. Before each test the constructor opens the application,
''' clicks opc3 and keeps the usrClientes list. Consulta filters the list and reads its Tarjeta
''' column. Edita finds a zone-1 client by name and double-clicks the first row to open the editor,
''' which Editor looks up again on each read. The tests then check the grid, lblMensaje, the control
''' in pnlContenido and the service data.
''' </summary>
Public Class ClientesTests
    Inherits Entorno

    Private Clientes As usrClientes

    Public Sub New()
        Abre()
        Clic(Control(Of Button)("opc3"))
        Clientes = Control(Of usrClientes)("Clientes")
    End Sub

    Private ReadOnly Property Editor As usrEditaCliente
        Get
            Return Control(Of usrEditaCliente)("Edita")
        End Get
    End Property

    Private Function Consulta(ByVal Zona As String, Optional ByVal Tarjeta As String = "", Optional ByVal Nombre As String = "") As Object()
        Clientes.cboZona.SelectedValue = Zona
        Clientes.txtTarjeta.Text = Tarjeta
        Clientes.txtNombre.Text = Nombre
        Clic(Control(Of Button)("btnConsultar"))
        Return Columna(Clientes.dgvClientes, "Tarjeta")
    End Function

    Private Sub Edita(ByVal Nombre As String)
        Consulta("1", Nombre:=Nombre)
        ' OnCellDoubleClick is a protected DataGridView method, so it is passed to Llama by name.
        ' Cell (0, 0) relies on the name filter leaving the wanted client in the first row.
        Llama(Clientes.dgvClientes, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
    End Sub

    <Fact>
    Public Sub Lista_FiltraPorZonaTarjetaNombreYAlta()
        ' Zone 1 holds cards 100001 and 100003. Card 100002 belongs to zone 2, so filtering by its
        ' card finds nothing in zone 1.
        Assert.Equal({"100001", "100003"}, Consulta("1"))
        Assert.Equal("2 clientes", Control(Of Label)("lblMensaje").Text)
        Assert.Equal({"100003"}, Consulta("1", Nombre:="fernanda"))
        Assert.Empty(Consulta("1", Tarjeta:="100002"))
        Assert.Equal({"100002"}, Consulta("2", Tarjeta:="100002"))
        ' Checking dtpDe adds a date filter, and with this value only 100003 remains in zone 1.
        Clientes.dtpDe.Checked = True
        Clientes.dtpDe.Value = #1/1/2015#
        Assert.Equal({"100003"}, Consulta("1"))
    End Sub

    <Fact>
    Public Sub Elegido_SeEditaYSeVeEnLaListaYEnElSaldo()
        Edita("lopez")
        Assert.Equal("MARIA LOPEZ GARCIA", Editor.txtNombre.Text)
        Assert.Equal({"COAHUILA", "TORREON", "27000"}, {Editor.cboEstado.Text, Editor.cboCiudad.Text, Editor.txtCodigoPostal.Text})
        Editor.txtNombre.Text = "MARIA LOPEZ DE LEON"
        Editor.txtCalle.Text = "Calle Hidalgo 7"
        ' The state and city are set by key. The later re-edit shows city 4 as LERDO.
        Editor.cboEstado.SelectedValue = "2"
        Editor.cboCiudad.SelectedValue = "4"
        Clic(Control(Of Button)("btnGuardar"))
        Assert.Equal("Cliente 100001 actualizado", Control(Of Label)("lblMensaje").Text)
        Assert.Same(Clientes, Control(Of Panel)("pnlContenido").Controls(0))
        Consulta("1", Tarjeta:="100001")
        Assert.Equal({"MARIA LOPEZ DE LEON", "Calle Hidalgo 7"}, {Clientes.dgvClientes.Rows(0).Cells("Cliente").Value, Clientes.dgvClientes.Rows(0).Cells("Calle").Value})
        ' "leon" finds this client only because the saved name now contains it.
        Edita("leon")
        Assert.Equal("LERDO", Editor.cboCiudad.Text)
        Clic(Control(Of Button)("opc0"))
        Dim Saldo As usrSaldo = Control(Of usrSaldo)("Saldos")
        Saldo.TextBox1.Text = "100001"
        Tecla(Saldo.TextBox1, Keys.Enter)
        Assert.Equal("MARIA LOPEZ DE LEON", Saldo.txtNombre.Text)
    End Sub

    <Fact>
    Public Sub Rechazado_LoDiceSigueEditandoYNoCambiaNada()
        Edita("fernanda")
        Editor.txtCalle.Text = "Otra 1"
        ' A name made only of a space is refused as empty.
        Editor.txtNombre.Text = " "
        Clic(Control(Of Button)("btnGuardar"))
        Assert.Equal("El nombre es obligatorio", Control(Of Label)("lblMensaje").Text)
        Assert.Same(Editor, Control(Of Panel)("pnlContenido").Controls(0))
        ' Clientes(2) is card 100003, and its stored street is unchanged although the editor's
        ' street was edited.
        Assert.Equal("Blvd. Independencia 800", Servidor.Servicio.D.Clientes(2).Calle)
    End Sub

    <Fact>
    Public Sub Cancelar_LimpiaFiltrosListaYMensaje()
        Consulta("1", Nombre:="maria")
        Clic(Control(Of Button)("btnCancelar"))
        Assert.Equal("", Clientes.txtNombre.Text)
        Assert.Equal(0, Clientes.dgvClientes.Rows.Count)
        Assert.Equal("", Control(Of Label)("lblMensaje").Text)
    End Sub
End Class
