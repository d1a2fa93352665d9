Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The host's part: a plain stand-in of its sign-in (the user comes from the command line), then the
''' permit form, as the host opens it.
''' Ejemplo.exe nidempresa empresa nidusuario usuario [nid [accion]]
''' </summary>
Public Module Inicio

    Sub Main(ByVal args As String())
        If args.Length < 4 Then
            Console.Error.WriteLine("Uso: Ejemplo.exe <nidempresa> <empresa> <nidusuario> <usuario> [nid [accion]]")
            Environment.Exit(2)
        End If
        IniciarSesion(args(0), args(1), args(2), args(3))
        Dim nid As Integer = If(args.Length > 4, CInt(args(4)), 0)
        Dim accion As enumAccionesDeDocumento = If(args.Length > 5, CType([Enum].Parse(GetType(enumAccionesDeDocumento), args(5), True), enumAccionesDeDocumento), enumAccionesDeDocumento.Sin_Accion)
        Application.EnableVisualStyles()
        Application.Run(AbrirDocumento(nid, accion))
    End Sub

    ''' <summary>
    ''' Signs the user in with the role of their company: API members (company "10") review permits,
    ''' every other company captures them as a shipping agent.
    ''' </summary>
    Public Sub IniciarSesion(ByVal nidempresa As String, ByVal empresa As String, ByVal nidusuario As String, ByVal usuario As String)
        Dim rol As enumRolesUsuario = If(nidempresa = EMPRESA_API, enumRolesUsuario.Autoridad_Portuaria, enumRolesUsuario.Agente_Naviero)
        Mod_valmelix.PAR_ValidaUsuario = New ClsValidaUsuario With {.nidempresa = nidempresa, .NEmpresa = empresa, .nidusuario = nidusuario, .NUsuario = usuario, _
            .DUsuarioRol = {New ClsUsuarioRol With {.nidusuarios = nidusuario, .nidpermisos = CStr(CInt(rol))}}}
        Mod_valmelix.PAR_ClsValidaUsuario = New ClsValidaUsuario With {.nidempresa = nidempresa, .nidusuario = nidusuario}
        Mod_valmelix.PAR_ControlMensajes = New clControlMensajes().ActualizaControlMensajes()
        Mod_valmelix.WS_WSEDIV2ControlEJB = New WSEDIV2ControlEJBService
    End Sub

    ''' <summary>
    ''' Creates the permit form for the document (0: a new one) in its state on the service, and runs
    ''' the initial action. A permit is captured under the shipping agents' role.
    ''' </summary>
    Public Function AbrirDocumento(ByVal nid As Integer, ByVal accion As enumAccionesDeDocumento, Optional ByVal padre As Object = Nothing) As CapitaniaPermisoFondeo.documentoCapitaniaPermisoFondeo
        Dim estado As enumEstadoDeDocumento = enumEstadoDeDocumento.Nuevo_Incompleto
        If nid <> 0 Then
            Dim cifrado As New ClsCifrado With {.PCifrado = Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumentoPlaneacion, CStr(nid))}
            estado = CType(Mod_valmelix.WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, Mod_valmelix.PAR_ClsValidaUsuario, cifrado).estado_documento, enumEstadoDeDocumento)
        End If
        Dim forma As New CapitaniaPermisoFondeo.documentoCapitaniaPermisoFondeo
        forma.Init(estado, enumTipoDocumento.EDS_PermisoDeFondeo, enumRolesUsuario.Agente_Naviero, nid, padre, accion)
        Return forma
    End Function

End Module
