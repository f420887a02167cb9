<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class documentoCapitaniaPermisoMovimiento
    Inherits MdlGeneralesEX.DefaultForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents txtDesc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTRB As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtviaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFechaMovimiento As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaMovimiento As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents buscaAvisoArribo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTRN As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents nombreBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtconsignataria As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txtBandera As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents DS_Auxiliar1 As CapitaniaPermisoMovimiento.DS_Auxiliar
    Friend WithEvents txtcalado_popa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtcalado_proa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtnidbuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtIMO As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtManga As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEslora As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCapitan As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents MUELLESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PUERTOSBinding As System.Windows.Forms.BindingSource
    Friend WithEvents MUELLESBinding As System.Windows.Forms.BindingSource
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPuertoDestino As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtPuertoProcedencia As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMuelleOrigen As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtMuelleDestino As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
End Class
