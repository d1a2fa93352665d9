Imports System.Reflection
Imports CapitaniaPermisoFondeo
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports Pruebas.FormaPruebas

''' <summary>
''' The permit's jobs from the toolbar and from Init's initial action: save, approve, reject, print,
''' incidents, autoassign.
''' </summary>
Public Class FlujoPruebas

    ''' <summary>
    ''' These are nids of permits in the server's sample data. The tests treat PERMISO_APROBADO as a
    ''' permit with a signature record that API may print and reject. They treat PERMISO_DE_OTRO as
    ''' one taken by another user, so approving it is refused.
    ''' </summary>
    Public Const PERMISO_APROBADO As Integer = 602
    Private Const PERMISO_DE_OTRO As Integer = 603

    Public Shared Function Estado(ByVal entorno As Entorno, ByVal nid As Integer) As enumEstadoDeDocumento
        Return CType(CInt(entorno.Servidor.Documento(CStr(nid)).estado_documento), enumEstadoDeDocumento)
    End Function

    ''' <summary>
    ''' The first save, with every required field empty, must show the fill-all message, flag each
    ''' required control and create nothing. After the fields are filled, a save creates a document,
    ''' and a second save must update that same document instead of adding another.
    ''' </summary>
    <Fact>
    Public Sub GuardarValidaCreaYActualizaElPermiso()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(0, enumAccionesDeDocumento.Nuevo)
                forma.Show()
                Dim documentos As Integer = entorno.Servidor.Documentos.Count
                Barra(forma).tlbarBtnGrabar.PerformClick()
                Assert.Contains("Debe llenar todos los campos ", entorno.Mensajes)
                ' errorProviderForm is a non-public field of DefaultForm, so reflection is the
                ' only way the test can read the per-control errors.
                Dim errores As ErrorProvider = CType(GetType(DefaultForm).GetField("errorProviderForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(forma), ErrorProvider)
                For Each campo As String In {"txtFFondeo", "nombreBuque", "txtcalado_proa", "txtcalado_popa", "txtTRB", "txtTRN", "txtETA", "txtETF", "txtBandera", "txtobjeto_Fondeo"}
                    Assert.Equal("Verifique este campo", errores.GetError(forma.Controls.Find(campo, True)(0)))
                Next
                ' The count taken before the click proves the failed validation sent no document
                ' to the server.
                Assert.Equal(documentos, entorno.Servidor.Documentos.Count)

                ' Every date is derived from this fixed date. ETA is one day before it and ETF two
                ' days after, which gives the expected 2027-01-11 10:00:00 and 2027-01-14 10:00:00
                ' below.
                Dim fondeo As New Date(2027, 1, 12, 10, 0, 0)
                Control(Of UltraCombo)(forma, "nombreBuque").Text = "PACIFIC DAWN"
                Control(Of UltraCombo)(forma, "txtBandera").Text = "PANAMA"
                Control(Of UltraCombo)(forma, "txtCausaFondeo").Value = "2"
                Control(Of UltraNumericEditor)(forma, "txtcalado_proa").Text = "11.5"
                Control(Of UltraNumericEditor)(forma, "txtcalado_popa").Text = "11"
                Control(Of UltraNumericEditor)(forma, "txtTRB").Text = "25000"
                Control(Of UltraNumericEditor)(forma, "txtTRN").Text = "15000"
                Control(Of UltraDateTimeEditor)(forma, "txtETA").Value = fondeo.AddDays(-1)
                Control(Of UltraDateTimeEditor)(forma, "txtETF").Value = fondeo.AddDays(2)
                Control(Of UltraDateTimeEditor)(forma, "txtFFondeo").Value = fondeo
                Control(Of UltraTextEditor)(forma, "txtobjeto_Fondeo").Text = "ESPERA DE MUELLE"
                Barra(forma).tlbarBtnGrabar.PerformClick()

                Assert.Contains("Documento creado con éxito, No olvide Firmar", entorno.Mensajes)
                ' The newest entry in the server's list is taken as the document this save
                ' created.
                Dim creado As WSEDIV2ControlEJB.ClsDocumento = entorno.Servidor.Documentos.Last()
                Dim permiso As WSEDIV2ControlEJB.ClsCaptPermisoFondeo = creado.captpermisofondeo(0)
                ' The value typed into txtcalado_proa is expected in calado_popa and the popa
                ' value in calado_proa, the same crossing the display test checks. consignataria
                ' is expected to come from the signed-in company's name, not from any field typed
                ' here.
                Assert.Equal({"PACIFIC DAWN", "PANAMA", "2", "11.5", "11", "25000", "15000", "ESPERA DE MUELLE", "NAVIERA DEL GOLFO", "102"}, _
                             {permiso.nombreBuque, permiso.bandera, permiso.causafondeo, permiso.calado_popa, permiso.calado_proa, _
                              permiso.toneladas_Brutas, permiso.toneladas_Netas, permiso.objeto_Fondeo, permiso.consignataria, permiso.buque.nid})
                Assert.Equal({"2027-01-11 10:00:00", "2027-01-14 10:00:00", "2027-01-12 10:00:00"}, {permiso.eta, permiso.etf, permiso.FFondeo})
                Assert.Equal("Nuevo", Texto(forma, "txtEstado"))
                ' Once created, the document has a PF- code, and the form swaps its placeholder
                ' code for it.
                Assert.StartsWith("PF-", creado.codigo_de_documento)
                Assert.Equal(creado.codigo_de_documento, Texto(forma, "txtCodigo"))

                Control(Of UltraTextEditor)(forma, "txtobjeto_Fondeo").Text = "REPARACION MENOR"
                Barra(forma).tlbarBtnGrabar.PerformClick()
                Assert.Contains("Documento actualizado, No olvide Firmar", entorno.Mensajes)
                ' Reading by the created nid ties the update to the same document, and the count
                ' check that follows shows no second document was made.
                Assert.Equal("REPARACION MENOR", entorno.Servidor.Documento(creado.nid).captpermisofondeo(0).objeto_Fondeo)
                Assert.Equal(documentos + 1, entorno.Servidor.Documentos.Count)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' First, approving PERMISO_NUEVO must store Aprobado, add a signature record with a hash and
    ''' lock the captures. Then approving PERMISO_DE_OTRO must stop at the operated-by-another-user
    ''' message and leave the stored state Nuevo.
    ''' </summary>
    <Fact>
    Public Sub AprobarFirmaYEnviaSoloSiNadieMasLoOpera()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_NUEVO, enumAccionesDeDocumento.Sin_Accion)
                forma.Show()
                Barra(forma).tlbarBtnAprobar.PerformClick()
                Assert.Equal(enumEstadoDeDocumento.Aprobado, Estado(entorno, PERMISO_NUEVO))
                Assert.NotEmpty(entorno.Servidor.Documento(CStr(PERMISO_NUEVO)).relacionFirmaExpediente.Last().hash)
                Assert.Equal("Aprobado", Texto(forma, "txtEstado"))
                Assert.False(forma.Controls.Find("nombreBuque", True)(0).Enabled)
            End Using
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_DE_OTRO, enumAccionesDeDocumento.Sin_Accion)
                forma.Show()
                Barra(forma).tlbarBtnAprobar.PerformClick()
                Assert.Contains("El documento esta siendo operado por otro usuario", entorno.Mensajes)
                Assert.Equal(enumEstadoDeDocumento.Nuevo, Estado(entorno, PERMISO_DE_OTRO))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The session belongs to the EMPRESA_API company, and the reject button is clicked on the
    ''' approved permit. The stored state and the form's state text must both become Rechazado.
    ''' </summary>
    <Fact>
    Public Sub RechazarPorApiDejaElPermisoRechazado()
        Using entorno As New Entorno(EMPRESA_API, "API", "8", "Ana Ruiz")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_APROBADO, enumAccionesDeDocumento.Sin_Accion)
                forma.Show()
                Barra(forma).tlbarBtnRechazar.PerformClick()
                Assert.Equal(enumEstadoDeDocumento.Rechazado, Estado(entorno, PERMISO_APROBADO))
                Assert.Equal("Rechazado", Texto(forma, "txtEstado"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Signed in as API, printing the approved permit must fill the report with the stored values.
    ''' Signed in as company 20, the print button must be disabled.
    ''' </summary>
    <Fact>
    Public Sub ImprimirPorApiLlenaElReporteDelPermisoAprobado()
        Using entorno As New Entorno(EMPRESA_API, "API", "8", "Ana Ruiz")
            Dim documento As WSEDIV2ControlEJB.ClsDocumento = entorno.Servidor.Documento(CStr(PERMISO_APROBADO))
            Dim permiso As WSEDIV2ControlEJB.ClsCaptPermisoFondeo = documento.captpermisofondeo(0)
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_APROBADO, enumAccionesDeDocumento.Sin_Accion)
                forma.Show()
                Assert.True(Barra(forma).tlbarBtnImpresion.Enabled)
                Barra(forma).tlbarBtnImpresion.PerformClick()
                ' Single fails the test if the print window did not open or opened more than once.
                Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
                Dim parametros As IReadOnlyDictionary(Of String, Object) = CType(impresion.CrystalReportViewer1.ReportSource, CrFondeo).ParameterValues
                Assert.Equal(permiso.bandera, parametros("bandera"))
                Assert.Equal(CDbl(permiso.toneladas_Brutas), parametros("trb"))
                ' The stored calado_popa is expected in the caladoproa parameter. objeto_fondeo
                ' and the requester's name are expected in upper case.
                Assert.Equal(CDbl(permiso.calado_popa), parametros("caladoproa"))
                Assert.Equal(permiso.objeto_Fondeo.ToUpper, parametros("objeto_fondeo"))
                Assert.Equal(documento.codigo_de_documento, parametros("codigodocumento"))
                Assert.Equal(permiso.nombreBuque, parametros("nombrebuque"))
                Assert.Equal((documento.usuario_Solicitante.nombre & " " & documento.usuario_Solicitante.apellido_Paterno & " " & _
                              documento.usuario_Solicitante.apellido_Materno).ToUpper, parametros("usuariosolicitante"))
                Assert.Equal("API", parametros("empresasolicitante"))
                Assert.Equal(documento.relacionFirmaExpediente.Last().hash, parametros("ExpedienteFirma"))
                Assert.Equal(CDate(permiso.FFondeo), parametros("fechafondeo"))
                ' The cause is expected as catalog text, not as the stored cause code.
                Assert.Equal("ESPERA DE ATRAQUE", parametros("causaFondeo"))
                impresion.Close()
            End Using
        End Using
        ' A second environment starts a new server from the same data file, after the first one
        ' was disposed, which closed its windows and stopped its server.
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_APROBADO, enumAccionesDeDocumento.Sin_Accion)
                ' The form is never shown here; the button's state is read as soon as the form is
                ' opened.
                Assert.False(Barra(forma).tlbarBtnImpresion.Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub IncidenciasMuestraLasDelPermiso()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            ' The initial action runs inside AbrirDocumento. The Entorno watcher closes the
            ' message box it opens and records the text, so the text is in Mensajes by the time
            ' the call returns.
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_APROBADO, enumAccionesDeDocumento.Incidencias)
                Assert.Contains(entorno.Mensajes, Function(mensaje) mensaje.Contains("Falta documento de arribo"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AutoasignarPasaElPermisoAlUsuario()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            ' With Autoasignar as the initial action, opening the form is enough to move the
            ' permit to user 7 on the server.
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_DE_OTRO, enumAccionesDeDocumento.Autoasignar)
                Assert.Equal("7", entorno.Servidor.Documento(CStr(PERMISO_DE_OTRO)).nidAutoasignadoActual)
            End Using
        End Using
    End Sub

End Class
