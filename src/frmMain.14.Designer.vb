Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents lnkUdVelocidad_Vv As LinkLabel
    Friend WithEvents lnkUdVelocidad_Vw As LinkLabel
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtEquip As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtContr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtPam As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtHf As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtD_f As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtDaa As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtCcad As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label24 As Label
    Friend WithEvents txtDcmx As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtDcmn As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtCxr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtCmr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtMd As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label33 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents cmbFamiliaBoya As Syncfusion.WinForms.ListView.SfComboBox
    Friend WithEvents lblAlturaFocal As Label
    Friend WithEvents lblProfAmarre As Label
    Friend WithEvents lblContr As Label
    Friend WithEvents lblEquip As Label
    Friend WithEvents lblVolumenFlotador As Label
    Friend WithEvents lblCapacidadCadena As Label
    Friend WithEvents lblDiametro As Label
    Friend WithEvents lblDiametroCadena As Label
    Friend WithEvents lblCaladoRecomendado As Label
    Friend WithEvents lblFamiliaBoyas As Label
    Friend WithEvents lblMd As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents txtPcmx As Syncfusion.Windows.Forms.Tools.TextBoxExt

End Class
