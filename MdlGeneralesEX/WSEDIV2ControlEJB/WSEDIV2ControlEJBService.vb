Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    '''<summary>
    '''Client of the EDI control web service, in the style of a generated web reference. Its Url comes from
    '''MdlGeneralesEX's settings.
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WSEDIV2ControlEJBSoapHttp", [Namespace]:="http://ediejbcontrol/")>  _
    Public Class WSEDIV2ControlEJBService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor has to run before Url is assigned. Only the endpoint is
            ' configured here, so timeout, credentials and proxy keep their base-class defaults
            ' unless a caller sets them.
            MyBase.New
            ' The endpoint is read from the application settings once per instance. A caller can
            ' overwrite Url after construction, and each call below posts to whatever Url holds
            ' when that call runs.
            Me.Url = Global.MdlGeneralesEX.My.MySettings.Default.MdlGeneralesEX_WSEDIV2ControlEJB_WSEDIV2ControlEJBService
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DocumentoConsulta(ByVal Integer_1 As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumento
            ' Invoke finds this method's SOAP attributes by the name passed as its first argument,
            ' so renaming the method without changing the string breaks the call. It writes the
            ' array elements in order as children of a wrapper element in the service namespace,
            ' so the array order must match the parameter list. The call is synchronous, and
            ' nothing here catches the SoapException that a fault raises or the WebException that
            ' a transport failure raises.
            Dim results() As Object = Me.Invoke("DocumentoConsulta", New Object() {Integer_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' results(0) holds the deserialized "return" element. Because the return is marked
            ' nullable, a nil element comes back as Nothing, so callers must check for it before
            ' using the document.
            Return CType(results(0),ClsDocumento)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function captPermisoFondeoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCaptPermisoFondeo_1 As ClsCaptPermisoFondeo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Each argument is marked IsNullable, so a Nothing argument is sent as an element
            ' marked nil rather than left out. The service therefore always receives four elements
            ' in this order.
            Dim results() As Object = Me.Invoke("captPermisoFondeoDocumento", New Object() {ClsCaptPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' The reply is a plain string. Its meaning and format are decided by the service, and
            ' nothing here checks it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDocumentos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsDocumentoConsultaFiltro_1 As ClsDocumentoConsultaFiltro, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumentoConsulta()
            ' This call takes a plain String as its third argument, where most other operations
            ' take a ClsCifrado object. Swapping these positions would still compile under Option
            ' Strict Off but would send the wrong elements.
            Dim results() As Object = Me.Invoke("ObtieneDocumentos", New Object() {ClsDocumentoConsultaFiltro_1, ClsValidaUsuario_2, String_3})
            ' The array is deserialized from repeated elements in the response. A nil return gives
            ' Nothing rather than an empty array, so callers that loop over the result should test
            ' for Nothing first.
            Return CType(results(0),ClsDocumentoConsulta())
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvisoArriboConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsAvisoArribo
            ' This is the only operation here that sends neither a ClsValidaUsuario nor a
            ' ClsCifrado. All three arguments are strings placed by position, so passing them in
            ' another order still serializes but sends each value under the wrong element.
            Dim results() As Object = Me.Invoke("AvisoArriboConsulta", New Object() {String_1, String_2, String_3})
            ' The conversion happens at run time because Option Strict is off. A response that
            ' deserializes to another type would fail here with an InvalidCastException rather
            ' than at compile time.
            Return CType(results(0),ClsAvisoArribo)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCodigoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The argument order is two strings followed by the user object. The wrapper element
            ' and its children are written in the service namespace given in the method attribute.
            Dim results() As Object = Me.Invoke("ObtieneCodigoDocumento", New Object() {String_1, String_2, ClsValidaUsuario_3})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoasignarDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsDocumento_1 As ClsDocumento, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumento
            ' The ClsDocumento passed in is serialized into the request, and the document returned
            ' in the reply is a separate instance. Changes the service makes appear only in the
            ' returned object, not in the argument.
            Dim results() As Object = Me.Invoke("AutoasignarDocumento", New Object() {ClsDocumento_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' A nil return yields Nothing, which callers must handle before reading fields of the
            ' returned document.
            Return CType(results(0),ClsDocumento)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FirmaDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsFirmaExpediente_1 As ClsFirmaExpediente, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' The Boolean return element is not marked nullable, unlike the other return elements,
            ' so the reply is expected to carry a plain true or false value.
            Dim results() As Object = Me.Invoke("FirmaDocumento", New Object() {ClsFirmaExpediente_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' CType converts the boxed deserialized value to Boolean. Callers receive only the
            ' service's yes-or-no answer, and any error detail arrives as an exception from Invoke
            ' instead.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControlDeFlujos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' The identifying string travels with the user and cipher objects, in that order,
            ' inside one wrapped request element.
            Dim results() As Object = Me.Invoke("ControlDeFlujos", New Object() {String_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' The same Boolean conversion applies as in FirmaDocumento. False means the service
            ' said no, while failures surface as exceptions from Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RechazaDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' The string argument, user object and cipher object are sent in that order, following
            ' the same pattern as ControlDeFlujos, and the order must match the service's expected
            ' element order.
            Dim results() As Object = Me.Invoke("RechazaDocumento", New Object() {String_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' The result is the deserialized Boolean. A fault from the service is raised as a
            ' SoapException before this line runs, so reaching it means a valid reply came back.
            Return CType(results(0),Boolean)
        End Function
    End Class
    
End Namespace
