Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'txtSmd
        '
        Me.txtSmd.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSmd.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmd.Location = New System.Drawing.Point(152, 130)
        Me.txtSmd.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSmd.MaxLength = 15
        Me.txtSmd.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSmd.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSmd.Name = "txtSmd"
        Me.txtSmd.Size = New System.Drawing.Size(64, 22)
        Me.txtSmd.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSmd.TabIndex = 264
        Me.txtSmd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSmd.ThemeName = "Metro"
        Me.txtSmd.ThemesEnabled = False
        Me.txtSmd.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSmd.ThemeStyle.CornerRadius = 3
        Me.txtSmd.UseBorderColorOnFocus = True
        '
        'chkSmd
        '
        Me.chkSmd.AutoSize = True
        Me.chkSmd.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSmd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.chkSmd.Location = New System.Drawing.Point(28, 161)
        Me.chkSmd.Name = "chkSmd"
        Me.chkSmd.Size = New System.Drawing.Size(221, 18)
        Me.chkSmd.TabIndex = 265
        Me.chkSmd.Text = "Añadir superficie de marcas diurnas"
        Me.chkSmd.UseVisualStyleBackColor = True
        '
        'txtSve
        '
        Me.txtSve.BackColor = System.Drawing.Color.White
        Me.txtSve.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSve.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSve.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSve.CanApplyTheme = False
        Me.txtSve.CanOverrideStyle = True
        Me.txtSve.CornerRadius = 3
        Me.txtSve.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSve.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSve.Location = New System.Drawing.Point(152, 104)
        Me.txtSve.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSve.MaxLength = 15
        Me.txtSve.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSve.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSve.Name = "txtSve"
        Me.txtSve.Size = New System.Drawing.Size(64, 22)
        Me.txtSve.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSve.TabIndex = 263
        Me.txtSve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSve.ThemeName = "Metro"
        Me.txtSve.ThemesEnabled = False
        Me.txtSve.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSve.ThemeStyle.CornerRadius = 3
        Me.txtSve.UseBorderColorOnFocus = True
        '
        'txtSvc
        '
        Me.txtSvc.BackColor = System.Drawing.Color.White
        Me.txtSvc.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSvc.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSvc.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSvc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSvc.CanApplyTheme = False
        Me.txtSvc.CanOverrideStyle = True
        Me.txtSvc.CornerRadius = 3
        Me.txtSvc.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSvc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSvc.Location = New System.Drawing.Point(152, 27)
        Me.txtSvc.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSvc.MaxLength = 15
        Me.txtSvc.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSvc.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSvc.Name = "txtSvc"
        Me.txtSvc.Size = New System.Drawing.Size(64, 22)
        Me.txtSvc.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSvc.TabIndex = 260
        Me.txtSvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSvc.ThemeName = "Metro"
        Me.txtSvc.ThemesEnabled = False
        Me.txtSvc.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSvc.ThemeStyle.CornerRadius = 3
        Me.txtSvc.UseBorderColorOnFocus = True
        '
        'txtSvr
        '
        Me.txtSvr.BackColor = System.Drawing.Color.White
        Me.txtSvr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSvr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSvr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSvr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSvr.CanApplyTheme = False
        Me.txtSvr.CanOverrideStyle = True
        Me.txtSvr.CornerRadius = 3
        Me.txtSvr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSvr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSvr.Location = New System.Drawing.Point(152, 79)
        Me.txtSvr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSvr.MaxLength = 15
        Me.txtSvr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSvr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSvr.Name = "txtSvr"
        Me.txtSvr.Size = New System.Drawing.Size(64, 22)
        Me.txtSvr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSvr.TabIndex = 262
        Me.txtSvr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSvr.ThemeName = "Metro"
        Me.txtSvr.ThemesEnabled = False
        Me.txtSvr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSvr.ThemeStyle.CornerRadius = 3
        Me.txtSvr.UseBorderColorOnFocus = True
        '
        'txtSvp
        '
        Me.txtSvp.BackColor = System.Drawing.Color.White
        Me.txtSvp.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSvp.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSvp.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSvp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSvp.CanApplyTheme = False
        Me.txtSvp.CanOverrideStyle = True
        Me.txtSvp.CornerRadius = 3
        Me.txtSvp.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSvp.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSvp.Location = New System.Drawing.Point(152, 53)
        Me.txtSvp.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSvp.MaxLength = 15
        Me.txtSvp.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSvp.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSvp.Name = "txtSvp"
        Me.txtSvp.Size = New System.Drawing.Size(64, 22)
        Me.txtSvp.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSvp.TabIndex = 261
        Me.txtSvp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSvp.ThemeName = "Metro"
        Me.txtSvp.ThemesEnabled = False
        Me.txtSvp.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSvp.ThemeStyle.CornerRadius = 3
        Me.txtSvp.UseBorderColorOnFocus = True
        '
        'gbox6
        '
        Me.gbox6.BackColor = System.Drawing.Color.Transparent
        Me.gbox6.Border = New System.Windows.Forms.Padding(5, 5, 5, 2)
        Me.gbox6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox6.BorderGap = 5
        Me.gbox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gbox6.Controls.Add(Me.txtG_m)
        Me.gbox6.Controls.Add(Me.txtW_vac)
        Me.gbox6.Controls.Add(Me.txtC_vac)
        Me.gbox6.Controls.Add(Me.txtI_b_G)
        Me.gbox6.Controls.Add(Me.lblCentroGravedadBoya)
        Me.gbox6.Controls.Add(Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord)
        Me.gbox6.Controls.Add(Me.lblInerciaBoyaRespectoCdg)
        Me.gbox6.Controls.Add(Me.lblCentroCarenaEnVacío)
        Me.gbox6.CornerRadius = 5
        Me.gbox6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox6.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gbox6.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox6.Location = New System.Drawing.Point(437, 307)
        Me.gbox6.Name = "gbox6"
        Me.gbox6.Size = New System.Drawing.Size(319, 130)
        Me.gbox6.TabIndex = 218
        Me.gbox6.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox6.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox6.ThemeStyle.BorderThickness = 3
        Me.gbox6.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'txtG_m
        '
        Me.txtG_m.BackColor = System.Drawing.Color.White
        Me.txtG_m.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtG_m.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtG_m.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtG_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtG_m.CanApplyTheme = False
        Me.txtG_m.CanOverrideStyle = True
        Me.txtG_m.CornerRadius = 3
        Me.txtG_m.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtG_m.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG_m.Location = New System.Drawing.Point(227, 66)
        Me.txtG_m.Margin = New System.Windows.Forms.Padding(5)
        Me.txtG_m.MaxLength = 15
        Me.txtG_m.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtG_m.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtG_m.Name = "txtG_m"
        Me.txtG_m.Size = New System.Drawing.Size(65, 22)
        Me.txtG_m.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtG_m.TabIndex = 270
        Me.txtG_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtG_m.ThemeName = "Metro"
        Me.txtG_m.ThemesEnabled = False
        Me.txtG_m.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtG_m.ThemeStyle.CornerRadius = 3
        Me.txtG_m.UseBorderColorOnFocus = True
        '
        'txtW_vac
        '
        Me.txtW_vac.BackColor = System.Drawing.Color.White
        Me.txtW_vac.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtW_vac.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtW_vac.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtW_vac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtW_vac.CanApplyTheme = False
        Me.txtW_vac.CanOverrideStyle = True
        Me.txtW_vac.CornerRadius = 3
        Me.txtW_vac.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtW_vac.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_vac.Location = New System.Drawing.Point(227, 91)
        Me.txtW_vac.Margin = New System.Windows.Forms.Padding(5)
        Me.txtW_vac.MaxLength = 15
        Me.txtW_vac.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtW_vac.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtW_vac.Name = "txtW_vac"
        Me.txtW_vac.Size = New System.Drawing.Size(65, 22)
        Me.txtW_vac.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtW_vac.TabIndex = 271
        Me.txtW_vac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtW_vac.ThemeName = "Metro"
        Me.txtW_vac.ThemesEnabled = False
        Me.txtW_vac.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtW_vac.ThemeStyle.CornerRadius = 3
        Me.txtW_vac.UseBorderColorOnFocus = True
        '
        'txtC_vac
        '
        Me.txtC_vac.BackColor = System.Drawing.Color.White
        Me.txtC_vac.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtC_vac.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtC_vac.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtC_vac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC_vac.CanApplyTheme = False
        Me.txtC_vac.CanOverrideStyle = True
        Me.txtC_vac.CornerRadius = 3
        Me.txtC_vac.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtC_vac.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC_vac.Location = New System.Drawing.Point(227, 16)
        Me.txtC_vac.Margin = New System.Windows.Forms.Padding(5)
        Me.txtC_vac.MaxLength = 15
        Me.txtC_vac.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtC_vac.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtC_vac.Name = "txtC_vac"
        Me.txtC_vac.Size = New System.Drawing.Size(65, 22)
        Me.txtC_vac.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtC_vac.TabIndex = 268
        Me.txtC_vac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtC_vac.ThemeName = "Metro"
        Me.txtC_vac.ThemesEnabled = False
        Me.txtC_vac.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtC_vac.ThemeStyle.CornerRadius = 3
        Me.txtC_vac.UseBorderColorOnFocus = True
        '
        'txtI_b_G
        '
        Me.txtI_b_G.BackColor = System.Drawing.Color.White
        Me.txtI_b_G.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtI_b_G.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtI_b_G.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtI_b_G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtI_b_G.CanApplyTheme = False
        Me.txtI_b_G.CanOverrideStyle = True
        Me.txtI_b_G.CornerRadius = 3
        Me.txtI_b_G.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtI_b_G.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI_b_G.Location = New System.Drawing.Point(227, 41)
        Me.txtI_b_G.Margin = New System.Windows.Forms.Padding(5)
        Me.txtI_b_G.MaxLength = 15
        Me.txtI_b_G.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtI_b_G.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtI_b_G.Name = "txtI_b_G"
        Me.txtI_b_G.Size = New System.Drawing.Size(65, 22)
        Me.txtI_b_G.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtI_b_G.TabIndex = 269
        Me.txtI_b_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtI_b_G.ThemeName = "Metro"
        Me.txtI_b_G.ThemesEnabled = False
        Me.txtI_b_G.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtI_b_G.ThemeStyle.CornerRadius = 3
        Me.txtI_b_G.UseBorderColorOnFocus = True
        '
        'lblCentroGravedadBoya
        '
        Me.lblCentroGravedadBoya.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentroGravedadBoya.Location = New System.Drawing.Point(22, 70)
        Me.lblCentroGravedadBoya.Name = "lblCentroGravedadBoya"
        Me.lblCentroGravedadBoya.Size = New System.Drawing.Size(206, 16)
        Me.lblCentroGravedadBoya.TabIndex = 10
        Me.lblCentroGravedadBoya.Text = "Centro gravedad boya :"
        Me.lblCentroGravedadBoya.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDistancia_LineaFlotaciónVacio_OrigenCoord
        '
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.Location = New System.Drawing.Point(19, 96)
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.Name = "lblDistancia_LineaFlotaciónVacio_OrigenCoord"
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.Size = New System.Drawing.Size(209, 16)
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.TabIndex = 11
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.Text = "Dist. Lin. flot. en vacío y Or. coord. :"
        Me.lblDistancia_LineaFlotaciónVacio_OrigenCoord.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInerciaBoyaRespectoCdg
        '
        Me.lblInerciaBoyaRespectoCdg.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInerciaBoyaRespectoCdg.Location = New System.Drawing.Point(16, 44)
        Me.lblInerciaBoyaRespectoCdg.Name = "lblInerciaBoyaRespectoCdg"
        Me.lblInerciaBoyaRespectoCdg.Size = New System.Drawing.Size(213, 16)
        Me.lblInerciaBoyaRespectoCdg.TabIndex = 8
        Me.lblInerciaBoyaRespectoCdg.Text = "Inercia boya resp. cdg :"
        Me.lblInerciaBoyaRespectoCdg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCentroCarenaEnVacío
        '
        Me.lblCentroCarenaEnVacío.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentroCarenaEnVacío.Location = New System.Drawing.Point(16, 19)
        Me.lblCentroCarenaEnVacío.Name = "lblCentroCarenaEnVacío"
        Me.lblCentroCarenaEnVacío.Size = New System.Drawing.Size(213, 16)
        Me.lblCentroCarenaEnVacío.TabIndex = 9
        Me.lblCentroCarenaEnVacío.Text = "Centro carena en vacío :"
        Me.lblCentroCarenaEnVacío.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMd
        '
        Me.lblMd.BackColor = System.Drawing.Color.Transparent
        Me.lblMd.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblMd.Location = New System.Drawing.Point(89, 48)
        Me.lblMd.Name = "lblMd"
        Me.lblMd.Size = New System.Drawing.Size(78, 14)
        Me.lblMd.TabIndex = 220
        Me.lblMd.Text = "Modelo :"
        Me.lblMd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnDefinirEquip
        '
        Me.btnDefinirEquip.AccessibleName = "Button"
        Me.btnDefinirEquip.BackColor = System.Drawing.Color.White
        Me.btnDefinirEquip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDefinirEquip.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnDefinirEquip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnDefinirEquip.Location = New System.Drawing.Point(226, 371)
        Me.btnDefinirEquip.Name = "btnDefinirEquip"
        Me.btnDefinirEquip.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnDefinirEquip.Size = New System.Drawing.Size(104, 24)
        Me.btnDefinirEquip.Style.BackColor = System.Drawing.Color.White
        Me.btnDefinirEquip.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnDefinirEquip.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnDefinirEquip.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnDefinirEquip.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDefinirEquip.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnDefinirEquip.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnDefinirEquip.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnDefinirEquip.TabIndex = 256
        Me.btnDefinirEquip.Text = "Definir"
        Me.btnDefinirEquip.UseVisualStyleBackColor = False
        '
        'lblCaladoRecomendado
        '
        Me.lblCaladoRecomendado.BackColor = System.Drawing.Color.Transparent
        Me.lblCaladoRecomendado.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaladoRecomendado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCaladoRecomendado.Location = New System.Drawing.Point(27, 86)
        Me.lblCaladoRecomendado.Name = "lblCaladoRecomendado"
        Me.lblCaladoRecomendado.Size = New System.Drawing.Size(140, 14)
        Me.lblCaladoRecomendado.TabIndex = 222
        Me.lblCaladoRecomendado.Text = "Calado recomendado :"
        Me.lblCaladoRecomendado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminarFamiliaBoyas
        '
        Me.btnEliminarFamiliaBoyas.AccessibleName = "Button"
        Me.btnEliminarFamiliaBoyas.BackColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaBoyas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarFamiliaBoyas.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarFamiliaBoyas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarFamiliaBoyas.Location = New System.Drawing.Point(323, 46)
        Me.btnEliminarFamiliaBoyas.Name = "btnEliminarFamiliaBoyas"
        Me.btnEliminarFamiliaBoyas.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEliminarFamiliaBoyas.Size = New System.Drawing.Size(108, 24)
        Me.btnEliminarFamiliaBoyas.Style.BackColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaBoyas.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaBoyas.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarFamiliaBoyas.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarFamiliaBoyas.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarFamiliaBoyas.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaBoyas.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEliminarFamiliaBoyas.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaBoyas.TabIndex = 282
        Me.btnEliminarFamiliaBoyas.Text = "Eliminar familia"
        Me.btnEliminarFamiliaBoyas.UseVisualStyleBackColor = False
        '
        'lblDiametroCadena
        '
        Me.lblDiametroCadena.BackColor = System.Drawing.Color.Transparent
        Me.lblDiametroCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiametroCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblDiametroCadena.Location = New System.Drawing.Point(24, 138)
        Me.lblDiametroCadena.Name = "lblDiametroCadena"
        Me.lblDiametroCadena.Size = New System.Drawing.Size(143, 14)
        Me.lblDiametroCadena.TabIndex = 221
        Me.lblDiametroCadena.Text = "Diam. cadena Min. Max. :"
        Me.lblDiametroCadena.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCrearFamiliaBoyas
        '
        Me.btnCrearFamiliaBoyas.AccessibleName = "Button"
        Me.btnCrearFamiliaBoyas.BackColor = System.Drawing.Color.White
        Me.btnCrearFamiliaBoyas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCrearFamiliaBoyas.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCrearFamiliaBoyas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCrearFamiliaBoyas.Location = New System.Drawing.Point(323, 15)
        Me.btnCrearFamiliaBoyas.Name = "btnCrearFamiliaBoyas"
        Me.btnCrearFamiliaBoyas.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnCrearFamiliaBoyas.Size = New System.Drawing.Size(108, 24)
        Me.btnCrearFamiliaBoyas.Style.BackColor = System.Drawing.Color.White
        Me.btnCrearFamiliaBoyas.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnCrearFamiliaBoyas.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCrearFamiliaBoyas.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCrearFamiliaBoyas.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCrearFamiliaBoyas.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnCrearFamiliaBoyas.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnCrearFamiliaBoyas.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnCrearFamiliaBoyas.TabIndex = 281
        Me.btnCrearFamiliaBoyas.Text = "Crear familia"
        Me.btnCrearFamiliaBoyas.UseVisualStyleBackColor = False
        '
        'lblDiametro
        '
        Me.lblDiametro.BackColor = System.Drawing.Color.Transparent
        Me.lblDiametro.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiametro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblDiametro.Location = New System.Drawing.Point(60, 237)
        Me.lblDiametro.Name = "lblDiametro"
        Me.lblDiametro.Size = New System.Drawing.Size(107, 14)
        Me.lblDiametro.TabIndex = 223
        Me.lblDiametro.Text = "Diámetro :"
        Me.lblDiametro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(289, 345)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 14)
        Me.Label27.TabIndex = 280
        Me.Label27.Text = "x"
        '
        'lblCapacidadCadena
        '
        Me.lblCapacidadCadena.BackColor = System.Drawing.Color.Transparent
        Me.lblCapacidadCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacidadCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCapacidadCadena.Location = New System.Drawing.Point(27, 175)
        Me.lblCapacidadCadena.Name = "lblCapacidadCadena"
        Me.lblCapacidadCadena.Size = New System.Drawing.Size(140, 14)
        Me.lblCapacidadCadena.TabIndex = 224
        Me.lblCapacidadCadena.Text = "Capacidad de cadena :"
        Me.lblCapacidadCadena.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(365, 345)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 14)
        Me.Label26.TabIndex = 279
        Me.Label26.Text = "Kg."
        '
        'lblVolumenFlotador
        '
        Me.lblVolumenFlotador.BackColor = System.Drawing.Color.Transparent
        Me.lblVolumenFlotador.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolumenFlotador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblVolumenFlotador.Location = New System.Drawing.Point(33, 202)
        Me.lblVolumenFlotador.Name = "lblVolumenFlotador"
        Me.lblVolumenFlotador.Size = New System.Drawing.Size(134, 14)
        Me.lblVolumenFlotador.TabIndex = 225
        Me.lblVolumenFlotador.Text = "Volumen flotador :"
        Me.lblVolumenFlotador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPesoContr
        '
        Me.txtPesoContr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPesoContr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtPesoContr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtPesoContr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPesoContr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPesoContr.CanApplyTheme = False
        Me.txtPesoContr.CanOverrideStyle = True
        Me.txtPesoContr.CornerRadius = 3
        Me.txtPesoContr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPesoContr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesoContr.Location = New System.Drawing.Point(304, 341)
        Me.txtPesoContr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtPesoContr.MaxLength = 15
        Me.txtPesoContr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPesoContr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtPesoContr.Name = "txtPesoContr"
        Me.txtPesoContr.ReadOnly = True
        Me.txtPesoContr.Size = New System.Drawing.Size(57, 22)
        Me.txtPesoContr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtPesoContr.TabIndex = 255
        Me.txtPesoContr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPesoContr.ThemeName = "Metro"
        Me.txtPesoContr.ThemesEnabled = False
        Me.txtPesoContr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtPesoContr.ThemeStyle.CornerRadius = 3
        Me.txtPesoContr.UseBorderColorOnFocus = True
        '
        'lblEquip
        '
        Me.lblEquip.BackColor = System.Drawing.Color.Transparent
        Me.lblEquip.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblEquip.Location = New System.Drawing.Point(17, 374)
        Me.lblEquip.Name = "lblEquip"
        Me.lblEquip.Size = New System.Drawing.Size(103, 14)
        Me.lblEquip.TabIndex = 228
        Me.lblEquip.Text = "EQUIPAMIENTO :"
        Me.lblEquip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudNumContr
        '
        Me.nudNumContr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNumContr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.nudNumContr.Location = New System.Drawing.Point(224, 341)
        Me.nudNumContr.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nudNumContr.Name = "nudNumContr"
        Me.nudNumContr.Size = New System.Drawing.Size(61, 22)
        Me.nudNumContr.TabIndex = 254
        Me.nudNumContr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblContr
        '
        Me.lblContr.BackColor = System.Drawing.Color.Transparent
        Me.lblContr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblContr.Location = New System.Drawing.Point(14, 345)
        Me.lblContr.Name = "lblContr"
        Me.lblContr.Size = New System.Drawing.Size(106, 14)
        Me.lblContr.TabIndex = 227
        Me.lblContr.Text = "CONTRAPESOS :"
        Me.lblContr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProfAmarre
        '
        Me.lblProfAmarre.BackColor = System.Drawing.Color.Transparent
        Me.lblProfAmarre.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfAmarre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblProfAmarre.Location = New System.Drawing.Point(27, 294)
        Me.lblProfAmarre.Name = "lblProfAmarre"
        Me.lblProfAmarre.Size = New System.Drawing.Size(140, 14)
        Me.lblProfAmarre.TabIndex = 226
        Me.lblProfAmarre.Text = "Prof. amarre :"
        Me.lblProfAmarre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlturaFocal
        '
        Me.lblAlturaFocal.BackColor = System.Drawing.Color.Transparent
        Me.lblAlturaFocal.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaFocal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblAlturaFocal.Location = New System.Drawing.Point(61, 265)
        Me.lblAlturaFocal.Name = "lblAlturaFocal"
        Me.lblAlturaFocal.Size = New System.Drawing.Size(106, 14)
        Me.lblAlturaFocal.TabIndex = 229
        Me.lblAlturaFocal.Text = "Altura focal :"
        Me.lblAlturaFocal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label133.Location = New System.Drawing.Point(285, 88)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(21, 14)
        Me.Label133.TabIndex = 231
        Me.Label133.Text = "m."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(250, 202)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 14)
        Me.Label34.TabIndex = 232
        Me.Label34.Text = "L"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(250, 175)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(25, 14)
        Me.Label153.TabIndex = 234
        Me.Label153.Text = "Kg."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(285, 139)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 14)
        Me.Label21.TabIndex = 233
        Me.Label21.Text = "mm."
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(228, 292)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(21, 14)
        Me.Label109.TabIndex = 238
        Me.Label109.Text = "m."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(228, 237)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 14)
        Me.Label32.TabIndex = 239
        Me.Label32.Text = "mm."
        '
        'txtImgBoya
        '
        Me.txtImgBoya.BackColor = System.Drawing.Color.White
        Me.txtImgBoya.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtImgBoya.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtImgBoya.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtImgBoya.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtImgBoya.CanApplyTheme = False
        Me.txtImgBoya.CanOverrideStyle = True
        Me.txtImgBoya.CornerRadius = 3
        Me.txtImgBoya.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtImgBoya.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImgBoya.Location = New System.Drawing.Point(765, 247)
        Me.txtImgBoya.Margin = New System.Windows.Forms.Padding(5)
        Me.txtImgBoya.MaxLength = 15
        Me.txtImgBoya.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtImgBoya.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtImgBoya.Name = "txtImgBoya"
        Me.txtImgBoya.Size = New System.Drawing.Size(141, 22)
        Me.txtImgBoya.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtImgBoya.TabIndex = 268
        Me.txtImgBoya.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtImgBoya.ThemeName = "Metro"
        Me.txtImgBoya.ThemesEnabled = False
        Me.txtImgBoya.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtImgBoya.ThemeStyle.CornerRadius = 3
        Me.txtImgBoya.UseBorderColorOnFocus = True
        Me.txtImgBoya.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(186, 345)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 14)
        Me.Label23.TabIndex = 237
        Me.Label23.Text = "KG."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(186, 374)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 14)
        Me.Label22.TabIndex = 236
        Me.Label22.Text = "KG."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(228, 263)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 14)
        Me.Label33.TabIndex = 235
        Me.Label33.Text = "mm."
        '
        'lblM_t
        '
        Me.lblM_t.BackColor = System.Drawing.Color.Transparent
        Me.lblM_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_t.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblM_t.Location = New System.Drawing.Point(766, 208)
        Me.lblM_t.Name = "lblM_t"
        Me.lblM_t.Size = New System.Drawing.Size(61, 34)
        Me.lblM_t.TabIndex = 255
        Me.lblM_t.Text = "PESO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TOTAL:"
        '
        'lblPesoTotalBoya
        '
        Me.lblPesoTotalBoya.AutoSize = True
        Me.lblPesoTotalBoya.BackColor = System.Drawing.Color.Transparent
        Me.lblPesoTotalBoya.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesoTotalBoya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPesoTotalBoya.Location = New System.Drawing.Point(767, 177)
        Me.lblPesoTotalBoya.Name = "lblPesoTotalBoya"
        Me.lblPesoTotalBoya.Size = New System.Drawing.Size(46, 16)
        Me.lblPesoTotalBoya.TabIndex = 256
        Me.lblPesoTotalBoya.Text = "Peso :"
        Me.lblPesoTotalBoya.Visible = False
        '
        'txtCxr
        '
        Me.txtCxr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCxr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCxr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCxr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCxr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCxr.CanApplyTheme = False
        Me.txtCxr.CanOverrideStyle = True
        Me.txtCxr.CornerRadius = 3
        Me.txtCxr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCxr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCxr.Location = New System.Drawing.Point(232, 82)
        Me.txtCxr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCxr.MaxLength = 15
        Me.txtCxr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCxr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCxr.Name = "txtCxr"
        Me.txtCxr.ReadOnly = True
        Me.txtCxr.Size = New System.Drawing.Size(45, 22)
        Me.txtCxr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCxr.TabIndex = 242
        Me.txtCxr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCxr.ThemeName = "Metro"
        Me.txtCxr.ThemesEnabled = False
        Me.txtCxr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCxr.ThemeStyle.CornerRadius = 3
        Me.txtCxr.UseBorderColorOnFocus = True
        '
        'txtEquip
        '
        Me.txtEquip.BackColor = System.Drawing.Color.White
        Me.txtEquip.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtEquip.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtEquip.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtEquip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEquip.CanApplyTheme = False
        Me.txtEquip.CanOverrideStyle = True
        Me.txtEquip.CornerRadius = 3
        Me.txtEquip.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtEquip.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEquip.Location = New System.Drawing.Point(126, 369)
        Me.txtEquip.Margin = New System.Windows.Forms.Padding(5)
        Me.txtEquip.MaxLength = 15
        Me.txtEquip.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtEquip.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtEquip.Name = "txtEquip"
        Me.txtEquip.Size = New System.Drawing.Size(52, 22)
        Me.txtEquip.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtEquip.TabIndex = 253
        Me.txtEquip.Text = "0"
        Me.txtEquip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEquip.ThemeName = "Metro"
        Me.txtEquip.ThemesEnabled = False
        Me.txtEquip.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtEquip.ThemeStyle.CornerRadius = 3
        Me.txtEquip.UseBorderColorOnFocus = True
        '
        'txtContr
        '
        Me.txtContr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtContr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtContr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtContr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtContr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContr.CanApplyTheme = False
        Me.txtContr.CanOverrideStyle = True
        Me.txtContr.CornerRadius = 3
        Me.txtContr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtContr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContr.Location = New System.Drawing.Point(126, 341)
        Me.txtContr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtContr.MaxLength = 15
        Me.txtContr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtContr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtContr.Name = "txtContr"
        Me.txtContr.ReadOnly = True
        Me.txtContr.Size = New System.Drawing.Size(52, 22)
        Me.txtContr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtContr.TabIndex = 252
        Me.txtContr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtContr.ThemeName = "Metro"
        Me.txtContr.ThemesEnabled = False
        Me.txtContr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtContr.ThemeStyle.CornerRadius = 3
        Me.txtContr.UseBorderColorOnFocus = True
        '
        'txtDcmx
        '
        Me.txtDcmx.BackColor = System.Drawing.Color.White
        Me.txtDcmx.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDcmx.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDcmx.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDcmx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDcmx.CanApplyTheme = False
        Me.txtDcmx.CanOverrideStyle = True
        Me.txtDcmx.CornerRadius = 3
        Me.txtDcmx.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDcmx.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDcmx.Location = New System.Drawing.Point(232, 134)
        Me.txtDcmx.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDcmx.MaxLength = 15
        Me.txtDcmx.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDcmx.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDcmx.Name = "txtDcmx"
        Me.txtDcmx.Size = New System.Drawing.Size(45, 22)
        Me.txtDcmx.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDcmx.TabIndex = 246
        Me.txtDcmx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDcmx.ThemeName = "Metro"
        Me.txtDcmx.ThemesEnabled = False
        Me.txtDcmx.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDcmx.ThemeStyle.CornerRadius = 3
        Me.txtDcmx.UseBorderColorOnFocus = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(218, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 14)
        Me.Label24.TabIndex = 246
        Me.Label24.Text = "-"
        '
        'lblContrapesos
        '
        Me.lblContrapesos.BackColor = System.Drawing.Color.Transparent
        Me.lblContrapesos.Font = New System.Drawing.Font("Roboto", 9.0!)
        Me.lblContrapesos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblContrapesos.Location = New System.Drawing.Point(15, 111)
        Me.lblContrapesos.Name = "lblContrapesos"
        Me.lblContrapesos.Size = New System.Drawing.Size(152, 14)
        Me.lblContrapesos.TabIndex = 271
        Me.lblContrapesos.Text = "Contrapesos Min. Max. :"
        Me.lblContrapesos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPcmx
        '
        Me.txtPcmx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPcmx.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtPcmx.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtPcmx.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPcmx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPcmx.CanApplyTheme = False
        Me.txtPcmx.CanOverrideStyle = True
        Me.txtPcmx.CornerRadius = 3
        Me.txtPcmx.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPcmx.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPcmx.Location = New System.Drawing.Point(232, 108)
        Me.txtPcmx.Margin = New System.Windows.Forms.Padding(5)
        Me.txtPcmx.MaxLength = 15
        Me.txtPcmx.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPcmx.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtPcmx.Name = "txtPcmx"
        Me.txtPcmx.ReadOnly = True
        Me.txtPcmx.Size = New System.Drawing.Size(45, 22)
        Me.txtPcmx.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtPcmx.TabIndex = 244
        Me.txtPcmx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPcmx.ThemeName = "Metro"
        Me.txtPcmx.ThemesEnabled = False
        Me.txtPcmx.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtPcmx.ThemeStyle.CornerRadius = 3
        Me.txtPcmx.UseBorderColorOnFocus = True
        '
        'gpnlBoyas
        '
        Me.gpnlBoyas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpnlBoyas.BackColor = System.Drawing.Color.Transparent

    End Sub

End Class
