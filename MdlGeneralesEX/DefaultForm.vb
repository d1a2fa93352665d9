Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' Base of the document forms: the toolbar, the error marks, and the document's workflow on the
''' service (code, assignment, signature, flow, rejection). It works on gobjEJBDocumento and
''' gEstadoDocumentoActual, the same globals the derived form uses.
''' </summary>
Public Class DefaultForm
    Inherits Form

    Protected WithEvents BarraSuperior1 As BarraSuperior
    Protected errorProviderForm As ErrorProvider
    Protected pTipoRolDocumento As enumRolesUsuario

    ''' <summary>
    ''' The toolbar and the error provider exist before the derived form's InitializeComponent runs,
    ''' which sizes and orders them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.BarraSuperior1 = New BarraSuperior With {.Dock = DockStyle.Top}
        Me.Controls.Add(Me.BarraSuperior1)
        Me.errorProviderForm = New ErrorProvider
    End Sub

    Private Function cifradoDelDocumento() As ClsCifrado
        Return New ClsCifrado With {.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, If(gobjEJBDocumento.nid, ""))}
    End Function

    Private Shared Function credenciales(ByVal nidempresa As String, ByVal nidusuario As String) As ClsValidaUsuario
        If nidempresa = "" AndAlso nidusuario = "" Then Return PAR_ClsValidaUsuario
        Return New ClsValidaUsuario With {.nidempresa = nidempresa, .nidusuario = nidusuario}
    End Function

    ''' <summary>
    ''' Opens the toolbar buttons that the state, the user's role and company allow.
    ''' </summary>
    Public Sub habilitaBotonesPorEstado(ByVal estado As enumEstadoDeDocumento, ByVal rol As enumRolesUsuario, _
                                        ByVal tipo As enumTipoDocumento, ByVal documento As ClsDocumento)
        Dim esApi As Boolean = PAR_ValidaUsuario.nidempresa = EMPRESA_API
        Dim esCapturista As Boolean = tieneElRolUsuario(rol) = PAR_ControlMensajes.RespuestaCorrecta AndAlso _
            Not documento Is Nothing AndAlso documento.nidempresa = PAR_ValidaUsuario.nidempresa
        Dim enCaptura As Boolean = estado = enumEstadoDeDocumento.Nuevo_Incompleto OrElse _
            estado = enumEstadoDeDocumento.Nuevo OrElse estado = enumEstadoDeDocumento.Guardado
        With BarraSuperior1
            .tlbarBtnNuevo.Enabled = validaPermisoDeCreacion(tipo)
            .tlbarBtnGrabar.Enabled = esCapturista AndAlso enCaptura
            .tlbarBtnAprobar.Enabled = esCapturista AndAlso enCaptura AndAlso estado <> enumEstadoDeDocumento.Nuevo_Incompleto
            .tlbarBtnAutoasignar.Enabled = esCapturista AndAlso enCaptura AndAlso estado <> enumEstadoDeDocumento.Nuevo_Incompleto
            .tlbarBtnRechazar.Enabled = esApi AndAlso estado = enumEstadoDeDocumento.Aprobado
            .tlbarBtnImpresion.Enabled = esApi AndAlso estado = enumEstadoDeDocumento.Aprobado
            .tlbarBtnCopiar.Enabled = False
            .tlbarBtnDesHacer.Enabled = False
            .tlbarBtnCerrar.Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' Asks the service for a new code for the document, which flows to the company given.
    ''' </summary>
    Public Sub obtenerCodigoDeDocumento(ByVal nidEmpresaFlujo As String)
        gobjEJBDocumento.nidEmpresa_Flujo = nidEmpresaFlujo
        gobjEJBDocumento.codigo_de_documento = WS_WSEDIV2ControlEJB.ObtieneCodigoDocumento(CStr(CInt(gTipoDocumento)), nidEmpresaFlujo, PAR_ClsValidaUsuario)
    End Sub

    ''' <summary>
    ''' Assigns the document to the user (empty arguments: the signed-in user). A document with no nid
    ''' yet is created on the service and takes its nid.
    ''' </summary>
    Public Sub Autoasignar(ByVal nidempresa As String, ByVal nidusuario As String)
        Try
            Dim documento As ClsDocumento = WS_WSEDIV2ControlEJB.AutoasignarDocumento(gobjEJBDocumento, credenciales(nidempresa, nidusuario), cifradoDelDocumento())
            gobjEJBDocumento.nid = documento.nid
            gobjEJBDocumento.nidAutoasignadoActual = documento.nidAutoasignadoActual
        Catch exc As Exception
            MsgBox("No se pudo asignar el documento: " & exc.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True when no other user holds the document on the service.
    ''' </summary>
    Public Function validaAutoAsignacion(ByVal blnMostrarMensaje As Boolean) As Boolean
        Dim cifrado As New ClsCifrado With {.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, gobjEJBDocumento.nid)}
        Dim asignado As String = WS_WSEDIV2ControlEJB.DocumentoConsulta(CInt(gobjEJBDocumento.nid), PAR_ClsValidaUsuario, cifrado).nidAutoasignadoActual
        Dim blnLibre As Boolean = asignado = "" OrElse asignado = PAR_ValidaUsuario.nidusuario
        If Not blnLibre AndAlso blnMostrarMensaje Then MsgBox("El documento esta asignado a otro usuario")
        Return blnLibre
    End Function

    ''' <summary>
    ''' Signs the permit as it stands: the SHA-256 of its data goes to the service's signature file.
    ''' </summary>
    Public Function firmarDocumentoDigitalmente() As Boolean
        Try
            Dim datos As New StringWriter
            Dim serializador As New XmlSerializer(GetType(ClsDocumento))
            serializador.Serialize(datos, gobjEJBDocumento)
            Dim hash As Byte() = SHA256.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(datos.ToString))
            Dim firma As New ClsFirmaExpediente With {.niddocumento = gobjEJBDocumento.nid, .nidusuario = PAR_ValidaUsuario.nidusuario, _
                                                      .nombre_usuario = PAR_ValidaUsuario.NUsuario, .hash = Convert.ToBase64String(hash)}
            Return WS_WSEDIV2ControlEJB.FirmaDocumento(firma, PAR_ClsValidaUsuario, cifradoDelDocumento())
        Catch exc As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Advances the document's flow on the service (a signed Nuevo becomes Aprobado); True when it did.
    ''' </summary>
    Public Function ControlDeFlujos(ByVal nidempresa As String, ByVal nidusuario As String) As Boolean
        Try
            Return WS_WSEDIV2ControlEJB.ControlDeFlujos(gobjEJBDocumento.nid, credenciales(nidempresa, nidusuario), cifradoDelDocumento())
        Catch exc As Exception
            Return False
        End Try
    End Function

    Public Sub RechazarDocumento()
        Try
            If WS_WSEDIV2ControlEJB.RechazaDocumento(gobjEJBDocumento.nid, PAR_ClsValidaUsuario, cifradoDelDocumento()) Then
                gobjEJBDocumento.nidestado_documento = CStr(enumEstadoDeDocumento.Rechazado)
                gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado
            End If
        Catch exc As Exception
            MsgBox("No se pudo rechazar el documento: " & exc.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The document's latest stored signature, for the report.
    ''' </summary>
    Public Function firmaReportes() As String
        If gobjEJBDocumento.relacionFirmaExpediente Is Nothing OrElse gobjEJBDocumento.relacionFirmaExpediente.Length = 0 Then Return ""
        Return gobjEJBDocumento.relacionFirmaExpediente(gobjEJBDocumento.relacionFirmaExpediente.Length - 1).hash
    End Function

    Public Sub Salir()
        Me.Close()
    End Sub

End Class
