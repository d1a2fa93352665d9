Imports System.Reflection
Imports CapitaniaPermisoFondeo
Imports Infragistics.Win.UltraWinGrid
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales

''' <summary>
''' The permit form as the start opens it: open, new, pick an arrival notice, close.
''' </summary>
Public Class FormaPruebas

    ''' <summary>
    ''' nid of a stored permit in the Nuevo state. The display, approve and close tests open it.
    ''' </summary>
    Public Const PERMISO_NUEVO As Integer = 601

    ''' <summary>
    ''' Controls.Find searches nested containers, and the first match is taken. If no control has
    ''' the name, indexing the empty array throws. If the control is not a T, the cast throws.
    ''' </summary>
    Public Shared Function Control(Of T As Control)(ByVal forma As Form, ByVal nombre As String) As T
        Return CType(forma.Controls.Find(nombre, True)(0), T)
    End Function

    Public Shared Function Texto(ByVal forma As Form, ByVal nombre As String) As String
        ' Uses the same nested lookup as Control but returns only Text, so it works for any
        ' control type.
        Return forma.Controls.Find(nombre, True)(0).Text
    End Function

    Public Shared Function Barra(ByVal forma As Form) As BarraSuperior
        ' Only the form's direct children are searched, so the toolbar must sit directly on the
        ' form, exactly once.
        Return forma.Controls.OfType(Of BarraSuperior)().Single()
    End Function

    ''' <summary>
    ''' Opening with nid 0 and the Nuevo action must give an editable capture, with the company's
    ''' name filled in and no message shown. Each of the three combos must load 3 items from the
    ''' catalog files that Entorno copies next to the test host.
    ''' </summary>
    <Fact>
    Public Sub NuevoPermisoAbreLaCapturaConLosCatalogos()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(0, enumAccionesDeDocumento.Nuevo)
                Assert.Equal("Nuevo", Texto(forma, "txtEstado"))
                Assert.Equal("En Elaboración", Texto(forma, "txtCodigo"))
                Assert.Equal("NAVIERA DEL GOLFO", Texto(forma, "txtconsignataria"))
                Assert.True(forma.Controls.Find("txtobjeto_Fondeo", True)(0).Enabled)
                Assert.True(Barra(forma).tlbarBtnGrabar.Enabled)
                For Each combo As String In {"nombreBuque", "txtCausaFondeo", "txtBandera"}
                    Assert.Equal(3, Control(Of ComboBox)(forma, combo).Items.Count)
                Next
                Assert.Empty(entorno.Mensajes)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' For an API member, the Nuevo action must be refused with a message and the captures must
    ''' stay locked. Opening the approved permit with Nuevo and rejecting it must then change only
    ''' its state, not its stored fields.
    ''' </summary>
    <Fact>
    Public Sub NuevoSeNiegaAMiembrosDeApi()
        Using entorno As New Entorno(EMPRESA_API, "API", "8", "Ana Ruiz")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(0, enumAccionesDeDocumento.Nuevo)
                Assert.Contains("El Documento no debe ser creado por miembros de API", entorno.Mensajes)
                Assert.False(forma.Controls.Find("txtobjeto_Fondeo", True)(0).Enabled)
                Assert.False(Barra(forma).tlbarBtnGrabar.Enabled)
            End Using
            ' These fields are captured before the form is opened, so the comparison after the
            ' rejection shows that neither opening nor rejecting overwrote them.
            Dim guardado As WSEDIV2ControlEJB.ClsCaptPermisoFondeo = entorno.Servidor.Documento(CStr(FlujoPruebas.PERMISO_APROBADO)).captpermisofondeo(0)
            Dim campos As String() = {guardado.consignataria, guardado.nombreBuque, guardado.bandera, guardado.causafondeo, guardado.objeto_Fondeo}
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(FlujoPruebas.PERMISO_APROBADO, enumAccionesDeDocumento.Nuevo)
                forma.Show()
                Barra(forma).tlbarBtnRechazar.PerformClick()
                Assert.Equal(enumEstadoDeDocumento.Rechazado, FlujoPruebas.Estado(entorno, FlujoPruebas.PERMISO_APROBADO))
                Dim permiso As WSEDIV2ControlEJB.ClsCaptPermisoFondeo = entorno.Servidor.Documento(CStr(FlujoPruebas.PERMISO_APROBADO)).captpermisofondeo(0)
                Assert.Equal(campos, {permiso.consignataria, permiso.nombreBuque, permiso.bandera, permiso.causafondeo, permiso.objeto_Fondeo})
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PermisoGuardadoMuestraSusDatos()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Dim guardado As WSEDIV2ControlEJB.ClsCaptPermisoFondeo = entorno.Servidor.Documento(CStr(PERMISO_NUEVO)).captpermisofondeo(0)
            ' Opening a stored permit with no action must show its saved values, with Approve
            ' enabled and Reject disabled, and no message.
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_NUEVO, enumAccionesDeDocumento.Sin_Accion)
                Assert.Equal("Nuevo", Texto(forma, "txtEstado"))
                Assert.Equal(guardado.nombreBuque, Texto(forma, "nombreBuque"))
                Assert.Equal(guardado.bandera, Texto(forma, "txtBandera"))
                Assert.Equal(guardado.causafondeo, Control(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "txtCausaFondeo").Value)
                Assert.Equal(guardado.objeto_Fondeo, Texto(forma, "txtobjeto_Fondeo"))
                Assert.Equal(guardado.viaje.vid, Texto(forma, "txtviaje"))
                ' calado_popa is shown in txtcalado_proa and calado_proa in txtcalado_popa, the
                ' same crossing the save test expects.
                Assert.Equal(CDbl(guardado.calado_popa), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtcalado_proa").Value)
                Assert.Equal(CDbl(guardado.calado_proa), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtcalado_popa").Value)
                Assert.Equal(CDbl(guardado.toneladas_Brutas), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtTRB").Value)
                Assert.Equal(CDbl(guardado.toneladas_Netas), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtTRN").Value)
                Assert.Equal(CDate(guardado.eta), Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "txtETA").Value)
                Assert.Equal(CDate(guardado.etf), Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "txtETF").Value)
                Assert.True(Barra(forma).tlbarBtnAprobar.Enabled)
                Assert.False(Barra(forma).tlbarBtnRechazar.Enabled)
                Assert.Empty(entorno.Mensajes)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AvisoDeArriboElegidoLlenaElPermiso()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Using forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(0, enumAccionesDeDocumento.Nuevo)
                forma.Show()
                Dim filas As New List(Of String)
                ' First the picker is closed without a choice, then a row is double-clicked.
                entorno.AlAbrirVentana = Sub(ventana) ventana.Close()
                ' The handler closes the picker without a choice, so the voyage field must stay
                ' empty.
                Control(Of Button)(forma, "buscaPatente").PerformClick()
                Assert.Equal("", Texto(forma, "txtviaje"))

                ' The handler records each row as Vid, Buque and Eta joined by spaces. It then
                ' double-clicks the second row, index 1, by invoking the grid's non-public
                ' OnMouseDoubleClick. The click point is 5 px in from the left and at the row's
                ' vertical middle, so a rectangle at Y 40 with height 20 gives Y 50.
                entorno.AlAbrirVentana = Sub(ventana)
                                             Dim grid As UltraGrid = Control(Of UltraGrid)(ventana, "gridCatalogo")
                                             For Each fila As DataGridViewRow In grid.Rows
                                                 filas.Add(fila.Cells("Vid").Value & " " & fila.Cells("Buque").Value & " " & fila.Cells("Eta").Value)
                                             Next
                                             Dim centro As Rectangle = grid.GetRowDisplayRectangle(1, False)
                                             grid.GetType().GetMethod("OnMouseDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, _
                                                 {New MouseEventArgs(MouseButtons.Left, 2, centro.X + 5, centro.Y + centro.Height \ 2, 0)})
                                         End Sub
                Control(Of Button)(forma, "buscaPatente").PerformClick()

                Assert.Contains("5002 PACIFIC DAWN 2027-01-11 07:30:00", filas)
                Assert.Equal("5002", Texto(forma, "txtviaje"))
                Assert.Equal("PACIFIC DAWN", Texto(forma, "nombreBuque"))
                Assert.Equal("PANAMA", Texto(forma, "txtBandera"))
                Assert.Equal("NAVIERA DEL GOLFO", Texto(forma, "txtconsignataria"))
                ' The arrival notice for voyage 5002 is read from the server so the form can be
                ' compared with it. Both calado fields take the notice's single calado value.
                Dim aviso As WSEDIV2ControlEJB.ClsAvisoArribo = entorno.Servidor.Avisos.Single(Function(a) a.Aviso.nidviaje = "5002").Aviso
                For Each calado As String In {"txtcalado_proa", "txtcalado_popa"}
                    Assert.Equal(CDbl(aviso.calado), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, calado).Value)
                Next
                Assert.Equal(CDbl(aviso.trb), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtTRB").Value)
                Assert.Equal(CDbl(aviso.trn), Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtTRN").Value)
                Assert.Equal(CDate(aviso.fechaEta), Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "txtETA").Value)
                Assert.Equal(CDate(aviso.fechaEtf), Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "txtETF").Value)
                For Each bloqueado As String In {"nombreBuque", "txtconsignataria", "txtBandera"}
                    ' ReadOnly is read late-bound through CallByName because the three controls
                    ' are of different types.
                    Assert.True(CBool(CallByName(forma.Controls.Find(bloqueado, True)(0), "ReadOnly", CallType.Get)), bloqueado)
                Next
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Stands in for the parent that the form refreshes. It counts calls to ejecutarConsulta, which
    ''' the close test expects exactly once.
    ''' </summary>
    Public Class Padre
        Public Consultas As Integer
        Public Sub ejecutarConsulta()
            Consultas += 1
        End Sub
    End Class

    <Fact>
    Public Sub CerrarCierraLaFormaYRefrescaAlPadre()
        Using entorno As New Entorno("20", "NAVIERA DEL GOLFO", "7", "Juan Perez")
            Dim padre As New Padre
            ' No Using wraps the form here, because clicking Close must dispose it, and the test
            ' asserts exactly that.
            Dim forma As documentoCapitaniaPermisoFondeo = Ejemplo.Inicio.AbrirDocumento(PERMISO_NUEVO, enumAccionesDeDocumento.Sin_Accion, padre)
            forma.Show()
            Barra(forma).tlbarBtnCerrar.PerformClick()
            Assert.True(forma.IsDisposed)
            Assert.Equal(1, padre.Consultas)
        End Using
    End Sub

End Class
