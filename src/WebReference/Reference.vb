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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsValidaUsuario
        
        ''' <summary>
        ''' Only public properties reach the XML. The serializer never reads or writes these private
        ''' fields, so renaming a field changes nothing on the wire. Renaming a property changes the
        ''' element name the service receives.
        ''' </summary>
        Private dUsuarioRolField() As ClsUsuarioRol
        
        Private dEmpresaRolField() As ClsEmpresaRoles
        
        Private usuarioField As String
        
        Private nidempresaField As String
        
        Private nUsuarioField As String
        
        Private patenteField As String
        
        Private nidusuarioField As String
        
        Private nEmpresaField As String
        
        Private sip_navieraField As String
        
        Private passField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DUsuarioRol", IsNullable:=true)>  _
        Public Property DUsuarioRol() As ClsUsuarioRol()
            Get
                ' Because the array property carries an element name, its entries are written as
                ' repeated DUsuarioRol siblings with no wrapping element. An array that is Nothing
                ' writes no elements, and neither does an empty one, so the two cannot be told
                ' apart on the wire. IsNullable only affects Nothing entries inside the array,
                ' which are written as nil elements.
                Return Me.dUsuarioRolField
            End Get
            Set
                ' The array is stored as given, and the getter returns that same instance.
                ' Changing its entries through any reference changes what this object will send.
                Me.dUsuarioRolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DEmpresaRol", IsNullable:=true)>  _
        Public Property DEmpresaRol() As ClsEmpresaRoles()
            Get
                Return Me.dEmpresaRolField
            End Get
            Set
                Me.dEmpresaRolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario() As String
            Get
                ' A Nothing string is written as a nil element, while an empty string is written
                ' as an empty element. Both forms survive a round trip as they were, so code
                ' reading these records should handle both.
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                ' nidempresa and nidusuario are text here, while Empresas.nid and Usuarios.nid are
                ' Nullable(Of Long). Matching one against the other needs a conversion, and a nil
                ' or non-numeric value has to be handled before that conversion.
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NUsuario() As String
            Get
                ' The element name comes from the property as spelled, NUsuario, not from the
                ' field. XML names are case-sensitive and Option Compare Text does not apply to
                ' them, so changing this property's casing breaks the exchange.
                Return Me.nUsuarioField
            End Get
            Set
                Me.nUsuarioField = value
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
        Public Property NEmpresa() As String
            Get
                Return Me.nEmpresaField
            End Get
            Set
                Me.nEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_naviera() As String
            Get
                Return Me.sip_navieraField
            End Get
            Set
                Me.sip_navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pass() As String
            Get
                Return Me.passField
            End Get
            Set
                Me.passField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsUsuarioRol
        
        ''' <summary>
        ''' Both identifiers travel as strings, unlike the Nullable(Of Long) nid members of the
        ''' other records. Compare them as text; within this file, Option Compare Text makes =
        ''' ignore case.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="collection", [Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class collection1
        
        ''' <summary>
        ''' This class is bound to the XML type name collection, in the same namespace as the
        ''' collection class further down. It has the same single item member but no inheritance
        ''' link to list and no XmlInclude of its own.
        ''' </summary>
        Private itemField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As Object()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class consultaPermisoFondeo
        
        ''' <summary>
        ''' This wrapper holds exactly one Documento and nothing else.
        ''' </summary>
        Private documento_1Field As Documento
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Documento_1() As Documento
            Get
                ' The single Documento travels under the element name Documento_1, taken from the
                ' property name. A Nothing value still sends the element, marked nil.
                Return Me.documento_1Field
            End Get
            Set
                Me.documento_1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Documento
        
        ''' <summary>
        ''' Everything reachable from a Documento is written as nested copies, because the
        ''' serializer keeps no object identity. Two properties pointing at one Empresas come back
        ''' as two separate objects. A chain that leads back to an object already being written
        ''' stops serialization with a circular reference error; one example is a Usuarios whose
        ''' empresas record lists that same user.
        ''' </summary>
        Private aduanaMultipleListPadreField As list
        
        Private asuntoField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
        Private archivosListField As list
        
        Private empresa_SolicitanteField As Empresas
        
        Private codigoField As String
        
        Private aduanaMultipleListEntradaField As list
        
        Private firmaexpedienteListField As list
        
        Private aduanaMultipleEmpresasListField As list
        
        Private indicendiasListField As list
        
        Private tipoDocumentoField As TipoDocumentos
        
        Private nidusuarioField As Usuarios
        
        ''' <summary>
        ''' Like the other list members of Documento, this carries an Object array whose entries
        ''' each name their type through xsi:type. A Nothing list writes a nil element, while an
        ''' empty list writes an element with no item children.
        ''' </summary>
        Private capPermisoFondeoField As list
        
        Private estadoDocField As Estadosdoc
        
        Private solinfraestructuralistField As SolInfraestructuraEdiV2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaMultipleListPadre() As list
            Get
                Return Me.aduanaMultipleListPadreField
            End Get
            Set
                Me.aduanaMultipleListPadreField = value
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
        Public Property nid() As System.Nullable(Of Long)
            Get
                ' A nil element reads back as a Nullable with no value, so check HasValue before
                ' reading Value; Value throws InvalidOperationException when empty. With
                ' IsNullable, a value of Nothing is written as an element marked xsi:nil rather
                ' than left out.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property archivosList() As list
            Get
                Return Me.archivosListField
            End Get
            Set
                Me.archivosListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa_Solicitante() As Empresas
            Get
                Return Me.empresa_SolicitanteField
            End Get
            Set
                Me.empresa_SolicitanteField = value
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
        Public Property aduanaMultipleListEntrada() As list
            Get
                Return Me.aduanaMultipleListEntradaField
            End Get
            Set
                Me.aduanaMultipleListEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property firmaexpedienteList() As list
            Get
                Return Me.firmaexpedienteListField
            End Get
            Set
                Me.firmaexpedienteListField = value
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
        Public Property indicendiasList() As list
            Get
                Return Me.indicendiasListField
            End Get
            Set
                Me.indicendiasListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoDocumento() As TipoDocumentos
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As Usuarios
            Get
                ' Despite its name, this member holds a whole Usuarios record, not a number. It is
                ' written as a nested element carrying every member of that record, including its
                ' nested empresas.
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capPermisoFondeo() As list
            Get
                Return Me.capPermisoFondeoField
            End Get
            Set
                Me.capPermisoFondeoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadoDoc() As Estadosdoc
            Get
                Return Me.estadoDocField
            End Get
            Set
                Me.estadoDocField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property solinfraestructuralist() As SolInfraestructuraEdiV2
            Get
                Return Me.solinfraestructuralistField
            End Get
            Set
                Me.solinfraestructuralistField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class list
        Inherits collection
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(list))>  _
    Public Class collection
        
        ''' <summary>
        ''' list inherits this class and adds no members, so both carry the same item array and
        ''' differ only in XML type name. The XmlInclude lets a property declared as collection hold
        ''' a list, which is then written with an xsi:type naming list. Items are declared as
        ''' Object, so each one is written with an xsi:type naming its runtime class. That class
        ''' must be known to the serializer, or writing it fails with an InvalidOperationException.
        ''' Right now only list is registered here.
        ''' </summary>
        Private itemField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As Object()
            Get
                ' The declared type promises nothing about what comes back: each item is whatever
                ' type its xsi:type names. Check the runtime type before casting an entry.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Empresas
        
        ''' <summary>
        ''' Numeric codes here are Nullable(Of Long) and text values are String, and every member
        ''' has IsNullable set. A member left as Nothing is therefore written as a nil element. The
        ''' child elements take the namespace given on the class attribute, and the service must use
        ''' that same namespace.
        ''' </summary>
        Private direccionField As String
        
        Private paisField As System.Nullable(Of Long)
        
        Private rfcField As String
        
        Private planeacionContenedoreslstField As list
        
        Private codigoField As String
        
        Private nombreField As String
        
        Private patenteField As String
        
        Private usuariosListField As list
        
        Private sidField As System.Nullable(Of Long)
        
        Private ciudadField As String
        
        Private recintoField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private sipNavieraField As System.Nullable(Of Long)
        
        Private empresaRolesListField As list
        
        Private representanteField As String
        
        Private identificacionField As String
        
        Private tipoImpoField As System.Nullable(Of Long)
        
        Private cpField As String
        
        Private estadoField As System.Nullable(Of Long)
        
        Private emailField As String
        
        Private enviamailField As System.Nullable(Of Long)
        
        Private sipManiobristaField As System.Nullable(Of Long)
        
        Private tipoExpoField As System.Nullable(Of Long)
        
        Private presentacionField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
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
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedoreslst() As list
            Get
                Return Me.planeacionContenedoreslstField
            End Get
            Set
                Me.planeacionContenedoreslstField = value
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
        Public Property usuariosList() As list
            Get
                Return Me.usuariosListField
            End Get
            Set
                Me.usuariosListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sid() As System.Nullable(Of Long)
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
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
        Public Property sipNaviera() As System.Nullable(Of Long)
            Get
                Return Me.sipNavieraField
            End Get
            Set
                Me.sipNavieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaRolesList() As list
            Get
                Return Me.empresaRolesListField
            End Get
            Set
                Me.empresaRolesListField = value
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
        Public Property identificacion() As String
            Get
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoImpo() As System.Nullable(Of Long)
            Get
                Return Me.tipoImpoField
            End Get
            Set
                Me.tipoImpoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cp() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As System.Nullable(Of Long)
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property enviamail() As System.Nullable(Of Long)
            Get
                Return Me.enviamailField
            End Get
            Set
                Me.enviamailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sipManiobrista() As System.Nullable(Of Long)
            Get
                Return Me.sipManiobristaField
            End Get
            Set
                Me.sipManiobristaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoExpo() As System.Nullable(Of Long)
            Get
                Return Me.tipoExpoField
            End Get
            Set
                Me.tipoExpoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property presentacion() As System.Nullable(Of Long)
            Get
                Return Me.presentacionField
            End Get
            Set
                Me.presentacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class TipoDocumentos
        
        ''' <summary>
        ''' Documento.tipoDocumento nests one of these records whole. cbaja is text, while nid and
        ''' nidtipoFlujo are Nullable(Of Long), so each can arrive as nil.
        ''' </summary>
        Private nombreField As String
        
        Private codigoField As String
        
        Private cbajaField As String
        
        Private nidtipoFlujoField As System.Nullable(Of Long)
        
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
        Public Property nidtipoFlujo() As System.Nullable(Of Long)
            Get
                Return Me.nidtipoFlujoField
            End Get
            Set
                Me.nidtipoFlujoField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Usuarios
        
        ''' <summary>
        ''' Every member is optional on the wire. Numeric members such as activo, aceptado and
        ''' telefono are Nullable(Of Long), so an unset value is sent as nil instead of zero.
        ''' </summary>
        Private apellidomatField As String
        
        Private usuarioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private telefonoField As System.Nullable(Of Long)
        
        Private aceptadoField As System.Nullable(Of Long)
        
        Private passwordhashField As String
        
        Private cargoField As String
        
        Private passwordField As String
        
        Private activoField As System.Nullable(Of Long)
        
        Private numerofolioField As System.Nullable(Of Long)
        
        Private numeroseriecertificadoField As String
        
        Private nombreField As String
        
        ''' <summary>
        ''' empresas nests a full Empresas record, which carries its own lists of Object items. See
        ''' the note on Documento about nested copies and cycles.
        ''' </summary>
        Private empresasField As Empresas
        
        Private cbajaField As String
        
        Private emailField As String
        
        Private apellidopatField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidomat() As String
            Get
                Return Me.apellidomatField
            End Get
            Set
                Me.apellidomatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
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
        Public Property telefono() As System.Nullable(Of Long)
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aceptado() As System.Nullable(Of Long)
            Get
                Return Me.aceptadoField
            End Get
            Set
                Me.aceptadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property passwordhash() As String
            Get
                Return Me.passwordhashField
            End Get
            Set
                Me.passwordhashField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property password() As String
            Get
                ' password and passwordhash are ordinary string elements. Whatever is set here is
                ' written into the message, and a value of Nothing goes out as a nil element.
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property activo() As System.Nullable(Of Long)
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numerofolio() As System.Nullable(Of Long)
            Get
                Return Me.numerofolioField
            End Get
            Set
                Me.numerofolioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroseriecertificado() As String
            Get
                Return Me.numeroseriecertificadoField
            End Get
            Set
                Me.numeroseriecertificadoField = value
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
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidopat() As String
            Get
                Return Me.apellidopatField
            End Get
            Set
                Me.apellidopatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Estadosdoc
        
        Private nombreField As String
        
        ''' <summary>
        ''' Documento.estadoDoc nests one of these records whole, so nombre and descripcion travel
        ''' together with nid.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private descripcionField As String
        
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaDocumentosCapitaniaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values in order; each Result property reads only the first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds these arguments; the array is kept by reference,
        ''' not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsDocumento
            Get
                ' Throws before results is read: wrapped Error if the call failed,
                ' InvalidOperationException if it was cancelled, so a failed or cancelled call
                ' never reaches the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClsDocumento)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ConsultaDocumentosCapitaniaCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDocumentosCapitaniaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PermisoFondeoDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Same check-then-read order as the other Result properties.
                Me.RaiseExceptionIfNecessary
                ' CType on a null element yields Nothing, so callers must handle a missing
                ' document text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PermisoFondeoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As PermisoFondeoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaPermisoFondeoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsCapPermisoFondeo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is read, as the whole permit list; a null element comes back as
                ' Nothing rather than an empty array.
                Return CType(Me.results(0),ClsCapPermisoFondeo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub consultaPermisoFondeoCompletedEventHandler(ByVal sender As Object, ByVal e As consultaPermisoFondeoCompletedEventArgs)
    
End Namespace
