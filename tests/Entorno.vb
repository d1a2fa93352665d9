Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports MdlGeneralesEX

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the EDI server stand-in running in-process with the sample data, the user
''' signed in through the start, and a watcher that closes the modal windows the jobs open (message
''' boxes, the voyage picker) and records message texts.
''' </summary>
Public Class Entorno
    Implements IDisposable

    Public ReadOnly Servidor As EdiEjb.ServidorEdi
    Public ReadOnly Puerto As Integer
    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>
    ''' Runs on each modal window (other than a message box) while it is open.
    ''' </summary>
    Public AlAbrirVentana As Action(Of Form)
    Private WithEvents vigilante As New Timer With {.Interval = 50}

    Public Sub New(ByVal nidempresa As String, ByVal empresa As String, ByVal nidusuario As String, ByVal usuario As String)
        Dim escucha As New TcpListener(IPAddress.Loopback, 0)
        escucha.Start()
        Puerto = CType(escucha.LocalEndpoint, IPEndPoint).Port
        escucha.Stop()
        ' The form reads its catalogs from the folder of the running exe, which here is the test host's.
        Dim catalogos As String = IO.Path.Combine(Application.StartupPath, "catalogos")
        IO.Directory.CreateDirectory(catalogos)
        For Each archivo As String In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogos"))
            IO.File.Copy(archivo, IO.Path.Combine(catalogos, IO.Path.GetFileName(archivo)), True)
        Next
        Servidor = New EdiEjb.ServidorEdi(Puerto, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos.xml"))
        Servidor.Iniciar()
        Ejemplo.Inicio.IniciarSesion(nidempresa, empresa, nidusuario, usuario)
        Mod_valmelix.WS_WSEDIV2ControlEJB.Url = Url("WSEDIV2ControlEJB")
        vigilante.Start()
    End Sub

    Public Function Url(ByVal servicio As String) As String
        Return "http://127.0.0.1:" & Puerto & "/EdiEjbtest2000/" & servicio
    End Function

    Private Sub vigilante_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles vigilante.Tick
        For Each ventana As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not ventana.Modal Then Continue For
            Dim texto As FieldInfo = ventana.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If texto Is Nothing Then
                If Not AlAbrirVentana Is Nothing Then AlAbrirVentana(ventana)
            Else
                Mensajes.Add(CStr(texto.GetValue(ventana)))
                ventana.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        vigilante.Stop()
        For Each ventana As Form In Application.OpenForms.Cast(Of Form).ToList()
            ventana.Dispose()
        Next
        Servidor.Detener()
    End Sub

End Class
