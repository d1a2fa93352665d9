' Lets the user pick a document from a grid and returns the matching arrival notice to the caller.
' On load, it queries the web service with a filter limited to the signed-in company. Each
' returned document's fields are decrypted into the ViajesCorto table of DS_Auxiliar1, and the
' grid is bound to that table. Double-clicking a row fetches the arrival notice for that row's
' document id, keeps it in aviso and closes the form. The ShowDialog overload then hands aviso
' back.
Option Compare Text

Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.mdlGeneralesPresentacion
Imports MdlGeneralesEX.WSEDIV2ControlEJB



Public Class Dialog1
    ''' <summary>
    ''' Set only by a row double-click, so it stays Nothing if the form closes any other way, and
    ''' ShowDialog returns that Nothing.
    ''' </summary>
    Dim aviso As ClsAvisoArribo
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub grpBarraDeBotones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpBarraDeBotones.Click

    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim filtro As New ClsDocumentoConsultaFiltro
        Dim docs As ClsDocumentoConsulta()
        Dim filaViaje As DataRow
        Dim x As Integer
        docs = Nothing
        filtro.tipoDocumento = 3
        ' The window runs from 360 days ago up to today. Today has no time part, so both bounds
        ' are sent as midnight in "yyyy-MM-dd HH:mm:ss" text form.
        filtro.creacionInicio = Format(Today.AddDays(-360), "yyyy-MM-dd HH:mm:ss")
        filtro.creacionFin = Format(Today, "yyyy-MM-dd HH:mm:ss")
        filtro.filtroAvanzado = 1
        filtro.evento = "C"
        filtro.administrador = "0"
        filtro.buque = ""
        filtro.codigo = ""
        ' The same company id is used as both issuer and consulting company, restricting results
        ' to that company's documents.
        filtro.empresaEmisora = PAR_ValidaUsuario.nidempresa
        filtro.empresaConsulta = PAR_ValidaUsuario.nidempresa
        filtro.contendores_solicitud = ""
        filtro.estado = 4
        filtro.etaFin = ""
        filtro.etaInicio = ""
        filtro.folioEntradaFin = ""
        filtro.folioEntradaInicio = ""
        filtro.foliosDeposito_solicitud = ""
        filtro.nombreBuque = ""
        filtro.rfcCliente_solicitud = ""
        filtro.tipomovimiento = ""
        filtro.viaje = ""

        docs = WS_WSEDIV2ControlEJB.ObtieneDocumentos(filtro, PAR_ClsValidaUsuario, "")

        ' An empty result array skips the loop and leaves the grid with no rows.
        For x = 0 To docs.Length - 1
            filaViaje = DS_Auxiliar1.ViajesCorto.NewRow()
            ' Each field is decrypted only when non-empty; otherwise the column gets an empty
            ' string.
            If docs(x).vid <> "" Then
                filaViaje.Item("Vid") = DesEncriptado(docs(x).vid, "")
            Else
                filaViaje.Item("Vid") = ""
            End If
            If docs(x).buque <> "" Then
                filaViaje.Item("Buque") = DesEncriptado(docs(x).nombre_Buque, "")
            Else
                filaViaje.Item("Buque") = ""
            End If
            If docs(x).eta <> "" Then
                filaViaje.Item("Eta") = DesEncriptado(docs(x).eta, "")
            Else
                filaViaje.Item("Eta") = ""
            End If
            If docs(x).nid <> "" Then
                ' This decrypted id is the key read back on double-click to fetch the arrival
                ' notice.
                filaViaje.Item("niddocumento") = DesEncriptado(docs(x).nid, "")
            Else
                filaViaje.Item("niddocumento") = ""
            End If


            DS_Auxiliar1.ViajesCorto.Rows.Add(filaViaje)
        Next x
        Me.gridCatalogo.DataBind()

    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub gridCatalogo_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gridCatalogo.InitializeLayout

    End Sub

    Private Sub gridCatalogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridCatalogo.DoubleClick

    End Sub
    ''' <summary>
    ''' Blocks modally like the base method, then returns the chosen notice instead of a
    ''' DialogResult.
    ''' </summary>
    Public Overloads Function ShowDialog() As ClsAvisoArribo
        MyBase.ShowDialog()
        Return aviso
    End Function
    Private Sub tlbarBtnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnActualizar.Click

    End Sub

    Private Sub gridCatalogo_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridCatalogo.DoubleClickRow
        Dim nidDocumento As String
        ' Prevents a lookup when the grid has no rows; the active row supplies the document id.
        If gridCatalogo.Rows.Count > 0 Then
            nidDocumento = gridCatalogo.ActiveRow.Cells.Item("niddocumento").Value.ToString
            aviso = WS_WSEDIV2ControlEJB.AvisoArriboConsulta(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario, nidDocumento)

            Me.Close()
        End If


    End Sub

End Class
