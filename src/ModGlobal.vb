''' <summary>
''' Holds the program-wide state and the helpers the forms use to talk to the fidelity web service.
''' Each loader calls the shared proxy ws and copies the returned object array into a DataTable for
''' a grid, combo or report. ValidaServicio points ws at the first host that answers, and IDUsuario
''' must be set before the zone and warehouse loaders use it. Several helpers leave their results in
''' module fields instead of returning them: CargaProductos fills dtProd for MuestraProductos to
''' bind, and Compras, Traspasos and Promociones leave a running total in suma_productos. The print
''' helpers build their tables by reflection through ConvertToDataTable.
''' </summary>
Module ModGlobal

    Public Config As New Configuracion
    ''' <summary>
    ''' One proxy is shared by every caller. Any Url or Timeout set by ValidaServicio applies to all
    ''' later calls.
    ''' </summary>
    Public ws As New wsFidelidad.wsFidelidad
    ''' <summary>
    ''' Second shared proxy; ValidaServicioLanbeto sets its Url and Timeout the same way
    ''' ValidaServicio does for ws.
    ''' </summary>
    Public ws_lanbeto As New wsLanbeto.wsLanbeTo
    Public dtb As New DataTable
    Public NumeroTarjeta As String = ""
    ''' <summary>
    ''' Product table bound by MuestraProductos. CargaProductos and CargaProductos_con_Todos replace
    ''' it with a new object, so a combo bound earlier keeps showing the old table until it is bound
    ''' again.
    ''' </summary>
    Public dtProd As New DataTable
    ''' <summary>
    ''' BuscaProveedores fills this table with suppliers and BuscaClienteXNombre fills it with
    ''' clients, each using different columns. Its shape therefore depends on which of the two ran
    ''' last.
    ''' </summary>
    Public dtProveedores As New DataTable
    ''' <summary>
    ''' Rebuilt on each BuscarTransacciones call, so it always holds only the latest search.
    ''' </summary>
    Public dtTransacciones As New DataTable
    Public RS232 As New usr232
    Public ExisteCliente As Boolean
    Public Msg As String
    ''' <summary>
    ''' Sent to the service by CargarZonas and the three CargaAlmacenes helpers. Until it is
    ''' assigned it is 0.
    ''' </summary>
    Public IDUsuario As Integer
    Public formulario_origen As String = ""
    ''' <summary>
    ''' Full array from the last CargaProductos call, inactive products included, whereas dtProd
    ''' keeps only the active ones.
    ''' </summary>
    Public listaProductos() As wsFidelidad.clsProducto
    Public listaProductos_sinimagen() As wsFidelidad.clsProducto
    Public intProveedor As Integer = 0
    Public strProveedor As String = ""
    Public strRFCProveedor As String = ""
    Public strDireccionProveedor As String = ""
    Public strNoInteriorProveedor As String = ""
    Public strNoExteriorProveedor As String = ""
    Public strColoniaProveedor As String = ""
    Public strMunicipioProveedor As String = ""
    Public strEstadoProveedor As String = ""
    Public strTelefonoProveedor As String = ""
    Public strTelefono2Proveedor As String = ""
    Public UUID As String = ""
    ''' <summary>
    ''' Raw result of the last BuscaProveedores call, inactive suppliers included; dtProveedores
    ''' keeps only those with intActivo = 1.
    ''' </summary>
    Public listaProveedores() As wsFidelidad.clsProveedor
    ''' <summary>
    ''' Raw result of the last BuscarTransacciones call, kept alongside the copied rows in
    ''' dtTransacciones.
    ''' </summary>
    Public listaTransacciones() As wsFidelidad.clsTransacciones
    Public listaTipoCanje() As wsFidelidad.clsTiposCanje
    ''' <summary>
    ''' Running total from the last call to Compras, Traspasos or Promociones. Each of them resets
    ''' it to 0 first. BitacoraMovimientos also resets it but adds nothing, leaving it at 0.
    ''' </summary>
    Public suma_productos As Integer = 0
    Public strNombreCliente As String = ""
    Public ZonaCliente As String = ""
    Public intCliente As Integer = 0
    Public SaldoClienteXNombre As Integer = 0
    Public TarjetaClienteNombre As String = ""
    Public Permiso1 As Boolean = False
    Public Permiso2 As Boolean = False
    Public Permiso3 As Boolean = False
    Public Permiso4 As Boolean = False
    Public Permiso5 As Boolean = False
    Public Permiso6 As Boolean = False
    Public Permiso7 As Boolean = False
    Public Permiso8 As Boolean = False
    Public Permiso9 As Boolean = False
    ''' <summary>
    ''' Set by BuscaPuerto; True only if a port named exactly COM8 was found in the last scan.
    ''' </summary>
    Public TienePuerto As Boolean
    ''' <summary>
    ''' Raw result of the last BuscaClienteXNombre call.
    ''' </summary>
    Public listaClientesXNombre() As wsFidelidad.clsCliente
    Public zona As Integer
    Public Variable As Integer
    ''' <summary>
    ''' The two hosts, with their port where it isn't 80, that ValidaServicio and
    ''' ValidaServicioLanbeto try in order. The environment variable SIO8FIDELIDAD_SERVIDORES, with
    ''' hosts separated by commas, takes their place.
    ''' </summary>
    Public Servidores() As String = Split(If(Environment.GetEnvironmentVariable("SIO8FIDELIDAD_SERVIDORES"), "172.20.2.7,172.20.2.44"), ",")

    ''' <summary>
    ''' Scans the serial port names for COM8 and returns the matching status image, updating
    ''' TienePuerto along the way. With no ports at all, the Off image and False are what remain.
    ''' </summary>
    Public Function BuscaPuerto() As Image
        TienePuerto = False
        BuscaPuerto = My.Resources.TarjetaUGOff
        For Each PuertoSerial As String In My.Computer.Ports.SerialPortNames
            If PuertoSerial = "COM8" Then
                TienePuerto = True
                BuscaPuerto = My.Resources.TarjetaUGOn
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Points ws at the first host in Servidores whose EstaActivo call succeeds. Because ws is
    ''' shared, the chosen Url holds for every later call in the program.
    ''' </summary>
    Public Sub ValidaServicio()
        Try
            ws.Url = "http://" & Servidores(0) & "/FidelidadServices/wsFidelidad.asmx"
            ' This probe runs with whatever Timeout ws already has: the proxy's own value on the
            ' first call, and 600000 once a previous call has succeeded.
            ws.EstaActivo()
        Catch ex As Exception
            Try
                ' If SIO8FIDELIDAD_SERVIDORES names a single host, Servidores(1) throws an index
                ' error here. The Catch below turns that into the same connection message.
                ws.Url = "http://" & Servidores(1) & "/FidelidadServices/wsFidelidad.asmx"
                ws.EstaActivo()
            Catch ex2 As Exception
                ' When both hosts fail, ws.Url is left pointing at the second host and the Timeout
                ' line is skipped.
                Throw New Exception("No se pudo conectar con el servicio web Facturacion")
            End Try
        End Try
        ' 600000 milliseconds, or ten minutes, is applied only after a host has answered.
        ws.Timeout = 600000
    End Sub

    ''' <summary>
    ''' Same two-host fallback as ValidaServicio, but for ws_lanbeto and its own service path.
    ''' </summary>
    Public Sub ValidaServicioLanbeto()
        Try
            ws_lanbeto.Url = "http://" & Servidores(0) & "/wsLanbeto/wsLanbeto.asmx"
            ws_lanbeto.EstaActivo()
        Catch ex As Exception
            Try
                ws_lanbeto.Url = "http://" & Servidores(1) & "/wsLanbeto/wsLanbeto.asmx"
                ws_lanbeto.EstaActivo()
            Catch ex2 As Exception
                Throw New Exception("No se pudo conectar con el servicio web Lanbeto")
            End Try
        End Try
        ws_lanbeto.Timeout = 600000
    End Sub

    ''' <summary>
    ''' Returns one row per company the service allows IDUsuario to see. The rows carry the Empresa
    ''' and NombreCorto columns that MuestraZonas binds by name.
    ''' </summary>
    Public Function CargarZonas() As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("Empresa")
            .Add("NombreCorto")
            .Add("NombreLargo")
        End With
        For Each Empresa As wsFidelidad.clsEmpresa In ws.ObtenerEmpresas(IDUsuario)
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Empresa.Empresa
            Fila(1) = Empresa.NombreCorto
            Fila(2) = Empresa.NombreLargo
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    Public Function CargarContactoPromocion() As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("Tipo")
            .Add("DESCRIPCION")
        End With
        ' The service returns clsEstatusTraspasos objects here too, so these rows have the same
        ' Tipo/DESCRIPCION shape as EstatusTraspasos.
        For Each Tipo As wsFidelidad.clsEstatusTraspasos In ws.ObtenerContactoPromocion()
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Tipo.Tipo
            Fila(1) = Tipo.Descripcion
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    Public Function CargarTiposMovimientos() As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("Tipo")
            .Add("DESCRIPCION")
        End With
        For Each Tipo As wsFidelidad.clsTiposMovimientos In ws.ObtenerTiposMovimientos()
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Tipo.Tipo
            Fila(1) = Tipo.Descripcion
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    Public Function EstatusTraspasos() As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("Tipo")
            .Add("DESCRIPCION")
        End With
        For Each Tipo As wsFidelidad.clsEstatusTraspasos In ws.ObtenerTiposEstatusTraspasos()
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Tipo.Tipo
            Fila(1) = Tipo.Descripcion
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    Public Function CargaEstados() As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("ID")
            .Add("Estado")
        End With
        ' Every column is untyped, so IDs are stored as text in the table.
        For Each Estado As wsFidelidad.clsEstado In ws.ListaEstados()
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Estado.ID
            Fila(1) = Estado.Nombre
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Estado is the ID of a state, as listed by CargaEstados. The result holds only that state's
    ''' cities.
    ''' </summary>
    Public Function CargaCiudades(ByVal Estado As Integer) As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("ID")
            .Add("Ciudad")
        End With
        For Each Ciudad As wsFidelidad.clsCiudad In ws.ListaCiudades(Estado)
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Ciudad.ID
            Fila(1) = Ciudad.Nombre
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' All filters go straight to ObtenerCanjes; the function keeps each row in the order the
    ''' service returns it. The Fecha and Status values are copied without formatting.
    ''' </summary>
    Public Function Datos(ByVal zona As Integer, ByVal almacen As Integer, ByVal tarjeta As Integer, ByVal nombre As String, ByVal fi As Date, ByVal ff As Date) As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("FolioCanje")
            .Add("Cliente")
            .Add("Nombre")
            .Add("Calle")
            .Add("Colonia")
            .Add("Zona")
            .Add("Fecha")
            .Add("Status")
        End With
        For Each Canje As wsFidelidad.clsCanje In ws.ObtenerCanjes(zona, almacen, tarjeta, nombre, fi, ff)
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Canje.Canje
            Fila(1) = Canje.Cliente
            Fila(2) = Canje.Nombre
            Fila(3) = Canje.Calle
            Fila(4) = Canje.Colonia
            Fila(5) = Canje.Zona
            Fila(6) = Canje.Fecha
            Fila(7) = Canje.Status
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Catches any exception, shows its message and then returns Nothing, because the function has
    ''' no later Return. Callers must therefore handle a Nothing table.
    ''' </summary>
    Public Function Compras(ByVal zona As Integer, ByVal almacen As Integer, ByVal fi As Date, ByVal ff As Date, ByVal intProveedor As String) As DataTable
        Dim dt As New DataTable
        suma_productos = 0
        Try

            With dt.Columns
                .Add("Compra")
                .Add("NoArticulos")
                .Add("Fecha")
                .Add("Proveedor")
                .Add("FechaComprobante")
                .Add("Referencia")
            End With
            For Each Compra As wsFidelidad.clsCompras In ws.ObtenerCompras(zona, almacen, fi, ff, intProveedor)
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = Compra.Compra
                ' The grid shows the count with two decimals, while the raw value is added to
                ' suma_productos. For example, two purchases of 3 and 2 articles show "3.00" and
                ' "2.00" and leave suma_productos = 5.
                Fila(1) = FormatNumber(Compra.suma_articulos, 2)
                suma_productos = suma_productos + Compra.suma_articulos
                ' Dates are turned into dd-MM-yyyy text, so sorting this column orders by day
                ' first, not chronologically.
                Fila(2) = Compra.FechaCompra.ToString("dd-MM-yyyy")
                Fila(3) = Compra.Proveedor
                Fila(4) = Compra.FechaComprobante.ToString("dd-MM-yyyy")
                Fila(5) = Compra.Comprobante
                dt.Rows.Add(Fila)
            Next
            Return dt

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Uses the same error handling as Compras: on any exception it shows a message box and the
    ''' result is Nothing.
    ''' </summary>
    Public Function Traspasos(ByVal almacenDe As Integer, ByVal almacenA As Integer, ByVal fi As Date, ByVal ff As Date, ByVal intestatus As Integer) As DataTable
        Dim dt As New DataTable
        suma_productos = 0
        Try

            With dt.Columns
                .Add("Traspaso")
                .Add("Estatus")
                .Add("Fecha")
                .Add("FechaRecibido")
                .Add("Comentarios")
                .Add("Productos")
            End With
            For Each myTras As wsFidelidad.clsTrapasos In ws.ObtenerTraspasos(almacenDe, almacenA, fi, ff, intestatus)
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = myTras.intTransferencia

                ' An undelivered transfer (intEntregada = 0) shows "POR ENTREGAR" and dashes in
                ' place of a received date. Any other value shows "ENTREGADA (" plus the receiving
                ' user plus ")" and the delivery date.
                If myTras.intEntregada = 0 Then
                    Fila(1) = "POR ENTREGAR"
                    Fila(3) = "----------"
                Else
                    Fila(1) = "ENTREGADA (" & myTras.strUsuarioRecibio & ")"
                    Fila(3) = myTras.FechaEntregada.ToString("dd-MM-yyyy")
                End If
                Fila(2) = myTras.datfecha.ToString("dd-MM-yyyy")

                Fila(4) = myTras.strcomentarios

                Fila(5) = myTras.TotalProductos

                ' Every transfer's TotalProductos is added, whether or not it was delivered.
                suma_productos += myTras.TotalProductos

                dt.Rows.Add(Fila)
            Next
            Return dt

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Every argument is passed unchanged to ObtenerExistenciasMinimas. The rows are copied in the
    ''' service's order with no filtering.
    ''' </summary>
    Public Function ExistenciaMinima(ByVal intzona As Integer, ByVal intalmacen As Integer, ByVal Accion As String, ByVal intProducto As Integer, ByVal minimo As Integer) As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("NOPRODUCTO")
            .Add("PRODUCTO")
            .Add("ALMACEN")
            .Add("EXISTENCIA_MINIMA")
            .Add("EXISTENCIA")
            .Add("REVISION")
        End With
        For Each Existencia As wsFidelidad.clsExistenciasMinimas In ws.ObtenerExistenciasMinimas(intzona, intalmacen, Accion, intProducto, minimo)
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Existencia.intProducto
            Fila(1) = Existencia.Producto
            Fila(2) = Existencia.intAlmacen
            Fila(3) = Existencia.MinimoExistencia
            Fila(4) = Existencia.Existencia
            Fila(5) = Existencia.Existencia
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Has no Try block, so a service error reaches the caller, unlike Compras and Traspasos.
    ''' </summary>
    Public Function Promociones(ByVal intalmacen As Integer, ByVal fi As Date, ByVal ff As Date, ByVal tipo As String, ByVal intmerma As Integer) As DataTable
        Dim dt As New DataTable
        suma_productos = 0

        With dt.Columns
            .Add("Promocion")
            .Add("Fecha")
            .Add("Almacen")
            .Add("Productos")
            .Add("TipoPromocion")
            .Add("Comentarios")
            .Add("Merma")
            .Add("Usuario")
        End With
        For Each Promocion As wsFidelidad.clsPromociones In ws.ObtenerPromociones(intalmacen, fi, ff, tipo, intmerma)
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Promocion.intPromocion
            Fila(1) = Promocion.datfecha.ToString("dd-MM-yyyy")
            Fila(2) = Promocion.strAlmacen
            ' Same pattern as Compras: the grid gets the quantity formatted to two decimals, while
            ' suma_productos gets the raw quantity.
            Fila(3) = FormatNumber(Promocion.intCantidad, 2)
            Fila(4) = Promocion.strTipoPromocion
            Fila(5) = Promocion.strComentarios
            Fila(6) = Promocion.Merma
            Fila(7) = Promocion.strUsuario
            suma_productos = suma_productos + Promocion.intCantidad
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' The shape of the returned table depends on tipo_movimiento, so a grid bound to the result
    ''' must cope with either set of columns.
    ''' </summary>
    Public Function BitacoraMovimientos(ByVal intalmacen As Integer, ByVal fi As Date, ByVal ff As Date, ByVal intProducto As Integer, ByVal tipo_movimiento As String) As DataTable
        Dim dt As New DataTable
        suma_productos = 0
        ' Only the exact string "5" selects the nine-column layout with card, client, exchange,
        ' amount and points. Any other value, including "05", gets the seven-column layout.
        If tipo_movimiento = "5" Then
            With dt.Columns
                .Add("ALMACEN")
                .Add("FECHA")
                .Add("TARJETA")
                .Add("CLIENTE")
                .Add("CANJE")
                .Add("ARTICULO")
                .Add("CANTIDAD")
                .Add("IMPORTE")
                .Add("PUNTOS")
            End With
            For Each Movimiento As wsFidelidad.clsBitacoraMovimientos In ws.ObtenerBitacora(intalmacen, fi, ff, intProducto, tipo_movimiento)
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = Movimiento.ALMACEN
                Fila(1) = Movimiento.FECHA.ToString("dd-MM-yyyy")
                Fila(2) = Movimiento.numero_cliente
                Fila(3) = Movimiento.cliente
                Fila(4) = Movimiento.numero_canje
                Fila(5) = Movimiento.PRODUCTO
                Fila(6) = Movimiento.CANTIDAD
                Fila(7) = Movimiento.importe
                Fila(8) = Movimiento.puntos
                dt.Rows.Add(Fila)
            Next
        Else

            With dt.Columns
                .Add("ALMACEN")
                .Add("FECHA")
                .Add("TIPO_MOVIMIENTO")
                .Add("PRODUCTO")
                .Add("CANTIDAD")
                .Add("COMENTARIOS")
                .Add("USUARIO")
            End With
            For Each Movimiento As wsFidelidad.clsBitacoraMovimientos In ws.ObtenerBitacora(intalmacen, fi, ff, intProducto, tipo_movimiento)
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = Movimiento.ALMACEN
                Fila(1) = Movimiento.FECHA.ToString("dd-MM-yyyy")
                Fila(2) = Movimiento.TIPO_MOVIMIENTO
                Fila(3) = Movimiento.PRODUCTO
                ' Here CANTIDAD is formatted to two decimals, while the "5" branch above copies it
                ' raw.
                Fila(4) = FormatNumber(Movimiento.CANTIDAD, 2)
                Fila(5) = Movimiento.COMENTARIOS
                Fila(6) = Movimiento.USUARIO
                dt.Rows.Add(Fila)
            Next

        End If

        Return dt
    End Function

    ''' <summary>
    ''' One row per client returned by ListaClientes. Saldo is copied unformatted.
    ''' </summary>
    Public Function DatosClientes(ByVal Zona As Integer, ByVal Tarjeta As Integer, ByVal Nombre As String, ByVal De As Date, ByVal A As Date) As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("Tarjeta")
            .Add("Cliente")
            .Add("Calle")
            .Add("Colonia")
            .Add("Zona")
            .Add("Saldo")
        End With
        For Each Cliente As wsFidelidad.clsCliente In ws.ListaClientes(Zona, Tarjeta, Nombre, De, A)
            Dim Fila As DataRow = dt.NewRow
            Fila(0) = Cliente.Tarjeta
            Fila(1) = Cliente.Nombre
            Fila(2) = Cliente.Calle
            Fila(3) = Cliente.Colonia
            Fila(4) = Cliente.Zona
            Fila(5) = Cliente.Saldo
            dt.Rows.Add(Fila)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Asks ListaClientes for one zone and card with an empty name and dummy dates. The loop keeps
    ''' the last client returned. If none comes back, the result is a new clsCliente with default
    ''' values rather than Nothing.
    ''' </summary>
    Public Function DatoCliente(ByVal Zona As Integer, ByVal Tarjeta As Integer) As wsFidelidad.clsCliente
        Dim Resultado As New wsFidelidad.clsCliente
        For Each Cliente As wsFidelidad.clsCliente In ws.ListaClientes(Zona, Tarjeta, "", "1900-01-01", "1900-01-01")
            Resultado = Cliente
        Next
        Return Resultado
    End Function

    ''' <summary>
    ''' Creates one column per public property of the array's element type and one row per element.
    ''' An empty array still yields the columns, with no rows.
    ''' </summary>
    Public Function ConvertToDataTable(ByVal array As Object())
        ' The columns come from the array's declared element type, not from each object. An
        ' element of a derived type still fills only the base-type columns.
        Dim propiedades As Reflection.PropertyInfo() = array.GetType().GetElementType().GetProperties()
        Dim dt As DataTable = CreateDataTable(propiedades)
        If array.Length <> 0 Then
            For Each obj As Object In array
                FillData(propiedades, dt, obj)
            Next
        End If
        Return dt
    End Function


    ''' <summary>
    ''' For a single object: the columns come from its runtime type and the result holds exactly one
    ''' row.
    ''' </summary>
    Public Function ConvertToDataTable(ByVal obj As Object)

        Dim propiedades As Reflection.PropertyInfo() = obj.GetType().GetProperties()
        Dim dt As DataTable = CreateDataTable(propiedades)
        FillData(propiedades, dt, obj)
        Return dt
    End Function

    ''' <summary>
    ''' Each column takes the property's name and its exact type. A property of a Nullable type
    ''' cannot be a DataColumn type, so such a class makes this throw.
    ''' </summary>
    Private Function CreateDataTable(ByVal propiedades As Reflection.PropertyInfo())
        Dim dataTable As DataTable = New DataTable

        For Each prop As Reflection.PropertyInfo In propiedades
            Dim column As DataColumn = New DataColumn
            column.ColumnName = prop.Name
            column.DataType = prop.PropertyType
            dataTable.Columns.Add(column)
        Next

        Return dataTable
    End Function

    Private Sub FillData(ByVal Propiedades As Reflection.PropertyInfo(), ByRef dt As DataTable, ByVal obj As Object)
        Dim row As DataRow = dt.NewRow
        For Each prop As Reflection.PropertyInfo In Propiedades
            ' Reads each property by reflection and stores it under the column of the same name.
            ' CreateDataTable must therefore have been built from the same property list.
            row(prop.Name) = prop.GetValue(obj, Nothing)
        Next
        dt.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Converts the single report object into one row. This is the only print table named
    ''' "dsDatos"; the others are named "DataSet1".
    ''' </summary>
    Public Function DatosImprimir(ByVal NoCanje As Integer) As DataTable
        Dim dt As DataTable = ConvertToDataTable(ws.ReporteCanje(NoCanje))
        dt.TableName = "dsDatos"
        Return dt
    End Function

    Public Function CompraImprimir(ByVal NoCompra As Integer) As DataTable
        Dim dt As DataTable = ConvertToDataTable(ws.ReporteCompra(NoCompra))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    Public Function TransaccionesImprimir(ByVal NoCliente As String, ByVal NoclienteFinal As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As DataTable


        ' The service returns an array here, so the array overload of ConvertToDataTable applies
        ' and each transaction becomes a row.
        Dim dt As DataTable = ConvertToDataTable(ws.ListaTransacciones(NoCliente, NoclienteFinal, Fecha_inicial, Fecha_final))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    Public Function TraspasoImprimir(ByVal Traspaso As Integer) As DataTable
        Dim dt As DataTable = ConvertToDataTable(ws.ReporteTraspaso(Traspaso))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    Public Function PromocionesImprimir(ByVal Promocion As Integer) As DataTable
        Dim dt As DataTable = ConvertToDataTable(ws.ReportePromocion(Promocion))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    ''' <summary>
    ''' Calls the same service method as BitacoraMovimientos, but keeps every property by reflection
    ''' instead of choosing columns.
    ''' </summary>
    Public Function Bitacora(ByVal intalmacen As Integer, ByVal fi As Date, ByVal ff As Date, ByVal intProducto As Integer, ByVal tipo_movimiento As String) As DataTable
        Dim dt As DataTable = ConvertToDataTable(ws.ObtenerBitacora(intalmacen, fi, ff, intProducto, tipo_movimiento))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    Public Function AjustesImprimir(ByVal fecha As Date, ByVal intalmacen As Integer) As DataTable
        ' The local machine name is sent along with the date and warehouse, so the same request
        ' from another computer can return different adjustments.
        Dim dt As DataTable = ConvertToDataTable(ws.ReporteAjuste(fecha, My.Computer.Name, intalmacen))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    ''' <summary>
    ''' Combo is late-bound, so any control with Text, DisplayMember, ValueMember and DataSource
    ''' works, and a missing member fails only at run time. Only warehouses flagged Activo are
    ''' listed.
    ''' </summary>
    Public Sub CargaAlmacenes(ByVal zona As Integer, ByVal Combo As Object)
        Dim dt As New DataTable
        With dt.Columns
            .Add("Almacen")
            .Add("Nombre")
        End With
        For Each Almacen As wsFidelidad.clsAlmacen In ws.ObtenerAlmacenes(zona, IDUsuario)
            If Almacen.Activo Then
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = Almacen.Almacen
                Fila(1) = Almacen.Nombre
                dt.Rows.Add(Fila)
            End If
        Next
        ' Text is cleared and both member names are set before DataSource, so the first binding
        ' already uses Nombre for display and Almacen for the value.
        Combo.Text = ""
        Combo.DisplayMember = "Nombre"
        Combo.ValueMember = "Almacen"
        Combo.DataSource = dt
    End Sub

    ''' <summary>
    ''' Same as CargaAlmacenes, but the list comes from ObtenerAlmacenesCentrales.
    ''' </summary>
    Public Sub CargaAlmacenesCentral(ByVal zona As Integer, ByVal Combo As Object)
        Dim dt As New DataTable
        With dt.Columns
            .Add("Almacen")
            .Add("Nombre")
        End With
        For Each Almacen As wsFidelidad.clsAlmacen In ws.ObtenerAlmacenesCentrales(zona, IDUsuario)
            If Almacen.Activo Then
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = Almacen.Almacen
                Fila(1) = Almacen.Nombre
                dt.Rows.Add(Fila)
            End If
        Next
        Combo.Text = ""
        Combo.DisplayMember = "Nombre"
        Combo.ValueMember = "Almacen"
        Combo.DataSource = dt
    End Sub

    ''' <summary>
    ''' Same as CargaAlmacenes, but the list comes from ObtenerAlmacenesCentrales_Compras.
    ''' </summary>
    Public Sub CargaAlmacenesCentral_Compras(ByVal zona As Integer, ByVal Combo As Object)
        Dim dt As New DataTable
        With dt.Columns
            .Add("Almacen")
            .Add("Nombre")
        End With
        For Each Almacen As wsFidelidad.clsAlmacen In ws.ObtenerAlmacenesCentrales_Compras(zona, IDUsuario)
            If Almacen.Activo Then
                Dim Fila As DataRow = dt.NewRow
                Fila(0) = Almacen.Almacen
                Fila(1) = Almacen.Nombre
                dt.Rows.Add(Fila)
            End If
        Next
        Combo.Text = ""
        Combo.DisplayMember = "Nombre"
        Combo.ValueMember = "Almacen"
        Combo.DataSource = dt
    End Sub

    ''' <summary>
    ''' Rebuilds dtProd from the zone's products, keeping only the active ones, and stores the full
    ''' array in listaProductos. Nothing is bound here; MuestraProductos does that.
    ''' </summary>
    Public Sub CargaProductos(ByVal Zona As Integer)
        dtProd = New DataTable
        With dtProd.Columns
            .Add("Producto")
            .Add("Descripcion")
        End With
        listaProductos = ws.ObtenerProductosV2(Zona, 0)
        For Each Producto As wsFidelidad.clsProducto In listaProductos
            If Producto.Activo Then
                Dim Fila As DataRow = dtProd.NewRow
                Fila("Producto") = Producto.Producto
                Fila("Descripcion") = Producto.Nombre
                dtProd.Rows.Add(Fila)
            End If
        Next
    End Sub

    ''' <summary>
    ''' An empty list of product lines (Producto, Descripcion, Cantidad) for a new purchase,
    ''' transfer or promotion.
    ''' </summary>
    Public Function NuevasLineas() As DataTable
        Dim dt As New DataTable
        With dt.Columns
            .Add("Producto")
            .Add("Descripcion")
            ' Only Cantidad is typed as Integer, so a non-numeric quantity is rejected as the row
            ' is filled. Producto and Descripcion stay as text.
            .Add("Cantidad", GetType(Integer))
        End With
        Return dt
    End Function

    ''' <summary>
    ''' The first line that the warehouse's stock can't cover, told as a message; "" when it covers
    ''' them all.
    ''' </summary>
    Public Function FaltaExistencia(ByVal Almacen As Integer, ByVal NombreAlmacen As String, ByVal Lineas As DataTable) As String
        ' Checks the lines in row order and stops at the first one the service reports as short.
        ' For example, 3 units of a product named X short in warehouse Y gives "No hay existencia
        ' de 3 X en Y". An empty table returns "".
        For Each Linea As DataRow In Lineas.Rows
            ' Each line needs Producto, Cantidad and Descripcion columns, as in the table
            ' NuevasLineas builds. There is one service call per line until the first failure.
            If Not ws.VerificarExistencia_Transferencia(Almacen, Linea("Producto"), Linea("Cantidad")) Then
                Return "No hay existencia de " & Linea("Cantidad") & " " & Linea("Descripcion") & " en " & NombreAlmacen
            End If
        Next
        Return ""
    End Function

    Public Sub CargaProductos_con_Todos(ByVal Zona As Integer)
        dtProd = New DataTable
        With dtProd.Columns
            .Add("Producto")
            .Add("Descripcion")
        End With
        Dim Fila As DataRow = dtProd.NewRow
        Fila("Producto") = "0"
        Fila("Descripcion") = "TODOS"
        dtProd.Rows.Add(Fila)
        listaProductos = ws.ObtenerProductosV2(Zona, 0)
        For Each Producto As wsFidelidad.clsProducto In listaProductos
            If Producto.Activo Then
                Fila = dtProd.NewRow
                Fila("Producto") = Producto.Producto
                Fila("Descripcion") = Producto.Nombre
                dtProd.Rows.Add(Fila)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the zones of CargarZonas in the combo, by their short name.
    ''' </summary>
    Public Sub MuestraZonas(ByVal Combo As ComboBox)
        Combo.DisplayMember = "NombreCorto"
        Combo.ValueMember = "Empresa"
        ' DisplayMember and ValueMember are set before DataSource, so the new table binds with
        ' them at once. Each call builds a new table from the service.
        Combo.DataSource = CargarZonas()
    End Sub

    ''' <summary>
    ''' Shows in the combo the products that CargaProductos or CargaProductos_con_Todos loaded last.
    ''' </summary>
    Public Sub MuestraProductos(ByVal Combo As ComboBox)
        Combo.DisplayMember = "Descripcion"
        Combo.ValueMember = "Producto"
        ' Binds the table object that dtProd holds now. Reloading products afterwards replaces
        ' dtProd, and the combo keeps the old one until this method runs again.
        Combo.DataSource = dtProd
    End Sub

    ''' <summary>
    ''' Rebuilds dtProveedores from ListaProveedor, keeping only suppliers whose intActivo is
    ''' exactly 1. The intActivo column is created here but these lines do not fill it.
    ''' </summary>
    Public Sub BuscaProveedores(ByVal intZona As Integer, ByVal strNombre As String, ByVal strRFC As String)
        dtProveedores = New DataTable
        With dtProveedores.Columns
            .Add("intProveedor")
            .Add("intZona")
            .Add("strProveedor")
            .Add("strRFC")
            .Add("strDireccion")
            .Add("strNoInterior")
            .Add("strNoExterior")
            .Add("strColonia")
            .Add("strMunicipio")
            .Add("strEstado")
            .Add("strTelefono")
            .Add("strTelefono2")
            .Add("intActivo")
        End With
        listaProveedores = ws.ListaProveedor(intZona, strNombre, strRFC)
        For Each Proveedor As wsFidelidad.clsProveedor In listaProveedores
            If Proveedor.intActivo = 1 Then
                Dim Fila As DataRow = dtProveedores.NewRow
                Fila("intProveedor") = Proveedor.intProveedor
                Fila("intZona") = Proveedor.intZona
                Fila("strProveedor") = Proveedor.strProveedor
                Fila("strRFC") = Proveedor.strRFC
                Fila("strDireccion") = Proveedor.strDireccion
                Fila("strNoInterior") = Proveedor.strNoInterior
                Fila("strNoExterior") = Proveedor.strNoExterior
                Fila("strColonia") = Proveedor.strColonia
                Fila("strMunicipio") = Proveedor.strMunicipio
                Fila("strEstado") = Proveedor.strEstado
                Fila("strTelefono") = Proveedor.strTelefono
                Fila("strTelefono2") = Proveedor.strTelefono2
                dtProveedores.Rows.Add(Fila)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds dtTransacciones for the card range and dates, adding one row per transaction. Names
    ''' are converted to upper case.
    ''' </summary>
    Public Sub BuscarTransacciones(ByVal Tarjeta As String, ByVal Tarjetafinal As String, ByVal Fecha_inicial As Date, ByVal Fecha_Final As Date)
        dtTransacciones = New DataTable
        With dtTransacciones.Columns
            .Add("Cliente")
            .Add("Tarjeta")
            .Add("Nombre")
            .Add("NOES")
            .Add("FECHA")
            .Add("NOTRANSACC")
            .Add("PESOS")
            .Add("LITROS")
            .Add("PUNTOS")
        End With
        listaTransacciones = ws.ListaTransacciones(Tarjeta, Tarjetafinal, Fecha_inicial, Fecha_Final)
        For Each myTras As wsFidelidad.clsTransacciones In listaTransacciones
            Dim Fila As DataRow = dtTransacciones.NewRow
            Fila("Tarjeta") = myTras.Nocliente
            Fila("Cliente") = myTras.NomCompleto
            Fila("Nombre") = UCase(myTras.Nombre)
            Fila("NOES") = myTras.NOES
            Fila("FECHA") = myTras.FECHA
            Fila("NOTRANSACC") = myTras.NOTRANSACC
            Fila("PESOS") = myTras.PESOS
            Fila("LITROS") = myTras.LITROS
            Fila("PUNTOS") = myTras.PUNTOS
            dtTransacciones.Rows.Add(Fila)
        Next
    End Sub

    ''' <summary>
    ''' Replaces dtProveedores with a five-column client table, dropping any suppliers
    ''' BuscaProveedores had put there.
    ''' </summary>
    Public Sub BuscaClienteXNombre(ByVal Nombre As String)
        dtProveedores = New DataTable
        With dtProveedores.Columns
            .Add("Tarjeta")
            .Add("Nombre")
            .Add("RFC")
            .Add("Saldo")
            .Add("Zona")
        End With
        listaClientesXNombre = ws.ObtenerClienteXNombre(Nombre)
        For Each myCliente As wsFidelidad.clsCliente In listaClientesXNombre
            Dim Fila As DataRow = dtProveedores.NewRow
            Fila("Tarjeta") = myCliente.Tarjeta
            Fila("Nombre") = myCliente.Nombre
            Fila("RFC") = myCliente.RFC
            Fila("Saldo") = myCliente.Saldo
            ' Strips the text "Cliente Pertenece A: " wherever it appears in strZona. For example,
            ' "Cliente Pertenece A: Norte" becomes "Norte".
            Fila("Zona") = Replace(myCliente.strZona, "Cliente Pertenece A: ", "")
            dtProveedores.Rows.Add(Fila)
        Next
    End Sub


End Module
