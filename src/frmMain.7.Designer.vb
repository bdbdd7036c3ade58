Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmbTipoMaterial.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbTipoMaterial.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbTipoMaterial.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbTipoMaterial.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoMaterial.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbTipoMaterial.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoMaterial.TabIndex = 259
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(29, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(81, 16)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "MATERIAL :"
        '
        'btnEliminarCadena
        '
        Me.btnEliminarCadena.AccessibleName = "Button"
        Me.btnEliminarCadena.BackColor = System.Drawing.Color.White
        Me.btnEliminarCadena.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarCadena.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarCadena.Location = New System.Drawing.Point(818, 303)
        Me.btnEliminarCadena.Name = "btnEliminarCadena"
        Me.btnEliminarCadena.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEliminarCadena.Size = New System.Drawing.Size(102, 24)
        Me.btnEliminarCadena.Style.BackColor = System.Drawing.Color.White
        Me.btnEliminarCadena.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEliminarCadena.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarCadena.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarCadena.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarCadena.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEliminarCadena.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEliminarCadena.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEliminarCadena.TabIndex = 301
        Me.btnEliminarCadena.Text = "Eliminar"
        Me.btnEliminarCadena.UseVisualStyleBackColor = False
        '
        'dgvModelosCadena
        '
        Me.dgvModelosCadena.AllowUserToAddRows = False
        Me.dgvModelosCadena.AllowUserToDeleteRows = False
        Me.dgvModelosCadena.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvModelosCadena.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvModelosCadena.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvModelosCadena.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.dgvModelosCadena.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.dgvModelosCadena.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvModelosCadena.ColumnHeadersHeight = 30
        Me.dgvModelosCadena.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvModelosCadena.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColFamCad, Me.colDCad, Me.ColLeCad, Me.colBcad, Me.colWmcad, Me.colGrCad, Me.colTtCad, Me.colTrCad})
        Me.dgvModelosCadena.EnableHeadersVisualStyles = False
        Me.dgvModelosCadena.GridColor = System.Drawing.Color.Silver
        Me.dgvModelosCadena.Location = New System.Drawing.Point(17, 341)
        Me.dgvModelosCadena.MultiSelect = False
        Me.dgvModelosCadena.Name = "dgvModelosCadena"
        Me.dgvModelosCadena.ReadOnly = True
        Me.dgvModelosCadena.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvModelosCadena.RowHeadersVisible = False
        Me.dgvModelosCadena.RowHeadersWidth = 4
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(179, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.dgvModelosCadena.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvModelosCadena.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvModelosCadena.ShowCellErrors = False
        Me.dgvModelosCadena.ShowEditingIcon = False
        Me.dgvModelosCadena.ShowRowErrors = False
        Me.dgvModelosCadena.Size = New System.Drawing.Size(917, 257)
        Me.dgvModelosCadena.TabIndex = 299
        '
        'ColFamCad
        '
        Me.ColFamCad.HeaderText = "Familia"
        Me.ColFamCad.Name = "ColFamCad"
        Me.ColFamCad.ReadOnly = True
        Me.ColFamCad.Width = 88
        '
        'colDCad
        '
        Me.colDCad.HeaderText = "d (mm.)"
        Me.colDCad.Name = "colDCad"
        Me.colDCad.ReadOnly = True
        Me.colDCad.Width = 95
        '
        'ColLeCad
        '
        Me.ColLeCad.HeaderText = "Le (mm.)"
        Me.ColLeCad.Name = "ColLeCad"
        Me.ColLeCad.ReadOnly = True
        Me.ColLeCad.Width = 101
        '
        'colBcad
        '
        Me.colBcad.HeaderText = "B (mm.)"
        Me.colBcad.Name = "colBcad"
        Me.colBcad.ReadOnly = True
        Me.colBcad.Width = 93
        '
        'colWmcad
        '
        Me.colWmcad.HeaderText = "Wm (kg.)"
        Me.colWmcad.Name = "colWmcad"
        Me.colWmcad.ReadOnly = True
        Me.colWmcad.Width = 103
        '
        'colGrCad
        '
        Me.colGrCad.HeaderText = "Gr"
        Me.colGrCad.Name = "colGrCad"
        Me.colGrCad.ReadOnly = True
        Me.colGrCad.Width = 53
        '
        'colTtCad
        '
        Me.colTtCad.HeaderText = "Tt (KN)"
        Me.colTtCad.Name = "colTtCad"
        Me.colTtCad.ReadOnly = True
        Me.colTtCad.Width = 86
        '
        'colTrCad
        '
        Me.colTrCad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colTrCad.HeaderText = "Tr (KN)"
        Me.colTrCad.Name = "colTrCad"
        Me.colTrCad.ReadOnly = True
        '
        'btnAnyadirCadena
        '
        Me.btnAnyadirCadena.AccessibleName = "Button"
        Me.btnAnyadirCadena.BackColor = System.Drawing.Color.White
        Me.btnAnyadirCadena.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnyadirCadena.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnAnyadirCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirCadena.Location = New System.Drawing.Point(818, 267)
        Me.btnAnyadirCadena.Name = "btnAnyadirCadena"
        Me.btnAnyadirCadena.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnAnyadirCadena.Size = New System.Drawing.Size(102, 24)
        Me.btnAnyadirCadena.Style.BackColor = System.Drawing.Color.White
        Me.btnAnyadirCadena.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnAnyadirCadena.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirCadena.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirCadena.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAnyadirCadena.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnAnyadirCadena.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAnyadirCadena.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnAnyadirCadena.TabIndex = 300
        Me.btnAnyadirCadena.Text = "Añadir"
        Me.btnAnyadirCadena.UseVisualStyleBackColor = False
        '
        'tabSimulacion
        '
        Me.tabSimulacion.Controls.Add(Me.pnlSimulacion)
        Me.tabSimulacion.Image = Nothing
        Me.tabSimulacion.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabSimulacion.Location = New System.Drawing.Point(0, 28)
        Me.tabSimulacion.Name = "tabSimulacion"
        Me.tabSimulacion.ShowCloseButton = True
        Me.tabSimulacion.Size = New System.Drawing.Size(953, 610)
        Me.tabSimulacion.TabIndex = 4
        Me.tabSimulacion.Text = "SIMULACIÓN"
        Me.tabSimulacion.ThemesEnabled = False
        '
        'pnlSimulacion
        '
        Me.pnlSimulacion.Controls.Add(Me.gpnlSimulacion)
        Me.pnlSimulacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSimulacion.Location = New System.Drawing.Point(0, 0)
        Me.pnlSimulacion.Name = "pnlSimulacion"
        Me.pnlSimulacion.Size = New System.Drawing.Size(953, 610)
        Me.pnlSimulacion.TabIndex = 285
        '
        'gpnlSimulacion
        '
        Me.gpnlSimulacion.BackColor = System.Drawing.Color.Transparent
        Me.gpnlSimulacion.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlSimulacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlSimulacion.BorderGap = 5
        Me.gpnlSimulacion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlSimulacion.Controls.Add(Me.gboxBoya)
        Me.gpnlSimulacion.Controls.Add(Me.btnSimular)
        Me.gpnlSimulacion.Controls.Add(Me.gbox10)
        Me.gpnlSimulacion.Controls.Add(Me.gboxCadena)
        Me.gpnlSimulacion.Controls.Add(Me.txtAdvertencias)
        Me.gpnlSimulacion.CornerRadius = 0
        Me.gpnlSimulacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpnlSimulacion.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlSimulacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlSimulacion.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlSimulacion.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlSimulacion.Location = New System.Drawing.Point(0, 0)
        Me.gpnlSimulacion.Name = "gpnlSimulacion"
        Me.gpnlSimulacion.Size = New System.Drawing.Size(953, 610)
        Me.gpnlSimulacion.TabIndex = 290
        Me.gpnlSimulacion.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlSimulacion.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlSimulacion.ThemeStyle.BorderThickness = 1
        Me.gpnlSimulacion.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'gboxBoya
        '
        Me.gboxBoya.BackColor = System.Drawing.Color.Transparent
        Me.gboxBoya.Border = New System.Windows.Forms.Padding(12)
        Me.gboxBoya.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxBoya.Controls.Add(Me.lblModeloBoyaSimuladion)
        Me.gboxBoya.Controls.Add(Me.lblReservaFlotabilidad)
        Me.gboxBoya.Controls.Add(Me.lblLH)
        Me.gboxBoya.CornerRadius = 5
        Me.gboxBoya.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxBoya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxBoya.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya.Location = New System.Drawing.Point(11, 10)
        Me.gboxBoya.Name = "gboxBoya"
        Me.gboxBoya.Size = New System.Drawing.Size(233, 131)
        Me.gboxBoya.TabIndex = 218
        Me.gboxBoya.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya.ThemeStyle.BorderThickness = 3
        Me.gboxBoya.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblModeloBoyaSimuladion
        '
        Me.lblModeloBoyaSimuladion.AutoSize = True
        Me.lblModeloBoyaSimuladion.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeloBoyaSimuladion.Location = New System.Drawing.Point(28, 40)
        Me.lblModeloBoyaSimuladion.Name = "lblModeloBoyaSimuladion"
        Me.lblModeloBoyaSimuladion.Size = New System.Drawing.Size(53, 14)
        Me.lblModeloBoyaSimuladion.TabIndex = 4
        Me.lblModeloBoyaSimuladion.Text = "Modelo :"
        '
        'lblReservaFlotabilidad
        '
        Me.lblReservaFlotabilidad.AutoSize = True
        Me.lblReservaFlotabilidad.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReservaFlotabilidad.Location = New System.Drawing.Point(28, 90)
        Me.lblReservaFlotabilidad.Name = "lblReservaFlotabilidad"
        Me.lblReservaFlotabilidad.Size = New System.Drawing.Size(120, 14)
        Me.lblReservaFlotabilidad.TabIndex = 5
        Me.lblReservaFlotabilidad.Text = "Reserva flotabilidad :"
        '
        'lblLH
        '
        Me.lblLH.AutoSize = True
        Me.lblLH.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLH.Location = New System.Drawing.Point(28, 65)
        Me.lblLH.Name = "lblLH"
        Me.lblLH.Size = New System.Drawing.Size(64, 14)
        Me.lblLH.TabIndex = 6
        Me.lblLH.Text = "Ratio L/H :"
        '
        'btnSimular
        '
        Me.btnSimular.AccessibleName = "Button"
        Me.btnSimular.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSimular.BackColor = System.Drawing.Color.White
        Me.btnSimular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimular.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnSimular.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSimular.Location = New System.Drawing.Point(537, 565)
        Me.btnSimular.Name = "btnSimular"
        Me.btnSimular.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnSimular.Size = New System.Drawing.Size(110, 30)
        Me.btnSimular.Style.BackColor = System.Drawing.Color.White
        Me.btnSimular.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnSimular.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSimular.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSimular.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSimular.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnSimular.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnSimular.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnSimular.TabIndex = 284
        Me.btnSimular.Text = "Simular"
        Me.btnSimular.UseVisualStyleBackColor = False
        '
        'gbox10
        '
        Me.gbox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbox10.BackColor = System.Drawing.Color.Transparent
        Me.gbox10.Border = New System.Windows.Forms.Padding(5)
        Me.gbox10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox10.BorderGap = 5
        Me.gbox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gbox10.Controls.Add(Me.lblimgCaladoMinimo)
        Me.gbox10.Controls.Add(Me.lblimgFV)
        Me.gbox10.Controls.Add(Me.lblimgPesomuerto)
        Me.gbox10.Controls.Add(Me.lblImgFC)
        Me.gbox10.Controls.Add(Me.lblimgRadioBorneo)
        Me.gbox10.Controls.Add(Me.lblimgFt)
        Me.gbox10.Controls.Add(Me.pboxSimulacion)
        Me.gbox10.CornerRadius = 5
        Me.gbox10.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox10.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gbox10.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox10.Location = New System.Drawing.Point(248, 18)
        Me.gbox10.Name = "gbox10"
        Me.gbox10.Size = New System.Drawing.Size(686, 534)
        Me.gbox10.TabIndex = 218
        Me.gbox10.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox10.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox10.ThemeStyle.BorderThickness = 3
        Me.gbox10.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblimgCaladoMinimo
        '
        Me.lblimgCaladoMinimo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblimgCaladoMinimo.AutoSize = True
        Me.lblimgCaladoMinimo.BackColor = System.Drawing.Color.Transparent
        Me.lblimgCaladoMinimo.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblimgCaladoMinimo.Location = New System.Drawing.Point(19, 360)
        Me.lblimgCaladoMinimo.Name = "lblimgCaladoMinimo"
        Me.lblimgCaladoMinimo.Size = New System.Drawing.Size(122, 14)
        Me.lblimgCaladoMinimo.TabIndex = 23
        Me.lblimgCaladoMinimo.Text = "lblimgCaladominimo"
        '
        'lblimgFV
        '
        Me.lblimgFV.AutoSize = True
        Me.lblimgFV.BackColor = System.Drawing.Color.Transparent
        Me.lblimgFV.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblimgFV.Location = New System.Drawing.Point(507, 175)
        Me.lblimgFV.Name = "lblimgFV"
        Me.lblimgFV.Size = New System.Drawing.Size(54, 14)
        Me.lblimgFV.TabIndex = 24
        Me.lblimgFV.Text = "lblimgFv"
        '
        'lblimgPesomuerto
        '
        Me.lblimgPesomuerto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblimgPesomuerto.AutoSize = True
        Me.lblimgPesomuerto.BackColor = System.Drawing.Color.Transparent
        Me.lblimgPesomuerto.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblimgPesomuerto.Location = New System.Drawing.Point(128, 482)
        Me.lblimgPesomuerto.Name = "lblimgPesomuerto"
        Me.lblimgPesomuerto.Size = New System.Drawing.Size(106, 14)
        Me.lblimgPesomuerto.TabIndex = 25
        Me.lblimgPesomuerto.Text = "lblimgpesomuerto"
        '
        'lblImgFC
        '
        Me.lblImgFC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblImgFC.AutoSize = True
        Me.lblImgFC.BackColor = System.Drawing.Color.Transparent
        Me.lblImgFC.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImgFC.Location = New System.Drawing.Point(507, 292)
        Me.lblImgFC.Name = "lblImgFC"
        Me.lblImgFC.Size = New System.Drawing.Size(54, 14)
        Me.lblImgFC.TabIndex = 26
        Me.lblImgFC.Text = "lblimgFc"
        '
        'lblimgRadioBorneo
        '
        Me.lblimgRadioBorneo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblimgRadioBorneo.AutoSize = True
        Me.lblimgRadioBorneo.BackColor = System.Drawing.Color.Transparent
        Me.lblimgRadioBorneo.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblimgRadioBorneo.Location = New System.Drawing.Point(272, 442)
        Me.lblimgRadioBorneo.Name = "lblimgRadioBorneo"
        Me.lblimgRadioBorneo.Size = New System.Drawing.Size(110, 14)
        Me.lblimgRadioBorneo.TabIndex = 27
        Me.lblimgRadioBorneo.Text = "lblimgRadioBorneo"
        '
        'lblimgFt
        '
        Me.lblimgFt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblimgFt.AutoSize = True
        Me.lblimgFt.BackColor = System.Drawing.Color.Transparent
        Me.lblimgFt.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblimgFt.Location = New System.Drawing.Point(509, 234)
        Me.lblimgFt.Name = "lblimgFt"
        Me.lblimgFt.Size = New System.Drawing.Size(52, 14)
        Me.lblimgFt.TabIndex = 28
        Me.lblimgFt.Text = "lblimgFt"
        '
        'pboxSimulacion
        '
        Me.pboxSimulacion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pboxSimulacion.BackColor = System.Drawing.Color.Transparent
        Me.pboxSimulacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxSimulacion.Location = New System.Drawing.Point(17, 119)
        Me.pboxSimulacion.Name = "pboxSimulacion"
        Me.pboxSimulacion.Size = New System.Drawing.Size(653, 406)
        Me.pboxSimulacion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxSimulacion.TabIndex = 15
        Me.pboxSimulacion.TabStop = False
        '
        'gboxCadena
        '
        Me.gboxCadena.BackColor = System.Drawing.Color.Transparent
        Me.gboxCadena.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCadena.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCadena.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCadena.Controls.Add(Me.btnCalcularCadenaMinima)
        Me.gboxCadena.Controls.Add(Me.txtLongitudCadena)
        Me.gboxCadena.Controls.Add(Me.lblRsc)
        Me.gboxCadena.Controls.Add(Me.lblTc)
        Me.gboxCadena.Controls.Add(Me.chkCalculoLongitudAutomatico)
        Me.gboxCadena.Controls.Add(Me.lblDiametroCadenaSimulacion)
        Me.gboxCadena.Controls.Add(Me.lblLongCadena)
        Me.gboxCadena.Controls.Add(Me.Label156)
        Me.gboxCadena.Controls.Add(Me.lblPesoTotalCadena)
        Me.gboxCadena.Controls.Add(Me.lblPrecioTotalCadena)
        Me.gboxCadena.CornerRadius = 5
        Me.gboxCadena.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCadena.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCadena.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCadena.Location = New System.Drawing.Point(11, 136)
        Me.gboxCadena.Name = "gboxCadena"
        Me.gboxCadena.Size = New System.Drawing.Size(233, 248)
        Me.gboxCadena.TabIndex = 219
        Me.gboxCadena.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCadena.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCadena.ThemeStyle.BorderThickness = 3
        Me.gboxCadena.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'btnCalcularCadenaMinima
        '
        Me.btnCalcularCadenaMinima.AccessibleName = "Button"
        Me.btnCalcularCadenaMinima.BackColor = System.Drawing.Color.White
        Me.btnCalcularCadenaMinima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalcularCadenaMinima.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCalcularCadenaMinima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalcularCadenaMinima.Location = New System.Drawing.Point(163, 199)
        Me.btnCalcularCadenaMinima.Name = "btnCalcularCadenaMinima"
        Me.btnCalcularCadenaMinima.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnCalcularCadenaMinima.Size = New System.Drawing.Size(39, 24)
        Me.btnCalcularCadenaMinima.Style.BackColor = System.Drawing.Color.White
        Me.btnCalcularCadenaMinima.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnCalcularCadenaMinima.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalcularCadenaMinima.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalcularCadenaMinima.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalcularCadenaMinima.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnCalcularCadenaMinima.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnCalcularCadenaMinima.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnCalcularCadenaMinima.TabIndex = 282
        Me.btnCalcularCadenaMinima.Text = "Min"
        Me.btnCalcularCadenaMinima.UseVisualStyleBackColor = False
        '
        'txtLongitudCadena
        '
        Me.txtLongitudCadena.BackColor = System.Drawing.Color.White
        Me.txtLongitudCadena.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtLongitudCadena.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtLongitudCadena.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLongitudCadena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLongitudCadena.CanApplyTheme = False
        Me.txtLongitudCadena.CanOverrideStyle = True
        Me.txtLongitudCadena.CornerRadius = 3
        Me.txtLongitudCadena.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtLongitudCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongitudCadena.Location = New System.Drawing.Point(93, 152)
        Me.txtLongitudCadena.Margin = New System.Windows.Forms.Padding(5)
        Me.txtLongitudCadena.MaxLength = 15
        Me.txtLongitudCadena.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLongitudCadena.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtLongitudCadena.Name = "txtLongitudCadena"
        Me.txtLongitudCadena.Size = New System.Drawing.Size(64, 22)
        Me.txtLongitudCadena.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtLongitudCadena.TabIndex = 249
        Me.txtLongitudCadena.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLongitudCadena.ThemeName = "Metro"
        Me.txtLongitudCadena.ThemesEnabled = False
        Me.txtLongitudCadena.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtLongitudCadena.ThemeStyle.CornerRadius = 3
        Me.txtLongitudCadena.UseBorderColorOnFocus = True
        '
        'lblRsc
        '
        Me.lblRsc.AutoSize = True
        Me.lblRsc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRsc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblRsc.Location = New System.Drawing.Point(28, 78)
        Me.lblRsc.Name = "lblRsc"
        Me.lblRsc.Size = New System.Drawing.Size(108, 14)
        Me.lblRsc.TabIndex = 220
        Me.lblRsc.Text = "Ratio de seguridad"
        '
        'lblTc
        '
        Me.lblTc.AutoSize = True
        Me.lblTc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblTc.Location = New System.Drawing.Point(28, 52)
        Me.lblTc.Name = "lblTc"
        Me.lblTc.Size = New System.Drawing.Size(92, 14)
        Me.lblTc.TabIndex = 221
        Me.lblTc.Text = "Tension cadena"
        '
        'chkCalculoLongitudAutomatico
        '
        Me.chkCalculoLongitudAutomatico.AutoSize = True
        Me.chkCalculoLongitudAutomatico.Checked = True
        Me.chkCalculoLongitudAutomatico.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCalculoLongitudAutomatico.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCalculoLongitudAutomatico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.chkCalculoLongitudAutomatico.Location = New System.Drawing.Point(29, 204)
        Me.chkCalculoLongitudAutomatico.Name = "chkCalculoLongitudAutomatico"
        Me.chkCalculoLongitudAutomatico.Size = New System.Drawing.Size(133, 18)
        Me.chkCalculoLongitudAutomatico.TabIndex = 227
        Me.chkCalculoLongitudAutomatico.Text = "Cálculo automático"
        Me.chkCalculoLongitudAutomatico.UseVisualStyleBackColor = True
        '
        'lblDiametroCadenaSimulacion
        '
        Me.lblDiametroCadenaSimulacion.AutoSize = True
        Me.lblDiametroCadenaSimulacion.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiametroCadenaSimulacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblDiametroCadenaSimulacion.Location = New System.Drawing.Point(28, 182)
        Me.lblDiametroCadenaSimulacion.Name = "lblDiametroCadenaSimulacion"
        Me.lblDiametroCadenaSimulacion.Size = New System.Drawing.Size(57, 14)
        Me.lblDiametroCadenaSimulacion.TabIndex = 222
        Me.lblDiametroCadenaSimulacion.Text = "Diametro"
        '
        'lblLongCadena
        '
        Me.lblLongCadena.AutoSize = True
        Me.lblLongCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblLongCadena.Location = New System.Drawing.Point(28, 156)
        Me.lblLongCadena.Name = "lblLongCadena"
        Me.lblLongCadena.Size = New System.Drawing.Size(61, 14)
        Me.lblLongCadena.TabIndex = 225
        Me.lblLongCadena.Text = "Longitud :"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label156.Location = New System.Drawing.Point(160, 156)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(21, 14)
        Me.Label156.TabIndex = 226
        Me.Label156.Text = "m."
        '
        'lblPesoTotalCadena
        '
        Me.lblPesoTotalCadena.AutoSize = True
        Me.lblPesoTotalCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesoTotalCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPesoTotalCadena.Location = New System.Drawing.Point(28, 104)
        Me.lblPesoTotalCadena.Name = "lblPesoTotalCadena"
        Me.lblPesoTotalCadena.Size = New System.Drawing.Size(61, 14)
        Me.lblPesoTotalCadena.TabIndex = 224
        Me.lblPesoTotalCadena.Text = "peso total"
        '
        'lblPrecioTotalCadena
        '
        Me.lblPrecioTotalCadena.AutoSize = True
        Me.lblPrecioTotalCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioTotalCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPrecioTotalCadena.Location = New System.Drawing.Point(28, 130)
        Me.lblPrecioTotalCadena.Name = "lblPrecioTotalCadena"
        Me.lblPrecioTotalCadena.Size = New System.Drawing.Size(68, 14)
        Me.lblPrecioTotalCadena.TabIndex = 223
        Me.lblPrecioTotalCadena.Text = "precio total"
        '
        'txtAdvertencias
        '
        Me.txtAdvertencias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAdvertencias.BackColor = System.Drawing.Color.White
        Me.txtAdvertencias.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtAdvertencias.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtAdvertencias.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtAdvertencias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdvertencias.CanApplyTheme = False
        Me.txtAdvertencias.CanOverrideStyle = True
        Me.txtAdvertencias.CornerRadius = 3
        Me.txtAdvertencias.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAdvertencias.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdvertencias.Location = New System.Drawing.Point(23, 390)
        Me.txtAdvertencias.Margin = New System.Windows.Forms.Padding(5)
        Me.txtAdvertencias.MaxLength = 15
        Me.txtAdvertencias.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtAdvertencias.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtAdvertencias.Multiline = True
        Me.txtAdvertencias.Name = "txtAdvertencias"
        Me.txtAdvertencias.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAdvertencias.Size = New System.Drawing.Size(207, 198)
        Me.txtAdvertencias.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtAdvertencias.TabIndex = 250
        Me.txtAdvertencias.ThemeName = "Metro"
        Me.txtAdvertencias.ThemesEnabled = False
        Me.txtAdvertencias.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtAdvertencias.ThemeStyle.CornerRadius = 3
        Me.txtAdvertencias.UseBorderColorOnFocus = True
        '
        'tabDinamica
        '
        Me.tabDinamica.Controls.Add(Me.pnlDinamica)
        Me.tabDinamica.Image = Nothing
        Me.tabDinamica.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabDinamica.Location = New System.Drawing.Point(0, 28)
        Me.tabDinamica.Name = "tabDinamica"
        Me.tabDinamica.ShowCloseButton = True
        Me.tabDinamica.Size = New System.Drawing.Size(953, 610)
        Me.tabDinamica.TabIndex = 5
        Me.tabDinamica.Text = "DINÁMICA"
        Me.tabDinamica.ThemesEnabled = False
        '
        'pnlDinamica
        '
        Me.pnlDinamica.Controls.Add(Me.gboxBoya_Dinamica)
        Me.pnlDinamica.Controls.Add(Me.gpnlDinamica)
        Me.pnlDinamica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDinamica.Location = New System.Drawing.Point(0, 0)
        Me.pnlDinamica.Name = "pnlDinamica"
        Me.pnlDinamica.Size = New System.Drawing.Size(953, 610)
        Me.pnlDinamica.TabIndex = 286
        '
        'gboxBoya_Dinamica
        '
        Me.gboxBoya_Dinamica.BackColor = System.Drawing.Color.Transparent
        Me.gboxBoya_Dinamica.Border = New System.Windows.Forms.Padding(12)
        Me.gboxBoya_Dinamica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_Dinamica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxBoya_Dinamica.Controls.Add(Me.lblModeloBoya_Dinamica)
        Me.gboxBoya_Dinamica.Controls.Add(Me.lblReservaFlotabilidad_Dinamica)
        Me.gboxBoya_Dinamica.Controls.Add(Me.lblLH_Dinamica)
        Me.gboxBoya_Dinamica.CornerRadius = 5
        Me.gboxBoya_Dinamica.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxBoya_Dinamica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_Dinamica.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxBoya_Dinamica.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_Dinamica.Location = New System.Drawing.Point(11, 10)
        Me.gboxBoya_Dinamica.Name = "gboxBoya_Dinamica"
        Me.gboxBoya_Dinamica.Size = New System.Drawing.Size(233, 131)
        Me.gboxBoya_Dinamica.TabIndex = 219
        Me.gboxBoya_Dinamica.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_Dinamica.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxBoya_Dinamica.ThemeStyle.BorderThickness = 3
        Me.gboxBoya_Dinamica.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblModeloBoya_Dinamica
        '
        Me.lblModeloBoya_Dinamica.AutoSize = True
        Me.lblModeloBoya_Dinamica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeloBoya_Dinamica.Location = New System.Drawing.Point(28, 40)
        Me.lblModeloBoya_Dinamica.Name = "lblModeloBoya_Dinamica"
        Me.lblModeloBoya_Dinamica.Size = New System.Drawing.Size(53, 14)
        Me.lblModeloBoya_Dinamica.TabIndex = 4
        Me.lblModeloBoya_Dinamica.Text = "Modelo :"
        '
        'lblReservaFlotabilidad_Dinamica
        '
        Me.lblReservaFlotabilidad_Dinamica.AutoSize = True
        Me.lblReservaFlotabilidad_Dinamica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReservaFlotabilidad_Dinamica.Location = New System.Drawing.Point(28, 90)
        Me.lblReservaFlotabilidad_Dinamica.Name = "lblReservaFlotabilidad_Dinamica"
        Me.lblReservaFlotabilidad_Dinamica.Size = New System.Drawing.Size(120, 14)
        Me.lblReservaFlotabilidad_Dinamica.TabIndex = 5
        Me.lblReservaFlotabilidad_Dinamica.Text = "Reserva flotabilidad :"
        '
        'lblLH_Dinamica
        '
        Me.lblLH_Dinamica.AutoSize = True
        Me.lblLH_Dinamica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLH_Dinamica.Location = New System.Drawing.Point(28, 65)
        Me.lblLH_Dinamica.Name = "lblLH_Dinamica"
        Me.lblLH_Dinamica.Size = New System.Drawing.Size(64, 14)
        Me.lblLH_Dinamica.TabIndex = 6
        Me.lblLH_Dinamica.Text = "Ratio L/H :"
        '
        'gpnlDinamica
        '
        Me.gpnlDinamica.BackColor = System.Drawing.Color.Transparent
        Me.gpnlDinamica.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlDinamica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinamica.BorderGap = 5
        Me.gpnlDinamica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlDinamica.Controls.Add(Me.gbox15)
        Me.gpnlDinamica.Controls.Add(Me.btnCalculo_Dinamica)
        Me.gpnlDinamica.Controls.Add(Me.txtAvisosDinamica)
        Me.gpnlDinamica.Controls.Add(Me.gboxResultadosDinamica)
        Me.gpnlDinamica.Controls.Add(Me.gboxEstadisticaDinamica)
        Me.gpnlDinamica.Controls.Add(Me.gboxCentroRotacion_D)
        Me.gpnlDinamica.CornerRadius = 0
        Me.gpnlDinamica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpnlDinamica.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlDinamica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinamica.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlDinamica.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinamica.Location = New System.Drawing.Point(0, 0)
        Me.gpnlDinamica.Name = "gpnlDinamica"
        Me.gpnlDinamica.Size = New System.Drawing.Size(953, 610)
        Me.gpnlDinamica.TabIndex = 290
        Me.gpnlDinamica.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinamica.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlDinamica.ThemeStyle.BorderThickness = 1
        Me.gpnlDinamica.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'gbox15
        '
        Me.gbox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbox15.BackColor = System.Drawing.Color.Transparent
        Me.gbox15.Border = New System.Windows.Forms.Padding(5)
        Me.gbox15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox15.BorderGap = 5
        Me.gbox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gbox15.Controls.Add(Me.lblT_ola)
        Me.gbox15.Controls.Add(Me.lblAng)
        Me.gbox15.Controls.Add(Me.lblOlaH)
        Me.gbox15.Controls.Add(Me.lblOlaW)
        Me.gbox15.Controls.Add(Me.lblT_Boya)
        Me.gbox15.Controls.Add(Me.pboxSimulacionDinamica)
        Me.gbox15.CornerRadius = 5
        Me.gbox15.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox15.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gbox15.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox15.Location = New System.Drawing.Point(248, 18)
        Me.gbox15.Name = "gbox15"
        Me.gbox15.Size = New System.Drawing.Size(686, 534)
        Me.gbox15.TabIndex = 223
        Me.gbox15.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox15.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gbox15.ThemeStyle.BorderThickness = 1
        Me.gbox15.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'lblT_ola
        '
        Me.lblT_ola.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblT_ola.AutoSize = True
        Me.lblT_ola.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT_ola.Location = New System.Drawing.Point(45, 64)
        Me.lblT_ola.Name = "lblT_ola"
        Me.lblT_ola.Size = New System.Drawing.Size(49, 14)
        Me.lblT_ola.TabIndex = 20
        Me.lblT_ola.Text = "lblT_ola"
        '
        'lblAng
        '
        Me.lblAng.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAng.AutoSize = True
        Me.lblAng.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAng.Location = New System.Drawing.Point(447, 120)
        Me.lblAng.Name = "lblAng"
        Me.lblAng.Size = New System.Drawing.Size(42, 14)
        Me.lblAng.TabIndex = 21
        Me.lblAng.Text = "lblAng"
        '
        'lblOlaH
        '
        Me.lblOlaH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOlaH.AutoSize = True
        Me.lblOlaH.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOlaH.Location = New System.Drawing.Point(135, 175)
        Me.lblOlaH.Name = "lblOlaH"
        Me.lblOlaH.Size = New System.Drawing.Size(47, 14)
        Me.lblOlaH.TabIndex = 22
        Me.lblOlaH.Text = "lblOlaH"
        '
        'lblOlaW
        '
        Me.lblOlaW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOlaW.AutoSize = True
        Me.lblOlaW.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOlaW.Location = New System.Drawing.Point(200, 134)
        Me.lblOlaW.Name = "lblOlaW"
        Me.lblOlaW.Size = New System.Drawing.Size(49, 14)
        Me.lblOlaW.TabIndex = 23
        Me.lblOlaW.Text = "lblOlaW"
        '
        'lblT_Boya
        '
        Me.lblT_Boya.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblT_Boya.AutoSize = True
        Me.lblT_Boya.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT_Boya.Location = New System.Drawing.Point(45, 94)
        Me.lblT_Boya.Name = "lblT_Boya"
        Me.lblT_Boya.Size = New System.Drawing.Size(59, 14)
        Me.lblT_Boya.TabIndex = 24
        Me.lblT_Boya.Text = "lblT_Boya"
        '
        'pboxSimulacionDinamica
        '
        Me.pboxSimulacionDinamica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pboxSimulacionDinamica.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxSimulacionDinamica.Location = New System.Drawing.Point(10, 119)
        Me.pboxSimulacionDinamica.Name = "pboxSimulacionDinamica"
        Me.pboxSimulacionDinamica.Size = New System.Drawing.Size(667, 406)
        Me.pboxSimulacionDinamica.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxSimulacionDinamica.TabIndex = 19
        Me.pboxSimulacionDinamica.TabStop = False
        '
        'btnCalculo_Dinamica
        '
        Me.btnCalculo_Dinamica.AccessibleName = "Button"
        Me.btnCalculo_Dinamica.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCalculo_Dinamica.BackColor = System.Drawing.Color.White
        Me.btnCalculo_Dinamica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculo_Dinamica.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCalculo_Dinamica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalculo_Dinamica.Location = New System.Drawing.Point(537, 565)
        Me.btnCalculo_Dinamica.Name = "btnCalculo_Dinamica"
        Me.btnCalculo_Dinamica.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnCalculo_Dinamica.Size = New System.Drawing.Size(110, 30)
        Me.btnCalculo_Dinamica.Style.BackColor = System.Drawing.Color.White
        Me.btnCalculo_Dinamica.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnCalculo_Dinamica.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalculo_Dinamica.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCalculo_Dinamica.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculo_Dinamica.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnCalculo_Dinamica.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnCalculo_Dinamica.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnCalculo_Dinamica.TabIndex = 285
        Me.btnCalculo_Dinamica.Text = "Dinámica"
        Me.btnCalculo_Dinamica.UseVisualStyleBackColor = False
        '
        'txtAvisosDinamica
        '
        Me.txtAvisosDinamica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAvisosDinamica.BackColor = System.Drawing.Color.White
        Me.txtAvisosDinamica.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtAvisosDinamica.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtAvisosDinamica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtAvisosDinamica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAvisosDinamica.CanApplyTheme = False
        Me.txtAvisosDinamica.CanOverrideStyle = True
        Me.txtAvisosDinamica.CornerRadius = 3
        Me.txtAvisosDinamica.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAvisosDinamica.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvisosDinamica.Location = New System.Drawing.Point(23, 400)
        Me.txtAvisosDinamica.Margin = New System.Windows.Forms.Padding(5)
        Me.txtAvisosDinamica.MaxLength = 15
        Me.txtAvisosDinamica.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtAvisosDinamica.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtAvisosDinamica.Multiline = True
        Me.txtAvisosDinamica.Name = "txtAvisosDinamica"
        Me.txtAvisosDinamica.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAvisosDinamica.Size = New System.Drawing.Size(207, 180)
        Me.txtAvisosDinamica.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtAvisosDinamica.TabIndex = 251
        Me.txtAvisosDinamica.ThemeName = "Metro"
        Me.txtAvisosDinamica.ThemesEnabled = False

    End Sub

End Class
