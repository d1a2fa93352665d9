''' <summary>
''' The document forms' toolbar: one button per document action, each raising its Api*_Click event.
''' </summary>
Public Class BarraSuperior
    Inherits UserControl

    ''' <summary>
    ''' These events carry no arguments, so a handler knows which button was pressed only by which
    ''' event fired. DefaultForm receives them through its WithEvents field BarraSuperior1.
    ''' </summary>
    Public Event ApiNuevo_Click()
    Public Event ApiGrabar_Click()
    Public Event ApiAprobar_Click()
    Public Event ApiRechazar_Click()
    Public Event ApiImpresion_Click()
    Public Event ApiAutoasignar_Click()
    Public Event ApiCopiarDocumento_Click()
    Public Event ApiDesHacer_Click()
    Public Event ApiIzq_Click()
    Public Event ApiDer_Click()
    Public Event ApiCerrar_Click()

    ''' <summary>
    ''' This field must stay above the buttons. Field initializers run in order, and agregaBoton
    ''' adds each button to this panel, so moving it lower leaves it Nothing on the first call.
    ''' WrapContents False keeps the buttons on one row.
    ''' </summary>
    Private ReadOnly panelBotones As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

    ''' <summary>
    ''' The flow panel places controls in the order they are added, so buttons appear left to right
    ''' in the order of these declarations.
    ''' </summary>
    Public ReadOnly tlbarBtnNuevo As Button = agregaBoton("Nuevo", Sub() RaiseEvent ApiNuevo_Click())
    Public ReadOnly tlbarBtnGrabar As Button = agregaBoton("Grabar", Sub() RaiseEvent ApiGrabar_Click())
    Public ReadOnly tlbarBtnAprobar As Button = agregaBoton("Aprobar", Sub() RaiseEvent ApiAprobar_Click())
    Public ReadOnly tlbarBtnRechazar As Button = agregaBoton("Rechazar", Sub() RaiseEvent ApiRechazar_Click())
    Public ReadOnly tlbarBtnImpresion As Button = agregaBoton("Imprimir", Sub() RaiseEvent ApiImpresion_Click())
    Public ReadOnly tlbarBtnAutoasignar As Button = agregaBoton("Asignar", Sub() RaiseEvent ApiAutoasignar_Click())
    Public ReadOnly tlbarBtnCopiar As Button = agregaBoton("Copiar", Sub() RaiseEvent ApiCopiarDocumento_Click())
    Public ReadOnly tlbarBtnDesHacer As Button = agregaBoton("Deshacer", Sub() RaiseEvent ApiDesHacer_Click())
    Public ReadOnly tlbarBtnIzq As Button = agregaBoton("<", Sub() RaiseEvent ApiIzq_Click())
    Public ReadOnly tlbarBtnDer As Button = agregaBoton(">", Sub() RaiseEvent ApiDer_Click())
    Public ReadOnly tlbarBtnCerrar As Button = agregaBoton("Cerrar", Sub() RaiseEvent ApiCerrar_Click())

    ''' <summary>
    ''' By this point the buttons are already inside panelBotones, so adding the panel shows them
    ''' all.
    ''' </summary>
    Public Sub New()
        Me.Controls.Add(panelBotones)
    End Sub

    Private Function agregaBoton(ByVal texto As String, ByVal accion As Action) As Button
        Dim boton As New Button With {.Text = texto, .Width = 45, .Margin = Padding.Empty, .Font = New Font("Arial", 7)}
        ' The lambda captures accion, so each button raises only its own event. A disabled button
        ' raises nothing.
        AddHandler boton.Click, Sub(sender, e) accion()
        panelBotones.Controls.Add(boton)
        Return boton
    End Function

End Class
