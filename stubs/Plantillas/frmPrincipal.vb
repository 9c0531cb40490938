' Stand-in for the maker's shell form SIO8Plantillas.frmPrincipal (not to be had): a plain main
' form with an option list, a button bar, a content panel and a message line. The sign-in service
' isn't rebuilt: the permissions of the logged-in user and the module's published version come
' from the plain file Permisos_<Modulo>.txt beside the program, with lines "Version=<version>" and
' "<Descripcion>=<True or False>". Imprimir stands in for the report printer: it writes the table
' it is given, tab-separated, to a .txt file named after the report.
Namespace SIO8Plantillas
    Public Class frmPrincipal
        Inherits Form

        Public Enum TipoImpresion
            EnLinea
        End Enum

        Public Event Boton_Click(ByVal Posicion As Integer, ByVal BotonTexto As String)
        Public Event OpcionSeleccionada(ByVal idx As Integer, ByVal Texto As String)
        Public Event Inicio()
        Public Event ErrorVersion()

        Public Property Modulo As String = ""
        Public Property Version As String = ""
        Public Property ModoDebug As Boolean
        Public Property Usuario As String = Environment.UserName
        Public Property Permisos_Usuario As New DataTable
        Public Property Icono As Image

        Private Opciones As New List(Of Control)
        Private OpcionActual As Integer = -1
        Private pnlOpciones As New FlowLayoutPanel With {.Name = "pnlOpciones", .Dock = DockStyle.Left, .Width = 150, .FlowDirection = FlowDirection.TopDown}
        Private pnlBotones As New FlowLayoutPanel With {.Name = "pnlBotones", .Dock = DockStyle.Top, .Height = 40}
        Private pnlContenido As New Panel With {.Name = "pnlContenido", .Dock = DockStyle.Fill}
        Private lblMensaje As New Label With {.Name = "lblMensaje", .Dock = DockStyle.Bottom, .Height = 24}

        Public Sub New()
            Size = New Size(950, 680)
            Controls.AddRange(New Control() {pnlContenido, pnlBotones, pnlOpciones, lblMensaje})
        End Sub

        Public Property Titulo As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the permission file, then raises ErrorVersion when the published version differs
        ''' from Version (a missing file publishes none), else Inicio.
        ''' </summary>
        Public Sub IniciarAplicacion()
            Permisos_Usuario = New DataTable
            Permisos_Usuario.Columns.Add("Descripcion")
            Permisos_Usuario.Columns.Add("Valor", GetType(Boolean))
            Dim Publicada As String = ""
            Dim Archivo As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Permisos_" & Modulo & ".txt")
            If File.Exists(Archivo) Then
                For Each Linea As String In File.ReadAllLines(Archivo)
                    Dim Partes() As String = Linea.Split("="c)
                    If Partes.Length <> 2 Then Continue For
                    If Partes(0).Trim() = "Version" Then
                        Publicada = Partes(1).Trim()
                    Else
                        Permisos_Usuario.Rows.Add(Partes(0).Trim(), Boolean.Parse(Partes(1).Trim()))
                    End If
                Next
            End If
            If Publicada <> Version Then RaiseEvent ErrorVersion() Else RaiseEvent Inicio()
        End Sub

        ''' <summary>
        ''' Options are numbered in the order they are added. Only visible ones get a button in the
        ''' option list, captioned Texto or else the control's Text; a selected one is shown at once.
        ''' </summary>
        Public Sub AgregarOpcion(ByVal Opcion As Control, ByVal Seleccionada As Boolean, ByVal Texto As String, ByVal ImagenSeleccionada As Image, ByVal Imagen As Image, ByVal Visible As Boolean)
            Dim idx As Integer = Opciones.Count
            Opciones.Add(Opcion)
            Opcion.Dock = DockStyle.Fill
            If Visible Then
                Dim Boton As New Button With {.Name = "opc" & idx, .Text = If(Texto = "", Opcion.Text, Texto), .Image = Imagen, .Size = New Size(140, 36), .TextImageRelation = TextImageRelation.ImageBeforeText}
                AddHandler Boton.Click, Sub() SeleccionaOpcion(idx)
                pnlOpciones.Controls.Add(Boton)
            End If
            If Seleccionada Then Muestra(idx)
        End Sub

        Public Sub SeleccionaOpcion(ByVal idx As Integer)
            Muestra(idx)
            RaiseEvent OpcionSeleccionada(idx, Opciones(idx).Text)
        End Sub

        Private Sub Muestra(ByVal idx As Integer)
            pnlContenido.Controls.Clear()
            pnlContenido.Controls.Add(Opciones(idx))
            OpcionActual = idx
        End Sub

        ''' <summary>
        ''' A click raises Boton_Click with the option showing and this exact text.
        ''' </summary>
        Public Sub AgregarBoton(ByVal Texto As String, ByVal Imagen As Image, ByVal ImagenSeleccionada As Image)
            Dim Boton As New Button With {.Name = "btn" & Texto, .Text = Texto, .Image = Imagen, .AutoSize = True, .TextImageRelation = TextImageRelation.ImageBeforeText}
            AddHandler Boton.Click, Sub() RaiseEvent Boton_Click(OpcionActual, Texto)
            pnlBotones.Controls.Add(Boton)
        End Sub

        Public Sub QuitarBotones()
            pnlBotones.Controls.Clear()
        End Sub

        Public Sub Mensaje(ByVal Texto As String)
            lblMensaje.Text = Texto
        End Sub

        Public Sub Imprimir(ByVal Datos As DataTable, ByVal Ruta As String, ByVal Tipo As TipoImpresion, ByVal Parametro1 As String, ByVal Parametro2 As String, ByVal Alto As Double, ByVal Ancho As Double, ByVal MargenSuperior As Double, ByVal MargenInferior As Double, ByVal MargenIzquierdo As Double, ByVal MargenDerecho As Double)
            Dim Archivo As String = Path.GetFullPath(Path.ChangeExtension(Ruta, ".txt"))
            Directory.CreateDirectory(Path.GetDirectoryName(Archivo))
            Dim Lineas As New List(Of String) From {String.Join(vbTab, Datos.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))}
            For Each Fila As DataRow In Datos.Rows
                Lineas.Add(String.Join(vbTab, Fila.ItemArray))
            Next
            File.WriteAllLines(Archivo, Lineas)
        End Sub
    End Class
End Namespace
