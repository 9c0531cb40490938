' Declares the callback types for the asynchronous completion events of an XML web service client,
' one delegate per service operation, plus one enum and several data classes. A caller starts an
' operation asynchronously, and on completion the client raises that operation's Completed event
' through the matching delegate, handing it an event-args object. Operations with nothing to
' return use the plain AsyncCompletedEventArgs, while the rest use an args type named after the
' operation. The enum and the Partial classes carry XmlType attributes that bind them to the
' service's XML namespace, so XmlSerializer can map incoming and outgoing elements onto them.
Namespace wsLanbeto

    ''' <summary>
    ''' GeneratedCodeAttribute only records the producing tool for analysis tools and has no runtime
    ''' effect. Handlers of this shape receive the base AsyncCompletedEventArgs, so there is no
    ''' result to read: a handler learns of success only by finding e.Error to be Nothing and
    ''' e.Cancelled to be False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub BorrarPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Each delegate is a separate type even when two signatures match. A variable of one delegate
    ''' type cannot hold an instance of another, though AddressOf with any method of matching
    ''' signature binds to either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub BuscarRolesCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarRolesCompletedEventArgs)

    ''' <summary>
    ''' The sender parameter is typed Object, so a handler that needs the raising client must cast
    ''' it first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub BuscarUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarUsuarioCompletedEventArgs)

    ''' <summary>
    ''' Like the other void-result handlers here, a failed call surfaces only through e.Error, never
    ''' as an exception thrown inside the handler's own signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub CrearConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub CrearModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub CrearReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Unlike CrearConexion, CrearModulo and CrearReporte, this creation operation completes with
    ''' an args type of its own rather than the base one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub CrearRolCompletedEventHandler(ByVal sender As Object, ByVal e As CrearRolCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub CrearUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As CrearUsuarioCompletedEventArgs)

    ''' <summary>
    ''' A handler for this event must take DatosCompletedEventArgs exactly. A method whose second
    ''' parameter is the base AsyncCompletedEventArgs is a different signature from the one declared
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub DatosCompletedEventHandler(ByVal sender As Object, ByVal e As DatosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EditarConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EditarModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EditarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' EjecutarReporte2 and EjecutarReporte each have their own delegate and args type. Code that
    ''' moves from one operation to the other must change both the event it subscribes to and the
    ''' handler's parameter type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EjecutarReporte2CompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporte2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EjecutarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EliminaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' A boolean-sounding name does not make the result a Boolean here. The handler reads whatever
    ''' EstaActivoCompletedEventArgs exposes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub GuardaBitacoraVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaBitacoraVersionCompletedEventArgs)

    ''' <summary>
    ''' GuardarPermisosEspeciales and GuardarTiposPermisosEspeciales share this void-result shape,
    ''' so neither handler receives saved data back through its args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub GuardarPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub GuardarTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' MarcarDescargado, MarcarError, MarcarInstalado, MarcarProcesando and MarcarReinstalar,
    ''' together with QuitarProcesando further down, all use the base args. Their completions can be
    ''' told apart only by which event fired or by e.UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub MarcarDescargadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub MarcarErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub MarcarInstaladoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub MarcarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub MarcarReinstalarCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ModificaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' The underscore in Modifica_Usuario is part of the name as declared. Referring to it as
    ''' ModificaUsuario will not resolve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub Modifica_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' ObtenerActualizaciones, ObtenerActualizacionesHist, ObtenerActualizacionesV2 and
    ''' ObtenerActualizacionesV3 each get a distinct delegate and args type. Code that switches
    ''' between these operations must rewire the handler to the matching delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerActualizacionesHistCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesHistCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerActualizacionesV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerActualizacionesV3CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV3CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerConexionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerConexionesCompletedEventArgs)

    ''' <summary>
    ''' Completion of this operation reaches the handler through ObtenerLoginCompletedEventArgs. The
    ''' base-args check on e.Error still decides whether anything in it can be used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerLoginCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerModulosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerParametrosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerPermisosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosEspecialesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerReportes2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportes2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerReportesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesCompletedEventArgs)

    ''' <summary>
    ''' ObtenerReportesXUsuario sits beside ObtenerReportes and ObtenerReportes2 as a separate event
    ''' with a separate handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerReportesXUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesXUsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerRolesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRolesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerRutasActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRutasActualizacionesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposPermisosEspecialesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerTodosModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerTodosModulosLikeCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosLikeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerUsuariosXRolCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosXRolCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ObtenerVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerVersionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub QuitarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' XmlSerializer writes and reads enum values by member name, not by number, unless XmlEnum
    ''' says otherwise, which it does not here. Renaming a member therefore changes the text on the
    ''' wire, while reordering members changes only the numbers. The XmlType namespace must match
    ''' the one the service uses for this type, or deserialization will not recognize it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Enum TiposDato

        ''' <summary>
        ''' Texto gets the implicit value 0, so an unassigned TiposDato variable reads as Texto.
        ''' </summary>
        Texto

        ''' <summary>
        ''' Fecha is implicitly 1. Inserting a member above it would shift it to 2, while its XML
        ''' text would stay Fecha.
        ''' </summary>
        Fecha

        ''' <summary>
        ''' Numerico is implicitly 2. Only code that casts TiposDato to or from Integer depends on
        ''' that number.
        ''' </summary>
        Numerico

        ''' <summary>
        ''' Boleano is implicitly 3 and is written to XML spelled exactly as declared, so the
        ''' service must use the same spelling.
        ''' </summary>
        Boleano
    End Enum

    ''' <summary>
    ''' ValidaModulo and ValidaProcesado complete with their own args types, so each validation
    ''' answer comes back through its own event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ValidaModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaModuloCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub ValidaProcesadoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaProcesadoCompletedEventArgs)

    ''' <summary>
    ''' A handler for this event receives the base args only, as BorrarPermisosReportes does.
    ''' Neither permissions-on-reports operation returns data to its handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ActualizaPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Actualizacion has its own args type, separate from every ObtenerActualizaciones variant. A
    ''' handler written for one of those cannot be attached here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ActualizacionCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizacionCompletedEventArgs)

    ''' <summary>
    ''' AutentificarDominioLogin and ObtenerLogin are separate operations with separate delegates.
    ''' Subscribing to one does not deliver the other's completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AutentificarDominioLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AutentificarDominioLoginCompletedEventArgs)

    ''' <summary>
    ''' Actualiza_Permisos keeps its underscore, unlike ActualizaPermisosReportes. It uses the base
    ''' args, so only e.Error and e.Cancelled report the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Actualiza_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Reportes
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Modulos
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Rol
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Usuario
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Permiso
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Dato
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Parametros
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Conexiones
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Actualizaciones
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class PermisosEspeciales
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class TipoPermisoEspecial
    End Class

End Namespace
