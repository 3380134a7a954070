''' <summary>
''' The settings that Form2 reads from and writes to Config\Config.xml with XmlSerializer.
''' </summary>
Public Class Configuracion
    Public Path As String
End Class
