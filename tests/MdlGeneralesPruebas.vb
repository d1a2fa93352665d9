Imports MdlGeneralesEX
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The rules of MdlGeneralesEX's own code that the jobs rest on.
''' </summary>
Public Class MdlGeneralesPruebas

    ''' <summary>
    ''' Encriptado takes the key first and the value second, and DesEncriptado takes the cipher
    ''' first and the key second. The same key must recover the value, and a different key must not.
    ''' </summary>
    <Fact>
    Public Sub CifradoRecuperaElValorSoloConSuClave()
        Dim cifrado As String = mdlGenerales.Encriptado("EdiDocumento", "1001")
        Assert.NotEqual("1001", cifrado)
        Assert.Equal("1001", mdlGenerales.DesEncriptado(cifrado, "EdiDocumento"))
        Assert.Equal("NORTHERN STAR", mdlGenerales.DesEncriptado(mdlGenerales.Encriptado("", "NORTHERN STAR"), ""))
        Assert.NotEqual("1001", mdlGenerales.DesEncriptado(cifrado, "EdiPlaneacion"))
    End Sub

    <Fact>
    Public Sub RolYPermisoDeCreacionSiguenAlUsuario()
        ' IniciarSesion replaces the whole session, so the checks that follow belong to whichever
        ' sign-in ran last. The company 20 user holds the Agente_Naviero role and may create the
        ' permit; the API user may not.
        Ejemplo.Inicio.IniciarSesion("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
        Assert.Equal(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta, mdlGenerales.tieneElRolUsuario(mdlGenerales.enumRolesUsuario.Agente_Naviero))
        Assert.NotEqual(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta, mdlGenerales.tieneElRolUsuario(mdlGenerales.enumRolesUsuario.Autoridad_Portuaria))
        Assert.True(mdlGenerales.validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.EDS_PermisoDeFondeo))

        Ejemplo.Inicio.IniciarSesion(mdlGenerales.EMPRESA_API, "API", "8", "Ana Ruiz")
        Assert.False(mdlGenerales.validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.EDS_PermisoDeFondeo))
    End Sub

End Class
