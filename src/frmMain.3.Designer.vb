Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'pnlConfiguracion
        '
        Me.pnlConfiguracion.AutoScroll = True
        Me.pnlConfiguracion.BackColor = System.Drawing.Color.White
        Me.pnlConfiguracion.Controls.Add(Me.pnlContenedorFormularios)
        Me.pnlConfiguracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguracion.Location = New System.Drawing.Point(208, 60)
        Me.pnlConfiguracion.Name = "pnlConfiguracion"
        Me.pnlConfiguracion.Size = New System.Drawing.Size(953, 638)
        Me.pnlConfiguracion.TabIndex = 3
        '
        'pnlContenedorFormularios
        '
        Me.pnlContenedorFormularios.AutoScroll = True
        Me.pnlContenedorFormularios.AutoScrollMinSize = New System.Drawing.Size(920, 570)
        Me.pnlContenedorFormularios.BackColor = System.Drawing.Color.White
        Me.pnlContenedorFormularios.Controls.Add(Me.tabPrincipal)
        Me.pnlContenedorFormularios.Controls.Add(Me.pboxLogo)
        Me.pnlContenedorFormularios.Controls.Add(Me.pboxRepososimulacion)
        Me.pnlContenedorFormularios.Controls.Add(Me.pboxCaso3)
        Me.pnlContenedorFormularios.Controls.Add(Me.pboxCaso2)
        Me.pnlContenedorFormularios.Controls.Add(Me.pboxCaso4)
        Me.pnlContenedorFormularios.Controls.Add(Me.pboxCaso1)
        Me.pnlContenedorFormularios.Controls.Add(Me.progBarMain)
        Me.pnlContenedorFormularios.Controls.Add(Me.pnlLogoApp)
        Me.pnlContenedorFormularios.Controls.Add(Me.btnLeerBaliza)
        Me.pnlContenedorFormularios.Controls.Add(Me.lnkPuertos)
        Me.pnlContenedorFormularios.Controls.Add(Me.cmbListaPuertos2)
        Me.pnlContenedorFormularios.Controls.Add(Me.btnCerrar)
        Me.pnlContenedorFormularios.Controls.Add(Me.picSimDin)
        Me.pnlContenedorFormularios.Controls.Add(Me.btnMaximizar)
        Me.pnlContenedorFormularios.Controls.Add(Me.btnMinimizar)
        Me.pnlContenedorFormularios.Controls.Add(Me.picLogoTELSAREXInv)
        Me.pnlContenedorFormularios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContenedorFormularios.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.pnlContenedorFormularios.Location = New System.Drawing.Point(0, 0)
        Me.pnlContenedorFormularios.Name = "pnlContenedorFormularios"
        Me.pnlContenedorFormularios.Size = New System.Drawing.Size(953, 638)
        Me.pnlContenedorFormularios.TabIndex = 1
        '
        'tabPrincipal
        '
        Me.tabPrincipal.BeforeTouchSize = New System.Drawing.Size(953, 638)
        Me.tabPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabPrincipal.Controls.Add(Me.tabProyecto)
        Me.tabPrincipal.Controls.Add(Me.tabBoyas)
        Me.tabPrincipal.Controls.Add(Me.tabCadenas)
        Me.tabPrincipal.Controls.Add(Me.tabSimulacion)
        Me.tabPrincipal.Controls.Add(Me.tabDinamica)
        Me.tabPrincipal.Controls.Add(Me.tabDinamicaExtendida)
        Me.tabPrincipal.Controls.Add(Me.tabConfiguracion)
        Me.tabPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tabPrincipal.Name = "tabPrincipal"
        Me.tabPrincipal.Size = New System.Drawing.Size(953, 638)
        Me.tabPrincipal.TabIndex = 217
        '
        'tabProyecto
        '
        Me.tabProyecto.Controls.Add(Me.gboxDatosOleaje)
        Me.tabProyecto.Controls.Add(Me.gboxProyecto)
        Me.tabProyecto.Controls.Add(Me.gboxOleajeDinamicaAvanzada)
        Me.tabProyecto.Controls.Add(Me.gpnlProyecto)
        Me.tabProyecto.Controls.Add(Me.pboxIntro)
        Me.tabProyecto.Image = Nothing
        Me.tabProyecto.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabProyecto.Location = New System.Drawing.Point(0, 28)
        Me.tabProyecto.Name = "tabProyecto"
        Me.tabProyecto.ShowCloseButton = True
        Me.tabProyecto.Size = New System.Drawing.Size(953, 610)
        Me.tabProyecto.TabIndex = 1
        Me.tabProyecto.Text = "PROYECTO"
        Me.tabProyecto.ThemesEnabled = False
        '
        'gboxDatosOleaje
        '
        Me.gboxDatosOleaje.BackColor = System.Drawing.Color.Transparent
        Me.gboxDatosOleaje.Border = New System.Windows.Forms.Padding(12)
        Me.gboxDatosOleaje.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDatosOleaje.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxDatosOleaje.Controls.Add(Me.lblCondiciones)
        Me.gboxDatosOleaje.Controls.Add(Me.lblHs)
        Me.gboxDatosOleaje.Controls.Add(Me.txt2xH_s_corr)
        Me.gboxDatosOleaje.Controls.Add(Me.lblVw)
        Me.gboxDatosOleaje.Controls.Add(Me.txtH_s_corr)
        Me.gboxDatosOleaje.Controls.Add(Me.cmbCondiciones)
        Me.gboxDatosOleaje.Controls.Add(Me.txtVw)
        Me.gboxDatosOleaje.Controls.Add(Me.lblHs_Significante)
        Me.gboxDatosOleaje.Controls.Add(Me.lblVv)
        Me.gboxDatosOleaje.Controls.Add(Me.txtVv)
        Me.gboxDatosOleaje.Controls.Add(Me.lnkUdVelocidad_Vv)
        Me.gboxDatosOleaje.Controls.Add(Me.lnkUdVelocidad_Vw)
        Me.gboxDatosOleaje.Controls.Add(Me.Label20)
        Me.gboxDatosOleaje.Controls.Add(Me.Label19)
        Me.gboxDatosOleaje.CornerRadius = 5
        Me.gboxDatosOleaje.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxDatosOleaje.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDatosOleaje.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxDatosOleaje.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDatosOleaje.Location = New System.Drawing.Point(12, 245)
        Me.gboxDatosOleaje.Name = "gboxDatosOleaje"
        Me.gboxDatosOleaje.Size = New System.Drawing.Size(392, 209)
        Me.gboxDatosOleaje.TabIndex = 216
        Me.gboxDatosOleaje.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDatosOleaje.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDatosOleaje.ThemeStyle.BorderThickness = 1
        Me.gboxDatosOleaje.ThemeStyle.CornerRadius = 5
        Me.gboxDatosOleaje.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblCondiciones
        '
        Me.lblCondiciones.AutoSize = True
        Me.lblCondiciones.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondiciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCondiciones.Location = New System.Drawing.Point(31, 39)
        Me.lblCondiciones.Name = "lblCondiciones"
        Me.lblCondiciones.Size = New System.Drawing.Size(80, 14)
        Me.lblCondiciones.TabIndex = 228
        Me.lblCondiciones.Text = "Condiciones :"
        '
        'lblHs
        '
        Me.lblHs.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblHs.Location = New System.Drawing.Point(40, 70)
        Me.lblHs.Name = "lblHs"
        Me.lblHs.Size = New System.Drawing.Size(182, 14)
        Me.lblHs.TabIndex = 225
        Me.lblHs.Text = "Altura de ola máxima :"
        Me.lblHs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt2xH_s_corr
        '
        Me.txt2xH_s_corr.BackColor = System.Drawing.Color.White
        Me.txt2xH_s_corr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txt2xH_s_corr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txt2xH_s_corr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txt2xH_s_corr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2xH_s_corr.CanApplyTheme = False
        Me.txt2xH_s_corr.CanOverrideStyle = True
        Me.txt2xH_s_corr.CornerRadius = 3
        Me.txt2xH_s_corr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txt2xH_s_corr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2xH_s_corr.Location = New System.Drawing.Point(226, 66)
        Me.txt2xH_s_corr.Margin = New System.Windows.Forms.Padding(5)
        Me.txt2xH_s_corr.MaxLength = 15
        Me.txt2xH_s_corr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txt2xH_s_corr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txt2xH_s_corr.Name = "txt2xH_s_corr"
        Me.txt2xH_s_corr.Size = New System.Drawing.Size(93, 22)
        Me.txt2xH_s_corr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txt2xH_s_corr.TabIndex = 117
        Me.txt2xH_s_corr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt2xH_s_corr.ThemeName = "Metro"
        Me.txt2xH_s_corr.ThemesEnabled = False
        Me.txt2xH_s_corr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txt2xH_s_corr.ThemeStyle.CornerRadius = 3
        Me.txt2xH_s_corr.UseBorderColorOnFocus = True
        '
        'lblVw
        '
        Me.lblVw.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblVw.Location = New System.Drawing.Point(58, 125)
        Me.lblVw.Name = "lblVw"
        Me.lblVw.Size = New System.Drawing.Size(164, 14)
        Me.lblVw.TabIndex = 227
        Me.lblVw.Text = "Corriente de marea máxima :"
        Me.lblVw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtH_s_corr
        '
        Me.txtH_s_corr.BackColor = System.Drawing.Color.White
        Me.txtH_s_corr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtH_s_corr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtH_s_corr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtH_s_corr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtH_s_corr.CanApplyTheme = False
        Me.txtH_s_corr.CanOverrideStyle = True
        Me.txtH_s_corr.CornerRadius = 3
        Me.txtH_s_corr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtH_s_corr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH_s_corr.Location = New System.Drawing.Point(226, 94)
        Me.txtH_s_corr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtH_s_corr.MaxLength = 15
        Me.txtH_s_corr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtH_s_corr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtH_s_corr.Name = "txtH_s_corr"
        Me.txtH_s_corr.Size = New System.Drawing.Size(93, 22)
        Me.txtH_s_corr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtH_s_corr.TabIndex = 118
        Me.txtH_s_corr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtH_s_corr.ThemeName = "Metro"
        Me.txtH_s_corr.ThemesEnabled = False
        Me.txtH_s_corr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtH_s_corr.ThemeStyle.CornerRadius = 3
        Me.txtH_s_corr.UseBorderColorOnFocus = True
        '
        'cmbCondiciones
        '
        Me.cmbCondiciones.AllowDropDownResize = False
        Me.cmbCondiciones.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbCondiciones.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCondiciones.Location = New System.Drawing.Point(117, 34)
        Me.cmbCondiciones.Name = "cmbCondiciones"
        Me.cmbCondiciones.Size = New System.Drawing.Size(230, 22)
        Me.cmbCondiciones.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbCondiciones.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbCondiciones.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbCondiciones.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbCondiciones.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCondiciones.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbCondiciones.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbCondiciones.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbCondiciones.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbCondiciones.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCondiciones.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbCondiciones.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCondiciones.TabIndex = 212
        '
        'txtVw
        '
        Me.txtVw.BackColor = System.Drawing.Color.White
        Me.txtVw.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtVw.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtVw.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtVw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVw.CanApplyTheme = False
        Me.txtVw.CanOverrideStyle = True
        Me.txtVw.CornerRadius = 3
        Me.txtVw.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVw.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVw.Location = New System.Drawing.Point(226, 121)
        Me.txtVw.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVw.MaxLength = 15
        Me.txtVw.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtVw.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtVw.Name = "txtVw"
        Me.txtVw.Size = New System.Drawing.Size(93, 22)
        Me.txtVw.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtVw.TabIndex = 119
        Me.txtVw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVw.ThemeName = "Metro"
        Me.txtVw.ThemesEnabled = False
        Me.txtVw.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtVw.ThemeStyle.CornerRadius = 3
        Me.txtVw.UseBorderColorOnFocus = True
        '
        'lblHs_Significante
        '
        Me.lblHs_Significante.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHs_Significante.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblHs_Significante.Location = New System.Drawing.Point(40, 98)
        Me.lblHs_Significante.Name = "lblHs_Significante"
        Me.lblHs_Significante.Size = New System.Drawing.Size(182, 14)
        Me.lblHs_Significante.TabIndex = 226
        Me.lblHs_Significante.Text = "Altura de ola SIGNIFICANTE"
        Me.lblHs_Significante.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVv
        '
        Me.lblVv.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblVv.Location = New System.Drawing.Point(52, 152)
        Me.lblVv.Name = "lblVv"
        Me.lblVv.Size = New System.Drawing.Size(170, 14)
        Me.lblVv.TabIndex = 229
        Me.lblVv.Text = "Velocidad del viento máximo :"
        Me.lblVv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVv
        '
        Me.txtVv.BackColor = System.Drawing.Color.White
        Me.txtVv.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtVv.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtVv.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtVv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVv.CanApplyTheme = False
        Me.txtVv.CanOverrideStyle = True
        Me.txtVv.CornerRadius = 3
        Me.txtVv.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVv.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVv.Location = New System.Drawing.Point(226, 148)
        Me.txtVv.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVv.MaxLength = 15
        Me.txtVv.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtVv.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtVv.Name = "txtVv"
        Me.txtVv.Size = New System.Drawing.Size(93, 22)
        Me.txtVv.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtVv.TabIndex = 120
        Me.txtVv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVv.ThemeName = "Metro"
        Me.txtVv.ThemesEnabled = False
        Me.txtVv.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtVv.ThemeStyle.CornerRadius = 3
        Me.txtVv.UseBorderColorOnFocus = True
        '
        'lnkUdVelocidad_Vv
        '
        Me.lnkUdVelocidad_Vv.AutoSize = True
        Me.lnkUdVelocidad_Vv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkUdVelocidad_Vv.Location = New System.Drawing.Point(321, 151)
        Me.lnkUdVelocidad_Vv.Name = "lnkUdVelocidad_Vv"
        Me.lnkUdVelocidad_Vv.Size = New System.Drawing.Size(38, 17)
        Me.lnkUdVelocidad_Vv.TabIndex = 216
        Me.lnkUdVelocidad_Vv.TabStop = True
        Me.lnkUdVelocidad_Vv.Text = "km/h"
        '
        'lnkUdVelocidad_Vw
        '
        Me.lnkUdVelocidad_Vw.AutoSize = True
        Me.lnkUdVelocidad_Vw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkUdVelocidad_Vw.Location = New System.Drawing.Point(323, 124)
        Me.lnkUdVelocidad_Vw.Name = "lnkUdVelocidad_Vw"
        Me.lnkUdVelocidad_Vw.Size = New System.Drawing.Size(30, 17)
        Me.lnkUdVelocidad_Vw.TabIndex = 215
        Me.lnkUdVelocidad_Vw.TabStop = True
        Me.lnkUdVelocidad_Vw.Text = "m/s"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(317, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 15)
        Me.Label20.TabIndex = 214
        Me.Label20.Text = "m."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(317, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 15)
        Me.Label19.TabIndex = 213
        Me.Label19.Text = "m."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxProyecto
        '
        Me.gboxProyecto.BackColor = System.Drawing.Color.Transparent
        Me.gboxProyecto.Border = New System.Windows.Forms.Padding(12)
        Me.gboxProyecto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxProyecto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxProyecto.Controls.Add(Me.txtCal)
        Me.gboxProyecto.Controls.Add(Me.txtMarea)
        Me.gboxProyecto.Controls.Add(Me.txtLong)
        Me.gboxProyecto.Controls.Add(Me.txtLat)
        Me.gboxProyecto.Controls.Add(Me.txtID)
        Me.gboxProyecto.Controls.Add(Me.txtFecha)
        Me.gboxProyecto.Controls.Add(Me.txtUbicacion)
        Me.gboxProyecto.Controls.Add(Me.lblUbicacion)
        Me.gboxProyecto.Controls.Add(Me.Label9)
        Me.gboxProyecto.Controls.Add(Me.lblID)
        Me.gboxProyecto.Controls.Add(Me.Label8)
        Me.gboxProyecto.Controls.Add(Me.lblMarea)
        Me.gboxProyecto.Controls.Add(Me.lblCaladoMedio)
        Me.gboxProyecto.Controls.Add(Me.lblLatitud)
        Me.gboxProyecto.Controls.Add(Me.lblLongitud)
        Me.gboxProyecto.Controls.Add(Me.lblFecha)
        Me.gboxProyecto.CornerRadius = 5
        Me.gboxProyecto.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxProyecto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxProyecto.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxProyecto.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxProyecto.Location = New System.Drawing.Point(13, 11)
        Me.gboxProyecto.Name = "gboxProyecto"
        Me.gboxProyecto.Size = New System.Drawing.Size(391, 230)
        Me.gboxProyecto.TabIndex = 215
        Me.gboxProyecto.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxProyecto.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxProyecto.ThemeStyle.BorderThickness = 1
        Me.gboxProyecto.ThemeStyle.CornerRadius = 5
        Me.gboxProyecto.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'txtCal
        '
        Me.txtCal.BackColor = System.Drawing.Color.White
        Me.txtCal.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCal.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCal.CanApplyTheme = False
        Me.txtCal.CanOverrideStyle = True
        Me.txtCal.CornerRadius = 3
        Me.txtCal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCal.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCal.Location = New System.Drawing.Point(121, 188)
        Me.txtCal.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCal.MaxLength = 15
        Me.txtCal.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCal.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCal.Name = "txtCal"
        Me.txtCal.Size = New System.Drawing.Size(121, 22)
        Me.txtCal.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCal.TabIndex = 116
        Me.txtCal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCal.ThemeName = "Metro"
        Me.txtCal.ThemesEnabled = False
        Me.txtCal.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCal.ThemeStyle.CornerRadius = 3
        Me.txtCal.UseBorderColorOnFocus = True
        '
        'txtMarea
        '
        Me.txtMarea.BackColor = System.Drawing.Color.White
        Me.txtMarea.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtMarea.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtMarea.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtMarea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarea.CanApplyTheme = False
        Me.txtMarea.CanOverrideStyle = True
        Me.txtMarea.CornerRadius = 3
        Me.txtMarea.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtMarea.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarea.Location = New System.Drawing.Point(121, 161)
        Me.txtMarea.Margin = New System.Windows.Forms.Padding(5)
        Me.txtMarea.MaxLength = 15
        Me.txtMarea.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtMarea.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtMarea.Name = "txtMarea"
        Me.txtMarea.Size = New System.Drawing.Size(121, 22)
        Me.txtMarea.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtMarea.TabIndex = 114
        Me.txtMarea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMarea.ThemeName = "Metro"
        Me.txtMarea.ThemesEnabled = False
        Me.txtMarea.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtMarea.ThemeStyle.CornerRadius = 3
        Me.txtMarea.UseBorderColorOnFocus = True
        '
        'txtLong
        '
        Me.txtLong.BackColor = System.Drawing.Color.White
        Me.txtLong.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtLong.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtLong.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLong.CanApplyTheme = False
        Me.txtLong.CanOverrideStyle = True
        Me.txtLong.CornerRadius = 3
        Me.txtLong.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtLong.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLong.Location = New System.Drawing.Point(121, 135)
        Me.txtLong.Margin = New System.Windows.Forms.Padding(5)
        Me.txtLong.MaxLength = 15
        Me.txtLong.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLong.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtLong.Name = "txtLong"
        Me.txtLong.Size = New System.Drawing.Size(121, 22)
        Me.txtLong.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtLong.TabIndex = 112
        Me.txtLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLong.ThemeName = "Metro"
        Me.txtLong.ThemesEnabled = False
        Me.txtLong.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtLong.ThemeStyle.CornerRadius = 3
        Me.txtLong.UseBorderColorOnFocus = True
        '
        'txtLat
        '
        Me.txtLat.BackColor = System.Drawing.Color.White
        Me.txtLat.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtLat.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtLat.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLat.CanApplyTheme = False
        Me.txtLat.CanOverrideStyle = True
        Me.txtLat.CornerRadius = 3
        Me.txtLat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtLat.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLat.Location = New System.Drawing.Point(121, 108)
        Me.txtLat.Margin = New System.Windows.Forms.Padding(5)
        Me.txtLat.MaxLength = 15
        Me.txtLat.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLat.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtLat.Name = "txtLat"
        Me.txtLat.Size = New System.Drawing.Size(121, 22)
        Me.txtLat.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtLat.TabIndex = 110
        Me.txtLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLat.ThemeName = "Metro"
        Me.txtLat.ThemesEnabled = False
        Me.txtLat.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtLat.ThemeStyle.CornerRadius = 3
        Me.txtLat.UseBorderColorOnFocus = True
        '
        'txtID
        '
        Me.txtID.BackColor = System.Drawing.Color.White
        Me.txtID.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtID.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtID.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtID.CanApplyTheme = False
        Me.txtID.CanOverrideStyle = True
        Me.txtID.CornerRadius = 3
        Me.txtID.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtID.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(121, 81)
        Me.txtID.Margin = New System.Windows.Forms.Padding(5)
        Me.txtID.MaxLength = 15
        Me.txtID.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtID.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(121, 22)
        Me.txtID.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtID.TabIndex = 108
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtID.ThemeName = "Metro"
        Me.txtID.ThemesEnabled = False
        Me.txtID.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtID.ThemeStyle.CornerRadius = 3
        Me.txtID.UseBorderColorOnFocus = True
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.White
        Me.txtFecha.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtFecha.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtFecha.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFecha.CanApplyTheme = False
        Me.txtFecha.CanOverrideStyle = True
        Me.txtFecha.CornerRadius = 3
        Me.txtFecha.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFecha.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Location = New System.Drawing.Point(121, 55)
        Me.txtFecha.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFecha.MaxLength = 15
        Me.txtFecha.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFecha.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(121, 22)
        Me.txtFecha.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtFecha.TabIndex = 106
        Me.txtFecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFecha.ThemeName = "Metro"
        Me.txtFecha.ThemesEnabled = False
        Me.txtFecha.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtFecha.ThemeStyle.CornerRadius = 3
        Me.txtFecha.UseBorderColorOnFocus = True
        '
        'txtUbicacion
        '
        Me.txtUbicacion.BackColor = System.Drawing.Color.White
        Me.txtUbicacion.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtUbicacion.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtUbicacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtUbicacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUbicacion.CanApplyTheme = False
        Me.txtUbicacion.CanOverrideStyle = True
        Me.txtUbicacion.CornerRadius = 3
        Me.txtUbicacion.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtUbicacion.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUbicacion.Location = New System.Drawing.Point(121, 29)
        Me.txtUbicacion.Margin = New System.Windows.Forms.Padding(5)
        Me.txtUbicacion.MaxLength = 15
        Me.txtUbicacion.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtUbicacion.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtUbicacion.Name = "txtUbicacion"
        Me.txtUbicacion.Size = New System.Drawing.Size(230, 22)
        Me.txtUbicacion.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtUbicacion.TabIndex = 104
        Me.txtUbicacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUbicacion.ThemeName = "Metro"
        Me.txtUbicacion.ThemesEnabled = False
        Me.txtUbicacion.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtUbicacion.ThemeStyle.CornerRadius = 3
        Me.txtUbicacion.UseBorderColorOnFocus = True
        '
        'lblUbicacion
        '
        Me.lblUbicacion.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUbicacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblUbicacion.Location = New System.Drawing.Point(46, 33)
        Me.lblUbicacion.Name = "lblUbicacion"
        Me.lblUbicacion.Size = New System.Drawing.Size(67, 14)
        Me.lblUbicacion.TabIndex = 218
        Me.lblUbicacion.Text = "Ubicación :"
        Me.lblUbicacion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(239, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 15)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "m."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblID
        '
        Me.lblID.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(34, 85)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(79, 14)
        Me.lblID.TabIndex = 219
        Me.lblID.Text = "Nº Señal :"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(239, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 15)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "m."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMarea
        '
        Me.lblMarea.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarea.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblMarea.Location = New System.Drawing.Point(27, 165)
        Me.lblMarea.Name = "lblMarea"
        Me.lblMarea.Size = New System.Drawing.Size(86, 14)
        Me.lblMarea.TabIndex = 224
        Me.lblMarea.Text = "Marea :"
        Me.lblMarea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCaladoMedio
        '
        Me.lblCaladoMedio.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaladoMedio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCaladoMedio.Location = New System.Drawing.Point(24, 192)
        Me.lblCaladoMedio.Name = "lblCaladoMedio"
        Me.lblCaladoMedio.Size = New System.Drawing.Size(89, 14)
        Me.lblCaladoMedio.TabIndex = 223
        Me.lblCaladoMedio.Text = "Calado medio :"
        Me.lblCaladoMedio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatitud
        '
        Me.lblLatitud.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitud.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblLatitud.Location = New System.Drawing.Point(37, 112)
        Me.lblLatitud.Name = "lblLatitud"
        Me.lblLatitud.Size = New System.Drawing.Size(76, 14)
        Me.lblLatitud.TabIndex = 221
        Me.lblLatitud.Text = "Latitud :"
        Me.lblLatitud.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLongitud
        '
        Me.lblLongitud.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitud.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblLongitud.Location = New System.Drawing.Point(34, 139)
        Me.lblLongitud.Name = "lblLongitud"
        Me.lblLongitud.Size = New System.Drawing.Size(79, 14)
        Me.lblLongitud.TabIndex = 222
        Me.lblLongitud.Text = "Longitud :"
        Me.lblLongitud.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFecha
        '
        Me.lblFecha.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblFecha.Location = New System.Drawing.Point(49, 59)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(64, 14)
        Me.lblFecha.TabIndex = 220
        Me.lblFecha.Text = "Fecha :"
        Me.lblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxOleajeDinamicaAvanzada
        '
        Me.gboxOleajeDinamicaAvanzada.BackColor = System.Drawing.Color.Transparent
        Me.gboxOleajeDinamicaAvanzada.Border = New System.Windows.Forms.Padding(12)
        Me.gboxOleajeDinamicaAvanzada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxOleajeDinamicaAvanzada.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxOleajeDinamicaAvanzada.Controls.Add(Me.lblPw)
        Me.gboxOleajeDinamicaAvanzada.Controls.Add(Me.txtL_o_avg)
        Me.gboxOleajeDinamicaAvanzada.Controls.Add(Me.lblLw)
        Me.gboxOleajeDinamicaAvanzada.Controls.Add(Me.txtT_o_avg)
        Me.gboxOleajeDinamicaAvanzada.Controls.Add(Me.Label17)
        Me.gboxOleajeDinamicaAvanzada.Controls.Add(Me.Label18)
        Me.gboxOleajeDinamicaAvanzada.CornerRadius = 5
        Me.gboxOleajeDinamicaAvanzada.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxOleajeDinamicaAvanzada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxOleajeDinamicaAvanzada.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxOleajeDinamicaAvanzada.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxOleajeDinamicaAvanzada.Location = New System.Drawing.Point(13, 459)
        Me.gboxOleajeDinamicaAvanzada.Name = "gboxOleajeDinamicaAvanzada"
        Me.gboxOleajeDinamicaAvanzada.Size = New System.Drawing.Size(391, 114)
        Me.gboxOleajeDinamicaAvanzada.TabIndex = 217
        Me.gboxOleajeDinamicaAvanzada.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxOleajeDinamicaAvanzada.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxOleajeDinamicaAvanzada.ThemeStyle.BorderThickness = 3
        Me.gboxOleajeDinamicaAvanzada.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblPw
        '
        Me.lblPw.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPw.Location = New System.Drawing.Point(52, 43)
        Me.lblPw.Name = "lblPw"
        Me.lblPw.Size = New System.Drawing.Size(171, 14)
        Me.lblPw.TabIndex = 230
        Me.lblPw.Text = "Periodo de oleaje :"
        Me.lblPw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtL_o_avg
        '
        Me.txtL_o_avg.BackColor = System.Drawing.Color.White
        Me.txtL_o_avg.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtL_o_avg.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtL_o_avg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtL_o_avg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL_o_avg.CanApplyTheme = False
        Me.txtL_o_avg.CanOverrideStyle = True
        Me.txtL_o_avg.CornerRadius = 3
        Me.txtL_o_avg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtL_o_avg.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL_o_avg.Location = New System.Drawing.Point(227, 65)
        Me.txtL_o_avg.Margin = New System.Windows.Forms.Padding(5)
        Me.txtL_o_avg.MaxLength = 15
        Me.txtL_o_avg.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtL_o_avg.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtL_o_avg.Name = "txtL_o_avg"
        Me.txtL_o_avg.Size = New System.Drawing.Size(93, 22)
        Me.txtL_o_avg.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtL_o_avg.TabIndex = 120
        Me.txtL_o_avg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL_o_avg.ThemeName = "Metro"
        Me.txtL_o_avg.ThemesEnabled = False
        Me.txtL_o_avg.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtL_o_avg.ThemeStyle.CornerRadius = 3
        Me.txtL_o_avg.UseBorderColorOnFocus = True
        '
        'lblLw
        '
        Me.lblLw.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblLw.Location = New System.Drawing.Point(55, 73)
        Me.lblLw.Name = "lblLw"
        Me.lblLw.Size = New System.Drawing.Size(168, 14)
        Me.lblLw.TabIndex = 231
        Me.lblLw.Text = "Longitud de ola :"
        Me.lblLw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtT_o_avg
        '
        Me.txtT_o_avg.BackColor = System.Drawing.Color.White
        Me.txtT_o_avg.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtT_o_avg.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtT_o_avg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtT_o_avg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT_o_avg.CanApplyTheme = False
        Me.txtT_o_avg.CanOverrideStyle = True
        Me.txtT_o_avg.CornerRadius = 3
        Me.txtT_o_avg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtT_o_avg.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT_o_avg.Location = New System.Drawing.Point(227, 38)
        Me.txtT_o_avg.Margin = New System.Windows.Forms.Padding(5)
        Me.txtT_o_avg.MaxLength = 15
        Me.txtT_o_avg.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtT_o_avg.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtT_o_avg.Name = "txtT_o_avg"
        Me.txtT_o_avg.Size = New System.Drawing.Size(93, 22)
        Me.txtT_o_avg.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtT_o_avg.TabIndex = 119
        Me.txtT_o_avg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtT_o_avg.ThemeName = "Metro"
        Me.txtT_o_avg.ThemesEnabled = False
        Me.txtT_o_avg.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtT_o_avg.ThemeStyle.CornerRadius = 3
        Me.txtT_o_avg.UseBorderColorOnFocus = True
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(318, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 15)
        Me.Label17.TabIndex = 122
        Me.Label17.Text = "m."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(314, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 15)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "s."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpnlProyecto
        '
        Me.gpnlProyecto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpnlProyecto.BackColor = System.Drawing.Color.Transparent
        Me.gpnlProyecto.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlProyecto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlProyecto.BorderGap = 5
        Me.gpnlProyecto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlProyecto.Controls.Add(Me.GradientPanelExt1)
        Me.gpnlProyecto.CornerRadius = 0
        Me.gpnlProyecto.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlProyecto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlProyecto.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlProyecto.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlProyecto.Location = New System.Drawing.Point(0, 0)
        Me.gpnlProyecto.Name = "gpnlProyecto"
        Me.gpnlProyecto.Size = New System.Drawing.Size(953, 610)
        Me.gpnlProyecto.TabIndex = 290
        Me.gpnlProyecto.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlProyecto.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlProyecto.ThemeStyle.BorderThickness = 1
        Me.gpnlProyecto.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'GradientPanelExt1
        '
        Me.GradientPanelExt1.BackColor = System.Drawing.Color.Transparent
        Me.GradientPanelExt1.Border = New System.Windows.Forms.Padding(12)
        Me.GradientPanelExt1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GradientPanelExt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GradientPanelExt1.Controls.Add(Me.PictureBox1)
        Me.GradientPanelExt1.CornerRadius = 5
        Me.GradientPanelExt1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientPanelExt1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GradientPanelExt1.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.GradientPanelExt1.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GradientPanelExt1.Location = New System.Drawing.Point(395, 11)
        Me.GradientPanelExt1.Name = "GradientPanelExt1"
        Me.GradientPanelExt1.Size = New System.Drawing.Size(530, 562)
    End Sub

End Class
