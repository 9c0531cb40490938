Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFidelidad
    
    ''' <summary>
    ''' Hands the outcome of an asynchronous InsertaCompraDetalle call to its completed handler. The
    ''' base class holds the error, the cancelled flag and the caller's user state.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertaCompraDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The service's return values in order. Result reads only element 0. The array is kept by
        ''' reference, so changes made to it after construction show through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build it. Exception and cancelled go to the
        ''' base class, which Result checks before it touches results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState comes back unchanged as UserState; that is how a handler tells apart
            ' overlapping calls that share one completed event.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached. Every read repeats the error check and the conversion, so a failed or
        ''' cancelled call throws on each read, not only the first.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This must come before the index. When the call failed or was cancelled, results
                ' may hold no value. Instead this throws a TargetInvocationException wrapping
                ' Error, or an InvalidOperationException when Cancelled is set. A handler that
                ' reads Result without first checking e.Error and e.Cancelled gets that exception.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as InsertaCompraDetalleCompletedEventArgs; Result is the String returned by
    ''' InsertaCompraDetalleXML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertaCompraDetalleXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Builds the object for any results array, even Nothing when an error is given; Result's
        ''' check keeps such an array from being indexed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' With Error set this throws even if results does hold a value, so a partial reply
                ' is never read through Result.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String converts rather than casts. A numeric element comes
                ' back as its text, and an object with no such conversion throws
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as InsertaCompraDetalleCompletedEventArgs; Result is the String returned by
    ''' spInsertaTransferencia.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class spInsertaTransferenciaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as given; its length is first relied on when Result indexes it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' After a clean completion, a results array that is Nothing fails here with
                ' NullReferenceException, and an empty one with IndexOutOfRangeException, before
                ' any conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the classes above; Result is the Boolean returned by GuardaPlantilla.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaPlantillaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Same storage as the String classes above; only Result's type and its conversion
            ' differ.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on error or cancellation before the Boolean conversion below can run.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing element into False, so a missing value reads the same as a
                ' False reply.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is the Plantilla array returned by ObtenerPlantillas.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerPlantillasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast is a reference conversion, not a copy: the array handed back is the very one in
        ''' results, so a handler that sorts or overwrites it changes what every later read returns.
        ''' An element of another array type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Plantilla()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing rather than an empty array, so check for both
                ' before iterating.
                Return CType(Me.results(0),Plantilla())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GuardaPlantillaCompletedEventArgs; Result is the Boolean returned by
    ''' EditaPlantilla.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EditaPlantillaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType accepts any element VB can turn into a Boolean. A numeric reply reads True
                ' when nonzero and False at 0, and the strings True and False are parsed.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GuardaPlantillaCompletedEventArgs; Result is the Boolean returned by
    ''' EliminaPlantilla.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EliminaPlantillaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Each completed call gets its own instance, so two deletions in flight never share a
        ''' results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler that reads False as "not deleted" must check e.Error and e.Cancelled
                ' first, because those cases throw from RaiseExceptionIfNecessary instead of
                ' giving False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is the Categoria array returned by ObtenerCategorias; it may be Nothing as well as
    ''' empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerCategoriasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Categoria()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element type Categoria; a reply typed as any other array throws
                ' InvalidCastException here.
                Return CType(Me.results(0),Categoria())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is the Campaña array returned by ObtenerCampñas; it may be Nothing as well as empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerCampñasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Campaña()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same reference conversion as ObtenerPlantillas: the Campaña array is returned as
                ' stored, without a copy.
                Return CType(Me.results(0),Campaña())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GuardaPlantillaCompletedEventArgs; Result is the Boolean returned by
    ''' GuardaEnvio.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaEnvioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A sent envío and a reply with no value cannot both read True: only a True
                ' element, or one that converts to it, gives True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is the Repeticiones array returned by ObtenerRepeticiones; it may be Nothing as well
    ''' as empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerRepeticionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Repeticiones()
            Get
                Me.RaiseExceptionIfNecessary
                ' Handlers should check for Nothing and for Length = 0 before iterating the
                ' Repeticiones.
                Return CType(Me.results(0),Repeticiones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GuardaPlantillaCompletedEventArgs; Result is the Boolean returned by
    ''' EliminaRepeticion, with Nothing read as False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EliminaRepeticionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing element and a False reply both read as False here, so no removal
                ' should be assumed from False alone.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class and every class after it carry none of the attributes used above. Those
    ''' attributes only steer the debugger and design tools, so reading Result behaves the same: the
    ''' error check first, then element 0 converted to Boolean.
    ''' </summary>
    Public Class ActualizaExistenciaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False, so a stock update that sent no value reads
                ' the same as a refused one.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is the Boolean reply for EnviarCorreo. A failed send surfaces as an exception thrown
    ''' from Result, not as False, so a handler should test e.Error before trusting a False.
    ''' </summary>
    Public Class EnviarCorreoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' True only when the element is True or converts to True, for example a nonzero
                ' number.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is a String that is Nothing when the call succeeded but sent no value. String methods
    ''' called on it directly then throw NullReferenceException, so test it with
    ''' String.IsNullOrEmpty before parsing.
    ''' </summary>
    Public Class FormatoLecturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is the String reply for InsertaAjuste. In usrExistenciaMinima.Guardar the direct
    ''' ws.InsertaAjuste reply is never read; only an exception stops that loop of lines.
    ''' </summary>
    Public Class InsertaAjusteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing here, and a numeric element comes back as its text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer result. CType converts rather than casts: a Nothing element reads as 0, a numeric
    ''' string is parsed, and a value outside the Integer range throws OverflowException.
    ''' </summary>
    Public Class InsertaCanje2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply. usrNuevoCanje prints the direct ws.InsertaCanje reply as the folio, and a
    ''' Nothing element converts to 0 here. So a 0 read after a clean completion can stand for a
    ''' missing value, not a real folio.
    ''' </summary>
    Public Class InsertaCanjeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Only reached when Error is Nothing and Cancelled is False.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply. usrNuevaCompra writes every detail line under the direct call's purchase
    ''' number, so a handler of this event needs Result in hand before it sends any
    ''' InsertaCompraDetalle for that purchase.
    ''' </summary>
    Public Class InsertaCompraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing element gives 0 here, and detail lines sent under purchase 0 would not
                ' belong to the purchase just made.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' String reply for one promotion line. usrPromociones.Guardar sends one direct
    ''' InsertaPromocion per line and ignores the reply. With completion events, each line raises
    ''' its own completion, and UserState is what pairs a completion with its line.
    ''' </summary>
    Public Class InsertaPromocionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply for InsertaProveedor. With no value sent it reads 0, the same number the
    ''' supplier screens take in intProveedor as "no supplier".
    ''' </summary>
    Public Class InsertaProveedorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsCliente array. Nothing and an empty array can both arrive; code that counts or loops over
    ''' the customers has to treat both as no rows.
    ''' </summary>
    Public Class ListaClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsCliente()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returned as stored, not copied, so edits a handler makes to these clsCliente
                ' objects show in later reads of Result.
                Return CType(Me.results(0),clsCliente())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsProveedor array, read with the same error check and reference conversion as the customer
    ''' lists.
    ''' </summary>
    Public Class ListaProveedorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsProveedor()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsProveedor())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsTransacciones array. Its order is whatever the reply holds; nothing here sorts it.
    ''' </summary>
    Public Class ListaTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsTransacciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTransacciones())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsAlmacen array. It shares its element type with the next two classes, so a handler written
    ''' for one of them accepts their results too.
    ''' </summary>
    Public Class ObtenerAlmacenesCentralesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsAlmacen()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsAlmacen())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same clsAlmacen element type as ObtenerAlmacenesCentrales; only the class, and so the event
    ''' it belongs to, differs.
    ''' </summary>
    Public Class ObtenerAlmacenesCentrales_ComprasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsAlmacen()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsAlmacen())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsAlmacen array again, read exactly like the two classes above it.
    ''' </summary>
    Public Class ObtenerAlmacenesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsAlmacen()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsAlmacen())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsBitacoraMovimientos array, the same element type that ReporteAjuste and ReporteCompra
    ''' carry.
    ''' </summary>
    Public Class ObtenerBitacoraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsBitacoraMovimientos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBitacoraMovimientos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsCanje array; ReporteCanje below carries the same element type.
    ''' </summary>
    Public Class ObtenerCanjesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsCanje()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsCanje())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsCliente array, the same element type as ListaClientes; Nothing and empty both mean no
    ''' customer matched.
    ''' </summary>
    Public Class ObtenerClienteXNombreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsCliente()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsCliente())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsCompras array; an element of another array type fails the cast with InvalidCastException.
    ''' </summary>
    Public Class ObtenerComprasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsCompras()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsCompras())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its elements are clsEstatusTraspasos, the same type that ObtenerTiposEstatusTraspasos
    ''' carries, so both replies can be handled by one piece of code.
    ''' </summary>
    Public Class ObtenerContactoPromocionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsEstatusTraspasos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsEstatusTraspasos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsEmpresa array, returned as the same object held in results.
    ''' </summary>
    Public Class ObtenerEmpresasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsEmpresa()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsEmpresa())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsExistenciasMinimas array. Check for both Nothing and Length = 0 before binding or
    ''' iterating it.
    ''' </summary>
    Public Class ObtenerExistenciasMinimasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsExistenciasMinimas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsExistenciasMinimas())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsProducto array, which ObtenerProductosV2 below carries too.
    ''' </summary>
    Public Class ObtenerProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsProducto()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsProducto())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The same clsProducto element type as ObtenerProductos; Result reads the same way.
    ''' </summary>
    Public Class ObtenerProductosV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsProducto()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsProducto())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsPromociones array; ReportePromocion below carries the same element type.
    ''' </summary>
    Public Class ObtenerPromocionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsPromociones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPromociones())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsTiposCanje array. usrNuevoCanje picks a type by its position in the direct call's list,
    ''' so the element order here matters to any code that indexes it the same way.
    ''' </summary>
    Public Class ObtenerTiposCanjeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsTiposCanje()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTiposCanje())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsEstatusTraspasos array, the element type that ObtenerContactoPromocion also carries.
    ''' </summary>
    Public Class ObtenerTiposEstatusTraspasosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsEstatusTraspasos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsEstatusTraspasos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsTiposMovimientos array, returned without a copy.
    ''' </summary>
    Public Class ObtenerTiposMovimientosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsTiposMovimientos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTiposMovimientos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsTrapasos array; ReporteTraspaso below carries the same element type.
    ''' </summary>
    Public Class ObtenerTraspasosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsTrapasos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTrapasos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply. A Nothing element reads as 0, which a caller cannot tell apart from a real 0.
    ''' </summary>
    Public Class ObtenerUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A single clsMaquinaLector, not an array. The cast is a reference conversion, so a Nothing
    ''' element comes back as Nothing, and its members must not be read before checking for that.
    ''' </summary>
    Public Class ObtieneMaquinaLectorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsMaquinaLector
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsMaquinaLector)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsBitacoraMovimientos array, the same element type as ObtenerBitacora and ReporteCompra.
    ''' </summary>
    Public Class ReporteAjusteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsBitacoraMovimientos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBitacoraMovimientos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsCanje array, the same element type as ObtenerCanjes.
    ''' </summary>
    Public Class ReporteCanjeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsCanje()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsCanje())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its elements are clsBitacoraMovimientos, not clsCompras, so handlers written for
    ''' ObtenerCompras do not take this Result.
    ''' </summary>
    Public Class ReporteCompraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsBitacoraMovimientos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBitacoraMovimientos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsPromociones array, the same element type as ObtenerPromociones.
    ''' </summary>
    Public Class ReportePromocionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsPromociones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPromociones())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' clsTrapasos array, the same element type as ObtenerTraspasos.
    ''' </summary>
    Public Class ReporteTraspasoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsTrapasos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTrapasos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean reply for Revision_Traspaso, with a Nothing element read as False.
    ''' </summary>
    Public Class Revision_TraspasoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply. usrPromociones adds one to the direct UltimaPromocion reply for its next
    ''' folio. A Nothing element reads 0 here, so a handler doing the same gets folio 1; with a last
    ''' folio of 41 it would get 42.
    ''' </summary>
    Public Class UltimaPromocionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply. usrTransferencias adds one to the direct UltimoTraspaso reply for the next
    ''' transfer, so a missing value read here as 0 leads to transfer 1.
    ''' </summary>
    Public Class UltimoTraspasoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean reply. usrTransferencias checks stock another way, through FaltaExistencia; this
    ''' class is read only through its own completion event.
    ''' </summary>
    Public Class VerificarExistencia_TransferenciaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean reply for VerificarUUID. False here covers both a negative answer and a reply with
    ''' no value.
    ''' </summary>
    Public Class VerificarUUIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Integer reply. usrExistenciaMinima takes the direct ultimoajuste reply plus one as the
    ''' adjustment number for every line of one save. With 0 read from a missing value, the next
    ''' adjustment would be numbered 1.
    ''' </summary>
    Public Class ultimoajusteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Last of the Integer readers: the error check first, then element 0 converted,
                ' with Nothing giving 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

End Namespace
