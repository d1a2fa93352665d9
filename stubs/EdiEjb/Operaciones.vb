' Stand-in for the EDI EJB web services (WSEDIV2ControlEJB and EdiSessionEjbCapitania): small working replacement that serves them on 127.0.0.1 from an in-memory store.
' This file: the operations of both endpoints. Each has the name, parameters and return type of the client proxy
' method; a fault is any exception thrown here (its message becomes the faultstring).

Partial Public Class ServidorEdi

    ' ---- WSEDIV2ControlEJB ----

    ''' <summary>nid 0 gives a blank new document for the asking user; otherwise a copy of the stored one.</summary>
    Public Function DocumentoConsulta(Integer_1 As Integer, ClsValidaUsuario_2 As ClsValidaUsuario, ClsCifrado_3 As ClsCifrado) As ClsDocumento
        Verifica(ClsCifrado_3, llaves.CifradoDocumentoPlaneacion, CStr(Integer_1))
        If Integer_1 <> 0 Then Return Copia(Buscar(CStr(Integer_1)))
        Dim hoy = Ahora()
        Dim permiso As New ClsCaptPermisoFondeo
        For Each p In GetType(ClsCaptPermisoFondeo).GetProperties().Where(Function(x) x.PropertyType Is GetType(String))
            p.SetValue(permiso, "")
        Next
        permiso.eta = hoy : permiso.etf = hoy : permiso.FFondeo = hoy
        Dim nidusuario = ClsValidaUsuario_2?.nidusuario
        Return New ClsDocumento With {.nid = "", .estado_documento = "1", .descripcion_estado_documento = "Nuevo",
            .fechacreacion = hoy, .nidempresa = ClsValidaUsuario_2?.nidempresa, .nidusuario = nidusuario,
            .usuario_Solicitante = Usuario(nidusuario), .captpermisofondeo = {permiso},
            .documentoAduanaMultiple = {New ClsAduanaMultiple With {.finicioOperacion = hoy}}}
    End Function

    Public Function captPermisoFondeoDocumento(ClsCaptPermisoFondeo_1 As ClsCaptPermisoFondeo, String_2 As String, ClsValidaUsuario_3 As ClsValidaUsuario, ClsCifrado_4 As ClsCifrado) As String
        Return GuardaPermiso(ClsCaptPermisoFondeo_1, String_2, ClsCifrado_4)
    End Function

    ''' <summary>Documents of the filter's type, state and issuing company created within the dates (whole days),
    ''' one row each with its notice's voyage, ship and ETA; every non-empty field encrypted with key "".</summary>
    Public Function ObtieneDocumentos(ClsDocumentoConsultaFiltro_1 As ClsDocumentoConsultaFiltro, ClsValidaUsuario_2 As ClsValidaUsuario, String_3 As String) As ClsDocumentoConsulta()
        Dim f = ClsDocumentoConsultaFiltro_1
        If f Is Nothing Then Throw New InvalidOperationException("Falta el filtro")
        Dim desde = Fecha(f.creacionInicio), hasta = Fecha(f.creacionFin)
        Return Documentos.Where(Function(d) d.tipodocumento = CStr(f.tipoDocumento) AndAlso d.estado_documento = CStr(f.estado) AndAlso
                                    (String.IsNullOrEmpty(f.empresaEmisora) OrElse d.nidempresa = f.empresaEmisora) AndAlso
                                    (Not desde.HasValue OrElse Fecha(d.fechacreacion).GetValueOrDefault() >= desde.Value) AndAlso
                                    (Not hasta.HasValue OrElse Fecha(d.fechacreacion).GetValueOrDefault() <= hasta.Value)).
            Select(Function(d)
                       Dim a = AvisoDe(d.nid)
                       If a Is Nothing Then a = New AvisoEdi With {.Aviso = New ClsAvisoArribo}
                       Return New ClsDocumentoConsulta With {.nid = Cifra(d.nid), .vid = Cifra(a.Aviso.nidviaje), .buque = Cifra(a.Aviso.nidbuque),
                                                             .nombre_Buque = Cifra(a.nombre_Buque), .eta = Cifra(a.Aviso.fechaEta)}
                   End Function).ToArray()
    End Function

    Public Function AvisoArriboConsulta(String_1 As String, String_2 As String, String_3 As String) As ClsAvisoArribo
        Dim a = AvisoDe(String_3)
        If a Is Nothing Then Throw New InvalidOperationException("El documento " & String_3 & " no tiene aviso de arribo")
        Return Convertir(Of ClsAvisoArribo)(a.Aviso)
    End Function

    ''' <summary>A new code "PF-" and six digits, above every code already stored or given.</summary>
    Public Function ObtieneCodigoDocumento(String_1 As String, String_2 As String, ClsValidaUsuario_3 As ClsValidaUsuario) As String
        For Each d In Documentos
            If d.codigo_de_documento Like "PF-######" Then ultimoCodigo = Math.Max(ultimoCodigo, CInt(d.codigo_de_documento.Substring(3)))
        Next
        ultimoCodigo += 1
        Return "PF-" & ultimoCodigo.ToString("000000")
    End Function

    ''' <summary>Creates the document when it has no nid (state Nuevo, new nid), then marks the user as its holder.</summary>
    Public Function AutoasignarDocumento(ClsDocumento_1 As ClsDocumento, ClsValidaUsuario_2 As ClsValidaUsuario, ClsCifrado_3 As ClsCifrado) As ClsDocumento
        Dim e = ClsDocumento_1
        If e Is Nothing Then Throw New InvalidOperationException("Falta el documento")
        Verifica(ClsCifrado_3, llaves.CifradoDocumento, e.nid)
        Dim d As ClsDocumento
        If String.IsNullOrEmpty(e.nid) Then
            Dim fecha = If(String.IsNullOrEmpty(e.fechacreacion), Ahora(), e.fechacreacion)
            Dim nidusuario = If(String.IsNullOrEmpty(e.nidusuario), ClsValidaUsuario_2?.nidusuario, e.nidusuario)
            d = New ClsDocumento With {.nid = CStr(Math.Max(999L, Documentos.Select(Function(x) CLng(Val(x.nid))).DefaultIfEmpty(0L).Max()) + 1),
                .tipodocumento = e.tipodocumento, .nidempresa = If(String.IsNullOrEmpty(e.nidempresa), ClsValidaUsuario_2?.nidempresa, e.nidempresa),
                .nidusuario = nidusuario, .codigo_de_documento = e.codigo_de_documento, .descripcion = e.descripcion, .asunto = e.asunto,
                .nidEmpresa_Flujo = e.nidEmpresa_Flujo, .fechacreacion = fecha, .usuario_Solicitante = Usuario(nidusuario),
                .documentoAduanaMultiple = {New ClsAduanaMultiple With {.finicioOperacion = fecha}}}
            CambiaEstado(d, enumEstadoDeDocumento.Nuevo)
            Documentos.Add(d)
        Else
            d = Buscar(e.nid)
        End If
        d.nidAutoasignadoActual = ClsValidaUsuario_2?.nidusuario
        Return Copia(d)
    End Function

    Public Function FirmaDocumento(ClsFirmaExpediente_1 As ClsFirmaExpediente, ClsValidaUsuario_2 As ClsValidaUsuario, ClsCifrado_3 As ClsCifrado) As Boolean
        Dim f = ClsFirmaExpediente_1
        If f Is Nothing Then Throw New InvalidOperationException("Falta la firma")
        Verifica(ClsCifrado_3, llaves.CifradoDocumento, f.niddocumento)
        Dim d = Buscar(f.niddocumento)
        f.nid = CStr(Documentos.Sum(Function(x) If(x.relacionFirmaExpediente?.Length, 0)) + 1)
        f.fcreacion = Ahora()
        If String.IsNullOrEmpty(f.nidusuario) Then f.nidusuario = ClsValidaUsuario_2?.nidusuario
        If String.IsNullOrEmpty(f.nombre_usuario) Then
            Dim u = Usuario(f.nidusuario)
            f.nombre_usuario = Trim(u.nombre & " " & u.apellido_Paterno & " " & u.apellido_Materno)
        End If
        d.relacionFirmaExpediente = If(d.relacionFirmaExpediente, New ClsFirmaExpediente() {}).Concat({f}).ToArray()
        Return True
    End Function

    ''' <summary>Nuevo or Guardado with a signature moves to Aprobado.</summary>
    Public Function ControlDeFlujos(String_1 As String, ClsValidaUsuario_2 As ClsValidaUsuario, ClsCifrado_3 As ClsCifrado) As Boolean
        Verifica(ClsCifrado_3, llaves.CifradoDocumento, String_1)
        Dim d = Buscar(String_1)
        If (d.estado_documento = "2" OrElse d.estado_documento = "3") AndAlso d.relacionFirmaExpediente IsNot Nothing AndAlso
           d.relacionFirmaExpediente.Length > 0 Then
            CambiaEstado(d, enumEstadoDeDocumento.Aprobado)
            Return True
        End If
        Return False
    End Function

    ''' <summary>Aprobado moves to Rechazado, only for a user of the port authority.</summary>
    Public Function RechazaDocumento(String_1 As String, ClsValidaUsuario_2 As ClsValidaUsuario, ClsCifrado_3 As ClsCifrado) As Boolean
        Verifica(ClsCifrado_3, llaves.CifradoDocumento, String_1)
        Dim d = Buscar(String_1)
        If d.estado_documento = "6" AndAlso ClsValidaUsuario_2?.nidempresa = EMPRESA_API Then
            CambiaEstado(d, enumEstadoDeDocumento.Rechazado)
            Return True
        End If
        Return False
    End Function

    ' ---- EdiSessionEjbCapitania (same store, WebReference types) ----

    Public Function ConsultaDocumentosCapitania(Long_1 As Long?, ClsValidaUsuario_2 As WebReference.ClsValidaUsuario, ClsCifrado_3 As WebReference.ClsCifrado) As WebReference.ClsDocumento
        Dim nid = If(Long_1.HasValue, CStr(Long_1.Value), "")
        Verifica(ClsCifrado_3, llaves.CifradoDocumentoPlaneacion, nid)
        Dim d = Copia(Buscar(nid))
        Dim r = Convertir(Of WebReference.ClsDocumento)(d)
        r.capPermisoFondeoDocumento = PermisosCapitania(d)
        Return r
    End Function

    ''' <summary>As captPermisoFondeoDocumento; an update keeps the voyage and cause, which this type cannot carry.</summary>
    Public Function PermisoFondeoDocumento(ClsCapPermisoFondeo_1 As WebReference.ClsCapPermisoFondeo, String_2 As String, ClsValidaUsuario_3 As WebReference.ClsValidaUsuario, ClsCifrado_4 As WebReference.ClsCifrado) As String
        Dim w = ClsCapPermisoFondeo_1
        If w Is Nothing Then Throw New InvalidOperationException("Falta el permiso de fondeo")
        Dim p = Convertir(Of ClsCaptPermisoFondeo)(w)
        If Not String.IsNullOrEmpty(w.nidBuque) Then p.buque = New ClsBuques With {.nid = w.nidBuque, .nombre = w.nombreBuque}
        Dim doc = Documento(w.nidDocumento)
        Dim previo = If(doc Is Nothing, Nothing, PermisoDe(doc))
        If previo IsNot Nothing Then p.viaje = previo.viaje : p.causafondeo = previo.causafondeo
        Return GuardaPermiso(p, String_2, ClsCifrado_4)
    End Function

    Public Function consultaPermisoFondeo(Documento_1 As WebReference.Documento) As WebReference.ClsCapPermisoFondeo()
        If Documento_1 Is Nothing OrElse Not Documento_1.nid.HasValue Then Throw New InvalidOperationException("Documento inexistente")
        Return PermisosCapitania(Buscar(CStr(Documento_1.nid.Value)))
    End Function

    ' ---- helpers ----

    Private Function GuardaPermiso(permiso As ClsCaptPermisoFondeo, accion As String, cifrado As Object) As String
        If permiso Is Nothing Then Throw New InvalidOperationException("Falta el permiso de fondeo")
        Verifica(cifrado, llaves.CifradoDocumento, permiso.nidDocumento)
        Dim d = Buscar(permiso.nidDocumento)
        Dim tiene = PermisoDe(d) IsNot Nothing
        If accion <> "I" AndAlso accion <> "U" Then Throw New InvalidOperationException("Acción no válida: " & accion)
        If accion = "I" AndAlso tiene Then Throw New InvalidOperationException("El documento ya tiene permiso de fondeo")
        If accion = "U" AndAlso Not tiene Then Throw New InvalidOperationException("El documento no tiene permiso de fondeo")
        d.captpermisofondeo = {permiso}
        Return llaves.RespuestaCorrecta
    End Function

    Private Function PermisosCapitania(d As ClsDocumento) As WebReference.ClsCapPermisoFondeo()
        Return If(d.captpermisofondeo, New ClsCaptPermisoFondeo() {}).Where(Function(p) p IsNot Nothing).
            Select(Function(p)
                       Dim r = Convertir(Of WebReference.ClsCapPermisoFondeo)(p)
                       r.nidBuque = p.buque?.nid
                       Return r
                   End Function).ToArray()
    End Function

    Private Shared Function PermisoDe(d As ClsDocumento) As ClsCaptPermisoFondeo
        Return If(d.captpermisofondeo Is Nothing OrElse d.captpermisofondeo.Length = 0, Nothing, d.captpermisofondeo(0))
    End Function

    Private Function AvisoDe(niddocumento As String) As AvisoEdi
        Return Avisos.FirstOrDefault(Function(a) a.Aviso IsNot Nothing AndAlso a.Aviso.niddocumento = niddocumento)
    End Function

    Private Function Buscar(nid As String) As ClsDocumento
        Dim d = Documento(nid)
        If d Is Nothing Then Throw New InvalidOperationException("Documento inexistente")
        Return d
    End Function

    ''' <summary>A copy for the answer, with the state's name as its description.</summary>
    Private Function Copia(d As ClsDocumento) As ClsDocumento
        Dim c = Convertir(Of ClsDocumento)(d)
        Dim n As Integer
        If Integer.TryParse(d.estado_documento, n) Then c.descripcion_estado_documento = CType(n, enumEstadoDeDocumento).ToString()
        Return c
    End Function

    Private Shared Sub CambiaEstado(d As ClsDocumento, estado As enumEstadoDeDocumento)
        d.estado_documento = CStr(CInt(estado))
        d.nidestado_documento = d.estado_documento
        d.descripcion_estado_documento = estado.ToString()
    End Sub

    ''' <summary>PCifrado (of either client's ClsCifrado) must decrypt with the key to the expected text.</summary>
    Private Shared Sub Verifica(cifrado As Object, clave As String, esperado As String)
        Dim valor As String = If(cifrado Is Nothing, Nothing, cifrado.PCifrado)
        If DesEncriptado(valor, clave) <> If(esperado, "") Then Throw New InvalidOperationException("Cifrado del documento no válido")
    End Sub

    Private Shared Function Cifra(valor As String) As String
        Return If(String.IsNullOrEmpty(valor), "", Encriptado("", valor))
    End Function

    ''' <summary>The calendar date of a "yyyy-MM-dd HH:mm:ss" text, or Nothing.</summary>
    Private Shared Function Fecha(texto As String) As Date?
        Dim d As Date
        If Date.TryParse(texto, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d.Date
        Return Nothing
    End Function
End Class
