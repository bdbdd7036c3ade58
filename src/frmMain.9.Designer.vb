Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()

        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblL_o_calc)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.rbnMetodoEmpirico_DE)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblT_o_med)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblT_o_min)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblConfT_DE)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblConfH_DE)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblTmax)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblHmax)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblTmed)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblHmed)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblTmin)
        Me.gboxEstadistica_Dinamica.CornerRadius = 5
        Me.gboxEstadistica_Dinamica.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxEstadistica_Dinamica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadistica_Dinamica.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxEstadistica_Dinamica.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadistica_Dinamica.Location = New System.Drawing.Point(248, 394)
        Me.gboxEstadistica_Dinamica.Name = "gboxEstadistica_Dinamica"
        Me.gboxEstadistica_Dinamica.Size = New System.Drawing.Size(420, 190)
        Me.gboxEstadistica_Dinamica.TabIndex = 225
        Me.gboxEstadistica_Dinamica.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadistica_Dinamica.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadistica_Dinamica.ThemeStyle.BorderThickness = 3
        Me.gboxEstadistica_Dinamica.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'cmbConfiabilidadH
        '
        Me.cmbConfiabilidadH.AllowDropDownResize = False
        Me.cmbConfiabilidadH.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbConfiabilidadH.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadH.Location = New System.Drawing.Point(139, 99)
        Me.cmbConfiabilidadH.Name = "cmbConfiabilidadH"
        Me.cmbConfiabilidadH.Size = New System.Drawing.Size(76, 22)
        Me.cmbConfiabilidadH.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbConfiabilidadH.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbConfiabilidadH.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbConfiabilidadH.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbConfiabilidadH.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadH.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbConfiabilidadH.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbConfiabilidadH.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbConfiabilidadH.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbConfiabilidadH.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadH.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbConfiabilidadH.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadH.TabIndex = 288
        '
        'rbnMetodoCorrelativo_DE
        '
        Me.rbnMetodoCorrelativo_DE.AutoSize = True
        Me.rbnMetodoCorrelativo_DE.Checked = True
        Me.rbnMetodoCorrelativo_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoCorrelativo_DE.Location = New System.Drawing.Point(213, 138)
        Me.rbnMetodoCorrelativo_DE.Name = "rbnMetodoCorrelativo_DE"
        Me.rbnMetodoCorrelativo_DE.Size = New System.Drawing.Size(152, 18)
        Me.rbnMetodoCorrelativo_DE.TabIndex = 35
        Me.rbnMetodoCorrelativo_DE.TabStop = True
        Me.rbnMetodoCorrelativo_DE.Text = "MÉTODO CORRELATIVO"
        Me.rbnMetodoCorrelativo_DE.UseVisualStyleBackColor = True
        '
        'cmbConfiabilidadT
        '
        Me.cmbConfiabilidadT.AllowDropDownResize = False
        Me.cmbConfiabilidadT.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbConfiabilidadT.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadT.Location = New System.Drawing.Point(139, 57)
        Me.cmbConfiabilidadT.Name = "cmbConfiabilidadT"
        Me.cmbConfiabilidadT.Size = New System.Drawing.Size(76, 22)
        Me.cmbConfiabilidadT.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbConfiabilidadT.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbConfiabilidadT.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbConfiabilidadT.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbConfiabilidadT.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadT.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbConfiabilidadT.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbConfiabilidadT.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbConfiabilidadT.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbConfiabilidadT.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadT.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbConfiabilidadT.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConfiabilidadT.TabIndex = 287
        '
        'lblH_o_calc
        '
        Me.lblH_o_calc.AutoSize = True
        Me.lblH_o_calc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH_o_calc.Location = New System.Drawing.Point(344, 107)
        Me.lblH_o_calc.Name = "lblH_o_calc"
        Me.lblH_o_calc.Size = New System.Drawing.Size(40, 14)
        Me.lblH_o_calc.TabIndex = 36
        Me.lblH_o_calc.Text = "Hmax"
        '
        'lblT_o_max
        '
        Me.lblT_o_max.AutoSize = True
        Me.lblT_o_max.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT_o_max.Location = New System.Drawing.Point(344, 65)
        Me.lblT_o_max.Name = "lblT_o_max"
        Me.lblT_o_max.Size = New System.Drawing.Size(37, 14)
        Me.lblT_o_max.TabIndex = 37
        Me.lblT_o_max.Text = "Tmax"
        '
        'lblL_o_calc
        '
        Me.lblL_o_calc.AutoSize = True
        Me.lblL_o_calc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL_o_calc.Location = New System.Drawing.Point(286, 107)
        Me.lblL_o_calc.Name = "lblL_o_calc"
        Me.lblL_o_calc.Size = New System.Drawing.Size(37, 14)
        Me.lblL_o_calc.TabIndex = 38
        Me.lblL_o_calc.Text = "Lmax"
        '
        'rbnMetodoEmpirico_DE
        '
        Me.rbnMetodoEmpirico_DE.AutoSize = True
        Me.rbnMetodoEmpirico_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoEmpirico_DE.Location = New System.Drawing.Point(31, 138)
        Me.rbnMetodoEmpirico_DE.Name = "rbnMetodoEmpirico_DE"
        Me.rbnMetodoEmpirico_DE.Size = New System.Drawing.Size(130, 18)
        Me.rbnMetodoEmpirico_DE.TabIndex = 34
        Me.rbnMetodoEmpirico_DE.Text = "MÉTODO EMPÍRICO"
        Me.rbnMetodoEmpirico_DE.UseVisualStyleBackColor = True
        '
        'lblT_o_med
        '
        Me.lblT_o_med.AutoSize = True
        Me.lblT_o_med.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT_o_med.Location = New System.Drawing.Point(285, 64)
        Me.lblT_o_med.Name = "lblT_o_med"
        Me.lblT_o_med.Size = New System.Drawing.Size(37, 14)
        Me.lblT_o_med.TabIndex = 39
        Me.lblT_o_med.Text = "Tmed"
        '
        'lblT_o_min
        '
        Me.lblT_o_min.AutoSize = True
        Me.lblT_o_min.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT_o_min.Location = New System.Drawing.Point(228, 64)
        Me.lblT_o_min.Name = "lblT_o_min"
        Me.lblT_o_min.Size = New System.Drawing.Size(34, 14)
        Me.lblT_o_min.TabIndex = 40
        Me.lblT_o_min.Text = "Tmin"
        '
        'lblConfT_DE
        '
        Me.lblConfT_DE.AutoSize = True
        Me.lblConfT_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfT_DE.Location = New System.Drawing.Point(30, 61)
        Me.lblConfT_DE.Name = "lblConfT_DE"
        Me.lblConfT_DE.Size = New System.Drawing.Size(103, 14)
        Me.lblConfT_DE.TabIndex = 27
        Me.lblConfT_DE.Text = "CONFIABILIDAD T"
        '
        'lblConfH_DE
        '
        Me.lblConfH_DE.AutoSize = True
        Me.lblConfH_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfH_DE.Location = New System.Drawing.Point(30, 104)
        Me.lblConfH_DE.Name = "lblConfH_DE"
        Me.lblConfH_DE.Size = New System.Drawing.Size(105, 14)
        Me.lblConfH_DE.TabIndex = 28
        Me.lblConfH_DE.Text = "CONFIABILIDAD H"
        '
        'lblTmax
        '
        Me.lblTmax.AutoSize = True
        Me.lblTmax.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTmax.Location = New System.Drawing.Point(344, 43)
        Me.lblTmax.Name = "lblTmax"
        Me.lblTmax.Size = New System.Drawing.Size(37, 14)
        Me.lblTmax.TabIndex = 29
        Me.lblTmax.Text = "Tmax"
        '
        'lblHmax
        '
        Me.lblHmax.AutoSize = True
        Me.lblHmax.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHmax.Location = New System.Drawing.Point(344, 86)
        Me.lblHmax.Name = "lblHmax"
        Me.lblHmax.Size = New System.Drawing.Size(43, 14)
        Me.lblHmax.TabIndex = 30
        Me.lblHmax.Text = "H max"
        '
        'lblTmed
        '
        Me.lblTmed.AutoSize = True
        Me.lblTmed.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTmed.Location = New System.Drawing.Point(285, 43)
        Me.lblTmed.Name = "lblTmed"
        Me.lblTmed.Size = New System.Drawing.Size(37, 14)
        Me.lblTmed.TabIndex = 31
        Me.lblTmed.Text = "Tmed"
        '
        'lblHmed
        '
        Me.lblHmed.AutoSize = True
        Me.lblHmed.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHmed.Location = New System.Drawing.Point(285, 87)
        Me.lblHmed.Name = "lblHmed"
        Me.lblHmed.Size = New System.Drawing.Size(40, 14)
        Me.lblHmed.TabIndex = 32
        Me.lblHmed.Text = "L max"
        '
        'lblTmin
        '
        Me.lblTmin.AutoSize = True
        Me.lblTmin.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTmin.Location = New System.Drawing.Point(228, 43)
        Me.lblTmin.Name = "lblTmin"
        Me.lblTmin.Size = New System.Drawing.Size(34, 14)
        Me.lblTmin.TabIndex = 33
        Me.lblTmin.Text = "Tmin"
        '
        'tabConfiguracion
        '
        Me.tabConfiguracion.Controls.Add(Me.btnConfigXdefecto)
        Me.tabConfiguracion.Controls.Add(Me.txtDesviacionTipica)
        Me.tabConfiguracion.Controls.Add(Me.txtFF)
        Me.tabConfiguracion.Controls.Add(Me.lblDesviacionTipica)
        Me.tabConfiguracion.Controls.Add(Me.Label46)
        Me.tabConfiguracion.Controls.Add(Me.Label47)
        Me.tabConfiguracion.Controls.Add(Me.gboxConstantes)
        Me.tabConfiguracion.Controls.Add(Me.gboxCoeficientesCalculo)
        Me.tabConfiguracion.Controls.Add(Me.gboxCoeficientesOpticos)
        Me.tabConfiguracion.Controls.Add(Me.gboxCoeficientesAire)
        Me.tabConfiguracion.Controls.Add(Me.gboxCoeficientesSeg1)
        Me.tabConfiguracion.Controls.Add(Me.gboxCoeficientesAgua)
        Me.tabConfiguracion.Controls.Add(Me.gboxParametrosGenerales)
        Me.tabConfiguracion.Controls.Add(Me.gpnlConfiguracion)
        Me.tabConfiguracion.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabConfiguracion.Image = Nothing
        Me.tabConfiguracion.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabConfiguracion.Location = New System.Drawing.Point(0, 28)
        Me.tabConfiguracion.Name = "tabConfiguracion"
        Me.tabConfiguracion.ShowCloseButton = True
        Me.tabConfiguracion.Size = New System.Drawing.Size(953, 610)
        Me.tabConfiguracion.TabIndex = 7
        Me.tabConfiguracion.Text = "CONFIGURACIÓN"
        Me.tabConfiguracion.ThemesEnabled = False
        '
        'btnConfigXdefecto
        '
        Me.btnConfigXdefecto.AccessibleName = "Button"
        Me.btnConfigXdefecto.BackColor = System.Drawing.Color.White
        Me.btnConfigXdefecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfigXdefecto.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnConfigXdefecto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfigXdefecto.Location = New System.Drawing.Point(660, 436)
        Me.btnConfigXdefecto.Name = "btnConfigXdefecto"
        Me.btnConfigXdefecto.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnConfigXdefecto.Size = New System.Drawing.Size(108, 27)
        Me.btnConfigXdefecto.Style.BackColor = System.Drawing.Color.White
        Me.btnConfigXdefecto.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnConfigXdefecto.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfigXdefecto.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfigXdefecto.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConfigXdefecto.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnConfigXdefecto.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnConfigXdefecto.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnConfigXdefecto.TabIndex = 287
        Me.btnConfigXdefecto.Text = "Restaurar"
        Me.btnConfigXdefecto.UseVisualStyleBackColor = False
        '
        'txtDesviacionTipica
        '
        Me.txtDesviacionTipica.BackColor = System.Drawing.Color.White
        Me.txtDesviacionTipica.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDesviacionTipica.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDesviacionTipica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDesviacionTipica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDesviacionTipica.CanApplyTheme = False
        Me.txtDesviacionTipica.CanOverrideStyle = True
        Me.txtDesviacionTipica.CornerRadius = 3
        Me.txtDesviacionTipica.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDesviacionTipica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesviacionTipica.Location = New System.Drawing.Point(511, 497)
        Me.txtDesviacionTipica.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDesviacionTipica.MaxLength = 15
        Me.txtDesviacionTipica.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDesviacionTipica.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDesviacionTipica.Name = "txtDesviacionTipica"
        Me.txtDesviacionTipica.Size = New System.Drawing.Size(43, 22)
        Me.txtDesviacionTipica.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDesviacionTipica.TabIndex = 252
        Me.txtDesviacionTipica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDesviacionTipica.ThemeName = "Metro"
        Me.txtDesviacionTipica.ThemesEnabled = False
        Me.txtDesviacionTipica.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDesviacionTipica.ThemeStyle.CornerRadius = 3
        Me.txtDesviacionTipica.UseBorderColorOnFocus = True
        '
        'txtFF
        '
        Me.txtFF.BackColor = System.Drawing.Color.White
        Me.txtFF.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtFF.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtFF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFF.CanApplyTheme = False
        Me.txtFF.CanOverrideStyle = True
        Me.txtFF.CornerRadius = 3
        Me.txtFF.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFF.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFF.Location = New System.Drawing.Point(511, 525)
        Me.txtFF.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFF.MaxLength = 15
        Me.txtFF.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFF.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtFF.Name = "txtFF"
        Me.txtFF.Size = New System.Drawing.Size(43, 22)
        Me.txtFF.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtFF.TabIndex = 251
        Me.txtFF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFF.ThemeName = "Metro"
        Me.txtFF.ThemesEnabled = False
        Me.txtFF.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtFF.ThemeStyle.CornerRadius = 3
        Me.txtFF.UseBorderColorOnFocus = True
        '
        'lblDesviacionTipica
        '
        Me.lblDesviacionTipica.BackColor = System.Drawing.Color.Transparent
        Me.lblDesviacionTipica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesviacionTipica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblDesviacionTipica.Location = New System.Drawing.Point(318, 500)
        Me.lblDesviacionTipica.Name = "lblDesviacionTipica"
        Me.lblDesviacionTipica.Size = New System.Drawing.Size(188, 14)
        Me.lblDesviacionTipica.TabIndex = 236
        Me.lblDesviacionTipica.Text = "Desviación Típica :"
        Me.lblDesviacionTipica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(561, 530)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 14)
        Me.Label46.TabIndex = 235
        Me.Label46.Text = "grados."
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(273, 529)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(233, 14)
        Me.Label47.TabIndex = 234
        Me.Label47.Text = "Ángulo de fricción sobre el fondo :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxConstantes
        '
        Me.gboxConstantes.BackColor = System.Drawing.Color.Transparent
        Me.gboxConstantes.Border = New System.Windows.Forms.Padding(12)
        Me.gboxConstantes.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxConstantes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxConstantes.Controls.Add(Me.txtMargenResonancia)
        Me.gboxConstantes.Controls.Add(Me.lblMargenResonancia)
        Me.gboxConstantes.CornerRadius = 5
        Me.gboxConstantes.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxConstantes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxConstantes.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxConstantes.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxConstantes.Location = New System.Drawing.Point(647, 11)
        Me.gboxConstantes.Name = "gboxConstantes"
        Me.gboxConstantes.Size = New System.Drawing.Size(259, 162)
        Me.gboxConstantes.TabIndex = 233
        Me.gboxConstantes.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxConstantes.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxConstantes.ThemeStyle.BorderThickness = 3
        Me.gboxConstantes.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'txtMargenResonancia
        '
        Me.txtMargenResonancia.BackColor = System.Drawing.Color.White
        Me.txtMargenResonancia.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtMargenResonancia.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtMargenResonancia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtMargenResonancia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMargenResonancia.CanApplyTheme = False
        Me.txtMargenResonancia.CanOverrideStyle = True
        Me.txtMargenResonancia.CornerRadius = 3
        Me.txtMargenResonancia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtMargenResonancia.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMargenResonancia.Location = New System.Drawing.Point(186, 38)
        Me.txtMargenResonancia.Margin = New System.Windows.Forms.Padding(5)
        Me.txtMargenResonancia.MaxLength = 15
        Me.txtMargenResonancia.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtMargenResonancia.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtMargenResonancia.Name = "txtMargenResonancia"
        Me.txtMargenResonancia.Size = New System.Drawing.Size(43, 22)
        Me.txtMargenResonancia.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtMargenResonancia.TabIndex = 249
        Me.txtMargenResonancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMargenResonancia.ThemeName = "Metro"
        Me.txtMargenResonancia.ThemesEnabled = False
        Me.txtMargenResonancia.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtMargenResonancia.ThemeStyle.CornerRadius = 3
        Me.txtMargenResonancia.UseBorderColorOnFocus = True
        '
        'lblMargenResonancia
        '
        Me.lblMargenResonancia.BackColor = System.Drawing.Color.Transparent
        Me.lblMargenResonancia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMargenResonancia.Location = New System.Drawing.Point(27, 40)
        Me.lblMargenResonancia.Name = "lblMargenResonancia"
        Me.lblMargenResonancia.Size = New System.Drawing.Size(156, 16)
        Me.lblMargenResonancia.TabIndex = 14
        Me.lblMargenResonancia.Text = "Margen de resonancia:"
        Me.lblMargenResonancia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxCoeficientesCalculo
        '
        Me.gboxCoeficientesCalculo.BackColor = System.Drawing.Color.Transparent
        Me.gboxCoeficientesCalculo.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCoeficientesCalculo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesCalculo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCoeficientesCalculo.Controls.Add(Me.nudCrc)
        Me.gboxCoeficientesCalculo.Controls.Add(Me.txtCrf)
        Me.gboxCoeficientesCalculo.Controls.Add(Me.lblCoefRoturaCadena)
        Me.gboxCoeficientesCalculo.Controls.Add(Me.lblCoefReservaFlotabilidad)
        Me.gboxCoeficientesCalculo.CornerRadius = 5
        Me.gboxCoeficientesCalculo.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCoeficientesCalculo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesCalculo.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCoeficientesCalculo.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesCalculo.Location = New System.Drawing.Point(345, 354)
        Me.gboxCoeficientesCalculo.Name = "gboxCoeficientesCalculo"
        Me.gboxCoeficientesCalculo.Size = New System.Drawing.Size(290, 135)
        Me.gboxCoeficientesCalculo.TabIndex = 232
        Me.gboxCoeficientesCalculo.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesCalculo.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesCalculo.ThemeStyle.BorderThickness = 3
        Me.gboxCoeficientesCalculo.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'nudCrc
        '
        Me.nudCrc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCrc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.nudCrc.Location = New System.Drawing.Point(206, 36)
        Me.nudCrc.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nudCrc.Name = "nudCrc"
        Me.nudCrc.Size = New System.Drawing.Size(43, 22)
        Me.nudCrc.TabIndex = 278
        Me.nudCrc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCrf
        '
        Me.txtCrf.BackColor = System.Drawing.Color.White
        Me.txtCrf.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCrf.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCrf.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCrf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCrf.CanApplyTheme = False
        Me.txtCrf.CanOverrideStyle = True
        Me.txtCrf.CornerRadius = 3
        Me.txtCrf.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCrf.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrf.Location = New System.Drawing.Point(206, 63)
        Me.txtCrf.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCrf.MaxLength = 15
        Me.txtCrf.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCrf.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCrf.Name = "txtCrf"
        Me.txtCrf.Size = New System.Drawing.Size(43, 22)
        Me.txtCrf.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCrf.TabIndex = 251
        Me.txtCrf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCrf.ThemeName = "Metro"
        Me.txtCrf.ThemesEnabled = False
        Me.txtCrf.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCrf.ThemeStyle.CornerRadius = 3
        Me.txtCrf.UseBorderColorOnFocus = True
        '
        'lblCoefRoturaCadena
        '
        Me.lblCoefRoturaCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefRoturaCadena.Location = New System.Drawing.Point(24, 39)
        Me.lblCoefRoturaCadena.Name = "lblCoefRoturaCadena"
        Me.lblCoefRoturaCadena.Size = New System.Drawing.Size(176, 14)
        Me.lblCoefRoturaCadena.TabIndex = 4
        Me.lblCoefRoturaCadena.Text = "Coef. rotura cadena :"
        Me.lblCoefRoturaCadena.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCoefReservaFlotabilidad
        '
        Me.lblCoefReservaFlotabilidad.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefReservaFlotabilidad.Location = New System.Drawing.Point(44, 66)
        Me.lblCoefReservaFlotabilidad.Name = "lblCoefReservaFlotabilidad"
        Me.lblCoefReservaFlotabilidad.Size = New System.Drawing.Size(156, 42)
        Me.lblCoefReservaFlotabilidad.TabIndex = 5
        Me.lblCoefReservaFlotabilidad.Text = "Coef. reserva flotabilidad :"
        Me.lblCoefReservaFlotabilidad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gboxCoeficientesOpticos
        '
        Me.gboxCoeficientesOpticos.BackColor = System.Drawing.Color.Transparent
        Me.gboxCoeficientesOpticos.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCoeficientesOpticos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesOpticos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCoeficientesOpticos.Controls.Add(Me.nudVisibilidadDiseno)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.txtFactorServicio)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.txtFactorIluminanciaFondo)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.txtUmbralLuminancia)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.lblVisibilidadDiseno)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.lblUmbralLuminancia)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.lblFactorServicio)
        Me.gboxCoeficientesOpticos.Controls.Add(Me.lblFactorIluminanciaFondo)
        Me.gboxCoeficientesOpticos.CornerRadius = 5
        Me.gboxCoeficientesOpticos.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCoeficientesOpticos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesOpticos.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCoeficientesOpticos.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesOpticos.Location = New System.Drawing.Point(345, 179)
        Me.gboxCoeficientesOpticos.Name = "gboxCoeficientesOpticos"
        Me.gboxCoeficientesOpticos.Size = New System.Drawing.Size(290, 173)
        Me.gboxCoeficientesOpticos.TabIndex = 231
        Me.gboxCoeficientesOpticos.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesOpticos.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesOpticos.ThemeStyle.BorderThickness = 3
        Me.gboxCoeficientesOpticos.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'nudVisibilidadDiseno
        '
        Me.nudVisibilidadDiseno.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudVisibilidadDiseno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.nudVisibilidadDiseno.Location = New System.Drawing.Point(162, 43)
        Me.nudVisibilidadDiseno.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nudVisibilidadDiseno.Name = "nudVisibilidadDiseno"
        Me.nudVisibilidadDiseno.Size = New System.Drawing.Size(44, 22)
        Me.nudVisibilidadDiseno.TabIndex = 278
        Me.nudVisibilidadDiseno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFactorServicio
        '
        Me.txtFactorServicio.BackColor = System.Drawing.Color.White
        Me.txtFactorServicio.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtFactorServicio.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtFactorServicio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFactorServicio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFactorServicio.CanApplyTheme = False
        Me.txtFactorServicio.CanOverrideStyle = True
        Me.txtFactorServicio.CornerRadius = 3
        Me.txtFactorServicio.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFactorServicio.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactorServicio.Location = New System.Drawing.Point(161, 69)
        Me.txtFactorServicio.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFactorServicio.MaxLength = 15
        Me.txtFactorServicio.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFactorServicio.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtFactorServicio.Name = "txtFactorServicio"
        Me.txtFactorServicio.Size = New System.Drawing.Size(43, 22)
        Me.txtFactorServicio.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtFactorServicio.TabIndex = 253
        Me.txtFactorServicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorServicio.ThemeName = "Metro"
        Me.txtFactorServicio.ThemesEnabled = False
        Me.txtFactorServicio.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtFactorServicio.ThemeStyle.CornerRadius = 3
        Me.txtFactorServicio.UseBorderColorOnFocus = True
        '
        'txtFactorIluminanciaFondo
        '
        Me.txtFactorIluminanciaFondo.BackColor = System.Drawing.Color.White
        Me.txtFactorIluminanciaFondo.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtFactorIluminanciaFondo.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtFactorIluminanciaFondo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFactorIluminanciaFondo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFactorIluminanciaFondo.CanApplyTheme = False
        Me.txtFactorIluminanciaFondo.CanOverrideStyle = True
        Me.txtFactorIluminanciaFondo.CornerRadius = 3
        Me.txtFactorIluminanciaFondo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFactorIluminanciaFondo.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactorIluminanciaFondo.Location = New System.Drawing.Point(206, 127)
        Me.txtFactorIluminanciaFondo.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFactorIluminanciaFondo.MaxLength = 15
        Me.txtFactorIluminanciaFondo.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFactorIluminanciaFondo.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtFactorIluminanciaFondo.Name = "txtFactorIluminanciaFondo"
        Me.txtFactorIluminanciaFondo.Size = New System.Drawing.Size(43, 22)
        Me.txtFactorIluminanciaFondo.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtFactorIluminanciaFondo.TabIndex = 252
        Me.txtFactorIluminanciaFondo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorIluminanciaFondo.ThemeName = "Metro"
        Me.txtFactorIluminanciaFondo.ThemesEnabled = False
        Me.txtFactorIluminanciaFondo.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtFactorIluminanciaFondo.ThemeStyle.CornerRadius = 3
        Me.txtFactorIluminanciaFondo.UseBorderColorOnFocus = True
        '
        'txtUmbralLuminancia
        '
        Me.txtUmbralLuminancia.BackColor = System.Drawing.Color.White
        Me.txtUmbralLuminancia.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtUmbralLuminancia.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtUmbralLuminancia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtUmbralLuminancia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUmbralLuminancia.CanApplyTheme = False
        Me.txtUmbralLuminancia.CanOverrideStyle = True
        Me.txtUmbralLuminancia.CornerRadius = 3
        Me.txtUmbralLuminancia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtUmbralLuminancia.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUmbralLuminancia.Location = New System.Drawing.Point(161, 97)
        Me.txtUmbralLuminancia.Margin = New System.Windows.Forms.Padding(5)
        Me.txtUmbralLuminancia.MaxLength = 15
        Me.txtUmbralLuminancia.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtUmbralLuminancia.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtUmbralLuminancia.Name = "txtUmbralLuminancia"
        Me.txtUmbralLuminancia.Size = New System.Drawing.Size(90, 22)
        Me.txtUmbralLuminancia.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtUmbralLuminancia.TabIndex = 251
        Me.txtUmbralLuminancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUmbralLuminancia.ThemeName = "Metro"
        Me.txtUmbralLuminancia.ThemesEnabled = False
        Me.txtUmbralLuminancia.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtUmbralLuminancia.ThemeStyle.CornerRadius = 3
        Me.txtUmbralLuminancia.UseBorderColorOnFocus = True
        '
        'lblVisibilidadDiseno
        '
        Me.lblVisibilidadDiseno.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisibilidadDiseno.Location = New System.Drawing.Point(21, 47)
        Me.lblVisibilidadDiseno.Name = "lblVisibilidadDiseno"
        Me.lblVisibilidadDiseno.Size = New System.Drawing.Size(133, 14)
        Me.lblVisibilidadDiseno.TabIndex = 4
        Me.lblVisibilidadDiseno.Text = "Visibilidad de diseño :"
        Me.lblVisibilidadDiseno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUmbralLuminancia
        '
        Me.lblUmbralLuminancia.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUmbralLuminancia.Location = New System.Drawing.Point(21, 103)
        Me.lblUmbralLuminancia.Name = "lblUmbralLuminancia"
        Me.lblUmbralLuminancia.Size = New System.Drawing.Size(133, 14)
        Me.lblUmbralLuminancia.TabIndex = 5
        Me.lblUmbralLuminancia.Text = "Umbral luminancia :"
        Me.lblUmbralLuminancia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFactorServicio
        '
        Me.lblFactorServicio.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactorServicio.Location = New System.Drawing.Point(21, 75)
        Me.lblFactorServicio.Name = "lblFactorServicio"
        Me.lblFactorServicio.Size = New System.Drawing.Size(133, 14)
        Me.lblFactorServicio.TabIndex = 6
        Me.lblFactorServicio.Text = "Factor de servicio :"
        Me.lblFactorServicio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFactorIluminanciaFondo
        '
        Me.lblFactorIluminanciaFondo.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactorIluminanciaFondo.Location = New System.Drawing.Point(18, 132)
        Me.lblFactorIluminanciaFondo.Name = "lblFactorIluminanciaFondo"
        Me.lblFactorIluminanciaFondo.Size = New System.Drawing.Size(182, 14)
        Me.lblFactorIluminanciaFondo.TabIndex = 7
        Me.lblFactorIluminanciaFondo.Text = "Factor de iluminancia de fondo :"
        Me.lblFactorIluminanciaFondo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxCoeficientesAire
        '
        Me.gboxCoeficientesAire.BackColor = System.Drawing.Color.Transparent
        Me.gboxCoeficientesAire.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCoeficientesAire.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAire.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCoeficientesAire.Controls.Add(Me.txtCve)
        Me.gboxCoeficientesAire.Controls.Add(Me.txtCvr)
        Me.gboxCoeficientesAire.Controls.Add(Me.txtCvp)
        Me.gboxCoeficientesAire.Controls.Add(Me.txtCvc)
        Me.gboxCoeficientesAire.Controls.Add(Me.lblCoefSupCilindricaAire)
        Me.gboxCoeficientesAire.Controls.Add(Me.lblCoefSupPlanaAire)
        Me.gboxCoeficientesAire.Controls.Add(Me.lblCoefSupReticuladaAire)
        Me.gboxCoeficientesAire.Controls.Add(Me.lblCoefSupEsfericaAire)
        Me.gboxCoeficientesAire.CornerRadius = 5
        Me.gboxCoeficientesAire.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCoeficientesAire.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAire.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCoeficientesAire.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAire.Location = New System.Drawing.Point(345, 11)
        Me.gboxCoeficientesAire.Name = "gboxCoeficientesAire"
        Me.gboxCoeficientesAire.Size = New System.Drawing.Size(290, 162)
        Me.gboxCoeficientesAire.TabIndex = 230
        Me.gboxCoeficientesAire.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAire.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAire.ThemeStyle.BorderThickness = 3
        Me.gboxCoeficientesAire.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'txtCve
        '
        Me.txtCve.BackColor = System.Drawing.Color.White
        Me.txtCve.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCve.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCve.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCve.CanApplyTheme = False
        Me.txtCve.CanOverrideStyle = True
        Me.txtCve.CornerRadius = 3
        Me.txtCve.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCve.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCve.Location = New System.Drawing.Point(166, 118)
        Me.txtCve.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCve.MaxLength = 15
        Me.txtCve.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCve.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCve.Name = "txtCve"
        Me.txtCve.Size = New System.Drawing.Size(43, 22)
        Me.txtCve.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCve.TabIndex = 251
        Me.txtCve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCve.ThemeName = "Metro"
        Me.txtCve.ThemesEnabled = False
        Me.txtCve.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCve.ThemeStyle.CornerRadius = 3
        Me.txtCve.UseBorderColorOnFocus = True
        '
        'txtCvr
        '
        Me.txtCvr.BackColor = System.Drawing.Color.White
        Me.txtCvr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCvr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCvr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCvr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCvr.CanApplyTheme = False
        Me.txtCvr.CanOverrideStyle = True
        Me.txtCvr.CornerRadius = 3
        Me.txtCvr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCvr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCvr.Location = New System.Drawing.Point(166, 91)
        Me.txtCvr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCvr.MaxLength = 15
        Me.txtCvr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCvr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCvr.Name = "txtCvr"
        Me.txtCvr.Size = New System.Drawing.Size(43, 22)
        Me.txtCvr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCvr.TabIndex = 250
        Me.txtCvr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCvr.ThemeName = "Metro"
        Me.txtCvr.ThemesEnabled = False
        Me.txtCvr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCvr.ThemeStyle.CornerRadius = 3
        Me.txtCvr.UseBorderColorOnFocus = True
        '
        'txtCvp
        '
        Me.txtCvp.BackColor = System.Drawing.Color.White
        Me.txtCvp.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCvp.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCvp.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCvp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCvp.CanApplyTheme = False
        Me.txtCvp.CanOverrideStyle = True
        Me.txtCvp.CornerRadius = 3
        Me.txtCvp.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCvp.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCvp.Location = New System.Drawing.Point(166, 63)
        Me.txtCvp.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCvp.MaxLength = 15
        Me.txtCvp.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCvp.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCvp.Name = "txtCvp"
        Me.txtCvp.Size = New System.Drawing.Size(43, 22)
        Me.txtCvp.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCvp.TabIndex = 249
        Me.txtCvp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCvp.ThemeName = "Metro"
        Me.txtCvp.ThemesEnabled = False
        Me.txtCvp.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCvp.ThemeStyle.CornerRadius = 3
        Me.txtCvp.UseBorderColorOnFocus = True
        '
        'txtCvc
        '
        Me.txtCvc.BackColor = System.Drawing.Color.White
        Me.txtCvc.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCvc.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCvc.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCvc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCvc.CanApplyTheme = False
        Me.txtCvc.CanOverrideStyle = True
        Me.txtCvc.CornerRadius = 3
        Me.txtCvc.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub


End Class
