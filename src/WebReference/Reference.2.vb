Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolInfraestructuraEdiV2
        
        ''' <summary>
        ''' Every member except vid, nid, niddocumento and empresanaviera is a String, including
        ''' those that look like quantities, amounts or times. Nothing in this class checks or
        ''' converts them. The text the caller sets is sent exactly as given, and its formatting is
        ''' left to the caller.
        ''' </summary>
        Private unidimpoField As String
        
        Private etaField As String
        
        Private etfField As String
        
        Private expocargaField As String
        
        Private pdiaField As String
        
        Private estadiaField As String
        
        Private monedaField As String
        
        Private esloraField As String
        
        Private muelleField As String
        
        Private expoField As String
        
        Private embarqueField As String
        
        Private panioField As String
        
        Private atraqnoespField As String
        
        Private turisticoField As String
        
        Private tonexpoField As String
        
        Private puertofijoField As String
        
        Private buqueField As String
        
        Private impocargaField As String
        
        ''' <summary>
        ''' vid is Nullable(Of Long). With IsNullable:=True, a value without HasValue is written as
        ''' an empty element marked xsi:nil="true", not left out. A nil element read back gives a
        ''' value whose HasValue is False. Reading .Value without checking HasValue throws
        ''' InvalidOperationException.
        ''' </summary>
        Private vidField As System.Nullable(Of Long)
        
        Private nomnavieraField As String
        
        Private muellajeField As String
        
        Private unidexpoField As String
        
        Private trbField As String
        
        Private pasajerosField As String
        
        Private puertovariableField As String
        
        Private domicilionavieraField As String
        
        Private cuotadiariaField As String
        
        ''' <summary>
        ''' Here nid is a Nullable(Of Long), while ClsCapPermisoFondeo and ClsDocumento carry their
        ''' nid as String. Copying an id between them needs an explicit conversion. An empty or
        ''' non-numeric string has no Long form, and a number beyond Long's range overflows.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private impoField As String
        
        ''' <summary>
        ''' niddocumento and empresanaviera are nested objects of types Documento and Empresas,
        ''' serialized as child elements. Left as Nothing, each is still sent, as a nil element.
        ''' </summary>
        Private niddocumentoField As Documento
        
        Private productividadField As String
        
        Private empresanavieraField As Empresas
        
        Private banderaField As String
        
        Private hetaField As String
        
        Private representanteField As String
        
        Private personalidadField As String
        
        Private hetfField As String
        
        Private pmesField As String
        
        Private atraqespField As String
        
        Private responsablenavieraField As String
        
        Private tonimpoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidimpo() As String
            Get
                ' Each accessor in these types only stores or returns its backing field. There is
                ' no validation, trimming, defaulting or change notification. Nothing and an empty
                ' string therefore stay distinct: Nothing is written as a nil element and "" as an
                ' empty element.
                Return Me.unidimpoField
            End Get
            Set
                Me.unidimpoField = value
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
        Public Property expocarga() As String
            Get
                Return Me.expocargaField
            End Get
            Set
                Me.expocargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pdia() As String
            Get
                Return Me.pdiaField
            End Get
            Set
                Me.pdiaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadia() As String
            Get
                Return Me.estadiaField
            End Get
            Set
                Me.estadiaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moneda() As String
            Get
                Return Me.monedaField
            End Get
            Set
                Me.monedaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property expo() As String
            Get
                Return Me.expoField
            End Get
            Set
                Me.expoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embarque() As String
            Get
                Return Me.embarqueField
            End Get
            Set
                Me.embarqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property panio() As String
            Get
                Return Me.panioField
            End Get
            Set
                Me.panioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property atraqnoesp() As String
            Get
                Return Me.atraqnoespField
            End Get
            Set
                Me.atraqnoespField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property turistico() As String
            Get
                Return Me.turisticoField
            End Get
            Set
                Me.turisticoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonexpo() As String
            Get
                Return Me.tonexpoField
            End Get
            Set
                Me.tonexpoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puertofijo() As String
            Get
                Return Me.puertofijoField
            End Get
            Set
                Me.puertofijoField = value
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
        Public Property impocarga() As String
            Get
                Return Me.impocargaField
            End Get
            Set
                Me.impocargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomnaviera() As String
            Get
                Return Me.nomnavieraField
            End Get
            Set
                Me.nomnavieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muellaje() As String
            Get
                Return Me.muellajeField
            End Get
            Set
                Me.muellajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidexpo() As String
            Get
                Return Me.unidexpoField
            End Get
            Set
                Me.unidexpoField = value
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
        Public Property pasajeros() As String
            Get
                Return Me.pasajerosField
            End Get
            Set
                Me.pasajerosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puertovariable() As String
            Get
                Return Me.puertovariableField
            End Get
            Set
                Me.puertovariableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property domicilionaviera() As String
            Get
                Return Me.domicilionavieraField
            End Get
            Set
                Me.domicilionavieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cuotadiaria() As String
            Get
                Return Me.cuotadiariaField
            End Get
            Set
                Me.cuotadiariaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impo() As String
            Get
                Return Me.impoField
            End Get
            Set
                Me.impoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad() As String
            Get
                Return Me.productividadField
            End Get
            Set
                Me.productividadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresanaviera() As Empresas
            Get
                Return Me.empresanavieraField
            End Get
            Set
                Me.empresanavieraField = value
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
        Public Property heta() As String
            Get
                Return Me.hetaField
            End Get
            Set
                Me.hetaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property representante() As String
            Get
                Return Me.representanteField
            End Get
            Set
                Me.representanteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property personalidad() As String
            Get
                Return Me.personalidadField
            End Get
            Set
                Me.personalidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hetf() As String
            Get
                Return Me.hetfField
            End Get
            Set
                Me.hetfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pmes() As String
            Get
                Return Me.pmesField
            End Get
            Set
                Me.pmesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property atraqesp() As String
            Get
                Return Me.atraqespField
            End Get
            Set
                Me.atraqespField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property responsablenaviera() As String
            Get
                Return Me.responsablenavieraField
            End Get
            Set
                Me.responsablenavieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonimpo() As String
            Get
                Return Me.tonimpoField
            End Get
            Set
                Me.tonimpoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PermisoFondeoDocumentoResponse
        
        ''' <summary>
        ''' The response to the permit document call carries a single String in its "return"
        ''' element. This type does not interpret or check that text, and it is Nothing when the
        ''' element is nil or absent.
        ''' </summary>
        Private returnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                ' The brackets escape the Visual Basic keyword Return. The XML element is still
                ' named "return", and in code the property must be written as [return].
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PermisoFondeoDocumento
        
        ''' <summary>
        ''' Arguments of the permit document call, wrapped in one object. The numeric suffixes _1 to
        ''' _4 are part of the element names the service receives, so the properties must keep those
        ''' exact names. Any argument left as Nothing is sent as a nil element rather than omitted.
        ''' </summary>
        Private clsCapPermisoFondeo_1Field As ClsCapPermisoFondeo
        
        Private string_2Field As String
        
        Private clsValidaUsuario_3Field As ClsValidaUsuario
        
        Private clsCifrado_4Field As ClsCifrado
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsCapPermisoFondeo_1() As ClsCapPermisoFondeo
            Get
                Return Me.clsCapPermisoFondeo_1Field
            End Get
            Set
                Me.clsCapPermisoFondeo_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set
                Me.string_2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_3() As ClsValidaUsuario
            Get
                Return Me.clsValidaUsuario_3Field
            End Get
            Set
                Me.clsValidaUsuario_3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsCifrado_4() As ClsCifrado
            Get
                Return Me.clsCifrado_4Field
            End Get
            Set
                Me.clsCifrado_4Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCapPermisoFondeo
        
        ''' <summary>
        ''' Every member here is a String, including nid, nidDocumento, nidBuque and nidAvisoArribo.
        ''' Ids read from this type must be converted before use where a Long is expected, such as
        ''' SolInfraestructuraEdiV2.nid. An empty string cannot be converted.
        ''' </summary>
        Private toneladas_BrutasField As String
        
        Private etaField As String
        
        Private consignatariaField As String
        
        Private etfField As String
        
        Private nidField As String
        
        Private nombreBuqueField As String
        
        ''' <summary>
        ''' The backing field is fFondeoField, but XmlSerializer names the element after the
        ''' property, so the element on the wire is "FFondeo" with a capital first letter. Changing
        ''' the case of the property renames the element. A response that still sends "FFondeo"
        ''' would then be skipped without an error, and the value would read as Nothing.
        ''' </summary>
        Private fFondeoField As String
        
        Private banderaField As String
        
        Private calado_popaField As String
        
        Private nidDocumentoField As String
        
        Private nidAvisoArriboField As String
        
        Private calado_proaField As String
        
        Private nidBuqueField As String
        
        Private toneladas_NetasField As String
        
        Private objeto_FondeoField As String
        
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
        Public Property FFondeo() As String
            Get
                Return Me.fFondeoField
            End Get
            Set
                Me.fFondeoField = value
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
        Public Property nidAvisoArribo() As String
            Get
                Return Me.nidAvisoArriboField
            End Get
            Set
                Me.nidAvisoArriboField = value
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
        Public Property nidBuque() As String
            Get
                Return Me.nidBuqueField
            End Get
            Set
                Me.nidBuqueField = value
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
        Public Property objeto_Fondeo() As String
            Get
                Return Me.objeto_FondeoField
            End Get
            Set
                Me.objeto_FondeoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCifrado
        
        ''' <summary>
        ''' As with FFondeo, the element is named after the property, "PCifrado", not after
        ''' pCifradoField. Keep the property spelling and case exactly as they are.
        ''' </summary>
        Private pCifradoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PCifrado() As String
            Get
                Return Me.pCifradoField
            End Get
            Set
                Me.pCifradoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ConsultaDocumentosCapitaniaResponse
        
        ''' <summary>
        ''' A document lookup answers with one ClsDocumento, not a list. The property is Nothing
        ''' when the response holds a nil or missing "return" element, so check it before reading
        ''' any document field.
        ''' </summary>
        Private returnField As ClsDocumento
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsDocumento
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumento
        
        ''' <summary>
        ''' One document as read from a lookup response. Identifiers, state codes and the creation
        ''' date are all Strings, and nothing here parses them. Collections are arrays that may be
        ''' Nothing, and single related objects may be Nothing as well.
        ''' </summary>
        Private nombre_AutoasignadoActualField As String
        
        ''' <summary>
        ''' documentoSolicitudInfraestructura is of type ClsSolInfraRespuesta, a separate type from
        ''' SolInfraestructuraEdiV2. No conversion between the two exists in these types.
        ''' </summary>
        Private documentoSolicitudInfraestructuraField As ClsSolInfraRespuesta
        
        ''' <summary>
        ''' This array is mapped without a wrapper element. Every ClsFirmaExpediente arrives as a
        ''' repeated sibling element named "relacionFirmaExpediente" directly under the document. If
        ''' the response has no such elements, the property can stay Nothing rather than hold an
        ''' empty array, so test for Nothing before looping. IsNullable:=True also lets single
        ''' entries be nil, which gives Nothing items inside the array.
        ''' </summary>
        Private relacionFirmaExpedienteField() As ClsFirmaExpediente
        
        Private codigo_de_documentoField As String
        
        Private fechacreacionField As String
        
        ''' <summary>
        ''' Same unwrapped mapping: each ClsAduanaMultiple is a sibling element named
        ''' "documentoAduanaMultiple". Both the array and its entries may be Nothing.
        ''' </summary>
        Private documentoAduanaMultipleField() As ClsAduanaMultiple
        
        Private nidEmpresa_FlujoField As String
        
        ''' <summary>
        ''' Same unwrapped mapping: each ClsArchivos is a sibling element named "relacion_Archivos".
        ''' Both the array and its entries may be Nothing, so check before reading the files.
        ''' </summary>
        Private relacion_ArchivosField() As ClsArchivos
        
        Private nombre_Rol_En_FlujoField As String
        
        Private estado_documentoField As String
        
        Private descripcion_estado_documentoField As String
        
        ''' <summary>
        ''' tipo_de_Documento and tipodocumento are two separate elements, and so are nidempresa and
        ''' nidEmpresa_Flujo. XmlSerializer matches element names case-sensitively and exactly, so
        ''' each property is filled only from the element spelled exactly like it.
        ''' </summary>
        Private tipo_de_DocumentoField As String
        
        ''' <summary>
        ''' Same unwrapped mapping: each ClsIncidencia is a sibling element named
        ''' "relacionIncidencias". Both the array and its entries may be Nothing.
        ''' </summary>
        Private relacionIncidenciasField() As ClsIncidencia
        
        Private nidAutoasignadoActualField As String
        
        Private nidField As String
        
        Private asuntoField As String
        
        Private nidempresaField As String
        
        Private nombre_Empresa_FlujoField As String
        
        Private descripcionField As String
        
        Private nidestado_documentoField As String
        
        ''' <summary>
        ''' Same unwrapped mapping: each ClsCapPermisoFondeo is a sibling element named
        ''' "capPermisoFondeoDocumento". Both the array and its entries may be Nothing. The item
        ''' type is the same class sent inside PermisoFondeoDocumento, so a change to it affects
        ''' both the request and this answer.
        ''' </summary>
        Private capPermisoFondeoDocumentoField() As ClsCapPermisoFondeo
        
        ''' <summary>
        ''' empresa_Solicitante is ClsEmpresas and usuario_Solicitante is ClsUsuario. These are
        ''' distinct from the Empresas type used by SolInfraestructuraEdiV2, so values cannot be
        ''' assigned across without copying member by member.
        ''' </summary>
        Private empresa_SolicitanteField As ClsEmpresas
        
        Private usuario_SolicitanteField As ClsUsuario
        
        Private tipodocumentoField As String
        
        Private nidRolEnFlujoField As String
        
        Private nidusuarioField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_AutoasignadoActual() As String
            Get
                Return Me.nombre_AutoasignadoActualField
            End Get
            Set
                Me.nombre_AutoasignadoActualField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property documentoSolicitudInfraestructura() As ClsSolInfraRespuesta
            Get
                Return Me.documentoSolicitudInfraestructuraField
            End Get
            Set
                Me.documentoSolicitudInfraestructuraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("relacionFirmaExpediente", IsNullable:=true)>  _
        Public Property relacionFirmaExpediente() As ClsFirmaExpediente()
            Get
                Return Me.relacionFirmaExpedienteField
            End Get
            Set
                Me.relacionFirmaExpedienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo_de_documento() As String
            Get
                Return Me.codigo_de_documentoField
            End Get
            Set
                Me.codigo_de_documentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechacreacion() As String
            Get
                Return Me.fechacreacionField
            End Get
            Set
                Me.fechacreacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("documentoAduanaMultiple", IsNullable:=true)>  _
        Public Property documentoAduanaMultiple() As ClsAduanaMultiple()
            Get
                Return Me.documentoAduanaMultipleField
            End Get
            Set
                Me.documentoAduanaMultipleField = value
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
        Public Property nombre_Rol_En_Flujo() As String
            Get
                Return Me.nombre_Rol_En_FlujoField
            End Get
            Set
                Me.nombre_Rol_En_FlujoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado_documento() As String
            Get
                Return Me.estado_documentoField
            End Get
            Set
                Me.estado_documentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_estado_documento() As String
            Get
                Return Me.descripcion_estado_documentoField
            End Get
            Set
                Me.descripcion_estado_documentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Documento() As String
            Get
                Return Me.tipo_de_DocumentoField
            End Get
            Set
                Me.tipo_de_DocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("relacionIncidencias", IsNullable:=true)>  _
        Public Property relacionIncidencias() As ClsIncidencia()
            Get
                Return Me.relacionIncidenciasField
            End Get
            Set
                Me.relacionIncidenciasField = value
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
        Public Property asunto() As String
            Get
                Return Me.asuntoField
            End Get
            Set
                Me.asuntoField = value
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
        Public Property nombre_Empresa_Flujo() As String
            Get
                Return Me.nombre_Empresa_FlujoField
            End Get
            Set
                Me.nombre_Empresa_FlujoField = value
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
        Public Property nidestado_documento() As String
            Get
                Return Me.nidestado_documentoField
            End Get
            Set
                Me.nidestado_documentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("capPermisoFondeoDocumento", IsNullable:=true)>  _
        Public Property capPermisoFondeoDocumento() As ClsCapPermisoFondeo()
            Get
                Return Me.capPermisoFondeoDocumentoField
            End Get
            Set
                Me.capPermisoFondeoDocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa_Solicitante() As ClsEmpresas
            Get
                Return Me.empresa_SolicitanteField
            End Get
            Set
                Me.empresa_SolicitanteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario_Solicitante() As ClsUsuario
            Get
                Return Me.usuario_SolicitanteField
            End Get
            Set
                Me.usuario_SolicitanteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipodocumento() As String
            Get
                Return Me.tipodocumentoField
            End Get
            Set
                Me.tipodocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidRolEnFlujo() As String
            Get
                Return Me.nidRolEnFlujoField
            End Get
            Set
                Me.nidRolEnFlujoField = value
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
    End Class
    
End Namespace
