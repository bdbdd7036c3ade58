Imports Syncfusion.Windows.Forms.Tools

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPcmn As TextBoxExt
    Friend WithEvents lblContrapesos As Label
    Friend WithEvents lblPc As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents txtImgBoya As TextBoxExt
    Friend WithEvents txtPt As TextBoxExt
    Friend WithEvents txtM_t As TextBoxExt
    Friend WithEvents lblM_t As Label
    Friend WithEvents lblPesoTotalBoya As Label
    Friend WithEvents pboxBoya As PictureBox
    Friend WithEvents txtG_m As TextBoxExt
    Friend WithEvents txtW_vac As TextBoxExt
    Friend WithEvents txtC_vac As TextBoxExt
    Friend WithEvents txtI_b_G As TextBoxExt
    Friend WithEvents lblCentroGravedadBoya As Label
    Friend WithEvents lblDistancia_LineaFlotaciónVacio_OrigenCoord As Label
    Friend WithEvents lblInerciaBoyaRespectoCdg As Label
    Friend WithEvents lblCentroCarenaEnVacío As Label
    Friend WithEvents txtSac As TextBoxExt
    Friend WithEvents txtSap As TextBoxExt
    Friend WithEvents lblSupCilindricaAgua As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents lblSupPlanaAgua As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents lblSupCilindricaViento As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents lblSupReticuladaViento As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents lblSupEsfericaViento As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents lblSupPlanaViento As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents lblSupMarcasDiurnasViento As Label
    Friend WithEvents txtSmd As TextBoxExt
    Friend WithEvents chkSmd As CheckBox
    Friend WithEvents txtSve As TextBoxExt
    Friend WithEvents txtSvc As TextBoxExt
    Friend WithEvents txtSvr As TextBoxExt
End Class
