' Stand-in for the EDI EJB web services (WSEDIV2ControlEJB and EdiSessionEjbCapitania): small working replacement that serves them on 127.0.0.1 from an in-memory store.
' This file: the HTTP listener, the SOAP 1.1 envelope handling (document/literal wrapped, XmlSerializer over the
' clients' own types) and the store. The operations are in Operaciones.vb.

''' <summary>
''' Serves both EDI endpoints on http://127.0.0.1:port/ from the lists Documentos, Avisos and Usuarios. The
''' dispatch is by operation name only; the wire shape (parameter names and types, return type) is taken from the
''' client proxies, and each operation is the public method of this class with the same name.
''' </summary>
Public Class ServidorEdi
    Public Const NS As String = "http://ediejbcontrol/"
    Private Const SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>The documents (notices and permits), as the control client types. Lock it while reading it
    ''' during requests: every request runs under SyncLock Documentos.</summary>
    Public ReadOnly Documentos As New List(Of ClsDocumento)
    ''' <summary>The arrival notices, each with its ship name.</summary>
    Public ReadOnly Avisos As New List(Of AvisoEdi)
    Public ReadOnly Usuarios As New List(Of UsuarioEdi)
    Public ReadOnly Property Url As String

    Private listener As HttpListener
    Private hilo As Thread
    Private ultimoCodigo As Integer
    Private ReadOnly serializadores As New Dictionary(Of String, XmlSerializer)
    Private ReadOnly llaves As clControlMensajes = New clControlMensajes().ActualizaControlMensajes()

    Public Sub New(port As Integer, Optional datos As String = Nothing)
        Url = "http://127.0.0.1:" & port & "/"
        If datos Is Nothing Then Return
        Dim d As DatosEdi
        Using f = File.OpenRead(datos)
            d = CType(New XmlSerializer(GetType(DatosEdi)).Deserialize(f), DatosEdi)
        End Using
        Usuarios.AddRange(d.Usuarios)
        Avisos.AddRange(d.Avisos)
        Documentos.AddRange(d.Documentos)
        For Each doc In Documentos
            If String.IsNullOrEmpty(doc.fechacreacion) Then doc.fechacreacion = Ahora()
            If doc.usuario_Solicitante Is Nothing Then doc.usuario_Solicitante = Usuario(doc.nidusuario)
        Next
    End Sub

    Public Sub Iniciar()
        listener = New HttpListener()
        listener.Prefixes.Add(Url)
        listener.Start()
        hilo = New Thread(AddressOf Escuchar) With {.IsBackground = True}
        hilo.Start()
    End Sub

    Public Sub Detener()
        If listener Is Nothing Then Return
        listener.Close()
        hilo.Join(2000)
        listener = Nothing
    End Sub

    ''' <summary>The stored document with that nid, or Nothing.</summary>
    Public Function Documento(nid As String) As ClsDocumento
        SyncLock Documentos
            Return Documentos.FirstOrDefault(Function(d) d.nid = nid AndAlso Not String.IsNullOrEmpty(nid))
        End SyncLock
    End Function

    Private Sub Escuchar()
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch
                Return
            End Try
            Atender(ctx)
        Loop
    End Sub

    Private Sub Atender(ctx As HttpListenerContext)
        Dim cuerpo As String, codigo As Integer = 200
        Try
            Dim sobre As New XmlDocument()
            sobre.Load(ctx.Request.InputStream)
            Dim nsm As New XmlNamespaceManager(sobre.NameTable)
            nsm.AddNamespace("s", SOAP)
            Dim op = TryCast(sobre.SelectSingleNode("/s:Envelope/s:Body/*", nsm), XmlElement)
            If op Is Nothing Then Throw New InvalidOperationException("Solicitud SOAP sin operación")
            SyncLock Documentos
                cuerpo = Responder(op)
            End SyncLock
        Catch ex As Exception
            Do While TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing
                ex = ex.InnerException
            Loop
            codigo = 500
            cuerpo = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" &
                     Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
        End Try
        Try
            Dim bytes = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SOAP &
                                               """><soap:Body>" & cuerpo & "</soap:Body></soap:Envelope>")
            ctx.Response.StatusCode = codigo
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Catch ex As Exception
            Console.Error.WriteLine("EdiEjb: " & ex.Message)
        End Try
    End Sub

    ''' <summary>Runs the operation element of a request Body and returns the Body content of the answer.</summary>
    Private Function Responder(op As XmlElement) As String
        Dim metodo = {GetType(WSEDIV2ControlEJBService), GetType(WebReference.EdiSessionEjbCapitaniaWebServiceService)}.
            Select(Function(t) t.GetMethod(op.LocalName)).FirstOrDefault(Function(m) m IsNot Nothing)
        If metodo Is Nothing Then Throw New InvalidOperationException("Operación desconocida: " & op.LocalName)
        Dim parametros = metodo.GetParameters()
        Dim args(parametros.Length - 1) As Object
        For i = 0 To parametros.Length - 1
            Dim nombre = parametros(i).Name
            Dim el = op.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(e) e.LocalName = nombre)
            If el IsNot Nothing Then args(i) = Serializador(parametros(i).ParameterType, nombre, el.NamespaceURI).Deserialize(New XmlNodeReader(el))
        Next
        Dim resultado = Me.GetType().GetMethod(metodo.Name).Invoke(Me, args)
        Dim tipo = metodo.ReturnType
        Dim items As IEnumerable = If(Not tipo.IsArray, New Object() {resultado}, If(CType(resultado, IEnumerable), New Object() {}))
        Dim sb As New StringBuilder("<" & op.LocalName & "Response xmlns=""" & NS & """>")
        For Each item In items
            sb.Append(AXml(item, If(tipo.IsArray, tipo.GetElementType(), tipo), "return"))
        Next
        Return sb.Append("</" & op.LocalName & "Response>").ToString()
    End Function

    Private Function Serializador(tipo As Type, raiz As String, espacio As String) As XmlSerializer
        Dim clave = tipo.AssemblyQualifiedName & "|" & raiz & "|" & espacio
        If Not serializadores.ContainsKey(clave) Then
            Dim nulo = Not tipo.IsValueType OrElse Nullable.GetUnderlyingType(tipo) IsNot Nothing   ' a Boolean can't be nil
            serializadores(clave) = New XmlSerializer(tipo, New XmlRootAttribute(raiz) With {.Namespace = espacio, .IsNullable = nulo})
        End If
        Return serializadores(clave)
    End Function

    Private Function AXml(obj As Object, tipo As Type, raiz As String) As String
        Dim sw As New StringWriter()
        Using w = XmlWriter.Create(sw, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializador(tipo, raiz, NS).Serialize(w, obj)
        End Using
        Return sw.ToString()
    End Function

    ''' <summary>Copies an object into another type of the same XML shape (same-named elements), through XML.
    ''' With the same type it makes a deep copy.</summary>
    Private Function Convertir(Of T)(obj As Object) As T
        If obj Is Nothing Then Return Nothing
        Using r As New StringReader(AXml(obj, obj.GetType(), "x"))
            Return CType(Serializador(GetType(T), "x", NS).Deserialize(r), T)
        End Using
    End Function

    Private Shared Function Ahora() As String
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The seeded user with that nid, or a user whose name is the nid.</summary>
    Private Function Usuario(nid As String) As ClsUsuario
        Dim u = Usuarios.FirstOrDefault(Function(x) x.Usuario IsNot Nothing AndAlso x.Usuario.nid = nid)
        Return If(u Is Nothing, New ClsUsuario With {.nid = nid, .nombre = nid, .apellido_Paterno = "", .apellido_Materno = ""},
                  Convertir(Of ClsUsuario)(u.Usuario))
    End Function
End Class

''' <summary>The data file: &lt;datos xmlns="http://ediejbcontrol/"&gt; with usuarios, documentos and avisos.</summary>
<XmlRoot("datos", Namespace:=ServidorEdi.NS), XmlType(Namespace:=ServidorEdi.NS)>
Public Class DatosEdi
    <XmlArray("usuarios"), XmlArrayItem("usuario")> Public Usuarios As New List(Of UsuarioEdi)
    <XmlArray("documentos"), XmlArrayItem("ClsDocumento")> Public Documentos As New List(Of ClsDocumento)
    <XmlArray("avisos"), XmlArrayItem("aviso")> Public Avisos As New List(Of AvisoEdi)
End Class

<XmlType(Namespace:=ServidorEdi.NS)>
Public Class UsuarioEdi
    <XmlAttribute> Public nidempresa As String
    <XmlAttribute> Public empresa As String
    <XmlElement("ClsUsuario")> Public Usuario As ClsUsuario
End Class

<XmlType(Namespace:=ServidorEdi.NS)>
Public Class AvisoEdi
    <XmlAttribute> Public nombre_Buque As String
    <XmlElement("ClsAvisoArribo")> Public Aviso As ClsAvisoArribo
End Class

Public Module Programa
    ''' <summary>EdiEjb.exe &lt;port&gt; [datos.xml]: serves until killed.</summary>
    Public Sub Main(args As String())
        Dim servidor As New ServidorEdi(If(args.Length > 0, CInt(args(0)), 8888), If(args.Length > 1, args(1), Nothing))
        servidor.Iniciar()
        Console.WriteLine("EdiEjb escuchando en " & servidor.Url)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
