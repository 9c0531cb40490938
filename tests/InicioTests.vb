''' <summary>
''' Opens the form with different permission files and checks the option buttons, bar buttons and
''' first screen that result, along with the version check and configuration handling at startup.
''' The two helpers return the button texts of the options panel and the bar panel in order.
''' </summary>
Public Class InicioTests
    Inherits Entorno

    Private Function OpcionesVisibles() As String()
        Return Control(Of FlowLayoutPanel)("pnlOpciones").Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    Private Function BotonesVisibles() As String()
        Return Control(Of FlowLayoutPanel)("pnlBotones").Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub ConTodosLosPermisos_MuestraLasOchoOpcionesYElSaldo()
        Abre()
        Assert.Equal({"Saldo", "Canje", "Cliente", "Compra", "Traspasos", "Promociones", "Inventarios-Ajustes", "Movimientos"}, OpcionesVisibles())
        Assert.Equal({"Cancelar"}, BotonesVisibles())
        Assert.Same(Control(Of usrSaldo)("Saldos"), Control(Of Panel)("pnlContenido").Controls(0))
        Assert.Equal("Fidelidad", Forma.Text)
    End Sub

    <Fact>
    Public Sub LosTresPrimerosPermisosPidenValorTrue_LosDemasBastaConQueExistan()
        ' Canje is hidden because its value is False, while Clientes and Movimientos still show
        ' with False, since for them having the key is enough.
        Abre("Consulta Saldo=True|Consulta Canje=False|Clientes=False|Movimientos=False")
        Assert.Equal({"Saldo", "Cliente", "Movimientos"}, OpcionesVisibles())
    End Sub

    <Fact>
    Public Sub SinPermisoDeRealizarCanje_LasOpcionesSiguientesAbrenSuPantalla()
        ' With canjes off, opc3 still opens the clients screen and the bar gains Consultar.
        Abre(TodosLosPermisos.Replace("Realiza Canje=True", "Realiza Canje=False"))
        Clic(Control(Of Button)("opc3"))
        Assert.Same(Control(Of usrClientes)("Clientes"), Control(Of Panel)("pnlContenido").Controls(0))
        Assert.Equal({"Cancelar", "Consultar"}, BotonesVisibles())
    End Sub

    <Fact>
    Public Sub ValidarElServicioLanbeto_DejaAlProxyDeFidelidadEnSuServicio()
        Abre()
        Dim Url As String = ws.Url
        ValidaServicioLanbeto()
        Assert.Equal(Url, ws.Url)
        Assert.EndsWith("/wsLanbeto/wsLanbeto.asmx", ws_lanbeto.Url)
    End Sub

    <Fact>
    Public Sub OtraVersionPublicada_CierraLaForma()
        ' A version other than the published one closes the form and grants no permission.
        Abre(Version:="2016.01.01")
        Assert.False(Forma.Visible)
        Assert.False(Permiso1)
    End Sub

    <Fact>
    Public Sub SinArchivoDeConfiguracion_GuardaLaRutaDeReportesPorOmision()
        ' Without a configuration file the default report path is used and written back to a new
        ' file.
        File.Delete(Path.Combine(Application.StartupPath, "cfgSIO8Fidelidad.xml"))
        Abre()
        Assert.Equal("C:\GalnodorSystem\Reportes\", Config.Paths.PathReportes)
        Assert.Equal("C:\GalnodorSystem\Reportes\", ObtieneConfiguracion(Of Configuracion)(Path.Combine(Application.StartupPath, "cfgSIO8Fidelidad.xml")).Paths.PathReportes)
    End Sub
End Class
