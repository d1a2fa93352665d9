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
    
End Namespace
