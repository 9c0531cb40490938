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

    ''' <summary>
    ''' Covers the same web method as the synchronous ListaCiudades in the client class, which sends
    ''' one Integer Estado and reads back an array of clsCiudad.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaCiudadesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaCiudadesCompletedEventArgs)

    ''' <summary>
    ''' Pairs with DatosCiudad, whose synchronous form sends one Integer Ciudad and reads back a
    ''' single clsCiudad, not an array as ListaCiudades does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub DatosCiudadCompletedEventHandler(ByVal sender As Object, ByVal e As DatosCiudadCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ListaEstados, a call without arguments whose synchronous form reads back a
    ''' clsEstado array; its element type differs from the clsCiudad used by the two city calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaEstadosCompletedEventHandler(ByVal sender As Object, ByVal e As ListaEstadosCompletedEventArgs)

    ''' <summary>
    ''' This handler takes plain AsyncCompletedEventArgs, which has no Result property. A finished
    ''' Bitacora call therefore reports only Error, Cancelled and UserState, and a handler should
    ''' check Error to know whether the call succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub BitacoraCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Unlike Bitacora just above, this operation has an args class of its own. Its synchronous
    ''' form filters by Almacen, a FechaInicial to FechaFinal range, Producto and a TipoMovimiento
    ''' string, and reads back clsBitacoraMovimientos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerBitacoraCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerBitacoraCompletedEventArgs)

    ''' <summary>
    ''' Handlers are matched to events by their exact type name, so renaming a delegate here without
    ''' regenerating the proxy breaks the event declarations that refer to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerCampñasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCampñasCompletedEventArgs)

    ''' <summary>
    ''' Both parameters are declared, but sender is only Object, so a handler that needs the object
    ''' that raised the event must cast it itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerCategoriasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCategoriasCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerCliente, whose synchronous form sends Tarjeta before Zona and reads back
    ''' one clsCliente, while ListaClientes puts Zona first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerClienteCompletedEventArgs)

    ''' <summary>
    ''' Its synchronous form searches by Nombre alone and reads back an array of clsCliente, so a
    ''' completed call can hand over several clients where ObtenerCliente hands over one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerClienteXNombreCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerClienteXNombreCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ListaClientes, whose synchronous form takes Zona, Tarjeta, Nombre and a De to A
    ''' date range, in that order, and reads back a clsCliente array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaClientesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaClientesCompletedEventArgs)

    ''' <summary>
    ''' Pairs with EditaCliente, which sends a whole clsCliente and reads back a clsRespuesta rather
    ''' than a plain value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EditaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As EditaClienteCompletedEventArgs)

    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion also lets a handler that declares e As Object be
    ''' attached here; such a handler must cast e back to EliminaRepeticionCompletedEventArgs to
    ''' reach what the call produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EliminaRepeticionCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaRepeticionCompletedEventArgs)

    ''' <summary>
    ''' A handler written with no parameters at all can also be attached through relaxed delegate
    ''' conversion, but it then cannot see whether the EnviarCorreo call failed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EnviarCorreoCompletedEventHandler(ByVal sender As Object, ByVal e As EnviarCorreoCompletedEventArgs)

    ''' <summary>
    ''' Each Plantilla operation has its own delegate and args class, so a single handler shared by
    ''' EditaPlantilla, EliminaPlantilla and GuardaPlantilla has to declare e with a common type
    ''' such as Object and cast it per call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EditaPlantillaCompletedEventHandler(ByVal sender As Object, ByVal e As EditaPlantillaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EliminaPlantillaCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaPlantillaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub GuardaPlantillaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPlantillaCompletedEventArgs)

    ''' <summary>
    ''' ObtenerPlantillas completes through its own args class as well, so its handler cannot reuse
    ''' the e type of the three Plantilla calls above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerPlantillasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPlantillasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub GuardaEnvioCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaEnvioCompletedEventArgs)

    ''' <summary>
    ''' Pairs with FormatoLectura, whose synchronous form passes one Lectura String and reads back a
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub FormatoLecturaCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoLecturaCompletedEventArgs)

    ''' <summary>
    ''' Its synchronous form reads back clsEstatusTraspasos, the same element type as
    ''' ObtenerTiposEstatusTraspasos, yet the two keep separate delegates and args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerContactoPromocionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerContactoPromocionCompletedEventArgs)

    ''' <summary>
    ''' Pairs with EstaActivo, which sends nothing and reads back a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)

    ''' <summary>
    ''' Pairs with InsertaAjuste, whose synchronous form takes six values, Ajuste first and Usuario
    ''' last, and reads back a String rather than the Integer that ultimoajuste gives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaAjusteCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaAjusteCompletedEventArgs)

    ''' <summary>
    ''' Pairs with InsertaCanje, which sends a whole clsCanje and reads back an Integer.
    ''' InsertaCanje2 further down has its own delegate, so handlers for the two are typed
    ''' separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCanjeCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCanjeCompletedEventArgs)

    ''' <summary>
    ''' Pairs with InsertaCompra, whose synchronous form sends five loose values and reads back an
    ''' Integer, the type InsertaCompraDetalle takes as Compra.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCompraCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCompraCompletedEventArgs)

    ''' <summary>
    ''' Pairs with InsertaCompraDetalle, which reads back a String. The XML variant just below
    ''' completes through a different delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCompraDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCompraDetalleCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCompraDetalleXMLCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCompraDetalleXMLCompletedEventArgs)

    ''' <summary>
    ''' Pairs with InsertaPromocion, whose synchronous form takes eight values, the longest argument
    ''' list in the client class, and reads back a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaPromocionCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaPromocionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaProveedorCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaProveedorCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ListaProveedor, whose synchronous form filters by Zona, Nombre and RFC and reads
    ''' back a clsProveedor array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaProveedorCompletedEventHandler(ByVal sender As Object, ByVal e As ListaProveedorCompletedEventArgs)

    ''' <summary>
    ''' In the synchronous ListaTransacciones, Tarjeta and TarjetaFinal travel as Strings, while
    ''' ObtenerCanjes and ListaClientes take Tarjeta as Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ListaTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaTransaccionesCompletedEventArgs)

    ''' <summary>
    ''' ObtenerAlmacenesCentrales, ObtenerAlmacenesCentrales_Compras and ObtenerAlmacenes share one
    ''' synchronous shape: Zona and Usuario in, a clsAlmacen array out. Each still has its own
    ''' completion delegate, so each needs its own handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerAlmacenesCentralesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAlmacenesCentralesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerAlmacenesCentrales_ComprasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAlmacenesCentrales_ComprasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerAlmacenesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAlmacenesCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerCompras, which sends Proveedor as a String filter, whereas InsertaCompra
    ''' sends Proveedor as an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerComprasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerComprasCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerCanjes, whose six-argument synchronous form reads back the same clsCanje
    ''' array type as ReporteCanje.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerCanjesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCanjesCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerEmpresas, which takes an Integer Usuario and reads back a clsEmpresa
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerEmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerEmpresasCompletedEventArgs)

    ''' <summary>
    ''' Pairs with UltimaPromocion, a call without arguments that reads back an Integer, the type
    ''' InsertaPromocion takes as its first argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub UltimaPromocionCompletedEventHandler(ByVal sender As Object, ByVal e As UltimaPromocionCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerExistenciasMinimas, where Accion is the only String among the Integer
    ''' filters Zona, Almacen, Producto and Minimo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerExistenciasMinimasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerExistenciasMinimasCompletedEventArgs)

    ''' <summary>
    ''' ObtenerProductos and ObtenerProductosV2 have separate delegates and args classes, so moving
    ''' a caller from one to the other also means changing its handler's e type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerProductosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerProductosCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerProductosV2, which takes Zona and Producto and reads back a clsProducto
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerProductosV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerProductosV2CompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerPromociones, which sends Tipo as a String, while InsertaPromocion sends
    ''' Tipo as an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerPromocionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPromocionesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerRepeticionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRepeticionesCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerTiposCanje, whose synchronous form takes one Integer Producto and reads
    ''' back a clsTiposCanje array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTiposCanjeCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposCanjeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub InsertaCanje2CompletedEventHandler(ByVal sender As Object, ByVal e As InsertaCanje2CompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerTiposEstatusTraspasos, a call without arguments that reads back
    ''' clsEstatusTraspasos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTiposEstatusTraspasosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposEstatusTraspasosCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerTiposMovimientos, a call without arguments that reads back a
    ''' clsTiposMovimientos array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTiposMovimientosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposMovimientosCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerTraspasos, which filters by AlmacenDe, AlmacenA, a date range and an
    ''' Integer Estatus, and reads back clsTrapasos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerTraspasosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTraspasosCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtenerUsuario, which sends a String and reads back an Integer, the type of the
    ''' Usuario argument in later calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtenerUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuarioCompletedEventArgs)

    ''' <summary>
    ''' Pairs with UltimoTraspaso, a call without arguments that reads back an Integer, the type
    ''' spInsertaTransferencia takes as Traspaso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub UltimoTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As UltimoTraspasoCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ObtieneMaquinaLector, which sends Maquina before Zona and reads back a single
    ''' clsMaquinaLector.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ObtieneMaquinaLectorCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneMaquinaLectorCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ReporteCanje, which is keyed by one Integer and reads back a clsCanje array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteCanjeCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteCanjeCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ReporteAjuste, which is keyed by Fecha, Maquina and Almacen rather than by a
    ''' single Integer and reads back clsBitacoraMovimientos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteAjusteCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteAjusteCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ReporteTraspaso, which reads back the same clsTrapasos type as ObtenerTraspasos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteTraspasoCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ReporteCompra, which reads back clsBitacoraMovimientos rather than the clsCompras
    ''' that ObtenerCompras returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReporteCompraCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteCompraCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ReportePromocion, which reads back the same clsPromociones type as
    ''' ObtenerPromociones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ReportePromocionCompletedEventHandler(ByVal sender As Object, ByVal e As ReportePromocionCompletedEventArgs)

    ''' <summary>
    ''' The handler name starts in lower case because it follows the web method name as it stands;
    ''' it must stay in step with the matching args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub spInsertaTransferenciaCompletedEventHandler(ByVal sender As Object, ByVal e As spInsertaTransferenciaCompletedEventArgs)

    ''' <summary>
    ''' The underscore belongs to the web method name, so it must be kept in this delegate and its
    ''' args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Revision_TraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Revision_TraspasoCompletedEventArgs)

    ''' <summary>
    ''' Pairs with VerificarExistencia_Transferencia, which sends Almacen, Producto and Cantidad and
    ''' reads back a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub VerificarExistencia_TransferenciaCompletedEventHandler(ByVal sender As Object, ByVal e As VerificarExistencia_TransferenciaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub VerificarUUIDCompletedEventHandler(ByVal sender As Object, ByVal e As VerificarUUIDCompletedEventArgs)

    ''' <summary>
    ''' Pairs with ultimoajuste, a call without arguments that reads back an Integer, the type
    ''' InsertaAjuste takes as Ajuste. Its lower case follows the web method name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ultimoajusteCompletedEventHandler(ByVal sender As Object, ByVal e As ultimoajusteCompletedEventArgs)

End Namespace
