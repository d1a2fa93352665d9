Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' Planning record exchanged with the service through XmlSerializer. Each element name is taken
    ''' from its property name and is case-sensitive, so renaming a property changes the XML the
    ''' service receives. The XmlType namespace must match the service schema exactly, or elements
    ''' are written and expected in a namespace the service does not use. The web-reference tool
    ''' produces this file, so hand edits are lost when the reference is updated.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion
        
        ''' <summary>
        ''' The impo-prefixed fields form a second set alongside the unprefixed ones, such as
        ''' impocantidadCamiones beside cantidadCamiones and impopctFfcc beside pctFfcc. Each of
        ''' these is sent as its own element, and nothing in this class ties a pair's values
        ''' together.
        ''' </summary>
        Private impocantidadCamionesField As System.Nullable(Of Long)
        
        Private tonelastotalesField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Every list-typed member uses the service's own list type, not an array or a .NET
        ''' collection, so it serializes through that type's members.
        ''' </summary>
        Private planeacionContenedoresListField As list
        
        Private impoterminocargaField As String
        
        Private planeacionCargasueltaImosListField As list
        
        Private planeacionContenedorImosListField As list
        
        Private nidnavieraField As System.Nullable(Of Long)
        
        Private cantidadFfccField As System.Nullable(Of Long)
        
        Private observacionesField As String
        
        Private planeacionCargasueltaListField As list
        
        Private impoganchostotalesField As System.Nullable(Of Long)
        
        Private planeacionNavierasListField As list
        
        Private planeacionManiobristasListField As list
        
        Private planeacionEquiposListField As list
        
        Private impocantidadFfccField As System.Nullable(Of Long)
        
        Private impoobservacionesField As String
        
        Private impopctFfccField As System.Nullable(Of Long)
        
        Private pctAlmacenField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' impotoneladastotales is the one plain Double here. It is not Nullable and has no
        ''' XmlElement attribute, so it is always written. When the element is absent on read it
        ''' stays 0. Unlike tonelastotales, a value of 0 and "not given" cannot be told apart.
        ''' </summary>
        Private impotoneladastotalesField As Double
        
        Private expoterminocargaField As String
        
        Private cantidadpasajerosField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As System.Nullable(Of Long)
        
        Private planeacionRecintosListField As list
        
        Private cantidadCamionesField As System.Nullable(Of Long)
        
        Private mciapeligrosaField As String
        
        Private pctFfccField As System.Nullable(Of Long)
        
        Private pctCamionesField As System.Nullable(Of Long)
        
        Private ganchostotalesField As System.Nullable(Of Long)
        
        Private nidviajeField As System.Nullable(Of Long)
        
        Private planeacionVehiculosListField As list
        
        Private impopctAlmacenField As System.Nullable(Of Long)
        
        Private planeacionAgenteaduanalListField As list
        
        Private impopctCamionesField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Every property marked IsNullable:=true writes Nothing as an empty element with
        ''' xsi:nil="true" rather than leaving the element out, and reads xsi:nil back as Nothing.
        ''' For example, Nothing gives &lt;impocantidadCamiones xsi:nil="true" /&gt;, while 0 gives
        ''' &lt;impocantidadCamiones&gt;0&lt;/impocantidadCamiones&gt;. These are two different
        ''' values on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impocantidadCamiones() As System.Nullable(Of Long)
            Get
                Return Me.impocantidadCamionesField
            End Get
            Set
                Me.impocantidadCamionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonelastotales() As System.Nullable(Of Double)
            Get
                Return Me.tonelastotalesField
            End Get
            Set
                Me.tonelastotalesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A list left as Nothing is sent as an xsi:nil element. It does not become an empty list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedoresList() As list
            Get
                Return Me.planeacionContenedoresListField
            End Get
            Set
                Me.planeacionContenedoresListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For the String properties, an empty string is written as an empty element. Nothing is
        ''' written as a nil element instead, so "" and Nothing reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impoterminocarga() As String
            Get
                Return Me.impoterminocargaField
            End Get
            Set
                Me.impoterminocargaField = value
            End Set
        End Property
        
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
        Public Property planeacionContenedorImosList() As list
            Get
                Return Me.planeacionContenedorImosListField
            End Get
            Set
                Me.planeacionContenedorImosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidnaviera() As System.Nullable(Of Long)
            Get
                Return Me.nidnavieraField
            End Get
            Set
                Me.nidnavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadFfcc() As System.Nullable(Of Long)
            Get
                Return Me.cantidadFfccField
            End Get
            Set
                Me.cantidadFfccField = value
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
        Public Property planeacionCargasueltaList() As list
            Get
                Return Me.planeacionCargasueltaListField
            End Get
            Set
                Me.planeacionCargasueltaListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impoganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.impoganchostotalesField
            End Get
            Set
                Me.impoganchostotalesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionNavierasList() As list
            Get
                Return Me.planeacionNavierasListField
            End Get
            Set
                Me.planeacionNavierasListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionManiobristasList() As list
            Get
                Return Me.planeacionManiobristasListField
            End Get
            Set
                Me.planeacionManiobristasListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionEquiposList() As list
            Get
                Return Me.planeacionEquiposListField
            End Get
            Set
                Me.planeacionEquiposListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impocantidadFfcc() As System.Nullable(Of Long)
            Get
                Return Me.impocantidadFfccField
            End Get
            Set
                Me.impocantidadFfccField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impoobservaciones() As String
            Get
                Return Me.impoobservacionesField
            End Get
            Set
                Me.impoobservacionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The pct fields in this class are Long and hold whole numbers only. Option Strict is Off,
        ''' so assigning a Double such as 37.5 compiles and stores 38. 36.5 stores 36, because the
        ''' conversion rounds halves to even.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impopctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.impopctFfccField
            End Get
            Set
                Me.impopctFfccField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same whole-number rule as the other pct fields. A fractional value is rounded when
        ''' assigned, not rejected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.pctAlmacenField
            End Get
            Set
                Me.pctAlmacenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property can never produce an xsi:nil element. Code that clears the other
        ''' totals with Nothing has to put 0 here instead.
        ''' </summary>
        Public Property impotoneladastotales() As Double
            Get
                Return Me.impotoneladastotalesField
            End Get
            Set
                Me.impotoneladastotalesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property expoterminocarga() As String
            Get
                Return Me.expoterminocargaField
            End Get
            Set
                Me.expoterminocargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadpasajeros() As System.Nullable(Of Long)
            Get
                Return Me.cantidadpasajerosField
            End Get
            Set
                Me.cantidadpasajerosField = value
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
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionRecintosList() As list
            Get
                Return Me.planeacionRecintosListField
            End Get
            Set
                Me.planeacionRecintosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadCamiones() As System.Nullable(Of Long)
            Get
                Return Me.cantidadCamionesField
            End Get
            Set
                Me.cantidadCamionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores any string it is given. No value is checked or normalised on this
        ''' side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mciapeligrosa() As String
            Get
                Return Me.mciapeligrosaField
            End Get
            Set
                Me.mciapeligrosaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.pctFfccField
            End Get
            Set
                Me.pctFfccField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.pctCamionesField
            End Get
            Set
                Me.pctCamionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.ganchostotalesField
            End Get
            Set
                Me.ganchostotalesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As System.Nullable(Of Long)
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionVehiculosList() As list
            Get
                Return Me.planeacionVehiculosListField
            End Get
            Set
                Me.planeacionVehiculosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impopctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.impopctAlmacenField
            End Get
            Set
                Me.impopctAlmacenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionAgenteaduanalList() As list
            Get
                Return Me.planeacionAgenteaduanalListField
            End Get
            Set
                Me.planeacionAgenteaduanalListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impopctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.impopctCamionesField
            End Get
            Set
                Me.impopctCamionesField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Child record that refers back to a Planeacion. XmlSerializer cannot serialize object cycles.
    ''' If planeacion points to an object whose members lead back to this record, serialization
    ''' throws, so any such cycle must be broken before sending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionRecintos
        
        Private tipoManiobraField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private empreasField As Empresas
        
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
        
        ''' <summary>
        ''' The element is spelled empreas, unlike empresas in PlaneacionVehiculos and EmpresaRoles.
        ''' That spelling is part of the wire format, so it has to match the service rather than the
        ''' other classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empreas() As Empresas
            Get
                Return Me.empreasField
            End Get
            Set
                Me.empreasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a whole Planeacion, serialized as a nested element with all of its fields and
        ''' lists. This is not just an identifier, so a large planning record is repeated inside
        ''' every child that carries it.
        ''' </summary>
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
    ''' Shrinkage entry for a multiple-customs document. It carries its own address fields as
    ''' separate elements, and nothing here checks them against the company held in nidempresa.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleMermas
        
        Private razonsocialField As String
        
        Private ciudadField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private cantidadenblField As System.Nullable(Of Double)
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Despite the nid prefix, this holds an Empresas object and serializes as a nested
        ''' element, not a bare number.
        ''' </summary>
        Private nidempresaField As Empresas
        
        ''' <summary>
        ''' As with nidempresa, this is a full Documento object sent as a nested element.
        ''' </summary>
        Private niddocumentoField As Documento
        
        Private descripcionField As String
        
        Private coloniaField As String
        
        ''' <summary>
        ''' pedimento is a Long here but a String in AduanaMultipleMuestras, so moving a value
        ''' between the two needs an explicit conversion. Leading zeros do not survive the Long:
        ''' text "0123" is stored as 123.
        ''' </summary>
        Private pedimentoField As System.Nullable(Of Long)
        
        Private destinoField As String
        
        ''' <summary>
        ''' noexterior is a Long while nointerior is a String. An exterior number can only be
        ''' digits, so a value such as "12B" cannot be held here.
        ''' </summary>
        Private noexteriorField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Kept as text, so leading zeros survive: "01000" stays five characters.
        ''' </summary>
        Private cpField As String
        
        Private estadoField As String
        
        ''' <summary>
        ''' A Double, so fractions such as 12.5 are kept, unlike the Long pct fields in Planeacion.
        ''' The class computes nothing from cantidad or cantidadenbl, and this value is sent exactly
        ''' as assigned.
        ''' </summary>
        Private porcentajedeltotalField As System.Nullable(Of Double)
        
        Private nointeriorField As String
        
        ''' <summary>
        ''' cantidad is a Double in this class but a Long in AduanaMultipleMuestras and
        ''' PlaneacionVehiculos. Copying 2.5 into one of those with Option Strict Off stores 2,
        ''' because halves round to even.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Double)
        
        Private procesodestruccionField As String
        
        Private calleField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property razonsocial() As String
            Get
                Return Me.razonsocialField
            End Get
            Set
                Me.razonsocialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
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
        Public Property cantidadenbl() As System.Nullable(Of Double)
            Get
                Return Me.cantidadenblField
            End Get
            Set
                Me.cantidadenblField = value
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
        Public Property nidempresa() As Empresas
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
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
        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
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
        Public Property destino() As String
            Get
                Return Me.destinoField
            End Get
            Set
                Me.destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property noexterior() As System.Nullable(Of Long)
            Get
                Return Me.noexteriorField
            End Get
            Set
                Me.noexteriorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cp() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property porcentajedeltotal() As System.Nullable(Of Double)
            Get
                Return Me.porcentajedeltotalField
            End Get
            Set
                Me.porcentajedeltotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nointerior() As String
            Get
                Return Me.nointeriorField
            End Get
            Set
                Me.nointeriorField = value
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
        Public Property procesodestruccion() As String
            Get
                Return Me.procesodestruccionField
            End Get
            Set
                Me.procesodestruccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Anchorage permit record. nombrebuque and nidbuque are both sent, and nothing here keeps the
    ''' name text consistent with the Buques object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class CaptPermisofondeo
        
        Private nombrebuqueField As String
        
        Private consignatariaField As String
        
        ''' <summary>
        ''' caladoPopa and caladoProa are independent Nullable values. One can be sent with a number
        ''' and the other as nil.
        ''' </summary>
        Private caladoPopaField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' toneladasBrutas and toneladasNetas are stored and sent as given. No relation between
        ''' them is checked here.
        ''' </summary>
        Private toneladasBrutasField As System.Nullable(Of Double)
        
        Private objetoFondeoField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A Documento object sent as a nested element, not an identifier.
        ''' </summary>
        Private niddocumentoField As Documento
        
        Private nidbuqueField As Buques
        
        Private banderaField As String
        
        Private caladoProaField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Note the capital V in nidViaje, unlike nidviaje in Planeacion. The element name follows
        ''' the property name exactly, so the two spellings are not interchangeable.
        ''' </summary>
        Private nidViajeField As Viajes
        
        Private toneladasNetasField As System.Nullable(Of Double)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrebuque() As String
            Get
                Return Me.nombrebuqueField
            End Get
            Set
                Me.nombrebuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property consignataria() As String
            Get
                Return Me.consignatariaField
            End Get
            Set
                Me.consignatariaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property caladoPopa() As System.Nullable(Of Double)
            Get
                Return Me.caladoPopaField
            End Get
            Set
                Me.caladoPopaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladasBrutas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasBrutasField
            End Get
            Set
                Me.toneladasBrutasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objetoFondeo() As String
            Get
                Return Me.objetoFondeoField
            End Get
            Set
                Me.objetoFondeoField = value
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
        Public Property nidbuque() As Buques
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bandera() As String
            Get
                Return Me.banderaField
            End Get
            Set
                Me.banderaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property caladoProa() As System.Nullable(Of Double)
            Get
                Return Me.caladoProaField
            End Get
            Set
                Me.caladoProaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidViaje() As Viajes
            Get
                Return Me.nidViajeField
            End Get
            Set
                Me.nidViajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladasNetas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasNetasField
            End Get
            Set
                Me.toneladasNetasField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Computer-equipment entry for a multiple-customs document. All descriptive fields are
    ''' strings, so values such as serie and numeroFactura keep their exact text, including leading
    ''' zeros.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleComputo
        
        Private serieField As String
        
        Private responsableField As String
        
        Private destinoField As String
        
        Private numeroFacturaField As String
        
        ''' <summary>
        ''' Like the other aduanaMultiple properties, this holds the parent AduanaMultiple object
        ''' and serializes it as a nested element. XmlSerializer throws if that object's members
        ''' lead back to this record.
        ''' </summary>
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private descripcionField As String
        
        Private marcaField As String
        
        Private observacionesField As String
        
        Private modeloField As String
        
        Private usoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property responsable() As String
            Get
                Return Me.responsableField
            End Get
            Set
                Me.responsableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property destino() As String
            Get
                Return Me.destinoField
            End Get
            Set
                Me.destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroFactura() As String
            Get
                Return Me.numeroFacturaField
            End Get
            Set
                Me.numeroFacturaField = value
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
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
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
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property uso() As String
            Get
                Return Me.usoField
            End Get
            Set
                Me.usoField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Samples entry for a multiple-customs document. cantidad is a Long here, so counts are whole
    ''' numbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleMuestras
        
        ''' <summary>
        ''' Holds a TipoUnidades object sent as a nested element, not a code or an id.
        ''' </summary>
        Private tipoUnidadesField As TipoUnidades
        
        Private justificacionField As String
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidempresaField As Empresas
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private nombreImportadorField As String
        
        Private descripcionField As String
        
        Private lotesField As String
        
        ''' <summary>
        ''' pedimento is a String here and a Long in AduanaMultipleMermas. Text with letters or
        ''' leading zeros fits here but cannot be copied there unchanged.
        ''' </summary>
        Private pedimentoField As String
        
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
        Public Property justificacion() As String
            Get
                Return Me.justificacionField
            End Get
            Set
                Me.justificacionField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreImportador() As String
            Get
                Return Me.nombreImportadorField
            End Get
            Set
                Me.nombreImportadorField = value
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
        Public Property lotes() As String
            Get
                Return Me.lotesField
            End Get
            Set
                Me.lotesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Links a company to a role. It carries both the Empresas object and a separate nidempresa
    ''' number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class EmpresaRoles
        
        ''' <summary>
        ''' Both empresas and nidempresa are serialized. Nothing here keeps nidempresa equal to any
        ''' identifier inside the object, so the two can disagree when sent.
        ''' </summary>
        Private empresasField As Empresas
        
        Private nidempresaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A plain number, not an object. Like every Nullable here, Nothing is sent as xsi:nil.
        ''' </summary>
        Private nidrolesempresaField As System.Nullable(Of Long)
        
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
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrolesempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidrolesempresaField
            End Get
            Set
                Me.nidrolesempresaField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Vehicle line of a planning record. It refers back to Planeacion, so the same cycle rule as
    ''' PlaneacionRecintos applies when serializing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionVehiculos
        
        Private tipoManiobraField As String
        
        ''' <summary>
        ''' peso is a Double and keeps fractions such as 1500.75. cantidad and ganchos are Long and
        ''' take whole numbers only.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' The nid-prefixed members of this class are plain numbers, unlike the object-typed nid
        ''' properties in the customs and permit classes.
        ''' </summary>
        Private nidmarcaField As System.Nullable(Of Long)
        
        Private empresasField As Empresas
        
        Private nidpuertoField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private nidproductoField As System.Nullable(Of Long)
        
        Private nidmodeloField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Holds the whole parent Planeacion. Serializing a vehicle line therefore also writes the
        ''' parent's fields and lists, unless this is Nothing.
        ''' </summary>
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
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmarca() As System.Nullable(Of Long)
            Get
                Return Me.nidmarcaField
            End Get
            Set
                Me.nidmarcaField = value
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
        Public Property cantidad() As System.Nullable(Of Long)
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
        Public Property nidmodelo() As System.Nullable(Of Long)
            Get
                Return Me.nidmodeloField
            End Get
            Set
                Me.nidmodeloField = value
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
    
    ''' <summary>
    ''' Transshipment type record with only three elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class TipoTraspaleos
        
        ''' <summary>
        ''' cbaja is a String, not a Boolean, so whatever value it holds is passed through unchanged
        ''' in both directions.
        ''' </summary>
        Private cbajaField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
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
    
End Namespace
