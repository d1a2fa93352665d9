Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EdiSessionEjbCapitaniaWebServiceSoapHttp", [Namespace]:="http://ediejbcontrol/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionManiobristas)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleEmpresas)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleDespacho)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleSellos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionCargasueltaImos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionEquipos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleAvitualla)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Firmaexpediente)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Incidencia)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleVacios)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionAgenteaduanal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleSuministro)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionNavieras)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleEmbarque)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleTraspaleo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionVehiculos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmpresaRoles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleMuestras)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleComputo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CaptPermisofondeo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleVehiculos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleMermas)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionRecintos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaneacionContenedorImos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleMaterialdet)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Archivos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AduanaMultipleEtiquetado)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaDocumentosCapitania)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaDocumentosCapitaniaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PermisoFondeoDocumento)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PermisoFondeoDocumentoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(consultaPermisoFondeo))>  _
    Public Class EdiSessionEjbCapitaniaWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached callback for ConsultaDocumentosCapitania async calls. It is created on the first
        ''' async call and reused by every later one, so each call does not build a new delegate.
        ''' </summary>
        Private ConsultaDocumentosCapitaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for PermisoFondeoDocumento async calls. It is created lazily in the same
        ''' way as the ConsultaDocumentosCapitania callback.
        ''' </summary>
        Private PermisoFondeoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for consultaPermisoFondeo async calls. It is created lazily in the same
        ''' way as the other two.
        ''' </summary>
        Private consultaPermisoFondeoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials, or when the constructor's
        ''' starting URL is not a localhost endpoint. While it is false, the Url setter may switch
        ''' off the default credentials that the constructor switched on.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, so changing the setting points the
            ' proxy at another server without touching this code. The assignment goes through the
            ' shadowing Url setter below.
            Me.Url = Global.CapitaniaPermisoFondeo.My.MySettings.Default.CapitaniaPermisoFondeo_WebReference_EdiSessionEjbCapitaniaWebServiceService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must follow the line above. That line sets the flag to true through the
                ' shadowing UseDefaultCredentials setter. Resetting it to false lets a later move
                ' to a remote URL turn the credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting URL the flag is true from the start. Later Url changes
                ' then never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that assigning a URL can also adjust credentials. Because
        ''' Shadows is not an override, code holding the object as SoapHttpClientProtocol sets the
        ''' base Url directly and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three hold: the old URL is local, no
                ' caller has chosen a credential setting, and the new URL is not local. So moving
                ' from localhost:8080 to a remote host turns them off. Moving from localhost:8080
                ' to localhost:9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is assigned after the check because the check reads the old URL
                ' from MyBase.Url and compares it with value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment, even of the current value, is recorded as a caller's
        ''' explicit choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Nothing outside the constructor sets the flag back to false. After any
                ' assignment here, the Url setter leaves credentials alone for the rest of the
                ' object's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ConsultaDocumentosCapitaniaCompleted As ConsultaDocumentosCapitaniaCompletedEventHandler
        
        '''<remarks/>
        Public Event PermisoFondeoDocumentoCompleted As PermisoFondeoDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event consultaPermisoFondeoCompleted As consultaPermisoFondeoCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaDocumentosCapitania(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumento
            ' Invoke sends the three arguments, in this order, as the wrapped request elements. It
            ' blocks until the reply arrives and returns the deserialized values. Element 0 holds
            ' the "return" element, and a SOAP fault from the server comes back as an exception.
            Dim results() As Object = Me.Invoke("ConsultaDocumentosCapitania", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' The return element is nullable, so a nil reply makes this cast yield Nothing.
            Return CType(results(0),ClsDocumento)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConsultaDocumentosCapitaniaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado)
            ' Delegates to the four-argument overload with Nothing as userState, so the completed
            ' event reports a UserState of Nothing.
            Me.ConsultaDocumentosCapitaniaAsync(Long_1, ClsValidaUsuario_2, ClsCifrado_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConsultaDocumentosCapitaniaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado, ByVal userState As Object)
            ' Lazy creation of the shared callback. Every call passes the same delegate instance
            ' to InvokeAsync.
            If (Me.ConsultaDocumentosCapitaniaOperationCompleted Is Nothing) Then
                Me.ConsultaDocumentosCapitaniaOperationCompleted = AddressOf Me.OnConsultaDocumentosCapitaniaOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is raised through the event-based async
            ' pattern's AsyncOperation, so handlers run on the caller's synchronization context,
            ' for example the UI thread in Windows Forms.
            Me.InvokeAsync("ConsultaDocumentosCapitania", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3}, Me.ConsultaDocumentosCapitaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaDocumentosCapitaniaOperationCompleted(ByVal arg As Object)
            ' ConsultaDocumentosCapitaniaCompletedEvent is the delegate field Visual Basic keeps
            ' for the event. When no handler is attached it is Nothing, and the result is dropped
            ' without building event arguments.
            If (Not (Me.ConsultaDocumentosCapitaniaCompletedEvent) Is Nothing) Then
                ' arg is the base class's InvokeCompletedEventArgs. Its Results, Error, Cancelled
                ' and UserState are handed unchanged to the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaDocumentosCapitaniaCompleted(Me, New ConsultaDocumentosCapitaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PermisoFondeoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCapPermisoFondeo_1 As ClsCapPermisoFondeo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Sends the four arguments in this order and returns element 0 of the reply.
            Dim results() As Object = Me.Invoke("PermisoFondeoDocumento", New Object() {ClsCapPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' A nil return element gives Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PermisoFondeoDocumentoAsync(ByVal ClsCapPermisoFondeo_1 As ClsCapPermisoFondeo, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Delegates with Nothing as userState.
            Me.PermisoFondeoDocumentoAsync(ClsCapPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PermisoFondeoDocumentoAsync(ByVal ClsCapPermisoFondeo_1 As ClsCapPermisoFondeo, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' Lazily creates the shared PermisoFondeoDocumento callback.
            If (Me.PermisoFondeoDocumentoOperationCompleted Is Nothing) Then
                Me.PermisoFondeoDocumentoOperationCompleted = AddressOf Me.OnPermisoFondeoDocumentoOperationCompleted
            End If
            ' Starts the call and returns immediately. The outcome arrives only through
            ' PermisoFondeoDocumentoCompleted.
            Me.InvokeAsync("PermisoFondeoDocumento", New Object() {ClsCapPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.PermisoFondeoDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPermisoFondeoDocumentoOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is attached.
            If (Not (Me.PermisoFondeoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base result fields through unchanged, as for
                ' ConsultaDocumentosCapitania.
                RaiseEvent PermisoFondeoDocumentoCompleted(Me, New PermisoFondeoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultaPermisoFondeo(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Documento_1 As Documento) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsCapPermisoFondeo()
            ' The only operation with a single argument. The reply's return element is
            ' deserialized as an array of ClsCapPermisoFondeo.
            Dim results() As Object = Me.Invoke("consultaPermisoFondeo", New Object() {Documento_1})
            ' A nil return element gives Nothing, not an empty array, so callers should test for
            ' Nothing before reading Length.
            Return CType(results(0),ClsCapPermisoFondeo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub consultaPermisoFondeoAsync(ByVal Documento_1 As Documento)
            ' Delegates with Nothing as userState.
            Me.consultaPermisoFondeoAsync(Documento_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub consultaPermisoFondeoAsync(ByVal Documento_1 As Documento, ByVal userState As Object)
            ' Lazily creates the shared consultaPermisoFondeo callback.
            If (Me.consultaPermisoFondeoOperationCompleted Is Nothing) Then
                Me.consultaPermisoFondeoOperationCompleted = AddressOf Me.OnconsultaPermisoFondeoOperationCompleted
            End If
            ' Starts the call and returns immediately. The result is delivered only through
            ' consultaPermisoFondeoCompleted.
            Me.InvokeAsync("consultaPermisoFondeo", New Object() {Documento_1}, Me.consultaPermisoFondeoOperationCompleted, userState)
        End Sub
        
        Private Sub OnconsultaPermisoFondeoOperationCompleted(ByVal arg As Object)
            ' Checks the Visual Basic event field so that no arguments are built when nothing is
            ' subscribed.
            If (Not (Me.consultaPermisoFondeoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base result fields through unchanged to the typed event arguments.
                RaiseEvent consultaPermisoFondeoCompleted(Me, New consultaPermisoFondeoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' userState must be the same object that was passed to one of the Async overloads,
            ' since the base class finds the pending call by that state.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An unset URL never counts as local, so the credential rules leave it alone.
                Return false
            End If
            ' The string must be an absolute URI. For a relative or malformed string the Uri
            ' constructor throws, and the exception reaches the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The port test comes first. A URL with a port below 1024 is rejected before the host
            ' name is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
