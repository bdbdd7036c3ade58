Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.txtAvisosDinamica.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtAvisosDinamica.ThemeStyle.CornerRadius = 3
        Me.txtAvisosDinamica.UseBorderColorOnFocus = True
        Me.gboxResultadosDinamica.BackColor = System.Drawing.Color.Transparent
        Me.gboxResultadosDinamica.Border = New System.Windows.Forms.Padding(12)
        Me.gboxResultadosDinamica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultadosDinamica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxResultadosDinamica.Controls.Add(Me.lblAnguloEscoraDinamica)
        Me.gboxResultadosDinamica.CornerRadius = 5
        Me.gboxResultadosDinamica.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxResultadosDinamica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultadosDinamica.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxResultadosDinamica.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultadosDinamica.Location = New System.Drawing.Point(11, 137)
        Me.gboxResultadosDinamica.Name = "gboxResultadosDinamica"
        Me.gboxResultadosDinamica.Size = New System.Drawing.Size(233, 74)
        Me.gboxResultadosDinamica.TabIndex = 220
        Me.gboxResultadosDinamica.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultadosDinamica.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultadosDinamica.ThemeStyle.BorderThickness = 3
        Me.gboxResultadosDinamica.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblAnguloEscoraDinamica
        '
        Me.lblAnguloEscoraDinamica.AutoSize = True
        Me.lblAnguloEscoraDinamica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnguloEscoraDinamica.Location = New System.Drawing.Point(28, 35)
        Me.lblAnguloEscoraDinamica.Name = "lblAnguloEscoraDinamica"
        Me.lblAnguloEscoraDinamica.Size = New System.Drawing.Size(107, 14)
        Me.lblAnguloEscoraDinamica.TabIndex = 4
        Me.lblAnguloEscoraDinamica.Text = "Ángulo de escora :"
        '
        'gboxEstadisticaDinamica
        '
        Me.gboxEstadisticaDinamica.BackColor = System.Drawing.Color.Transparent
        Me.gboxEstadisticaDinamica.Border = New System.Windows.Forms.Padding(12)
        Me.gboxEstadisticaDinamica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadisticaDinamica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxEstadisticaDinamica.Controls.Add(Me.rbnMetodoEmpirico_D)
        Me.gboxEstadisticaDinamica.Controls.Add(Me.rbnMetodoCorrelativo_D)
        Me.gboxEstadisticaDinamica.CornerRadius = 5
        Me.gboxEstadisticaDinamica.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxEstadisticaDinamica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadisticaDinamica.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxEstadisticaDinamica.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadisticaDinamica.Location = New System.Drawing.Point(11, 301)
        Me.gboxEstadisticaDinamica.Name = "gboxEstadisticaDinamica"
        Me.gboxEstadisticaDinamica.Size = New System.Drawing.Size(233, 94)
        Me.gboxEstadisticaDinamica.TabIndex = 222
        Me.gboxEstadisticaDinamica.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadisticaDinamica.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadisticaDinamica.ThemeStyle.BorderThickness = 3
        Me.gboxEstadisticaDinamica.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'rbnMetodoEmpirico_D
        '
        Me.rbnMetodoEmpirico_D.AutoSize = True
        Me.rbnMetodoEmpirico_D.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoEmpirico_D.Location = New System.Drawing.Point(24, 31)
        Me.rbnMetodoEmpirico_D.Name = "rbnMetodoEmpirico_D"
        Me.rbnMetodoEmpirico_D.Size = New System.Drawing.Size(130, 18)
        Me.rbnMetodoEmpirico_D.TabIndex = 1
        Me.rbnMetodoEmpirico_D.Text = "MÉTODO EMPÍRICO"
        Me.rbnMetodoEmpirico_D.UseVisualStyleBackColor = True
        '
        'rbnMetodoCorrelativo_D
        '
        Me.rbnMetodoCorrelativo_D.AutoSize = True
        Me.rbnMetodoCorrelativo_D.Checked = True
        Me.rbnMetodoCorrelativo_D.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoCorrelativo_D.Location = New System.Drawing.Point(24, 53)
        Me.rbnMetodoCorrelativo_D.Name = "rbnMetodoCorrelativo_D"
        Me.rbnMetodoCorrelativo_D.Size = New System.Drawing.Size(152, 18)
        Me.rbnMetodoCorrelativo_D.TabIndex = 2
        Me.rbnMetodoCorrelativo_D.TabStop = True
        Me.rbnMetodoCorrelativo_D.Text = "MÉTODO CORRELATIVO"
        Me.rbnMetodoCorrelativo_D.UseVisualStyleBackColor = True
        '
        'gboxCentroRotacion_D
        '
        Me.gboxCentroRotacion_D.BackColor = System.Drawing.Color.Transparent
        Me.gboxCentroRotacion_D.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCentroRotacion_D.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCentroRotacion_D.Controls.Add(Me.rbnMetodoG_D)
        Me.gboxCentroRotacion_D.Controls.Add(Me.rbnMetodoAestimado_D)
        Me.gboxCentroRotacion_D.CornerRadius = 5
        Me.gboxCentroRotacion_D.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCentroRotacion_D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_D.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCentroRotacion_D.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_D.Location = New System.Drawing.Point(11, 206)
        Me.gboxCentroRotacion_D.Name = "gboxCentroRotacion_D"
        Me.gboxCentroRotacion_D.Size = New System.Drawing.Size(233, 99)
        Me.gboxCentroRotacion_D.TabIndex = 221
        Me.gboxCentroRotacion_D.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_D.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_D.ThemeStyle.BorderThickness = 3
        Me.gboxCentroRotacion_D.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'rbnMetodoG_D
        '
        Me.rbnMetodoG_D.AutoSize = True
        Me.rbnMetodoG_D.Checked = True
        Me.rbnMetodoG_D.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoG_D.Location = New System.Drawing.Point(24, 58)
        Me.rbnMetodoG_D.Name = "rbnMetodoG_D"
        Me.rbnMetodoG_D.Size = New System.Drawing.Size(33, 18)
        Me.rbnMetodoG_D.TabIndex = 1
        Me.rbnMetodoG_D.TabStop = True
        Me.rbnMetodoG_D.Text = "G"
        Me.rbnMetodoG_D.UseVisualStyleBackColor = True
        '
        'rbnMetodoAestimado_D
        '
        Me.rbnMetodoAestimado_D.AutoSize = True
        Me.rbnMetodoAestimado_D.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoAestimado_D.Location = New System.Drawing.Point(24, 34)
        Me.rbnMetodoAestimado_D.Name = "rbnMetodoAestimado_D"
        Me.rbnMetodoAestimado_D.Size = New System.Drawing.Size(94, 18)
        Me.rbnMetodoAestimado_D.TabIndex = 2
        Me.rbnMetodoAestimado_D.Text = "A ESTIMADO"
        Me.rbnMetodoAestimado_D.UseVisualStyleBackColor = True
        '
        'tabDinamicaExtendida
        '
        Me.tabDinamicaExtendida.Controls.Add(Me.pnlDinamicaExtendida)
        Me.tabDinamicaExtendida.Image = Nothing
        Me.tabDinamicaExtendida.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabDinamicaExtendida.Location = New System.Drawing.Point(0, 28)
        Me.tabDinamicaExtendida.Name = "tabDinamicaExtendida"
        Me.tabDinamicaExtendida.ShowCloseButton = True
        Me.tabDinamicaExtendida.Size = New System.Drawing.Size(953, 610)
        Me.tabDinamicaExtendida.TabIndex = 6
        Me.tabDinamicaExtendida.Text = "DINÁMICA EXTENDIDA"
        Me.tabDinamicaExtendida.ThemesEnabled = False
        '
        'pnlDinamicaExtendida
        '
        Me.pnlDinamicaExtendida.Controls.Add(Me.gboxResultados_DE)
        Me.pnlDinamicaExtendida.Controls.Add(Me.gboxBaliza_DE)
        Me.pnlDinamicaExtendida.Controls.Add(Me.gboxCentroRotacion_DE)
        Me.pnlDinamicaExtendida.Controls.Add(Me.gpnlDinExt)
        Me.pnlDinamicaExtendida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDinamicaExtendida.Location = New System.Drawing.Point(0, 0)
        Me.pnlDinamicaExtendida.Name = "pnlDinamicaExtendida"
        Me.pnlDinamicaExtendida.Size = New System.Drawing.Size(953, 610)
        Me.pnlDinamicaExtendida.TabIndex = 288
        '
        'gboxResultados_DE
        '
        Me.gboxResultados_DE.BackColor = System.Drawing.Color.Transparent
        Me.gboxResultados_DE.Border = New System.Windows.Forms.Padding(12)
        Me.gboxResultados_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultados_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxResultados_DE.Controls.Add(Me.lblAngEscMedio_DE)
        Me.gboxResultados_DE.CornerRadius = 5
        Me.gboxResultados_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxResultados_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultados_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxResultados_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultados_DE.Location = New System.Drawing.Point(11, 137)
        Me.gboxResultados_DE.Name = "gboxResultados_DE"
        Me.gboxResultados_DE.Size = New System.Drawing.Size(233, 74)
        Me.gboxResultados_DE.TabIndex = 221
        Me.gboxResultados_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultados_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxResultados_DE.ThemeStyle.BorderThickness = 3
        Me.gboxResultados_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblAngEscMedio_DE
        '
        Me.lblAngEscMedio_DE.AutoSize = True
        Me.lblAngEscMedio_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngEscMedio_DE.Location = New System.Drawing.Point(28, 35)
        Me.lblAngEscMedio_DE.Name = "lblAngEscMedio_DE"
        Me.lblAngEscMedio_DE.Size = New System.Drawing.Size(100, 14)
        Me.lblAngEscMedio_DE.TabIndex = 4
        Me.lblAngEscMedio_DE.Text = "Á. escora medio :"
        '
        'gboxBaliza_DE
        '
        Me.gboxBaliza_DE.BackColor = System.Drawing.Color.Transparent
        Me.gboxBaliza_DE.Border = New System.Windows.Forms.Padding(12)
        Me.gboxBaliza_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBaliza_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxBaliza_DE.Controls.Add(Me.btnPerfil)
        Me.gboxBaliza_DE.Controls.Add(Me.txtFactPotencia_DE)
        Me.gboxBaliza_DE.Controls.Add(Me.cmbModBaliza_DE)
        Me.gboxBaliza_DE.Controls.Add(Me.Label29)
        Me.gboxBaliza_DE.Controls.Add(Me.lblPerfilDiv_DE)
        Me.gboxBaliza_DE.Controls.Add(Me.lblModBaliza_DE)
        Me.gboxBaliza_DE.Controls.Add(Me.lblPotencia_DE)
        Me.gboxBaliza_DE.CornerRadius = 5
        Me.gboxBaliza_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxBaliza_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBaliza_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxBaliza_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBaliza_DE.Location = New System.Drawing.Point(11, 206)
        Me.gboxBaliza_DE.Name = "gboxBaliza_DE"
        Me.gboxBaliza_DE.Size = New System.Drawing.Size(233, 134)
        Me.gboxBaliza_DE.TabIndex = 221
        Me.gboxBaliza_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBaliza_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBaliza_DE.ThemeStyle.BorderThickness = 3
        Me.gboxBaliza_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'btnPerfil
        '
        Me.btnPerfil.AccessibleName = "Button"
        Me.btnPerfil.BackColor = System.Drawing.Color.White
        Me.btnPerfil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPerfil.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnPerfil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnPerfil.Location = New System.Drawing.Point(116, 69)
        Me.btnPerfil.Name = "btnPerfil"
        Me.btnPerfil.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnPerfil.Size = New System.Drawing.Size(79, 20)
        Me.btnPerfil.Style.BackColor = System.Drawing.Color.White
        Me.btnPerfil.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnPerfil.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnPerfil.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnPerfil.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPerfil.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnPerfil.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnPerfil.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnPerfil.TabIndex = 285
        Me.btnPerfil.Text = "Perfil"
        Me.btnPerfil.UseVisualStyleBackColor = False
        '
        'txtFactPotencia_DE
        '
        Me.txtFactPotencia_DE.BackColor = System.Drawing.Color.White
        Me.txtFactPotencia_DE.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtFactPotencia_DE.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtFactPotencia_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFactPotencia_DE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFactPotencia_DE.CanApplyTheme = False
        Me.txtFactPotencia_DE.CanOverrideStyle = True
        Me.txtFactPotencia_DE.CornerRadius = 3
        Me.txtFactPotencia_DE.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFactPotencia_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactPotencia_DE.Location = New System.Drawing.Point(86, 93)
        Me.txtFactPotencia_DE.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFactPotencia_DE.MaxLength = 15
        Me.txtFactPotencia_DE.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtFactPotencia_DE.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtFactPotencia_DE.Name = "txtFactPotencia_DE"
        Me.txtFactPotencia_DE.Size = New System.Drawing.Size(58, 22)
        Me.txtFactPotencia_DE.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtFactPotencia_DE.TabIndex = 249
        Me.txtFactPotencia_DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactPotencia_DE.ThemeName = "Metro"
        Me.txtFactPotencia_DE.ThemesEnabled = False
        Me.txtFactPotencia_DE.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtFactPotencia_DE.ThemeStyle.CornerRadius = 3
        Me.txtFactPotencia_DE.UseBorderColorOnFocus = True
        '
        'cmbModBaliza_DE
        '
        Me.cmbModBaliza_DE.AllowDropDownResize = False
        Me.cmbModBaliza_DE.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbModBaliza_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbModBaliza_DE.Location = New System.Drawing.Point(72, 39)
        Me.cmbModBaliza_DE.Name = "cmbModBaliza_DE"
        Me.cmbModBaliza_DE.Size = New System.Drawing.Size(123, 22)
        Me.cmbModBaliza_DE.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbModBaliza_DE.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbModBaliza_DE.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbModBaliza_DE.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbModBaliza_DE.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbModBaliza_DE.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbModBaliza_DE.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbModBaliza_DE.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbModBaliza_DE.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbModBaliza_DE.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbModBaliza_DE.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbModBaliza_DE.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbModBaliza_DE.TabIndex = 259
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(152, 97)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 14)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "%"
        '
        'lblPerfilDiv_DE
        '
        Me.lblPerfilDiv_DE.AutoSize = True
        Me.lblPerfilDiv_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerfilDiv_DE.Location = New System.Drawing.Point(23, 72)
        Me.lblPerfilDiv_DE.Name = "lblPerfilDiv_DE"
        Me.lblPerfilDiv_DE.Size = New System.Drawing.Size(39, 14)
        Me.lblPerfilDiv_DE.TabIndex = 2
        Me.lblPerfilDiv_DE.Text = "D.V ( )"
        '
        'lblModBaliza_DE
        '
        Me.lblModBaliza_DE.AutoSize = True
        Me.lblModBaliza_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModBaliza_DE.Location = New System.Drawing.Point(23, 43)
        Me.lblModBaliza_DE.Name = "lblModBaliza_DE"
        Me.lblModBaliza_DE.Size = New System.Drawing.Size(50, 14)
        Me.lblModBaliza_DE.TabIndex = 3
        Me.lblModBaliza_DE.Text = "Modelo:"
        '
        'lblPotencia_DE
        '
        Me.lblPotencia_DE.AutoSize = True
        Me.lblPotencia_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPotencia_DE.Location = New System.Drawing.Point(24, 97)
        Me.lblPotencia_DE.Name = "lblPotencia_DE"
        Me.lblPotencia_DE.Size = New System.Drawing.Size(58, 14)
        Me.lblPotencia_DE.TabIndex = 4
        Me.lblPotencia_DE.Text = "Potencia:"
        '
        'gboxCentroRotacion_DE
        '
        Me.gboxCentroRotacion_DE.BackColor = System.Drawing.Color.Transparent
        Me.gboxCentroRotacion_DE.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCentroRotacion_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCentroRotacion_DE.Controls.Add(Me.rbnMetodoG_DE)
        Me.gboxCentroRotacion_DE.Controls.Add(Me.rbnMetodoAestimado_DE)
        Me.gboxCentroRotacion_DE.CornerRadius = 5
        Me.gboxCentroRotacion_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCentroRotacion_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCentroRotacion_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_DE.Location = New System.Drawing.Point(11, 335)
        Me.gboxCentroRotacion_DE.Name = "gboxCentroRotacion_DE"
        Me.gboxCentroRotacion_DE.Size = New System.Drawing.Size(233, 106)
        Me.gboxCentroRotacion_DE.TabIndex = 222
        Me.gboxCentroRotacion_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCentroRotacion_DE.ThemeStyle.BorderThickness = 3
        Me.gboxCentroRotacion_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'rbnMetodoG_DE
        '
        Me.rbnMetodoG_DE.AutoSize = True
        Me.rbnMetodoG_DE.Checked = True
        Me.rbnMetodoG_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoG_DE.Location = New System.Drawing.Point(31, 57)
        Me.rbnMetodoG_DE.Name = "rbnMetodoG_DE"
        Me.rbnMetodoG_DE.Size = New System.Drawing.Size(33, 18)
        Me.rbnMetodoG_DE.TabIndex = 1
        Me.rbnMetodoG_DE.TabStop = True
        Me.rbnMetodoG_DE.Text = "G"
        Me.rbnMetodoG_DE.UseVisualStyleBackColor = True
        '
        'rbnMetodoAestimado_DE
        '
        Me.rbnMetodoAestimado_DE.AutoSize = True
        Me.rbnMetodoAestimado_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnMetodoAestimado_DE.Location = New System.Drawing.Point(31, 33)
        Me.rbnMetodoAestimado_DE.Name = "rbnMetodoAestimado_DE"
        Me.rbnMetodoAestimado_DE.Size = New System.Drawing.Size(94, 18)
        Me.rbnMetodoAestimado_DE.TabIndex = 2
        Me.rbnMetodoAestimado_DE.Text = "A ESTIMADO"
        Me.rbnMetodoAestimado_DE.UseVisualStyleBackColor = True
        '
        'gpnlDinExt
        '
        Me.gpnlDinExt.BackColor = System.Drawing.Color.Transparent
        Me.gpnlDinExt.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlDinExt.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinExt.BorderGap = 5
        Me.gpnlDinExt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlDinExt.Controls.Add(Me.btnCalculo_DE)
        Me.gpnlDinExt.Controls.Add(Me.txtAvisos_DE)
        Me.gpnlDinExt.Controls.Add(Me.gbox_DispDist_DE)
        Me.gpnlDinExt.Controls.Add(Me.gboxGraf02_DE)
        Me.gpnlDinExt.Controls.Add(Me.gboxGraf01_DE)
        Me.gpnlDinExt.Controls.Add(Me.gboxBoya_DE)
        Me.gpnlDinExt.Controls.Add(Me.gboxEstadistica_Dinamica)
        Me.gpnlDinExt.CornerRadius = 0
        Me.gpnlDinExt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpnlDinExt.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlDinExt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinExt.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlDinExt.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinExt.Location = New System.Drawing.Point(0, 0)
        Me.gpnlDinExt.Name = "gpnlDinExt"
        Me.gpnlDinExt.Size = New System.Drawing.Size(953, 610)
        Me.gpnlDinExt.TabIndex = 290
        Me.gpnlDinExt.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinExt.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinExt.ThemeStyle.BorderThickness = 0
        Me.gpnlDinExt.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'btnCalculo_DE
        '
        Me.btnCalculo_DE.AccessibleName = "Button"
        Me.btnCalculo_DE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCalculo_DE.BackColor = System.Drawing.Color.White
        Me.btnCalculo_DE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculo_DE.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCalculo_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalculo_DE.Location = New System.Drawing.Point(81, 566)
        Me.btnCalculo_DE.Name = "btnCalculo_DE"
        Me.btnCalculo_DE.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnCalculo_DE.Size = New System.Drawing.Size(108, 27)
        Me.btnCalculo_DE.Style.BackColor = System.Drawing.Color.White
        Me.btnCalculo_DE.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnCalculo_DE.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalculo_DE.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalculo_DE.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculo_DE.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnCalculo_DE.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnCalculo_DE.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnCalculo_DE.TabIndex = 286
        Me.btnCalculo_DE.Text = "Dinámica"
        Me.btnCalculo_DE.UseVisualStyleBackColor = False
        '
        'txtAvisos_DE
        '
        Me.txtAvisos_DE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAvisos_DE.BackColor = System.Drawing.Color.White
        Me.txtAvisos_DE.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtAvisos_DE.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtAvisos_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtAvisos_DE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAvisos_DE.CanApplyTheme = False
        Me.txtAvisos_DE.CanOverrideStyle = True
        Me.txtAvisos_DE.CornerRadius = 3
        Me.txtAvisos_DE.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAvisos_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvisos_DE.Location = New System.Drawing.Point(23, 444)
        Me.txtAvisos_DE.Margin = New System.Windows.Forms.Padding(5)
        Me.txtAvisos_DE.MaxLength = 15
        Me.txtAvisos_DE.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtAvisos_DE.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtAvisos_DE.Multiline = True
        Me.txtAvisos_DE.Name = "txtAvisos_DE"
        Me.txtAvisos_DE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAvisos_DE.Size = New System.Drawing.Size(207, 111)
        Me.txtAvisos_DE.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtAvisos_DE.TabIndex = 287
        Me.txtAvisos_DE.ThemeName = "Metro"
        Me.txtAvisos_DE.ThemesEnabled = False
        Me.txtAvisos_DE.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtAvisos_DE.ThemeStyle.CornerRadius = 3
        Me.txtAvisos_DE.UseBorderColorOnFocus = True
        '
        'gbox_DispDist_DE
        '
        Me.gbox_DispDist_DE.BackColor = System.Drawing.Color.Transparent
        Me.gbox_DispDist_DE.Border = New System.Windows.Forms.Padding(5, 12, 12, 12)
        Me.gbox_DispDist_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox_DispDist_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gbox_DispDist_DE.Controls.Add(Me.txtDistReq_DE)
        Me.gbox_DispDist_DE.Controls.Add(Me.Label30)
        Me.gbox_DispDist_DE.Controls.Add(Me.lblDisp_DE)
        Me.gbox_DispDist_DE.Controls.Add(Me.lblAngEscLimite_DE)
        Me.gbox_DispDist_DE.Controls.Add(Me.lblIntensidadRequerida_DE)
        Me.gbox_DispDist_DE.Controls.Add(Me.lblDistReq_DE)
        Me.gbox_DispDist_DE.CornerRadius = 5
        Me.gbox_DispDist_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbox_DispDist_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox_DispDist_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gbox_DispDist_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox_DispDist_DE.Location = New System.Drawing.Point(671, 394)
        Me.gbox_DispDist_DE.Name = "gbox_DispDist_DE"
        Me.gbox_DispDist_DE.Size = New System.Drawing.Size(253, 190)
        Me.gbox_DispDist_DE.TabIndex = 226
        Me.gbox_DispDist_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox_DispDist_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox_DispDist_DE.ThemeStyle.BorderThickness = 3
        Me.gbox_DispDist_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'txtDistReq_DE
        '
        Me.txtDistReq_DE.BackColor = System.Drawing.Color.White
        Me.txtDistReq_DE.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDistReq_DE.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDistReq_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDistReq_DE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDistReq_DE.CanApplyTheme = False
        Me.txtDistReq_DE.CanOverrideStyle = True
        Me.txtDistReq_DE.CornerRadius = 3
        Me.txtDistReq_DE.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDistReq_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistReq_DE.Location = New System.Drawing.Point(145, 45)
        Me.txtDistReq_DE.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDistReq_DE.MaxLength = 15
        Me.txtDistReq_DE.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDistReq_DE.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDistReq_DE.Name = "txtDistReq_DE"
        Me.txtDistReq_DE.Size = New System.Drawing.Size(58, 22)
        Me.txtDistReq_DE.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDistReq_DE.TabIndex = 250
        Me.txtDistReq_DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDistReq_DE.ThemeName = "Metro"
        Me.txtDistReq_DE.ThemesEnabled = False
        Me.txtDistReq_DE.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDistReq_DE.ThemeStyle.CornerRadius = 3
        Me.txtDistReq_DE.UseBorderColorOnFocus = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(204, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 14)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "MN"
        '
        'lblDisp_DE
        '
        Me.lblDisp_DE.AutoSize = True
        Me.lblDisp_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisp_DE.Location = New System.Drawing.Point(28, 138)
        Me.lblDisp_DE.Name = "lblDisp_DE"
        Me.lblDisp_DE.Size = New System.Drawing.Size(90, 14)
        Me.lblDisp_DE.TabIndex = 2
        Me.lblDisp_DE.Text = "Disponibilidad: "
        '
        'lblAngEscLimite_DE
        '
        Me.lblAngEscLimite_DE.AutoSize = True
        Me.lblAngEscLimite_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngEscLimite_DE.Location = New System.Drawing.Point(28, 106)
        Me.lblAngEscLimite_DE.Name = "lblAngEscLimite_DE"
        Me.lblAngEscLimite_DE.Size = New System.Drawing.Size(137, 14)
        Me.lblAngEscLimite_DE.TabIndex = 3
        Me.lblAngEscLimite_DE.Text = "Ángulo de escora límite:"
        '
        'lblIntensidadRequerida_DE
        '
        Me.lblIntensidadRequerida_DE.AutoSize = True
        Me.lblIntensidadRequerida_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntensidadRequerida_DE.Location = New System.Drawing.Point(28, 78)
        Me.lblIntensidadRequerida_DE.Name = "lblIntensidadRequerida_DE"
        Me.lblIntensidadRequerida_DE.Size = New System.Drawing.Size(124, 14)
        Me.lblIntensidadRequerida_DE.TabIndex = 4
        Me.lblIntensidadRequerida_DE.Text = "Intensidad  requerida:"
        '
        'lblDistReq_DE
        '
        Me.lblDistReq_DE.AutoSize = True
        Me.lblDistReq_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistReq_DE.Location = New System.Drawing.Point(28, 49)
        Me.lblDistReq_DE.Name = "lblDistReq_DE"
        Me.lblDistReq_DE.Size = New System.Drawing.Size(115, 14)
        Me.lblDistReq_DE.TabIndex = 5
        Me.lblDistReq_DE.Text = "Distancia requerida:"
        '
        'gboxGraf02_DE
        '
        Me.gboxGraf02_DE.BackColor = System.Drawing.Color.Transparent
        Me.gboxGraf02_DE.Border = New System.Windows.Forms.Padding(5, 12, 12, 12)
        Me.gboxGraf02_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf02_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxGraf02_DE.Controls.Add(Me.pnlGraf02_DE)
        Me.gboxGraf02_DE.CornerRadius = 5
        Me.gboxGraf02_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxGraf02_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf02_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxGraf02_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf02_DE.Location = New System.Drawing.Point(579, 10)
        Me.gboxGraf02_DE.Name = "gboxGraf02_DE"
        Me.gboxGraf02_DE.Size = New System.Drawing.Size(343, 376)
        Me.gboxGraf02_DE.TabIndex = 224
        Me.gboxGraf02_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf02_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf02_DE.ThemeStyle.BorderThickness = 3
        Me.gboxGraf02_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'pnlGraf02_DE
        '
        Me.pnlGraf02_DE.Controls.Add(Me.ChartDisp)
        Me.pnlGraf02_DE.Location = New System.Drawing.Point(16, 19)
        Me.pnlGraf02_DE.Name = "pnlGraf02_DE"
        Me.pnlGraf02_DE.Size = New System.Drawing.Size(296, 331)
        Me.pnlGraf02_DE.TabIndex = 289
        '
        'ChartDisp
        '
        ChartArea13.Name = "ChartArea1"
        Me.ChartDisp.ChartAreas.Add(ChartArea13)
        Me.ChartDisp.Dock = System.Windows.Forms.DockStyle.Fill
        Legend13.Name = "Legend1"
        Me.ChartDisp.Legends.Add(Legend13)
        Me.ChartDisp.Location = New System.Drawing.Point(0, 0)
        Me.ChartDisp.Name = "ChartDisp"
        Series13.BorderWidth = 3
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series13.IsVisibleInLegend = False
        Series13.Legend = "Legend1"
        Series13.Name = "Series1"
        Me.ChartDisp.Series.Add(Series13)
        Me.ChartDisp.Size = New System.Drawing.Size(296, 331)
        Me.ChartDisp.TabIndex = 0
        Me.ChartDisp.Text = "Chart1"
        Me.ChartDisp.Visible = False
        '
        'gboxGraf01_DE
        '
        Me.gboxGraf01_DE.BackColor = System.Drawing.Color.Transparent
        Me.gboxGraf01_DE.Border = New System.Windows.Forms.Padding(5, 12, 12, 12)
        Me.gboxGraf01_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf01_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxGraf01_DE.Controls.Add(Me.pnlGraf01_DE)
        Me.gboxGraf01_DE.CornerRadius = 5
        Me.gboxGraf01_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxGraf01_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf01_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxGraf01_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf01_DE.Location = New System.Drawing.Point(248, 10)
        Me.gboxGraf01_DE.Name = "gboxGraf01_DE"
        Me.gboxGraf01_DE.Size = New System.Drawing.Size(327, 378)
        Me.gboxGraf01_DE.TabIndex = 223
        Me.gboxGraf01_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf01_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxGraf01_DE.ThemeStyle.BorderThickness = 3
        Me.gboxGraf01_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'pnlGraf01_DE
        '
        Me.pnlGraf01_DE.Controls.Add(Me.ChartFRF)
        Me.pnlGraf01_DE.Location = New System.Drawing.Point(18, 21)
        Me.pnlGraf01_DE.Name = "pnlGraf01_DE"
        Me.pnlGraf01_DE.Size = New System.Drawing.Size(292, 331)
        Me.pnlGraf01_DE.TabIndex = 288
        '
        'ChartFRF
        '
        ChartArea14.AxisX.IsReversed = True
        ChartArea14.AxisX.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea14.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea14.AxisX.MinorTickMark.Enabled = True
        ChartArea14.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea14.AxisX.Title = "T(º)"
        ChartArea14.AxisX2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea14.AxisX2.MajorGrid.Enabled = False
        ChartArea14.AxisX2.Title = "θ(º)"
        ChartArea14.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea14.AxisY.MajorGrid.Enabled = False
        ChartArea14.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea14.AxisY.Title = "θ(º)"
        ChartArea14.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        ChartArea14.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea14.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea14.AxisY2.Title = "P(%)"
        ChartArea14.Name = "ChartArea1"
        Me.ChartFRF.ChartAreas.Add(ChartArea14)
        Me.ChartFRF.Dock = System.Windows.Forms.DockStyle.Fill
        Legend14.Name = "Legend1"
        Me.ChartFRF.Legends.Add(Legend14)
        Me.ChartFRF.Location = New System.Drawing.Point(0, 0)
        Me.ChartFRF.Name = "ChartFRF"
        Series14.BorderWidth = 3
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series14.IsVisibleInLegend = False
        Series14.Legend = "Legend1"
        Series14.Name = "Series1"
        Series15.BorderWidth = 3
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series15.IsVisibleInLegend = False
        Series15.Legend = "Legend1"
        Series15.Name = "Series2"
        Series15.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series16.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series16.BorderWidth = 3
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series16.EmptyPointStyle.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series16.EmptyPointStyle.LabelBorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series16.IsVisibleInLegend = False
        Series16.LabelBorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series16.Legend = "Legend1"
        Series16.Name = "Series3"
        Series16.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series17.ChartArea = "ChartArea1"
        Series17.Color = System.Drawing.Color.Black
        Series17.IsVisibleInLegend = False
        Series17.Legend = "Legend1"
        Series17.Name = "Series4"
        Series17.SmartLabelStyle.MovingDirection = CType(((((((((System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Top Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Bottom) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Right) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Left) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.TopLeft) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.TopRight) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.BottomLeft) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.BottomRight) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Center), System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles)
        Series17.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.ChartFRF.Series.Add(Series14)
        Me.ChartFRF.Series.Add(Series15)
        Me.ChartFRF.Series.Add(Series16)
        Me.ChartFRF.Series.Add(Series17)
        Me.ChartFRF.Size = New System.Drawing.Size(292, 331)
        Me.ChartFRF.TabIndex = 11
        Me.ChartFRF.Text = "Chart1"
        Me.ChartFRF.Visible = False
        '
        'gboxBoya_DE
        '
        Me.gboxBoya_DE.BackColor = System.Drawing.Color.Transparent
        Me.gboxBoya_DE.Border = New System.Windows.Forms.Padding(12)
        Me.gboxBoya_DE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_DE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxBoya_DE.Controls.Add(Me.lblModeloBoya_DE)
        Me.gboxBoya_DE.Controls.Add(Me.lblReservaFlotabilidad_DE)
        Me.gboxBoya_DE.Controls.Add(Me.lblLH_DE)
        Me.gboxBoya_DE.CornerRadius = 5
        Me.gboxBoya_DE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxBoya_DE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_DE.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxBoya_DE.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_DE.Location = New System.Drawing.Point(11, 10)
        Me.gboxBoya_DE.Name = "gboxBoya_DE"
        Me.gboxBoya_DE.Size = New System.Drawing.Size(233, 131)
        Me.gboxBoya_DE.TabIndex = 220
        Me.gboxBoya_DE.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_DE.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_DE.ThemeStyle.BorderThickness = 3
        Me.gboxBoya_DE.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblModeloBoya_DE
        '
        Me.lblModeloBoya_DE.AutoSize = True
        Me.lblModeloBoya_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeloBoya_DE.Location = New System.Drawing.Point(28, 40)
        Me.lblModeloBoya_DE.Name = "lblModeloBoya_DE"
        Me.lblModeloBoya_DE.Size = New System.Drawing.Size(53, 14)
        Me.lblModeloBoya_DE.TabIndex = 4
        Me.lblModeloBoya_DE.Text = "Modelo :"
        '
        'lblReservaFlotabilidad_DE
        '
        Me.lblReservaFlotabilidad_DE.AutoSize = True
        Me.lblReservaFlotabilidad_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReservaFlotabilidad_DE.Location = New System.Drawing.Point(28, 90)
        Me.lblReservaFlotabilidad_DE.Name = "lblReservaFlotabilidad_DE"
        Me.lblReservaFlotabilidad_DE.Size = New System.Drawing.Size(120, 14)
        Me.lblReservaFlotabilidad_DE.TabIndex = 5
        Me.lblReservaFlotabilidad_DE.Text = "Reserva flotabilidad :"
        '
        'lblLH_DE
        '
        Me.lblLH_DE.AutoSize = True
        Me.lblLH_DE.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLH_DE.Location = New System.Drawing.Point(28, 65)
        Me.lblLH_DE.Name = "lblLH_DE"
        Me.lblLH_DE.Size = New System.Drawing.Size(64, 14)
        Me.lblLH_DE.TabIndex = 6
        Me.lblLH_DE.Text = "Ratio L/H :"
        '
        'gboxEstadistica_Dinamica
        '
        Me.gboxEstadistica_Dinamica.BackColor = System.Drawing.Color.Transparent
        Me.gboxEstadistica_Dinamica.Border = New System.Windows.Forms.Padding(5, 12, 12, 12)
        Me.gboxEstadistica_Dinamica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxEstadistica_Dinamica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.cmbConfiabilidadH)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.rbnMetodoCorrelativo_DE)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.cmbConfiabilidadT)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblH_o_calc)
        Me.gboxEstadistica_Dinamica.Controls.Add(Me.lblT_o_max)
    End Sub

End Class
