''' <summary>
''' A user control that looks up a customer's points balance from a card number and shows the name,
''' points and zone. Inicio picks the input source: a serial port, a keyboard-wedge reader through
''' CtrLector, or typing with Enter. Each source ends in ConsultarSaldo, which writes results
''' through SetText so non-UI threads can use it. Clicking the points label opens frmCatalogo for
''' transaction details, and that form's Imprime event is passed on through this control's own
''' Imprime.
''' </summary>
Public Class usrSaldo
    
    Private WithEvents CtrLector As New Tools.cLectorTeclado

    ''' <summary>
    ''' Set only by ConsultaMaquinaUSB and False when that lookup fails; when True, reader
    ''' keystrokes are processed and Enter in TextBox1 is ignored.
    ''' </summary>
    Private LectorUSB As Boolean = False
    Event Imprime(ByVal Datos As DataTable, ByVal RutaReporte As String)
    Private Sub Imprimir(ByVal Datos As DataTable, ByVal RutaReporte As String)
        RaiseEvent Imprime(Datos, RutaReporte)
    End Sub

    ''' <summary>
    ''' The machine lookup must run before the ReadOnly lines, since they depend on LectorUSB;
    ''' typing is possible only when there is no port and no USB reader.
    ''' </summary>
    Public Sub Inicio()
        Label2.Image = BuscaPuerto()
        ConsultaMaquinaUSB(My.Computer.Name)
        If TienePuerto Then
            Try
                ' Closing first lets Inicio run again without failing on an already open port.
                If RS232.IsOpen Then RS232.Close()
                RS232.PortName = "COM8"
                RS232.Open()
            Catch ex As Exception
            End Try
        Else
            CtrLector.Iniciar(TextBox1)
        End If

        TextBox1.ReadOnly = TienePuerto
        If LectorUSB Then TextBox1.ReadOnly = True
        Limpiar1()
    End Sub

    Private Sub CtrLectorTeclado1_KeyPresionada(ByVal Key As String) Handles CtrLector.KeyPresionada
        If LectorUSB = False Then Exit Sub

        ' The raw keystroke string goes through FormatoLectura before the numeric check, so the
        ' box shows the formatted value.
        Dim cadena As String = ws.FormatoLectura(Key)
        TextBox1.Text = cadena
        ' The check keeps non-numeric reads from reaching ConsultarSaldo.
        If IsNumeric(cadena) Then
            ConsultarSaldo(cadena)
        Else
            Limpiar1()
        End If
    End Sub
    ''' <summary>
    ''' Resets every result field to its placeholder and returns focus to TextBox1 so the next read
    ''' or keystroke lands there.
    ''' </summary>
    Private Sub Limpiar1()
        TextBox1.Text = ""
        lblNombre.Text = "."
        txtNombre.Text = "."
        lblPuntos.Text = "0 ptos"
        lblZona.Text = ""
        TextBox1.Select()
    End Sub
    Private Sub ConsultarSaldo(ByVal Cliente As String)
        Try
            Dim Con As wsFidelidad.clsCliente = ws.ObtenerCliente(Cliente, 0)
            SetText(Con.Nombre, lblNombre)
            SetText(Con.Nombre, txtNombre)
            ' Convert.ToInt32 rounds rather than truncates, so a Saldo of 152.7 shows as "153
            ' ptos".
            SetText(Convert.ToInt32(Con.Saldo) & " ptos", lblPuntos)
            SetText(Con.strZona, lblZona)

        Catch ex As Exception
            ' Any failure, not found or service error, shows the same result.
            SetText("No Existe el Cliente", lblNombre)
            SetText("No Existe el Cliente", txtNombre)
            SetText("0 ptos", lblPuntos)
            SetText("", lblZona)
            ' Clearing the shared zone keeps a previous customer's zone from outliving a failed
            ' lookup.
            ZonaCliente = ""
        End Try
    End Sub
    Private Function ConsultaMaquinaUSB(ByVal Maquina As String)
        Dim bolLector As Boolean
        Try
            Dim conMaquina As wsFidelidad.clsMaquinaLector = ws.ObtieneMaquinaLector(Maquina, 0)
            bolLector = conMaquina.bolLectorUSB
            LectorUSB = bolLector
        Catch ex As Exception
            bolLector = False
            LectorUSB = bolLector
        End Try
        ' Label2 only gets a new image when a reader is present; otherwise it keeps the one
        ' BuscaPuerto set in Inicio.
        If bolLector Then
            Label2.Image = My.Resources.TarjetaUGOn
            Label2.Text = "Lector VZN"
        Else
            Label2.Text = "Lector Tarjeta"
        End If

        Return bolLector
    End Function
    Private Sub usrSaldo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    End Sub
    ''' <summary>
    ''' Public entry point for serial data; it may run off the UI thread, hence SetText.
    ''' </summary>
    Public Sub RS232_DatoRecibido(ByVal Dato As String)
        SetText(Dato, TextBox1)
        ConsultarSaldo(Dato)
    End Sub
    Public Delegate Sub SetTextCallback(ByVal [text] As String, ByVal ctr As Control)
    ''' <summary>
    ''' When called from another thread, it re-invokes itself on the control's thread, where the
    ''' second pass takes the Else branch.
    ''' </summary>
    Private Sub SetText(ByVal [text] As String, ByVal ctr As Control)
        If ctr.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {[text], ctr})
        Else
            ctr.Text = [text]
        End If
    End Sub
    ''' <summary>
    ''' frmCatalogo reads formulario_origen to choose its mode; afterwards intCliente of 0 means
    ''' nothing was chosen and the display is left unchanged.
    ''' </summary>
    Private Sub cmdNombre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNombre.Click
        formulario_origen = "NombreCliente"
        Dim formulariocatalogo As New frmCatalogo
        formulariocatalogo.ShowDialog()

        If intCliente = 0 Then Exit Sub

        lblPuntos.Text = SaldoClienteXNombre & " ptos"
        txtNombre.Text = UCase(strNombreCliente)
        lblNombre.Text = UCase(strNombreCliente)
        lblZona.Text = "Cliente Pertenece A: " & ZonaCliente

        TextBox1.Text = intCliente
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If LectorUSB = True Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(TextBox1.Text) Then
                ConsultarSaldo(TextBox1.Text)
            Else
                Limpiar1()
            End If
        End If
    End Sub
    Private Sub TextBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        Limpiar1()
    End Sub
    ''' <summary>
    ''' The current card text goes to the catalog through NumeroTarjeta, and the handler forwards
    ''' its print requests to this control's parent.
    ''' </summary>
    Private Sub lblPuntos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPuntos.Click
        NumeroTarjeta = TextBox1.Text

        formulario_origen = "DetalleTransacciones"
        Dim frmCat As New frmCatalogo
        AddHandler frmCat.Imprime, AddressOf Imprimir
        frmCat.ShowDialog()
        frmCat.Dispose()
    End Sub
End Class
