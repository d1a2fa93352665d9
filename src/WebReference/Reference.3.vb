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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsSolInfraRespuesta
        
        ''' <summary>
        ''' Every scalar member is a String whatever it holds, so values reach callers exactly as
        ''' the service wrote them and nothing in this class parses or range-checks them.
        ''' Converting, and deciding what Nothing or an empty string means, is left to the caller.
        ''' </summary>
        Private unidimpoField As String
        
        ''' <summary>
        ''' XmlSerializer needs the implicit public parameterless constructor. Adding a constructor
        ''' with parameters and no parameterless one stops these objects from being read or written.
        ''' </summary>
        Private etaField As String
        
        Private etfField As String
        
        ''' <summary>
        ''' Each property name is also its element name, matched case-sensitively. Renaming a
        ''' property changes what is written. The serializer ignores elements it no longer
        ''' recognises by default, so data the service still sends under the old name would be
        ''' dropped with no error.
        ''' </summary>
        Private expocargaField As String
        
        Private pdiaField As String
        
        ''' <summary>
        ''' Without an explicit Order on the attributes, elements are written in the order the
        ''' properties are declared. Keep that order if the service reads a fixed sequence.
        ''' </summary>
        Private estadiaField As String
        
        Private monedaField As String
        
        Private esloraField As String
        
        Private muelleField As String
        
        Private expoField As String
        
        Private embarqueField As String
        
        Private panioField As String
        
        Private atraqnoespField As String
        
        Private turisticoField As String
        
        Private nidsolinfraField As String
        
        Private tonexpoField As String
        
        Private puertofijoField As String
        
        Private buqueField As String
        
        Private impocargaField As String
        
        ''' <summary>
        ''' Named XmlElement on an array means each product is written as its own sibling element
        ''' called productos, directly under this object, with no wrapping element. A response with
        ''' no product elements gives no items, so handle both a Nothing array and an empty one.
        ''' </summary>
        Private productosField() As ClsSolInfraProductosResp
        
        Private vidField As String
        
        Private nomnavieraField As String
        
        Private muellajeField As String
        
        Private unidexpoField As String
        
        Private trbField As String
        
        Private pasajerosField As String
        
        Private puertovariableField As String
        
        Private domicilionavieraField As String
        
        Private cuotadiariaField As String
        
        Private impoField As String
        
        Private niddocumentoField As String
        
        Private productividadField As String
        
        Private banderaField As String
        
        Private hetaField As String
        
        Private representanteField As String
        
        Private personalidadField As String
        
        Private ediv2navieraField As String
        
        Private hetfField As String
        
        Private pmesField As String
        
        Private atraqespField As String
        
        Private responsablenavieraField As String
        
        Private tonimpoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidimpo() As String
            Get
                ' IsNullable True means a Nothing value is written as an element marked xsi:nil
                ' rather than left out, and an xsi:nil element read back gives Nothing.
                Return Me.unidimpoField
            End Get
            Set
                ' An empty string is not Nothing here. It is written as an empty element, not a
                ' nil one, so the two stay distinguishable on the wire.
                Me.unidimpoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eta() As String
            Get
                ' Held as plain text. Any format checking, and any failure on text that does not
                ' parse, happens wherever the caller converts it.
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
        Public Property nidsolinfra() As String
            Get
                ' This identifier is repeated on every ClsSolInfraProductosResp item. Nothing here
                ' checks that the item values match this one.
                Return Me.nidsolinfraField
            End Get
            Set
                Me.nidsolinfraField = value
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
        <System.Xml.Serialization.XmlElementAttribute("productos", IsNullable:=true)>  _
        Public Property productos() As ClsSolInfraProductosResp()
            Get
                ' Returns the stored array itself, so changing its items changes this object.
                Return Me.productosField
            End Get
            Set
                ' Stores the array reference as given, with no copy. Later edits to the caller's
                ' array show up here and in whatever is serialized next. Items that are Nothing
                ' are written as nil productos elements, not skipped.
                Me.productosField = value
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
        Public Property niddocumento() As String
            Get
                ' The same element name appears on the product items. Each class binds it
                ' separately, so the values can differ without any error.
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
        Public Property ediv2naviera() As String
            Get
                Return Me.ediv2navieraField
            End Get
            Set
                Me.ediv2navieraField = value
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
    Public Class ClsSolInfraProductosResp
        
        ''' <summary>
        ''' One product line inside ClsSolInfraRespuesta.productos. Like the parent, it holds only
        ''' strings and applies no rules. Serializable makes the field names part of any
        ''' binary-serialized form, so renaming a field breaks reading data saved before the rename.
        ''' </summary>
        Private embalajeField As String
        
        Private areaField As String
        
        ''' <summary>
        ''' Repeats identifiers also held on the parent. The link between parent and item is by
        ''' value only, and a mismatch passes through unchecked.
        ''' </summary>
        Private nidsolinfraField As String
        
        Private niddocumentoField As String
        
        Private productoField As String
        
        Private nidproductoField As String
        
        ''' <summary>
        ''' Kept as raw text, including whatever separators the service used. A numeric result
        ''' therefore depends on the culture the caller parses with, and a Nothing or empty value
        ''' has to be handled before parsing.
        ''' </summary>
        Private toneladasField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As String
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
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
        Public Property nidsolinfra() As String
            Get
                Return Me.nidsolinfraField
            End Get
            Set
                Me.nidsolinfraField = value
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
        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproducto() As String
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As String
            Get
                ' Returns the text unchanged. No rounding or normalisation happens in this class.
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFirmaExpediente
        
        ''' <summary>
        ''' A signature entry on a case file, carried as plain strings. The class only carries the
        ''' values and checks nothing about them.
        ''' </summary>
        Private nombreField As String
        
        ''' <summary>
        ''' The underscore is part of the element name and must match exactly. nombre and
        ''' nombre_usuario are distinct elements.
        ''' </summary>
        Private nombre_usuarioField As String
        
        ''' <summary>
        ''' The hash text is stored exactly as supplied. Nothing here computes it or compares it
        ''' against any document, so holding an instance says nothing about whether the value is
        ''' correct.
        ''' </summary>
        Private hashField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private nidusuarioField As String
        
        ''' <summary>
        ''' Held as text in whatever format the service used. Comparing or sorting these values as
        ''' strings gives text order, which can differ from time order.
        ''' </summary>
        Private fcreacionField As String
        
        Private nombre_empresaField As String
        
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
                Return Me.hashField
            End Get
            Set
                ' Assigning Nothing writes a nil hash element, which is different from an absent
                ' one or an empty one.
                Me.hashField = value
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
        Public Property fcreacion() As String
            Get
                Return Me.fcreacionField
            End Get
            Set
                Me.fcreacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_empresa() As String
            Get
                Return Me.nombre_empresaField
            End Get
            Set
                Me.nombre_empresaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultiple
        
        ''' <summary>
        ''' A customs record with fourteen child arrays. Each array is written as repeated elements
        ''' named after its property, with no wrapper, and items that are Nothing become nil
        ''' elements. Only ClsAduanaMultipleSuministro among those item types is shown with this
        ''' class.
        ''' </summary>
        Private nidmuelleField As String
        
        Private observacionessupervisorField As String
        
        ''' <summary>
        ''' Setting this to Nothing writes no aduanaMultipleSuministro elements at all. Readers of a
        ''' received record should handle this array being Nothing as well as empty.
        ''' </summary>
        Private aduanaMultipleSuministroField() As ClsAduanaMultipleSuministro
        
        Private aduanaMultipleMermaField() As ClsAduanaMultipleMerma
        
        Private nidbuqueField As String
        
        ''' <summary>
        ''' The mixed casing in codigoDocEntrada, referenciaAduana, ffinOperacion and
        ''' finicioOperacion is part of the element names. Changing the case alone stops the value
        ''' from being read or written.
        ''' </summary>
        Private codigoDocEntradaField As String
        
        Private tipomovimientoField As String
        
        Private nidproveedorField As String
        
        Private referenciaAduanaField As String
        
        ''' <summary>
        ''' Each nid field and its matching nombre field are separate strings, as with nidmuelle and
        ''' nombre_de_muelle, nidbuque and nombre_de_buque, and nidproveedor and nombre_proveedor.
        ''' Nothing keeps one consistent with the other.
        ''' </summary>
        Private nombre_de_muelleField As String
        
        Private nombre_responsableField As String
        
        Private niddocumentoEntradaField As String
        
        Private aduanaMultipleEmbarqueField() As ClsAduanaMultipleEmbarque
        
        Private nombre_proveedorField As String
        
        Private aduanaMultipleComputoField() As ClsAduanaMultipleComputo
        
        Private aduanaMultipleVehiculosField() As ClsAduanaMultipleVehiculos
        
        Private aduanaMultipleVaciosField() As ClsAduanaMultipleVacios
        
        Private aduanaMultipleSellosField() As ClsAduanaMultipleSellos
        
        ''' <summary>
        ''' regla_para_despacho and nidtiporegladespacho are independent elements. Setting one never
        ''' updates the other.
        ''' </summary>
        Private regla_para_despachoField As String
        
        Private aduanaMultipleTraspaleoField() As ClsAduanaMultipleTraspaleo
        
        Private aduanaMultipleMaterialField() As ClsAduanaMultipleMaterial
        
        Private aduanaMultipleAvituallaField() As ClsAduanaMultipleAvitualla
        
        Private comentariosField As String
        
        ''' <summary>
        ''' nid, niddocumento and niddocumentoEntrada are three separate elements. Filling one does
        ''' not fill the others.
        ''' </summary>
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private aduanaMultipleDespachoField() As ClsAduanaMultipleDespacho
        
        Private aduanaMultipleMuestrasField() As ClsAduanaMultipleMuestras
        
        Private aduanaMultipleEmpresasField() As ClsAduanaMultipleEmpresas
        
        Private referenciaField As String
        
        ''' <summary>
        ''' Both ffinOperacion and finicioOperacion are plain text, and no check relates one to the
        ''' other.
        ''' </summary>
        Private ffinOperacionField As String
        
        Private nidviajeField As String
        
        Private aduanaMultipleEtiquetadoField() As ClsAduanaMultipleEtiquetado
        
        Private nombre_de_buqueField As String
        
        Private nidtiporegladespachoField As String
        
        Private finicioOperacionField As String
        
        Private nidempresadestinoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmuelle() As String
            Get
                Return Me.nidmuelleField
            End Get
            Set
                Me.nidmuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property observacionessupervisor() As String
            Get
                Return Me.observacionessupervisorField
            End Get
            Set
                Me.observacionessupervisorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleSuministro", IsNullable:=true)>  _
        Public Property aduanaMultipleSuministro() As ClsAduanaMultipleSuministro()
            Get
                ' Returns the stored array reference, not a copy.
                Return Me.aduanaMultipleSuministroField
            End Get
            Set
                ' Stores the caller's array as given. Changes made to it afterwards are serialized
                ' with this record.
                Me.aduanaMultipleSuministroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleMerma", IsNullable:=true)>  _
        Public Property aduanaMultipleMerma() As ClsAduanaMultipleMerma()
            Get
                Return Me.aduanaMultipleMermaField
            End Get
            Set
                Me.aduanaMultipleMermaField = value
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
        Public Property codigoDocEntrada() As String
            Get
                Return Me.codigoDocEntradaField
            End Get
            Set
                Me.codigoDocEntradaField = value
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
        Public Property nidproveedor() As String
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
        Public Property nombre_de_muelle() As String
            Get
                Return Me.nombre_de_muelleField
            End Get
            Set
                Me.nombre_de_muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_responsable() As String
            Get
                Return Me.nombre_responsableField
            End Get
            Set
                Me.nombre_responsableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumentoEntrada() As String
            Get
                Return Me.niddocumentoEntradaField
            End Get
            Set
                Me.niddocumentoEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleEmbarque", IsNullable:=true)>  _
        Public Property aduanaMultipleEmbarque() As ClsAduanaMultipleEmbarque()
            Get
                Return Me.aduanaMultipleEmbarqueField
            End Get
            Set
                Me.aduanaMultipleEmbarqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_proveedor() As String
            Get
                Return Me.nombre_proveedorField
            End Get
            Set
                Me.nombre_proveedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleComputo", IsNullable:=true)>  _
        Public Property aduanaMultipleComputo() As ClsAduanaMultipleComputo()
            Get
                Return Me.aduanaMultipleComputoField
            End Get
            Set
                Me.aduanaMultipleComputoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleVehiculos", IsNullable:=true)>  _
        Public Property aduanaMultipleVehiculos() As ClsAduanaMultipleVehiculos()
            Get
                Return Me.aduanaMultipleVehiculosField
            End Get
            Set
                Me.aduanaMultipleVehiculosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleVacios", IsNullable:=true)>  _
        Public Property aduanaMultipleVacios() As ClsAduanaMultipleVacios()
            Get
                Return Me.aduanaMultipleVaciosField
            End Get
            Set
                Me.aduanaMultipleVaciosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleSellos", IsNullable:=true)>  _
        Public Property aduanaMultipleSellos() As ClsAduanaMultipleSellos()
            Get
                Return Me.aduanaMultipleSellosField
            End Get
            Set
                Me.aduanaMultipleSellosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property regla_para_despacho() As String
            Get
                Return Me.regla_para_despachoField
            End Get
            Set
                Me.regla_para_despachoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleTraspaleo", IsNullable:=true)>  _
        Public Property aduanaMultipleTraspaleo() As ClsAduanaMultipleTraspaleo()
            Get
                Return Me.aduanaMultipleTraspaleoField
            End Get
            Set
                Me.aduanaMultipleTraspaleoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleMaterial", IsNullable:=true)>  _
        Public Property aduanaMultipleMaterial() As ClsAduanaMultipleMaterial()
            Get
                Return Me.aduanaMultipleMaterialField
            End Get
            Set
                Me.aduanaMultipleMaterialField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleAvitualla", IsNullable:=true)>  _
        Public Property aduanaMultipleAvitualla() As ClsAduanaMultipleAvitualla()
            Get
                Return Me.aduanaMultipleAvituallaField
            End Get
            Set
                Me.aduanaMultipleAvituallaField = value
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
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleDespacho", IsNullable:=true)>  _
        Public Property aduanaMultipleDespacho() As ClsAduanaMultipleDespacho()
            Get
                Return Me.aduanaMultipleDespachoField
            End Get
            Set
                Me.aduanaMultipleDespachoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleMuestras", IsNullable:=true)>  _
        Public Property aduanaMultipleMuestras() As ClsAduanaMultipleMuestras()
            Get
                Return Me.aduanaMultipleMuestrasField
            End Get
            Set
                Me.aduanaMultipleMuestrasField = value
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
        Public Property ffinOperacion() As String
            Get
                Return Me.ffinOperacionField
            End Get
            Set
                Me.ffinOperacionField = value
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
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleEtiquetado", IsNullable:=true)>  _
        Public Property aduanaMultipleEtiquetado() As ClsAduanaMultipleEtiquetado()
            Get
                Return Me.aduanaMultipleEtiquetadoField
            End Get
            Set
                Me.aduanaMultipleEtiquetadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_buque() As String
            Get
                Return Me.nombre_de_buqueField
            End Get
            Set
                Me.nombre_de_buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtiporegladespacho() As String
            Get
                Return Me.nidtiporegladespachoField
            End Get
            Set
                Me.nidtiporegladespachoField = value
            End Set
        End Property
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresadestino() As String
            Get
                Return Me.nidempresadestinoField
            End Get
            Set
                Me.nidempresadestinoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleSuministro
        
        ''' <summary>
        ''' One item of ClsAduanaMultiple.aduanaMultipleSuministro. Identifiers such as nidmuelle,
        ''' nidviaje and niddocumento repeat ones on the parent record, and no link between them is
        ''' enforced.
        ''' </summary>
        Private nidmuelleField As String
        
        Private tipo_de_suministroField As String
        
        ''' <summary>
        ''' Held as text like every other identifier here. Nothing checks it against the nid of the
        ''' record that contains this item.
        ''' </summary>
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private descripcionField As String
        
        Private nidtiposuministroField As String
        
        ''' <summary>
        ''' The capital M is part of the element name. The parent record uses nombre_de_muelle, a
        ''' different element, so a value under one name never fills the other.
        ''' </summary>
        Private nombre_del_MuelleField As String
        
        Private nidtipocombustibleField As String
        
        ''' <summary>
        ''' The capital C is significant, and this name must match the service exactly for the value
        ''' to be read.
        ''' </summary>
        Private tipo_de_CombustibleField As String
        
        ''' <summary>
        ''' _Buque_suministrado and buque_suministrado are two different properties bound to two
        ''' different elements. Each receives only the value sent under its own name. VB identifiers
        ''' ignore case, so only the leading underscore keeps them from clashing. Removing it, or
        ''' merging the two, would lose one of the values or fail to build.
        ''' </summary>
        Private _Buque_suministradoField As String
        
        ''' <summary>
        ''' Filled independently of _Buque_suministrado. Either, both or neither may be present in a
        ''' given message.
        ''' </summary>
        Private buque_suministradoField As String
        
        Private nidviajeField As String
        
        ''' <summary>
        ''' cantidad and capacidad_de_tanques are both unparsed text, and nothing compares one
        ''' against the other.
        ''' </summary>
        Private cantidadField As String
        
        Private capacidad_de_tanquesField As String
        
        ''' <summary>
        ''' Another identifier kept as text, with no link enforced to nidbuque on the parent record.
        ''' </summary>
        Private nidbuquesuministroField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmuelle() As String
            Get
                Return Me.nidmuelleField
            End Get
            Set
                Me.nidmuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_suministro() As String
            Get
                Return Me.tipo_de_suministroField
            End Get
            Set
                Me.tipo_de_suministroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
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
        Public Property nidtiposuministro() As String
            Get
                Return Me.nidtiposuministroField
            End Get
            Set
                Me.nidtiposuministroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_del_Muelle() As String
            Get
                Return Me.nombre_del_MuelleField
            End Get
            Set
                Me.nombre_del_MuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipocombustible() As String
            Get
                Return Me.nidtipocombustibleField
            End Get
            Set
                Me.nidtipocombustibleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Combustible() As String
            Get
                Return Me.tipo_de_CombustibleField
            End Get
            Set
                Me.tipo_de_CombustibleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property _Buque_suministrado() As String
            Get
                Return Me._Buque_suministradoField
            End Get
            Set
                ' Assigning Nothing writes this element as nil. It does not clear or affect
                ' buque_suministrado.
                Me._Buque_suministradoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque_suministrado() As String
            Get
                Return Me.buque_suministradoField
            End Get
            Set
                ' Independent of _Buque_suministrado. Setting one never changes the other.
                Me.buque_suministradoField = value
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
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad_de_tanques() As String
            Get
                Return Me.capacidad_de_tanquesField
            End Get
            Set
                Me.capacidad_de_tanquesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuquesuministro() As String
            Get
                Return Me.nidbuquesuministroField
            End Get
            Set
                Me.nidbuquesuministroField = value
            End Set
        End Property
    End Class
    
End Namespace
