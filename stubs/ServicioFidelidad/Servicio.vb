' Stand-in for the database behind wsFidelidad.asmx (not to be had): the operations the program
' calls, worked on data held in memory and seeded from one XML file, Datos.xml.
Imports System.IO
Imports System.Xml.Serialization

<XmlRoot("Datos", [Namespace]:=Servidor.NS)> _
Public Class Datos
    Public Usuarios As New List(Of String)
    Public MaquinasLector As New List(Of String)
    Public Empresas As New List(Of clsEmpresa)
    Public Clientes As New List(Of clsCliente)
    Public Transacciones As New List(Of clsTransacciones)
    Public Almacenes As New List(Of clsAlmacen)
    Public Productos As New List(Of clsProducto)
    Public TiposCanje As New List(Of TipoCanje)
    Public Canjes As New List(Of clsCanje)
    Public Estados As New List(Of clsEstado)
    Public Ciudades As New List(Of clsCiudad)
    Public Centrales As New List(Of Integer)
    Public Proveedores As New List(Of clsProveedor)
    Public Compras As New List(Of Compra)
    Public Traspasos As New List(Of Traspaso)
    Public EstatusTraspasos As New List(Of clsEstatusTraspasos)
    Public TiposMovimientos As New List(Of clsTiposMovimientos)
    Public Movimientos As New List(Of Movimiento)
    Public TiposPromocion As New List(Of clsEstatusTraspasos)
    Public Promociones As New List(Of Promocion)
    Public Minimos As New List(Of clsExistenciasMinimas)
End Class

''' <summary>
''' One way to redeem a product: its points, and the pesos paid on top.
''' </summary>
<XmlType([Namespace]:=Servidor.NS)> _
Public Class TipoCanje
    Public Producto As Integer
    Public TipoCanje As Integer
    Public Puntos As Integer
    Public Pesos As Decimal
End Class

''' <summary>
''' The header of a purchase; its lines are the movements of type "1" with its folio.
''' </summary>
<XmlType([Namespace]:=Servidor.NS)> _
Public Class Compra
    Public Folio As Integer
    Public Fecha As Date
    Public Almacen As Integer
    Public Proveedor As Integer
    Public Comprobante As String
    Public FechaComprobante As Date
    Public Usuario As Integer
End Class

''' <summary>
''' The header of a transfer; its lines are the movements of type "2" with its folio, out of
''' AlmacenDe when it is sent and into AlmacenA when Recibio (a user; 0 while on its way) gets it.
''' </summary>
<XmlType([Namespace]:=Servidor.NS)> _
Public Class Traspaso
    Public Folio As Integer
    Public Fecha As Date
    Public AlmacenDe As Integer
    Public AlmacenA As Integer
    Public Comentarios As String
    Public Usuario As Integer
    Public Recibio As Integer
    Public FechaRecibido As Date
End Class

''' <summary>
''' The header of a promotion, or of a merma (a write-off); its lines are the movements of type
''' "3" with its folio, out of its warehouse.
''' </summary>
<XmlType([Namespace]:=Servidor.NS)> _
Public Class Promocion
    Public Folio As Integer
    Public Fecha As Date
    Public Almacen As Integer
    Public Tipo As Integer
    Public Comentarios As String
    Public Merma As Boolean
    Public Usuario As Integer
End Class

''' <summary>
''' A line of the movement log, of a type of TiposMovimientos and the folio of what it belongs to.
''' The stock of a product in a warehouse is the sum of its lines: what comes in is positive.
''' </summary>
<XmlType([Namespace]:=Servidor.NS)> _
Public Class Movimiento
    Public Tipo As String
    Public Folio As Integer
    Public Almacen As Integer
    Public Producto As Integer
    Public Cantidad As Integer
    Public Fecha As Date
    Public Usuario As Integer
    Public Comentarios As String = ""
    Public Maquina As String = ""
End Class

