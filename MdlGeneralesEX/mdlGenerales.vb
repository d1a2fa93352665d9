Imports System.Security.Cryptography
Imports System.Text
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' Shared definitions of the EDI documents: their states, types, roles and actions, the document
''' being edited, and the helpers that the document forms call.
''' </summary>
Public Module mdlGenerales

    ''' <summary>
    ''' States of a document. The service sends and receives them as these numbers in text.
    ''' </summary>
    Public Enum enumEstadoDeDocumento
        sin_estado = 0
        Nuevo_Incompleto = 1
        Nuevo = 2
        Guardado = 3
        Autoasignado = 4
        Autoasignado_Incompleto = 5
        Aprobado = 6
        Aprobado_Incompleto = 7
        Rechazado = 8
        Rechazado_Incompleto = 9
        Anulado = 10
    End Enum

    Public Enum enumTipoDocumento
        EDS_PermisoDeFondeo = 17
    End Enum

    ''' <summary>
    ''' The role a user holds over a document type; its number is the permission id in ClsUsuarioRol.
    ''' </summary>
    Public Enum enumRolesUsuario
        Sin_Rol = 0
        Agente_Naviero = 1
        Autoridad_Portuaria = 2
    End Enum

    Public Enum enumAccionesDeDocumento
        Sin_Accion = 0
        Aprobar
        Autoasignar
        Copiar
        Guardar
        Imprimir
        Incidencias
        Nuevo
        Rechazar
        Anterior
    End Enum

    ''' <summary>
    ''' Company id of the port authority (API).
    ''' </summary>
    Public Const EMPRESA_API As String = "10"

    Public gobjEJBDocumento As ClsDocumento
    Public gEstadoDocumentoActual As enumEstadoDeDocumento
    Public gTipoDocumento As enumTipoDocumento
    Public gobjParent As Object
    Public gblnHuboCambios As Boolean

    ''' <summary>
    ''' Visits every control of the form, containers included, except the toolbar.
    ''' </summary>
    Private Sub recorreControles(ByVal contenedor As Control, ByVal accion As Action(Of Control))
        For Each ctrl As Control In contenedor.Controls.Cast(Of Control).ToList()
            If TypeOf ctrl Is BarraSuperior Then Continue For
            accion(ctrl)
            recorreControles(ctrl, accion)
        Next
    End Sub

    Private Function esControlDeCaptura(ByVal ctrl As Control) As Boolean
        Return TypeOf ctrl Is TextBoxBase OrElse TypeOf ctrl Is ComboBox
    End Function

    ''' <summary>
    ''' Clears the text of every editor of the form.
    ''' </summary>
    Public Sub limpiarControles(ByVal forma As Control)
        recorreControles(forma, Sub(ctrl) If esControlDeCaptura(ctrl) Then ctrl.Text = "")
    End Sub

    ''' <summary>
    ''' Enables or locks every capture control (editors, combos and buttons), never the toolbar.
    ''' </summary>
    Public Sub habilitaDeshabilitaControles(ByVal forma As Control, ByVal blnHabilitar As Boolean)
        recorreControles(forma, Sub(ctrl) If esControlDeCaptura(ctrl) OrElse TypeOf ctrl Is ButtonBase Then ctrl.Enabled = blnHabilitar)
    End Sub

    Public Sub limpiarMensajeroDeError(ByVal forma As Control, ByVal errorProvider As ErrorProvider)
        recorreControles(forma, Sub(ctrl) If esControlDeCaptura(ctrl) Then errorProvider.SetError(ctrl, ""))
    End Sub

    ''' <summary>
    ''' Returns PAR_ControlMensajes.RespuestaCorrecta when the signed-in user holds the role, else the
    ''' text that explains why not.
    ''' </summary>
    Public Function tieneElRolUsuario(ByVal rol As enumRolesUsuario) As String
        If Not PAR_ValidaUsuario.DUsuarioRol Is Nothing Then
            For Each usuarioRol As ClsUsuarioRol In PAR_ValidaUsuario.DUsuarioRol
                If usuarioRol.nidpermisos = CStr(CInt(rol)) Then Return PAR_ControlMensajes.RespuestaCorrecta
            Next
        End If
        Return "El usuario no tiene el rol " & rol.ToString & " para este documento"
    End Function

    ''' <summary>
    ''' Members of API review documents; they do not create them.
    ''' </summary>
    Public Function validaPermisoDeCreacion(ByVal tipo As enumTipoDocumento) As Boolean
        Return Not PAR_ValidaUsuario.nidempresa = EMPRESA_API
    End Function

    Public Sub mostrarIncidencias(ByVal documento As ClsDocumento)
        Dim texto As New StringBuilder
        If Not documento Is Nothing AndAlso Not documento.relacionIncidencias Is Nothing Then
            For Each incidencia As ClsIncidencia In documento.relacionIncidencias
                texto.AppendLine(incidencia.fechaemision & " " & incidencia.nombre_usuario & ": " & incidencia.descripcion)
            Next
        End If
        If texto.Length = 0 Then texto.Append("El documento no tiene incidencias")
        MsgBox(texto.ToString, MsgBoxStyle.Information, "Incidencias")
    End Sub

    ''' <summary>
    ''' AES with a key and IV taken from the SHA-256 of the key text, in Base64. The service uses the
    ''' same cipher, so DesEncriptado(Encriptado(clave, valor), clave) = valor.
    ''' </summary>
    Private Function cifrador(ByVal clave As String) As Aes
        Dim hash As Byte() = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(If(clave, "")))
        Dim aes As Aes = Aes.Create()
        aes.Key = hash
        aes.IV = hash.Take(16).ToArray()
        Return aes
    End Function

    Public Function Encriptado(ByVal clave As String, ByVal valor As String) As String
        Dim datos As Byte() = Encoding.UTF8.GetBytes(If(valor, ""))
        Using aes As Aes = cifrador(clave)
            Return Convert.ToBase64String(aes.CreateEncryptor().TransformFinalBlock(datos, 0, datos.Length))
        End Using
    End Function

    ''' <summary>
    ''' Returns "" when the text was not encrypted with this key.
    ''' </summary>
    Public Function DesEncriptado(ByVal valor As String, ByVal clave As String) As String
        Try
            Dim datos As Byte() = Convert.FromBase64String(valor)
            Using aes As Aes = cifrador(clave)
                Return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(datos, 0, datos.Length))
            End Using
        Catch exc As Exception
            Return ""
        End Try
    End Function

End Module
