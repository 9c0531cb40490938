Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFidelidad
    
    ''' <summary>
    ''' Each delegate below is the handler signature for the completion event of one asynchronous
    ''' web method, and its event args type fixes how that call's result is read. The GeneratedCode
    ''' attribute marks these declarations as proxy-tool output, so regenerating the service
    ''' reference rewrites this file and drops any hand edits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ActualizaExistenciaCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaExistenciaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaCiudadesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaCiudadesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub DatosCiudadCompletedEventHandler(ByVal sender As Object, ByVal e As DatosCiudadCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaEstadosCompletedEventHandler(ByVal sender As Object, ByVal e As ListaEstadosCompletedEventArgs)

    ''' <summary>
    ''' This handler takes plain AsyncCompletedEventArgs, which has no Result property. A finished
    ''' Bitacora call therefore reports only Error, Cancelled and UserState, and a handler should
    ''' check Error to know whether the call succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub BitacoraCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerBitacoraCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerBitacoraCompletedEventArgs)

    ''' <summary>
    ''' Handlers are matched to events by their exact type name, so renaming a delegate here without
    ''' regenerating the proxy breaks the event declarations that refer to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerCampñasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCampñasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerCategoriasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCategoriasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerClienteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerClienteXNombreCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerClienteXNombreCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaClientesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaClientesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EditaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As EditaClienteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EliminaRepeticionCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaRepeticionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EnviarCorreoCompletedEventHandler(ByVal sender As Object, ByVal e As EnviarCorreoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EditaPlantillaCompletedEventHandler(ByVal sender As Object, ByVal e As EditaPlantillaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EliminaPlantillaCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaPlantillaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub GuardaPlantillaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPlantillaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerPlantillasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPlantillasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub GuardaEnvioCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaEnvioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub FormatoLecturaCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoLecturaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerContactoPromocionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerContactoPromocionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaAjusteCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaAjusteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCanjeCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCanjeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCompraCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCompraCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCompraDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCompraDetalleCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCompraDetalleXMLCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCompraDetalleXMLCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaPromocionCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaPromocionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaProveedorCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaProveedorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaProveedorCompletedEventHandler(ByVal sender As Object, ByVal e As ListaProveedorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaTransaccionesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerAlmacenesCentralesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAlmacenesCentralesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerAlmacenesCentrales_ComprasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAlmacenesCentrales_ComprasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerAlmacenesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAlmacenesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerComprasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerComprasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerCanjesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCanjesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerEmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerEmpresasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub UltimaPromocionCompletedEventHandler(ByVal sender As Object, ByVal e As UltimaPromocionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerExistenciasMinimasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerExistenciasMinimasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerProductosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerProductosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerProductosV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerProductosV2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerPromocionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPromocionesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerRepeticionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRepeticionesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTiposCanjeCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposCanjeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCanje2CompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCanje2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTiposEstatusTraspasosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposEstatusTraspasosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTiposMovimientosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposMovimientosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTraspasosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTraspasosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub UltimoTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As UltimoTraspasoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtieneMaquinaLectorCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneMaquinaLectorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteCanjeCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteCanjeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteAjusteCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteAjusteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteTraspasoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteCompraCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteCompraCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReportePromocionCompletedEventHandler(ByVal sender As Object, ByVal e As ReportePromocionCompletedEventArgs)

    ''' <summary>
    ''' The handler name starts in lower case because it follows the web method name as it stands;
    ''' it must stay in step with the matching args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub spInsertaTransferenciaCompletedEventHandler(ByVal sender As Object, ByVal e As spInsertaTransferenciaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Revision_TraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Revision_TraspasoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub VerificarExistencia_TransferenciaCompletedEventHandler(ByVal sender As Object, ByVal e As VerificarExistencia_TransferenciaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub VerificarUUIDCompletedEventHandler(ByVal sender As Object, ByVal e As VerificarUUIDCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ultimoajusteCompletedEventHandler(ByVal sender As Object, ByVal e As ultimoajusteCompletedEventArgs)

End Namespace

Namespace wsLanbeto
    
    ''' <summary>
    ''' Like Bitacora, this method returns nothing, so the handler gets bare
    ''' AsyncCompletedEventArgs. Success can only be read as Error being Nothing and Cancelled being
    ''' False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ActualizaPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ActualizacionCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizacionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AutentificarDominioLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AutentificarDominioLoginCompletedEventArgs)

    ''' <summary>
    ''' This one also returns nothing; only Error, Cancelled and UserState tell the caller how the
    ''' update ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Actualiza_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

End Namespace

Namespace wsLanbeto
    
    ''' <summary>
    ''' Carries the outcome of one asynchronous EjecutarReporte2 call. DesignerCategory("code")
    ''' makes the class open in the code view rather than the component designer, and
    ''' DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class EjecutarReporte2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values the proxy returned, with index 0 as the method's return value. The
        ''' array is stored by reference, not copied, and nothing in this class ever reassigns it
        ''' after construction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args. Handlers receive them but
        ''' cannot make their own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the exception, the cancelled flag and the caller's token to the base class
            ' first. RaiseExceptionIfNecessary later reads the exception and flag stored there,
            ' and UserState returns the token so a handler can tell overlapping calls apart.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled: a TargetInvocationException
                ' wrapping Error, or an InvalidOperationException when Cancelled is True. It runs
                ' before results is indexed, so a failed call never hands back a value. Handlers
                ' that must not throw should test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses VB conversion rules. Nothing stays Nothing, and
                ' a non-string value is converted to text rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ObtenerReportesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as above: element 0 carries the returned array of Reportes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes()
            Get
                ' Reading Result on a failed or cancelled call throws here, so the read belongs
                ' after an Error check in the handler.
                Me.RaiseExceptionIfNecessary
                ' This is a cast to an array type. A Nothing element gives Nothing, not an empty
                ' array, so code that loops over the result should test for Nothing first. An
                ' element of any other type throws InvalidCastException.
                Return CType(Me.results(0),Reportes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerReportes2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes()
            Get
                ' The same failure rule applies: no value is returned unless Error is Nothing and
                ' Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' This call returns the same Reportes() type as ObtenerReportes, so one display
                ' routine can serve both. Each call still needs its own args type for its event.
                Return CType(Me.results(0),Reportes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ObtenerReportesXUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes()
            Get
                Me.RaiseExceptionIfNecessary
                ' This is also a Reportes() cast. A missing list reads as Nothing, and an element
                ' of another type throws InvalidCastException.
                Return CType(Me.results(0),Reportes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ObtenerModulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modulos()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of Modulos comes back as Nothing rather than an empty array.
                Return CType(Me.results(0),Modulos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ObtenerRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rol()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of roles reads as Nothing, so a caller that binds it straight to
                ' a control should handle that case.
                Return CType(Me.results(0),Rol())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ObtenerUsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of users reads as Nothing. Any element that is not a Usuario()
                ' throws InvalidCastException.
                Return CType(Me.results(0),Usuario())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class BuscarUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario()
            Get
                Me.RaiseExceptionIfNecessary
                ' A search that returns no array gives Nothing here, which differs from an empty
                ' array with a length of zero.
                Return CType(Me.results(0),Usuario())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class BuscarRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rol()
            Get
                Me.RaiseExceptionIfNecessary
                ' This has the same result type as ObtenerRoles, with Nothing when no array came
                ' back.
                Return CType(Me.results(0),Rol())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerPermisosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Permiso()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of Permiso entries reads as Nothing, not as an empty set of
                ' permissions.
                Return CType(Me.results(0),Permiso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ObtenerUsuariosXRolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario()
            Get
                Me.RaiseExceptionIfNecessary
                ' The same Usuario() cast as the other user queries, with Nothing when no array
                ' came back.
                Return CType(Me.results(0),Usuario())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CrearRolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' The value type below makes this check matter. After a failed call, reading past
                ' it would otherwise yield a meaningless number.
                Me.RaiseExceptionIfNecessary
                ' CType(Nothing, Integer) yields 0, so a missing return value cannot be told apart
                ' from a real 0. A value of another type is converted under VB rules, so the
                ' string "7" becomes 7, and a value that will not convert throws
                ' InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CrearUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The same Integer conversion applies: Nothing reads as 0 and a convertible value
                ' of another type is coerced.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ObtenerTodosModulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modulos()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of Modulos reads as Nothing here too.
                Return CType(Me.results(0),Modulos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ObtenerTodosModulosLikeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modulos()
            Get
                Me.RaiseExceptionIfNecessary
                ' This has the same result type as ObtenerTodosModulos, with Nothing when no array
                ' came back.
                Return CType(Me.results(0),Modulos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DatosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Dato
            Get
                Me.RaiseExceptionIfNecessary
                ' This is a single Dato, not an array. When the service sends no object, this
                ' gives Nothing and callers must test it before using its members.
                Return CType(Me.results(0),Dato)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ObtenerLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario
            Get
                ' Reading Result for a failed login call throws rather than returning Nothing, so
                ' a failure and a missing user show up differently.
                Me.RaiseExceptionIfNecessary
                ' A single Usuario. Nothing here means the reply carried no user object, while a
                ' failed or cancelled call would already have thrown above.
                Return CType(Me.results(0),Usuario)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ObtenerParametrosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Parametros()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of Parametros reads as Nothing rather than an empty array.
                Return CType(Me.results(0),Parametros())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ObtenerConexionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Conexiones()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of Conexiones reads as Nothing.
                Return CType(Me.results(0),Conexiones())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ActualizacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Actualizaciones
            Get
                Me.RaiseExceptionIfNecessary
                ' A single Actualizaciones object. Nothing means the reply held none.
                Return CType(Me.results(0),Actualizaciones)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ObtenerPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PermisosEspeciales
            Get
                Me.RaiseExceptionIfNecessary
                ' A single PermisosEspeciales object, with Nothing when none was returned.
                Return CType(Me.results(0),PermisosEspeciales)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerTiposPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TipoPermisoEspecial()
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing list of TipoPermisoEspecial entries reads as Nothing.
                Return CType(Me.results(0),TipoPermisoEspecial())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class ValidaModuloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The check matters most for a Boolean result. Without it, a failed call would be
                ' indistinguishable from a negative answer.
                Me.RaiseExceptionIfNecessary
                ' CType(Nothing, Boolean) yields False, so a reply with no value reads the same as
                ' a real False. Under VB rules a numeric 0 gives False and any other number gives
                ' True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
