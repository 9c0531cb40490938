Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' The program's settings, kept in cfgSIO8Fidelidad.xml beside the executable.
''' </summary>
Public Class Configuracion
    Public Paths As clsPaths
End Class

Public Class clsPaths
    ''' <summary>
    ''' Folder of the report files; every screen's print names its report under it.
    ''' </summary>
    Public PathReportes As String
End Class

Module ModConfiguracion

    Public Function ObtieneConfiguracion(Of T)(ByVal Ruta As String) As T
        Using Lector As New StreamReader(Ruta)
            Return CType(New XmlSerializer(GetType(T)).Deserialize(Lector), T)
        End Using
    End Function

    ''' <summary>
    ''' Returns False, with nothing written, when the file can't be written.
    ''' </summary>
    Public Function GuardarConfiguracion(Of T)(ByVal Ruta As String, ByVal Valor As T) As Boolean
        Try
            Using Escritor As New StreamWriter(Ruta)
                Call New XmlSerializer(GetType(T)).Serialize(Escritor, Valor)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
