Option Compare Text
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class Archivos
        
        ''' <summary>
        ''' Under runtime serialization enabled by the Serializable attribute, these private field
        ''' names are the member names. Renaming a field breaks reading data stored under the old
        ''' names, while XmlSerializer goes by the public property names instead.
        ''' </summary>
        Private transporteField As System.Nullable(Of Long)
        
        Private nombreField As String
        
        Private prealtaField As System.Nullable(Of Long)
        
        Private hashField As String
        
        Private archivoField() As Byte
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private descripcionField As String
        
        Private nidtipodearchivoField As System.Nullable(Of Long)
        
        Private longitudField As System.Nullable(Of Long)
        
        Private constanciaexpedienteField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' IsNullable true means Nothing is sent as an element marked xsi:nil="true" rather than
        ''' left out, so every field goes out on every call. For String properties, Nothing (nil)
        ''' and "" (an empty element) are different on the wire. Option Compare Text only affects
        ''' string comparison operators in this file, not element names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transporte() As System.Nullable(Of Long)
            Get
                Return Me.transporteField
            End Get
            Set
                ' Setters store whatever they are given, with no range, null or consistency checks
                ' in this file. A negative nid or a zero cantidad is sent exactly as set.
                Me.transporteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property prealta() As System.Nullable(Of Long)
            Get
                Return Me.prealtaField
            End Get
            Set
                Me.prealtaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hash() As String
            Get
                Return Me.hashField
            End Get
            Set
                Me.hashField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as base64 text, so every 3 bytes become 4 characters. For example, a
        ''' 3,000,000-byte file travels as 4,000,000 characters plus the rest of the message. The
        ''' whole array is built in memory as one string when written and when read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property archivo() As Byte()
            Get
                Return Me.archivoField
            End Get
            Set
                Me.archivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When HasValue is False, nid is written as xsi:nil. On reading, a Nullable(Of Long)
        ''' element must hold either a number or the nil marker; an empty element without xsi:nil
        ''' fails to parse instead of becoming Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite its name, niddocumento holds a whole Documento object. It is written as a nested
        ''' element with all of that object's public members, not as a bare number. The same holds
        ''' for niddocumento in the other classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipodearchivo() As System.Nullable(Of Long)
            Get
                Return Me.nidtipodearchivoField
            End Get
            Set
                Me.nidtipodearchivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' longitud, hash and archivo are separate fields, and setting archivo does not update
        ''' longitud or hash. Nothing in this class keeps the three in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property longitud() As System.Nullable(Of Long)
            Get
                Return Me.longitudField
            End Get
            Set
                Me.longitudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property constanciaexpediente() As System.Nullable(Of Long)
            Get
                Return Me.constanciaexpedienteField
            End Get
            Set
                Me.constanciaexpedienteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' nidempresa and nidrol are Strings here, whereas nidempresa is a Long in
    ''' AduanaMultipleEmpresas and an Empresas object in AduanaMultipleSellos. Moving a value
    ''' between these forms needs a conversion. With Option Strict Off, a non-numeric string
    ''' assigned to the Long form fails only at run time, with InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class ClsEmpresaRoles
        
        Private nidempresaField As String
        
        Private nidrolField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrol() As String
            Get
                Return Me.nidrolField
            End Get
            Set
                Me.nidrolField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs archivofirmado, sent as base64, with certificado as text and a Usuarios object.
    ''' Nothing in this class checks that hash, certificado and archivofirmado belong together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class Firmaexpediente
        
        Private nombreField As String
        
        Private hashField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private archivofirmadoField() As Byte
        
        Private certificadoField As String
        
        Private usuariosField As Usuarios
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hash() As String
            Get
                Return Me.hashField
            End Get
            Set
                Me.hashField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Base64 on the wire, so it grows by a third. For example, a 600,000-byte signed file is
        ''' sent as 800,000 characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property archivofirmado() As Byte()
            Get
                Return Me.archivofirmadoField
            End Get
            Set
                Me.archivofirmadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property certificado() As String
            Get
                Return Me.certificadoField
            End Get
            Set
                Me.certificadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuarios() As Usuarios
            Get
                Return Me.usuariosField
            End Get
            Set
                Me.usuariosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PlaneacionCargasuelta points to its planeacion and holds planeacionCargasueltaImosList,
    ''' while PlaneacionCargasueltaImos points back to both a PlaneacionCargasuelta and a
    ''' Planeacion. XmlSerializer follows every reference and has no idea of shared objects. If an
    ''' instance can reach itself through these properties, serialization fails with a circular
    ''' reference error. An object reached twice is written twice in full and comes back as two
    ''' separate instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class PlaneacionCargasuelta
        
        Private tipoManiobraField As String
        
        Private empresasField As Empresas
        
        Private nidembalajeField As System.Nullable(Of Long)
        
        Private planeacionCargasueltaImosListField As list
        
        Private nidpuertoField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' cantidad is a Double here, while it is a Long in PlaneacionEquipos and in the Aduana
        ''' classes. Option Strict Off lets a Double be assigned to those Long properties without a
        ''' cast. The conversion then rounds half to even: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Double)
        
        Private nidproductoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' XmlSerializer writes Double values culture-invariantly, so 12.5 is sent as "12.5" even
        ''' under a locale that shows "12,5". The same applies to peso and the other Double members.
        ''' </summary>
        Private toneladasField As System.Nullable(Of Double)
        
        Private planeacionField As Planeacion
        
        Private nidareaField As System.Nullable(Of Long)
        
        Private ganchosField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresas() As Empresas
            Get
                Return Me.empresasField
            End Get
            Set
                Me.empresasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidembalaje() As System.Nullable(Of Long)
            Get
                Return Me.nidembalajeField
            End Get
            Set
                Me.nidembalajeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as list, not as an array of PlaneacionCargasueltaImos. Nothing in this class ties
        ''' its entries to this object or keeps their back-references consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionCargasueltaImosList() As list
            Get
                Return Me.planeacionCargasueltaImosListField
            End Get
            Set
                Me.planeacionCargasueltaImosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpuerto() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoField
            End Get
            Set
                Me.nidpuertoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Double)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidarea() As System.Nullable(Of Long)
            Get
                Return Me.nidareaField
            End Get
            Set
                Me.nidareaField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class AduanaMultipleEtiquetado
        
        ''' <summary>
        ''' Despite the nid prefix, this holds a full Empresas object and is written as a nested
        ''' element with all its members.
        ''' </summary>
        Private nidagenciaaduanalField As Empresas
        
        Private descripcionMercanciaField As String
        
        Private selloField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private contenedorField As String
        
        Private numeroPamaField As String
        
        Private tipoEtiquetasField As String
        
        Private retencionField As String
        
        Private pedimentoField As String
        
        Private tipoUnidadesField As TipoUnidades
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private patenteField As String
        
        Private normaField As String
        
        Private normaCampoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagenciaaduanal() As Empresas
            Get
                Return Me.nidagenciaaduanalField
            End Get
            Set
                Me.nidagenciaaduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcionMercancia() As String
            Get
                Return Me.descripcionMercanciaField
            End Get
            Set
                Me.descripcionMercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contenedor() As String
            Get
                Return Me.contenedorField
            End Get
            Set
                Me.contenedorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroPama() As String
            Get
                Return Me.numeroPamaField
            End Get
            Set
                Me.numeroPamaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoEtiquetas() As String
            Get
                Return Me.tipoEtiquetasField
            End Get
            Set
                Me.tipoEtiquetasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property retencion() As String
            Get
                Return Me.retencionField
            End Get
            Set
                Me.retencionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' pedimento is a String here but a Nullable(Of Long) in AduanaMultipleDespacho. Moving
        ''' "0012" into the Long form gives 12, losing the leading zeros. The Long form also holds
        ''' at most 19 digits, up to 9,223,372,036,854,775,807.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same TipoUnidades type is sent as nidtipoembalaje in AduanaMultipleDespacho. The
        ''' type is the same, but the element name differs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoUnidades() As TipoUnidades
            Get
                Return Me.tipoUnidadesField
            End Get
            Set
                Me.tipoUnidadesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property norma() As String
            Get
                Return Me.normaField
            End Get
            Set
                Me.normaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property normaCampo() As String
            Get
                Return Me.normaCampoField
            End Get
            Set
                Me.normaCampoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' peso is a Double and cantidad a Long. nidviaje and nidempresa hold whole Viajes and Empresas
    ''' objects that are written nested in full.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class AduanaMultipleSellos
        
        Private pesoField As System.Nullable(Of Double)
        
        Private especificacionField As String
        
        Private nidviajeField As Viajes
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidempresaField As Empresas
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private cantidadField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property especificacion() As String
            Get
                Return Me.especificacionField
            End Get
            Set
                Me.especificacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As Viajes
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As Empresas
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' This type links up to both planeacionCargasuelta and planeacion, and PlaneacionCargasuelta
    ''' carries its own planeacion too. One planning can therefore appear several times in a single
    ''' message, each copy written in full. If the back-reference leads to an object already being
    ''' written, the write fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class PlaneacionCargasueltaImos
        
        Private planeacionCargasueltaField As PlaneacionCargasuelta
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' nidimodivision and nidimo are Double, unlike the Long nid members. A Double holds whole
        ''' numbers exactly only up to 2^53, which is 9,007,199,254,740,992, and larger integers
        ''' lose their lowest digits.
        ''' </summary>
        Private nidimodivisionField As System.Nullable(Of Double)
        
        Private nidimoField As System.Nullable(Of Double)
        
        Private planeacionField As Planeacion
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionCargasuelta() As PlaneacionCargasuelta
            Get
                Return Me.planeacionCargasueltaField
            End Get
            Set
                Me.planeacionCargasueltaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                Return Me.nidimodivisionField
            End Get
            Set
                Me.nidimodivisionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' Despacho embeds whole Documento, Empresas, Viajes, TipoDespachos and TipoUnidades objects.
    ''' Each one is written in full, so the message grows with the size of those objects, not by one
    ''' number apiece.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class AduanaMultipleDespacho
        
        Private justificacionField As String
        
        Private registrobuqueField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private descripcionField As String
        
        Private dimensionesField As String
        
        Private nidEmpresaField As Empresas
        
        ''' <summary>
        ''' A Long here, unlike the String pedimento in AduanaMultipleEtiquetado. Under Option
        ''' Strict Off, assigning a non-numeric string to it compiles but throws
        ''' InvalidCastException at run time.
        ''' </summary>
        Private pedimentoField As System.Nullable(Of Long)
        
        Private numeroserieField As String
        
        Private nidviajeField As Viajes
        
        Private cantidadField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A whole TipoDespachos object, so its cbaja, nid and descripcion all travel with every
        ''' despacho.
        ''' </summary>
        Private nidtipodespachoField As TipoDespachos
        
        Private nidtipoembalajeField As TipoUnidades
        
        Private lugardespachoField As String
        
        Private conocimientoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property justificacion() As String
            Get
                Return Me.justificacionField
            End Get
            Set
                Me.justificacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registrobuque() As String
            Get
                Return Me.registrobuqueField
            End Get
            Set
                Me.registrobuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dimensiones() As String
            Get
                Return Me.dimensionesField
            End Get
            Set
                Me.dimensionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidEmpresa() As Empresas
            Get
                Return Me.nidEmpresaField
            End Get
            Set
                Me.nidEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As System.Nullable(Of Long)
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroserie() As String
            Get
                Return Me.numeroserieField
            End Get
            Set
                Me.numeroserieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As Viajes
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipodespacho() As TipoDespachos
            Get
                Return Me.nidtipodespachoField
            End Get
            Set
                Me.nidtipodespachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipoembalaje() As TipoUnidades
            Get
                Return Me.nidtipoembalajeField
            End Get
            Set
                Me.nidtipoembalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property lugardespacho() As String
            Get
                Return Me.lugardespachoField
            End Get
            Set
                Me.lugardespachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property conocimiento() As String
            Get
                Return Me.conocimientoField
            End Get
            Set
                Me.conocimientoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' tipoMaterial, tipoHerramienta and tipoEquipo are three independent optional Longs. Any of
    ''' them may be Nothing, and each unset one is sent as xsi:nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class AduanaMultipleMaterial
        
        Private tipoMaterialField As System.Nullable(Of Long)
        
        Private tipoHerramientaField As System.Nullable(Of Long)
        
        Private tipoEquipoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' aduanaMultipleMaterialdetList is typed as list, not as an array of
        ''' AduanaMultipleMaterialdet. Its contents are governed by that type, and nothing here ties
        ''' its entries back to this object.
        ''' </summary>
        Private aduanaMultipleMaterialdetListField As list
        
        Private descripcionTrabajosField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private nombrePropietarioField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoMaterial() As System.Nullable(Of Long)
            Get
                Return Me.tipoMaterialField
            End Get
            Set
                Me.tipoMaterialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoHerramienta() As System.Nullable(Of Long)
            Get
                Return Me.tipoHerramientaField
            End Get
            Set
                Me.tipoHerramientaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoEquipo() As System.Nullable(Of Long)
            Get
                Return Me.tipoEquipoField
            End Get
            Set
                Me.tipoEquipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleMaterialdetList() As list
            Get
                Return Me.aduanaMultipleMaterialdetListField
            End Get
            Set
                Me.aduanaMultipleMaterialdetListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcionTrabajos() As String
            Get
                Return Me.descripcionTrabajosField
            End Get
            Set
                Me.descripcionTrabajosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrePropietario() As String
            Get
                Return Me.nombrePropietarioField
            End Get
            Set
                Me.nombrePropietarioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A detail refers to its aduanaMultipleMaterial and to an aduanaMultiple, and
    ''' AduanaMultipleMaterial refers to aduanaMultiple as well. The same AduanaMultiple can be
    ''' written more than once per message. If a detail's aduanaMultipleMaterial leads back to an
    ''' object already being written, serialization fails with a circular reference error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class AduanaMultipleMaterialdet
        
        Private aduanaMultipleMaterialField As AduanaMultipleMaterial
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private destinoProcedenciaField As String
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        Private unidadField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleMaterial() As AduanaMultipleMaterial
            Get
                Return Me.aduanaMultipleMaterialField
            End Get
            Set
                Me.aduanaMultipleMaterialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property destinoProcedencia() As String
            Get
                Return Me.destinoProcedenciaField
            End Get
            Set
                Me.destinoProcedenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PlaneacionEquipos carries its own planeacion reference. Sending it alongside a
    ''' PlaneacionCargasuelta for the same planning writes that Planeacion once per object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class PlaneacionEquipos
        
        Private tipoManiobraField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private observacionesField As String
        
        ''' <summary>
        ''' nidequipos is a plain Long, unlike members such as niddocumento that hold objects, so
        ''' only the number is sent.
        ''' </summary>
        Private nidequiposField As System.Nullable(Of Long)
        
        Private planeacionField As Planeacion
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidequipos() As System.Nullable(Of Long)
            Get
                Return Me.nidequiposField
            End Get
            Set
                Me.nidequiposField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' This type is embedded whole wherever it is used, so a change in its members changes every
    ''' AduanaMultipleDespacho message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class TipoDespachos
        
        ''' <summary>
        ''' cbaja is an optional Long, written as xsi:nil when unset, and this class places no range
        ''' on it.
        ''' </summary>
        Private cbajaField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' Here nidempresa is a plain Nullable(Of Long), so only the number is sent. Elsewhere the
    ''' member of the same name holds a whole Empresas object or a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/"),  _
     System.SerializableAttribute()>  _
    Public Class AduanaMultipleEmpresas
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidempresaField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultiple() As AduanaMultiple
            Get
                Return Me.aduanaMultipleField
            End Get
            Set
                Me.aduanaMultipleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Long, so a String value from ClsEmpresaRoles must be numeric and fit in 19 digits
        ''' before it can be stored here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As Documento
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
End Namespace
