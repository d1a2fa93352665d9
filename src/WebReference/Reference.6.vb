Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class AduanaMultiple
        
        Private nombreproveedorField As String
        
        ''' <summary>
        ''' Every list-typed member here is written as an element with xsi:nil="true" when it is
        ''' Nothing, instead of being left out. A nil or absent element reads back as Nothing, so
        ''' each list must be checked for Nothing before use.
        ''' </summary>
        Private aduanaMultipleTraspaleoListField As list
        
        ''' <summary>
        ''' Here muelle holds a whole Muelles object. Viajes.muelle and Muelles.muelle hold plain
        ''' numbers, so the same element name carries different content depending on the enclosing
        ''' type.
        ''' </summary>
        Private muelleField As Muelles
        
        Private aduanaMultipleVehiculosListField As list
        
        ''' <summary>
        ''' Nothing keeps nombremuelle in step with muelle.nombre. Each is sent exactly as set, so
        ''' the two can disagree.
        ''' </summary>
        Private nombremuelleField As String
        
        ''' <summary>
        ''' The Viajes object is written in full with all its children, including its own nested
        ''' Buques in nidBuque.
        ''' </summary>
        Private viajeField As Viajes
        
        Private aduanaMultipleEtiquetadoListField As list
        
        Private empresaDestinoField As Empresas
        
        Private niddocumentoentradaField As Documento
        
        ''' <summary>
        ''' An element that is present but empty, with no xsi:nil, fails to read, because an empty
        ''' string is not a valid long. Only a nil or absent element gives Nothing. A value outside
        ''' the 64-bit range, for example 9223372036854775808, also makes the whole read throw
        ''' InvalidOperationException.
        ''' </summary>
        Private tipomovimientoField As System.Nullable(Of Long)
        
        Private aduanaMultipleAvituallaLisField As list
        
        Private nidproveedorField As Empresas
        
        Private referenciaAduanaField As String
        
        Private aduanaMultipleMaterialListField As list
        
        ''' <summary>
        ''' Nothing keeps nombrebuque in step with buque. Both are sent as set.
        ''' </summary>
        Private nombrebuqueField As String
        
        ''' <summary>
        ''' This Buques and viaje.nidBuque are independent. XmlSerializer does not keep shared
        ''' references. One Buques object assigned to both is written twice and read back as two
        ''' separate objects, so changing one after a round trip leaves the other as it was.
        ''' </summary>
        Private buqueField As Buques
        
        Private aduanaMultipleSellosLisField As list
        
        ''' <summary>
        ''' The nested TipoRegladespacho carries cbaja as a number, unlike the String cbaja in
        ''' Muelles and Buques.
        ''' </summary>
        Private tiporegladespachoField As TipoRegladespacho
        
        Private comentariosField As String
        
        ''' <summary>
        ''' An empty nid is sent as nil. In VB, comparing an empty nid with = gives Nothing, which
        ''' If treats as False, so both nid = 5 and nid &lt;&gt; 5 take the False branch. Reading
        ''' .Value while empty throws InvalidOperationException. Use HasValue, or GetValueOrDefault,
        ''' which returns 0 when empty.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private aduanaMultipleVaciosLisField As list
        
        Private aduanaMultipleEmbarqueLisField As list
        
        Private aduanaMultipleComputoListField As list
        
        Private aduanaMultipleSuministroLisField As list
        
        Private referenciaField As String
        
        Private nombreresponsableField As String
        
        Private aduanaMultipleEmpresasListField As list
        
        Private aduanaMultipleMermasLisField As list
        
        Private aduanaMultipleDespachoLisField As list
        
        Private aduanaMultipleMuestrasLisField As list
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreproveedor() As String
            Get
                Return Me.nombreproveedorField
            End Get
            Set
                ' The setter does no checks. Nothing, an empty string and whitespace are all
                ' accepted. Nothing is written as nil and "" as an empty element, and each reads
                ' back as it was sent, so callers must treat both as empty.
                Me.nombreproveedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleTraspaleoList() As list
            Get
                Return Me.aduanaMultipleTraspaleoListField
            End Get
            Set
                Me.aduanaMultipleTraspaleoListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As Muelles
            Get
                Return Me.muelleField
            End Get
            Set
                ' The setter keeps the caller's reference itself. Later changes the caller makes
                ' to that Muelles object show up here, and in the XML if they happen before
                ' serialization.
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleVehiculosList() As list
            Get
                Return Me.aduanaMultipleVehiculosListField
            End Get
            Set
                Me.aduanaMultipleVehiculosListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombremuelle() As String
            Get
                Return Me.nombremuelleField
            End Get
            Set
                Me.nombremuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property viaje() As Viajes
            Get
                Return Me.viajeField
            End Get
            Set
                Me.viajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleEtiquetadoList() As list
            Get
                Return Me.aduanaMultipleEtiquetadoListField
            End Get
            Set
                Me.aduanaMultipleEtiquetadoListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaDestino() As Empresas
            Get
                Return Me.empresaDestinoField
            End Get
            Set
                Me.empresaDestinoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumentoentrada() As Documento
            Get
                Return Me.niddocumentoentradaField
            End Get
            Set
                Me.niddocumentoentradaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomovimiento() As System.Nullable(Of Long)
            Get
                Return Me.tipomovimientoField
            End Get
            Set
                Me.tipomovimientoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleAvituallaLis() As list
            Get
                Return Me.aduanaMultipleAvituallaLisField
            End Get
            Set
                Me.aduanaMultipleAvituallaLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproveedor() As Empresas
            Get
                Return Me.nidproveedorField
            End Get
            Set
                Me.nidproveedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property referenciaAduana() As String
            Get
                Return Me.referenciaAduanaField
            End Get
            Set
                Me.referenciaAduanaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleMaterialList() As list
            Get
                Return Me.aduanaMultipleMaterialListField
            End Get
            Set
                Me.aduanaMultipleMaterialListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrebuque() As String
            Get
                Return Me.nombrebuqueField
            End Get
            Set
                Me.nombrebuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As Buques
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleSellosLis() As list
            Get
                Return Me.aduanaMultipleSellosLisField
            End Get
            Set
                Me.aduanaMultipleSellosLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiporegladespacho() As TipoRegladespacho
            Get
                Return Me.tiporegladespachoField
            End Get
            Set
                Me.tiporegladespachoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property comentarios() As String
            Get
                Return Me.comentariosField
            End Get
            Set
                Me.comentariosField = value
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
        Public Property aduanaMultipleVaciosLis() As list
            Get
                Return Me.aduanaMultipleVaciosLisField
            End Get
            Set
                Me.aduanaMultipleVaciosLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleEmbarqueLis() As list
            Get
                Return Me.aduanaMultipleEmbarqueLisField
            End Get
            Set
                Me.aduanaMultipleEmbarqueLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleComputoList() As list
            Get
                Return Me.aduanaMultipleComputoListField
            End Get
            Set
                Me.aduanaMultipleComputoListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleSuministroLis() As list
            Get
                Return Me.aduanaMultipleSuministroLisField
            End Get
            Set
                Me.aduanaMultipleSuministroLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreresponsable() As String
            Get
                Return Me.nombreresponsableField
            End Get
            Set
                Me.nombreresponsableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleEmpresasList() As list
            Get
                Return Me.aduanaMultipleEmpresasListField
            End Get
            Set
                Me.aduanaMultipleEmpresasListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleMermasLis() As list
            Get
                Return Me.aduanaMultipleMermasLisField
            End Get
            Set
                Me.aduanaMultipleMermasLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleDespachoLis() As list
            Get
                Return Me.aduanaMultipleDespachoLisField
            End Get
            Set
                Me.aduanaMultipleDespachoLisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleMuestrasLis() As list
            Get
                Return Me.aduanaMultipleMuestrasLisField
            End Get
            Set
                Me.aduanaMultipleMuestrasLisField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Muelles
        
        ''' <summary>
        ''' One berth record. Flags and codes such as status, cbaja and the excento members travel
        ''' as free text. Nothing here limits their values, so comparisons depend on the exact text,
        ''' case included, that the service sends.
        ''' </summary>
        Private tipoMuelleField As String
        
        Private statusField As String
        
        Private excentoAtraqueField As String
        
        ''' <summary>
        ''' This muelle is a plain number, unlike AduanaMultiple.muelle, which nests a whole
        ''' Muelles.
        ''' </summary>
        Private muelleField As System.Nullable(Of Long)
        
        Private coordField As String
        
        Private nombreField As String
        
        Private excentoCabotajeField As String
        
        Private obsField As String
        
        Private cbajaField As String
        
        Private muelleRefField As System.Nullable(Of Long)
        
        Private areaField As String
        
        Private excentoPuertoField As String
        
        ''' <summary>
        ''' Doubles are read and written in the XML schema format, whatever the machine culture, so
        ''' 12.5 is always sent as "12.5". "INF", "-INF" and "NaN" are accepted on read and stored
        ''' as is. Parsing such text with the current culture can misread "12.5" as 125 where the
        ''' comma is the decimal separator.
        ''' </summary>
        Private profundidadField As System.Nullable(Of Double)
        
        Private longitudField As System.Nullable(Of Double)
        
        Private excentoDescField As String
        
        Private indiceMuelleField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoMuelle() As String
            Get
                Return Me.tipoMuelleField
            End Get
            Set
                Me.tipoMuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentoAtraque() As String
            Get
                Return Me.excentoAtraqueField
            End Get
            Set
                Me.excentoAtraqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property coord() As String
            Get
                Return Me.coordField
            End Get
            Set
                Me.coordField = value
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
        Public Property excentoCabotaje() As String
            Get
                Return Me.excentoCabotajeField
            End Get
            Set
                Me.excentoCabotajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelleRef() As System.Nullable(Of Long)
            Get
                Return Me.muelleRefField
            End Get
            Set
                Me.muelleRefField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentoPuerto() As String
            Get
                Return Me.excentoPuertoField
            End Get
            Set
                Me.excentoPuertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property profundidad() As System.Nullable(Of Double)
            Get
                Return Me.profundidadField
            End Get
            Set
                Me.profundidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property longitud() As System.Nullable(Of Double)
            Get
                Return Me.longitudField
            End Get
            Set
                Me.longitudField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentoDesc() As String
            Get
                Return Me.excentoDescField
            End Get
            Set
                Me.excentoDescField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indiceMuelle() As System.Nullable(Of Long)
            Get
                Return Me.indiceMuelleField
            End Get
            Set
                Me.indiceMuelleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Viajes
        
        ''' <summary>
        ''' One voyage record. The members whose properties begin with a capital H are plain
        ''' strings. No format is checked on read or write, so any text the service sends, including
        ''' "", is kept.
        ''' </summary>
        Private imoField As System.Nullable(Of Double)
        
        Private arriboForzosoField As String
        
        Private terminoField As String
        
        ''' <summary>
        ''' The field starts with a lower-case h, but the element name follows the property, HCruce
        ''' with a capital H. XML names are case-sensitive, so hCruce would not match. The same
        ''' holds for HZarpe, HCancelado, HCaptura, HArribo, HEta and HEtf.
        ''' </summary>
        Private hCruceField As String
        
        Private muelleField As System.Nullable(Of Long)
        
        Private clienteFacturarField As System.Nullable(Of Long)
        
        Private descCargaExpField As String
        
        Private ediDescCargaField As String
        
        Private obsField As String
        
        Private tipoCargaField As System.Nullable(Of Long)
        
        Private usernameField As String
        
        Private regOfExpField As System.Nullable(Of Long)
        
        Private hZarpeField As String
        
        Private permisionariaField As String
        
        Private vidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Viajes.trb is Nullable(Of Long), while Buques.trb is Nullable(Of Double). With Option
        ''' Strict Off, assigning one to the other compiles without a cast. Double to Long rounds
        ''' halves to the nearest even number: 1234.5 becomes 1234 and 1235.5 becomes 1236. A value
        ''' beyond the Long range throws OverflowException. An empty value stays empty.
        ''' </summary>
        Private trbField As System.Nullable(Of Long)
        
        Private ediCargaExpoField As System.Nullable(Of Long)
        
        Private hCanceladoField As String
        
        Private statusField As String
        
        Private productividadField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' tonsImp and tonsExp travel as text, so no numeric check happens on read. Converting them
        ''' for arithmetic must handle Nothing, "" and text that does not parse, and should use the
        ''' invariant culture to match the XML number format.
        ''' </summary>
        Private tonsImpField As String
        
        ''' <summary>
        ''' No range is enforced on pctCamiones, pctFfcc or productividad. Negative values, large
        ''' values and NaN all round-trip unchanged.
        ''' </summary>
        Private pctCamionesField As System.Nullable(Of Double)
        
        Private ediSidField As System.Nullable(Of Long)
        
        Private ffccField As System.Nullable(Of Long)
        
        Private ediCargaImpoField As System.Nullable(Of Long)
        
        Private hCapturaField As String
        
        Private tramiteField As String
        
        Private hArriboField As String
        
        Private numViajeInternacionalField As String
        
        Private regOfImpField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' eslora and calado are whole numbers here and in Buques, so a fractional value in the XML
        ''' fails the read rather than being rounded.
        ''' </summary>
        Private esloraField As System.Nullable(Of Long)
        
        Private hEtaField As String
        
        Private liberadoPagosField As String
        
        Private hEtfField As String
        
        Private exentoPagoPuertoField As String
        
        Private ciceField As System.Nullable(Of Long)
        
        Private tipoPagoField As String
        
        Private tonsExpField As String
        
        Private revPgrField As String
        
        Private liberadoPuertoField As String
        
        Private programadoField As String
        
        Private camionesField As System.Nullable(Of Long)
        
        Private pctFfccField As System.Nullable(Of Double)
        
        Private destinoField As System.Nullable(Of Long)
        
        Private navieraField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A whole Buques element is nested here and written in full. It is not linked to
        ''' AduanaMultiple.buque, and each is serialized separately.
        ''' </summary>
        Private nidBuqueField As Buques
        
        Private descCargaImpField As String
        
        Private caladoField As System.Nullable(Of Long)
        
        Private origenField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property imo() As System.Nullable(Of Double)
            Get
                Return Me.imoField
            End Get
            Set
                Me.imoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property arriboForzoso() As String
            Get
                Return Me.arriboForzosoField
            End Get
            Set
                Me.arriboForzosoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property termino() As String
            Get
                Return Me.terminoField
            End Get
            Set
                Me.terminoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HCruce() As String
            Get
                Return Me.hCruceField
            End Get
            Set
                Me.hCruceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property clienteFacturar() As System.Nullable(Of Long)
            Get
                Return Me.clienteFacturarField
            End Get
            Set
                Me.clienteFacturarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descCargaExp() As String
            Get
                Return Me.descCargaExpField
            End Get
            Set
                Me.descCargaExpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ediDescCarga() As String
            Get
                Return Me.ediDescCargaField
            End Get
            Set
                Me.ediDescCargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoCarga() As System.Nullable(Of Long)
            Get
                Return Me.tipoCargaField
            End Get
            Set
                Me.tipoCargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property regOfExp() As System.Nullable(Of Long)
            Get
                Return Me.regOfExpField
            End Get
            Set
                Me.regOfExpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HZarpe() As String
            Get
                Return Me.hZarpeField
            End Get
            Set
                Me.hZarpeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property permisionaria() As String
            Get
                Return Me.permisionariaField
            End Get
            Set
                Me.permisionariaField = value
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
        Public Property trb() As System.Nullable(Of Long)
            Get
                Return Me.trbField
            End Get
            Set
                Me.trbField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ediCargaExpo() As System.Nullable(Of Long)
            Get
                Return Me.ediCargaExpoField
            End Get
            Set
                Me.ediCargaExpoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HCancelado() As String
            Get
                Return Me.hCanceladoField
            End Get
            Set
                Me.hCanceladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad() As System.Nullable(Of Double)
            Get
                Return Me.productividadField
            End Get
            Set
                Me.productividadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonsImp() As String
            Get
                Return Me.tonsImpField
            End Get
            Set
                Me.tonsImpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctCamiones() As System.Nullable(Of Double)
            Get
                Return Me.pctCamionesField
            End Get
            Set
                Me.pctCamionesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ediSid() As System.Nullable(Of Long)
            Get
                Return Me.ediSidField
            End Get
            Set
                Me.ediSidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffcc() As System.Nullable(Of Long)
            Get
                Return Me.ffccField
            End Get
            Set
                Me.ffccField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ediCargaImpo() As System.Nullable(Of Long)
            Get
                Return Me.ediCargaImpoField
            End Get
            Set
                Me.ediCargaImpoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HCaptura() As String
            Get
                Return Me.hCapturaField
            End Get
            Set
                Me.hCapturaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tramite() As String
            Get
                Return Me.tramiteField
            End Get
            Set
                Me.tramiteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HArribo() As String
            Get
                Return Me.hArriboField
            End Get
            Set
                Me.hArriboField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numViajeInternacional() As String
            Get
                Return Me.numViajeInternacionalField
            End Get
            Set
                Me.numViajeInternacionalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property regOfImp() As System.Nullable(Of Long)
            Get
                Return Me.regOfImpField
            End Get
            Set
                Me.regOfImpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As System.Nullable(Of Long)
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HEta() As String
            Get
                Return Me.hEtaField
            End Get
            Set
                Me.hEtaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property liberadoPagos() As String
            Get
                Return Me.liberadoPagosField
            End Get
            Set
                Me.liberadoPagosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HEtf() As String
            Get
                Return Me.hEtfField
            End Get
            Set
                Me.hEtfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property exentoPagoPuerto() As String
            Get
                Return Me.exentoPagoPuertoField
            End Get
            Set
                Me.exentoPagoPuertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cice() As System.Nullable(Of Long)
            Get
                Return Me.ciceField
            End Get
            Set
                Me.ciceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoPago() As String
            Get
                Return Me.tipoPagoField
            End Get
            Set
                Me.tipoPagoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonsExp() As String
            Get
                Return Me.tonsExpField
            End Get
            Set
                Me.tonsExpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property revPgr() As String
            Get
                Return Me.revPgrField
            End Get
            Set
                Me.revPgrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property liberadoPuerto() As String
            Get
                Return Me.liberadoPuertoField
            End Get
            Set
                Me.liberadoPuertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property programado() As String
            Get
                Return Me.programadoField
            End Get
            Set
                Me.programadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property camiones() As System.Nullable(Of Long)
            Get
                Return Me.camionesField
            End Get
            Set
                Me.camionesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctFfcc() As System.Nullable(Of Double)
            Get
                Return Me.pctFfccField
            End Get
            Set
                Me.pctFfccField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property destino() As System.Nullable(Of Long)
            Get
                Return Me.destinoField
            End Get
            Set
                Me.destinoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As System.Nullable(Of Long)
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidBuque() As Buques
            Get
                Return Me.nidBuqueField
            End Get
            Set
                Me.nidBuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descCargaImp() As String
            Get
                Return Me.descCargaImpField
            End Get
            Set
                Me.descCargaImpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As System.Nullable(Of Long)
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property origen() As System.Nullable(Of Long)
            Get
                Return Me.origenField
            End Get
            Set
                Me.origenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Buques
        
        ''' <summary>
        ''' One vessel record, written in full wherever it is nested: under AduanaMultiple.buque and
        ''' under Viajes.nidBuque.
        ''' </summary>
        Private trbField As System.Nullable(Of Double)
        
        Private puntalField As System.Nullable(Of Long)
        
        Private descBuqueField As String
        
        Private numeralField As String
        
        Private paisField As System.Nullable(Of Long)
        
        Private tipoBuqField As System.Nullable(Of Long)
        
        Private excentoAtraqueField As String
        
        Private esloraField As System.Nullable(Of Long)
        
        Private horaModificaField As String
        
        ''' <summary>
        ''' mmsi, numeral and numSerie are text, so whatever characters the service sends are kept
        ''' exactly as sent.
        ''' </summary>
        Private mmsiField As String
        
        Private nomCortoBuqueField As String
        
        Private cbajaField As String
        
        Private trnField As System.Nullable(Of Double)
        
        Private excentoPuertoField As String
        
        Private buqueField As System.Nullable(Of Long)
        
        Private mangaField As System.Nullable(Of Long)
        
        Private numSerieField As String
        
        Private caladoField As System.Nullable(Of Long)
        
        Private ganchosField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trb() As System.Nullable(Of Double)
            Get
                Return Me.trbField
            End Get
            Set
                Me.trbField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puntal() As System.Nullable(Of Long)
            Get
                Return Me.puntalField
            End Get
            Set
                Me.puntalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descBuque() As String
            Get
                Return Me.descBuqueField
            End Get
            Set
                Me.descBuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeral() As String
            Get
                Return Me.numeralField
            End Get
            Set
                Me.numeralField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As System.Nullable(Of Long)
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoBuq() As System.Nullable(Of Long)
            Get
                Return Me.tipoBuqField
            End Get
            Set
                Me.tipoBuqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentoAtraque() As String
            Get
                Return Me.excentoAtraqueField
            End Get
            Set
                Me.excentoAtraqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As System.Nullable(Of Long)
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property horaModifica() As String
            Get
                Return Me.horaModificaField
            End Get
            Set
                Me.horaModificaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mmsi() As String
            Get
                Return Me.mmsiField
            End Get
            Set
                Me.mmsiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomCortoBuque() As String
            Get
                Return Me.nomCortoBuqueField
            End Get
            Set
                Me.nomCortoBuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trn() As System.Nullable(Of Double)
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentoPuerto() As String
            Get
                Return Me.excentoPuertoField
            End Get
            Set
                Me.excentoPuertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As System.Nullable(Of Long)
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As System.Nullable(Of Long)
            Get
                Return Me.mangaField
            End Get
            Set
                Me.mangaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numSerie() As String
            Get
                Return Me.numSerieField
            End Get
            Set
                Me.numSerieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As System.Nullable(Of Long)
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ganchos() As System.Nullable(Of Long)
            Get
                Return Me.ganchosField
            End Get
            Set
                Me.ganchosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TipoRegladespacho
        
        ''' <summary>
        ''' One dispatch rule record. Here cbaja is Nullable(Of Long), while Muelles and Buques
        ''' carry cbaja as String. Code that handles cbaja across record types must branch on the
        ''' owning type. An empty cbaja element without nil fails to read here, but reads as "" in
        ''' the other two.
        ''' </summary>
        Private cbajaField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private reglaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                ' An empty cbaja is sent as nil. Compare it through HasValue or GetValueOrDefault,
                ' because = against an empty value gives Nothing, which If treats as False.
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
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
        Public Property regla() As String
            Get
                Return Me.reglaField
            End Get
            Set
                Me.reglaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PlaneacionManiobristas
        
        ''' <summary>
        ''' One assignment line. nidmaniobrista and nid are bare numbers that nothing in this class
        ''' checks against any other record. An empty one is sent as nil.
        ''' </summary>
        Private tipoManiobraField As String
        
        Private nidmaniobristaField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The Planeacion object is nested and written in full. XmlSerializer cannot write a cycle
        ''' of object references. If the graph under planeacion leads back to this instance,
        ''' serialization throws InvalidOperationException instead of writing a reference.
        ''' </summary>
        Private planeacionField As Planeacion
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmaniobrista() As System.Nullable(Of Long)
            Get
                Return Me.nidmaniobristaField
            End Get
            Set
                Me.nidmaniobristaField = value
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
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
            End Set
        End Property
    End Class
End Namespace
