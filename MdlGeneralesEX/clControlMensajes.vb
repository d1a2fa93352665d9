''' <summary>
''' The answer texts and the cipher keys that client and service agree on.
''' </summary>
Public Class clControlMensajes

    Public Property RespuestaCorrecta As String
    ''' <summary>
    ''' Key of PCifrado for the operations that change a document.
    ''' </summary>
    Public Property CifradoDocumento As String
    ''' <summary>
    ''' Key of PCifrado for DocumentoConsulta.
    ''' </summary>
    Public Property CifradoDocumentoPlaneacion As String

    Public Function ActualizaControlMensajes() As clControlMensajes
        Return New clControlMensajes With {.RespuestaCorrecta = "OK", .CifradoDocumento = "EdiDocumento", .CifradoDocumentoPlaneacion = "EdiPlaneacion"}
    End Function

End Class
