Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

'
'Data types of the WSEDIV2ControlEJB web service, in the style of the generated web reference: only the
'members that the plug-in and MdlGeneralesEX read or write.
'
Namespace WSEDIV2ControlEJB
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumento
        
        ''' <summary>
        ''' Each field backs the property with the same name minus the Field suffix.
        ''' firmarDocumentoDigitalmente runs the whole object through XmlSerializer and hashes the
        ''' UTF-8 text. Renaming, adding or retyping a public property here therefore changes the
        ''' hash of an otherwise unchanged document.
        ''' </summary>
        Private asuntoField As String
        Private codigo_de_documentoField As String
        Private descripcionField As String
        Private descripcion_estado_documentoField As String
        ''' <summary>
        ''' This array stays Nothing until a caller or the service's reply fills it. Code that reads
        ''' its items must check for Nothing first, as firmaReportes does for
        ''' relacionFirmaExpediente.
        ''' </summary>
        Private documentoAduanaMultipleField As ClsAduanaMultiple()
        Private estado_documentoField As String
        Private fechacreacionField As String
        ''' <summary>
        ''' Identifiers such as nid, nidempresa and nidestado_documento travel as strings, so
        ''' callers convert them. validaAutoAsignacion applies CInt to nid, which throws when the
        ''' text is not a whole number.
        ''' </summary>
        Private nidField As String
        ''' <summary>
        ''' habilitaBotonesPorEstado opens Grabar, Aprobar and Autoasignar only when this equals the
        ''' signed-in user's company and the role check passes. For example, a document of company
        ''' 20 viewed by a user of company 30 gets none of them.
        ''' </summary>
        Private nidempresaField As String
        ''' <summary>
        ''' RechazarDocumento writes CStr of enumEstadoDeDocumento.Rechazado here, which is the
        ''' state's number as text. It does so only after RechazaDocumento returns True; on False or
        ''' an exception the field keeps its old value.
        ''' </summary>
        Private nidestado_documentoField As String
        Private nidusuarioField As String
        Private relacion_ArchivosField As ClsArchivos()
        Private tipodocumentoField As String
        Private usuario_SolicitanteField As ClsUsuario
        Private captpermisofondeoField As ClsCaptPermisoFondeo()
        ''' <summary>
        ''' Autoasignar copies this value and nid back from the service's reply.
        ''' validaAutoAsignacion does not use this copy but queries the service again. There, an
        ''' empty holder or one equal to the signed-in nidusuario means free, and VB's = treats
        ''' Nothing as "", so Nothing is free too.
        ''' </summary>
        Private nidAutoasignadoActualField As String
        ''' <summary>
        ''' obtenerCodigoDeDocumento writes this field before calling ObtieneCodigoDocumento with
        ''' the same company. If that call throws, this field already holds the new company while
        ''' codigo_de_documento keeps its previous value.
        ''' </summary>
        Private nidEmpresa_FlujoField As String
        Private relacionIncidenciasField As ClsIncidencia()
        ''' <summary>
        ''' firmaReportes reads only the hash of the last element. Nothing or an empty array gives
        ''' "", and with three signatures it returns the hash at index 2. The order of the array as
        ''' received decides which signature the report shows.
        ''' </summary>
        Private relacionFirmaExpedienteField As ClsFirmaExpediente()

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property asunto() As String
            Get
                ' The accessors pass values through with no trimming or checks, so "" and Nothing
                ' stay different. With IsNullable true, the serializer writes Nothing as an
                ' element marked xsi:nil instead of leaving the element out.
                Return Me.asuntoField
            End Get
            Set
                Me.asuntoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo_de_documento() As String
            Get
                ' This holds what ObtieneCodigoDocumento last returned. That request sends the
                ' document type as CStr(CInt(gTipoDocumento)), its number as text, not its name.
                Return Me.codigo_de_documentoField
            End Get
            Set
                Me.codigo_de_documentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_estado_documento() As String
            Get
                ' This text sits beside nidestado_documento, and RechazarDocumento updates only
                ' the numeric field. After a rejection this description can still name the earlier
                ' state.
                Return Me.descripcion_estado_documentoField
            End Get
            Set
                Me.descripcion_estado_documentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("documentoAduanaMultiple", IsNullable:=true)>  _
        Public Property documentoAduanaMultiple() As ClsAduanaMultiple()
            Get
                ' The name in the attribute makes each array item its own documentoAduanaMultiple
                ' element, with no element wrapping the list. The other arrays in these types are
                ' declared the same way.
                Return Me.documentoAduanaMultipleField
            End Get
            Set
                Me.documentoAduanaMultipleField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado_documento() As String
            Get
                ' Nothing in this type keeps estado_documento and nidestado_documento in step.
                ' They are separate strings, and RechazarDocumento changes only
                ' nidestado_documento.
                Return Me.estado_documentoField
            End Get
            Set
                Me.estado_documentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechacreacion() As String
            Get
                ' The creation date is kept as text and nothing here parses it. Comparing or
                ' sorting two values compares characters, not dates.
                Return Me.fechacreacionField
            End Get
            Set
                Me.fechacreacionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                ' cifradoDelDocumento substitutes "" for Nothing before encrypting.
                ' validaAutoAsignacion instead passes this value unchanged to Encriptado and to
                ' CInt, so that path needs a nid holding a whole number.
                Return Me.nidField
            End Get
            Set
                ' Autoasignar overwrites this with the nid in the service's reply. A document
                ' created there thus has its nid here before later calls such as FirmaDocumento
                ' and ControlDeFlujos send it.
                Me.nidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidestado_documento() As String
            Get
                Return Me.nidestado_documentoField
            End Get
            Set
                Me.nidestado_documentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("relacion_Archivos", IsNullable:=true)>  _
        Public Property relacion_Archivos() As ClsArchivos()
            Get
                Return Me.relacion_ArchivosField
            End Get
            Set
                Me.relacion_ArchivosField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipodocumento() As String
            Get
                ' This is a String here, while ClsDocumentoConsultaFiltro.tipoDocumento is an
                ' Integer. Nothing in these types converts between the two.
                Return Me.tipodocumentoField
            End Get
            Set
                Me.tipodocumentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario_Solicitante() As ClsUsuario
            Get
                ' This is a nested ClsUsuario. When Nothing, it serializes as a nil element. When
                ' set, its four strings are written inside it and so also feed the signature hash.
                Return Me.usuario_SolicitanteField
            End Get
            Set
                Me.usuario_SolicitanteField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("captpermisofondeo", IsNullable:=true)>  _
        Public Property captpermisofondeo() As ClsCaptPermisoFondeo()
            Get
                ' Each item becomes a captpermisofondeo element of its own. Nothing here creates
                ' the array, so code reading the permit data must cope with Nothing and with zero
                ' items.
                Return Me.captpermisofondeoField
            End Get
            Set
                Me.captpermisofondeoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidAutoasignadoActual() As String
            Get
                Return Me.nidAutoasignadoActualField
            End Get
            Set
                Me.nidAutoasignadoActualField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidEmpresa_Flujo() As String
            Get
                Return Me.nidEmpresa_FlujoField
            End Get
            Set
                Me.nidEmpresa_FlujoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("relacionIncidencias", IsNullable:=true)>  _
        Public Property relacionIncidencias() As ClsIncidencia()
            Get
                ' Incidents travel inside the document, so they are part of the XML that
                ' firmarDocumentoDigitalmente hashes. An incident added after one signature makes
                ' the next signature's hash differ.
                Return Me.relacionIncidenciasField
            End Get
            Set
                Me.relacionIncidenciasField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("relacionFirmaExpediente", IsNullable:=true)>  _
        Public Property relacionFirmaExpediente() As ClsFirmaExpediente()
            Get
                ' Signatures already stored are part of the serialized document when a new one is
                ' made. Each new hash therefore also covers the signatures before it.
                Return Me.relacionFirmaExpedienteField
            End Get
            Set
                Me.relacionFirmaExpedienteField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsArchivos
        
        ''' <summary>
        ''' Only nid is modelled for files. Each item of relacion_Archivos is written as its own
        ''' element with a nid element inside, marked nil when the value is Nothing.
        ''' </summary>
        Private nidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultiple
        
        ''' <summary>
        ''' finicioOperacion is text, and these accessors neither parse nor check its format.
        ''' </summary>
        Private finicioOperacionField As String
        ''' <summary>
        ''' This list is nested: each ClsAduanaMultiple carries its own aduanaMultipleEmpresas
        ''' elements, and each of those holds only a nid.
        ''' </summary>
        Private aduanaMultipleEmpresasField As ClsAduanaMultipleEmpresas()

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property finicioOperacion() As String
            Get
                Return Me.finicioOperacionField
            End Get
            Set
                Me.finicioOperacionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleEmpresas", IsNullable:=true)>  _
        Public Property aduanaMultipleEmpresas() As ClsAduanaMultipleEmpresas()
            Get
                Return Me.aduanaMultipleEmpresasField
            End Get
            Set
                Me.aduanaMultipleEmpresasField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleEmpresas
        
        ''' <summary>
        ''' nid is the only member here. An item whose nid is Nothing still serializes as an element
        ''' containing a nil nid.
        ''' </summary>
        Private nidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCaptPermisoFondeo
        
        ''' <summary>
        ''' nidDocumento lives on each capture row, apart from ClsDocumento.nid. Autoasignar updates
        ''' only the document's nid, so these rows keep whatever value they had.
        ''' </summary>
        Private nidDocumentoField As String
        ''' <summary>
        ''' Tonnages and drafts are strings that the accessors neither parse nor range-check. "12,5"
        ''' and "12.5" both pass through unchanged, so any numeric validation belongs to the caller.
        ''' </summary>
        Private toneladas_BrutasField As String
        Private toneladas_NetasField As String
        Private calado_popaField As String
        Private calado_proaField As String
        ''' <summary>
        ''' eta, etf and FFondeo are plain text as well, and no date conversion happens in these
        ''' accessors.
        ''' </summary>
        Private etaField As String
        Private etfField As String
        Private FFondeoField As String
        Private consignatariaField As String
        ''' <summary>
        ''' nombreBuque is separate from buque.nombre, and no code here copies one into the other,
        ''' so the two can differ.
        ''' </summary>
        Private nombreBuqueField As String
        Private banderaField As String
        Private objeto_FondeoField As String
        Private causafondeoField As String
        ''' <summary>
        ''' viaje and buque are nested objects, and Nothing serializes as a nil element. Callers
        ''' must check for Nothing before reading vid, nid or nombre through them.
        ''' </summary>
        Private viajeField As ClsViajes
        Private buqueField As ClsBuques

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidDocumento() As String
            Get
                Return Me.nidDocumentoField
            End Get
            Set
                Me.nidDocumentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas_Brutas() As String
            Get
                Return Me.toneladas_BrutasField
            End Get
            Set
                Me.toneladas_BrutasField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas_Netas() As String
            Get
                Return Me.toneladas_NetasField
            End Get
            Set
                Me.toneladas_NetasField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado_popa() As String
            Get
                Return Me.calado_popaField
            End Get
            Set
                Me.calado_popaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado_proa() As String
            Get
                Return Me.calado_proaField
            End Get
            Set
                Me.calado_proaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eta() As String
            Get
                Return Me.etaField
            End Get
            Set
                Me.etaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etf() As String
            Get
                Return Me.etfField
            End Get
            Set
                Me.etfField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FFondeo() As String
            Get
                Return Me.FFondeoField
            End Get
            Set
                Me.FFondeoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property consignataria() As String
            Get
                Return Me.consignatariaField
            End Get
            Set
                Me.consignatariaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreBuque() As String
            Get
                Return Me.nombreBuqueField
            End Get
            Set
                Me.nombreBuqueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bandera() As String
            Get
                Return Me.banderaField
            End Get
            Set
                Me.banderaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objeto_Fondeo() As String
            Get
                Return Me.objeto_FondeoField
            End Get
            Set
                Me.objeto_FondeoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property causafondeo() As String
            Get
                Return Me.causafondeoField
            End Get
            Set
                Me.causafondeoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property viaje() As ClsViajes
            Get
                Return Me.viajeField
            End Get
            Set
                Me.viajeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As ClsBuques
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsViajes
        
        ''' <summary>
        ''' vid is the only member, so a viaje element carries just that one value.
        ''' </summary>
        Private vidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsBuques
        
        ''' <summary>
        ''' nid and nombre are both text here. The same class serves as buque inside
        ''' ClsCaptPermisoFondeo.
        ''' </summary>
        Private nidField As String
        Private nombreField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                ' Setting nombre here does not change ClsCaptPermisoFondeo.nombreBuque, which is
                ' stored on its own.
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCifrado
        
        ''' <summary>
        ''' PCifrado holds the output of Encriptado over the document's nid with a key from
        ''' PAR_ControlMensajes. The shown callers build a fresh ClsCifrado for each call, so the
        ''' value reflects the nid at that moment.
        ''' </summary>
        Private PCifradoField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PCifrado() As String
            Get
                Return Me.PCifradoField
            End Get
            Set
                Me.PCifradoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsValidaUsuario
        
        ''' <summary>
        ''' Mod_valmelix holds two instances of this class. PAR_ValidaUsuario is filled fully by
        ''' IniciarSesion. PAR_ClsValidaUsuario, like the object credenciales builds, carries only
        ''' nidempresa and nidusuario, leaving the other three members Nothing.
        ''' </summary>
        Private nidempresaField As String
        ''' <summary>
        ''' credenciales returns PAR_ClsValidaUsuario only when both of its arguments are "". With
        ''' nidempresa "5" and nidusuario "", it builds a new object whose nidusuario is "".
        ''' </summary>
        Private nidusuarioField As String
        ''' <summary>
        ''' firmarDocumentoDigitalmente copies NUsuario from PAR_ValidaUsuario into
        ''' ClsFirmaExpediente.nombre_usuario.
        ''' </summary>
        Private NUsuarioField As String
        Private NEmpresaField As String
        ''' <summary>
        ''' IniciarSesion stores a one-element array here, holding the role chosen from the company.
        ''' </summary>
        Private DUsuarioRolField As ClsUsuarioRol()

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NUsuario() As String
            Get
                Return Me.NUsuarioField
            End Get
            Set
                Me.NUsuarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NEmpresa() As String
            Get
                Return Me.NEmpresaField
            End Get
            Set
                Me.NEmpresaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DUsuarioRol", IsNullable:=true)>  _
        Public Property DUsuarioRol() As ClsUsuarioRol()
            Get
                Return Me.DUsuarioRolField
            End Get
            Set
                Me.DUsuarioRolField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsUsuarioRol
        
        ''' <summary>
        ''' IniciarSesion sets nidusuarios to the user's nidusuario and nidpermisos to
        ''' CStr(CInt(rol)), the role's number as text. Renumbering enumRolesUsuario therefore
        ''' changes what is stored.
        ''' </summary>
        Private nidusuariosField As String
        Private nidpermisosField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuarios() As String
            Get
                Return Me.nidusuariosField
            End Get
            Set
                Me.nidusuariosField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpermisos() As String
            Get
                Return Me.nidpermisosField
            End Get
            Set
                Me.nidpermisosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsUsuario
        
        ''' <summary>
        ''' The name parts are kept apart, and nothing here joins them into one name.
        ''' </summary>
        Private nidField As String
        Private nombreField As String
        Private apellido_PaternoField As String
        Private apellido_MaternoField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellido_Paterno() As String
            Get
                Return Me.apellido_PaternoField
            End Get
            Set
                Me.apellido_PaternoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellido_Materno() As String
            Get
                Return Me.apellido_MaternoField
            End Get
            Set
                Me.apellido_MaternoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsIncidencia
        
        ''' <summary>
        ''' niddocumento links an incident to a document through the nid as text. fechaemision is
        ''' text too and is not parsed here.
        ''' </summary>
        Private nidField As String
        Private niddocumentoField As String
        Private descripcionField As String
        Private fechaemisionField As String
        Private nombre_usuarioField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaemision() As String
            Get
                Return Me.fechaemisionField
            End Get
            Set
                Me.fechaemisionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_usuario() As String
            Get
                ' This is a plain name string, and nothing in this type ties it to a ClsUsuario.
                Return Me.nombre_usuarioField
            End Get
            Set
                Me.nombre_usuarioField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFirmaExpediente
        
        ''' <summary>
        ''' firmarDocumentoDigitalmente fills niddocumento, nidusuario, nombre_usuario and hash, so
        ''' nid and fcreacion stay Nothing in the request it sends.
        ''' </summary>
        Private nidField As String
        Private niddocumentoField As String
        Private nidusuarioField As String
        Private nombre_usuarioField As String
        ''' <summary>
        ''' hash holds the Base64 of a SHA-256 digest. The 32 bytes form eleven groups of three,
        ''' giving 44 characters that end in a single "=".
        ''' </summary>
        Private hashField As String
        Private fcreacionField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_usuario() As String
            Get
                Return Me.nombre_usuarioField
            End Get
            Set
                Me.nombre_usuarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hash() As String
            Get
                ' firmaReportes returns this value from the array's last element, and "" when
                ' there are no signatures.
                Return Me.hashField
            End Get
            Set
                Me.hashField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fcreacion() As String
            Get
                Return Me.fcreacionField
            End Get
            Set
                Me.fcreacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumentoConsulta
        
        ''' <summary>
        ''' This is a flat row of strings. Here buque is text, unlike the ClsBuques object in
        ''' ClsCaptPermisoFondeo.
        ''' </summary>
        Private nidField As String
        Private vidField As String
        Private buqueField As String
        Private nombre_BuqueField As String
        Private etaField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Buque() As String
            Get
                Return Me.nombre_BuqueField
            End Get
            Set
                Me.nombre_BuqueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eta() As String
            Get
                Return Me.etaField
            End Get
            Set
                Me.etaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumentoConsultaFiltro
        
        ''' <summary>
        ''' tipoDocumento, filtroAvanzado and estado are Integers without IsNullable. The serializer
        ''' writes them in every request, as 0 when unset, so 0 and unset look the same in the XML.
        ''' </summary>
        Private tipoDocumentoField As Integer
        ''' <summary>
        ''' creacionInicio/creacionFin, etaInicio/etaFin and the folio pairs are range bounds kept
        ''' as text. Nothing here checks that a start comes before its end.
        ''' </summary>
        Private creacionInicioField As String
        Private creacionFinField As String
        Private filtroAvanzadoField As Integer
        Private eventoField As String
        Private administradorField As String
        Private buqueField As String
        Private codigoField As String
        Private empresaEmisoraField As String
        Private empresaConsultaField As String
        Private contendores_solicitudField As String
        Private estadoField As Integer
        Private etaFinField As String
        Private etaInicioField As String
        Private folioEntradaFinField As String
        Private folioEntradaInicioField As String
        Private foliosDeposito_solicitudField As String
        Private nombreBuqueField As String
        Private rfcCliente_solicitudField As String
        Private tipomovimientoField As String
        Private viajeField As String

        '''<remarks/>
        Public Property tipoDocumento() As Integer
            Get
                ' With no XmlElement attribute, the element takes the property's name. As a value
                ' type it can never be nil.
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property creacionInicio() As String
            Get
                Return Me.creacionInicioField
            End Get
            Set
                Me.creacionInicioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property creacionFin() As String
            Get
                Return Me.creacionFinField
            End Get
            Set
                Me.creacionFinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property filtroAvanzado() As Integer
            Get
                Return Me.filtroAvanzadoField
            End Get
            Set
                Me.filtroAvanzadoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property evento() As String
            Get
                Return Me.eventoField
            End Get
            Set
                Me.eventoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property administrador() As String
            Get
                Return Me.administradorField
            End Get
            Set
                Me.administradorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaEmisora() As String
            Get
                Return Me.empresaEmisoraField
            End Get
            Set
                Me.empresaEmisoraField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaConsulta() As String
            Get
                Return Me.empresaConsultaField
            End Get
            Set
                Me.empresaConsultaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contendores_solicitud() As String
            Get
                Return Me.contendores_solicitudField
            End Get
            Set
                Me.contendores_solicitudField = value
            End Set
        End Property

        '''<remarks/>
        Public Property estado() As Integer
            Get
                ' estado is an Integer, while ClsDocumento keeps its state fields as strings.
                ' Nothing in these types converts between them.
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etaFin() As String
            Get
                Return Me.etaFinField
            End Get
            Set
                Me.etaFinField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etaInicio() As String
            Get
                Return Me.etaInicioField
            End Get
            Set
                Me.etaInicioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folioEntradaFin() As String
            Get
                Return Me.folioEntradaFinField
            End Get
            Set
                Me.folioEntradaFinField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folioEntradaInicio() As String
            Get
                Return Me.folioEntradaInicioField
            End Get
            Set
                Me.folioEntradaInicioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foliosDeposito_solicitud() As String
            Get
                Return Me.foliosDeposito_solicitudField
            End Get
            Set
                Me.foliosDeposito_solicitudField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreBuque() As String
            Get
                Return Me.nombreBuqueField
            End Get
            Set
                Me.nombreBuqueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfcCliente_solicitud() As String
            Get
                Return Me.rfcCliente_solicitudField
            End Get
            Set
                Me.rfcCliente_solicitudField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomovimiento() As String
            Get
                Return Me.tipomovimientoField
            End Get
            Set
                Me.tipomovimientoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property viaje() As String
            Get
                ' viaje here is plain text, not the ClsViajes object that ClsCaptPermisoFondeo
                ' uses.
                Return Me.viajeField
            End Get
            Set
                Me.viajeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAvisoArribo
        
        ''' <summary>
        ''' niddocumento, nidviaje and nidbuque are bare strings. No member here refers to a
        ''' ClsDocumento, ClsViajes or ClsBuques object.
        ''' </summary>
        Private niddocumentoField As String
        Private nidviajeField As String
        Private nidbuqueField As String
        Private banderaField As String
        ''' <summary>
        ''' calado, trb and trn are strings that these accessors neither parse nor range-check.
        ''' </summary>
        Private caladoField As String
        Private trbField As String
        Private trnField As String
        ''' <summary>
        ''' fechaEta and fechaEtf are text, and a Nothing value serializes as a nil element instead
        ''' of being left out.
        ''' </summary>
        Private fechaEtaField As String
        Private fechaEtfField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bandera() As String
            Get
                Return Me.banderaField
            End Get
            Set
                Me.banderaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trb() As String
            Get
                Return Me.trbField
            End Get
            Set
                Me.trbField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaEta() As String
            Get
                Return Me.fechaEtaField
            End Get
            Set
                Me.fechaEtaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaEtf() As String
            Get
                ' DebuggerStepThrough on each class here makes the debugger step over these
                ' accessors, so set breakpoints in the callers instead.
                Return Me.fechaEtfField
            End Get
            Set
                Me.fechaEtfField = value
            End Set
        End Property
    End Class
    
End Namespace
