Imports System.Web.Services.Protocols
Imports CapitaniaPermisoFondeo
Imports MdlGeneralesEX
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The Capitania web reference against the EDI server stand-in.
''' </summary>
Public Class CapitaniaPruebas

    ''' <summary>
    ''' Drives the Capitania web reference without the form. It asks the control service for a new
    ''' document and uses that nid throughout: it inserts the permit with action "I", reads it back,
    ''' updates it with "U", then reads it again through the documents query. Last, it checks that
    ''' an unknown nid and an unknown action both come back as SOAP faults.
    ''' </summary>
    <Fact>
    Public Sub PermisoSeInsertaConsultaYActualizaConLaReferenciaCapitania()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            ' Each Encriptado call below pairs one of these keys with the value it protects, so
            ' the server can read the value back with the same key.
            Dim claves As clControlMensajes = Mod_valmelix.PAR_ControlMensajes
            Dim documento As ClsDocumento = Mod_valmelix.WS_WSEDIV2ControlEJB.AutoasignarDocumento( _
                New ClsDocumento With {.tipodocumento = "17", .nidempresa = "20", .nidusuario = "7"}, Mod_valmelix.PAR_ClsValidaUsuario, _
                New ClsCifrado With {.PCifrado = mdlGenerales.Encriptado(claves.CifradoDocumento, "")})

            Dim capitania As New WebReference.EdiSessionEjbCapitaniaWebServiceService With {.Url = entorno.Url("EdiSessionEjbCapitania")}
            Dim usuario As New WebReference.ClsValidaUsuario With {.nidempresa = "20", .nidusuario = "7"}
            ' The permit calls carry the nid encrypted with the document key; the documents query
            ' further down uses the planning key instead.
            Dim cifrado As New WebReference.ClsCifrado With {.PCifrado = mdlGenerales.Encriptado(claves.CifradoDocumento, documento.nid)}
            Dim permiso As New WebReference.ClsCapPermisoFondeo With {.nidDocumento = documento.nid, .nombreBuque = "PACIFIC DAWN", .bandera = "PANAMA", .calado_popa = "11.2"}
            capitania.PermisoFondeoDocumento(permiso, "I", usuario, cifrado)
            Assert.Equal("PACIFIC DAWN", capitania.consultaPermisoFondeo(New WebReference.Documento With {.nid = CLng(documento.nid)})(0).nombreBuque)

            ' Only calado_popa changes, so the read-back checks both the new value and that
            ' bandera keeps what was inserted.
            permiso.calado_popa = "10.8"
            capitania.PermisoFondeoDocumento(permiso, "U", usuario, cifrado)
            Dim consultado As WebReference.ClsDocumento = capitania.ConsultaDocumentosCapitania(CLng(documento.nid), usuario, _
                New WebReference.ClsCifrado With {.PCifrado = mdlGenerales.Encriptado(claves.CifradoDocumentoPlaneacion, documento.nid)})
            Assert.Equal("10.8", consultado.capPermisoFondeoDocumento(0).calado_popa)
            Assert.Equal("PANAMA", consultado.capPermisoFondeoDocumento(0).bandera)

            ' The lambdas let ThrowsAny catch the SoapException the client raises when the server
            ' answers with a fault.
            Assert.ThrowsAny(Of SoapException)(Function() capitania.consultaPermisoFondeo(New WebReference.Documento With {.nid = 999999}))
            Assert.ThrowsAny(Of SoapException)(Function() capitania.PermisoFondeoDocumento(permiso, "X", usuario, cifrado))
        End Using
    End Sub

End Class
