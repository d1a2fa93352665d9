' Captures, saves, approves, rejects and prints an anchoring-permit document for a vessel. The
' fields are tonnages, drafts, ETA/ETF, flag, consignee, voyage, cause and purpose. The form state
' lives in the shared globals gobjEJBDocumento, gEstadoDocumentoActual and gTipoDocumento, which
' every action reads and rewrites. After an action, the code recomputes control and button
' enabling from the resulting state. Data flows from the controls into
' gobjEJBDocumento.captpermisofondeo(0). It is sent to the web service with "I" when created
' (Nuevo_Incompleto) or "U" when updated, then read back with DocumentoConsulta through
' obtenerDocumento, which refills the controls. Option Compare Text makes every string "="
' comparison in this file case-insensitive.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports MdlGeneralesEX
Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.IO

''' <summary>
''' Implements the MFB members habilitarDeshabilitarCaptura, EnlazarControles, ValidaCampos,
''' obtenerDocumento and actualizacionDeDocumento. Button enabling, signing, flow control, code
''' assignment and rejection come from the DefaultForm base.
''' </summary>
<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Public Class documentoCapitaniaPermisoFondeo

    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    ''' <summary>
    ''' Caller passed to Init; when set, it is called late-bound on close so it can refresh its
    ''' list.
    ''' </summary>
    Private objParent As Object
    ''' <summary>
    ''' Id received by Init; the data shown comes from gobjEJBDocumento, which obtenerDocumento
    ''' replaces.
    ''' </summary>
    Private nidDocumento As Integer

    Public Overloads Sub Init(ByVal penumEstadoDoc As MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento, _
                              ByVal pTipoDocumento As MdlGeneralesEX.mdlGenerales.enumTipoDocumento, _
                              ByVal pTipoRolDocumento As MdlGeneralesEX.mdlGenerales.enumRolesUsuario, _
                              Optional ByVal pObjDocumento As Integer = 0, _
                              Optional ByVal pParent As Object = Nothing, _
                              Optional ByVal penumAccionInicialDeDocumento As MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento = 0)

        ' ActualizaControlMensajes returns the instance kept in PAR_ControlMensajes. Its
        ' RespuestaCorrecta and cipher keys are read by the role checks and by obtenerDocumento,
        ' so it must be set before the document is loaded below.
        PAR_ControlMensajes = New MdlGeneralesEX.clControlMensajes
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes()
        objParent = pParent

        ' Later replaced by Application.StartupPath when printing.
        PAR_DIRECTORIOROOT = System.IO.Directory.GetCurrentDirectory

        Try
            'Limpia todos los cntroles con la propiedad text
            mdlGenerales.limpiarControles(Me)

            'Guarda el estado en una variable global e igual para el default form
            gEstadoDocumentoActual = penumEstadoDoc

            gobjParent = pParent
            'Obtiene el ID del documento
            nidDocumento = pObjDocumento

            Me.pTipoRolDocumento = pTipoRolDocumento

            gTipoDocumento = pTipoDocumento

            ' Both branches load the document from the service. The id-0 branch also runs
            ' mostrarDatos, which refills the header and emitter from the loaded object. An
            ' Anulado document is not fetched at all.
            If penumEstadoDoc <> enumEstadoDeDocumento.Anulado Then
                If pObjDocumento = 0 Then
                    obtenerDocumento(pObjDocumento)
                    mostrarDatos()
                Else
                    obtenerDocumento(pObjDocumento)
                End If
            Else
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
            End If

            ' Every control is disabled here regardless of branch, so habilitarDeshabilitarCaptura
            ' on the next lines is the only place editing is turned back on. Keep this order.
            mdlGenerales.habilitaDeshabilitaControles(Me, False)

            MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            habilitarDeshabilitarCaptura()

            'Aqui se realizan acciones  iniciales del documento
            Select Case penumAccionInicialDeDocumento
                Case enumAccionesDeDocumento.Aprobar
                    Aprobar()
                Case enumAccionesDeDocumento.Autoasignar
                    Autoasignar("", "")
                Case enumAccionesDeDocumento.Copiar
                    Copiar()
                Case enumAccionesDeDocumento.Guardar
                    Guardar()
                Case enumAccionesDeDocumento.Imprimir
                    imprimirDocumento()
                Case enumAccionesDeDocumento.Incidencias
                    mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case enumAccionesDeDocumento.Nuevo
                    Nuevo()
                Case enumAccionesDeDocumento.Rechazar
                    Rechazar()
                Case enumAccionesDeDocumento.Sin_Accion
                Case enumAccionesDeDocumento.Anterior
            End Select


        Catch Exc As Exception
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try

    End Sub

    ''' <summary>
    ''' Any exception ends the method silently through the outer Try. A document without
    ''' documentoAduanaMultiple entries therefore leaves txtFFondeo unchanged.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim numTotalDeRelaciones As Integer
        Dim numRelaciones As Integer

        Try
            ' Passing False keeps the code, creation date and state already shown.
            If blnInicializaBloqueEncabezado Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If

            ' The window caption is written into both the description and the subject, so changing
            ' Me.Text changes what is stored with the document.
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & _
                                     " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            ' Reads only the first customs entry; an empty array throws and falls to the outer
            ' catch.
            txtFFondeo.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion

            Try

                numTotalDeRelaciones = gobjEJBDocumento.relacion_Archivos.Length

                For numRelaciones = 0 To numTotalDeRelaciones - 1

                Next
            Catch exc As Exception

            End Try

            Try
                If Not gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas Is Nothing Then
                    numTotalDeRelaciones = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    numRelaciones = 0
                    For numRelaciones = 0 To numTotalDeRelaciones - 1

                    Next

                End If
            Catch exc As Exception

            End Try

        Catch Exc As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Three state groups. In a new state with the user's role, the document is editable only when
    ''' its company matches the user's company. In the listed review states, it is read-only apart
    ''' from the print exception. The header fields at the end are disabled in every case.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura() Implements MdlGeneralesEX.MFB.habilitarDeshabilitarCaptura

        ' Nuevo appears here and in the next branch. A Nuevo document whose user lacks the role
        ' skips this branch and is handled as read-only by the ElseIf.
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo_Incompleto Or gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo) And _
            mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            'Se activan los botones propios del documento
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                'Se habilitan los controles
                mdlGenerales.habilitaDeshabilitaControles(Me, True)
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            Else 'el usuario no corresponde a la empresa del documento
                ' The company mismatch leaves the form read-only. txtobjeto_Fondeo is enabled but
                ' ReadOnly, so its text can still be reached without being edited.
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
                MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                txtobjeto_Fondeo.Enabled = True
                txtobjeto_Fondeo.ReadOnly = True
            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Autoasignado Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.Autoasignado_Incompleto Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado_Incompleto Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado_Incompleto Then

            ' Printing is enabled only for Aprobado documents when the user's company id equals
            ' the string "10"; in other states the base decides the print button.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado And PAR_ValidaUsuario.nidempresa.Equals("10") Then
                'habilitar impresion cuando el estado del documento sea aprobado
                BarraSuperior1.tlbarBtnImpresion.Enabled = True
            End If

            txtobjeto_Fondeo.Enabled = True
            txtobjeto_Fondeo.ReadOnly = True
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado_Incompleto And _
                mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Then
            End If
        End If

        ' Code, emitter, state and creation date come from the server, and consignee and voyage
        ' come from the arrival search. None is typed here, so they stay disabled after any
        ' branch.
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtconsignataria.Enabled = False
        txtviaje.Enabled = False


    End Sub

    ''' <summary>
    ''' gobjEJBDocumento and the consignee are replaced only after the permission check, so a refused
    ''' Nuevo keeps the document that was loaded.
    ''' </summary>
    Public Sub Nuevo()
        Dim blnCreado As Boolean = True
        ' A refused check shows a message and leaves gobjEJBDocumento and the state untouched.
        If mdlGenerales.validaPermisoDeCreacion(enumTipoDocumento.EDS_PermisoDeFondeo) Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
            ' Setting the company to the user's before habilitarDeshabilitarCaptura makes the
            ' company test pass. With state Nuevo_Incompleto and the user's role, the first branch
            ' enables editing.
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            mdlGenerales.habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo_Incompleto
            ' Clearing runs before the defaults below so they are not wiped.
            mdlGenerales.limpiarControles(Me)
            ' Prevents choosing an anchoring date earlier than today for a new document.
            txtFFondeo.MinDate = Date.Today
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            ' Previous/next arrows are hidden because an unsaved document has nothing to page
            ' through.
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            blnCreado = True
            txtconsignataria.Text = PAR_ValidaUsuario.NEmpresa
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            blnCreado = False
        End If
        ' Runs in both branches, so the catalogs reload even when creation is refused.
        EnlazarControles()
    End Sub

    ''' <summary>
    ''' Each step runs only if the previous one succeeded: field validation, self-assignment check,
    ''' pushing edits to the server, digital signature, then the workflow transition. Only the final
    ''' success sets Aprobado. Buttons and capture are recomputed afterwards for whatever state
    ''' results.
    ''' </summary>
    Public Sub Aprobar()
        Dim strMensaje As String = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If validaAutoAsignacion(False) Then
                ' actualizacionDeDocumento also reloads the document from the server, so the
                ' signature is taken over the stored values.
                If actualizacionDeDocumento() Then
                    If MyBase.firmarDocumentoDigitalmente() Then
                        If MyBase.ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                            ' The state is stored in the document as the string form of the enum
                            ' value.
                            gobjEJBDocumento.nidestado_documento = CStr(enumEstadoDeDocumento.Aprobado)
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                            mdlGenerales.habilitaDeshabilitaControles(Me, False)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & strMensaje)
        End If
        Me.Cursor = Cursors.Default
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>
    ''' Nuevo_Incompleto creates the document (insert). Nuevo or Guardado updates it. Any other
    ''' state saves nothing but still reloads the document below.
    ''' </summary>
    Private Sub Guardar()
        Dim strMensaje As String = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo_Incompleto Then
                If CrearDocumento() Then
                    ' A successful create moves the state to Nuevo, so the next save goes through
                    ' the update branch.
                    gobjEJBDocumento.nidestado_documento = CStr(enumEstadoDeDocumento.Nuevo)
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' On failure only the document's state field changes; gEstadoDocumentoActual
                    ' is set to sin_estado inside CrearDocumento when no nid was obtained.
                    gobjEJBDocumento.nidestado_documento = CStr(enumEstadoDeDocumento.sin_estado)
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf (gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = enumEstadoDeDocumento.Guardado) AndAlso actualizacionDeDocumento() Then
                gobjEJBDocumento.nidestado_documento = CStr(enumEstadoDeDocumento.Nuevo)
                gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                gblnHuboCambios = True
                MsgBox("Documento actualizado, No olvide Firmar")
            End If
            ' Reload so the form shows what the server stored, including the assigned code and
            ' state.
            obtenerDocumento(CInt(gobjEJBDocumento.nid))
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos " & strMensaje)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub Copiar()
    End Sub

    ''' <summary>
    ''' Reloads the document first, so the report is built from controls refilled with stored values
    ''' rather than unsaved edits. Then it fills the CrFondeo report parameters and shows it in the
    ''' viewer. Any failure shows one generic message.
    ''' </summary>
    Public Sub imprimirDocumento()
        Dim blnImpreso As Boolean = False
        Dim arrDocumento() As Byte = Nothing
        Dim frmImpresion As MdlGeneralesEX.FormaDeImpresion
        Dim reporteFondeo As CrFondeo
        Try
            frmImpresion = New MdlGeneralesEX.FormaDeImpresion
            reporteFondeo = New CrFondeo
            ' The id comes from the permit record, which must already exist on the loaded
            ' document.
            obtenerDocumento(CInt(gobjEJBDocumento.captpermisofondeo(0).nidDocumento))
            PAR_DIRECTORIOROOT = Application.StartupPath
            reporteFondeo.SetParameterValue("bandera", txtBandera.Text.ToUpper)
            reporteFondeo.SetParameterValue("trn", txtTRN.Value)
            reporteFondeo.SetParameterValue("trb", txtTRB.Value)
            reporteFondeo.SetParameterValue("objeto_fondeo", txtobjeto_Fondeo.Text.ToUpper)
            reporteFondeo.SetParameterValue("caladopopa", txtcalado_popa.Value)
            reporteFondeo.SetParameterValue("caladoproa", txtcalado_proa.Value)
            reporteFondeo.SetParameterValue("codigodocumento", txtCodigo.Text)
            reporteFondeo.SetParameterValue("fechacreacion", dtpFechaDeCreacion.Text)
            reporteFondeo.SetParameterValue("nombrebuque", nombreBuque.Text.ToUpper)
            reporteFondeo.SetParameterValue("usuariosolicitante", gobjEJBDocumento.usuario_Solicitante.nombre.ToUpper & " " & _
                                            gobjEJBDocumento.usuario_Solicitante.apellido_Paterno.ToUpper & " " & _
                                            gobjEJBDocumento.usuario_Solicitante.apellido_Materno.ToUpper)
            ' The requesting company printed is the logged-in user's, not one read from the
            ' document.
            reporteFondeo.SetParameterValue("empresasolicitante", PAR_ValidaUsuario.NEmpresa.ToUpper)
            ' The signature block text is supplied by the base form.
            reporteFondeo.SetParameterValue("ExpedienteFirma", MyBase.firmaReportes())
            reporteFondeo.SetParameterValue("fechafondeo", txtFFondeo.Value)
            reporteFondeo.SetParameterValue("causaFondeo", txtCausaFondeo.Text)
            frmImpresion.CrystalReportViewer1.ReportSource = reporteFondeo
            frmImpresion.Show()
        Catch exc As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
    End Sub

    ''' <summary>
    ''' Validates and pushes current edits (which reloads the document), then lets the base reject
    ''' it. The form updates only if the state actually became Rechazado.
    ''' </summary>
    Public Sub Rechazar()
        If validaDatos() Then
            If actualizacionDeDocumento() Then
                RechazarDocumento()
                If gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
                    habilitarDeshabilitarCaptura()
                    MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    txtEstado.Text = "Rechazado"
                End If
            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If
        Else
            MessageBox.Show("Error de Validación de datos")
        End If
        ' Buttons are refreshed on every path, including validation or update failures.
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    ''' <summary>
    ''' Autoassign, copy, undo and the arrow buttons have empty handlers here, so clicking them does
    ''' nothing on this form.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click
    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click
    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click
    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click
    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click
    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

    ''' <summary>
    ''' Clears earlier error marks so only the current failures are shown. Then ValidaCampos marks
    ''' every missing field; 1 means at least one failed and any other value counts as valid.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim intResultado As Integer
        Dim blnValido As Boolean = False
        intResultado = 0
        mdlGenerales.limpiarMensajeroDeError(Me, errorProviderForm)
        errorProviderForm.Clear()
        intResultado = ValidaCampos()
        If intResultado = 1 Then
            blnValido = False
        Else
            blnValido = True
        End If
        Return blnValido
    End Function

    Private Function ArchivosActualizaLista() As Boolean
        Dim blnResultado As Boolean
        Dim numArchivo As Integer
        Try
            For numArchivo = 0 To gobjEJBDocumento.relacion_Archivos.Length - 1
            Next
        Catch exc As Exception
        End Try
        Return blnResultado
    End Function

    Private Function validaExistenciaDeDocumento() As Boolean
        Dim blnExiste As Boolean = True
        If Not gobjEJBDocumento.nid = "" And gobjEJBDocumento.nid = "" Then
            blnExiste = False
        End If
        Return blnExiste
    End Function

    ''' <summary>
    ''' For each catalog (countries, anchoring causes, vessels), the table is cleared before ReadXml
    ''' from the catalogos folder under the startup path. This keeps repeated calls from
    ''' accumulating rows. The binding source is reset and the combo rebound. It runs on every
    ''' obtenerDocumento and Nuevo.
    ''' </summary>
    Private Sub EnlazarControles() Implements MdlGeneralesEX.MFB.EnlazarControles
        DS_Auxiliar1.PAISES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\paises.xml")
        BindingSource1.ResetBindings(False)
        BindingSource1.DataMember = "Paises"
        txtBandera.DataBind()

        DS_Auxiliar1.CAUSAS_FONDEO.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\causas_fondeo.xml")
        DSAuxiliar1BindingSource.ResetBindings(False)
        DSAuxiliar1BindingSource.DataMember = "causas_fondeo"
        txtCausaFondeo.DataBind()

        DS_Auxiliar1.BUQUES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\buques.xml")
        BindingSource2.ResetBindings(False)
        BindingSource2.DataMember = "buques"
        nombreBuque.DataBind()

    End Sub

    ''' <summary>
    ''' objParent is Object, so ejecutarConsulta is resolved late-bound at run time. A parent
    ''' without that method throws here.
    ''' </summary>
    Private Sub documentoCapitaniaPermisoFondeo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not objParent Is Nothing Then
            objParent.ejecutarConsulta()
        End If

    End Sub

    Private Sub documentoCapitaniaPermisoFondeo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires when the form is first shown. If Init ran before Show, this replaces the type
        ' Init stored.
        gTipoDocumento = enumTipoDocumento.EDS_PermisoDeFondeo
    End Sub

    ''' <summary>
    ''' The dialog's result is used as an arrival notice. Nothing means no selection, leaving the
    ''' fields as they were, though locking and focus still run.
    ''' </summary>
    Private Sub buscaPatente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buscaPatente.Click

        Dim fBusqueda As Dialog1
        fBusqueda = New Dialog1
        Dim avisoArrivo As WSEDIV2ControlEJB.ClsAvisoArribo = fBusqueda.ShowDialog()

        If Not avisoArrivo Is Nothing Then
            txtviaje.Text = avisoArrivo.nidviaje
            nombreBuque.Value = avisoArrivo.nidbuque
            txtBandera.Text = avisoArrivo.bandera
            ' The notice has a single draft value, so it fills both bow and stern drafts; the user
            ' can adjust them.
            txtcalado_proa.Value = avisoArrivo.calado
            txtcalado_popa.Value = avisoArrivo.calado
            txtTRB.Text = avisoArrivo.trb
            txtTRN.Text = avisoArrivo.trn
            txtconsignataria.Text = PAR_ValidaUsuario.NEmpresa
            txtETA.Value = avisoArrivo.fechaEta
            txtETF.Value = avisoArrivo.fechaEtf
        End If
        ' Locks whichever voyage-derived fields got text.
        habilitaCamposPorViaje()
        txtCausaFondeo.Focus()
    End Sub

    ''' <summary>
    ''' Locks vessel, consignee and flag only when a voyage is set, and only those that contain
    ''' text; empty ones stay editable. It never unlocks; txtviaje_ValueChanged is what releases the
    ''' vessel name.
    ''' </summary>
    Sub habilitaCamposPorViaje()
        If txtviaje.Text.Trim.Length > 0 Then
            If nombreBuque.Text.Trim.Length > 0 Then
                nombreBuque.ReadOnly = True
            End If
            If txtconsignataria.Text.Trim.Length > 0 Then
                txtconsignataria.ReadOnly = True
            End If
            If txtBandera.Text.Trim.Length > 0 Then
                txtBandera.ReadOnly = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Clearing the voyage reopens the vessel name for manual choice. Any voyage text locks it.
    ''' </summary>
    Private Sub txtviaje_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtviaje.ValueChanged
        If txtviaje.Text = "" Then
            nombreBuque.ReadOnly = False
        Else
            nombreBuque.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Checks every required field without stopping at the first failure, marking each failing
    ''' control. It returns 1 if any failed, otherwise the Integer default 0. Example: empty TRB and
    ''' flag produce two marks and return 1. Voyage and cause are not checked, so a document can be
    ''' saved without them.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements MdlGeneralesEX.MFB.ValidaCampos
        Dim intResultado As Integer

        If txtFFondeo.Text = "" Then
            errorProviderForm.SetError(txtFFondeo, "Verifique este campo")
            intResultado = 1
        End If

        If nombreBuque.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(nombreBuque, "Verifique este campo")
            intResultado = 1
        End If

        If txtconsignataria.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtconsignataria, "Verifique este campo")
            intResultado = 1
        End If

        If txtcalado_proa.Text = "" Then
            errorProviderForm.SetError(txtcalado_proa, "Verifique este campo")
            intResultado = 1
        End If

        If txtcalado_popa.Text = "" Then
            errorProviderForm.SetError(txtcalado_popa, "Verifique este campo")
            intResultado = 1
        End If

        If txtTRB.Text = "" Then
            errorProviderForm.SetError(txtTRB, "Verifique este campo")
            intResultado = 1
        End If

        If txtTRN.Text = "" Then
            errorProviderForm.SetError(txtTRN, "Verifique este campo")
            intResultado = 1
        End If

        If txtETA.Text = "" Then
            errorProviderForm.SetError(txtETA, "Verifique este campo")
            intResultado = 1
        End If

        If txtETF.Text = "" Then
            errorProviderForm.SetError(txtETF, "Verifique este campo")
            intResultado = 1
        End If

        If txtBandera.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtBandera, "Verifique este campo")
            intResultado = 1
        End If

        If txtobjeto_Fondeo.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtobjeto_Fondeo, "Verifique este campo")
            intResultado = 1
        End If

        Return intResultado
    End Function

    ''' <summary>
    ''' Fills the header, gets a code and self-assigns. Only if that produced a nid does it build
    ''' the single permit record from the controls and send it with "I". It returns False without a
    ''' nid or on any exception, and True once the service call returns without throwing.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim resultado As Boolean = False


        Try

            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            ' Dates go to the service as "yyyy-MM-dd HH:mm:ss" strings; eta, etf and FFondeo use
            ' the same format.
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            MyBase.obtenerCodigoDeDocumento("10")
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)
            ' An empty nid after the base calls above means no document was created, so the state
            ' falls back to sin_estado.
            If gobjEJBDocumento.nid <> "" Then
                ' Upper bound 0 gives an array of one Nothing element, filled on the next lines.
                Dim permisosFondeo(0) As WSEDIV2ControlEJB.ClsCaptPermisoFondeo
                gobjEJBDocumento.captpermisofondeo = permisosFondeo
                gobjEJBDocumento.captpermisofondeo(0) = New ClsCaptPermisoFondeo
                gobjEJBDocumento.captpermisofondeo(0).nidDocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.captpermisofondeo(0).toneladas_Brutas = txtTRB.Value
                gobjEJBDocumento.captpermisofondeo(0).eta = Format(txtETA.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.captpermisofondeo(0).consignataria = txtconsignataria.Text
                gobjEJBDocumento.captpermisofondeo(0).etf = Format(txtETF.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.captpermisofondeo(0).nombreBuque = nombreBuque.Text
                gobjEJBDocumento.captpermisofondeo(0).FFondeo = Format(txtFFondeo.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.captpermisofondeo(0).bandera = txtBandera.Text
                ' The voyage is optional; without one, no ClsViajes is attached.
                If txtviaje.Text.Trim.Length > 0 Then
                    Dim viaje As WSEDIV2ControlEJB.ClsViajes
                    viaje = New ClsViajes
                    viaje.vid = txtviaje.Value
                    gobjEJBDocumento.captpermisofondeo(0).viaje = viaje

                End If

                ' The stern field takes the bow control and vice versa. obtenerDocumento applies
                ' the reverse mapping, so each control redisplays what it saved. Change both
                ' places together.
                gobjEJBDocumento.captpermisofondeo(0).calado_popa = txtcalado_proa.Value
                gobjEJBDocumento.captpermisofondeo(0).calado_proa = txtcalado_popa.Value
                gobjEJBDocumento.captpermisofondeo(0).nombreBuque = nombreBuque.Text
                gobjEJBDocumento.captpermisofondeo(0).toneladas_Netas = txtTRN.Value
                gobjEJBDocumento.captpermisofondeo(0).objeto_Fondeo = txtobjeto_Fondeo.Text

                gobjEJBDocumento.captpermisofondeo(0).causafondeo = txtCausaFondeo.Value
                Dim buque As New WSEDIV2ControlEJB.ClsBuques
                buque.nombre = nombreBuque.Text
                ' The vessel id is the combo's selected value (catalog key), and the name its
                ' display text.
                buque.nid = nombreBuque.Value
                gobjEJBDocumento.captpermisofondeo(0).buque = buque

                Dim objCifradoDocumentos As New WSEDIV2ControlEJB.ClsCifrado

                ' The document id is encrypted with the CifradoDocumento key and sent alongside
                ' the record; obtenerDocumento encrypts with a different key.
                objCifradoDocumentos.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)

                ' The shared credential object is stamped with the current user before each
                ' service call.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                WS_WSEDIV2ControlEJB.captPermisoFondeoDocumento(gobjEJBDocumento.captpermisofondeo(0), "I", PAR_ClsValidaUsuario, objCifradoDocumentos)
                resultado = True
            Else
                gEstadoDocumentoActual = enumEstadoDeDocumento.sin_estado
                resultado = False
            End If
            Return resultado
        Catch exc As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Rebinds catalogs first so the combos have their lists before values are assigned. It then
    ''' queries the server with an encrypted id, replaces gobjEJBDocumento and refills the controls
    ''' from captpermisofondeo(0). On an exception it shows the message and leaves the form partly
    ''' filled.
    ''' </summary>
    Sub obtenerDocumento(ByVal nid As Integer) Implements MdlGeneralesEX.MFB.obtenerDocumento

        Dim objCifradoDocumentos As New WSEDIV2ControlEJB.ClsCifrado

        Try

            EnlazarControles()

            objCifradoDocumentos.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, CStr(nid))

            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objCifradoDocumentos)
            Dim elEstadoDocumento As enumEstadoDeDocumento = CType(gobjEJBDocumento.estado_documento, enumEstadoDeDocumento)

            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & _
                            " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            txtTRB.Text = gobjEJBDocumento.captpermisofondeo(0).toneladas_Brutas
            ' CDate then CStr turns the stored date string into text in the current culture.
            txtETA.Text = CStr(CDate(gobjEJBDocumento.captpermisofondeo(0).eta))
            txtconsignataria.Text = gobjEJBDocumento.captpermisofondeo(0).consignataria
            txtETF.Text = CStr(CDate(gobjEJBDocumento.captpermisofondeo(0).etf))
            nombreBuque.Text = gobjEJBDocumento.captpermisofondeo(0).nombreBuque

            txtFFondeo.Text = CStr(CDate(gobjEJBDocumento.captpermisofondeo(0).FFondeo))
            txtBandera.Text = gobjEJBDocumento.captpermisofondeo(0).bandera
            ' When the document has no voyage, txtviaje keeps whatever text it already had, since
            ' nothing clears it here.
            If Not gobjEJBDocumento.captpermisofondeo(0).viaje Is Nothing Then
                txtviaje.Text = gobjEJBDocumento.captpermisofondeo(0).viaje.vid
            End If
            ' Reverse of the swapped bow/stern mapping used when saving.
            txtcalado_proa.Text = gobjEJBDocumento.captpermisofondeo(0).calado_popa
            txtcalado_popa.Text = gobjEJBDocumento.captpermisofondeo(0).calado_proa
            nombreBuque.Text = gobjEJBDocumento.captpermisofondeo(0).nombreBuque
            txtTRN.Text = gobjEJBDocumento.captpermisofondeo(0).toneladas_Netas
            txtobjeto_Fondeo.Text = gobjEJBDocumento.captpermisofondeo(0).objeto_Fondeo
            txtCausaFondeo.Value = gobjEJBDocumento.captpermisofondeo(0).causafondeo

        Catch exc As Exception
            MsgBox(exc.Message)
        End Try


        ' Runs even after a failed load, so locks reflect whatever the controls now hold.
        habilitaCamposPorViaje()

    End Sub

    ''' <summary>
    ''' Copies the controls into the loaded permit record, so captpermisofondeo(0) must already
    ''' exist; otherwise the outer catch returns False. It sends the record with "U", then
    ''' recomputes capture and reloads from the server whether or not the send worked.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements MdlGeneralesEX.MFB.actualizacionDeDocumento

        Dim Actualizado As Boolean = False


        Try


            gobjEJBDocumento.captpermisofondeo(0).nidDocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.captpermisofondeo(0).toneladas_Brutas = txtTRB.Value
            gobjEJBDocumento.captpermisofondeo(0).eta = Format(txtETA.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.captpermisofondeo(0).consignataria = txtconsignataria.Text
            gobjEJBDocumento.captpermisofondeo(0).etf = Format(txtETF.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.captpermisofondeo(0).nombreBuque = nombreBuque.Text
            gobjEJBDocumento.captpermisofondeo(0).FFondeo = Format(txtFFondeo.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.captpermisofondeo(0).bandera = txtBandera.Text


            If txtviaje.Text.Trim.Length > 0 Then
                Dim viaje As WSEDIV2ControlEJB.ClsViajes
                viaje = New ClsViajes
                viaje.vid = txtviaje.Value
                gobjEJBDocumento.captpermisofondeo(0).viaje = viaje

            End If

            gobjEJBDocumento.captpermisofondeo(0).calado_popa = txtcalado_proa.Value
            gobjEJBDocumento.captpermisofondeo(0).calado_proa = txtcalado_popa.Value
            gobjEJBDocumento.captpermisofondeo(0).nombreBuque = nombreBuque.Text
            gobjEJBDocumento.captpermisofondeo(0).toneladas_Netas = txtTRN.Value
            gobjEJBDocumento.captpermisofondeo(0).objeto_Fondeo = txtobjeto_Fondeo.Text

            gobjEJBDocumento.captpermisofondeo(0).causafondeo = txtCausaFondeo.Value

            Dim buque As New WSEDIV2ControlEJB.ClsBuques
            buque.nombre = nombreBuque.Text
            buque.nid = nombreBuque.Value

            gobjEJBDocumento.captpermisofondeo(0).buque = buque

            Dim usuaEmpre As New WSEDIV2ControlEJB.ClsValidaUsuario

            Dim objCifradoDocumentos As New WSEDIV2ControlEJB.ClsCifrado

            ' Inner catches turn service or conversion failures into messages while leaving
            ' Actualizado False, so execution continues to the reload below.
            Try

                usuaEmpre.nidempresa = PAR_ValidaUsuario.nidempresa
                usuaEmpre.nidusuario = PAR_ValidaUsuario.nidusuario


                If Not usuaEmpre Is Nothing Then
                    Try
                        objCifradoDocumentos.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)


                        WS_WSEDIV2ControlEJB.captPermisoFondeoDocumento(gobjEJBDocumento.captpermisofondeo(0), "U", PAR_ClsValidaUsuario, objCifradoDocumentos)

                        Actualizado = True

                    Catch exc As Exception
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbCrLf & _
                          "Código:clDocumento(2)")
                    End Try
                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbCrLf & _
                           "Código:clDocumento(2)")
                End If


            Catch exc As Exception
                MsgBox("Error en conversion de objetos" & vbCrLf & _
                      "Código:clDocumento(2)")
            End Try

            ' The reload replaces the controls with server values, discarding unsent edits when
            ' the update failed.
            habilitarDeshabilitarCaptura()
            obtenerDocumento(CInt(gobjEJBDocumento.nid))

            Return Actualizado
        Catch exc As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Clicking or entering a numeric field selects its whole content so typing replaces the value
    ''' instead of appending.
    ''' </summary>
    Private Sub txtTRB_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTRB.MouseClick
        txtTRB.SelectAll()
    End Sub
    Private Sub txtTRN_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTRN.MouseClick
        txtTRN.SelectAll()
    End Sub
    Private Sub txtcalado_popa_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtcalado_popa.MouseClick
        txtcalado_popa.SelectAll()
    End Sub
    Private Sub txtcalado_proa_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtcalado_proa.MouseClick
        txtcalado_proa.SelectAll()
    End Sub

    Private Sub txtTRB_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTRB.Enter
        txtTRB.SelectAll()
    End Sub
    Private Sub txtTRN_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTRN.Enter
        txtTRN.SelectAll()
    End Sub
    Private Sub txtcalado_popa_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcalado_popa.Enter
        txtcalado_popa.SelectAll()
    End Sub
    Private Sub txtcalado_proa_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcalado_proa.Enter
        txtcalado_proa.SelectAll()
    End Sub

End Class
