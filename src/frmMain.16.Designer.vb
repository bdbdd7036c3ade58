Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSvp As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents txtPesoContr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents nudNumContr As NumericUpDown
    Friend WithEvents nudPc As NumericUpDown
    Friend WithEvents btnEliminarBoya As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnAnyadirBoya As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnDefinirEquip As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnEliminarFamiliaBoyas As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnCrearFamiliaBoyas As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents dgvModelosBoya As DataGridView
    Friend WithEvents Label123 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents txtPrecioKiloCadena As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtGr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtTt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtTr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtB As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtLe As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtD As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents btnEliminarFamiliaCadena As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnCrearFamiliaCadenas As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents cmbFamiliaCadenas As Syncfusion.WinForms.ListView.SfComboBox
    Friend WithEvents lblFamiliaCadenas As Label
    Friend WithEvents lblDiametroEslabon As Label
    Friend WithEvents lblPesoKg As Label
    Friend WithEvents lblCalidadCadena As Label
    Friend WithEvents lblAnchoeslabon As Label
    Friend WithEvents lblCargaRotura As Label
    Friend WithEvents lblLongitudEslabon As Label
    Friend WithEvents lblPrecioKg As Label
    Friend WithEvents lblCargaTrabajo As Label
    Friend WithEvents txtWm As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents cmbMoneda As Syncfusion.WinForms.ListView.SfComboBox
End Class
