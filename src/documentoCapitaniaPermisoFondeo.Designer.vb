Imports Infragistics.Win.UltraWinGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class documentoCapitaniaPermisoFondeo
    Inherits MdlGeneralesEX.DefaultForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinGrid1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUES", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BUQUE")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESC_BUQUE")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPO_BUQ")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CALADO")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESLORA")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRB")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MANGA")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUNTAL")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NUM_SERIE")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NUMERAL")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRN")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MMSI")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinGrid2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CAUSAS_FONDEO", -1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FONDEO")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinGrid4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PAISES", -1)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAISM3")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView
        Me.codigo = New System.Windows.Forms.ColumnHeader
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.grpDetalle = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtETF = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtETA = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.nombreBuque = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DS_Auxiliar1 = New CapitaniaPermisoFondeo.DS_Auxiliar
        Me.txtCausaFondeo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txtcalado_popa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.txtcalado_proa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.txtBandera = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtconsignataria = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTRN = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.buscaPatente = New Infragistics.Win.Misc.UltraButton
        Me.txtobjeto_Fondeo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTRB = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtviaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechadeFondeo = New Infragistics.Win.Misc.UltraLabel
        Me.txtFFondeo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.DSAuxiliar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetalle.SuspendLayout()
        CType(Me.txtETF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtETA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nombreBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCausaFondeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcalado_popa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcalado_proa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtconsignataria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTRN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtobjeto_Fondeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTRB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtviaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFFondeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSAuxiliar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(503, 42)
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(5, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(495, 75)
        Me.grpEncabezado.TabIndex = 36
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(161, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(45, 22)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.dtpFechaDeCreacion.Appearance = Appearance1
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(321, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.ReadOnly = True
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(152, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.txtEstado.Appearance = Appearance2
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(45, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 0
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(5, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 19)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.txtEmisor.Appearance = Appearance3
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(272, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(201, 21)
        Me.txtEmisor.TabIndex = 4
        Me.txtEmisor.Text = "Juan Perez"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(234, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 19)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(234, 25)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.txtCodigo.Appearance = Appearance4
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(45, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(4, 25)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "Codigo"
        '
        'grpDetalle
        '
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.Color.YellowGreen
        Appearance5.BorderColor2 = System.Drawing.Color.White
        Appearance5.BorderColor3DBase = System.Drawing.Color.Honeydew
        Me.grpDetalle.Appearance = Appearance5
        Me.grpDetalle.Controls.Add(Me.txtETF)
        Me.grpDetalle.Controls.Add(Me.txtETA)
        Me.grpDetalle.Controls.Add(Me.nombreBuque)
        Me.grpDetalle.Controls.Add(Me.txtCausaFondeo)
        Me.grpDetalle.Controls.Add(Me.UltraLabel8)
        Me.grpDetalle.Controls.Add(Me.txtcalado_popa)
        Me.grpDetalle.Controls.Add(Me.UltraLabel14)
        Me.grpDetalle.Controls.Add(Me.txtcalado_proa)
        Me.grpDetalle.Controls.Add(Me.UltraLabel15)
        Me.grpDetalle.Controls.Add(Me.txtBandera)
        Me.grpDetalle.Controls.Add(Me.txtconsignataria)
        Me.grpDetalle.Controls.Add(Me.txtTRN)
        Me.grpDetalle.Controls.Add(Me.UltraLabel1)
        Me.grpDetalle.Controls.Add(Me.UltraLabel9)
        Me.grpDetalle.Controls.Add(Me.buscaPatente)
        Me.grpDetalle.Controls.Add(Me.txtobjeto_Fondeo)
        Me.grpDetalle.Controls.Add(Me.UltraLabel5)
        Me.grpDetalle.Controls.Add(Me.txtTRB)
        Me.grpDetalle.Controls.Add(Me.UltraLabel3)
        Me.grpDetalle.Controls.Add(Me.txtviaje)
        Me.grpDetalle.Controls.Add(Me.UltraLabel2)
        Me.grpDetalle.Controls.Add(Me.lblFechadeFondeo)
        Me.grpDetalle.Controls.Add(Me.txtFFondeo)
        Me.grpDetalle.Controls.Add(Me.UltraLabel6)
        Me.grpDetalle.Controls.Add(Me.UltraLabel7)
        Me.grpDetalle.Controls.Add(Me.UltraLabel11)
        Me.grpDetalle.Controls.Add(Me.UltraLabel4)
        Me.grpDetalle.Controls.Add(Me.UltraLabel12)
        Me.grpDetalle.Controls.Add(Me.UltraLabel10)
        Me.grpDetalle.Controls.Add(Me.UltraLabel13)
        Me.grpDetalle.Controls.Add(Me.UltraLabel16)
        Me.grpDetalle.Location = New System.Drawing.Point(3, 127)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(497, 246)
        Me.grpDetalle.TabIndex = 35
        Me.grpDetalle.Text = "Detalle Fondeo"
        Me.grpDetalle.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'txtETF
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtETF.Appearance = Appearance6
        Me.txtETF.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtETF.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtETF.Enabled = False
        Me.txtETF.Location = New System.Drawing.Point(378, 125)
        Me.txtETF.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.txtETF.Name = "txtETF"
        Me.txtETF.NullText = "Obligatorio"
        Me.txtETF.Size = New System.Drawing.Size(111, 21)
        Me.txtETF.TabIndex = 106
        Me.txtETF.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtETA
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtETA.Appearance = Appearance7
        Me.txtETA.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtETA.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtETA.Enabled = False
        Me.txtETA.Location = New System.Drawing.Point(378, 101)
        Me.txtETA.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.txtETA.Name = "txtETA"
        Me.txtETA.NullText = "Obligatorio"
        Me.txtETA.Size = New System.Drawing.Size(110, 21)
        Me.txtETA.TabIndex = 105
        Me.txtETA.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'nombreBuque
        '
        Me.nombreBuque.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.nombreBuque.DataMember = "BUQUES"
        Me.nombreBuque.DataSource = Me.DS_Auxiliar1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.nombreBuque.DisplayLayout.Appearance = Appearance8
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 461
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraWinGrid1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.nombreBuque.DisplayLayout.BandsSerializer.Add(UltraWinGrid1)
        Me.nombreBuque.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.nombreBuque.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.nombreBuque.DisplayLayout.GroupByBox.Appearance = Appearance9
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.nombreBuque.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance10
        Me.nombreBuque.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance11.BackColor2 = System.Drawing.SystemColors.Control
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.nombreBuque.DisplayLayout.GroupByBox.PromptAppearance = Appearance11
        Me.nombreBuque.DisplayLayout.MaxColScrollRegions = 1
        Me.nombreBuque.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nombreBuque.DisplayLayout.Override.ActiveCellAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.SystemColors.Highlight
        Appearance13.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.nombreBuque.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Me.nombreBuque.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.nombreBuque.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Me.nombreBuque.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Appearance15.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.nombreBuque.DisplayLayout.Override.CellAppearance = Appearance15
        Me.nombreBuque.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.nombreBuque.DisplayLayout.Override.CellPadding = 0
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.nombreBuque.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance17.TextHAlignAsString = "Left"
        Me.nombreBuque.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.nombreBuque.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.nombreBuque.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Me.nombreBuque.DisplayLayout.Override.RowAppearance = Appearance18
        Me.nombreBuque.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.nombreBuque.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.nombreBuque.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.nombreBuque.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.nombreBuque.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.nombreBuque.DisplayMember = "DESC_BUQUE"
        Me.nombreBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.nombreBuque.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.nombreBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombreBuque.Location = New System.Drawing.Point(79, 54)
        Me.nombreBuque.Name = "nombreBuque"
        Me.nombreBuque.Size = New System.Drawing.Size(409, 22)
        Me.nombreBuque.TabIndex = 104
        Me.nombreBuque.ValueMember = "BUQUE"
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtCausaFondeo
        '
        Me.txtCausaFondeo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtCausaFondeo.DataMember = "CAUSAS_FONDEO"
        Me.txtCausaFondeo.DataSource = Me.DS_Auxiliar1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtCausaFondeo.DisplayLayout.Appearance = Appearance20
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn19.Width = 203
        UltraWinGrid2.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19})
        Me.txtCausaFondeo.DisplayLayout.BandsSerializer.Add(UltraWinGrid2)
        Me.txtCausaFondeo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtCausaFondeo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.txtCausaFondeo.DisplayLayout.GroupByBox.Appearance = Appearance21
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtCausaFondeo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance22
        Me.txtCausaFondeo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance23.BackColor2 = System.Drawing.SystemColors.Control
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtCausaFondeo.DisplayLayout.GroupByBox.PromptAppearance = Appearance23
        Me.txtCausaFondeo.DisplayLayout.MaxColScrollRegions = 1
        Me.txtCausaFondeo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCausaFondeo.DisplayLayout.Override.ActiveCellAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.SystemColors.Highlight
        Appearance25.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtCausaFondeo.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Me.txtCausaFondeo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtCausaFondeo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Me.txtCausaFondeo.DisplayLayout.Override.CardAreaAppearance = Appearance26
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Appearance27.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtCausaFondeo.DisplayLayout.Override.CellAppearance = Appearance27
        Me.txtCausaFondeo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.txtCausaFondeo.DisplayLayout.Override.CellPadding = 0
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.txtCausaFondeo.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance29.TextHAlignAsString = "Left"
        Me.txtCausaFondeo.DisplayLayout.Override.HeaderAppearance = Appearance29
        Me.txtCausaFondeo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.txtCausaFondeo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Me.txtCausaFondeo.DisplayLayout.Override.RowAppearance = Appearance30
        Me.txtCausaFondeo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCausaFondeo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance31
        Me.txtCausaFondeo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtCausaFondeo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtCausaFondeo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtCausaFondeo.DisplayMember = "DESCRIPCION"
        Me.txtCausaFondeo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCausaFondeo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtCausaFondeo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausaFondeo.Location = New System.Drawing.Point(312, 154)
        Me.txtCausaFondeo.Name = "txtCausaFondeo"
        Me.txtCausaFondeo.Size = New System.Drawing.Size(177, 22)
        Me.txtCausaFondeo.TabIndex = 13
        Me.txtCausaFondeo.ValueMember = "FONDEO"
        '
        'UltraLabel8
        '
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel8.Appearance = Appearance32
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(274, 158)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel8.TabIndex = 103
        Me.UltraLabel8.Text = "Causa"
        '
        'txtcalado_popa
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtcalado_popa.Appearance = Appearance33
        Me.txtcalado_popa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcalado_popa.Enabled = False
        Me.txtcalado_popa.Location = New System.Drawing.Point(79, 101)
        Me.txtcalado_popa.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtcalado_popa.Name = "txtcalado_popa"
        Me.txtcalado_popa.NullText = "Obligatorio"
        Me.txtcalado_popa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtcalado_popa.Size = New System.Drawing.Size(87, 21)
        Me.txtcalado_popa.TabIndex = 6
        '
        'UltraLabel14
        '
        Appearance34.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel14.Appearance = Appearance34
        Me.UltraLabel14.AutoSize = True
        Me.UltraLabel14.Location = New System.Drawing.Point(11, 105)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(70, 14)
        Me.UltraLabel14.TabIndex = 101
        Me.UltraLabel14.Text = "Calado Popa"
        '
        'txtcalado_proa
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtcalado_proa.Appearance = Appearance35
        Me.txtcalado_proa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcalado_proa.Enabled = False
        Me.txtcalado_proa.Location = New System.Drawing.Point(79, 125)
        Me.txtcalado_proa.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtcalado_proa.Name = "txtcalado_proa"
        Me.txtcalado_proa.NullText = "Obligatorio"
        Me.txtcalado_proa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtcalado_proa.Size = New System.Drawing.Size(87, 21)
        Me.txtcalado_proa.TabIndex = 7
        '
        'UltraLabel15
        '
        Appearance36.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel15.Appearance = Appearance36
        Me.UltraLabel15.AutoSize = True
        Me.UltraLabel15.Location = New System.Drawing.Point(11, 128)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(67, 14)
        Me.UltraLabel15.TabIndex = 99
        Me.UltraLabel15.Text = "Calado Proa"
        '
        'txtBandera
        '
        Me.txtBandera.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtBandera.DataSource = Me.BindingSource1
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtBandera.DisplayLayout.Appearance = Appearance37
        UltraGridColumn20.Header.VisiblePosition = 0
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 99
        UltraGridColumn21.Header.VisiblePosition = 1
        UltraGridColumn21.Width = 197
        UltraGridColumn22.Header.VisiblePosition = 2
        UltraGridColumn22.Hidden = True
        UltraWinGrid4.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.txtBandera.DisplayLayout.BandsSerializer.Add(UltraWinGrid4)
        Me.txtBandera.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtBandera.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.GroupByBox.Appearance = Appearance38
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBandera.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance39
        Me.txtBandera.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance40.BackColor2 = System.Drawing.SystemColors.Control
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBandera.DisplayLayout.GroupByBox.PromptAppearance = Appearance40
        Me.txtBandera.DisplayLayout.MaxColScrollRegions = 1
        Me.txtBandera.DisplayLayout.MaxRowScrollRegions = 1
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBandera.DisplayLayout.Override.ActiveCellAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.SystemColors.Highlight
        Appearance42.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtBandera.DisplayLayout.Override.ActiveRowAppearance = Appearance42
        Me.txtBandera.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtBandera.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.Override.CardAreaAppearance = Appearance43
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Appearance44.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtBandera.DisplayLayout.Override.CellAppearance = Appearance44
        Me.txtBandera.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.txtBandera.DisplayLayout.Override.CellPadding = 0
        Appearance45.BackColor = System.Drawing.SystemColors.Control
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.Override.GroupByRowAppearance = Appearance45
        Appearance46.TextHAlignAsString = "Left"
        Me.txtBandera.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.txtBandera.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.txtBandera.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Me.txtBandera.DisplayLayout.Override.RowAppearance = Appearance47
        Me.txtBandera.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBandera.DisplayLayout.Override.TemplateAddRowAppearance = Appearance48
        Me.txtBandera.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtBandera.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtBandera.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtBandera.DisplayMember = "NOM_PAIS"
        Me.txtBandera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBandera.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtBandera.Location = New System.Drawing.Point(79, 154)
        Me.txtBandera.Name = "txtBandera"
        Me.txtBandera.Size = New System.Drawing.Size(182, 22)
        Me.txtBandera.TabIndex = 12
        Me.txtBandera.ValueMember = "PAIS"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "PAISES"
        Me.BindingSource1.DataSource = Me.DS_Auxiliar1
        '
        'txtconsignataria
        '
        Me.txtconsignataria.AcceptsReturn = True
        Appearance49.BackColorDisabled = System.Drawing.Color.Beige
        Appearance49.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtconsignataria.Appearance = Appearance49
        Me.txtconsignataria.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtconsignataria.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtconsignataria.Enabled = False
        Me.txtconsignataria.Location = New System.Drawing.Point(79, 77)
        Me.txtconsignataria.MaxLength = 199
        Me.txtconsignataria.Name = "txtconsignataria"
        Me.txtconsignataria.NullText = "Obligatorio"
        Appearance50.AlphaLevel = CType(200, Short)
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance50.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtconsignataria.NullTextAppearance = Appearance50
        Me.txtconsignataria.Size = New System.Drawing.Size(410, 21)
        Me.txtconsignataria.TabIndex = 5
        Me.txtconsignataria.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtTRN
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTRN.Appearance = Appearance51
        Me.txtTRN.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTRN.Enabled = False
        Me.txtTRN.Location = New System.Drawing.Point(230, 125)
        Me.txtTRN.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtTRN.Name = "txtTRN"
        Me.txtTRN.NullText = "Obligatorio"
        Me.txtTRN.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTRN.Size = New System.Drawing.Size(87, 21)
        Me.txtTRN.TabIndex = 9
        '
        'UltraLabel1
        '
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Appearance52.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel1.Appearance = Appearance52
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(13, 56)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel1.TabIndex = 83
        Me.UltraLabel1.Text = "Buque"
        '
        'UltraLabel9
        '
        Appearance53.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel9.Appearance = Appearance53
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(12, 157)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(47, 14)
        Me.UltraLabel9.TabIndex = 81
        Me.UltraLabel9.Text = "Bandera"
        '
        'buscaPatente
        '
        Me.buscaPatente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buscaPatente.Location = New System.Drawing.Point(468, 26)
        Me.buscaPatente.Name = "buscaPatente"
        Me.buscaPatente.Size = New System.Drawing.Size(20, 20)
        Me.buscaPatente.TabIndex = 3
        Me.buscaPatente.Text = "?"
        '
        'txtobjeto_Fondeo
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobjeto_Fondeo.Appearance = Appearance54
        Me.txtobjeto_Fondeo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobjeto_Fondeo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobjeto_Fondeo.Enabled = False
        Me.txtobjeto_Fondeo.Location = New System.Drawing.Point(79, 181)
        Me.txtobjeto_Fondeo.MaxLength = 999
        Me.txtobjeto_Fondeo.Multiline = True
        Me.txtobjeto_Fondeo.Name = "txtobjeto_Fondeo"
        Me.txtobjeto_Fondeo.NullText = "Obligatorio"
        Appearance55.AlphaLevel = CType(200, Short)
        Appearance55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance55.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobjeto_Fondeo.NullTextAppearance = Appearance55
        Me.txtobjeto_Fondeo.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobjeto_Fondeo.Size = New System.Drawing.Size(409, 51)
        Me.txtobjeto_Fondeo.TabIndex = 14
        '
        'UltraLabel5
        '
        Appearance56.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel5.Appearance = Appearance56
        Me.UltraLabel5.Location = New System.Drawing.Point(13, 192)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(68, 53)
        Me.UltraLabel5.TabIndex = 48
        Me.UltraLabel5.Text = "Descripción " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ó " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  M" & _
            "otivo"
        '
        'txtTRB
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTRB.Appearance = Appearance57
        Me.txtTRB.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTRB.Enabled = False
        Me.txtTRB.Location = New System.Drawing.Point(230, 100)
        Me.txtTRB.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtTRB.Name = "txtTRB"
        Me.txtTRB.NullText = "Obligatorio"
        Me.txtTRB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTRB.Size = New System.Drawing.Size(87, 21)
        Me.txtTRB.TabIndex = 8
        '
        'UltraLabel3
        '
        Appearance58.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel3.Appearance = Appearance58
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(260, 31)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel3.TabIndex = 48
        Me.UltraLabel3.Text = "Viaje"
        '
        'txtviaje
        '
        Me.txtviaje.AcceptsReturn = True
        Appearance59.BackColorDisabled = System.Drawing.Color.Beige
        Appearance59.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtviaje.Appearance = Appearance59
        Me.txtviaje.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtviaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtviaje.Location = New System.Drawing.Point(290, 27)
        Me.txtviaje.Name = "txtviaje"
        Me.txtviaje.NullText = "Obligatorio"
        Appearance60.AlphaLevel = CType(200, Short)
        Appearance60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance60.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtviaje.NullTextAppearance = Appearance60
        Me.txtviaje.Size = New System.Drawing.Size(175, 21)
        Me.txtviaje.TabIndex = 2
        Me.txtviaje.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance61.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel2.Appearance = Appearance61
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(9, 80)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(74, 14)
        Me.UltraLabel2.TabIndex = 48
        Me.UltraLabel2.Text = "Consignatario"
        '
        'lblFechadeFondeo
        '
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Appearance62.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.lblFechadeFondeo.Appearance = Appearance62
        Me.lblFechadeFondeo.AutoSize = True
        Me.lblFechadeFondeo.Location = New System.Drawing.Point(11, 31)
        Me.lblFechadeFondeo.Name = "lblFechadeFondeo"
        Me.lblFechadeFondeo.Size = New System.Drawing.Size(77, 14)
        Me.lblFechadeFondeo.TabIndex = 28
        Me.lblFechadeFondeo.Text = "Fecha Fondeo"
        '
        'txtFFondeo
        '
        Appearance63.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtFFondeo.Appearance = Appearance63
        Me.txtFFondeo.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtFFondeo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFFondeo.Enabled = False
        Me.txtFFondeo.Location = New System.Drawing.Point(88, 27)
        Me.txtFFondeo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.txtFFondeo.Name = "txtFFondeo"
        Me.txtFFondeo.NullText = "Obligatorio"
        Me.txtFFondeo.Size = New System.Drawing.Size(117, 21)
        Me.txtFFondeo.TabIndex = 1
        Me.txtFFondeo.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel6
        '
        Appearance64.BackColor = System.Drawing.Color.Transparent
        Appearance64.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel6.Appearance = Appearance64
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(352, 104)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel6.TabIndex = 85
        Me.UltraLabel6.Text = "ETA"
        '
        'UltraLabel7
        '
        Appearance65.BackColor = System.Drawing.Color.Transparent
        Appearance65.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel7.Appearance = Appearance65
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(352, 129)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel7.TabIndex = 87
        Me.UltraLabel7.Text = "ETF"
        '
        'UltraLabel11
        '
        Appearance66.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel11.Appearance = Appearance66
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(201, 129)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(27, 14)
        Me.UltraLabel11.TabIndex = 91
        Me.UltraLabel11.Text = "TRN"
        '
        'UltraLabel4
        '
        Appearance67.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel4.Appearance = Appearance67
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(202, 104)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(27, 14)
        Me.UltraLabel4.TabIndex = 51
        Me.UltraLabel4.Text = "TRB"
        '
        'UltraLabel12
        '
        Appearance68.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel12.Appearance = Appearance68
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Location = New System.Drawing.Point(167, 128)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel12.TabIndex = 108
        Me.UltraLabel12.Text = "Pies"
        '
        'UltraLabel10
        '
        Appearance69.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel10.Appearance = Appearance69
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(167, 104)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel10.TabIndex = 107
        Me.UltraLabel10.Text = "Pies"
        '
        'UltraLabel13
        '
        Appearance70.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel13.Appearance = Appearance70
        Me.UltraLabel13.AutoSize = True
        Me.UltraLabel13.Location = New System.Drawing.Point(319, 128)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(24, 14)
        Me.UltraLabel13.TabIndex = 110
        Me.UltraLabel13.Text = "Ton"
        '
        'UltraLabel16
        '
        Appearance71.BackColorAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.UltraLabel16.Appearance = Appearance71
        Me.UltraLabel16.AutoSize = True
        Me.UltraLabel16.Location = New System.Drawing.Point(319, 104)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(24, 14)
        Me.UltraLabel16.TabIndex = 109
        Me.UltraLabel16.Text = "Ton"
        '
        'DSAuxiliar1BindingSource
        '
        Me.DSAuxiliar1BindingSource.DataMember = "CAUSAS_FONDEO"
        Me.DSAuxiliar1BindingSource.DataSource = Me.DS_Auxiliar1
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "BUQUES"
        Me.BindingSource2.DataSource = Me.DS_Auxiliar1
        '
        'documentoCapitaniaPermisoFondeo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(503, 378)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Name = "documentoCapitaniaPermisoFondeo"
        Me.Text = "Permiso de Fondeo"
        Me.Controls.SetChildIndex(Me.grpDetalle, 0)
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetalle.ResumeLayout(False)
        Me.grpDetalle.PerformLayout()
        CType(Me.txtETF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtETA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nombreBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCausaFondeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcalado_popa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcalado_proa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtconsignataria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTRN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtobjeto_Fondeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTRB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtviaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFFondeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSAuxiliar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lstCodigos As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpDetalle As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtobjeto_Fondeo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTRB As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtviaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechadeFondeo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFFondeo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents buscaPatente As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTRN As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtconsignataria As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txtBandera As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents DS_Auxiliar1 As CapitaniaPermisoFondeo.DS_Auxiliar
    Friend WithEvents txtcalado_popa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtcalado_proa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCausaFondeo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents DSAuxiliar1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents nombreBuque As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents txtETF As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtETA As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel

End Class
