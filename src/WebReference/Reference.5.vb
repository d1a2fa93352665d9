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
    Public Class ClsAduanaMultipleDespacho
        Inherits Object
        
        ''' <summary>
        ''' SerializableAttribute makes these private field names part of the runtime serialized
        ''' form. Renaming one breaks reading data saved under the old name. XmlSerializer ignores
        ''' the fields and works through the public properties.
        ''' </summary>
        Private justificacionField As String
        
        Private lugar_de_DespachoField As String
        
        Private nidembalajeField As String
        
        Private registrobuqueField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        Private nidempresaField As String
        
        Private niddocumentoField As String
        
        Private descripcionField As String
        
        Private dimensionesField As String
        
        Private tipo_de_despachoField As String
        
        Private pedimentoField As String
        
        Private recinto_DepositoField As String
        
        Private numeroserieField As String
        
        Private nidviajeField As String
        
        Private nombre_de_buqueField As String
        
        Private cantidadField As String
        
        Private nidtipodespachoField As String
        
        Private tipo_de_EmbalajeField As String
        
        Private conocimientoField As String
        
        Private fechaarriboField As String
        
        ''' <summary>
        ''' With IsNullable true, Nothing is written as an element marked xsi:nil="true" instead of
        ''' being left out. An empty string is written as an empty element, so the two reach the
        ''' service as different values. The same holds for every property in this file.
        ''' </summary>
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
        Public Property lugar_de_Despacho() As String
            Get
                Return Me.lugar_de_DespachoField
            End Get
            Set
                Me.lugar_de_DespachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidembalaje() As String
            Get
                Return Me.nidembalajeField
            End Get
            Set
                Me.nidembalajeField = value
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
        
        ''' <summary>
        ''' This element is named nidaduanamultiple in all lower case, while the company and
        ''' labelling records use nidaduanaMultiple. XML names are case sensitive, so these are
        ''' different elements. Changing either spelling changes what the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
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
        Public Property niddocumento() As String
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
        Public Property tipo_de_despacho() As String
            Get
                Return Me.tipo_de_despachoField
            End Get
            Set
                Me.tipo_de_despachoField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recinto_Deposito() As String
            Get
                Return Me.recinto_DepositoField
            End Get
            Set
                Me.recinto_DepositoField = value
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
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_buque() As String
            Get
                Return Me.nombre_de_buqueField
            End Get
            Set
                Me.nombre_de_buqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, not a number: "10", "10.0" and "" all pass through unchanged. Any parsing is
        ''' left to whoever reads the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipodespacho() As String
            Get
                Return Me.nidtipodespachoField
            End Get
            Set
                Me.nidtipodespachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Embalaje() As String
            Get
                Return Me.tipo_de_EmbalajeField
            End Get
            Set
                Me.tipo_de_EmbalajeField = value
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
        
        ''' <summary>
        ''' A String, so the date travels in whatever text form the caller supplies. No date parsing
        ''' or culture conversion happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaarribo() As String
            Get
                Return Me.fechaarriboField
            End Get
            Set
                Me.fechaarriboField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Samples record of the multiple-customs set. All values are Strings, so cantidad and lotes
    ''' are sent as the caller wrote them, with no range or format check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleMuestras
        Inherits Object
        
        Private justificacionField As String
        
        Private recintoField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        Private nidempresaField As String
        
        Private niddocumentoField As String
        
        Private descripcionField As String
        
        Private tipo_Unidad_de_MercanciaField As String
        
        Private pedimentoField As String
        
        Private nidtipounidadesField As String
        
        Private cantidadField As String
        
        Private nombre_de_importadorField As String
        
        Private lotesField As String
        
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
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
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
        Public Property niddocumento() As String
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
        Public Property tipo_Unidad_de_Mercancia() As String
            Get
                Return Me.tipo_Unidad_de_MercanciaField
            End Get
            Set
                Me.tipo_Unidad_de_MercanciaField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipounidades() As String
            Get
                Return Me.nidtipounidadesField
            End Get
            Set
                Me.nidtipounidadesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_importador() As String
            Get
                Return Me.nombre_de_importadorField
            End Get
            Set
                Me.nombre_de_importadorField = value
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
    End Class
    
    ''' <summary>
    ''' Company entry within a multiple-customs record. Its link property is nidaduanaMultiple with
    ''' a capital M, unlike the dispatch record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleEmpresas
        Inherits Object
        
        Private nombreField As String
        
        Private recintoField As String
        
        Private nidempresaField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private nidaduanaMultipleField As String
        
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
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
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
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Capital M here, unlike the dispatch and samples records; keep this spelling as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanaMultiple() As String
            Get
                Return Me.nidaduanaMultipleField
            End Get
            Set
                Me.nidaduanaMultipleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Labelling record of the multiple-customs set. All values are Strings, so cantidad and the id
    ''' properties carry no numeric check. The link property is spelled nidaduanaMultiple.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleEtiquetado
        Inherits Object
        
        Private nidagenciaaduanalField As String
        
        Private nombre_de_agenciaaduanalField As String
        
        Private tipo_de_etiquetasField As String
        
        Private numero_de_pamaField As String
        
        Private selloField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private contenedorField As String
        
        Private descripcion_mercanciaField As String
        
        Private retencionField As String
        
        Private pedimentoField As String
        
        Private tipo_de_Unidad_de_MercanciaField As String
        
        Private nidtipounidadesField As String
        
        Private cantidadField As String
        
        Private norma_campoField As String
        
        Private patenteField As String
        
        Private normaField As String
        
        Private nidaduanaMultipleField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagenciaaduanal() As String
            Get
                Return Me.nidagenciaaduanalField
            End Get
            Set
                Me.nidagenciaaduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_agenciaaduanal() As String
            Get
                Return Me.nombre_de_agenciaaduanalField
            End Get
            Set
                Me.nombre_de_agenciaaduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_etiquetas() As String
            Get
                Return Me.tipo_de_etiquetasField
            End Get
            Set
                Me.tipo_de_etiquetasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_de_pama() As String
            Get
                Return Me.numero_de_pamaField
            End Get
            Set
                Me.numero_de_pamaField = value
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
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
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
        Public Property descripcion_mercancia() As String
            Get
                Return Me.descripcion_mercanciaField
            End Get
            Set
                Me.descripcion_mercanciaField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Unidad_de_Mercancia() As String
            Get
                Return Me.tipo_de_Unidad_de_MercanciaField
            End Get
            Set
                Me.tipo_de_Unidad_de_MercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipounidades() As String
            Get
                Return Me.nidtipounidadesField
            End Get
            Set
                Me.nidtipounidadesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property norma_campo() As String
            Get
                Return Me.norma_campoField
            End Get
            Set
                Me.norma_campoField = value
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
        Public Property nidaduanaMultiple() As String
            Get
                Return Me.nidaduanaMultipleField
            End Get
            Set
                Me.nidaduanaMultipleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Attached-file record. archivo carries the content as bytes. nidtipodearchivo is the only
    ''' typed number here; the rest are Strings passed through unchecked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsArchivos
        Inherits Object
        
        Private transporteField As String
        
        Private nombreField As String
        
        Private prealtaField As String
        
        Private hashField As String
        
        Private archivoField() As Byte
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private descripcionField As String
        
        Private nidtipodearchivoField As System.Nullable(Of Long)
        
        Private longitudField As String
        
        Private constanciaexpedienteField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transporte() As String
            Get
                Return Me.transporteField
            End Get
            Set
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
        Public Property prealta() As String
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
        ''' Written as base64 text, so the element is about four thirds the size of the bytes. 3
        ''' bytes become 4 characters, and a 1,000,000 byte file becomes 1,333,336 characters.
        ''' Nothing is sent as an xsi:nil element, while a zero-length array is sent as an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property archivo() As Byte()
            Get
                ' Returns the stored array itself, not a copy, so changing its bytes after reading
                ' them also changes what this record will send.
                Return Me.archivoField
            End Get
            Set
                ' Keeps the caller's array by reference, so later edits the caller makes to that
                ' array show up here. Setting it changes no other property: hash and longitud keep
                ' whatever the caller last set.
                Me.archivoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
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
        
        ''' <summary>
        ''' Nullable(Of Long), so absent and 0 are different values. Nothing is sent as xsi:nil, and
        ''' 0 is sent as the text 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipodearchivo() As System.Nullable(Of Long)
            Get
                Return Me.nidtipodearchivoField
            End Get
            Set
                Me.nidtipodearchivoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property longitud() As String
            Get
                Return Me.longitudField
            End Get
            Set
                Me.longitudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property constanciaexpediente() As String
            Get
                Return Me.constanciaexpedienteField
            End Get
            Set
                Me.constanciaexpedienteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Company record. Code-like fields such as codigo_Postal and registroFederaContribuyentes are
    ''' Strings, so any leading zeros are kept as typed. Storing them as numbers would drop those
    ''' zeros.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsEmpresas
        Inherits Object
        
        Private identificacionField As String
        
        Private direccionField As String
        
        Private codigo_PostalField As String
        
        Private ciudadField As String
        
        Private representante_LegalField As String
        
        Private razon_SocialField As String
        
        Private paisField As String
        
        Private registroFederaContribuyentesField As String
        
        Private nidField As String
        
        Private patenteField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificacion() As String
            Get
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo_Postal() As String
            Get
                Return Me.codigo_PostalField
            End Get
            Set
                Me.codigo_PostalField = value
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
        Public Property representante_Legal() As String
            Get
                Return Me.representante_LegalField
            End Get
            Set
                Me.representante_LegalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property razon_Social() As String
            Get
                Return Me.razon_SocialField
            End Get
            Set
                Me.razon_SocialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registroFederaContribuyentes() As String
            Get
                Return Me.registroFederaContribuyentesField
            End Get
            Set
                Me.registroFederaContribuyentesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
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
    End Class
    
    ''' <summary>
    ''' Incident record. fechaemision is a String, so its date format is whatever the sender used,
    ''' and nothing here checks or converts it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsIncidencia
        Inherits Object
        
        Private nombre_usuarioField As String
        
        Private tipo_IncidenciaField As String
        
        Private nidField As String
        
        Private nidincidenciaField As String
        
        Private niddocumentoField As String
        
        Private fechaemisionField As String
        
        Private descripcionField As String
        
        Private nidusuarioField As String
        
        Private nombre_empresaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_usuario() As String
            Get
                Return Me.nombre_usuarioField
            End Get
            Set
                Me.nombre_usuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_Incidencia() As String
            Get
                Return Me.tipo_IncidenciaField
            End Get
            Set
                Me.tipo_IncidenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidincidencia() As String
            Get
                Return Me.nidincidenciaField
            End Get
            Set
                Me.nidincidenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaemision() As String
            Get
                Return Me.fechaemisionField
            End Get
            Set
                Me.fechaemisionField = value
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
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' User record. correo_electronico and telefono are plain Strings, and this class applies no
    ''' format check to them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsUsuario
        Inherits Object
        
        Private nombreField As String
        
        Private correo_electronicoField As String
        
        Private nidField As String
        
        Private apellido_MaternoField As String
        
        Private telefonoField As String
        
        Private apellido_PaternoField As String
        
        Private cargoField As String
        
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
        Public Property correo_electronico() As String
            Get
                Return Me.correo_electronicoField
            End Get
            Set
                Me.correo_electronicoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellido_Materno() As String
            Get
                Return Me.apellido_MaternoField
            End Get
            Set
                Me.apellido_MaternoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellido_Paterno() As String
            Get
                Return Me.apellido_PaternoField
            End Get
            Set
                Me.apellido_PaternoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A record with three numbered parts. The numeric suffixes are part of the element names, so
    ''' Long_1, ClsValidaUsuario_2 and ClsCifrado_3 must keep those exact spellings for the XML to
    ''' stay the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ConsultaDocumentosCapitania
        Inherits Object
        
        Private long_1Field As System.Nullable(Of Long)
        
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        Private clsCifrado_3Field As ClsCifrado
        
        ''' <summary>
        ''' The element name is Long_1 with a capital L, taken from the property and not from the
        ''' lowercase field. Nothing is sent as xsi:nil, which is distinct from 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Long_1() As System.Nullable(Of Long)
            Get
                Return Me.long_1Field
            End Get
            Set
                Me.long_1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value for either object is written as an xsi:nil element rather than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_2() As ClsValidaUsuario
            Get
                Return Me.clsValidaUsuario_2Field
            End Get
            Set
                Me.clsValidaUsuario_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsCifrado_3() As ClsCifrado
            Get
                Return Me.clsCifrado_3Field
            End Get
            Set
                Me.clsCifrado_3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the Cls records, this one holds typed values: numbers as Nullable(Of Long) or
    ''' Nullable(Of Double), and related records as nested objects. XmlSerializer copies nested
    ''' objects by value. One object set in two properties is written twice and read back as two
    ''' separate objects. An object graph that refers back to itself makes serialization fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class AduanaMultipleAvitualla
        Inherits Object
        
        Private nidembalajeField As TipoUnidades
        
        Private aduanaMultipleField As AduanaMultiple
        
        Private nidField As System.Nullable(Of Long)
        
        Private niddocumentoField As Documento
        
        Private cantidadField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        Private costoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Holds a nested Viajes object; the dispatch record carries nidviaje as a String instead.
        ''' </summary>
        Private nidViajeField As Viajes
        
        Private nombreembalajeField As String
        
        ''' <summary>
        ''' Holds a whole TipoUnidades object, so the full nested element with cbaja, nid and
        ''' descripcion is written, not just a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidembalaje() As TipoUnidades
            Get
                Return Me.nidembalajeField
            End Get
            Set
                Me.nidembalajeField = value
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
        
        ''' <summary>
        ''' Holds a Documento object, while the Cls records carry niddocumento as a String. Nothing
        ''' here converts one form into the other.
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
        
        ''' <summary>
        ''' Whole numbers only, so a fractional amount cannot be held here. Nothing is sent as
        ''' xsi:nil, which is distinct from 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlSerializer writes the Double in invariant format, so 1234.5 goes out as "1234.5"
        ''' whatever the machine's culture. Nothing goes out as xsi:nil, which the receiver reads as
        ''' no value rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property costo() As System.Nullable(Of Double)
            Get
                Return Me.costoField
            End Get
            Set
                Me.costoField = value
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
        Public Property nombreembalaje() As String
            Get
                Return Me.nombreembalajeField
            End Get
            Set
                Me.nombreembalajeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unit-type record used as the nidembalaje of AduanaMultipleAvitualla. nid is a Nullable(Of
    ''' Long), so a unit type with no id goes out as xsi:nil rather than 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class TipoUnidades
        Inherits Object
        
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