Public Class Servicio
    Public D As Datos

    Public Sub New(ByVal Archivo As String)
        Using Lector As New StreamReader(Archivo)
            D = CType(New XmlSerializer(GetType(Datos)).Deserialize(Lector), Datos)
        End Using
    End Sub

    Public Function EstaActivo() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The user's number is its place in the list, from 1; one that isn't there gets 0.
    ''' </summary>
    Public Function ObtenerUsuario(ByVal Usuario As String) As Integer
        Return D.Usuarios.FindIndex(Function(u) String.Equals(u, Usuario, StringComparison.OrdinalIgnoreCase)) + 1
    End Function

    Public Function ObtieneMaquinaLector(ByVal Maquina As String, ByVal Zona As Integer) As clsMaquinaLector
        Return New clsMaquinaLector With {.bolLectorUSB = D.MaquinasLector.Contains(Maquina, StringComparer.OrdinalIgnoreCase)}
    End Function

    ''' <summary>
    ''' Zona 0 looks in every zone.
    ''' </summary>
    Public Function ObtenerCliente(ByVal Tarjeta As Integer, ByVal Zona As Integer) As clsCliente
        Dim Cliente As clsCliente = D.Clientes.FirstOrDefault(Function(c) c.Tarjeta = Tarjeta AndAlso Coincide(Zona, c.Zona))
        If Cliente Is Nothing Then Throw New ArgumentException("No Existe el Cliente")
        Return ConZona(Cliente)
    End Function

    ''' <summary>
    ''' Customers whose name holds the text, in any case.
    ''' </summary>
    Public Function ObtenerClienteXNombre(ByVal Nombre As String) As clsCliente()
        Return D.Clientes.Where(Function(c) Contiene(c.Nombre, Nombre)).Select(AddressOf ConZona).ToArray()
    End Function

    ''' <summary>
    ''' The transactions of the cards from Tarjeta to TarjetaFinal, of the days between the two dates.
    ''' </summary>
    Public Function ListaTransacciones(ByVal Tarjeta As String, ByVal TarjetaFinal As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As clsTransacciones()
        Dim De, A As Long
        If Not Long.TryParse(Tarjeta, De) OrElse Not Long.TryParse(TarjetaFinal, A) Then Return {}
        Dim Lista = D.Transacciones.Where(Function(t) CLng(t.Nocliente) >= De AndAlso CLng(t.Nocliente) <= A AndAlso Entre(t.FECHA, FechaInicial, FechaFinal)).ToArray()
        For Each T As clsTransacciones In Lista
            T.NomCompleto = D.Clientes.First(Function(c) c.Tarjeta = CInt(T.Nocliente)).Nombre
        Next
        Return Lista
    End Function

    ''' <summary>
    ''' A read of the USB reader is a card track, ";card=data?": the card is what stands between
    ''' the start sentinel and the separator.
    ''' </summary>
    Public Function FormatoLectura(ByVal Lectura As String) As String
        Return If(Lectura, "").Trim().TrimStart(";"c, "%"c).Split("="c, "?"c)(0)
    End Function

    ''' <summary>
    ''' Zona and Tarjeta 0 and an empty name match every customer; a De of 1900 leaves the dates
    ''' out, else the customer's FechaAlta falls between De and A.
    ''' </summary>
    Public Function ListaClientes(ByVal Zona As Integer, ByVal Tarjeta As Integer, ByVal Nombre As String, ByVal De As Date, ByVal A As Date) As clsCliente()
        Return D.Clientes.Where(Function(c) Coincide(Zona, c.Zona) AndAlso Coincide(Tarjeta, c.Tarjeta) AndAlso Contiene(c.Nombre, Nombre) AndAlso (De.Year = 1900 OrElse Entre(c.FechaAlta, De, A))).Select(AddressOf ConZona).ToArray()
    End Function

    ''' <summary>
    ''' Saves the customer's own data; its card, zone, balance and dates stay the service's. A
    ''' card that isn't there, an empty name or a city that isn't there is refused, and nothing
    ''' changes.
    ''' </summary>
    Public Function EditaCliente(ByVal Cliente As clsCliente) As clsRespuesta
        Dim Guardado As clsCliente = D.Clientes.FirstOrDefault(Function(c) c.Tarjeta = Cliente.Tarjeta)
        Dim Falta As String = If(Guardado Is Nothing, "No Existe el Cliente", If(String.IsNullOrWhiteSpace(Cliente.Nombre), "El nombre es obligatorio", If(D.Ciudades.Any(Function(c) c.ID = Cliente.Ciudad), Nothing, "No Existe la Ciudad")))
        If Falta IsNot Nothing Then Return New clsRespuesta With {.Valor = False, .Mensaje = Falta}
        With Guardado
            .Nombre = Cliente.Nombre : .RFC = If(Cliente.RFC, "") : .Calle = If(Cliente.Calle, "") : .Colonia = If(Cliente.Colonia, "")
            .Ciudad = Cliente.Ciudad : .CodigoPostal = If(Cliente.CodigoPostal, "") : .Telefono1 = If(Cliente.Telefono1, "")
            .Telefono2 = If(Cliente.Telefono2, "") : .Correo = If(Cliente.Correo, "") : .Activa = Cliente.Activa
            .EnviaCorreo = Cliente.EnviaCorreo : .FechaModificacion = Now
        End With
        Return New clsRespuesta With {.Valor = True, .Mensaje = "Cliente " & Cliente.Tarjeta & " actualizado"}
    End Function

    Public Function ListaEstados() As clsEstado()
        Return D.Estados.ToArray()
    End Function

    Public Function ListaCiudades(ByVal Estado As Integer) As clsCiudad()
        Return D.Ciudades.Where(Function(c) c.Estado = Estado).ToArray()
    End Function

    Public Function DatosCiudad(ByVal Ciudad As Integer) As clsCiudad
        Return D.Ciudades.First(Function(c) c.ID = Ciudad)
    End Function

    Public Function ObtenerEmpresas(ByVal Usuario As Integer) As clsEmpresa()
        Return D.Empresas.ToArray()
    End Function

    ''' <summary>
    ''' Zona 0 gives the warehouses of every zone.
    ''' </summary>
    Public Function ObtenerAlmacenes(ByVal Zona As Integer, ByVal Usuario As Integer) As clsAlmacen()
        Return D.Almacenes.Where(Function(a) Coincide(Zona, a.Zona)).ToArray()
    End Function

    ''' <summary>
    ''' Zona 0 gives every zone, Producto 0 every product.
    ''' </summary>
    Public Function ObtenerProductosV2(ByVal Zona As Integer, ByVal Producto As Integer) As clsProducto()
        Return D.Productos.Where(Function(p) Coincide(Zona, p.Zona) AndAlso Coincide(Producto, p.Producto)).ToArray()
    End Function

    Public Function ObtenerTiposCanje(ByVal Producto As Integer) As clsTiposCanje()
        Return D.TiposCanje.Where(Function(t) t.Producto = Producto).Select(Function(t) New clsTiposCanje With {.TipoCanje = t.TipoCanje, .Puntos = t.Puntos, .Pesos = t.Pesos}).ToArray()
    End Function

    ''' <summary>
    ''' Records the redemption under the next folio and takes its points off the card. An unknown
    ''' card or product, or points beyond the balance, are refused and nothing is recorded.
    ''' </summary>
    Public Function InsertaCanje(ByVal Canje As clsCanje) As Integer
        Dim Cliente As clsCliente = ObtenerCliente(Canje.Tarjeta, 0)
        If Not D.Productos.Any(Function(p) p.Producto = Canje.Producto) Then Throw New ArgumentException("No Existe el Producto")
        If Canje.Puntos > Cliente.Saldo Then Throw New ArgumentException("Saldo insuficiente: la tarjeta tiene " & Cliente.Saldo & " ptos")
        Canje.Canje = D.Canjes.Select(Function(c) c.Canje).DefaultIfEmpty().Max() + 1
        Canje.Cliente = Cliente.Tarjeta
        Canje.Fecha = Now
        Canje.Status = True
        Cliente.Saldo -= Canje.Puntos
        D.Canjes.Add(Canje)
        Return Canje.Canje
    End Function

    ''' <summary>
    ''' Zona (the customer's), Almacen and Tarjeta 0 and an empty name match every redemption.
    ''' </summary>
    Public Function ObtenerCanjes(ByVal Zona As Integer, ByVal Almacen As Integer, ByVal Tarjeta As Integer, ByVal Nombre As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As clsCanje()
        Return D.Canjes.Select(AddressOf ConCliente).Where(Function(c) Coincide(Zona, c.Zona) AndAlso Coincide(Almacen, c.Almacen) AndAlso Coincide(Tarjeta, c.Tarjeta) AndAlso Contiene(c.Nombre, Nombre) AndAlso Entre(c.Fecha, FechaInicial, FechaFinal)).ToArray()
    End Function

    Public Function ReporteCanje(ByVal Canje As Integer) As clsCanje()
        Return D.Canjes.Where(Function(c) c.Canje = Canje).Select(AddressOf ConCliente).ToArray()
    End Function

    ''' <summary>
    ''' The central warehouses of the zone (Centrales) are the ones that buy and send.
    ''' </summary>
    Public Function ObtenerAlmacenesCentrales(ByVal Zona As Integer, ByVal Usuario As Integer) As clsAlmacen()
        Return ObtenerAlmacenes(Zona, Usuario).Where(Function(a) D.Centrales.Contains(a.Almacen)).ToArray()
    End Function

    Public Function ObtenerAlmacenesCentrales_Compras(ByVal Zona As Integer, ByVal Usuario As Integer) As clsAlmacen()
        Return ObtenerAlmacenesCentrales(Zona, Usuario)
    End Function

    ''' <summary>
    ''' Zona 0 gives every zone; the name and the RFC hold the texts given.
    ''' </summary>
    Public Function ListaProveedor(ByVal Zona As Integer, ByVal Nombre As String, ByVal RFC As String) As clsProveedor()
        Return D.Proveedores.Where(Function(p) Coincide(Zona, p.intZona) AndAlso Contiene(p.strProveedor, Nombre) AndAlso Contiene(p.strRFC, RFC)).ToArray()
    End Function

    ''' <summary>
    ''' Records the header of a purchase under the next folio; InsertaCompraDetalle adds its lines.
    ''' A supplier that isn't there, or a warehouse that doesn't buy, is refused.
    ''' </summary>
    Public Function InsertaCompra(ByVal Almacen As Integer, ByVal Proveedor As Integer, ByVal Comprobante As String, ByVal FechaComprobante As Date, ByVal Usuario As Integer) As Integer
        If Not D.Proveedores.Any(Function(p) p.intProveedor = Proveedor) Then Throw New ArgumentException("No Existe el Proveedor")
        If Not D.Centrales.Contains(Almacen) Then Throw New ArgumentException("El almacen no compra")
        Dim Nueva As New Compra With {.Folio = D.Compras.Select(Function(c) c.Folio).DefaultIfEmpty().Max() + 1, .Fecha = Now, .Almacen = Almacen, .Proveedor = Proveedor, .Comprobante = If(Comprobante, ""), .FechaComprobante = FechaComprobante, .Usuario = Usuario}
        D.Compras.Add(Nueva)
        Return Nueva.Folio
    End Function

    ''' <summary>
    ''' A line of the purchase: the pieces go into its warehouse. Answers the product's stock there
    ''' after them.
    ''' </summary>
    Public Function InsertaCompraDetalle(ByVal Compra As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer) As String
        Dim C As Compra = D.Compras.First(Function(x) x.Folio = Compra)
        If Not D.Productos.Any(Function(p) p.Producto = Producto) Then Throw New ArgumentException("No Existe el Producto")
        If Cantidad <= 0 Then Throw New ArgumentException("La cantidad debe ser mayor que cero")
        Dim Comentarios As String = "Compra " & Compra & ", " & D.Proveedores.First(Function(p) p.intProveedor = C.Proveedor).strProveedor & ", documento " & C.Comprobante
        D.Movimientos.Add(New Movimiento With {.Tipo = "1", .Folio = Compra, .Almacen = C.Almacen, .Producto = Producto, .Cantidad = Cantidad, .Fecha = C.Fecha, .Usuario = C.Usuario, .Comentarios = Comentarios})
        Return CStr(Existencia(C.Almacen, Producto))
    End Function

    ''' <summary>
    ''' Zona and Almacen 0, and a Proveedor that is empty or 0, match every purchase; suma_articulos
    ''' counts the pieces of its lines.
    ''' </summary>
    Public Function ObtenerCompras(ByVal Zona As Integer, ByVal Almacen As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Proveedor As String) As clsCompras()
        Return D.Compras.Where(Function(c) Coincide(Zona, BuscaAlmacen(c.Almacen).Zona) AndAlso Coincide(Almacen, c.Almacen) AndAlso Coincide(Val(Proveedor), c.Proveedor) AndAlso Entre(c.Fecha, FechaInicial, FechaFinal)).Select(Function(c) New clsCompras With {.Compra = c.Folio, .FechaCompra = c.Fecha, .Proveedor = D.Proveedores.First(Function(p) p.intProveedor = c.Proveedor).strProveedor, .Comprobante = c.Comprobante, .FechaComprobante = c.FechaComprobante, .intUsuario = c.Usuario, .intAlmacen = c.Almacen, .Almacen = BuscaAlmacen(c.Almacen).Nombre, .suma_articulos = Lineas("1", c.Folio).Sum(Function(m) m.Cantidad)}).ToArray()
    End Function

    Public Function ReporteCompra(ByVal Compra As Integer) As clsBitacoraMovimientos()
        Return Lineas("1", Compra).Select(AddressOf ABitacora).ToArray()
    End Function

    Public Function VerificarExistencia_Transferencia(ByVal Almacen As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer) As Boolean
        Return Existencia(Almacen, Producto) >= Cantidad
    End Function

    Public Function UltimoTraspaso() As Integer
        Return D.Traspasos.Select(Function(t) t.Folio).DefaultIfEmpty().Max()
    End Function

    ''' <summary>
    ''' A line of the transfer Traspaso, which the first line opens: the pieces leave AlmacenDe now
    ''' and reach AlmacenA when it is received. A line that AlmacenDe can't cover, the same
    ''' warehouse at both ends, or a line for another transfer's warehouses is refused.
    ''' </summary>
    Public Function spInsertaTransferencia(ByVal Traspaso As Integer, ByVal AlmacenDe As Integer, ByVal AlmacenA As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal Comentarios As String, ByVal Usuario As Integer) As String
        If AlmacenDe = AlmacenA Then Throw New ArgumentException("El almacen destino debe ser otro")
        If Cantidad <= 0 Then Throw New ArgumentException("La cantidad debe ser mayor que cero")
        If Not VerificarExistencia_Transferencia(AlmacenDe, Producto, Cantidad) Then Throw New ArgumentException("No hay existencia suficiente en " & BuscaAlmacen(AlmacenDe).Nombre)
        Dim T As Traspaso = D.Traspasos.FirstOrDefault(Function(x) x.Folio = Traspaso)
        If T Is Nothing Then
            T = New Traspaso With {.Folio = Traspaso, .Fecha = Now, .AlmacenDe = AlmacenDe, .AlmacenA = AlmacenA, .Comentarios = If(Comentarios, ""), .Usuario = Usuario}
            D.Traspasos.Add(T)
        ElseIf T.AlmacenDe <> AlmacenDe OrElse T.AlmacenA <> AlmacenA Then
            Throw New ArgumentException("El traspaso " & Traspaso & " es de otros almacenes")
        End If
        D.Movimientos.Add(New Movimiento With {.Tipo = "2", .Folio = Traspaso, .Almacen = AlmacenDe, .Producto = Producto, .Cantidad = -Cantidad, .Fecha = T.Fecha, .Usuario = Usuario, .Comentarios = "Traspaso " & Traspaso & " a " & BuscaAlmacen(AlmacenA).Nombre})
        Return CStr(Existencia(AlmacenDe, Producto))
    End Function

    Public Function ObtenerTiposEstatusTraspasos() As clsEstatusTraspasos()
        Return D.EstatusTraspasos.ToArray()
    End Function

    ''' <summary>
    ''' AlmacenDe and AlmacenA 0 match every warehouse; Estatus 1 gives those on their way, 2 those
    ''' received, 0 both. TotalProductos counts the pieces sent.
    ''' </summary>
    Public Function ObtenerTraspasos(ByVal AlmacenDe As Integer, ByVal AlmacenA As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Estatus As Integer) As clsTrapasos()
        Return D.Traspasos.Where(Function(t) Coincide(AlmacenDe, t.AlmacenDe) AndAlso Coincide(AlmacenA, t.AlmacenA) AndAlso Coincide(Estatus, If(t.Recibio = 0, 1, 2)) AndAlso Entre(t.Fecha, FechaInicial, FechaFinal)).Select(Function(t) ComoTrapaso(t, Salidas(t).Sum(Function(m) -m.Cantidad))).ToArray()
    End Function

    ''' <summary>
    ''' One row for each line of the transfer.
    ''' </summary>
    Public Function ReporteTraspaso(ByVal Traspaso As Integer) As clsTrapasos()
        Dim T As Traspaso = D.Traspasos.First(Function(x) x.Folio = Traspaso)
        Return Salidas(T).Select(Function(m) ComoTrapaso(T, -m.Cantidad, m.Producto)).ToArray()
    End Function

    Private Function Salidas(ByVal T As Traspaso) As IEnumerable(Of Movimiento)
        Return Lineas("2", T.Folio).Where(Function(m) m.Almacen = T.AlmacenDe)
    End Function

    Private Function ComoTrapaso(ByVal T As Traspaso, ByVal Cantidad As Integer, Optional ByVal Producto As Integer = 0) As clsTrapasos
        Return New clsTrapasos With {.intTransferencia = T.Folio, .datfecha = T.Fecha, .intProducto = Producto, .strProducto = If(Producto = 0, "", NombreProducto(Producto)),
            .intAlmacenDe = T.AlmacenDe, .strAlmacenDe = BuscaAlmacen(T.AlmacenDe).Nombre, .intAlmacenA = T.AlmacenA, .strAlmacenA = BuscaAlmacen(T.AlmacenA).Nombre, .intCantidad = Cantidad, .TotalProductos = Cantidad, .intActivo = 1,
            .Estatus = If(T.Recibio = 0, "POR ENTREGAR", "ENTREGADA"), .datFechaAlta = T.Fecha.ToString("dd-MM-yyyy HH:mm"), .strUsuarioAlta = NombreUsuario(T.Usuario), .strcomentarios = T.Comentarios,
            .intEntregada = If(T.Recibio = 0, 0, 1), .intUsuarioRecibido = T.Recibio, .strUsuarioRecibio = If(T.Recibio = 0, "", NombreUsuario(T.Recibio)), .FechaEntregada = T.FechaRecibido}
    End Function

    Public Function ObtenerContactoPromocion() As clsEstatusTraspasos()
        Return D.TiposPromocion.ToArray()
    End Function

    Public Function UltimaPromocion() As Integer
        Return D.Promociones.Select(Function(p) p.Folio).DefaultIfEmpty().Max()
    End Function

    ''' <summary>
    ''' A line of the promotion Promocion, which the first line opens: the pieces leave the
    ''' warehouse. A type that isn't there, a line the warehouse can't cover, or a line for another
    ''' promotion's warehouse is refused.
    ''' </summary>
    Public Function InsertaPromocion(ByVal Promocion As Integer, ByVal Almacen As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal Tipo As Integer, ByVal Comentarios As String, ByVal Merma As Integer, ByVal Usuario As Integer) As String
        If Not D.TiposPromocion.Any(Function(t) t.Tipo = Tipo) Then Throw New ArgumentException("No Existe el Tipo de Promocion")
        If Cantidad <= 0 Then Throw New ArgumentException("La cantidad debe ser mayor que cero")
        If Not VerificarExistencia_Transferencia(Almacen, Producto, Cantidad) Then Throw New ArgumentException("No hay existencia suficiente en " & BuscaAlmacen(Almacen).Nombre)
        Dim P As Promocion = D.Promociones.FirstOrDefault(Function(x) x.Folio = Promocion)
        If P Is Nothing Then
            P = New Promocion With {.Folio = Promocion, .Fecha = Now, .Almacen = Almacen, .Tipo = Tipo, .Comentarios = If(Comentarios, ""), .Merma = Merma = 1, .Usuario = Usuario}
            D.Promociones.Add(P)
        ElseIf P.Almacen <> Almacen Then
            Throw New ArgumentException("La promocion " & Promocion & " es de otro almacen")
        End If
        D.Movimientos.Add(New Movimiento With {.Tipo = "3", .Folio = Promocion, .Almacen = Almacen, .Producto = Producto, .Cantidad = -Cantidad, .Fecha = P.Fecha, .Usuario = Usuario, .Comentarios = If(P.Merma, "Merma ", "Promocion ") & Promocion & " " & P.Comentarios})
        Return CStr(Existencia(Almacen, Producto))
    End Function

    ''' <summary>
    ''' Almacen 0 and a Tipo of "0" match every promotion; Merma 1 gives the mermas, else the
    ''' promotions. intCantidad counts the pieces given out.
    ''' </summary>
    Public Function ObtenerPromociones(ByVal Almacen As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Tipo As String, ByVal Merma As Integer) As clsPromociones()
        Return D.Promociones.Where(Function(p) Coincide(Almacen, p.Almacen) AndAlso Coincide(Val(Tipo), p.Tipo) AndAlso p.Merma = (Merma = 1) AndAlso Entre(p.Fecha, FechaInicial, FechaFinal)).Select(Function(p) ComoPromocion(p, -Lineas("3", p.Folio).Sum(Function(m) m.Cantidad))).ToArray()
    End Function

    ''' <summary>
    ''' One row for each line of the promotion.
    ''' </summary>
    Public Function ReportePromocion(ByVal Promocion As Integer) As clsPromociones()
        Dim P As Promocion = D.Promociones.First(Function(x) x.Folio = Promocion)
        Return Lineas("3", Promocion).Select(Function(m) ComoPromocion(P, -m.Cantidad, m.Producto)).ToArray()
    End Function

    Private Function ComoPromocion(ByVal P As Promocion, ByVal Cantidad As Integer, Optional ByVal Producto As Integer = 0) As clsPromociones
        Return New clsPromociones With {.intPromocion = P.Folio, .datfecha = P.Fecha, .intAlmacen = P.Almacen, .strAlmacen = BuscaAlmacen(P.Almacen).Nombre, .intProducto = Producto, .strProducto = If(Producto = 0, "", NombreProducto(Producto)),
            .intCantidad = Cantidad, .intUsuario = P.Usuario, .strUsuario = NombreUsuario(P.Usuario), .strComentarios = P.Comentarios, .datFechaAlta = P.Fecha.ToString("dd-MM-yyyy HH:mm"),
            .strTipoPromocion = D.TiposPromocion.First(Function(t) t.Tipo = P.Tipo).Descripcion, .Merma = If(P.Merma, "SI", "NO")}
    End Function

    Public Function ObtenerTiposMovimientos() As clsTiposMovimientos()
        Return D.TiposMovimientos.ToArray()
    End Function

    ''' <summary>
    ''' The stock of each active product in each active warehouse of its zone, beside the
    ''' minimum set for it (Minimos; 0 when none is). Zona, Almacen and Producto 0 match all;
    ''' Minimo 1 keeps only the products at or below their minimum. Accion comes back as given.
    ''' </summary>
    Public Function ObtenerExistenciasMinimas(ByVal Zona As Integer, ByVal Almacen As Integer, ByVal Accion As String, ByVal Producto As Integer, ByVal Minimo As Integer) As clsExistenciasMinimas()
        Dim Lista As New List(Of clsExistenciasMinimas)
        For Each A As clsAlmacen In D.Almacenes.Where(Function(x) x.Activo AndAlso Coincide(Zona, x.Zona) AndAlso Coincide(Almacen, x.Almacen))
            For Each P As clsProducto In D.Productos.Where(Function(x) x.Activo AndAlso x.Zona = A.Zona AndAlso Coincide(Producto, x.Producto))
                Dim Fila As New clsExistenciasMinimas With {.intAlmacen = A.Almacen, .intProducto = P.Producto, .Producto = P.Nombre, .accion = If(Accion, ""), .Existencia = Existencia(A.Almacen, P.Producto),
                    .MinimoExistencia = D.Minimos.Where(Function(m) m.intAlmacen = A.Almacen AndAlso m.intProducto = P.Producto).Select(Function(m) m.MinimoExistencia).FirstOrDefault()}
                If Minimo <> 1 OrElse Fila.Existencia <= Fila.MinimoExistencia Then Lista.Add(Fila)
            Next
        Next
        Return Lista.ToArray()
    End Function

    Public Function ultimoajuste() As Integer
        Return D.Movimientos.Where(Function(m) m.Tipo = "4").Select(Function(m) m.Folio).DefaultIfEmpty().Max()
    End Function

    ''' <summary>
    ''' A line of the adjustment Ajuste, made on the machine: Cantidad, the counted stock less the
    ''' stock, goes into the warehouse. Answers the product's stock there after it.
    ''' </summary>
    Public Function InsertaAjuste(ByVal Ajuste As Integer, ByVal Almacen As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal Maquina As String, ByVal Usuario As Integer) As String
        D.Movimientos.Add(New Movimiento With {.Tipo = "4", .Folio = Ajuste, .Almacen = Almacen, .Producto = Producto, .Cantidad = Cantidad, .Fecha = Now, .Usuario = Usuario, .Maquina = If(Maquina, ""), .Comentarios = "Ajuste " & Ajuste & " por revision"})
        Return CStr(Existencia(Almacen, Producto))
    End Function

    ''' <summary>
    ''' The adjustment lines made on the machine in the warehouse on the day of Fecha.
    ''' </summary>
    Public Function ReporteAjuste(ByVal Fecha As Date, ByVal Maquina As String, ByVal Almacen As Integer) As clsBitacoraMovimientos()
        Return D.Movimientos.Where(Function(m) m.Tipo = "4" AndAlso m.Almacen = Almacen AndAlso Entre(m.Fecha, Fecha, Fecha) AndAlso String.Equals(m.Maquina, Maquina, StringComparison.OrdinalIgnoreCase)).Select(Function(m) ConPeriodo(ABitacora(m), Fecha, Fecha)).ToArray()
    End Function

    ''' <summary>
    ''' The log of the warehouse between the two days, in date order: the movements, and for type
    ''' "5" the redemptions with their card, customer, folio, pesos and points. Almacen and Producto
    ''' 0, and type "0", match all.
    ''' </summary>
    Public Function ObtenerBitacora(ByVal Almacen As Integer, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal Producto As Integer, ByVal TipoMovimiento As String) As clsBitacoraMovimientos()
        Dim Tipo As Integer = Val(TipoMovimiento)
        Dim Lista = D.Movimientos.Where(Function(m) Coincide(Tipo, Val(m.Tipo)) AndAlso Coincide(Almacen, m.Almacen) AndAlso Coincide(Producto, m.Producto) AndAlso Entre(m.Fecha, FechaInicial, FechaFinal)).Select(AddressOf ABitacora)
        If Coincide(Tipo, 5) Then Lista = Lista.Concat(D.Canjes.Where(Function(c) Coincide(Almacen, c.Almacen) AndAlso Coincide(Producto, c.Producto) AndAlso Entre(c.Fecha, FechaInicial, FechaFinal)).Select(AddressOf CanjeABitacora))
        Return Lista.OrderBy(Function(b) b.FECHA).Select(Function(b) ConPeriodo(b, FechaInicial, FechaFinal)).ToArray()
    End Function

    Private Function CanjeABitacora(ByVal C As clsCanje) As clsBitacoraMovimientos
        Dim B As clsBitacoraMovimientos = ABitacora(New Movimiento With {.Tipo = "5", .Almacen = C.Almacen, .Producto = C.Producto, .Cantidad = C.Cantidad, .Fecha = C.Fecha, .Usuario = C.Usuario, .Comentarios = "Canje " & C.Canje})
        B.numero_cliente = CStr(C.Tarjeta) : B.cliente = ConCliente(C).Nombre : B.numero_canje = CStr(C.Canje) : B.importe = CInt(C.Pesos) : B.puntos = C.Puntos
        Return B
    End Function

    Private Shared Function ConPeriodo(ByVal B As clsBitacoraMovimientos, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As clsBitacoraMovimientos
        B.FECHA_INICIAL = FechaInicial : B.FECHA_FINAL = FechaFinal
        Return B
    End Function

    ''' <summary>
    ''' The user's name without its domain.
    ''' </summary>
    Private Function NombreUsuario(ByVal Usuario As Integer) As String
        Return D.Usuarios(Usuario - 1).Split("\"c).Last()
    End Function

    Public Function Existencia(ByVal Almacen As Integer, ByVal Producto As Integer) As Integer
        Return D.Movimientos.Where(Function(m) m.Almacen = Almacen AndAlso m.Producto = Producto).Sum(Function(m) m.Cantidad)
    End Function

    Private Function Lineas(ByVal Tipo As String, ByVal Folio As Integer) As IEnumerable(Of Movimiento)
        Return D.Movimientos.Where(Function(m) m.Tipo = Tipo AndAlso m.Folio = Folio)
    End Function

    Private Function NombreProducto(ByVal Producto As Integer) As String
        Return D.Productos.First(Function(p) p.Producto = Producto).Nombre
    End Function

    Private Function BuscaAlmacen(ByVal Almacen As Integer) As clsAlmacen
        Return D.Almacenes.First(Function(a) a.Almacen = Almacen)
    End Function

    ''' <summary>
    ''' A movement as the log shows it: names for the warehouse, type, product and user.
    ''' </summary>
    Private Function ABitacora(ByVal M As Movimiento) As clsBitacoraMovimientos
        Return New clsBitacoraMovimientos With {.ALMACEN = BuscaAlmacen(M.Almacen).Nombre, .TIPO_MOVIMIENTO = D.TiposMovimientos.First(Function(t) t.Tipo = M.Tipo).Descripcion, .PRODUCTO = NombreProducto(M.Producto), .CANTIDAD = M.Cantidad, .FECHA = M.Fecha, .USUARIO = NombreUsuario(M.Usuario), .COMENTARIOS = M.Comentarios, .numero_cliente = "", .cliente = "", .numero_canje = ""}
    End Function

    ''' <summary>
    ''' A redemption carries its customer's data as it is now.
    ''' </summary>
    Private Function ConCliente(ByVal Canje As clsCanje) As clsCanje
        Dim C As clsCliente = D.Clientes.First(Function(x) x.Tarjeta = Canje.Tarjeta)
        With Canje
            .Nombre = C.Nombre : .RFC = C.RFC : .Calle = C.Calle : .Colonia = C.Colonia : .Ciudad = C.Ciudad
            .CP = C.CodigoPostal : .Telefono1 = C.Telefono1 : .Telefono2 = C.Telefono2 : .Correo = C.Correo
            .Alta = C.FechaAlta : .Modificacion = C.FechaModificacion : .Zona = C.Zona : .Activa = C.Activa
            .Campaña = C.Campaña : .TipoCliente = C.TipoCliente : .EnviaCorreo = C.EnviaCorreo
        End With
        Return Canje
    End Function

    ''' <summary>
    ''' A filter of 0 matches every value.
    ''' </summary>
    Private Shared Function Coincide(ByVal Filtro As Integer, ByVal Valor As Integer) As Boolean
        Return Filtro = 0 OrElse Valor = Filtro
    End Function

    ''' <summary>
    ''' The text holds the part, in any case; an empty part matches every text.
    ''' </summary>
    Private Shared Function Contiene(ByVal Texto As String, ByVal Parte As String) As Boolean
        Return Texto.IndexOf(If(Parte, ""), StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    ''' <summary>
    ''' The day of the date falls between the days of De and A, both included.
    ''' </summary>
    Private Shared Function Entre(ByVal Fecha As Date, ByVal De As Date, ByVal A As Date) As Boolean
        Return Fecha.Date >= De.Date AndAlso Fecha.Date <= A.Date
    End Function

    Private Function ConZona(ByVal Cliente As clsCliente) As clsCliente
        Cliente.strZona = "Cliente Pertenece A: " & D.Empresas.First(Function(e) e.Empresa = Cliente.Zona).NombreCorto
        Return Cliente
    End Function
End Class
