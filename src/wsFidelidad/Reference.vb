' Holds plain data classes that are sent and received as XML web service messages, plus
' completion-argument classes for asynchronous calls. Each data class is only private fields
' behind read/write properties with no logic. XmlSerializer maps every public property to an
' element of the same name under the namespace given in XmlTypeAttribute, and
' SerializableAttribute lets runtime formatters copy the private fields. Each of the six
' CompletedEventArgs classes keeps a results array, and its Result property rethrows a recorded
' error or cancellation before casting slot 0 to the expected type. Option Strict Off allows
' implicit narrowing conversions and late binding throughout, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFidelidad
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsBitacoraMovimientos
        
        ''' <summary>
        ''' Backing field for ALMACEN. Fields carry no XML attributes, so XmlSerializer never reads
        ''' them directly and works only through the public properties. SerializableAttribute makes
        ''' runtime formatters record fields by their names, so renaming a field changes that
        ''' formatter's stored data but not the XML.
        ''' </summary>
        Private aLMACENField As String
        
        Private tIPO_MOVIMIENTOField As String
        
        Private pRODUCTOField As String
        
        ''' <summary>
        ''' Value-type fields are never Nothing. When the CANTIDAD element is absent on
        ''' deserialization the field keeps 0, so a missing quantity and an explicit 0 look the same
        ''' to a caller.
        ''' </summary>
        Private cANTIDADField As Integer
        
        ''' <summary>
        ''' Serialized as xs:dateTime. The value's Kind decides the text: Utc is written with a Z
        ''' suffix, Local with an offset, and Unspecified with no zone at all, so the receiving side
        ''' may read the same instant differently.
        ''' </summary>
        Private fECHAField As Date
        
        Private uSUARIOField As String
        
        Private cOMENTARIOSField As String
        
        ''' <summary>
        ''' FECHA_INICIAL and FECHA_FINAL are independent values. Nothing here checks that the first
        ''' is not later than the second, so any range rule has to be applied by the code that fills
        ''' or reads them.
        ''' </summary>
        Private fECHA_INICIALField As Date
        
        Private fECHA_FINALField As Date
        
        ''' <summary>
        ''' Stored as String rather than a number, so leading zeros survive, for example "00123"
        ''' stays five characters, and no numeric validation happens on either side of the setter.
        ''' </summary>
        Private numero_clienteField As String
        
        Private clienteField As String
        
        Private numero_canjeField As String
        
        ''' <summary>
        ''' Integer, so only whole values fit. An incoming element such as 12.5 cannot be parsed as
        ''' Int32 and makes deserialization of the whole message fail rather than rounding.
        ''' </summary>
        Private importeField As Integer
        
        ''' <summary>
        ''' Integer range applies here too, from -2147483648 to 2147483647. A larger incoming value
        ''' causes a deserialization error instead of wrapping.
        ''' </summary>
        Private puntosField As Integer
        
        ''' <summary>
        ''' The element name is exactly ALMACEN. XML names are case-sensitive, so the other end must
        ''' use this spelling, and renaming the property changes the wire format even though VB
        ''' itself ignores case.
        ''' </summary>
        Public Property ALMACEN() As String
            Get
                Return Me.aLMACENField
            End Get
            Set
                ' The setter stores whatever reference it is given, with no trim, length limit or
                ' Nothing check. A Nothing string is simply left out of the serialized XML,
                ' because no IsNullable setting asks for an empty element.
                Me.aLMACENField = value
            End Set
        End Property
        
        Public Property TIPO_MOVIMIENTO() As String
            Get
                Return Me.tIPO_MOVIMIENTOField
            End Get
            Set
                Me.tIPO_MOVIMIENTOField = value
            End Set
        End Property
        
        Public Property PRODUCTO() As String
            Get
                Return Me.pRODUCTOField
            End Get
            Set
                Me.pRODUCTOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any Integer, including negative numbers and zero. Any sign convention for
        ''' movements, such as negative for outgoing stock, is not enforced by this class.
        ''' </summary>
        Public Property CANTIDAD() As Integer
            Get
                Return Me.cANTIDADField
            End Get
            Set
                ' Plain assignment with no range check, so the value read back is always the last
                ' one set.
                Me.cANTIDADField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without a value being set, FECHA holds Date.MinValue. That value is still written out,
        ''' because a Date element is always emitted.
        ''' </summary>
        Public Property FECHA() As Date
            Get
                Return Me.fECHAField
            End Get
            Set
                Me.fECHAField = value
            End Set
        End Property
        
        Public Property USUARIO() As String
            Get
                Return Me.uSUARIOField
            End Get
            Set
                Me.uSUARIOField = value
            End Set
        End Property
        
        Public Property COMENTARIOS() As String
            Get
                Return Me.cOMENTARIOSField
            End Get
            Set
                Me.cOMENTARIOSField = value
            End Set
        End Property
        
        Public Property FECHA_INICIAL() As Date
            Get
                Return Me.fECHA_INICIALField
            End Get
            Set
                Me.fECHA_INICIALField = value
            End Set
        End Property
        
        Public Property FECHA_FINAL() As Date
            Get
                Return Me.fECHA_FINALField
            End Get
            Set
                Me.fECHA_FINALField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property and the three after it use lowercase names, unlike the uppercase ones
        ''' above. The element names follow each property exactly, so both casing styles must be
        ''' kept as they are for the messages to match.
        ''' </summary>
        Public Property numero_cliente() As String
            Get
                Return Me.numero_clienteField
            End Get
            Set
                Me.numero_clienteField = value
            End Set
        End Property
        
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' numero_canje is a String while importe and puntos below are Integer, so only the numeric
        ''' fields go through Int32 parsing on deserialization.
        ''' </summary>
        Public Property numero_canje() As String
            Get
                Return Me.numero_canjeField
            End Get
            Set
                Me.numero_canjeField = value
            End Set
        End Property
        
        Public Property importe() As Integer
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' puntos is stored as given. This class computes nothing from importe, so any points rule
        ''' lives outside this class.
        ''' </summary>
        Public Property puntos() As Integer
            Get
                Return Me.puntosField
            End Get
            Set
                Me.puntosField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsPromociones
        
        ''' <summary>
        ''' Integer key of the record. A default instance serializes it as 0.
        ''' </summary>
        Private intPromocionField As Integer
        
        ''' <summary>
        ''' datfecha is a real Date, while datFechaAlta below is a String. Only this one is parsed
        ''' as xs:dateTime; the other is passed through as text in whatever format the sender used.
        ''' </summary>
        Private datfechaField As Date
        
        ''' <summary>
        ''' intAlmacen and strAlmacen are set separately. Nothing keeps the number and the name
        ''' consistent, so changing one leaves the other as it was.
        ''' </summary>
        Private intAlmacenField As Integer
        
        Private strAlmacenField As String
        
        Private intProductoField As Integer
        
        Private strProductoField As String
        
        Private intCantidadField As Integer
        
        Private intUsuarioField As Integer
        
        Private strUsuarioField As String
        
        Private strComentariosField As String
        
        ''' <summary>
        ''' Declared String even though it carries a date-like name. No date parsing or validation
        ''' happens, so the string, or Nothing, is returned exactly as stored.
        ''' </summary>
        Private datFechaAltaField As String
        
        Private strTipoPromocionField As String
        
        ''' <summary>
        ''' The field starts with lowercase m, but the property below is named Merma. The XML
        ''' element takes the property's spelling, Merma.
        ''' </summary>
        Private mermaField As String
        
        Public Property intPromocion() As Integer
            Get
                Return Me.intPromocionField
            End Get
            Set
                Me.intPromocionField = value
            End Set
        End Property
        
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        Public Property intAlmacen() As Integer
            Get
                Return Me.intAlmacenField
            End Get
            Set
                Me.intAlmacenField = value
            End Set
        End Property
        
        Public Property strAlmacen() As String
            Get
                Return Me.strAlmacenField
            End Get
            Set
                Me.strAlmacenField = value
            End Set
        End Property
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property strProducto() As String
            Get
                Return Me.strProductoField
            End Get
            Set
                Me.strProductoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer quantity with no lower bound. Zero and negative values are stored unchanged.
        ''' </summary>
        Public Property intCantidad() As Integer
            Get
                Return Me.intCantidadField
            End Get
            Set
                Me.intCantidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intUsuario and strUsuario follow the same number-plus-name pairing as the store fields,
        ''' and neither is derived from the other.
        ''' </summary>
        Public Property intUsuario() As Integer
            Get
                Return Me.intUsuarioField
            End Get
            Set
                Me.intUsuarioField = value
            End Set
        End Property
        
        Public Property strUsuario() As String
            Get
                Return Me.strUsuarioField
            End Get
            Set
                Me.strUsuarioField = value
            End Set
        End Property
        
        Public Property strComentarios() As String
            Get
                Return Me.strComentariosField
            End Get
            Set
                Me.strComentariosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is a String, comparing or sorting by it compares text, not dates. For
        ''' example, "10/01" sorts before "9/01".
        ''' </summary>
        Public Property datFechaAlta() As String
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        Public Property strTipoPromocion() As String
            Get
                Return Me.strTipoPromocionField
            End Get
            Set
                Me.strTipoPromocionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named Merma after this property. The type is String, so any quantity it
        ''' represents is not parsed here.
        ''' </summary>
        Public Property Merma() As String
            Get
                Return Me.mermaField
            End Get
            Set
                Me.mermaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsExistenciasMinimas
        
        ''' <summary>
        ''' intProducto and intAlmacen are Integer keys. Together with the text fields below they
        ''' describe one stock line, but no relation between them is checked.
        ''' </summary>
        Private intProductoField As Integer
        
        Private intAlmacenField As Integer
        
        ''' <summary>
        ''' Free text. No set of allowed values is enforced, so callers comparing accion must match
        ''' the exact case and spelling the service sends.
        ''' </summary>
        Private accionField As String
        
        Private productoField As String
        
        ''' <summary>
        ''' Existencia and MinimoExistencia are stored side by side, and no comparison happens here.
        ''' With Existencia 3 and MinimoExistencia 5 the object just holds both numbers, and any
        ''' below-minimum decision is left to the reader.
        ''' </summary>
        Private existenciaField As Integer
        
        Private minimoExistenciaField As Integer
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intAlmacen() As Integer
            Get
                Return Me.intAlmacenField
            End Get
            Set
                Me.intAlmacenField = value
            End Set
        End Property
        
        Public Property accion() As String
            Get
                Return Me.accionField
            End Get
            Set
                Me.accionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Producto is the String counterpart of the Integer intProducto. Because they are distinct
        ''' properties they become two separate elements, Producto and intProducto.
        ''' </summary>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property Existencia() As Integer
            Get
                Return Me.existenciaField
            End Get
            Set
                Me.existenciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no range check, so a negative minimum is accepted as given.
        ''' </summary>
        Public Property MinimoExistencia() As Integer
            Get
                Return Me.minimoExistenciaField
            End Get
            Set
                Me.minimoExistenciaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsTrapasos
        
        ''' <summary>
        ''' Integer identifier of the transfer record, 0 when not set.
        ''' </summary>
        Private intTransferenciaField As Integer
        
        Private datfechaField As Date
        
        Private intProductoField As Integer
        
        Private strProductoField As String
        
        ''' <summary>
        ''' intAlmacenDe and intAlmacenA are independent Integers. Nothing prevents both from
        ''' holding the same value, so source and destination checks belong to the code that builds
        ''' the object.
        ''' </summary>
        Private intAlmacenDeField As Integer
        
        Private strAlmacenDeField As String
        
        Private intAlmacenAField As Integer
        
        Private strAlmacenAField As String
        
        Private intCantidadField As Integer
        
        ''' <summary>
        ''' Integer rather than Boolean, so any value such as 2 or -1 round-trips. Readers should
        ''' not assume it is limited to 0 and 1.
        ''' </summary>
        Private intActivoField As Integer
        
        ''' <summary>
        ''' Estatus is a separate String alongside intActivo and intEntregada. None of the three is
        ''' derived from the others, so they can disagree if set independently.
        ''' </summary>
        Private estatusField As String
        
        ''' <summary>
        ''' Like the same field in clsPromociones, this date-like value travels as unparsed text.
        ''' </summary>
        Private datFechaAltaField As String
        
        Private strUsuarioAltaField As String
        
        Private strcomentariosField As String
        
        ''' <summary>
        ''' An Integer flag paired with fechaEntregadaField below. Setting one does not change the
        ''' other.
        ''' </summary>
        Private intEntregadaField As Integer
        
        ''' <summary>
        ''' strUsuarioRecibio is text, while intUsuarioRecibido below is a number. The names differ
        ''' slightly, and both spellings become element names, so neither can be renamed alone
        ''' without changing the message.
        ''' </summary>
        Private strUsuarioRecibioField As String
        
        Private intUsuarioRecibidoField As Integer
        
        ''' <summary>
        ''' A stored total, not a computed one. It keeps whatever was last assigned, even if
        ''' intCantidad differs.
        ''' </summary>
        Private totalProductosField As Integer
        
        ''' <summary>
        ''' Date cannot be Nothing, so an undelivered record still carries a value, Date.MinValue
        ''' unless set, and it is always serialized.
        ''' </summary>
        Private fechaEntregadaField As Date
        
        Public Property intTransferencia() As Integer
            Get
                Return Me.intTransferenciaField
            End Get
            Set
                Me.intTransferenciaField = value
            End Set
        End Property
        
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property strProducto() As String
            Get
                Return Me.strProductoField
            End Get
            Set
                Me.strProductoField = value
            End Set
        End Property
        
        Public Property intAlmacenDe() As Integer
            Get
                Return Me.intAlmacenDeField
            End Get
            Set
                Me.intAlmacenDeField = value
            End Set
        End Property
        
        Public Property strAlmacenDe() As String
            Get
                Return Me.strAlmacenDeField
            End Get
            Set
                Me.strAlmacenDeField = value
            End Set
        End Property
        
        Public Property intAlmacenA() As Integer
            Get
                Return Me.intAlmacenAField
            End Get
            Set
                Me.intAlmacenAField = value
            End Set
        End Property
        
        Public Property strAlmacenA() As String
            Get
                Return Me.strAlmacenAField
            End Get
            Set
                Me.strAlmacenAField = value
            End Set
        End Property
        
        Public Property intCantidad() As Integer
            Get
                Return Me.intCantidadField
            End Get
            Set
                Me.intCantidadField = value
            End Set
        End Property
        
        Public Property intActivo() As Integer
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        Public Property datFechaAlta() As String
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        Public Property strUsuarioAlta() As String
            Get
                Return Me.strUsuarioAltaField
            End Get
            Set
                Me.strUsuarioAltaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase c makes the element strcomentarios, which differs from strComentarios in
        ''' clsPromociones. The two cannot be treated as one name in XML.
        ''' </summary>
        Public Property strcomentarios() As String
            Get
                Return Me.strcomentariosField
            End Get
            Set
                Me.strcomentariosField = value
            End Set
        End Property
        
        Public Property intEntregada() As Integer
            Get
                Return Me.intEntregadaField
            End Get
            Set
                Me.intEntregadaField = value
            End Set
        End Property
        
        Public Property strUsuarioRecibio() As String
            Get
                Return Me.strUsuarioRecibioField
            End Get
            Set
                Me.strUsuarioRecibioField = value
            End Set
        End Property
        
        Public Property intUsuarioRecibido() As Integer
            Get
                Return Me.intUsuarioRecibidoField
            End Get
            Set
                Me.intUsuarioRecibidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element is TotalProductos, with a capital T taken from the property, not from
        ''' the field.
        ''' </summary>
        Public Property TotalProductos() As Integer
            Get
                Return Me.totalProductosField
            End Get
            Set
                Me.totalProductosField = value
            End Set
        End Property
        
        Public Property FechaEntregada() As Date
            Get
                Return Me.fechaEntregadaField
            End Get
            Set
                Me.fechaEntregadaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsTiposMovimientos
        
        ''' <summary>
        ''' Tipo is a String here but an Integer in clsEstatusTraspasos. The same element name
        ''' therefore carries text in one type and must parse as Int32 in the other.
        ''' </summary>
        Private tipoField As String
        
        Private descripcionField As String
        
        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsEstatusTraspasos
        
        ''' <summary>
        ''' Integer code. Incoming text that is not a whole number fails deserialization of this
        ''' type.
        ''' </summary>
        Private tipoField As Integer
        
        Private descripcionField As String
        
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsCompras
        
        ''' <summary>
        ''' Integer identifier of the purchase, 0 on a fresh instance.
        ''' </summary>
        Private compraField As Integer
        
        Private fechaCompraField As Date
        
        ''' <summary>
        ''' Proveedor and strProveedor are two separate String properties. Setting one leaves the
        ''' other unchanged, and both are serialized when non-Nothing.
        ''' </summary>
        Private proveedorField As String
        
        Private comprobanteField As String
        
        ''' <summary>
        ''' FechaCompra and FechaComprobante are independent Dates. No ordering between them is
        ''' checked.
        ''' </summary>
        Private fechaComprobanteField As Date
        
        Private intUsuarioField As Integer
        
        Private intAlmacenField As Integer
        
        Private almacenField As String
        
        Private strProveedorField As String
        
        ''' <summary>
        ''' Stored, not summed here. The value is whatever the sender placed in the suma_articulos
        ''' element.
        ''' </summary>
        Private suma_articulosField As Integer
        
        Public Property Compra() As Integer
            Get
                Return Me.compraField
            End Get
            Set
                Me.compraField = value
            End Set
        End Property
        
        Public Property FechaCompra() As Date
            Get
                Return Me.fechaCompraField
            End Get
            Set
                Me.fechaCompraField = value
            End Set
        End Property
        
        Public Property Proveedor() As String
            Get
                Return Me.proveedorField
            End Get
            Set
                Me.proveedorField = value
            End Set
        End Property
        
        Public Property Comprobante() As String
            Get
                Return Me.comprobanteField
            End Get
            Set
                Me.comprobanteField = value
            End Set
        End Property
        
        Public Property FechaComprobante() As Date
            Get
                Return Me.fechaComprobanteField
            End Get
            Set
                Me.fechaComprobanteField = value
            End Set
        End Property
        
        Public Property intUsuario() As Integer
            Get
                Return Me.intUsuarioField
            End Get
            Set
                Me.intUsuarioField = value
            End Set
        End Property
        
        Public Property intAlmacen() As Integer
            Get
                Return Me.intAlmacenField
            End Get
            Set
                Me.intAlmacenField = value
            End Set
        End Property
        
        Public Property Almacen() As String
            Get
                Return Me.almacenField
            End Get
            Set
                Me.almacenField = value
            End Set
        End Property
        
        Public Property strProveedor() As String
            Get
                Return Me.strProveedorField
            End Get
            Set
                Me.strProveedorField = value
            End Set
        End Property
        
        Public Property suma_articulos() As Integer
            Get
                Return Me.suma_articulosField
            End Get
            Set
                Me.suma_articulosField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsCanje
        
        Private canjeField As Integer
        
        Private fechaField As Date
        
        Private clienteField As Integer
        
        Private almacenField As Integer
        
        Private productoField As Integer
        
        Private cantidadField As Integer
        
        Private puntosField As Integer
        
        ''' <summary>
        ''' Decimal keeps exact base-10 amounts, so 0.1 plus 0.2 stays exactly 0.3. It is written
        ''' with a period as the decimal separator regardless of the machine's culture.
        ''' </summary>
        Private pesosField As Decimal
        
        Private usuarioField As Integer
        
        ''' <summary>
        ''' Boolean defaults to False, so an absent Status element reads as False.
        ''' </summary>
        Private statusField As Boolean
        
        ''' <summary>
        ''' Tarjeta and Cliente are both Integers on the same record. This class does not tie them
        ''' to each other.
        ''' </summary>
        Private tarjetaField As Integer
        
        Private nombreField As String
        
        Private rFCField As String
        
        Private calleField As String
        
        Private coloniaField As String
        
        ''' <summary>
        ''' Ciudad is an Integer code, while CP below is a String, so a postal code with leading
        ''' zeros keeps them.
        ''' </summary>
        Private ciudadField As Integer
        
        Private cpField As String
        
        Private telefono1Field As String
        
        Private telefono2Field As String
        
        Private correoField As String
        
        Private altaField As Date
        
        Private modificacionField As Date
        
        Private zonaField As Integer
        
        Private activaField As Boolean
        
        ''' <summary>
        ''' Inside this class the simple name Campaña refers to this Integer property, not to the
        ''' class Campaña declared in this namespace, so code here that means the type must qualify
        ''' it with the namespace.
        ''' </summary>
        Private campañaField As Integer
        
        Private tipoClienteField As Integer
        
        Private enviaCorreoField As Boolean
        
        Public Property Canje() As Integer
            Get
                Return Me.canjeField
            End Get
            Set
                Me.canjeField = value
            End Set
        End Property
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        Public Property Almacen() As Integer
            Get
                Return Me.almacenField
            End Get
            Set
                Me.almacenField = value
            End Set
        End Property
        
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property Cantidad() As Integer
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property Puntos() As Integer
            Get
                Return Me.puntosField
            End Get
            Set
                Me.puntosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Pesos element is parsed as xs:decimal. A value with a thousands separator, such as
        ''' 1,000.50, cannot be parsed.
        ''' </summary>
        Public Property Pesos() As Decimal
            Get
                Return Me.pesosField
            End Get
            Set
                Me.pesosField = value
            End Set
        End Property
        
        Public Property Usuario() As Integer
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property Status() As Boolean
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Tarjeta() As Integer
            Get
                Return Me.tarjetaField
            End Get
            Set
                Me.tarjetaField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        Public Property Ciudad() As Integer
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named CP here but CodigoPostal in clsCliente. Copying between the two types must map the
        ''' names by hand, because the element names differ.
        ''' </summary>
        Public Property CP() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        Public Property Telefono1() As String
            Get
                Return Me.telefono1Field
            End Get
            Set
                Me.telefono1Field = value
            End Set
        End Property
        
        Public Property Telefono2() As String
            Get
                Return Me.telefono2Field
            End Get
            Set
                Me.telefono2Field = value
            End Set
        End Property
        
        Public Property Correo() As String
            Get
                Return Me.correoField
            End Get
            Set
                Me.correoField = value
            End Set
        End Property
        
        Public Property Alta() As Date
            Get
                Return Me.altaField
            End Get
            Set
                Me.altaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Alta and Modificacion are both plain Dates. Nothing updates Modificacion automatically
        ''' when other properties change.
        ''' </summary>
        Public Property Modificacion() As Date
            Get
                Return Me.modificacionField
            End Get
            Set
                Me.modificacionField = value
            End Set
        End Property
        
        Public Property Zona() As Integer
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
        
        Public Property Activa() As Boolean
            Get
                Return Me.activaField
            End Get
            Set
                Me.activaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same name as the Campaña class. Within clsCanje, member lookup finds this property
        ''' first.
        ''' </summary>
        Public Property Campaña() As Integer
            Get
                Return Me.campañaField
            End Get
            Set
                Me.campañaField = value
            End Set
        End Property
        
        Public Property TipoCliente() As Integer
            Get
                Return Me.tipoClienteField
            End Get
            Set
                Me.tipoClienteField = value
            End Set
        End Property
        
        Public Property EnviaCorreo() As Boolean
            Get
                Return Me.enviaCorreoField
            End Get
            Set
                Me.enviaCorreoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsTiposCanje
        
        ''' <summary>
        ''' Three independent numbers. No ratio between Puntos and Pesos is computed here, so any
        ''' conversion rate is applied by the consumer.
        ''' </summary>
        Private tipoCanjeField As Integer
        
        Private puntosField As Integer
        
        Private pesosField As Decimal
        
        Public Property TipoCanje() As Integer
            Get
                Return Me.tipoCanjeField
            End Get
            Set
                Me.tipoCanjeField = value
            End Set
        End Property
        
        Public Property Puntos() As Integer
            Get
                Return Me.puntosField
            End Get
            Set
                Me.puntosField = value
            End Set
        End Property
        
        Public Property Pesos() As Decimal
            Get
                Return Me.pesosField
            End Get
            Set
                Me.pesosField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsProducto
        
        Private productoField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Activo is a Boolean, while EsActivo below is a String. They are stored separately, so
        ''' setting Activo does not update EsActivo.
        ''' </summary>
        Private activoField As Boolean
        
        Private zonaField As Integer
        
        Private esActivoField As String
        
        Private nombreZonaField As String
        
        ''' <summary>
        ''' Holds the array reference itself. The getter returns that same array, so changing its
        ''' bytes through the returned value changes this object's image too.
        ''' </summary>
        Private imagenField() As Byte
        
        Private mostrarField As String
        
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        Public Property Zona() As Integer
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
        
        Public Property EsActivo() As String
            Get
                Return Me.esActivoField
            End Get
            Set
                Me.esActivoField = value
            End Set
        End Property
        
        Public Property NombreZona() As String
            Get
                Return Me.nombreZonaField
            End Get
            Set
                Me.nombreZonaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The bytes are written as base64 text inside the Imagen element. For example, 3 bytes
        ''' become 4 characters and 4 bytes become 8 with padding, so the XML grows by about a
        ''' third. A Nothing array leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Imagen() As Byte()
            Get
                Return Me.imagenField
            End Get
            Set
                Me.imagenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is lowercase mostrar. The value is free text with no fixed set of
        ''' values enforced here.
        ''' </summary>
        Public Property mostrar() As String
            Get
                Return Me.mostrarField
            End Get
            Set
                Me.mostrarField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsAlmacen
        
        Private almacenField As Integer
        
        Private nombreField As String
        
        Private zonaField As Integer
        
        ''' <summary>
        ''' Same Activo/EsActivo pairing as in clsProducto. The Boolean and the String are
        ''' independent and can disagree.
        ''' </summary>
        Private activoField As Boolean
        
        Private esActivoField As String
        
        ''' <summary>
        ''' NombreZona is text kept beside the Integer Zona. Neither is looked up from the other
        ''' here.
        ''' </summary>
        Private nombreZonaField As String
        
        Public Property Almacen() As Integer
            Get
                Return Me.almacenField
            End Get
            Set
                Me.almacenField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Zona() As Integer
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
        
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        Public Property EsActivo() As String
            Get
                Return Me.esActivoField
            End Get
            Set
                Me.esActivoField = value
            End Set
        End Property
        
        Public Property NombreZona() As String
            Get
                Return Me.nombreZonaField
            End Get
            Set
                Me.nombreZonaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsEmpresa
        
        ''' <summary>
        ''' Integer key with two String names. NombreCorto and NombreLargo have no length rule here.
        ''' </summary>
        Private empresaField As Integer
        
        Private nombreCortoField As String
        
        Private nombreLargoField As String
        
        Public Property Empresa() As Integer
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
            End Set
        End Property
        
        Public Property NombreCorto() As String
            Get
                Return Me.nombreCortoField
            End Get
            Set
                Me.nombreCortoField = value
            End Set
        End Property
        
        Public Property NombreLargo() As String
            Get
                Return Me.nombreLargoField
            End Get
            Set
                Me.nombreLargoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsMaquinaLector
        
        ''' <summary>
        ''' The only field of this type, a Boolean that defaults to False when the element is
        ''' absent.
        ''' </summary>
        Private bolLectorUSBField As Boolean
        
        Public Property bolLectorUSB() As Boolean
            Get
                Return Me.bolLectorUSBField
            End Get
            Set
                Me.bolLectorUSBField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsEstado
        
        Private idField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Pais is an Integer code. An unset instance carries 0 for both ID and Pais.
        ''' </summary>
        Private paisField As Integer
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Pais() As Integer
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsRespuesta
        
        ''' <summary>
        ''' Valor defaults to False. A response with no Valor element therefore cannot be told apart
        ''' from an explicit False, and Mensaje is the only other detail carried back.
        ''' </summary>
        Private valorField As Boolean
        
        ''' <summary>
        ''' Nothing unless set. A Nothing message is omitted from the XML, so readers should allow
        ''' for it.
        ''' </summary>
        Private mensajeField As String
        
        Public Property Valor() As Boolean
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")>  _
    Partial Public Class clsCliente
        
        ''' <summary>
        ''' Tarjeta is the Integer card number. Values above 2147483647 cannot be held, and any
        ''' attempt fails during deserialization.
        ''' </summary>
        Private tarjetaField As Integer
        
        Private nombreField As String
        
        Private rFCField As String
        
        Private calleField As String
        
        Private coloniaField As String
        
        Private ciudadField As Integer
        
        ''' <summary>
        ''' CodigoPostal is a String, so leading zeros are kept. This is the same kind of data as CP
        ''' in clsCanje under a different element name.
        ''' </summary>
        Private codigoPostalField As String
        
        Private telefono1Field As String
        
        Private telefono2Field As String
        
        Private correoField As String
        
        Private fechaAltaField As Date
        
        Private fechaModificacionField As Date
        
        Private zonaField As Integer
        
        Private activaField As Boolean
        
        ''' <summary>
        ''' Campaña here also hides the class of the same name within clsCliente.
        ''' </summary>
        Private campañaField As Integer
        
        Private tipoClienteField As Integer
        
        Private enviaCorreoField As Boolean
        
        ''' <summary>
        ''' strZona is a text label stored next to the Integer Zona. The two are set independently.
        ''' </summary>
        Private strZonaField As String
        
        ''' <summary>
        ''' Decimal balance written as xs:decimal. It is not recalculated here from any other value.
        ''' </summary>
        Private saldoField As Decimal
        
        Public Property Tarjeta() As Integer
            Get
                Return Me.tarjetaField
            End Get
            Set
                Me.tarjetaField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        Public Property Ciudad() As Integer
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        Public Property CodigoPostal() As String
            Get
                Return Me.codigoPostalField
            End Get
            Set
                Me.codigoPostalField = value
            End Set
        End Property
        
        Public Property Telefono1() As String
            Get
                Return Me.telefono1Field
            End Get
            Set
                Me.telefono1Field = value
            End Set
        End Property
        
        Public Property Telefono2() As String
            Get
                Return Me.telefono2Field
            End Get
            Set
                Me.telefono2Field = value
            End Set
        End Property
        
        Public Property Correo() As String
            Get
                Return Me.correoField
            End Get
            Set
                Me.correoField = value
            End Set
        End Property
        
        Public Property FechaAlta() As Date
            Get
                Return Me.fechaAltaField
            End Get
            Set
                Me.fechaAltaField = value
            End Set
        End Property
        
        Public Property FechaModificacion() As Date
            Get
                Return Me.fechaModificacionField
            End Get
            Set
                Me.fechaModificacionField = value
            End Set
        End Property
        
        Public Property Zona() As Integer
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
        
        Public Property Activa() As Boolean
            Get
                Return Me.activaField
            End Get
            Set
                Me.activaField = value
            End Set
        End Property
        
        Public Property Campaña() As Integer
            Get
                Return Me.campañaField
            End Get
            Set
                Me.campañaField = value
            End Set
        End Property
        
        Public Property TipoCliente() As Integer
            Get
                Return Me.tipoClienteField
            End Get
            Set
                Me.tipoClienteField = value
            End Set
        End Property
        
        Public Property EnviaCorreo() As Boolean
            Get
                Return Me.enviaCorreoField
            End Get
            Set
                Me.enviaCorreoField = value
            End Set
        End Property
        
        Public Property strZona() As String
            Get
                Return Me.strZonaField
            End Get
            Set
                Me.strZonaField = value
            End Set
        End Property
        
        Public Property Saldo() As Decimal
            Get
                Return Me.saldoField
            End Get
            Set
                Me.saldoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values of the call. Result reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to code in this assembly. Outside code only receives these
        ''' objects through completion events.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancellation flag and the user state, which
            ' drive RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored by reference, not copied. Later changes to the caller's array
            ' are seen through Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' one was recorded, or an InvalidOperationException when the call was cancelled.
                ' Only when neither applies is slot 0 read.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off this converts Object to Boolean. A Nothing in slot 0
                ' becomes False, so a missing result reads the same as a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DatosCiudadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsCiudad
            Get
                Me.RaiseExceptionIfNecessary
                ' CType on a reference type returns Nothing for a Nothing slot and throws
                ' InvalidCastException if the slot holds some other type.
                Return CType(Me.results(0),clsCiudad)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EditaClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsRespuesta
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the clsRespuesta object. Callers check its Valor and Mensaje for the
                ' outcome, and any transport error or cancellation has already been thrown by the
                ' line above.
                Return CType(Me.results(0),clsRespuesta)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaEstadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsEstado()
            Get
                Me.RaiseExceptionIfNecessary
                ' An array cast. Nothing in slot 0 yields Nothing rather than an empty array, so
                ' loops over Result need a Nothing check as well as one for Length 0.
                Return CType(Me.results(0),clsEstado())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaCiudadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsCiudad()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same pattern for the city list: the error and cancel checks run first, then slot
                ' 0 is cast to a clsCiudad array.
                Return CType(Me.results(0),clsCiudad())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsCliente
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the clsCliente in slot 0, or Nothing when the slot is empty.
                Return CType(Me.results(0),clsCliente)
            End Get
        End Property
    End Class
    
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class Plantilla
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class Categoria
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class Campaña
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class Repeticiones
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class clsCiudad
        ''' <summary>
        ''' Auto-implemented property, so it has no named backing field. The element name is still
        ''' ID, matching the ID property of clsEstado.
        ''' </summary>
        Public Property ID() As Integer
        Public Property Nombre() As String
        ''' <summary>
        ''' Estado is an Integer code. This class does not look it up.
        ''' </summary>
        Public Property Estado() As Integer
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class clsProveedor
        ''' <summary>
        ''' Auto-implemented properties without DebuggerStepThroughAttribute, so the debugger steps
        ''' into their accessors, unlike the types above.
        ''' </summary>
        Public Property intProveedor() As Integer
        Public Property intZona() As Integer
        Public Property strProveedor() As String
        Public Property strRFC() As String
        ''' <summary>
        ''' strDireccion, strNoInterior and strNoExterior are separate Strings. Each is serialized
        ''' only when it is not Nothing.
        ''' </summary>
        Public Property strDireccion() As String
        Public Property strNoInterior() As String
        Public Property strNoExterior() As String
        Public Property strColonia() As String
        Public Property strMunicipio() As String
        Public Property strEstado() As String
        Public Property strTelefono() As String
        Public Property strTelefono2() As String
        ''' <summary>
        ''' intActivo is an Integer, so any whole number round-trips, not just 0 and 1.
        ''' </summary>
        Public Property intActivo() As Integer
    End Class

    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com.mx/Fidelidad")> _
    Partial Public Class clsTransacciones
        ''' <summary>
        ''' Nocliente is a String while NOES and NOTRANSACC are Integers. Only the Integers are
        ''' parsed as numbers on deserialization.
        ''' </summary>
        Public Property Nocliente() As String
        Public Property NomCompleto() As String
        Public Property Nombre() As String
        Public Property NOES() As Integer
        Public Property FECHA() As Date
        Public Property NOTRANSACC() As Integer
        ''' <summary>
        ''' PESOS and LITROS are Decimal and PUNTOS is Integer. No relation among them is computed,
        ''' so each holds exactly what was received or set.
        ''' </summary>
        Public Property PESOS() As Decimal
        Public Property LITROS() As Decimal
        Public Property PUNTOS() As Integer
    End Class

End Namespace
