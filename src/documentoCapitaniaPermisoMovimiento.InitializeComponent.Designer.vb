Partial Class documentoCapitaniaPermisoMovimiento
    Inherits MdlGeneralesEX.DefaultForm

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
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MUELLES", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MUELLE")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LONGITUD")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PROFUNDIDAD")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AREA")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTOATRAQUE")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTOCABOTAJE")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTOPUERTO")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTODESC")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OBS")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MUELLEREF")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STATUS")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOMUELLE")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("COORD")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("INDICEMUELLE")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MUELLES", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MUELLE")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LONGITUD")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PROFUNDIDAD")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AREA")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTOATRAQUE")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTOCABOTAJE")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTOPUERTO")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXCENTODESC")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OBS")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MUELLEREF")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STATUS")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOMUELLE")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("COORD")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("INDICEMUELLE")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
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
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PUERTOS", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTO")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PUERTO")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTOM3")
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
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PUERTOS", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTO")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PUERTO")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTOM3")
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
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PAISES", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAISM3")
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.txtMuelleOrigen = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.MUELLESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar1 = New DS_Auxiliar
        Me.txtMuelleDestino = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPuertoDestino = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.PUERTOSBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtPuertoProcedencia = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtIMO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.txtManga = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtEslora = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCapitan = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtnidbuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtcalado_popa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtcalado_proa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtBandera = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtconsignataria = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTRN = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.nombreBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.buscaAvisoArribo = New Infragistics.Win.Misc.UltraButton
        Me.txtDesc = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTRB = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtviaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFechaMovimiento = New Infragistics.Win.Misc.UltraLabel
        Me.txtFechaMovimiento = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.MUELLESBinding = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetalle.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.txtMuelleOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MUELLESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMuelleDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txtPuertoDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUERTOSBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuertoProcedencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIMO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEslora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCapitan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnidbuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcalado_popa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcalado_proa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtconsignataria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTRN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nombreBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTRB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtviaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MUELLESBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(514, 42)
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
        Me.grpEncabezado.Location = New System.Drawing.Point(6, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(500, 73)
        Me.grpEncabezado.TabIndex = 36
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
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
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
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
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 0
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(9, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 17)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.txtEmisor.Appearance = Appearance3
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(201, 21)
        Me.txtEmisor.TabIndex = 4
        Me.txtEmisor.Text = "Juan Perez"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 17)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(227, 25)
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
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(8, 25)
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
        Me.grpDetalle.Controls.Add(Me.UltraLabel21)
        Me.grpDetalle.Controls.Add(Me.UltraLabel20)
        Me.grpDetalle.Controls.Add(Me.UltraLabel17)
        Me.grpDetalle.Controls.Add(Me.UltraLabel13)
        Me.grpDetalle.Controls.Add(Me.UltraGroupBox2)
        Me.grpDetalle.Controls.Add(Me.UltraGroupBox1)
        Me.grpDetalle.Controls.Add(Me.txtIMO)
        Me.grpDetalle.Controls.Add(Me.UltraLabel16)
        Me.grpDetalle.Controls.Add(Me.txtManga)
        Me.grpDetalle.Controls.Add(Me.txtEslora)
        Me.grpDetalle.Controls.Add(Me.txtCapitan)
        Me.grpDetalle.Controls.Add(Me.UltraLabel2)
        Me.grpDetalle.Controls.Add(Me.txtnidbuque)
        Me.grpDetalle.Controls.Add(Me.txtcalado_popa)
        Me.grpDetalle.Controls.Add(Me.txtcalado_proa)
        Me.grpDetalle.Controls.Add(Me.txtBandera)
        Me.grpDetalle.Controls.Add(Me.txtconsignataria)
        Me.grpDetalle.Controls.Add(Me.UltraLabel8)
        Me.grpDetalle.Controls.Add(Me.txtTRN)
        Me.grpDetalle.Controls.Add(Me.UltraLabel11)
        Me.grpDetalle.Controls.Add(Me.UltraLabel1)
        Me.grpDetalle.Controls.Add(Me.nombreBuque)
        Me.grpDetalle.Controls.Add(Me.UltraLabel9)
        Me.grpDetalle.Controls.Add(Me.buscaAvisoArribo)
        Me.grpDetalle.Controls.Add(Me.txtDesc)
        Me.grpDetalle.Controls.Add(Me.UltraLabel5)
        Me.grpDetalle.Controls.Add(Me.txtTRB)
        Me.grpDetalle.Controls.Add(Me.UltraLabel4)
        Me.grpDetalle.Controls.Add(Me.UltraLabel3)
        Me.grpDetalle.Controls.Add(Me.txtviaje)
        Me.grpDetalle.Controls.Add(Me.lblFechaMovimiento)
        Me.grpDetalle.Controls.Add(Me.txtFechaMovimiento)
        Me.grpDetalle.Controls.Add(Me.UltraLabel14)
        Me.grpDetalle.Controls.Add(Me.UltraLabel15)
        Me.grpDetalle.Controls.Add(Me.UltraLabel6)
        Me.grpDetalle.Controls.Add(Me.UltraLabel7)
        Me.grpDetalle.Location = New System.Drawing.Point(7, 125)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(502, 344)
        Me.grpDetalle.TabIndex = 35
        Me.grpDetalle.Text = "Detalle Movimiento"
        Me.grpDetalle.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraLabel21
        '
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel21.Appearance = Appearance6
        Me.UltraLabel21.AutoSize = True
        Me.UltraLabel21.Location = New System.Drawing.Point(311, 127)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel21.TabIndex = 114
        Me.UltraLabel21.Text = "Pies"
        '
        'UltraLabel20
        '
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel20.Appearance = Appearance7
        Me.UltraLabel20.AutoSize = True
        Me.UltraLabel20.Location = New System.Drawing.Point(311, 106)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel20.TabIndex = 113
        Me.UltraLabel20.Text = "Pies"
        '
        'UltraLabel17
        '
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel17.Appearance = Appearance8
        Me.UltraLabel17.AutoSize = True
        Me.UltraLabel17.Location = New System.Drawing.Point(125, 125)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(24, 14)
        Me.UltraLabel17.TabIndex = 112
        Me.UltraLabel17.Text = "Ton"
        '
        'UltraLabel13
        '
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel13.Appearance = Appearance9
        Me.UltraLabel13.AutoSize = True
        Me.UltraLabel13.Location = New System.Drawing.Point(125, 104)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(24, 14)
        Me.UltraLabel13.TabIndex = 111
        Me.UltraLabel13.Text = "Ton"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox2.Controls.Add(Me.txtMuelleOrigen)
        Me.UltraGroupBox2.Controls.Add(Me.txtMuelleDestino)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(262, 168)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(214, 76)
        Me.UltraGroupBox2.TabIndex = 17
        Me.UltraGroupBox2.Text = "Muelle"
        Me.UltraGroupBox2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraLabel10
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel10.Appearance = Appearance10
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(8, 46)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel10.TabIndex = 118
        Me.UltraLabel10.Text = "Destino"
        '
        'UltraLabel19
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel19.Appearance = Appearance11
        Me.UltraLabel19.AutoSize = True
        Me.UltraLabel19.Location = New System.Drawing.Point(6, 26)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(38, 14)
        Me.UltraLabel19.TabIndex = 117
        Me.UltraLabel19.Text = "Origen"
        '
        'txtMuelleOrigen
        '
        Me.txtMuelleOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtMuelleOrigen.DataSource = Me.MUELLESBindingSource
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtMuelleOrigen.DisplayLayout.Appearance = Appearance12
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 160
        UltraGridColumn3.Header.VisiblePosition = 2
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
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.txtMuelleOrigen.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.txtMuelleOrigen.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtMuelleOrigen.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.txtMuelleOrigen.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtMuelleOrigen.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance14
        Me.txtMuelleOrigen.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtMuelleOrigen.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me.txtMuelleOrigen.DisplayLayout.MaxColScrollRegions = 1
        Me.txtMuelleOrigen.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMuelleOrigen.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.SystemColors.Highlight
        Appearance17.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtMuelleOrigen.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Me.txtMuelleOrigen.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtMuelleOrigen.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Me.txtMuelleOrigen.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtMuelleOrigen.DisplayLayout.Override.CellAppearance = Appearance19
        Me.txtMuelleOrigen.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtMuelleOrigen.DisplayLayout.Override.CellPadding = 0
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.txtMuelleOrigen.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance21.TextHAlignAsString = "Left"
        Me.txtMuelleOrigen.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.txtMuelleOrigen.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtMuelleOrigen.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Me.txtMuelleOrigen.DisplayLayout.Override.RowAppearance = Appearance22
        Me.txtMuelleOrigen.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtMuelleOrigen.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.txtMuelleOrigen.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtMuelleOrigen.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtMuelleOrigen.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtMuelleOrigen.DisplayMember = "NOMBRE"
        Me.txtMuelleOrigen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMuelleOrigen.Location = New System.Drawing.Point(53, 20)
        Me.txtMuelleOrigen.Name = "txtMuelleOrigen"
        Me.txtMuelleOrigen.Size = New System.Drawing.Size(152, 22)
        Me.txtMuelleOrigen.TabIndex = 18
        Me.txtMuelleOrigen.ValueMember = "MUELLE"
        '
        'MUELLESBindingSource
        '
        Me.MUELLESBindingSource.DataMember = "MUELLES"
        Me.MUELLESBindingSource.DataSource = Me.DS_Auxiliar1
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtMuelleDestino
        '
        Me.txtMuelleDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtMuelleDestino.DataSource = Me.MUELLESBindingSource
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtMuelleDestino.DisplayLayout.Appearance = Appearance24
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn18.Width = 160
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 6
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 8
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 9
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 10
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 11
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 12
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 13
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 14
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 15
        UltraGridColumn32.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        Me.txtMuelleDestino.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.txtMuelleDestino.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtMuelleDestino.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.txtMuelleDestino.DisplayLayout.GroupByBox.Appearance = Appearance25
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtMuelleDestino.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance26
        Me.txtMuelleDestino.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance27.BackColor2 = System.Drawing.SystemColors.Control
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtMuelleDestino.DisplayLayout.GroupByBox.PromptAppearance = Appearance27
        Me.txtMuelleDestino.DisplayLayout.MaxColScrollRegions = 1
        Me.txtMuelleDestino.DisplayLayout.MaxRowScrollRegions = 1
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMuelleDestino.DisplayLayout.Override.ActiveCellAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Highlight
        Appearance29.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtMuelleDestino.DisplayLayout.Override.ActiveRowAppearance = Appearance29
        Me.txtMuelleDestino.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtMuelleDestino.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Me.txtMuelleDestino.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtMuelleDestino.DisplayLayout.Override.CellAppearance = Appearance31
        Me.txtMuelleDestino.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtMuelleDestino.DisplayLayout.Override.CellPadding = 0
        Appearance32.BackColor = System.Drawing.SystemColors.Control
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.txtMuelleDestino.DisplayLayout.Override.GroupByRowAppearance = Appearance32
        Appearance33.TextHAlignAsString = "Left"
        Me.txtMuelleDestino.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.txtMuelleDestino.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtMuelleDestino.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Me.txtMuelleDestino.DisplayLayout.Override.RowAppearance = Appearance34
        Me.txtMuelleDestino.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtMuelleDestino.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.txtMuelleDestino.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtMuelleDestino.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtMuelleDestino.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtMuelleDestino.DisplayMember = "NOMBRE"
        Me.txtMuelleDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMuelleDestino.Location = New System.Drawing.Point(54, 45)
        Me.txtMuelleDestino.Name = "txtMuelleDestino"
        Me.txtMuelleDestino.Size = New System.Drawing.Size(151, 22)
        Me.txtMuelleDestino.TabIndex = 19
        Me.txtMuelleDestino.ValueMember = "MUELLE"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox1.Controls.Add(Me.txtPuertoDestino)
        Me.UltraGroupBox1.Controls.Add(Me.txtPuertoProcedencia)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(9, 168)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(247, 76)
        Me.UltraGroupBox1.TabIndex = 14
        Me.UltraGroupBox1.Text = "Puerto"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraLabel12
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Appearance36.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel12.Appearance = Appearance36
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Location = New System.Drawing.Point(9, 48)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel12.TabIndex = 114
        Me.UltraLabel12.Text = "Destino"
        '
        'UltraLabel18
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel18.Appearance = Appearance37
        Me.UltraLabel18.AutoSize = True
        Me.UltraLabel18.Location = New System.Drawing.Point(12, 23)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(38, 14)
        Me.UltraLabel18.TabIndex = 113
        Me.UltraLabel18.Text = "Origen"
        '
        'txtPuertoDestino
        '
        Me.txtPuertoDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtPuertoDestino.DataSource = Me.PUERTOSBinding
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtPuertoDestino.DisplayLayout.Appearance = Appearance38
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn34.Width = 200
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn36.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        Me.txtPuertoDestino.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.txtPuertoDestino.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPuertoDestino.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance39.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.txtPuertoDestino.DisplayLayout.GroupByBox.Appearance = Appearance39
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtPuertoDestino.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance40
        Me.txtPuertoDestino.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance41.BackColor2 = System.Drawing.SystemColors.Control
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtPuertoDestino.DisplayLayout.GroupByBox.PromptAppearance = Appearance41
        Me.txtPuertoDestino.DisplayLayout.MaxColScrollRegions = 1
        Me.txtPuertoDestino.DisplayLayout.MaxRowScrollRegions = 1
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtPuertoDestino.DisplayLayout.Override.ActiveCellAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.SystemColors.Highlight
        Appearance43.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtPuertoDestino.DisplayLayout.Override.ActiveRowAppearance = Appearance43
        Me.txtPuertoDestino.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtPuertoDestino.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Me.txtPuertoDestino.DisplayLayout.Override.CardAreaAppearance = Appearance44
        Appearance45.BorderColor = System.Drawing.Color.Silver
        Appearance45.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtPuertoDestino.DisplayLayout.Override.CellAppearance = Appearance45
        Me.txtPuertoDestino.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtPuertoDestino.DisplayLayout.Override.CellPadding = 0
        Appearance46.BackColor = System.Drawing.SystemColors.Control
        Appearance46.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance46.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance46.BorderColor = System.Drawing.SystemColors.Window
        Me.txtPuertoDestino.DisplayLayout.Override.GroupByRowAppearance = Appearance46
        Appearance47.TextHAlignAsString = "Left"
        Me.txtPuertoDestino.DisplayLayout.Override.HeaderAppearance = Appearance47
        Me.txtPuertoDestino.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtPuertoDestino.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Me.txtPuertoDestino.DisplayLayout.Override.RowAppearance = Appearance48
        Me.txtPuertoDestino.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtPuertoDestino.DisplayLayout.Override.TemplateAddRowAppearance = Appearance49
        Me.txtPuertoDestino.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtPuertoDestino.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtPuertoDestino.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtPuertoDestino.DisplayMember = "NOM_PUERTO"
        Me.txtPuertoDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuertoDestino.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtPuertoDestino.Location = New System.Drawing.Point(51, 44)
        Me.txtPuertoDestino.Name = "txtPuertoDestino"
        Me.txtPuertoDestino.Size = New System.Drawing.Size(190, 22)
        Me.txtPuertoDestino.TabIndex = 16
        Me.txtPuertoDestino.ValueMember = "PUERTO"
        '
        'PUERTOSBinding
        '
        Me.PUERTOSBinding.DataMember = "PUERTOS"
        Me.PUERTOSBinding.DataSource = Me.DS_Auxiliar1
        '
        'txtPuertoProcedencia
        '
        Me.txtPuertoProcedencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtPuertoProcedencia.DataSource = Me.PUERTOSBinding
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtPuertoProcedencia.DisplayLayout.Appearance = Appearance50
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn38.Width = 190
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridColumn40.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        Me.txtPuertoProcedencia.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.txtPuertoProcedencia.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPuertoProcedencia.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance51.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance51.BorderColor = System.Drawing.SystemColors.Window
        Me.txtPuertoProcedencia.DisplayLayout.GroupByBox.Appearance = Appearance51
        Appearance52.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtPuertoProcedencia.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance52
        Me.txtPuertoProcedencia.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance53.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance53.BackColor2 = System.Drawing.SystemColors.Control
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance53.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtPuertoProcedencia.DisplayLayout.GroupByBox.PromptAppearance = Appearance53
        Me.txtPuertoProcedencia.DisplayLayout.MaxColScrollRegions = 1
        Me.txtPuertoProcedencia.DisplayLayout.MaxRowScrollRegions = 1
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtPuertoProcedencia.DisplayLayout.Override.ActiveCellAppearance = Appearance54
        Appearance55.BackColor = System.Drawing.SystemColors.Highlight
        Appearance55.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtPuertoProcedencia.DisplayLayout.Override.ActiveRowAppearance = Appearance55
        Me.txtPuertoProcedencia.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtPuertoProcedencia.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Me.txtPuertoProcedencia.DisplayLayout.Override.CardAreaAppearance = Appearance56
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Appearance57.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtPuertoProcedencia.DisplayLayout.Override.CellAppearance = Appearance57
        Me.txtPuertoProcedencia.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtPuertoProcedencia.DisplayLayout.Override.CellPadding = 0
        Appearance58.BackColor = System.Drawing.SystemColors.Control
        Appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance58.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance58.BorderColor = System.Drawing.SystemColors.Window
        Me.txtPuertoProcedencia.DisplayLayout.Override.GroupByRowAppearance = Appearance58
        Appearance59.TextHAlignAsString = "Left"
        Me.txtPuertoProcedencia.DisplayLayout.Override.HeaderAppearance = Appearance59
        Me.txtPuertoProcedencia.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtPuertoProcedencia.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Appearance60.BorderColor = System.Drawing.Color.Silver
        Me.txtPuertoProcedencia.DisplayLayout.Override.RowAppearance = Appearance60
        Me.txtPuertoProcedencia.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance61.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtPuertoProcedencia.DisplayLayout.Override.TemplateAddRowAppearance = Appearance61
        Me.txtPuertoProcedencia.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtPuertoProcedencia.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtPuertoProcedencia.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtPuertoProcedencia.DisplayMember = "NOM_PUERTO"
        Me.txtPuertoProcedencia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuertoProcedencia.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtPuertoProcedencia.Location = New System.Drawing.Point(51, 20)
        Me.txtPuertoProcedencia.Name = "txtPuertoProcedencia"
        Me.txtPuertoProcedencia.Size = New System.Drawing.Size(190, 22)
        Me.txtPuertoProcedencia.TabIndex = 15
        Me.txtPuertoProcedencia.ValueMember = "PUERTO"
        '
        'txtIMO
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIMO.Appearance = Appearance62
        Me.txtIMO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIMO.Enabled = False
        Me.txtIMO.Location = New System.Drawing.Point(54, 143)
        Me.txtIMO.MaskInput = "{LOC}nn,nnn,nnn"
        Me.txtIMO.Name = "txtIMO"
        Me.txtIMO.NullText = "Obligatorio"
        Me.txtIMO.Size = New System.Drawing.Size(68, 21)
        Me.txtIMO.TabIndex = 13
        '
        'UltraLabel16
        '
        Appearance63.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel16.Appearance = Appearance63
        Me.UltraLabel16.AutoSize = True
        Me.UltraLabel16.Location = New System.Drawing.Point(16, 147)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel16.TabIndex = 110
        Me.UltraLabel16.Text = "IMO"
        '
        'txtManga
        '
        Appearance64.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtManga.Appearance = Appearance64
        Me.txtManga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtManga.Enabled = False
        Me.txtManga.Location = New System.Drawing.Point(405, 123)
        Me.txtManga.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtManga.Name = "txtManga"
        Me.txtManga.NullText = "Obligatorio"
        Me.txtManga.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtManga.Size = New System.Drawing.Size(71, 21)
        Me.txtManga.TabIndex = 12
        '
        'txtEslora
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtEslora.Appearance = Appearance65
        Me.txtEslora.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEslora.Enabled = False
        Me.txtEslora.Location = New System.Drawing.Point(405, 101)
        Me.txtEslora.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtEslora.Name = "txtEslora"
        Me.txtEslora.NullText = "Obligatorio"
        Me.txtEslora.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtEslora.Size = New System.Drawing.Size(71, 21)
        Me.txtEslora.TabIndex = 11
        '
        'txtCapitan
        '
        Me.txtCapitan.AcceptsReturn = True
        Appearance66.BackColorDisabled = System.Drawing.Color.Beige
        Appearance66.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtCapitan.Appearance = Appearance66
        Me.txtCapitan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCapitan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCapitan.Enabled = False
        Me.txtCapitan.Location = New System.Drawing.Point(326, 71)
        Me.txtCapitan.Name = "txtCapitan"
        Me.txtCapitan.NullText = "Obligatorio"
        Appearance67.AlphaLevel = CType(200, Short)
        Appearance67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance67.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCapitan.NullTextAppearance = Appearance67
        Me.txtCapitan.Size = New System.Drawing.Size(150, 21)
        Me.txtCapitan.TabIndex = 6
        Me.txtCapitan.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance68.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance68
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(284, 74)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel2.TabIndex = 103
        Me.UltraLabel2.Text = "Capitan"
        '
        'txtnidbuque
        '
        Appearance69.BackColorDisabled = System.Drawing.Color.Beige
        Appearance69.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtnidbuque.Appearance = Appearance69
        Me.txtnidbuque.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnidbuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnidbuque.Enabled = False
        Me.txtnidbuque.Location = New System.Drawing.Point(255, 48)
        Me.txtnidbuque.MaxLength = 300
        Me.txtnidbuque.Name = "txtnidbuque"
        Me.txtnidbuque.NullText = "Obligatorio"
        Appearance70.AlphaLevel = CType(200, Short)
        Appearance70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance70.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnidbuque.NullTextAppearance = Appearance70
        Me.txtnidbuque.Size = New System.Drawing.Size(20, 21)
        Me.txtnidbuque.TabIndex = 102
        Me.txtnidbuque.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        Me.txtnidbuque.Visible = False
        '
        'txtcalado_popa
        '
        Appearance71.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtcalado_popa.Appearance = Appearance71
        Me.txtcalado_popa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcalado_popa.Enabled = False
        Me.txtcalado_popa.Location = New System.Drawing.Point(244, 123)
        Me.txtcalado_popa.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtcalado_popa.Name = "txtcalado_popa"
        Me.txtcalado_popa.NullText = "Obligatorio"
        Me.txtcalado_popa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtcalado_popa.Size = New System.Drawing.Size(66, 21)
        Me.txtcalado_popa.TabIndex = 10
        '
        'txtcalado_proa
        '
        Appearance72.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtcalado_proa.Appearance = Appearance72
        Me.txtcalado_proa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcalado_proa.Enabled = False
        Me.txtcalado_proa.Location = New System.Drawing.Point(244, 101)
        Me.txtcalado_proa.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtcalado_proa.Name = "txtcalado_proa"
        Me.txtcalado_proa.NullText = "Obligatorio"
        Me.txtcalado_proa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtcalado_proa.Size = New System.Drawing.Size(66, 21)
        Me.txtcalado_proa.TabIndex = 9
        '
        'txtBandera
        '
        Me.txtBandera.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtBandera.DataSource = Me.BindingSource1
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Appearance73.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtBandera.DisplayLayout.Appearance = Appearance73
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Width = 155
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Hidden = True
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43})
        Me.txtBandera.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.txtBandera.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtBandera.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance74.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance74.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance74.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.GroupByBox.Appearance = Appearance74
        Appearance75.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBandera.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance75
        Me.txtBandera.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance76.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance76.BackColor2 = System.Drawing.SystemColors.Control
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance76.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBandera.DisplayLayout.GroupByBox.PromptAppearance = Appearance76
        Me.txtBandera.DisplayLayout.MaxColScrollRegions = 1
        Me.txtBandera.DisplayLayout.MaxRowScrollRegions = 1
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Appearance77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBandera.DisplayLayout.Override.ActiveCellAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.SystemColors.Highlight
        Appearance78.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtBandera.DisplayLayout.Override.ActiveRowAppearance = Appearance78
        Me.txtBandera.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtBandera.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.Override.CardAreaAppearance = Appearance79
        Appearance80.BorderColor = System.Drawing.Color.Silver
        Appearance80.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtBandera.DisplayLayout.Override.CellAppearance = Appearance80
        Me.txtBandera.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtBandera.DisplayLayout.Override.CellPadding = 0
        Appearance81.BackColor = System.Drawing.SystemColors.Control
        Appearance81.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance81.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance81.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.Override.GroupByRowAppearance = Appearance81
        Appearance82.TextHAlignAsString = "Left"
        Me.txtBandera.DisplayLayout.Override.HeaderAppearance = Appearance82
        Me.txtBandera.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtBandera.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.Color.Silver
        Me.txtBandera.DisplayLayout.Override.RowAppearance = Appearance83
        Me.txtBandera.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBandera.DisplayLayout.Override.TemplateAddRowAppearance = Appearance84
        Me.txtBandera.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtBandera.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtBandera.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtBandera.DisplayMember = "NOM_PAIS"
        Me.txtBandera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBandera.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtBandera.Location = New System.Drawing.Point(326, 49)
        Me.txtBandera.Name = "txtBandera"
        Me.txtBandera.Size = New System.Drawing.Size(150, 22)
        Me.txtBandera.TabIndex = 4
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
        Appearance85.BackColorDisabled = System.Drawing.Color.Beige
        Appearance85.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtconsignataria.Appearance = Appearance85
        Me.txtconsignataria.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtconsignataria.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtconsignataria.Enabled = False
        Me.txtconsignataria.Location = New System.Drawing.Point(56, 70)
        Me.txtconsignataria.Name = "txtconsignataria"
        Me.txtconsignataria.NullText = "Obligatorio"
        Appearance86.AlphaLevel = CType(200, Short)
        Appearance86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance86.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtconsignataria.NullTextAppearance = Appearance86
        Me.txtconsignataria.Size = New System.Drawing.Size(200, 21)
        Me.txtconsignataria.TabIndex = 5
        Me.txtconsignataria.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel8
        '
        Appearance87.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel8.Appearance = Appearance87
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(12, 73)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel8.TabIndex = 95
        Me.UltraLabel8.Text = "Naviera"
        '
        'txtTRN
        '
        Appearance88.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTRN.Appearance = Appearance88
        Me.txtTRN.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTRN.Enabled = False
        Me.txtTRN.Location = New System.Drawing.Point(54, 122)
        Me.txtTRN.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtTRN.Name = "txtTRN"
        Me.txtTRN.NullText = "Obligatorio"
        Me.txtTRN.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTRN.Size = New System.Drawing.Size(68, 21)
        Me.txtTRN.TabIndex = 8
        '
        'UltraLabel11
        '
        Appearance89.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel11.Appearance = Appearance89
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(13, 127)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(27, 14)
        Me.UltraLabel11.TabIndex = 91
        Me.UltraLabel11.Text = "TRN"
        '
        'UltraLabel1
        '
        Appearance90.BackColor = System.Drawing.Color.Transparent
        Appearance90.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance90
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(13, 53)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel1.TabIndex = 83
        Me.UltraLabel1.Text = "Buque"
        '
        'nombreBuque
        '
        Appearance91.BackColorDisabled = System.Drawing.Color.Beige
        Appearance91.ForeColorDisabled = System.Drawing.Color.Black
        Me.nombreBuque.Appearance = Appearance91
        Me.nombreBuque.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nombreBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.nombreBuque.Enabled = False
        Me.nombreBuque.Location = New System.Drawing.Point(56, 48)
        Me.nombreBuque.MaxLength = 300
        Me.nombreBuque.Name = "nombreBuque"
        Me.nombreBuque.NullText = "Obligatorio"
        Appearance92.AlphaLevel = CType(200, Short)
        Appearance92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance92.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nombreBuque.NullTextAppearance = Appearance92
        Me.nombreBuque.Size = New System.Drawing.Size(201, 21)
        Me.nombreBuque.TabIndex = 3
        Me.nombreBuque.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel9
        '
        Appearance93.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel9.Appearance = Appearance93
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(281, 52)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(47, 14)
        Me.UltraLabel9.TabIndex = 81
        Me.UltraLabel9.Text = "Bandera"
        '
        'buscaAvisoArribo
        '
        Me.buscaAvisoArribo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buscaAvisoArribo.Location = New System.Drawing.Point(479, 29)
        Me.buscaAvisoArribo.Name = "buscaAvisoArribo"
        Me.buscaAvisoArribo.Size = New System.Drawing.Size(20, 20)
        Me.buscaAvisoArribo.TabIndex = 2
        Me.buscaAvisoArribo.Text = "?"
        '
        'txtDesc
        '
        Appearance94.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDesc.Appearance = Appearance94
        Me.txtDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDesc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDesc.Enabled = False
        Me.txtDesc.Location = New System.Drawing.Point(9, 264)
        Me.txtDesc.MaxLength = 1000
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.NullText = "Obligatorio"
        Appearance95.AlphaLevel = CType(200, Short)
        Appearance95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance95.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDesc.NullTextAppearance = Appearance95
        Me.txtDesc.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDesc.Size = New System.Drawing.Size(467, 69)
        Me.txtDesc.TabIndex = 20
        '
        'UltraLabel5
        '
        Appearance96.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel5.Appearance = Appearance96
        Me.UltraLabel5.Location = New System.Drawing.Point(10, 249)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(171, 21)
        Me.UltraLabel5.TabIndex = 48
        Me.UltraLabel5.Text = "Comentarios del Movimiento"
        '
        'txtTRB
        '
        Appearance97.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTRB.Appearance = Appearance97
        Me.txtTRB.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTRB.Enabled = False
        Me.txtTRB.Location = New System.Drawing.Point(54, 101)
        Me.txtTRB.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtTRB.Name = "txtTRB"
        Me.txtTRB.NullText = "Obligatorio"
        Me.txtTRB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTRB.Size = New System.Drawing.Size(68, 21)
        Me.txtTRB.TabIndex = 7
        '
        'UltraLabel4
        '
        Appearance98.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel4.Appearance = Appearance98
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(27, 14)
        Me.UltraLabel4.TabIndex = 51
        Me.UltraLabel4.Text = "TRB"
        '
        'UltraLabel3
        '
        Appearance99.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel3.Appearance = Appearance99
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(294, 32)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel3.TabIndex = 48
        Me.UltraLabel3.Text = "Viaje"
        '
        'txtviaje
        '
        Me.txtviaje.AcceptsReturn = True
        Appearance100.BackColorDisabled = System.Drawing.Color.Beige
        Appearance100.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtviaje.Appearance = Appearance100
        Me.txtviaje.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtviaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtviaje.Location = New System.Drawing.Point(326, 28)
        Me.txtviaje.Name = "txtviaje"
        Me.txtviaje.NullText = "Obligatorio"
        Appearance101.AlphaLevel = CType(200, Short)
        Appearance101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance101.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtviaje.NullTextAppearance = Appearance101
        Me.txtviaje.Size = New System.Drawing.Size(150, 21)
        Me.txtviaje.TabIndex = 1
        Me.txtviaje.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFechaMovimiento
        '
        Appearance102.BackColor = System.Drawing.Color.Transparent
        Appearance102.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaMovimiento.Appearance = Appearance102
        Me.lblFechaMovimiento.AutoSize = True
        Me.lblFechaMovimiento.Location = New System.Drawing.Point(13, 28)
        Me.lblFechaMovimiento.Name = "lblFechaMovimiento"
        Me.lblFechaMovimiento.Size = New System.Drawing.Size(97, 14)
        Me.lblFechaMovimiento.TabIndex = 28
        Me.lblFechaMovimiento.Text = "Fecha Movimiento"
        '
        'txtFechaMovimiento
        '
        Appearance103.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtFechaMovimiento.Appearance = Appearance103
        Me.txtFechaMovimiento.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtFechaMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFechaMovimiento.Enabled = False
        Me.txtFechaMovimiento.Location = New System.Drawing.Point(137, 27)
        Me.txtFechaMovimiento.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.txtFechaMovimiento.Name = "txtFechaMovimiento"
        Me.txtFechaMovimiento.NullText = "Obligatorio"
        Me.txtFechaMovimiento.Size = New System.Drawing.Size(120, 21)
        Me.txtFechaMovimiento.TabIndex = 0
        Me.txtFechaMovimiento.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel14
        '
        Appearance104.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel14.Appearance = Appearance104
        Me.UltraLabel14.AutoSize = True
        Me.UltraLabel14.Location = New System.Drawing.Point(175, 127)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(70, 14)
        Me.UltraLabel14.TabIndex = 101
        Me.UltraLabel14.Text = "Calado Popa"
        '
        'UltraLabel15
        '
        Appearance105.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel15.Appearance = Appearance105
        Me.UltraLabel15.AutoSize = True
        Me.UltraLabel15.Location = New System.Drawing.Point(175, 105)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(67, 14)
        Me.UltraLabel15.TabIndex = 99
        Me.UltraLabel15.Text = "Calado Proa"
        '
        'UltraLabel6
        '
        Appearance106.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel6.Appearance = Appearance106
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(368, 126)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(39, 14)
        Me.UltraLabel6.TabIndex = 108
        Me.UltraLabel6.Text = "Manga"
        '
        'UltraLabel7
        '
        Appearance107.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel7.Appearance = Appearance107
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(370, 105)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(36, 14)
        Me.UltraLabel7.TabIndex = 106
        Me.UltraLabel7.Text = "Eslora"
        '
        'MUELLESBinding
        '
        Me.MUELLESBinding.DataMember = "MUELLES"
        Me.MUELLESBinding.DataSource = Me.DS_Auxiliar1
        '
        'documentoCapitaniaPermisoMovimiento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(514, 476)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Name = "documentoCapitaniaPermisoMovimiento"
        Me.Text = "Permiso de Movimiento"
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
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.txtMuelleOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MUELLESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMuelleDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txtPuertoDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUERTOSBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuertoProcedencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIMO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEslora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCapitan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnidbuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcalado_popa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcalado_proa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtconsignataria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTRN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nombreBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTRB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtviaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MUELLESBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
