Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuAbrirSimulacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuGuardarSimulacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuImprimir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInforme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRutaBibliotecas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSalir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHerramientas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIdiomas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAyuda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegistrarProducto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEliminarRegistro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContenido As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIndice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBuscar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAcercade As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents txtAvisos_DE As Syncfusion.Windows.Forms.Tools.TextBoxExt

    Friend WithEvents ofdAbrirFichero As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfdGuardarFichero As System.Windows.Forms.SaveFileDialog

    Friend WithEvents pnlSimulacion As System.Windows.Forms.Panel
    Friend WithEvents pnlDinamica As System.Windows.Forms.Panel
    Friend WithEvents pnlDinamicaExtendida As System.Windows.Forms.Panel
    Friend WithEvents pnlBoya As System.Windows.Forms.Panel
    Friend WithEvents pnlCadenas As System.Windows.Forms.Panel
    Friend WithEvents pnlGraf01_DE As System.Windows.Forms.Panel
    Friend WithEvents pnlGraf02_DE As System.Windows.Forms.Panel
    Friend WithEvents picSimDin As System.Windows.Forms.PictureBox

    Friend WithEvents gpnlProyecto As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gpnlConfiguracion As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gpnlBoyas As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gpnlCadenas As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gpnlSimulacion As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gpnlDinamica As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents gpnlDinExt As Syncfusion.Windows.Forms.Tools.GradientPanelExt

    Friend WithEvents HelpControl As System.Windows.Forms.HelpProvider
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents gboxDatosOleaje As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GradientPanelExt1 As Syncfusion.Windows.Forms.Tools.GradientPanelExt
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnEditarBoya As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblErrorContrapeso As System.Windows.Forms.Label
    Friend WithEvents mnuConfiguracion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPcmx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPcmn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPesoContr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUdContr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCcad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDcmx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDcmn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCxr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSvc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSvp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSvr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSmd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSap As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRuta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCvac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIbG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colWvac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mnuManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActualizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblAutoSize As System.Windows.Forms.Label
End Class
