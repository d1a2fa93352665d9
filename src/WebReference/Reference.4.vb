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
    Partial Public Class ClsAduanaMultipleMerma
        
        ''' <summary>
        ''' Every field in this type is a String, so quantities, percentages and address parts are
        ''' sent exactly as the caller typed or formatted them. Nothing here parses, trims or checks
        ''' them. Each public property becomes one XML element of the same name, qualified by the
        ''' namespace set in XmlTypeAttribute. Renaming a property, or only changing its case,
        ''' changes the element the service receives.
        ''' </summary>
        Private codigo_PostalField As String
        
        Private ciudadField As String
        
        Private recintoField As String
        
        Private nidaduanamultipleField As String
        
        Private nidempresaField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private descripcionField As String
        
        ''' <summary>
        ''' This is plain text with no range check. Whether a share is written as 15 or 0.15 is
        ''' fixed neither here nor by any type. Callers and the service have to agree on it.
        ''' </summary>
        Private porcentaje_del_totalField As String
        
        Private empresa_DestinoField As String
        
        Private coloniaField As String
        
        Private pedimentoField As String
        
        Private destinoField As String
        
        Private numero_InteriorField As String
        
        Private estadoField As String
        
        Private numero_ExteriorField As String
        
        ''' <summary>
        ''' Both this and cantidad_Declarada_En_BL are free text. Nothing here compares them or
        ''' requires one to be at most the other.
        ''' </summary>
        Private cantidadField As String
        
        Private cantidad_Declarada_En_BLField As String
        
        Private proceso_destruccionField As String
        
        Private calleField As String
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value go out as an element marked xsi:nil instead of
        ''' being left out. An empty string goes out as an empty element, so Nothing and "" reach
        ''' the service as two different things. The same rule holds for every property in this
        ''' file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo_Postal() As String
            Get
                Return Me.codigo_PostalField
            End Get
            Set
                ' The setter stores the string as given. Length limits, whitespace and casing have
                ' to be handled before assignment.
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
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifiers are text too. A numeric key must be turned into a string by the caller, and
        ''' leading zeros are kept exactly as sent.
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
        ''' Formatting is the caller's job. A value of 12.5 formatted under a culture that uses a
        ''' comma decimal goes out as 12,5, because no conversion happens in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property porcentaje_del_total() As String
            Get
                Return Me.porcentaje_del_totalField
            End Get
            Set
                Me.porcentaje_del_totalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa_Destino() As String
            Get
                Return Me.empresa_DestinoField
            End Get
            Set
                Me.empresa_DestinoField = value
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
        Public Property pedimento() As String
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
        Public Property numero_Interior() As String
            Get
                Return Me.numero_InteriorField
            End Get
            Set
                Me.numero_InteriorField = value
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
        Public Property numero_Exterior() As String
            Get
                Return Me.numero_ExteriorField
            End Get
            Set
                Me.numero_ExteriorField = value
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
        Public Property cantidad_Declarada_En_BL() As String
            Get
                Return Me.cantidad_Declarada_En_BLField
            End Get
            Set
                Me.cantidad_Declarada_En_BLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property proceso_destruccion() As String
            Get
                Return Me.proceso_destruccionField
            End Get
            Set
                Me.proceso_destruccionField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleEmbarque
        
        ''' <summary>
        ''' Here the two elements are costo_de_Producto and tipo_de_Embalaje, with capitals.
        ''' ClsAduanaMultipleAvitualla spells them costo_de_producto and tipo_de_embalaje. XML
        ''' element names are case-sensitive, so code that copies values between the two types by
        ''' name needs an explicit mapping.
        ''' </summary>
        Private justificacionField As String
        
        Private nidembalajeField As String
        
        Private nidaduanamultipleField As String
        
        ''' <summary>
        ''' Dates are strings with no enforced format. Text built with DateTime.ToString() under the
        ''' current culture is sent verbatim, so day-month and month-day orderings reach the service
        ''' unchanged and can be ambiguous.
        ''' </summary>
        Private fecha_arriboField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private descripcionField As String
        
        Private fecha_ETFField As String
        
        Private nidviajeField As String
        
        Private cantidadField As String
        
        ''' <summary>
        ''' Like every amount here, this is text. 1234.5 formatted under a comma-decimal culture is
        ''' sent as 1234,5, and nothing converts it back to an invariant form.
        ''' </summary>
        Private costo_de_ProductoField As String
        
        Private nombre_de_buqueField As String
        
        Private tipo_de_EmbalajeField As String
        
        ''' <summary>
        ''' Sending Nothing writes a nil justificacion element, not an absent one. The service sees
        ''' an element in either case.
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
        
        ''' <summary>
        ''' nidembalaje and tipo_de_Embalaje are both carried. Nothing here keeps them consistent
        ''' with each other.
        ''' </summary>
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
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_arribo() As String
            Get
                Return Me.fecha_arriboField
            End Get
            Set
                Me.fecha_arriboField = value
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
        ''' The same rule as fecha_arribo applies: any date text is sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_ETF() As String
            Get
                Return Me.fecha_ETFField
            End Get
            Set
                Me.fecha_ETFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nidviaje and nombre_de_buque are independent strings. Neither is derived from the other
        ''' in this type.
        ''' </summary>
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
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property costo_de_Producto() As String
            Get
                Return Me.costo_de_ProductoField
            End Get
            Set
                Me.costo_de_ProductoField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Embalaje() As String
            Get
                Return Me.tipo_de_EmbalajeField
            End Get
            Set
                Me.tipo_de_EmbalajeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleComputo
        
        ''' <summary>
        ''' Every member is a nullable String element in the service namespace, the same as in the
        ''' other record types in this file. The Serializable attribute also allows formatter-based
        ''' serialization, which copies the fields rather than the XML element names.
        ''' </summary>
        Private serieField As String
        
        Private responsableField As String
        
        Private destinoField As String
        
        Private nidaduanamultipleField As String
        
        Private numerofacturaField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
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
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An invoice number is kept as text, so leading zeros and letters survive. No uniqueness
        ''' is checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numerofactura() As String
            Get
                Return Me.numerofacturaField
            End Get
            Set
                Me.numerofacturaField = value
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
        ''' marca, modelo and serie are separate free-text elements. Nothing here requires any of
        ''' them to be filled in.
        ''' </summary>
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
        
        ''' <summary>
        ''' uso is sent as entered. No list of allowed values is enforced by this type.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleVehiculos
        
        ''' <summary>
        ''' The vehicle elements are all text. Changing a property to another type would change how
        ''' XmlSerializer writes it and what the service receives.
        ''' </summary>
        Private modelo_de_VehiculoField As String
        
        Private marca_de_VehiculoField As String
        
        ''' <summary>
        ''' A plate is kept exactly as given, including spaces and hyphens. No normalization happens
        ''' here.
        ''' </summary>
        Private placa_de_VehiculoField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private vehiculos_de_cargaPesadaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modelo_de_Vehiculo() As String
            Get
                Return Me.modelo_de_VehiculoField
            End Get
            Set
                Me.modelo_de_VehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca_de_Vehiculo() As String
            Get
                Return Me.marca_de_VehiculoField
            End Get
            Set
                Me.marca_de_VehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property placa_de_Vehiculo() As String
            Get
                Return Me.placa_de_VehiculoField
            End Get
            Set
                Me.placa_de_VehiculoField = value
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
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is a String, not a Boolean. Whatever text the caller assigns goes out
        ''' unchanged, and no Boolean conversion happens.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vehiculos_de_cargaPesada() As String
            Get
                Return Me.vehiculos_de_cargaPesadaField
            End Get
            Set
                Me.vehiculos_de_cargaPesadaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleVacios
        
        ''' <summary>
        ''' Unlike the other record types in this file, this one has no nidaduanamultiple or
        ''' niddocumento element. Code that fills those on every record cannot treat this type the
        ''' same way.
        ''' </summary>
        Private numerocontenedorField As String
        
        ''' <summary>
        ''' The type key and its description are both sent. Nothing here keeps them consistent, so a
        ''' caller that changes one should update the other.
        ''' </summary>
        Private nidtipocontenedorField As String
        
        Private nidField As String
        
        Private descripcion_de_tipo_contenedorField As String
        
        ''' <summary>
        ''' A container number is kept as entered. Its format is not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numerocontenedor() As String
            Get
                Return Me.numerocontenedorField
            End Get
            Set
                Me.numerocontenedorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipocontenedor() As String
            Get
                Return Me.nidtipocontenedorField
            End Get
            Set
                Me.nidtipocontenedorField = value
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
        Public Property descripcion_de_tipo_contenedor() As String
            Get
                Return Me.descripcion_de_tipo_contenedorField
            End Get
            Set
                Me.descripcion_de_tipo_contenedorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleSellos
        
        ''' <summary>
        ''' peso is text with no unit attached. The unit the number means is not recorded anywhere
        ''' in this type.
        ''' </summary>
        Private pesoField As String
        
        Private especificacionField As String
        
        Private recintoField As String
        
        Private nidviajeField As String
        
        Private nidaduanamultipleField As String
        
        Private nidempresaField As String
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        ''' <summary>
        ''' cantidad is free text, like peso. Neither is checked against the other.
        ''' </summary>
        Private cantidadField As String
        
        ''' <summary>
        ''' Here the element is nombre_buque. ClsAduanaMultipleEmbarque and
        ''' ClsAduanaMultipleAvitualla use nombre_de_buque, so a copy by element name between these
        ''' types does not match.
        ''' </summary>
        Private nombre_buqueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As String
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
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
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
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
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
        Public Property nombre_buque() As String
            Get
                Return Me.nombre_buqueField
            End Get
            Set
                Me.nombre_buqueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleTraspaleo
        
        ''' <summary>
        ''' This record pairs origin and destination values: contenedor_origen with
        ''' contenedor_destino, and sello_origen with sello_destino. None of these pairs is checked
        ''' for difference or completeness here.
        ''' </summary>
        Private sello_destinoField As String
        
        ''' <summary>
        ''' tipo_de_traspaleo and nidtipotraspaleo are both carried as independent text. Nothing
        ''' here keeps them consistent.
        ''' </summary>
        Private tipo_de_traspaleoField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        ''' <summary>
        ''' The agent name and nidagenteaduanal are sent separately. Neither is looked up from the
        ''' other in this type.
        ''' </summary>
        Private nombre_de_Agente_AduanalField As String
        
        Private niddocumentoField As String
        
        Private contenedor_destinoField As String
        
        Private marcaField As String
        
        Private contenedor_origenField As String
        
        Private nidagenteaduanalField As String
        
        ''' <summary>
        ''' peso is unit-less text. As with the other weights here, decimal formatting is whatever
        ''' the caller produced.
        ''' </summary>
        Private pesoField As String
        
        Private nidtipotraspaleoField As String
        
        Private descripcion_de_mercanciaField As String
        
        Private sello_origenField As String
        
        ''' <summary>
        ''' The element name includes the digits 23 exactly as written. Changing the property name
        ''' changes the element name on the wire.
        ''' </summary>
        Private numero_de_Articulo23Field As String
        
        ''' <summary>
        ''' nidempresarecinto and nombre_Recinto_de_Traspaleo are independent strings. Neither is
        ''' derived from the other here.
        ''' </summary>
        Private nidempresarecintoField As String
        
        Private patenteField As String
        
        Private nombre_Recinto_de_TraspaleoField As String
        
        Private numero_de_gafeteField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello_destino() As String
            Get
                Return Me.sello_destinoField
            End Get
            Set
                Me.sello_destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_traspaleo() As String
            Get
                Return Me.tipo_de_traspaleoField
            End Get
            Set
                Me.tipo_de_traspaleoField = value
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
        Public Property nombre_de_Agente_Aduanal() As String
            Get
                Return Me.nombre_de_Agente_AduanalField
            End Get
            Set
                Me.nombre_de_Agente_AduanalField = value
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
        Public Property contenedor_destino() As String
            Get
                Return Me.contenedor_destinoField
            End Get
            Set
                Me.contenedor_destinoField = value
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
        Public Property contenedor_origen() As String
            Get
                Return Me.contenedor_origenField
            End Get
            Set
                Me.contenedor_origenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagenteaduanal() As String
            Get
                Return Me.nidagenteaduanalField
            End Get
            Set
                Me.nidagenteaduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As String
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipotraspaleo() As String
            Get
                Return Me.nidtipotraspaleoField
            End Get
            Set
                Me.nidtipotraspaleoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_mercancia() As String
            Get
                Return Me.descripcion_de_mercanciaField
            End Get
            Set
                Me.descripcion_de_mercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello_origen() As String
            Get
                Return Me.sello_origenField
            End Get
            Set
                Me.sello_origenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_de_Articulo23() As String
            Get
                Return Me.numero_de_Articulo23Field
            End Get
            Set
                Me.numero_de_Articulo23Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresarecinto() As String
            Get
                Return Me.nidempresarecintoField
            End Get
            Set
                Me.nidempresarecintoField = value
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
        Public Property nombre_Recinto_de_Traspaleo() As String
            Get
                Return Me.nombre_Recinto_de_TraspaleoField
            End Get
            Set
                Me.nombre_Recinto_de_TraspaleoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_de_gafete() As String
            Get
                Return Me.numero_de_gafeteField
            End Get
            Set
                Me.numero_de_gafeteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleMaterial
        
        ''' <summary>
        ''' This is the only record type in this file that holds child records, through
        ''' aduanaMultipleMaterialDet. All its other members are nullable text elements, like the
        ''' other types here.
        ''' </summary>
        Private descripcion_de_trabajosField As String
        
        Private tipo_equipoField As String
        
        Private nombre_del_propietarioField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        Private tipo_materialField As String
        
        Private niddocumentoField As String
        
        Private tipo_herramientaField As String
        
        ''' <summary>
        ''' The array field starts as Nothing. Code reading aduanaMultipleMaterialDet on a new or
        ''' partially filled instance must allow for that before indexing or taking Length.
        ''' </summary>
        Private aduanaMultipleMaterialDetField() As ClsAduanaMultipleMaterialDet
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_trabajos() As String
            Get
                Return Me.descripcion_de_trabajosField
            End Get
            Set
                Me.descripcion_de_trabajosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_equipo() As String
            Get
                Return Me.tipo_equipoField
            End Get
            Set
                Me.tipo_equipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_del_propietario() As String
            Get
                Return Me.nombre_del_propietarioField
            End Get
            Set
                Me.nombre_del_propietarioField = value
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
        Public Property tipo_material() As String
            Get
                Return Me.tipo_materialField
            End Get
            Set
                Me.tipo_materialField = value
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
        Public Property tipo_herramienta() As String
            Get
                Return Me.tipo_herramientaField
            End Get
            Set
                Me.tipo_herramientaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the XmlElementAttribute on an array property writes each item as its own
        ''' aduanaMultipleMaterialDet element, directly inside this record, with no wrapper element.
        ''' On reading, those sibling elements are gathered back into the array. A Nothing entry
        ''' inside the array goes out as a nil element because IsNullable is true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleMaterialDet", IsNullable:=true)>  _
        Public Property aduanaMultipleMaterialDet() As ClsAduanaMultipleMaterialDet()
            Get
                Return Me.aduanaMultipleMaterialDetField
            End Get
            Set
                ' The setter stores the array reference itself and does not copy it. Items changed
                ' later through the caller's array show up here and are serialized with this
                ' record.
                Me.aduanaMultipleMaterialDetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleMaterialDet
        
        ''' <summary>
        ''' In this file, this type appears only as items of
        ''' ClsAduanaMultipleMaterial.aduanaMultipleMaterialDet. It carries both nidaduanamaterial
        ''' and nidaduanamultiple, and nothing here checks that they match the parent record.
        ''' </summary>
        Private descripcion_de_MaterialField As String
        
        Private nidaduanamaterialField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        ''' <summary>
        ''' cantidad means little without unidad_de_medida. Both are free text, so 3 with a unit of
        ''' kg and 3 with a unit of pieces look alike to this type.
        ''' </summary>
        Private cantidadField As String
        
        Private unidad_de_medidaField As String
        
        ''' <summary>
        ''' destino_procedencia is a single text element, whether the line describes a destination
        ''' or an origin. Nothing here records which one applies.
        ''' </summary>
        Private destino_procedenciaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_Material() As String
            Get
                Return Me.descripcion_de_MaterialField
            End Get
            Set
                Me.descripcion_de_MaterialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamaterial() As String
            Get
                Return Me.nidaduanamaterialField
            End Get
            Set
                Me.nidaduanamaterialField = value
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
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidad_de_medida() As String
            Get
                Return Me.unidad_de_medidaField
            End Get
            Set
                Me.unidad_de_medidaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property destino_procedencia() As String
            Get
                Return Me.destino_procedenciaField
            End Get
            Set
                Me.destino_procedenciaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class ClsAduanaMultipleAvitualla
        
        ''' <summary>
        ''' These records share most element names with ClsAduanaMultipleEmbarque but have no
        ''' justificacion, fecha_arribo or fecha_ETF. Casing also differs, with tipo_de_embalaje and
        ''' costo_de_producto in lower case.
        ''' </summary>
        Private nidembalajeField As String
        
        Private nidviajeField As String
        
        Private nidaduanamultipleField As String
        
        Private nidField As String
        
        Private nombre_de_buqueField As String
        
        Private niddocumentoField As String
        
        ''' <summary>
        ''' cantidad is text with no unit. Pairing it with tipo_de_embalaje gives it its meaning,
        ''' but nothing here checks that pairing.
        ''' </summary>
        Private cantidadField As String
        
        Private tipo_de_embalajeField As String
        
        Private descripcionField As String
        
        ''' <summary>
        ''' This element is lower-case costo_de_producto, which is not the same name as
        ''' costo_de_Producto in ClsAduanaMultipleEmbarque. The amount is sent as formatted by the
        ''' caller: 99.9 becomes 99,9 under a comma-decimal culture.
        ''' </summary>
        Private costo_de_productoField As String
        
        ''' <summary>
        ''' nidembalaje and tipo_de_embalaje are both sent. Nothing here derives or checks one from
        ''' the other.
        ''' </summary>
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
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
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
        Public Property nombre_de_buque() As String
            Get
                Return Me.nombre_de_buqueField
            End Get
            Set
                Me.nombre_de_buqueField = value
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
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_embalaje() As String
            Get
                Return Me.tipo_de_embalajeField
            End Get
            Set
                Me.tipo_de_embalajeField = value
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
        Public Property costo_de_producto() As String
            Get
                Return Me.costo_de_productoField
            End Get
            Set
                Me.costo_de_productoField = value
            End Set
        End Property
    End Class
    
End Namespace
