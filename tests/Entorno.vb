Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts the service stand-in on a free port with fresh seed data, points the program
''' at it and opens frmFidelidad as the program does, with the permission file it is given.
''' </summary>
Public MustInherit Class Entorno
    Implements IDisposable

    Public Const TodosLosPermisos As String = "Consulta Saldo=True|Consulta Canje=True|Realiza Canje=True|Clientes=True|Compras=True|Traspasos=True|Promociones=True|ReOrden=True|Movimientos=True"
    Protected Servidor As ServicioFidelidad.Servidor
    Protected Forma As frmFidelidad
    Protected Reportes As String = Path.Combine(Path.GetTempPath(), "sio8-reportes-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar

    Public Sub New()
        Dim Libre As New TcpListener(IPAddress.Loopback, 0)
        Libre.Start()
        Dim Puerto As Integer = CType(Libre.LocalEndpoint, IPEndPoint).Port
        Libre.Stop()
        Servidor = New ServicioFidelidad.Servidor(New ServicioFidelidad.Servicio(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos.xml")), Puerto)
        Servidores = {"127.0.0.1:" & Puerto, "127.0.0.1:" & Puerto}
        RS232 = New usr232
        Permiso1 = False : Permiso2 = False : Permiso3 = False : Permiso4 = False : Permiso5 = False
        Permiso6 = False : Permiso7 = False : Permiso8 = False : Permiso9 = False
        GuardarConfiguracion(Path.Combine(Application.StartupPath, "cfgSIO8Fidelidad.xml"), New Configuracion With {.Paths = New clsPaths With {.PathReportes = Reportes}})
    End Sub

    Protected Function Abre(Optional ByVal Permisos As String = TodosLosPermisos, Optional ByVal Version As String = "2015.06.17") As frmFidelidad
        File.WriteAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Permisos_Fidelidad.txt"), "Version=" & Version & vbLf & Permisos.Replace("|", vbLf))
        Forma = New frmFidelidad
        Forma.Show()
        Application.DoEvents()
        Return Forma
    End Function

    Protected Function Control(Of T As Control)(ByVal Nombre As String) As T
        Return CType(Forma.Controls.Find(Nombre, True).First(), T)
    End Function

    ''' <summary>
    ''' Clicks the button of the bar with this text.
    ''' </summary>
    Protected Sub Boton(ByVal Texto As String)
        Clic(Control(Of Button)("btn" & Texto))
    End Sub

    ''' <summary>
    ''' The values of the grid's column, row by row.
    ''' </summary>
    Protected Shared Function Columna(ByVal Grid As DataGridView, ByVal Nombre As String) As Object()
        Return Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(Nombre).Value).ToArray()
    End Function

    Protected ReadOnly Property Mensaje As String
        Get
            Return Control(Of Label)("lblMensaje").Text
        End Get
    End Property

    ''' <summary>
    ''' Presses a key on the control as the keyboard would: its KeyDown, then for Enter its KeyPress.
    ''' </summary>
    Protected Shared Sub Tecla(ByVal Destino As Control, ByVal Tecla As Keys)
        Llama(Destino, "OnKeyDown", New KeyEventArgs(Tecla))
        If Tecla = Keys.Enter Then Llama(Destino, "OnKeyPress", New KeyPressEventArgs(vbCr))
    End Sub

    Protected Shared Sub Escribe(ByVal Destino As Control, ByVal Texto As String)
        For Each Letra As Char In Texto
            Llama(Destino, "OnKeyPress", New KeyPressEventArgs(Letra))
        Next
    End Sub

    Protected Shared Sub Clic(ByVal Destino As Control)
        Llama(Destino, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub Llama(ByVal Destino As Control, ByVal Metodo As String, ByVal Argumento As EventArgs)
        Destino.GetType().GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Destino, {Argumento})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs Abrir, which shows a modal dialog (a message box too, with T as Form), and drives that
    ''' dialog with Usar once it is up.
    ''' </summary>
    Protected Shared Sub ConDialogo(Of T As Form)(ByVal Abrir As Action, ByVal Usar As Action(Of T))
        Dim Reloj As New Timer With {.Interval = 50}
        AddHandler Reloj.Tick, Sub()
                                   Dim Dialogo As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible AndAlso f.Modal)
                                   If Dialogo Is Nothing Then Exit Sub
                                   Reloj.Stop()
                                   Usar(Dialogo)
                               End Sub
        Reloj.Start()
        Abrir()
        Reloj.Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Forma IsNot Nothing AndAlso Not Forma.IsDisposed Then Forma.Dispose()
        Servidor.Detener()
    End Sub
End Class
