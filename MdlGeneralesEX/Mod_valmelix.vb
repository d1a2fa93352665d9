Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The session's globals: the signed-in user, the credentials sent to the service, the messages and
''' keys, and the service client.
''' </summary>
Public Module Mod_valmelix

    ''' <summary>
    ''' The signed-in user: company, user, their names and roles. The host fills it at sign-in.
    ''' </summary>
    Public PAR_ValidaUsuario As New ClsValidaUsuario
    ''' <summary>
    ''' The credentials sent with each service call.
    ''' </summary>
    Public PAR_ClsValidaUsuario As New ClsValidaUsuario
    Public PAR_ControlMensajes As New clControlMensajes
    Public PAR_DIRECTORIOROOT As String = ""
    Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJBService

End Module
