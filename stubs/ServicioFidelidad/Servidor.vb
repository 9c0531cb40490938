' Stand-in for the web service wsFidelidad.asmx (not to be had): an HttpListener on 127.0.0.1
' that reads each SOAP request, calls the method of the same name on Servicio with the request's
' elements as its arguments, and answers with the SOAP response, or with a SOAP fault that
' carries the message of what the method threw.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization

Public Class Servidor
    Public Const NS As String = "http://Galnodor.com.mx/Fidelidad"
    Private Const SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Oyente As New HttpListener
    Private ReadOnly Serializadores As New Dictionary(Of String, XmlSerializer)
    Public ReadOnly Servicio As Servicio

    ''' <summary>
    ''' Usage: ServicioFidelidad.exe [port] [data file]; port 8080 and Datos.xml beside the program
    ''' by default.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim Puerto As Integer = If(args.Length > 0, CInt(args(0)), 8080)
        Dim Archivo As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos.xml"))
        Dim S As New Servidor(New Servicio(Archivo), Puerto)
        Console.WriteLine("wsFidelidad en http://127.0.0.1:" & Puerto & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub New(ByVal Servicio As Servicio, ByVal Puerto As Integer)
        Me.Servicio = Servicio
        Oyente.Prefixes.Add("http://127.0.0.1:" & Puerto & "/")
        Oyente.Start()
        Dim Hilo As New Threading.Thread(AddressOf Escucha) With {.IsBackground = True}
        Hilo.Start()
    End Sub

    Public Sub Detener()
        Oyente.Close()
    End Sub

    Private Sub Escucha()
        While Oyente.IsListening
            Dim Contexto As HttpListenerContext
            Try
                Contexto = Oyente.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Atiende(Contexto)
        End While
    End Sub

    Private Sub Atiende(ByVal Contexto As HttpListenerContext)
        Dim Cuerpo As String
        Try
            Dim Peticion As New XmlDocument
            Peticion.Load(Contexto.Request.InputStream)
            Dim Llamada As XmlElement = Peticion.GetElementsByTagName("Body", SOAP)(0).SelectSingleNode("*")
            Dim Metodo As MethodInfo = GetType(Servicio).GetMethod(Llamada.LocalName)
            If Metodo Is Nothing Then Throw New MissingMethodException("Servicio", Llamada.LocalName)
            Dim Argumentos() As Object = Metodo.GetParameters().Select(Function(p) Lee(Llamada(p.Name, NS), p.ParameterType)).ToArray()
            Dim Resultado As Object
            SyncLock Servicio
                Resultado = Metodo.Invoke(Servicio, Argumentos)
            End SyncLock
            Cuerpo = "<" & Metodo.Name & "Response xmlns=""" & NS & """>" & Escribe(Resultado, Metodo.ReturnType, Metodo.Name & "Result") & "</" & Metodo.Name & "Response>"
        Catch ex As Exception
            Dim Causa As Exception = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
            Cuerpo = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & Global.System.Security.SecurityElement.Escape(Causa.Message) & "</faultstring></soap:Fault>"
            Contexto.Response.StatusCode = 500
        End Try
        Dim Bytes() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SOAP & """><soap:Body>" & Cuerpo & "</soap:Body></soap:Envelope>")
        Contexto.Response.ContentType = "text/xml; charset=utf-8"
        Contexto.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Contexto.Response.Close()
    End Sub

    Private Function Serializador(ByVal Tipo As Type, ByVal Nombre As String) As XmlSerializer
        Dim Clave As String = Tipo.FullName & "|" & Nombre
        If Not Serializadores.ContainsKey(Clave) Then Serializadores(Clave) = New XmlSerializer(Tipo, New XmlRootAttribute(Nombre) With {.Namespace = NS})
        Return Serializadores(Clave)
    End Function

    ''' <summary>
    ''' An element the client left out (a String it had as Nothing) gives the type's default.
    ''' </summary>
    Private Function Lee(ByVal Nodo As XmlElement, ByVal Tipo As Type) As Object
        If Nodo Is Nothing Then Return If(Tipo.IsValueType, Activator.CreateInstance(Tipo), Nothing)
        Return Serializador(Tipo, Nodo.LocalName).Deserialize(New XmlNodeReader(Nodo))
    End Function

    Private Function Escribe(ByVal Valor As Object, ByVal Tipo As Type, ByVal Nombre As String) As String
        If Tipo Is GetType(Void) Then Return ""
        Dim Texto As New StringWriter
        Using Escritor As XmlWriter = XmlWriter.Create(Texto, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializador(Tipo, Nombre).Serialize(Escritor, Valor)
        End Using
        Return Texto.ToString()
    End Function
End Class
