Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' Every class here has the same shape: one private field per property, accessors that only
    ''' store and return, and XmlElement with IsNullable on every property. The XML element name is
    ''' the property name, spelled and cased exactly as declared. The type sits in the namespace
    ''' given in XmlType. Renaming a property, changing its case or changing the namespace leaves
    ''' the service unable to match the element. The private field names only matter to formatters
    ''' that use SerializableAttribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleTraspaleo
        
        ''' <summary>
        ''' XmlSerializer writes public properties in the order they are declared, so moving a
        ''' property changes the element order the service receives. It also needs a public
        ''' parameterless constructor. None is declared, so the default one exists. Adding a
        ''' constructor with parameters and no parameterless one makes serialization of this type
        ''' fail.
        ''' </summary>
        Private descripcionMercanciaField As String
        
        Private selloDestinoField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        ''' <summary>
        ''' With IsNullable set, Nothing is sent as an element marked xsi:nil, not left out. A value
        ''' of 0 is sent as a literal 0, so the service can tell the two apart. Long is 64-bit; an
        ''' incoming value past 9223372036854775807 makes deserialization throw.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private marcaField As String
        
        ''' <summary>
        ''' Nested objects are written out in full, not as keys. If the same Empresas instance is
        ''' assigned to both nidagenteaduanal and nidempresarecinto, it is written twice and read
        ''' back as two separate objects.
        ''' </summary>
        Private nidagenteaduanalField As Empresas
        
        Private selloOrigenField As String
        
        ''' <summary>
        ''' Doubles are written with invariant formatting. 1234.5 goes out as 1234.5 even where
        ''' regional settings use a comma, and Nothing goes out as a nil element, never as 0.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        Private nidtipotraspaleoField As TipoTraspaleos
        
        Private numeroGafeteField As String
        
        Private contenedorOrigenField As String
        
        Private nidempresarecintoField As Empresas
        
        Private articulo23Field As String
        
        Private patenteField As String
        
        Private contenedorDestinoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcionMercancia() As String
            Get
                Return Me.descripcionMercanciaField
            End Get
            Set
                ' The setter stores the value as given. Negative, zero or blank values pass
                ' through here unchecked and reach the service as they are.
                Me.descripcionMercanciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selloDestino() As String
            Get
                Return Me.selloDestinoField
            End Get
            Set
                Me.selloDestinoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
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
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagenteaduanal() As Empresas
            Get
                Return Me.nidagenteaduanalField
            End Get
            Set
                Me.nidagenteaduanalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selloOrigen() As String
            Get
                Return Me.selloOrigenField
            End Get
            Set
                Me.selloOrigenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipotraspaleo() As TipoTraspaleos
            Get
                Return Me.nidtipotraspaleoField
            End Get
            Set
                Me.nidtipotraspaleoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroGafete() As String
            Get
                Return Me.numeroGafeteField
            End Get
            Set
                Me.numeroGafeteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contenedorOrigen() As String
            Get
                Return Me.contenedorOrigenField
            End Get
            Set
                Me.contenedorOrigenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresarecinto() As Empresas
            Get
                Return Me.nidempresarecintoField
            End Get
            Set
                Me.nidempresarecintoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property articulo23() As String
            Get
                Return Me.articulo23Field
            End Get
            Set
                Me.articulo23Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contenedorDestino() As String
            Get
                Return Me.contenedorDestinoField
            End Get
            Set
                Me.contenedorDestinoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class Embalaje
        
        ''' <summary>
        ''' All three numeric fields are Long, so only whole numbers fit. A fraction has to be dealt
        ''' with before assigning.
        ''' </summary>
        Private tipoCargaField As System.Nullable(Of Long)
        
        Private embalajeField As System.Nullable(Of Long)
        
        Private tipoMercanciaField As String
        
        Private embalajem3Field As System.Nullable(Of Long)
        
        Private descEmbalajeField As String
        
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
        Public Property embalaje() As System.Nullable(Of Long)
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoMercancia() As String
            Get
                Return Me.tipoMercanciaField
            End Get
            Set
                Me.tipoMercanciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalajem3() As System.Nullable(Of Long)
            Get
                Return Me.embalajem3Field
            End Get
            Set
                Me.embalajem3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descEmbalaje() As String
            Get
                Return Me.descEmbalajeField
            End Get
            Set
                Me.descEmbalajeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleEmbarque
        
        ''' <summary>
        ''' aduanaMultiple and nidDocumento are written in full inside each shipment element. A list
        ''' of many shipments sharing one AduanaMultiple repeats it once per shipment.
        ''' </summary>
        Private justificacionField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        ''' <summary>
        ''' nidEmbalaje carries a nested Embalaje, while nombreembalaje is a separate string. Both
        ''' are sent, and no code here ties one to the other.
        ''' </summary>
        Private nidEmbalajeField As Embalaje
        
        Private nidField As System.Nullable(Of Long)
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        ''' <summary>
        ''' The full binary double is written, so arithmetic error shows on the wire. 0.1 + 0.2 is
        ''' sent as 0.30000000000000004, not 0.3.
        ''' </summary>
        Private costoField As System.Nullable(Of Double)
        
        Private nidDocumentoField As Documento
        
        Private nombreembalajeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property justificacion() As String
            Get
                Return Me.justificacionField
            End Get
            Set
                Me.justificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidEmbalaje() As Embalaje
            Get
                Return Me.nidEmbalajeField
            End Get
            Set
                Me.nidEmbalajeField = value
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
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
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
        Public Property costo() As System.Nullable(Of Double)
            Get
                Return Me.costoField
            End Get
            Set
                Me.costoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidDocumento() As Documento
            Get
                Return Me.nidDocumentoField
            End Get
            Set
                Me.nidDocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreembalaje() As String
            Get
                Return Me.nombreembalajeField
            End Get
            Set
                Me.nombreembalajeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class PlaneacionNavieras
        
        ''' <summary>
        ''' Here nidnaviera is a plain Long. In AduanaMultipleTraspaleo, by contrast, the company
        ''' references are full Empresas objects. planeacion is written as a nested element; if that
        ''' Planeacion holds this object again, serialization fails on the cycle.
        ''' </summary>
        Private tipoManiobraField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidnavieraField As System.Nullable(Of Long)
        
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
        Public Property nidnaviera() As System.Nullable(Of Long)
            Get
                Return Me.nidnavieraField
            End Get
            Set
                Me.nidnavieraField = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class TipoCombustible
        
        ''' <summary>
        ''' TipoCombustible and TipoSuministro have the same members but are distinct XML types. An
        ''' instance of one cannot be assigned where the other is declared; copy the fields across
        ''' instead.
        ''' </summary>
        Private cbajaField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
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
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class TipoSuministro
        
        ''' <summary>
        ''' Same shape as TipoCombustible, kept as its own type so each maps to its own XML type.
        ''' </summary>
        Private cbajaField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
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
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleSuministro
        
        ''' <summary>
        ''' Each reference here travels twice, once as a nested object or number and once as a name.
        ''' nidbuquesumisnitro sits beside nombrebuquesuministro, and nidmuelle beside nombremuelle.
        ''' Nothing in this class keeps each pair consistent; the caller has to fill both.
        ''' </summary>
        Private nombrebuquesuministroField As String
        
        Private nidmuelleField As System.Nullable(Of Long)
        
        Private aduanaMultipleField As AduanaMultiple
        
        ''' <summary>
        ''' The element name is taken from this property name exactly as spelled, so the spelling
        ''' has to stay as it is for the service to match it.
        ''' </summary>
        Private nidbuquesumisnitroField As Buques
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private descripcionField As String
        
        Private nidtiposuministroField As TipoSuministro
        
        ''' <summary>
        ''' Both nidtiposuministro and nidtipocombustible may be set or left Nothing independently.
        ''' Each one left Nothing goes out as a nil element.
        ''' </summary>
        Private nidtipocombustibleField As TipoCombustible
        
        Private nombremuelleField As String
        
        Private capacidadTanquesField As System.Nullable(Of Long)
        
        Private nidviajeField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' cantidad and capacidadTanques are independent Longs. Nothing here compares them, so
        ''' whatever the caller sets is sent as given.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrebuquesuministro() As String
            Get
                Return Me.nombrebuquesuministroField
            End Get
            Set
                Me.nombrebuquesuministroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmuelle() As System.Nullable(Of Long)
            Get
                Return Me.nidmuelleField
            End Get
            Set
                Me.nidmuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuquesumisnitro() As Buques
            Get
                Return Me.nidbuquesumisnitroField
            End Get
            Set
                Me.nidbuquesumisnitroField = value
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
        Public Property nidtiposuministro() As TipoSuministro
            Get
                Return Me.nidtiposuministroField
            End Get
            Set
                Me.nidtiposuministroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipocombustible() As TipoCombustible
            Get
                Return Me.nidtipocombustibleField
            End Get
            Set
                Me.nidtipocombustibleField = value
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
        Public Property capacidadTanques() As System.Nullable(Of Long)
            Get
                Return Me.capacidadTanquesField
            End Get
            Set
                Me.capacidadTanquesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As System.Nullable(Of Long)
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class PlaneacionAgenteaduanal
        
        ''' <summary>
        ''' Same layout as PlaneacionNavieras, with nidagAduanal as the Long. The same cycle rule
        ''' applies to the planeacion reference.
        ''' </summary>
        Private tipoManiobraField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidagAduanalField As System.Nullable(Of Long)
        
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
        Public Property nidagAduanal() As System.Nullable(Of Long)
            Get
                Return Me.nidagAduanalField
            End Get
            Set
                Me.nidagAduanalField = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleVacios
        
        ''' <summary>
        ''' tipocontenedor as a String and nidtipocontenedor as a Long are stored independently. The
        ''' caller keeps them in agreement.
        ''' </summary>
        Private tipocontenedorField As String
        
        Private numerocontenedorField As String
        
        Private nidtipocontenedorField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' aduanaMultiple is written in full for every empty-container record. Shared instances are
        ''' duplicated in the XML and read back as separate objects.
        ''' </summary>
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The Documento property is named documento here but niddocumento in the sibling classes,
        ''' and the element name follows the property name. Code that handles these classes together
        ''' must use the right name for each.
        ''' </summary>
        Private documentoField As Documento
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocontenedor() As String
            Get
                Return Me.tipocontenedorField
            End Get
            Set
                Me.tipocontenedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numerocontenedor() As String
            Get
                Return Me.numerocontenedorField
            End Get
            Set
                Me.numerocontenedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipocontenedor() As System.Nullable(Of Long)
            Get
                Return Me.nidtipocontenedorField
            End Get
            Set
                Me.nidtipocontenedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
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
        Public Property documento() As Documento
            Get
                Return Me.documentoField
            End Get
            Set
                Me.documentoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class TipoIncidencia
        
        Private nombreField As String
        
        ''' <summary>
        ''' Here cbaja is a String, while TipoCombustible and TipoSuministro declare cbaja as Long.
        ''' Code that copies cbaja between these types needs an explicit conversion, and the XML
        ''' content differs in type.
        ''' </summary>
        Private cbajaField As String
        
        Private nidField As System.Nullable(Of Long)
        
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
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class Incidencia
        
        ''' <summary>
        ''' nidincidencia holds a whole TipoIncidencia and nidusuario a whole Usuarios, not numeric
        ''' keys. Both are written as nested elements on every send.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private nidincidenciaField As TipoIncidencia
        
        Private niddocumentoField As Documento
        
        Private descripcionField As String
        
        ''' <summary>
        ''' A Usuarios left Nothing is sent as a nil element, so the service receives the element
        ''' either way.
        ''' </summary>
        Private nidusuarioField As Usuarios
        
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
        Public Property nidincidencia() As TipoIncidencia
            Get
                Return Me.nidincidenciaField
            End Get
            Set
                Me.nidincidenciaField = value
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
        Public Property nidusuario() As Usuarios
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class PlaneacionContenedores
        
        Private tipoManiobraField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' nidpuerto and nidproducto are plain Longs. The service receives only the number, never a
        ''' nested object.
        ''' </summary>
        Private nidpuertoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Each member of this list is written as a nested element. An item that points back to
        ''' this object through a planeacionContenedores property forms a cycle that XmlSerializer
        ''' cannot write.
        ''' </summary>
        Private planeacionContenedorImosListField As list
        
        ''' <summary>
        ''' Nothing here is sent as nil. The service can tell an unset product from product 0.
        ''' </summary>
        Private nidproductoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Unlike the Long nid fields, nidarea is a String, so its content is sent exactly as
        ''' given. "007" stays "007", where a Long would send 7.
        ''' </summary>
        Private nidareaField As String
        
        Private planeacionField As Planeacion
        
        ''' <summary>
        ''' peso is a nullable Double while cantidad, capacidad and ganchos are nullable Longs. Each
        ''' one left Nothing goes out as a nil element, not as 0.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' The Empresas object is written in full inside this element on every send.
        ''' </summary>
        Private empresasField As Empresas
        
        ''' <summary>
        ''' estado and tipoManiobra are free strings. Any value, including an empty one, is sent as
        ''' given.
        ''' </summary>
        Private estadoField As String
        
        ''' <summary>
        ''' cantidad, capacidad and ganchos are independent. No relation between them is checked in
        ''' this class.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private capacidadField As System.Nullable(Of Long)
        
        Private ganchosField As System.Nullable(Of Long)
        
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
        Public Property nidpuerto() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoField
            End Get
            Set
                Me.nidpuertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedorImosList() As list
            Get
                Return Me.planeacionContenedorImosListField
            End Get
            Set
                Me.planeacionContenedorImosListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidarea() As String
            Get
                Return Me.nidareaField
            End Get
            Set
                Me.nidareaField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresas() As Empresas
            Get
                Return Me.empresasField
            End Get
            Set
                Me.empresasField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad() As System.Nullable(Of Long)
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class PlaneacionContenedorImos
        
        ''' <summary>
        ''' planeacion and planeacionContenedores are separate references, each written in full. If
        ''' both reach the same Planeacion, it appears twice in the XML and comes back as two
        ''' objects.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' XmlSerializer keeps no object identity and follows this reference, writing the whole
        ''' PlaneacionContenedores with its planeacionContenedorImosList. If that list holds this
        ''' same object, the walk loops and Serialize fails with a circular-reference error. Leave
        ''' this Nothing on items placed inside their parent's list before sending.
        ''' </summary>
        Private planeacionContenedoresField As PlaneacionContenedores
        
        ''' <summary>
        ''' nidimodivision and nidimo are Double, unlike the Long nid fields elsewhere. A fractional
        ''' value such as 2.1 survives and is sent as 2.1 with invariant formatting.
        ''' </summary>
        Private nidimodivisionField As System.Nullable(Of Double)
        
        Private nidimoField As System.Nullable(Of Double)
        
        Private planeacionField As Planeacion
        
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
        Public Property planeacionContenedores() As PlaneacionContenedores
            Get
                Return Me.planeacionContenedoresField
            End Get
            Set
                Me.planeacionContenedoresField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                Return Me.nidimodivisionField
            End Get
            Set
                Me.nidimodivisionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleVehiculos
        
        ''' <summary>
        ''' placa, marca and modelo are free strings and tipocargapesada is a Long. No format or
        ''' range is enforced here.
        ''' </summary>
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private placaField As String
        
        Private marcaField As String
        
        ''' <summary>
        ''' tipocargapesada is a Long; Nothing and 0 are sent differently, as nil and as 0.
        ''' </summary>
        Private tipocargapesadaField As System.Nullable(Of Long)
        
        Private modeloField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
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
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocargapesada() As System.Nullable(Of Long)
            Get
                Return Me.tipocargapesadaField
            End Get
            Set
                Me.tipocargapesadaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
    End Class
    
End Namespace
