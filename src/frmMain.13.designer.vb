Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents gboxSuperficieCorriente As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxSuperficieviento As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxDefPesoMuerto As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gbox10 As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCadena As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxBoya As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gbox15 As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxEstadisticaDinamica As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCentroRotacion_D As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxResultadosDinamica As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxBoya_Dinamica As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gbox_DispDist_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxEstadistica_Dinamica As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxGraf02_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxGraf01_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCentroRotacion_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxBaliza_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxResultados_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxBoya_DE As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxConstantes As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCoeficientesCalculo As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCoeficientesOpticos As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCoeficientesAire As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCoeficientesSeg1 As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxCoeficientesAgua As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gboxParametrosGenerales As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents txtL_o_avg As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtT_o_avg As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtVv As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtVw As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtH_s_corr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txt2xH_s_corr As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtCal As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtMarea As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtLong As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtLat As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtID As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtFecha As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents txtUbicacion As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents cmbCondiciones As Syncfusion.WinForms.ListView.SfComboBox
End Class
