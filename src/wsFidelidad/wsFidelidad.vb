Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace wsFidelidad

    ''' <summary>
    ''' Client of the web service wsFidelidad.asmx (SOAP, document/literal). Only the synchronous
    ''' methods the program calls are here; ValidaServicio sets Url before the first call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), _
     WebServiceBindingAttribute(Name:="wsFidelidadSoap", [Namespace]:=wsFidelidad.NS)> _
    Partial Public Class wsFidelidad
        Inherits SoapHttpClientProtocol

        ''' <summary>
        ''' Each SOAP action below is this value plus a slash and the method name, and the same
        ''' value is the XML namespace of every request and response element. It must therefore
        ''' match the service's target namespace character for character, or calls will not line up
        ''' with the service's operations.
        ''' </summary>
        Friend Const NS As String = "http://Galnodor.com.mx/Fidelidad"

        ''' <summary>
        ''' The attribute gives SoapHttpClientProtocol the SOAPAction header and element namespaces
        ''' for this call. Because the class carries DebuggerStepThrough, the debugger steps over
        ''' these methods rather than into them.
        ''' </summary>
        <SoapDocumentMethodAttribute(NS & "/EstaActivo", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function EstaActivo() As Boolean
            ' Invoke finds this method's metadata by the name in its first argument, so that
            ' string must equal the function's own name. Invoke returns the decoded response parts
            ' with the return value at index 0. The call blocks until a reply arrives or Timeout
            ' (100 seconds by default) passes. A SOAP fault is raised as SoapException and a
            ' transport failure as WebException, so False means the service itself answered False.
            Return CType(Me.Invoke("EstaActivo", New Object() {})(0), Boolean)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerUsuario", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerUsuario(ByVal Usuario As String) As Integer
            ' Parameter names become the XML element names of the request, so renaming Usuario
            ' here would send the value under a different element.
            Return CType(Me.Invoke("ObtenerUsuario", New Object() {Usuario})(0), Integer)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerEmpresas", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerEmpresas(ByVal Usuario As Integer) As clsEmpresa()
            ' An array result comes back as Nothing when the response omits the element and as an
            ' empty array when the element is present but empty, so callers need to handle both.
            Return CType(Me.Invoke("ObtenerEmpresas", New Object() {Usuario})(0), clsEmpresa())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerContactoPromocion", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerContactoPromocion() As clsEstatusTraspasos()
            ' The response is read with the clsEstatusTraspasos layout, the same one
            ' ObtenerTiposEstatusTraspasos uses, so a change to that class affects both calls.
            Return CType(Me.Invoke("ObtenerContactoPromocion", New Object() {})(0), clsEstatusTraspasos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerTiposMovimientos", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerTiposMovimientos() As clsTiposMovimientos()
            ' A call without arguments still passes an empty Object array, since Invoke expects
            ' one entry per parameter even when there are none.
            Return CType(Me.Invoke("ObtenerTiposMovimientos", New Object() {})(0), clsTiposMovimientos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerTiposEstatusTraspasos", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerTiposEstatusTraspasos() As clsEstatusTraspasos()
            Return CType(Me.Invoke("ObtenerTiposEstatusTraspasos", New Object() {})(0), clsEstatusTraspasos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ListaEstados", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ListaEstados() As clsEstado()
            Return CType(Me.Invoke("ListaEstados", New Object() {})(0), clsEstado())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ListaCiudades", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ListaCiudades(ByVal Estado As Integer) As clsCiudad()
            Return CType(Me.Invoke("ListaCiudades", New Object() {Estado})(0), clsCiudad())
        End Function

        <SoapDocumentMethodAttribute(NS & "/DatosCiudad", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function DatosCiudad(ByVal Ciudad As Integer) As clsCiudad
            ' A single-object result can come back as Nothing when the response carries no element
            ' for it; CType passes Nothing through rather than failing.
            Return CType(Me.Invoke("DatosCiudad", New Object() {Ciudad})(0), clsCiudad)
        End Function

        <SoapDocumentMethodAttribute(NS & "/EditaCliente", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function EditaCliente(ByVal Cliente As clsCliente) As clsRespuesta
            ' XmlSerializer writes out the whole clsCliente, so only its public read/write fields
            ' and properties reach the service.
            Return CType(Me.Invoke("EditaCliente", New Object() {Cliente})(0), clsRespuesta)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerCanjes", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerCanjes(ByVal Zona As Integer, ByVal Almacen As Integer, ByVal Tarjeta As Integer, ByVal Nombre As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As clsCanje()
            ' The values go into the Object array in the same order as the parameter list, because
            ' Invoke pairs them with elements by position. Reordering the array alone would put
            ' values under the wrong elements or fail to serialize them.
            Return CType(Me.Invoke("ObtenerCanjes", New Object() {Zona, Almacen, Tarjeta, Nombre, FechaInicial, FechaFinal})(0), clsCanje())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerCompras", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerCompras(ByVal Zona As Integer, ByVal Almacen As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Proveedor As String) As clsCompras()
            ' The dates travel as xsd:dateTime values.
            Return CType(Me.Invoke("ObtenerCompras", New Object() {Zona, Almacen, FechaInicial, FechaFinal, Proveedor})(0), clsCompras())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerTraspasos", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerTraspasos(ByVal AlmacenDe As Integer, ByVal AlmacenA As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Estatus As Integer) As clsTrapasos()
            Return CType(Me.Invoke("ObtenerTraspasos", New Object() {AlmacenDe, AlmacenA, FechaInicial, FechaFinal, Estatus})(0), clsTrapasos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerExistenciasMinimas", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerExistenciasMinimas(ByVal Zona As Integer, ByVal Almacen As Integer, ByVal Accion As String, ByVal Producto As Integer, ByVal Minimo As Integer) As clsExistenciasMinimas()
            ' Accion is sent as text among four Integer filters.
            Return CType(Me.Invoke("ObtenerExistenciasMinimas", New Object() {Zona, Almacen, Accion, Producto, Minimo})(0), clsExistenciasMinimas())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerPromociones", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerPromociones(ByVal Almacen As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Tipo As String, ByVal Merma As Integer) As clsPromociones()
            Return CType(Me.Invoke("ObtenerPromociones", New Object() {Almacen, FechaInicial, FechaFinal, Tipo, Merma})(0), clsPromociones())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerBitacora", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerBitacora(ByVal Almacen As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Producto As Integer, ByVal TipoMovimiento As String) As clsBitacoraMovimientos()
            Return CType(Me.Invoke("ObtenerBitacora", New Object() {Almacen, FechaInicial, FechaFinal, Producto, TipoMovimiento})(0), clsBitacoraMovimientos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ListaClientes", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ListaClientes(ByVal Zona As Integer, ByVal Tarjeta As Integer, ByVal Nombre As String, ByVal De As Date, ByVal A As Date) As clsCliente()
            ' The order here is Zona, Tarjeta, Nombre, De, A, while ObtenerCanjes places Almacen
            ' between Zona and Tarjeta.
            Return CType(Me.Invoke("ListaClientes", New Object() {Zona, Tarjeta, Nombre, De, A})(0), clsCliente())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerClienteXNombre", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerClienteXNombre(ByVal Nombre As String) As clsCliente()
            Return CType(Me.Invoke("ObtenerClienteXNombre", New Object() {Nombre})(0), clsCliente())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerCliente", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerCliente(ByVal Tarjeta As Integer, ByVal Zona As Integer) As clsCliente
            ' Tarjeta is sent before Zona here, the opposite of ListaClientes. Swapping the two at
            ' a call site still compiles because both are Integer.
            Return CType(Me.Invoke("ObtenerCliente", New Object() {Tarjeta, Zona})(0), clsCliente)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ListaTransacciones", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ListaTransacciones(ByVal Tarjeta As String, ByVal TarjetaFinal As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As clsTransacciones()
            ' Both card bounds are Strings in this call, so an Integer card value has to be passed
            ' as text.
            Return CType(Me.Invoke("ListaTransacciones", New Object() {Tarjeta, TarjetaFinal, FechaInicial, FechaFinal})(0), clsTransacciones())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerTiposCanje", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerTiposCanje(ByVal Producto As Integer) As clsTiposCanje()
            Return CType(Me.Invoke("ObtenerTiposCanje", New Object() {Producto})(0), clsTiposCanje())
        End Function

        <SoapDocumentMethodAttribute(NS & "/InsertaCanje", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function InsertaCanje(ByVal Canje As clsCanje) As Integer
            ' The clsCanje goes out whole and the answer is a single Integer, unlike
            ' InsertaCompra, which takes loose values.
            Return CType(Me.Invoke("InsertaCanje", New Object() {Canje})(0), Integer)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ReporteCanje", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ReporteCanje(ByVal Canje As Integer) As clsCanje()
            ' This returns the same clsCanje array type as ObtenerCanjes but is keyed by one
            ' Integer.
            Return CType(Me.Invoke("ReporteCanje", New Object() {Canje})(0), clsCanje())
        End Function

        <SoapDocumentMethodAttribute(NS & "/InsertaCompra", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function InsertaCompra(ByVal Almacen As Integer, ByVal Proveedor As Integer, ByVal Comprobante As String, ByVal FechaComprobante As Date, ByVal Usuario As Integer) As Integer
            Return CType(Me.Invoke("InsertaCompra", New Object() {Almacen, Proveedor, Comprobante, FechaComprobante, Usuario})(0), Integer)
        End Function

        <SoapDocumentMethodAttribute(NS & "/InsertaCompraDetalle", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function InsertaCompraDetalle(ByVal Compra As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer) As String
            ' Each call carries one Producto and Cantidad, so recording three lines takes three
            ' requests, each reading back its own String.
            Return CType(Me.Invoke("InsertaCompraDetalle", New Object() {Compra, Producto, Cantidad})(0), String)
        End Function

        <SoapDocumentMethodAttribute(NS & "/VerificarExistencia_Transferencia", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function VerificarExistencia_Transferencia(ByVal Almacen As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer) As Boolean
            ' As with EstaActivo, a failed call raises an exception rather than returning False.
            Return CType(Me.Invoke("VerificarExistencia_Transferencia", New Object() {Almacen, Producto, Cantidad})(0), Boolean)
        End Function

        <SoapDocumentMethodAttribute(NS & "/UltimoTraspaso", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function UltimoTraspaso() As Integer
            Return CType(Me.Invoke("UltimoTraspaso", New Object() {})(0), Integer)
        End Function

        <SoapDocumentMethodAttribute(NS & "/spInsertaTransferencia", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function spInsertaTransferencia(ByVal Traspaso As Integer, ByVal AlmacenDe As Integer, ByVal AlmacenA As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal Comentarios As String, ByVal Usuario As Integer) As String
            ' Traspaso comes first and has the Integer type that UltimoTraspaso returns. The seven
            ' values must stay in signature order.
            Return CType(Me.Invoke("spInsertaTransferencia", New Object() {Traspaso, AlmacenDe, AlmacenA, Producto, Cantidad, Comentarios, Usuario})(0), String)
        End Function

        <SoapDocumentMethodAttribute(NS & "/UltimaPromocion", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function UltimaPromocion() As Integer
            Return CType(Me.Invoke("UltimaPromocion", New Object() {})(0), Integer)
        End Function

        <SoapDocumentMethodAttribute(NS & "/InsertaPromocion", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function InsertaPromocion(ByVal Promocion As Integer, ByVal Almacen As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal Tipo As Integer, ByVal Comentarios As String, ByVal Merma As Integer, ByVal Usuario As Integer) As String
            ' Tipo is an Integer here but a String in ObtenerPromociones, so the two calls cannot
            ' share a Tipo variable without conversion.
            Return CType(Me.Invoke("InsertaPromocion", New Object() {Promocion, Almacen, Producto, Cantidad, Tipo, Comentarios, Merma, Usuario})(0), String)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ultimoajuste", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ultimoajuste() As Integer
            ' The lower-case literal matches the web method as it stands. SOAP action and element
            ' names are case sensitive, so recapitalising it would break the call.
            Return CType(Me.Invoke("ultimoajuste", New Object() {})(0), Integer)
        End Function

        <SoapDocumentMethodAttribute(NS & "/InsertaAjuste", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function InsertaAjuste(ByVal Ajuste As Integer, ByVal Almacen As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal Maquina As String, ByVal Usuario As Integer) As String
            ' Maquina is the same kind of String that ReporteAjuste filters by.
            Return CType(Me.Invoke("InsertaAjuste", New Object() {Ajuste, Almacen, Producto, Cantidad, Maquina, Usuario})(0), String)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ReporteCompra", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ReporteCompra(ByVal Compra As Integer) As clsBitacoraMovimientos()
            ' The result uses clsBitacoraMovimientos rather than clsCompras.
            Return CType(Me.Invoke("ReporteCompra", New Object() {Compra})(0), clsBitacoraMovimientos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ReporteTraspaso", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ReporteTraspaso(ByVal Traspaso As Integer) As clsTrapasos()
            Return CType(Me.Invoke("ReporteTraspaso", New Object() {Traspaso})(0), clsTrapasos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ReportePromocion", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ReportePromocion(ByVal Promocion As Integer) As clsPromociones()
            Return CType(Me.Invoke("ReportePromocion", New Object() {Promocion})(0), clsPromociones())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ReporteAjuste", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ReporteAjuste(ByVal Fecha As Date, ByVal Maquina As String, ByVal Almacen As Integer) As clsBitacoraMovimientos()
            ' This report is keyed by a date, a Maquina string and an Almacen, not by the Integer
            ' an insert call returns.
            Return CType(Me.Invoke("ReporteAjuste", New Object() {Fecha, Maquina, Almacen})(0), clsBitacoraMovimientos())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerAlmacenes", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerAlmacenes(ByVal Zona As Integer, ByVal Usuario As Integer) As clsAlmacen()
            ' The three warehouse calls share the Zona, Usuario signature and the clsAlmacen
            ' result, and differ only in the operation name. A wrong literal in Invoke would
            ' quietly fetch another method's list.
            Return CType(Me.Invoke("ObtenerAlmacenes", New Object() {Zona, Usuario})(0), clsAlmacen())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerAlmacenesCentrales", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerAlmacenesCentrales(ByVal Zona As Integer, ByVal Usuario As Integer) As clsAlmacen()
            Return CType(Me.Invoke("ObtenerAlmacenesCentrales", New Object() {Zona, Usuario})(0), clsAlmacen())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerAlmacenesCentrales_Compras", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerAlmacenesCentrales_Compras(ByVal Zona As Integer, ByVal Usuario As Integer) As clsAlmacen()
            Return CType(Me.Invoke("ObtenerAlmacenesCentrales_Compras", New Object() {Zona, Usuario})(0), clsAlmacen())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtenerProductosV2", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtenerProductosV2(ByVal Zona As Integer, ByVal Producto As Integer) As clsProducto()
            Return CType(Me.Invoke("ObtenerProductosV2", New Object() {Zona, Producto})(0), clsProducto())
        End Function

        <SoapDocumentMethodAttribute(NS & "/ListaProveedor", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ListaProveedor(ByVal Zona As Integer, ByVal Nombre As String, ByVal RFC As String) As clsProveedor()
            Return CType(Me.Invoke("ListaProveedor", New Object() {Zona, Nombre, RFC})(0), clsProveedor())
        End Function

        <SoapDocumentMethodAttribute(NS & "/FormatoLectura", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function FormatoLectura(ByVal Lectura As String) As String
            ' One String goes out and one String comes back; the client does no parsing of its
            ' own.
            Return CType(Me.Invoke("FormatoLectura", New Object() {Lectura})(0), String)
        End Function

        <SoapDocumentMethodAttribute(NS & "/ObtieneMaquinaLector", RequestNamespace:=NS, ResponseNamespace:=NS)> _
        Public Function ObtieneMaquinaLector(ByVal Maquina As String, ByVal Zona As Integer) As clsMaquinaLector
            ' Maquina comes before Zona here, the reverse of the warehouse calls. As with
            ' DatosCiudad, the single result can be Nothing.
            Return CType(Me.Invoke("ObtieneMaquinaLector", New Object() {Maquina, Zona})(0), clsMaquinaLector)
        End Function
    End Class
End Namespace
