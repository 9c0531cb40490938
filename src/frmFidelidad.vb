' Hosts a set of user controls as numbered options, shows the right toolbar buttons for the active
' option, and routes each button click to that option's control. At startup it loads or creates
' the XML configuration, reads the user's permission rows, and registers every control with
' AgregarOpcion, with or without icons depending on permission. The shared Variable value is set
' just before a save or query, and the common Imprime handler reads it to decide which option to
' return to before printing. The Select cases treat each control by the position in which it was
' registered, so the registration order and the index numbers in the click and selection handlers
' must stay in step.
Imports SIO8Fidelidad.wsFidelidad
Imports System.IO
Imports System.Xml
Imports SIO8Fidelidad.ModGlobal
Imports SIO8Fidelidad.wsComprasNet
Public Class frmFidelidad
    ''' <summary>
    ''' Configuration file next to the executable; it is read at startup, or created with a default
    ''' reports path if it does not exist.
    ''' </summary>
    Private RutaXml As String = Path.Combine(Application.StartupPath, "cfgSIO8Fidelidad.xml")
    ''' <summary>
    ''' Each control is created once with the form and reused for the form's lifetime; the
    ''' EstadoInicio methods and button cases call its Inicio to reset it rather than creating a new
    ''' one.
    ''' </summary>
    Private WithEvents Saldo As New usrSaldo
    Private WithEvents Canjes As New usrCanjes
    Private WithEvents NuevoCanje As New usrNuevoCanje
#Region "Clientes"
    Private WithEvents Cliente As New usrClientes
    Private WithEvents NuevoCliente As New usrEditaCliente
#End Region
    Private WithEvents Compras As New usrCompras
    Private WithEvents NuevaCompra As New usrNuevaCompra
    Private WithEvents Transferencia As New usrTransferencias
    Private WithEvents ConsultaTransferencia As New usrConsultaTransferencia
    Private WithEvents Promociones As New usrPromociones
    Private WithEvents ConsultaPromociones As New usrConsultaPromociones
    Private WithEvents ExistenciaMinima As New usrExistenciaMinima
    Private WithEvents BitacoraMovimientos As New usrReporteMovimientos
#Region "Funciones Prinncipal"

    ''' <summary>
    ''' Posicion is the index of the active option and BotonTexto the button caption, which must
    ''' match exactly a caption added by that option's EstadoInicio method; a caption with no
    ''' matching Case does nothing.
    ''' </summary>
    Private Sub frmPrincipal_Boton_Click(Posicion As Integer, BotonTexto As String) Handles Me.Boton_Click
        Select Case Posicion
            Case 0
                Select Case BotonTexto
                    Case "Cancelar"
                        Saldo.Inicio()
                End Select
            Case 1
                Select Case BotonTexto
                    Case "Consultar" : Canjes.Consulta()
                    Case "Nuevo" : SeleccionaOpcion(2)
                End Select
            Case 2
                Select Case BotonTexto
                    Case "Guardar"
                        ' Setting 0 before saving makes Imprime switch back to the exchanges list
                        ' (option 1) and reset it when NuevoCanje raises its print event.
                        Variable = 0
                        NuevoCanje.GuardarCanje(Usuario)
                    Case "Cancelar"
                        ' Cancel leaves the new-exchange screen and returns to a freshly reset
                        ' exchanges list.
                        SeleccionaOpcion(1)
                        Canjes.Inicio()
                End Select
            Case 3
                Select Case BotonTexto
                    Case "Consultar"
                        Variable = 1
                        Cliente.Consulta()
                    Case "Cancelar"
                        ' Inicio runs before Cancelar, so the control is reset first and then
                        ' given its cancel step.
                        Cliente.Inicio()
                        Cliente.Cancelar()
                End Select
            Case 4
                Select Case BotonTexto
                    Case "Guardar" : NuevoCliente.GuardarCliente()
                    Case "Cancelar"
                        SeleccionaOpcion(3)
                        Cliente.Inicio()
                End Select
            ' Case 6 comes before Case 5 here, which is harmless because Select Case matches by
            ' value, not by order. Variable is set to 2 for any button on this option, so a later
            ' print switches to option 6.
            Case 6
                Variable = 2 'Para control de impresion
                Select Case BotonTexto
                    Case "Consultar"
                        Compras.Consultar()
                    Case "Cerrar"
                        SeleccionaOpcion(5)
                        NuevaCompra.Inicio()
                End Select
            Case 5
                Variable = 2
                Select Case BotonTexto
                    Case "Consultar" : SeleccionaOpcion(6) : Compras.Inicio()
                    Case "Guardar"
                        ' 99999 matches none of the values Imprime tests, so printing after saving
                        ' a purchase keeps the current option on screen instead of switching.
                        Variable = 99999 'Manda a imprmir la compra desde el formulario padre
                        NuevaCompra.Guardar()
                End Select


            Case 7
                Select Case BotonTexto
                    Case "Consultar" : SeleccionaOpcion(8) : ConsultaTransferencia.Inicio()
                    Case "Guardar"
                        ' With 7, Imprime reselects option 7 and resets the transfer control after
                        ' saving, clearing it for the next transfer.
                        Variable = 7 'para el imprimir
                        Transferencia.Guardar()
                End Select
            Case 8
                Select Case BotonTexto
                    Case "Consultar"
                        ' As with purchases, 99999 makes the print triggered by this query stay on
                        ' the query screen.
                        Variable = 99999
                        ConsultaTransferencia.Consultar()

                    Case "Cerrar"
                        SeleccionaOpcion(7)
                        Transferencia.Inicio()
                End Select
            Case 9
                ' Variable is 9 for both buttons, so any print raised from promotions reselects
                ' option 9.
                Variable = 9
                Select Case BotonTexto
                    Case "Consultar" : SeleccionaOpcion(10) : ConsultaPromociones.Inicio()
                    Case "Guardar" : Promociones.Guardar()

                End Select
            Case 10
                Select Case BotonTexto
                    Case "Consultar"
                        ' Imprime has no branch for 10, so printing from the promotions query
                        ' leaves this screen shown.
                        Variable = 10
                        ConsultaPromociones.Consultar()
                    Case "Cerrar" : SeleccionaOpcion(9) : Promociones.Inicio()
                End Select
            Case 11
                ' Neither 987 nor the 11 set on Consultar is tested by Imprime, so printing from
                ' this option never switches options; Revision runs with 987.
                Variable = 987
                Select Case BotonTexto
                    Case "Consultar"
                        Variable = 11
                        ExistenciaMinima.Consultar()
                    Case "Revision" : ExistenciaMinima.Guardar()


                End Select
            Case 12
                ' The same applies here: 9871 and 12 are not tested by Imprime, so printing the
                ' movement log stays on this option.
                Variable = 9871
                Select Case BotonTexto
                    Case "Consultar"
                        Variable = 12
                        BitacoraMovimientos.consultar()
                    Case "Imprimir"
                        Variable = 12
                        BitacoraMovimientos.Imprimir()

                End Select
        End Select
    End Sub
    ''' <summary>
    ''' A version mismatch reported by the base form closes this form.
    ''' </summary>
    Private Sub frmPrincipal_ErrorVersion() Handles Me.ErrorVersion
        Me.Close()
    End Sub
    Private Sub frmPrincipal_Inicio() Handles Me.Inicio
        ' An exception anywhere in this block ends setup at that point and shows its message, so
        ' options not yet added stay missing.
        Try
            Icono = My.Resources.testimonials_32
            Titulo = "Fidelidad"
            ValidaServicio()
            ' Configuration errors are caught and ignored so the rest of startup continues with
            ' whatever Config already holds.
            Try
                If File.Exists(RutaXml) Then
                    Config = ObtieneConfiguracion(Of Configuracion)(RutaXml)
                Else
                    ' With no file, a default configuration with a reports path is built and
                    ' written; it is reloaded from disk only if the write succeeds, otherwise the
                    ' in-memory default stays in use.
                    Config.Paths = New clsPaths
                    Config.Paths.PathReportes = "C:\GalnodorSystem\Reportes\"
                    If GuardarConfiguracion(Of Configuracion)(RutaXml, Config) Then Config = ObtieneConfiguracion(Of Configuracion)(RutaXml)
                End If
            Catch ex As Exception

            End Try
            ' The user identifier is looked up through the web service using the user name with a
            ' fixed domain prefix.
            IDUsuario = ws.ObtenerUsuario("GALNODOR\" & Usuario)
            ' Name and Text are set before the controls are registered below.
            Saldo.Name = "Saldos"
            Saldo.Text = "Saldo"
            Canjes.Name = "Canjes"
            Canjes.Text = "Canje"
            NuevoCanje.Name = "Nuevo"
            NuevoCanje.Text = "NuevoCanje"
            Cliente.Name = "Clientes"
            Cliente.Text = "Cliente"
            NuevoCliente.Name = "Edita"
            NuevoCliente.Text = "EditaCliente"
            Compras.Name = "Compras"
            Compras.Text = "Compras"
            NuevaCompra.Name = "+Compra"
            NuevaCompra.Text = "Compra"
            Transferencia.Name = "Traspasos"
            Transferencia.Text = "Traspasos"
            ConsultaTransferencia.Name = "B.Trapasos"
            ConsultaTransferencia.Text = "B.Trapasos"
            Promociones.Name = "Promociones"
            Promociones.Text = "Promociones"
            ConsultaPromociones.Name = "B. Promos"
            ConsultaPromociones.Text = "B. Promos"
            ExistenciaMinima.Name = "ReOrden"
            ExistenciaMinima.Text = "Inventarios-Ajustes"
            BitacoraMovimientos.Name = "Movimientos"
            BitacoraMovimientos.Text = "Movimientos"
            ' For the first three descriptions the flag is set only when Valor is True; for the
            ' other six the mere presence of the row sets the flag, whatever Valor holds. Flags
            ' are only ever set to True here.
            For Each row In Permisos_Usuario.Rows
                Select Case row("Descripcion")
                    Case "Consulta Saldo" : If row("Valor") = True Then Permiso1 = True
                    Case "Consulta Canje" : If row("Valor") = True Then Permiso2 = True
                    Case "Realiza Canje" : If row("Valor") = True Then Permiso3 = True
                    Case "Clientes" : Permiso4 = True
                    Case "Compras" : Permiso5 = True
                    Case "Traspasos" : Permiso6 = True
                    Case "Promociones" : Permiso7 = True
                    Case "ReOrden" : Permiso8 = True
                    Case "Movimientos" : Permiso9 = True
                End Select
            Next
            ' Every control is registered in both branches, with icons and a final True when
            ' permitted and with Nothing and False otherwise, so each control keeps the same index
            ' whatever the user's permissions. Saldo is the only control passed True as the second
            ' argument.
            If Permiso1 = True Then
                AgregarOpcion(Saldo, True, "", My.Resources.animation1, My.Resources.animation, True)
                AddHandler Saldo.Imprime, AddressOf Imprime
                ' Data arriving on the serial port is handed straight to the balance control.
                AddHandler RS232.DatoRecibido, AddressOf Saldo.RS232_DatoRecibido
            Else
                AgregarOpcion(Saldo, False, "", Nothing, Nothing, False)
            End If
            If Permiso2 = True Then
                AgregarOpcion(Canjes, False, "", My.Resources.e_commerce21, My.Resources.e_commerce2, True)
                AddHandler Canjes.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(Canjes, False, "", Nothing, Nothing, False)
            End If
            ' The new-exchange control has no icon in either branch; it is reached through the
            ' Nuevo button of option 1, and permission only decides whether its message and print
            ' events are handled.
            If Permiso3 = True Then
                AgregarOpcion(NuevoCanje, False, "", Nothing, Nothing, False)
                AddHandler NuevoCanje.Mensaje, AddressOf MuestraMensaje
                AddHandler NuevoCanje.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(NuevoCanje, False, "", Nothing, Nothing, False)
            End If
            If Permiso4 = True Then
                AgregarOpcion(Cliente, False, "", My.Resources.credit_card21, My.Resources.credit_card2, True)
                AddHandler Cliente.Mensaje, AddressOf MuestraMensaje
                AgregarOpcion(NuevoCliente, False, "", Nothing, Nothing, False)
                AddHandler NuevoCliente.Mensaje, AddressOf MuestraMensaje
                AddHandler NuevoCliente.Termino, AddressOf Termino
            Else
                AgregarOpcion(Cliente, False, "", Nothing, Nothing, False) : AgregarOpcion(NuevoCliente, False, "", Nothing, Nothing, False)
            End If
            If Permiso5 = True Then
                ' NuevaCompra is registered before Compras, so it takes index 5 and Compras index
                ' 6, matching Case 5 (Guardar calls NuevaCompra) and Case 6 (Consultar calls
                ' Compras) in the click handler.
                AgregarOpcion(NuevaCompra, False, "", My.Resources.shoping_cart1, My.Resources.shoping_cart, True)
                AgregarOpcion(Compras, False, "", Nothing, Nothing, False)
                AddHandler NuevaCompra.Mensaje, AddressOf MuestraMensaje
                AddHandler Compras.Mensaje, AddressOf MuestraMensaje
                AddHandler Compras.Imprime, AddressOf Imprime
                AddHandler NuevaCompra.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(NuevaCompra, False, "", Nothing, Nothing, False) : AgregarOpcion(Compras, False, "", Nothing, Nothing, False)
            End If
            If Permiso6 = True Then
                AgregarOpcion(Transferencia, False, "", My.Resources.competitors1, My.Resources.competitors, True)
                AddHandler Transferencia.Mensaje, AddressOf MuestraMensaje
                AddHandler Transferencia.Imprime, AddressOf Imprime
                AgregarOpcion(ConsultaTransferencia, False, "", Nothing, Nothing, False)
                AddHandler ConsultaTransferencia.Mensaje, AddressOf MuestraMensaje
                AddHandler ConsultaTransferencia.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(Transferencia, False, "", Nothing, Nothing, False) : AgregarOpcion(ConsultaTransferencia, False, "", Nothing, Nothing, False)
            End If
            If Permiso7 = True Then
                AgregarOpcion(Promociones, False, "", My.Resources.best_product1, My.Resources.best_product, True)
                AddHandler Promociones.Mensaje, AddressOf MuestraMensaje
                AddHandler Promociones.Imprime, AddressOf Imprime
                AgregarOpcion(ConsultaPromociones, False, "", Nothing, Nothing, False)
                AddHandler ConsultaPromociones.Mensaje, AddressOf MuestraMensaje
                AddHandler ConsultaPromociones.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(Promociones, False, "", Nothing, Nothing, False) : AgregarOpcion(ConsultaPromociones, False, "", Nothing, Nothing, False)
            End If
            If Permiso8 = True Then
                AgregarOpcion(ExistenciaMinima, False, "", My.Resources.task1, My.Resources.task, True)
                AddHandler ExistenciaMinima.Mensaje, AddressOf MuestraMensaje
                AddHandler ExistenciaMinima.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(ExistenciaMinima, False, "", Nothing, Nothing, False)
            End If
            If Permiso9 = True Then
                ' The movement log reuses the same icons as the reorder option.
                AgregarOpcion(BitacoraMovimientos, False, "", My.Resources.task1, My.Resources.task, True)
                AddHandler BitacoraMovimientos.Imprime, AddressOf Imprime
            Else
                AgregarOpcion(BitacoraMovimientos, False, "", Nothing, Nothing, False)
            End If
            ' Startup finishes by preparing the buttons and control of option 0.
            EstadoInicio1()
        Catch ex As Exception
            Mensaje(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Raised by the client editor when it finishes, returning to the client list at index 3.
    ''' </summary>
    Private Sub Termino()
        SeleccionaOpcion(3)
    End Sub
    Private Sub MuestraMensaje(texto As String)
        Mensaje(texto)
    End Sub

    ''' <summary>
    ''' In a single-line If, every statement after Then belongs to the condition, so for example
    ''' Variable = 7 reselects option 7 and resets Transferencia, while any untested value such as
    ''' 99999 skips all five lines. The print call that follows always runs, with the same fixed
    ''' layout arguments for every caller.
    ''' </summary>
    Private Sub Imprime(datos As DataTable, Ruta As String)
        If Variable = 0 Then SeleccionaOpcion(1) : Canjes.Inicio()
        If Variable = 2 Then SeleccionaOpcion(6)
        If Variable = 7 Then SeleccionaOpcion(7) : Transferencia.Inicio()
        If Variable = 8 Then SeleccionaOpcion(8)
        If Variable = 9 Then SeleccionaOpcion(9)
        Imprimir(datos, Ruta, TipoImpresion.EnLinea, "", "", 27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
    End Sub
    ''' <summary>
    ''' Module name, version and debug flag are set before IniciarAplicacion is called.
    ''' </summary>
    Private Sub frmPrincipal_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Modulo = "Fidelidad"
        Version = "2015.06.17"
        ModoDebug = False
        IniciarAplicacion()
    End Sub

    ''' <summary>
    ''' Maps each option index to its button setup; index 5 goes to EstadoInicio6 (new purchase) and
    ''' index 6 to EstadoInicio66 (purchase query), following registration order rather than method
    ''' names.
    ''' </summary>
    Private Sub frmPrincipal_OpcionSeleccionada(idx As Integer, Texto As String) Handles Me.OpcionSeleccionada
        Select Case idx
            Case 0 : EstadoInicio1()
            Case 1 : EstadoInicio2()
            Case 2 : EstadoInicio3()
            Case 3 : EstadoInicio4()
            Case 4 : EstadoInicio5()
            Case 5 : EstadoInicio6()
            Case 6 : EstadoInicio66()
            Case 7 : EstadoInicio7()
            Case 8 : EstadoInicio8()
            Case 9 : EstadoInicio9()
            Case 10 : EstadoInicio10()
            Case 11 : EstadoInicio11()
            Case 12 : EstadoInicio12()
        End Select
    End Sub
#End Region
    ''' <summary>
    ''' Each EstadoInicio method clears the toolbar, adds the captions the click handler tests for
    ''' that index, and usually resets the option's control.
    ''' </summary>
    Public Sub EstadoInicio1()
        QuitarBotones()
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        Saldo.Inicio()
    End Sub
    Public Sub EstadoInicio2()
        QuitarBotones()
        AgregarBoton("Consultar", My.Resources.zoom__2_, Nothing)
        AgregarBoton("Nuevo", My.Resources.document, Nothing)
        Canjes.Inicio()
    End Sub
    Public Sub EstadoInicio3()
        QuitarBotones()
        AgregarBoton("Guardar", My.Resources.save__2_, Nothing)
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        NuevoCanje.Inicio()
    End Sub
    Public Sub EstadoInicio4()
        QuitarBotones()
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        AgregarBoton("Consultar", My.Resources.zoom__2_, Nothing)
        Cliente.Inicio()
    End Sub
    Public Sub EstadoInicio5()
        QuitarBotones()
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        AgregarBoton("Guardar", My.Resources.save__2_, Nothing)
        NuevoCliente.Inicio()
    End Sub
    Public Sub EstadoInicio6()
        QuitarBotones()
        AgregarBoton("Consultar", Nothing, Nothing)
        AgregarBoton("Guardar", Nothing, Nothing)
        NuevaCompra.Inicio()
    End Sub
    Public Sub EstadoInicio66()
        QuitarBotones()
        AgregarBoton("Cerrar", Nothing, Nothing)
        AgregarBoton("Consultar", Nothing, Nothing)
        Compras.Inicio()
    End Sub
    ''' <summary>
    ''' The transfer Guardar button is offered only when the purchases permission flag is set.
    ''' </summary>
    Public Sub EstadoInicio7()
        QuitarBotones()
        AgregarBoton("Consultar", Nothing, Nothing)
        If Permiso5 = True Then
            AgregarBoton("Guardar", Nothing, Nothing)
        Else

        End If

        Transferencia.Inicio()
    End Sub
    ''' <summary>
    ''' There is no Inicio call here; the transfer query control is reset by Case 7's Consultar
    ''' before this option is selected.
    ''' </summary>
    Public Sub EstadoInicio8()
        QuitarBotones()
        AgregarBoton("Cerrar", Nothing, Nothing)
        AgregarBoton("Consultar", Nothing, Nothing)
    End Sub
    Public Sub EstadoInicio9()
        QuitarBotones()
        AgregarBoton("Consultar", Nothing, Nothing)
        AgregarBoton("Guardar", Nothing, Nothing)
        Promociones.Inicio()
    End Sub
    ''' <summary>
    ''' Likewise, the promotions query control is reset by Case 9's Consultar, not here.
    ''' </summary>
    Public Sub EstadoInicio10()
        QuitarBotones()
        AgregarBoton("Cerrar", Nothing, Nothing)
        AgregarBoton("Consultar", Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Without the purchases permission flag this option shows no buttons, so only Inicio runs.
    ''' </summary>
    Public Sub EstadoInicio11()
        QuitarBotones()
        If Permiso5 = True Then
            AgregarBoton("Revision", Nothing, Nothing)
        End If
        ExistenciaMinima.Inicio()
    End Sub
    Public Sub EstadoInicio12()
        QuitarBotones()
        AgregarBoton("Imprimir", Nothing, Nothing)
        AgregarBoton("Consultar", Nothing, Nothing)
        BitacoraMovimientos.Inicio()
    End Sub

    ''' <summary>
    ''' The option switch happens before the client is assigned, so any reset of NuevoCliente during
    ''' selection cannot clear the client being edited.
    ''' </summary>
    Private Sub Cliente_Editar(Cliente As wsFidelidad.clsCliente) Handles Cliente.Editar
        SeleccionaOpcion(4)
        NuevoCliente.Cliente = Cliente
    End Sub
End Class
