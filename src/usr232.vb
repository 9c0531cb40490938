''' <summary>
''' The card reader on a serial port: each line it sends is a card number, raised as DatoRecibido
''' on the port's own thread.
''' </summary>
Public Class usr232
    Private WithEvents Puerto As New IO.Ports.SerialPort

    Public Event DatoRecibido(ByVal Dato As String)

    Public ReadOnly Property IsOpen As Boolean
        Get
            Return Puerto.IsOpen
        End Get
    End Property

    Public Property PortName As String
        Get
            Return Puerto.PortName
        End Get
        Set(ByVal value As String)
            Puerto.PortName = value
        End Set
    End Property

    Public Sub Open()
        Puerto.Open()
    End Sub

    Public Sub Close()
        Puerto.Close()
    End Sub

    Private Sub Puerto_DataReceived(ByVal sender As Object, ByVal e As IO.Ports.SerialDataReceivedEventArgs) Handles Puerto.DataReceived
        RaiseEvent DatoRecibido(Puerto.ReadLine().Trim())
    End Sub
End Class
