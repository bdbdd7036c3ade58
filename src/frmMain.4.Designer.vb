Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GradientPanelExt1
        '
        Me.GradientPanelExt1.TabIndex = 216
        CType(Me.GradientPanelExt1.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        CType(Me.GradientPanelExt1.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        CType(Me.GradientPanelExt1.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BorderThickness = 1
        Me.GradientPanelExt1.ThemeStyle.CornerRadius = 5
        Me.GradientPanelExt1.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MARCA_simcad
        Me.PictureBox1.Location = New System.Drawing.Point(125, 233)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(280, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'pboxIntro
        '
        Me.pboxIntro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pboxIntro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxIntro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pboxIntro.Location = New System.Drawing.Point(410, 17)
        Me.pboxIntro.Name = "pboxIntro"
        Me.pboxIntro.Size = New System.Drawing.Size(527, 575)
        Me.pboxIntro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxIntro.TabIndex = 218
        Me.pboxIntro.TabStop = False
        '
        'tabBoyas
        '
        Me.tabBoyas.Controls.Add(Me.pnlBoya)
        Me.tabBoyas.Controls.Add(Me.nudPc)
        Me.tabBoyas.Controls.Add(Me.Label25)
        Me.tabBoyas.Controls.Add(Me.lblPc)
        Me.tabBoyas.Controls.Add(Me.Label151)
        Me.tabBoyas.Controls.Add(Me.Label150)
        Me.tabBoyas.Image = Nothing
        Me.tabBoyas.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabBoyas.Location = New System.Drawing.Point(0, 28)
        Me.tabBoyas.Name = "tabBoyas"
        Me.tabBoyas.ShowCloseButton = True
        Me.tabBoyas.Size = New System.Drawing.Size(953, 610)
        Me.tabBoyas.TabIndex = 2
        Me.tabBoyas.Text = "BOYA"
        Me.tabBoyas.ThemesEnabled = False
        '
        'pnlBoya
        '
        Me.pnlBoya.Controls.Add(Me.pboxBoya)
        Me.pnlBoya.Controls.Add(Me.txtCmr)
        Me.pnlBoya.Controls.Add(Me.txtDcmn)
        Me.pnlBoya.Controls.Add(Me.txtPcmn)
        Me.pnlBoya.Controls.Add(Me.txtPam)
        Me.pnlBoya.Controls.Add(Me.txtHf)
        Me.pnlBoya.Controls.Add(Me.txtD_f)
        Me.pnlBoya.Controls.Add(Me.txtDaa)
        Me.pnlBoya.Controls.Add(Me.txtCcad)
        Me.pnlBoya.Controls.Add(Me.txtMd)
        Me.pnlBoya.Controls.Add(Me.cmbFamiliaBoya)
        Me.pnlBoya.Controls.Add(Me.txtPt)
        Me.pnlBoya.Controls.Add(Me.txtM_t)
        Me.pnlBoya.Controls.Add(Me.gboxSuperficieCorriente)
        Me.pnlBoya.Controls.Add(Me.lblFamiliaBoyas)
        Me.pnlBoya.Controls.Add(Me.dgvModelosBoya)
        Me.pnlBoya.Controls.Add(Me.gboxSuperficieviento)
        Me.pnlBoya.Controls.Add(Me.gbox6)
        Me.pnlBoya.Controls.Add(Me.lblMd)
        Me.pnlBoya.Controls.Add(Me.btnDefinirEquip)
        Me.pnlBoya.Controls.Add(Me.lblCaladoRecomendado)
        Me.pnlBoya.Controls.Add(Me.btnEliminarFamiliaBoyas)
        Me.pnlBoya.Controls.Add(Me.lblDiametroCadena)
        Me.pnlBoya.Controls.Add(Me.btnCrearFamiliaBoyas)
        Me.pnlBoya.Controls.Add(Me.lblDiametro)
        Me.pnlBoya.Controls.Add(Me.Label27)
        Me.pnlBoya.Controls.Add(Me.lblCapacidadCadena)
        Me.pnlBoya.Controls.Add(Me.Label26)
        Me.pnlBoya.Controls.Add(Me.lblVolumenFlotador)
        Me.pnlBoya.Controls.Add(Me.txtPesoContr)
        Me.pnlBoya.Controls.Add(Me.lblEquip)
        Me.pnlBoya.Controls.Add(Me.nudNumContr)
        Me.pnlBoya.Controls.Add(Me.lblContr)
        Me.pnlBoya.Controls.Add(Me.lblProfAmarre)
        Me.pnlBoya.Controls.Add(Me.lblAlturaFocal)
        Me.pnlBoya.Controls.Add(Me.Label133)
        Me.pnlBoya.Controls.Add(Me.Label34)
        Me.pnlBoya.Controls.Add(Me.Label153)
        Me.pnlBoya.Controls.Add(Me.Label21)
        Me.pnlBoya.Controls.Add(Me.Label109)
        Me.pnlBoya.Controls.Add(Me.Label32)
        Me.pnlBoya.Controls.Add(Me.txtImgBoya)
        Me.pnlBoya.Controls.Add(Me.Label23)
        Me.pnlBoya.Controls.Add(Me.Label22)
        Me.pnlBoya.Controls.Add(Me.Label33)
        Me.pnlBoya.Controls.Add(Me.lblM_t)
        Me.pnlBoya.Controls.Add(Me.lblPesoTotalBoya)
        Me.pnlBoya.Controls.Add(Me.txtCxr)
        Me.pnlBoya.Controls.Add(Me.txtEquip)
        Me.pnlBoya.Controls.Add(Me.txtContr)
        Me.pnlBoya.Controls.Add(Me.txtDcmx)
        Me.pnlBoya.Controls.Add(Me.Label24)
        Me.pnlBoya.Controls.Add(Me.lblContrapesos)
        Me.pnlBoya.Controls.Add(Me.txtPcmx)
        Me.pnlBoya.Controls.Add(Me.gpnlBoyas)
        Me.pnlBoya.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBoya.Location = New System.Drawing.Point(0, 0)
        Me.pnlBoya.Name = "pnlBoya"
        Me.pnlBoya.Size = New System.Drawing.Size(953, 610)
        Me.pnlBoya.TabIndex = 287
        '
        'pboxBoya
        '
        Me.pboxBoya.BackgroundImage = CType(resources.GetObject("pboxBoya.BackgroundImage"), System.Drawing.Image)
        Me.pboxBoya.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBoya.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pboxBoya.Location = New System.Drawing.Point(774, 13)
        Me.pboxBoya.Name = "pboxBoya"
        Me.pboxBoya.Size = New System.Drawing.Size(132, 172)
        Me.pboxBoya.TabIndex = 254
        Me.pboxBoya.TabStop = False
        '
        'txtCmr
        '
        Me.txtCmr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCmr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCmr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCmr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCmr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCmr.CanApplyTheme = False
        Me.txtCmr.CanOverrideStyle = True
        Me.txtCmr.CornerRadius = 3
        Me.txtCmr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCmr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCmr.Location = New System.Drawing.Point(168, 82)
        Me.txtCmr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCmr.MaxLength = 15
        Me.txtCmr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCmr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCmr.Name = "txtCmr"
        Me.txtCmr.ReadOnly = True
        Me.txtCmr.Size = New System.Drawing.Size(45, 22)
        Me.txtCmr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCmr.TabIndex = 241
        Me.txtCmr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCmr.ThemeName = "Metro"
        Me.txtCmr.ThemesEnabled = False
        Me.txtCmr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCmr.ThemeStyle.CornerRadius = 3
        Me.txtCmr.UseBorderColorOnFocus = True
        '
        'txtDcmn
        '
        Me.txtDcmn.BackColor = System.Drawing.Color.White
        Me.txtDcmn.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDcmn.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDcmn.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDcmn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDcmn.CanApplyTheme = False
        Me.txtDcmn.CanOverrideStyle = True
        Me.txtDcmn.CornerRadius = 3
        Me.txtDcmn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDcmn.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDcmn.Location = New System.Drawing.Point(168, 134)
        Me.txtDcmn.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDcmn.MaxLength = 15
        Me.txtDcmn.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDcmn.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDcmn.Name = "txtDcmn"
        Me.txtDcmn.Size = New System.Drawing.Size(45, 22)
        Me.txtDcmn.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDcmn.TabIndex = 245
        Me.txtDcmn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDcmn.ThemeName = "Metro"
        Me.txtDcmn.ThemesEnabled = False
        Me.txtDcmn.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDcmn.ThemeStyle.CornerRadius = 3
        Me.txtDcmn.UseBorderColorOnFocus = True
        '
        'txtPcmn
        '
        Me.txtPcmn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPcmn.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtPcmn.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtPcmn.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPcmn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPcmn.CanApplyTheme = False
        Me.txtPcmn.CanOverrideStyle = True
        Me.txtPcmn.CornerRadius = 3
        Me.txtPcmn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPcmn.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPcmn.Location = New System.Drawing.Point(168, 108)
        Me.txtPcmn.Margin = New System.Windows.Forms.Padding(5)
        Me.txtPcmn.MaxLength = 15
        Me.txtPcmn.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPcmn.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtPcmn.Name = "txtPcmn"
        Me.txtPcmn.ReadOnly = True
        Me.txtPcmn.Size = New System.Drawing.Size(45, 22)
        Me.txtPcmn.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtPcmn.TabIndex = 243
        Me.txtPcmn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPcmn.ThemeName = "Metro"
        Me.txtPcmn.ThemesEnabled = False
        Me.txtPcmn.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtPcmn.ThemeStyle.CornerRadius = 3
        Me.txtPcmn.UseBorderColorOnFocus = True
        '
        'txtPam
        '
        Me.txtPam.BackColor = System.Drawing.Color.White
        Me.txtPam.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtPam.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtPam.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPam.CanApplyTheme = False
        Me.txtPam.CanOverrideStyle = True
        Me.txtPam.CornerRadius = 3
        Me.txtPam.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPam.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPam.Location = New System.Drawing.Point(168, 288)
        Me.txtPam.Margin = New System.Windows.Forms.Padding(5)
        Me.txtPam.MaxLength = 15
        Me.txtPam.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPam.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtPam.Name = "txtPam"
        Me.txtPam.Size = New System.Drawing.Size(52, 22)
        Me.txtPam.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtPam.TabIndex = 251
        Me.txtPam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPam.ThemeName = "Metro"
        Me.txtPam.ThemesEnabled = False
        Me.txtPam.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtPam.ThemeStyle.CornerRadius = 3
        Me.txtPam.UseBorderColorOnFocus = True
        '
        'txtHf
        '
        Me.txtHf.BackColor = System.Drawing.Color.White
        Me.txtHf.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtHf.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtHf.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtHf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHf.CanApplyTheme = False
        Me.txtHf.CanOverrideStyle = True
        Me.txtHf.CornerRadius = 3
        Me.txtHf.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtHf.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHf.Location = New System.Drawing.Point(168, 260)
        Me.txtHf.Margin = New System.Windows.Forms.Padding(5)
        Me.txtHf.MaxLength = 15
        Me.txtHf.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtHf.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtHf.Name = "txtHf"
        Me.txtHf.Size = New System.Drawing.Size(52, 22)
        Me.txtHf.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtHf.TabIndex = 250
        Me.txtHf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHf.ThemeName = "Metro"
        Me.txtHf.ThemesEnabled = False
        Me.txtHf.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtHf.ThemeStyle.CornerRadius = 3
        Me.txtHf.UseBorderColorOnFocus = True
        '
        'txtD_f
        '
        Me.txtD_f.BackColor = System.Drawing.Color.White
        Me.txtD_f.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtD_f.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtD_f.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtD_f.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD_f.CanApplyTheme = False
        Me.txtD_f.CanOverrideStyle = True
        Me.txtD_f.CornerRadius = 3
        Me.txtD_f.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtD_f.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD_f.Location = New System.Drawing.Point(168, 232)
        Me.txtD_f.Margin = New System.Windows.Forms.Padding(5)
        Me.txtD_f.MaxLength = 15
        Me.txtD_f.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtD_f.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtD_f.Name = "txtD_f"
        Me.txtD_f.Size = New System.Drawing.Size(52, 22)
        Me.txtD_f.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtD_f.TabIndex = 249
        Me.txtD_f.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtD_f.ThemeName = "Metro"
        Me.txtD_f.ThemesEnabled = False
        Me.txtD_f.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtD_f.ThemeStyle.CornerRadius = 3
        Me.txtD_f.UseBorderColorOnFocus = True
        '
        'txtDaa
        '
        Me.txtDaa.BackColor = System.Drawing.Color.White
        Me.txtDaa.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDaa.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDaa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDaa.CanApplyTheme = False
        Me.txtDaa.CanOverrideStyle = True
        Me.txtDaa.CornerRadius = 3
        Me.txtDaa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDaa.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaa.Location = New System.Drawing.Point(168, 198)
        Me.txtDaa.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDaa.MaxLength = 15
        Me.txtDaa.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDaa.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDaa.Name = "txtDaa"
        Me.txtDaa.Size = New System.Drawing.Size(74, 22)
        Me.txtDaa.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDaa.TabIndex = 248
        Me.txtDaa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDaa.ThemeName = "Metro"
        Me.txtDaa.ThemesEnabled = False
        Me.txtDaa.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDaa.ThemeStyle.CornerRadius = 3
        Me.txtDaa.UseBorderColorOnFocus = True
        '
        'txtCcad
        '
        Me.txtCcad.BackColor = System.Drawing.Color.White
        Me.txtCcad.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCcad.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCcad.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCcad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCcad.CanApplyTheme = False
        Me.txtCcad.CanOverrideStyle = True
        Me.txtCcad.CornerRadius = 3
        Me.txtCcad.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCcad.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCcad.Location = New System.Drawing.Point(168, 171)
        Me.txtCcad.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCcad.MaxLength = 15
        Me.txtCcad.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCcad.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCcad.Name = "txtCcad"
        Me.txtCcad.Size = New System.Drawing.Size(74, 22)
        Me.txtCcad.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCcad.TabIndex = 247
        Me.txtCcad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCcad.ThemeName = "Metro"
        Me.txtCcad.ThemesEnabled = False
        Me.txtCcad.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCcad.ThemeStyle.CornerRadius = 3
        Me.txtCcad.UseBorderColorOnFocus = True
        '
        'txtMd
        '
        Me.txtMd.BackColor = System.Drawing.Color.White
        Me.txtMd.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtMd.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtMd.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtMd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMd.CanApplyTheme = False
        Me.txtMd.CanOverrideStyle = True
        Me.txtMd.CornerRadius = 3
        Me.txtMd.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtMd.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMd.Location = New System.Drawing.Point(168, 44)
        Me.txtMd.Margin = New System.Windows.Forms.Padding(5)
        Me.txtMd.MaxLength = 15
        Me.txtMd.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtMd.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtMd.Name = "txtMd"
        Me.txtMd.Size = New System.Drawing.Size(149, 22)
        Me.txtMd.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtMd.TabIndex = 240
        Me.txtMd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMd.ThemeName = "Metro"
        Me.txtMd.ThemesEnabled = False
        Me.txtMd.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtMd.ThemeStyle.CornerRadius = 3
        Me.txtMd.UseBorderColorOnFocus = True
        '
        'cmbFamiliaBoya
        '
        Me.cmbFamiliaBoya.AllowDropDownResize = False
        Me.cmbFamiliaBoya.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbFamiliaBoya.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaBoya.Location = New System.Drawing.Point(168, 18)
        Me.cmbFamiliaBoya.Name = "cmbFamiliaBoya"
        Me.cmbFamiliaBoya.Size = New System.Drawing.Size(149, 22)
        Me.cmbFamiliaBoya.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbFamiliaBoya.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbFamiliaBoya.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbFamiliaBoya.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbFamiliaBoya.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaBoya.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbFamiliaBoya.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbFamiliaBoya.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbFamiliaBoya.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbFamiliaBoya.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaBoya.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbFamiliaBoya.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaBoya.TabIndex = 230
        '
        'txtPt
        '
        Me.txtPt.BackColor = System.Drawing.Color.White
        Me.txtPt.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtPt.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtPt.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPt.CanApplyTheme = False
        Me.txtPt.CanOverrideStyle = True
        Me.txtPt.CornerRadius = 3
        Me.txtPt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPt.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPt.Location = New System.Drawing.Point(828, 174)
        Me.txtPt.Margin = New System.Windows.Forms.Padding(5)
        Me.txtPt.MaxLength = 15
        Me.txtPt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPt.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtPt.Name = "txtPt"
        Me.txtPt.Size = New System.Drawing.Size(65, 22)
        Me.txtPt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtPt.TabIndex = 272
        Me.txtPt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPt.ThemeName = "Metro"
        Me.txtPt.ThemesEnabled = False
        Me.txtPt.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtPt.ThemeStyle.CornerRadius = 3
        Me.txtPt.UseBorderColorOnFocus = True
        Me.txtPt.Visible = False
        '
        'txtM_t
        '
        Me.txtM_t.BackColor = System.Drawing.Color.White
        Me.txtM_t.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtM_t.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtM_t.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtM_t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtM_t.CanApplyTheme = False
        Me.txtM_t.CanOverrideStyle = True
        Me.txtM_t.CornerRadius = 3
        Me.txtM_t.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtM_t.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM_t.Location = New System.Drawing.Point(828, 213)
        Me.txtM_t.Margin = New System.Windows.Forms.Padding(5)
        Me.txtM_t.MaxLength = 15
        Me.txtM_t.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtM_t.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtM_t.Name = "txtM_t"
        Me.txtM_t.Size = New System.Drawing.Size(65, 22)
        Me.txtM_t.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtM_t.TabIndex = 273
        Me.txtM_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtM_t.ThemeName = "Metro"
        Me.txtM_t.ThemesEnabled = False
        Me.txtM_t.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtM_t.ThemeStyle.CornerRadius = 3
        Me.txtM_t.UseBorderColorOnFocus = True
        '
        'gboxSuperficieCorriente
        '
        Me.gboxSuperficieCorriente.BackColor = System.Drawing.Color.Transparent
        Me.gboxSuperficieCorriente.Border = New System.Windows.Forms.Padding(5)
        Me.gboxSuperficieCorriente.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxSuperficieCorriente.BorderGap = 5
        Me.gboxSuperficieCorriente.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxSuperficieCorriente.Controls.Add(Me.txtSac)
        Me.gboxSuperficieCorriente.Controls.Add(Me.txtSap)
        Me.gboxSuperficieCorriente.Controls.Add(Me.lblSupCilindricaAgua)
        Me.gboxSuperficieCorriente.Controls.Add(Me.Label35)
        Me.gboxSuperficieCorriente.Controls.Add(Me.Label36)
        Me.gboxSuperficieCorriente.Controls.Add(Me.lblSupPlanaAgua)
        Me.gboxSuperficieCorriente.CornerRadius = 5
        Me.gboxSuperficieCorriente.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxSuperficieCorriente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxSuperficieCorriente.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxSuperficieCorriente.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxSuperficieCorriente.Location = New System.Drawing.Point(437, 208)
        Me.gboxSuperficieCorriente.Name = "gboxSuperficieCorriente"
        Me.gboxSuperficieCorriente.Size = New System.Drawing.Size(319, 100)
        Me.gboxSuperficieCorriente.TabIndex = 217
        CType(Me.gboxSuperficieCorriente.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        CType(Me.gboxSuperficieCorriente.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        CType(Me.gboxSuperficieCorriente.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BorderThickness = 3
        Me.gboxSuperficieCorriente.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'txtSac
        '
        Me.txtSac.BackColor = System.Drawing.Color.White
        Me.txtSac.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSac.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSac.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSac.CanApplyTheme = False
        Me.txtSac.CanOverrideStyle = True
        Me.txtSac.CornerRadius = 3
        Me.txtSac.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSac.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSac.Location = New System.Drawing.Point(150, 27)
        Me.txtSac.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSac.MaxLength = 15
        Me.txtSac.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSac.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSac.Name = "txtSac"
        Me.txtSac.Size = New System.Drawing.Size(64, 22)
        Me.txtSac.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSac.TabIndex = 266
        Me.txtSac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSac.ThemeName = "Metro"
        Me.txtSac.ThemesEnabled = False
        Me.txtSac.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSac.ThemeStyle.CornerRadius = 3
        Me.txtSac.UseBorderColorOnFocus = True
        '
        'txtSap
        '
        Me.txtSap.BackColor = System.Drawing.Color.White
        Me.txtSap.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSap.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSap.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSap.CanApplyTheme = False
        Me.txtSap.CanOverrideStyle = True
        Me.txtSap.CornerRadius = 3
        Me.txtSap.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSap.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSap.Location = New System.Drawing.Point(150, 53)
        Me.txtSap.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSap.MaxLength = 15
        Me.txtSap.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSap.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtSap.Name = "txtSap"
        Me.txtSap.Size = New System.Drawing.Size(64, 22)
        Me.txtSap.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtSap.TabIndex = 267
        Me.txtSap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSap.ThemeName = "Metro"
        Me.txtSap.ThemesEnabled = False
        Me.txtSap.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtSap.ThemeStyle.CornerRadius = 3
        Me.txtSap.UseBorderColorOnFocus = True
        '
        'lblSupCilindricaAgua
        '
        Me.lblSupCilindricaAgua.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupCilindricaAgua.Location = New System.Drawing.Point(22, 30)
        Me.lblSupCilindricaAgua.Name = "lblSupCilindricaAgua"
        Me.lblSupCilindricaAgua.Size = New System.Drawing.Size(120, 14)
        Me.lblSupCilindricaAgua.TabIndex = 8
        Me.lblSupCilindricaAgua.Text = "Sup. cilíndrica :"
        Me.lblSupCilindricaAgua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(219, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 14)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "m2."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(219, 58)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 14)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "m2."
        '
        'lblSupPlanaAgua
        '
        Me.lblSupPlanaAgua.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupPlanaAgua.Location = New System.Drawing.Point(25, 60)
        Me.lblSupPlanaAgua.Name = "lblSupPlanaAgua"
        Me.lblSupPlanaAgua.Size = New System.Drawing.Size(117, 14)
        Me.lblSupPlanaAgua.TabIndex = 11
        Me.lblSupPlanaAgua.Text = "Sup. plana :"
        Me.lblSupPlanaAgua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFamiliaBoyas
        '
        Me.lblFamiliaBoyas.BackColor = System.Drawing.Color.Transparent
        Me.lblFamiliaBoyas.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFamiliaBoyas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblFamiliaBoyas.Location = New System.Drawing.Point(94, 22)
        Me.lblFamiliaBoyas.Name = "lblFamiliaBoyas"
        Me.lblFamiliaBoyas.Size = New System.Drawing.Size(73, 14)
        Me.lblFamiliaBoyas.TabIndex = 219
        Me.lblFamiliaBoyas.Text = "Familia :"
        Me.lblFamiliaBoyas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgvModelosBoya
        '
        Me.dgvModelosBoya.AllowUserToAddRows = False
        Me.dgvModelosBoya.AllowUserToDeleteRows = False
        Me.dgvModelosBoya.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvModelosBoya.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvModelosBoya.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvModelosBoya.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.dgvModelosBoya.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.dgvModelosBoya.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvModelosBoya.ColumnHeadersHeight = 30
        Me.dgvModelosBoya.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvModelosBoya.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colf, Me.colMd, Me.colDf, Me.colHf, Me.colPt, Me.colDa, Me.colPcmx, Me.colPcmn, Me.colPesoContr, Me.colUdContr, Me.colCcad, Me.colDcmx, Me.colDcmn, Me.colPam, Me.colCmr, Me.colCxr, Me.colSvc, Me.colSvp, Me.colSvr, Me.colSve, Me.colSmd, Me.colSac, Me.colSap, Me.colRuta, Me.colCvac, Me.colG, Me.colIbG, Me.colWvac})
        Me.dgvModelosBoya.EnableHeadersVisualStyles = False
        Me.dgvModelosBoya.GridColor = System.Drawing.Color.Silver
        Me.dgvModelosBoya.Location = New System.Drawing.Point(17, 441)
        Me.dgvModelosBoya.MultiSelect = False
        Me.dgvModelosBoya.Name = "dgvModelosBoya"
        Me.dgvModelosBoya.ReadOnly = True
        Me.dgvModelosBoya.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        Me.dgvModelosBoya.RowHeadersVisible = False
        Me.dgvModelosBoya.RowHeadersWidth = 4
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(179, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.dgvModelosBoya.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.dgvModelosBoya.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvModelosBoya.ShowCellErrors = False
        Me.dgvModelosBoya.ShowEditingIcon = False
        Me.dgvModelosBoya.ShowRowErrors = False
        Me.dgvModelosBoya.Size = New System.Drawing.Size(919, 157)
        Me.dgvModelosBoya.TabIndex = 286
        '
        'colf
        '
        Me.colf.HeaderText = "Familia"
        Me.colf.Name = "colf"
        Me.colf.ReadOnly = True
        Me.colf.Width = 78
        '
        'colMd
        '
        Me.colMd.HeaderText = "Modelo"
        Me.colMd.Name = "colMd"
        Me.colMd.ReadOnly = True
        Me.colMd.Width = 81
        '
        'colDf
        '
        Me.colDf.HeaderText = "Df"
        Me.colDf.Name = "colDf"
        Me.colDf.ReadOnly = True
        Me.colDf.Width = 46
        '
        'colHf
        '
        Me.colHf.HeaderText = "Hf"
        Me.colHf.Name = "colHf"
        Me.colHf.ReadOnly = True
        Me.colHf.Width = 45
        '
        'colPt
        '
        Me.colPt.HeaderText = "Pt"
        Me.colPt.Name = "colPt"
        Me.colPt.ReadOnly = True
        Me.colPt.Width = 45
        '
        'colDa
        '
        Me.colDa.HeaderText = "Da"
        Me.colDa.Name = "colDa"
        Me.colDa.ReadOnly = True
        Me.colDa.Width = 51
        '
        'colPcmx
        '
        Me.colPcmx.HeaderText = "Pcmx"
        Me.colPcmx.Name = "colPcmx"
        Me.colPcmx.ReadOnly = True
        Me.colPcmx.Width = 67
        '
        'colPcmn
        '
        Me.colPcmn.HeaderText = "Pcmn"
        Me.colPcmn.Name = "colPcmn"
        Me.colPcmn.ReadOnly = True
        Me.colPcmn.Width = 69
        '
        'colPesoContr
        '
        Me.colPesoContr.HeaderText = "PesoContr"
        Me.colPesoContr.Name = "colPesoContr"
        Me.colPesoContr.ReadOnly = True
        Me.colPesoContr.Width = 99
        '
        'colUdContr
        '
        Me.colUdContr.HeaderText = "UdContr"
        Me.colUdContr.Name = "colUdContr"
        Me.colUdContr.ReadOnly = True
        Me.colUdContr.Width = 86
        '
        'colCcad
        '
        Me.colCcad.HeaderText = "Ccad"
        Me.colCcad.Name = "colCcad"
        Me.colCcad.ReadOnly = True
        Me.colCcad.Width = 69
        '
        'colDcmx
        '
        Me.colDcmx.HeaderText = "Dcmx"
        Me.colDcmx.Name = "colDcmx"
        Me.colDcmx.ReadOnly = True
        Me.colDcmx.Width = 69
        '
        'colDcmn
        '
        Me.colDcmn.HeaderText = "Dcmn"
        Me.colDcmn.Name = "colDcmn"
        Me.colDcmn.ReadOnly = True
        Me.colDcmn.Width = 71
        '
        'colPam
        '
        Me.colPam.HeaderText = "Pam"
        Me.colPam.Name = "colPam"
        Me.colPam.ReadOnly = True
        Me.colPam.Width = 62
        '
        'colCmr
        '
        Me.colCmr.HeaderText = "Cmr"
        Me.colCmr.Name = "colCmr"
        Me.colCmr.ReadOnly = True
        Me.colCmr.Width = 60
        '
        'colCxr
        '
        Me.colCxr.HeaderText = "Cxr"
        Me.colCxr.Name = "colCxr"
        Me.colCxr.ReadOnly = True
        Me.colCxr.Width = 53
        '
        'colSvc
        '
        Me.colSvc.HeaderText = "Svc"
        Me.colSvc.Name = "colSvc"
        Me.colSvc.ReadOnly = True
        Me.colSvc.Width = 54
        '
        'colSvp
        '
        Me.colSvp.HeaderText = "Svp"
        Me.colSvp.Name = "colSvp"
        Me.colSvp.ReadOnly = True
        Me.colSvp.Width = 55
        '
        'colSvr
        '
        Me.colSvr.HeaderText = "Svr"
        Me.colSvr.Name = "colSvr"
        Me.colSvr.ReadOnly = True
        Me.colSvr.Width = 50
        '
        'colSve
        '
        Me.colSve.HeaderText = "Sve"
        Me.colSve.Name = "colSve"
        Me.colSve.ReadOnly = True
        Me.colSve.Width = 54
        '
        'colSmd
        '
        Me.colSmd.HeaderText = "Smd"
        Me.colSmd.Name = "colSmd"
        Me.colSmd.ReadOnly = True
        Me.colSmd.Width = 60
        '
        'colSac
        '
        Me.colSac.HeaderText = "Sac"
        Me.colSac.Name = "colSac"
        Me.colSac.ReadOnly = True
        Me.colSac.Width = 55
        '
        'colSap
        '
        Me.colSap.HeaderText = "Sap"
        Me.colSap.Name = "colSap"
        Me.colSap.ReadOnly = True
        Me.colSap.Width = 56
        '
        'colRuta
        '
        Me.colRuta.HeaderText = "Imagen"
        Me.colRuta.Name = "colRuta"
        Me.colRuta.ReadOnly = True
        Me.colRuta.Width = 82
        '
        'colCvac
        '
        Me.colCvac.HeaderText = "Cvac"
        Me.colCvac.Name = "colCvac"
        Me.colCvac.ReadOnly = True
        Me.colCvac.Width = 68
        '
        'colG
        '
        Me.colG.HeaderText = "G"
        Me.colG.Name = "colG"
        Me.colG.ReadOnly = True
        Me.colG.Width = 43
        '
        'colIbG
        '
        Me.colIbG.HeaderText = "IbG"
        Me.colIbG.Name = "colIbG"
        Me.colIbG.ReadOnly = True
        Me.colIbG.Width = 55
        '
        'colWvac
        '
        Me.colWvac.HeaderText = "Wvac"
        Me.colWvac.Name = "colWvac"
        Me.colWvac.ReadOnly = True
        Me.colWvac.Width = 70
        '
        'gboxSuperficieviento
        '
        Me.gboxSuperficieviento.BackColor = System.Drawing.Color.Transparent
        Me.gboxSuperficieviento.Border = New System.Windows.Forms.Padding(5)
        Me.gboxSuperficieviento.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxSuperficieviento.BorderGap = 5
        Me.gboxSuperficieviento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxSuperficieviento.Controls.Add(Me.Label37)
        Me.gboxSuperficieviento.Controls.Add(Me.lblSupCilindricaViento)
        Me.gboxSuperficieviento.Controls.Add(Me.Label38)
        Me.gboxSuperficieviento.Controls.Add(Me.lblSupReticuladaViento)
        Me.gboxSuperficieviento.Controls.Add(Me.Label39)
        Me.gboxSuperficieviento.Controls.Add(Me.lblSupEsfericaViento)
        Me.gboxSuperficieviento.Controls.Add(Me.Label40)
        Me.gboxSuperficieviento.Controls.Add(Me.lblSupPlanaViento)
        Me.gboxSuperficieviento.Controls.Add(Me.Label41)
        Me.gboxSuperficieviento.Controls.Add(Me.lblSupMarcasDiurnasViento)
        Me.gboxSuperficieviento.Controls.Add(Me.txtSmd)
        Me.gboxSuperficieviento.Controls.Add(Me.chkSmd)
        Me.gboxSuperficieviento.Controls.Add(Me.txtSve)
        Me.gboxSuperficieviento.Controls.Add(Me.txtSvc)
        Me.gboxSuperficieviento.Controls.Add(Me.txtSvr)
        Me.gboxSuperficieviento.Controls.Add(Me.txtSvp)
        Me.gboxSuperficieviento.CornerRadius = 5
        Me.gboxSuperficieviento.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxSuperficieviento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxSuperficieviento.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxSuperficieviento.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxSuperficieviento.Location = New System.Drawing.Point(437, 10)
        Me.gboxSuperficieviento.Name = "gboxSuperficieviento"
        Me.gboxSuperficieviento.Size = New System.Drawing.Size(319, 200)
        Me.gboxSuperficieviento.TabIndex = 216
        CType(Me.gboxSuperficieviento.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        CType(Me.gboxSuperficieviento.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        CType(Me.gboxSuperficieviento.ThemeStyle, Syncfusion.Windows.Forms.Tools.GradientPanelVisualStyle).BorderThickness = 3
        Me.gboxSuperficieviento.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(218, 31)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 14)
        Me.Label37.TabIndex = 265
        Me.Label37.Text = "m2."
        '
        'lblSupCilindricaViento
        '
        Me.lblSupCilindricaViento.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupCilindricaViento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblSupCilindricaViento.Location = New System.Drawing.Point(19, 31)
        Me.lblSupCilindricaViento.Name = "lblSupCilindricaViento"
        Me.lblSupCilindricaViento.Size = New System.Drawing.Size(125, 14)
        Me.lblSupCilindricaViento.TabIndex = 254
        Me.lblSupCilindricaViento.Text = "Sup. cilindrica :"
        Me.lblSupCilindricaViento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(218, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 14)
        Me.Label38.TabIndex = 266
        Me.Label38.Text = "m2."
        '
        'lblSupReticuladaViento
        '
        Me.lblSupReticuladaViento.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupReticuladaViento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblSupReticuladaViento.Location = New System.Drawing.Point(28, 83)
        Me.lblSupReticuladaViento.Name = "lblSupReticuladaViento"
        Me.lblSupReticuladaViento.Size = New System.Drawing.Size(116, 14)
        Me.lblSupReticuladaViento.TabIndex = 258
        Me.lblSupReticuladaViento.Text = "Sup. reticulada :"
        Me.lblSupReticuladaViento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(218, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 14)
        Me.Label39.TabIndex = 267
        Me.Label39.Text = "m2."
        '
        'lblSupEsfericaViento
        '
        Me.lblSupEsfericaViento.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupEsfericaViento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblSupEsfericaViento.Location = New System.Drawing.Point(28, 108)
        Me.lblSupEsfericaViento.Name = "lblSupEsfericaViento"
        Me.lblSupEsfericaViento.Size = New System.Drawing.Size(116, 14)
        Me.lblSupEsfericaViento.TabIndex = 257
        Me.lblSupEsfericaViento.Text = "Sup. esférica :"
        Me.lblSupEsfericaViento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(218, 110)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 14)
        Me.Label40.TabIndex = 268
        Me.Label40.Text = "m2."
        '
        'lblSupPlanaViento
        '
        Me.lblSupPlanaViento.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupPlanaViento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblSupPlanaViento.Location = New System.Drawing.Point(38, 57)
        Me.lblSupPlanaViento.Name = "lblSupPlanaViento"
        Me.lblSupPlanaViento.Size = New System.Drawing.Size(106, 14)
        Me.lblSupPlanaViento.TabIndex = 256
        Me.lblSupPlanaViento.Text = "Sup. plana :"
        Me.lblSupPlanaViento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(218, 136)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 14)
        Me.Label41.TabIndex = 269
        Me.Label41.Text = "m2."
        '
        'lblSupMarcasDiurnasViento
        '
        Me.lblSupMarcasDiurnasViento.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupMarcasDiurnasViento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblSupMarcasDiurnasViento.Location = New System.Drawing.Point(15, 134)
        Me.lblSupMarcasDiurnasViento.Name = "lblSupMarcasDiurnasViento"
        Me.lblSupMarcasDiurnasViento.Size = New System.Drawing.Size(131, 14)
        Me.lblSupMarcasDiurnasViento.TabIndex = 255
        Me.lblSupMarcasDiurnasViento.Text = "Sup. marca diurnas :"
        Me.lblSupMarcasDiurnasViento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSmd
        '
        Me.txtSmd.BackColor = System.Drawing.Color.White
        Me.txtSmd.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtSmd.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtSmd.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtSmd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSmd.CanApplyTheme = False
        Me.txtSmd.CanOverrideStyle = True
        Me.txtSmd.CornerRadius = 3

    End Sub

End Class
