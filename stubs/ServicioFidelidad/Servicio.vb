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
        Dim Cliente As clsCliente = D.Clientes.FirstOrDefault(Function(c) c.Tarjeta = Tarjeta AndAlso (Zona = 0 OrElse c.Zona = Zona))
        If Cliente Is Nothing Then Throw New ArgumentException("No Existe el Cliente")
        Return ConZona(Cliente)
    End Function

    ''' <summary>
    ''' Customers whose name holds the text, in any case.
    ''' </summary>
    Public Function ObtenerClienteXNombre(ByVal Nombre As String) As clsCliente()
        Return D.Clientes.Where(Function(c) c.Nombre.IndexOf(If(Nombre, ""), StringComparison.OrdinalIgnoreCase) >= 0).Select(AddressOf ConZona).ToArray()
    End Function

    ''' <summary>
    ''' The transactions of the cards from Tarjeta to TarjetaFinal, of the days between the two dates.
    ''' </summary>
    Public Function ListaTransacciones(ByVal Tarjeta As String, ByVal TarjetaFinal As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As clsTransacciones()
        Dim De, A As Long
        If Not Long.TryParse(Tarjeta, De) OrElse Not Long.TryParse(TarjetaFinal, A) Then Return {}
        Dim Lista = D.Transacciones.Where(Function(t) CLng(t.Nocliente) >= De AndAlso CLng(t.Nocliente) <= A AndAlso t.FECHA.Date >= FechaInicial.Date AndAlso t.FECHA.Date <= FechaFinal.Date).ToArray()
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

    Private Function ConZona(ByVal Cliente As clsCliente) As clsCliente
        Cliente.strZona = "Cliente Pertenece A: " & D.Empresas.First(Function(e) e.Empresa = Cliente.Zona).NombreCorto
        Return Cliente
    End Function
End Class
