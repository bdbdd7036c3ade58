Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.gpnlBoyas.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlBoyas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlBoyas.BorderGap = 5
        Me.gpnlBoyas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlBoyas.Controls.Add(Me.Label5)
        Me.gpnlBoyas.Controls.Add(Me.btnEditarBoya)
        Me.gpnlBoyas.Controls.Add(Me.lblErrorContrapeso)
        Me.gpnlBoyas.Controls.Add(Me.Label4)
        Me.gpnlBoyas.Controls.Add(Me.btnEliminarBoya)
        Me.gpnlBoyas.Controls.Add(Me.btnAnyadirBoya)
        Me.gpnlBoyas.Controls.Add(Me.Label3)
        Me.gpnlBoyas.Controls.Add(Me.Label1)
        Me.gpnlBoyas.CornerRadius = 0
        Me.gpnlBoyas.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlBoyas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlBoyas.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlBoyas.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlBoyas.Location = New System.Drawing.Point(0, 0)
        Me.gpnlBoyas.Name = "gpnlBoyas"
        Me.gpnlBoyas.Size = New System.Drawing.Size(953, 610)
        Me.gpnlBoyas.TabIndex = 290
        Me.gpnlBoyas.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlBoyas.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlBoyas.ThemeStyle.BorderThickness = 1
        Me.gpnlBoyas.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(455, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 14)
        Me.Label5.TabIndex = 290
        Me.Label5.Text = "Kg."
        '
        'btnEditarBoya
        '
        Me.btnEditarBoya.AccessibleName = "Button"
        Me.btnEditarBoya.BackColor = System.Drawing.Color.White
        Me.btnEditarBoya.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditarBoya.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEditarBoya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEditarBoya.Location = New System.Drawing.Point(812, 326)
        Me.btnEditarBoya.Name = "btnEditarBoya"
        Me.btnEditarBoya.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEditarBoya.Size = New System.Drawing.Size(104, 24)
        Me.btnEditarBoya.Style.BackColor = System.Drawing.Color.White
        Me.btnEditarBoya.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEditarBoya.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEditarBoya.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEditarBoya.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEditarBoya.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEditarBoya.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEditarBoya.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEditarBoya.TabIndex = 289
        Me.btnEditarBoya.Text = "Editar item"
        Me.btnEditarBoya.UseVisualStyleBackColor = False
        '
        'lblErrorContrapeso
        '
        Me.lblErrorContrapeso.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorContrapeso.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrorContrapeso.ForeColor = System.Drawing.Color.Red
        Me.lblErrorContrapeso.Location = New System.Drawing.Point(316, 108)
        Me.lblErrorContrapeso.Name = "lblErrorContrapeso"
        Me.lblErrorContrapeso.Size = New System.Drawing.Size(115, 56)
        Me.lblErrorContrapeso.TabIndex = 288
        Me.lblErrorContrapeso.Text = "Contrapesos fuera de límites!"
        Me.lblErrorContrapeso.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(285, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 14)
        Me.Label4.TabIndex = 288
        Me.Label4.Text = "Kg."
        '
        'btnEliminarBoya
        '
        Me.btnEliminarBoya.AccessibleName = "Button"
        Me.btnEliminarBoya.BackColor = System.Drawing.Color.White
        Me.btnEliminarBoya.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarBoya.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarBoya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarBoya.Location = New System.Drawing.Point(812, 402)
        Me.btnEliminarBoya.Name = "btnEliminarBoya"
        Me.btnEliminarBoya.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEliminarBoya.Size = New System.Drawing.Size(104, 24)
        Me.btnEliminarBoya.Style.BackColor = System.Drawing.Color.White
        Me.btnEliminarBoya.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEliminarBoya.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarBoya.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarBoya.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarBoya.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEliminarBoya.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEliminarBoya.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEliminarBoya.TabIndex = 285
        Me.btnEliminarBoya.Text = "Eliminar item"
        Me.btnEliminarBoya.UseVisualStyleBackColor = False
        '
        'btnAnyadirBoya
        '
        Me.btnAnyadirBoya.AccessibleName = "Button"
        Me.btnAnyadirBoya.BackColor = System.Drawing.Color.White
        Me.btnAnyadirBoya.Enabled = False
        Me.btnAnyadirBoya.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnyadirBoya.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnAnyadirBoya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirBoya.Location = New System.Drawing.Point(812, 364)
        Me.btnAnyadirBoya.Name = "btnAnyadirBoya"
        Me.btnAnyadirBoya.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnAnyadirBoya.Size = New System.Drawing.Size(104, 24)
        Me.btnAnyadirBoya.Style.BackColor = System.Drawing.Color.White
        Me.btnAnyadirBoya.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnAnyadirBoya.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirBoya.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirBoya.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAnyadirBoya.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnAnyadirBoya.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAnyadirBoya.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnAnyadirBoya.TabIndex = 284
        Me.btnAnyadirBoya.Text = "Añadir item"
        Me.btnAnyadirBoya.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(898, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 14)
        Me.Label3.TabIndex = 287
        Me.Label3.Text = "Kg."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(898, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 14)
        Me.Label1.TabIndex = 286
        Me.Label1.Text = "Kg."
        Me.Label1.Visible = False
        '
        'nudPc
        '
        Me.nudPc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.nudPc.Location = New System.Drawing.Point(648, 634)
        Me.nudPc.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nudPc.Name = "nudPc"
        Me.nudPc.Size = New System.Drawing.Size(61, 22)
        Me.nudPc.TabIndex = 276
        Me.nudPc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPc.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(722, 637)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 16)
        Me.Label25.TabIndex = 275
        Me.Label25.Text = "Kg."
        Me.Label25.Visible = False
        '
        'lblPc
        '
        Me.lblPc.AutoSize = True
        Me.lblPc.BackColor = System.Drawing.Color.Transparent
        Me.lblPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPc.Location = New System.Drawing.Point(488, 637)
        Me.lblPc.Name = "lblPc"
        Me.lblPc.Size = New System.Drawing.Size(156, 16)
        Me.lblPc.TabIndex = 272
        Me.lblPc.Text = "Contrapesos instalados :"
        Me.lblPc.Visible = False
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(418, 637)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(27, 16)
        Me.Label151.TabIndex = 270
        Me.Label151.Text = "Kg."
        Me.Label151.Visible = False
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label150.Location = New System.Drawing.Point(353, 637)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(12, 16)
        Me.Label150.TabIndex = 269
        Me.Label150.Text = "-"
        Me.Label150.Visible = False
        '
        'tabCadenas
        '
        Me.tabCadenas.Controls.Add(Me.pnlCadenas)
        Me.tabCadenas.Image = Nothing
        Me.tabCadenas.ImageSize = New System.Drawing.Size(16, 16)
        Me.tabCadenas.Location = New System.Drawing.Point(0, 28)
        Me.tabCadenas.Name = "tabCadenas"
        Me.tabCadenas.ShowCloseButton = True
        Me.tabCadenas.Size = New System.Drawing.Size(953, 610)
        Me.tabCadenas.TabIndex = 3
        Me.tabCadenas.Text = "FONDEO"
        Me.tabCadenas.ThemesEnabled = False
        '
        'pnlCadenas
        '
        Me.pnlCadenas.Controls.Add(Me.txtImgCadena)
        Me.pnlCadenas.Controls.Add(Me.txtWm)
        Me.pnlCadenas.Controls.Add(Me.lblCargaTrabajo)
        Me.pnlCadenas.Controls.Add(Me.lblPrecioKg)
        Me.pnlCadenas.Controls.Add(Me.lblLongitudEslabon)
        Me.pnlCadenas.Controls.Add(Me.cmbMoneda)
        Me.pnlCadenas.Controls.Add(Me.lblCargaRotura)
        Me.pnlCadenas.Controls.Add(Me.Label123)
        Me.pnlCadenas.Controls.Add(Me.lblAnchoeslabon)
        Me.pnlCadenas.Controls.Add(Me.Label116)
        Me.pnlCadenas.Controls.Add(Me.lblCalidadCadena)
        Me.pnlCadenas.Controls.Add(Me.Label126)
        Me.pnlCadenas.Controls.Add(Me.lblPesoKg)
        Me.pnlCadenas.Controls.Add(Me.Label115)
        Me.pnlCadenas.Controls.Add(Me.lblDiametroEslabon)
        Me.pnlCadenas.Controls.Add(Me.Label125)
        Me.pnlCadenas.Controls.Add(Me.lblFamiliaCadenas)
        Me.pnlCadenas.Controls.Add(Me.Label107)
        Me.pnlCadenas.Controls.Add(Me.cmbFamiliaCadenas)
        Me.pnlCadenas.Controls.Add(Me.txtPrecioKiloCadena)
        Me.pnlCadenas.Controls.Add(Me.btnCrearFamiliaCadenas)
        Me.pnlCadenas.Controls.Add(Me.txtGr)
        Me.pnlCadenas.Controls.Add(Me.btnEliminarFamiliaCadena)
        Me.pnlCadenas.Controls.Add(Me.txtTt)
        Me.pnlCadenas.Controls.Add(Me.txtD)
        Me.pnlCadenas.Controls.Add(Me.txtTr)
        Me.pnlCadenas.Controls.Add(Me.txtLe)
        Me.pnlCadenas.Controls.Add(Me.txtB)
        Me.pnlCadenas.Controls.Add(Me.gpnlCadenas)
        Me.pnlCadenas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCadenas.Location = New System.Drawing.Point(0, 0)
        Me.pnlCadenas.Name = "pnlCadenas"
        Me.pnlCadenas.Size = New System.Drawing.Size(953, 610)
        Me.pnlCadenas.TabIndex = 304
        '
        'txtImgCadena
        '
        Me.txtImgCadena.BackColor = System.Drawing.Color.White
        Me.txtImgCadena.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtImgCadena.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtImgCadena.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtImgCadena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtImgCadena.CanApplyTheme = False
        Me.txtImgCadena.CanOverrideStyle = True
        Me.txtImgCadena.CornerRadius = 3
        Me.txtImgCadena.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtImgCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImgCadena.Location = New System.Drawing.Point(499, 42)
        Me.txtImgCadena.Margin = New System.Windows.Forms.Padding(5)
        Me.txtImgCadena.MaxLength = 15
        Me.txtImgCadena.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtImgCadena.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtImgCadena.Name = "txtImgCadena"
        Me.txtImgCadena.Size = New System.Drawing.Size(116, 22)
        Me.txtImgCadena.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtImgCadena.TabIndex = 303
        Me.txtImgCadena.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtImgCadena.ThemeName = "Metro"
        Me.txtImgCadena.ThemesEnabled = False
        Me.txtImgCadena.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtImgCadena.ThemeStyle.CornerRadius = 3
        Me.txtImgCadena.UseBorderColorOnFocus = True
        Me.txtImgCadena.Visible = False
        '
        'txtWm
        '
        Me.txtWm.BackColor = System.Drawing.Color.White
        Me.txtWm.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtWm.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtWm.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtWm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWm.CanApplyTheme = False
        Me.txtWm.CanOverrideStyle = True
        Me.txtWm.CornerRadius = 3
        Me.txtWm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtWm.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWm.Location = New System.Drawing.Point(236, 78)
        Me.txtWm.Margin = New System.Windows.Forms.Padding(5)
        Me.txtWm.MaxLength = 15
        Me.txtWm.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtWm.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtWm.Name = "txtWm"
        Me.txtWm.Size = New System.Drawing.Size(64, 22)
        Me.txtWm.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtWm.TabIndex = 248
        Me.txtWm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtWm.ThemeName = "Metro"
        Me.txtWm.ThemesEnabled = False
        Me.txtWm.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtWm.ThemeStyle.CornerRadius = 3
        Me.txtWm.UseBorderColorOnFocus = True
        '
        'lblCargaTrabajo
        '
        Me.lblCargaTrabajo.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargaTrabajo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCargaTrabajo.Location = New System.Drawing.Point(49, 218)
        Me.lblCargaTrabajo.Name = "lblCargaTrabajo"
        Me.lblCargaTrabajo.Size = New System.Drawing.Size(186, 14)
        Me.lblCargaTrabajo.TabIndex = 251
        Me.lblCargaTrabajo.Text = "Carga de trabajo (Tt) :"
        Me.lblCargaTrabajo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrecioKg
        '
        Me.lblPrecioKg.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioKg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPrecioKg.Location = New System.Drawing.Point(43, 272)
        Me.lblPrecioKg.Name = "lblPrecioKg"
        Me.lblPrecioKg.Size = New System.Drawing.Size(192, 14)
        Me.lblPrecioKg.TabIndex = 250
        Me.lblPrecioKg.Text = "Precio por kilo :"
        Me.lblPrecioKg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLongitudEslabon
        '
        Me.lblLongitudEslabon.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitudEslabon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblLongitudEslabon.Location = New System.Drawing.Point(55, 137)
        Me.lblLongitudEslabon.Name = "lblLongitudEslabon"
        Me.lblLongitudEslabon.Size = New System.Drawing.Size(180, 14)
        Me.lblLongitudEslabon.TabIndex = 256
        Me.lblLongitudEslabon.Text = "Longitud eslabón (Le) :"
        Me.lblLongitudEslabon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbMoneda
        '
        Me.cmbMoneda.AllowDropDownResize = False
        Me.cmbMoneda.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbMoneda.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMoneda.Location = New System.Drawing.Point(305, 267)
        Me.cmbMoneda.Name = "cmbMoneda"
        Me.cmbMoneda.Size = New System.Drawing.Size(44, 22)
        Me.cmbMoneda.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbMoneda.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbMoneda.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbMoneda.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbMoneda.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMoneda.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbMoneda.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbMoneda.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbMoneda.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbMoneda.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMoneda.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbMoneda.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMoneda.TabIndex = 298
        '
        'lblCargaRotura
        '
        Me.lblCargaRotura.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargaRotura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCargaRotura.Location = New System.Drawing.Point(52, 191)
        Me.lblCargaRotura.Name = "lblCargaRotura"
        Me.lblCargaRotura.Size = New System.Drawing.Size(183, 14)
        Me.lblCargaRotura.TabIndex = 252
        Me.lblCargaRotura.Text = "Carga de rotura (Tr):"
        Me.lblCargaRotura.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label123.Location = New System.Drawing.Point(306, 164)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(32, 14)
        Me.Label123.TabIndex = 294
        Me.Label123.Text = "mm."
        '
        'lblAnchoeslabon
        '
        Me.lblAnchoeslabon.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnchoeslabon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblAnchoeslabon.Location = New System.Drawing.Point(55, 164)
        Me.lblAnchoeslabon.Name = "lblAnchoeslabon"
        Me.lblAnchoeslabon.Size = New System.Drawing.Size(180, 14)
        Me.lblAnchoeslabon.TabIndex = 257
        Me.lblAnchoeslabon.Text = "Ancho eslabón (B) :"
        Me.lblAnchoeslabon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(306, 220)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(27, 14)
        Me.Label116.TabIndex = 297
        Me.Label116.Text = "KN."
        '
        'lblCalidadCadena
        '
        Me.lblCalidadCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalidadCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblCalidadCadena.Location = New System.Drawing.Point(46, 245)
        Me.lblCalidadCadena.Name = "lblCalidadCadena"
        Me.lblCalidadCadena.Size = New System.Drawing.Size(189, 14)
        Me.lblCalidadCadena.TabIndex = 255
        Me.lblCalidadCadena.Text = "Calidad cadena (Gr) :"
        Me.lblCalidadCadena.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(308, 83)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(25, 14)
        Me.Label126.TabIndex = 292
        Me.Label126.Text = "Kg."
        '
        'lblPesoKg
        '
        Me.lblPesoKg.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesoKg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPesoKg.Location = New System.Drawing.Point(28, 83)
        Me.lblPesoKg.Name = "lblPesoKg"
        Me.lblPesoKg.Size = New System.Drawing.Size(207, 14)
        Me.lblPesoKg.TabIndex = 254
        Me.lblPesoKg.Text = "Peso por metro lineal seco (Wm) :"
        Me.lblPesoKg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label115.Location = New System.Drawing.Point(306, 192)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(27, 14)
        Me.Label115.TabIndex = 296
        Me.Label115.Text = "KN."
        '
        'lblDiametroEslabon
        '
        Me.lblDiametroEslabon.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiametroEslabon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblDiametroEslabon.Location = New System.Drawing.Point(46, 111)
        Me.lblDiametroEslabon.Name = "lblDiametroEslabon"
        Me.lblDiametroEslabon.Size = New System.Drawing.Size(189, 14)
        Me.lblDiametroEslabon.TabIndex = 253
        Me.lblDiametroEslabon.Text = "Diámetro eslabón (d) :"
        Me.lblDiametroEslabon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(306, 113)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(32, 14)
        Me.Label125.TabIndex = 293
        Me.Label125.Text = "mm."
        '
        'lblFamiliaCadenas
        '
        Me.lblFamiliaCadenas.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFamiliaCadenas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblFamiliaCadenas.Location = New System.Drawing.Point(46, 54)
        Me.lblFamiliaCadenas.Name = "lblFamiliaCadenas"
        Me.lblFamiliaCadenas.Size = New System.Drawing.Size(54, 14)
        Me.lblFamiliaCadenas.TabIndex = 249
        Me.lblFamiliaCadenas.Text = "Familia :"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Label107.Location = New System.Drawing.Point(306, 139)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(32, 14)
        Me.Label107.TabIndex = 295
        Me.Label107.Text = "mm."
        '
        'cmbFamiliaCadenas
        '
        Me.cmbFamiliaCadenas.AllowDropDownResize = False
        Me.cmbFamiliaCadenas.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbFamiliaCadenas.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaCadenas.Location = New System.Drawing.Point(106, 50)
        Me.cmbFamiliaCadenas.Name = "cmbFamiliaCadenas"
        Me.cmbFamiliaCadenas.Size = New System.Drawing.Size(194, 22)
        Me.cmbFamiliaCadenas.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbFamiliaCadenas.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbFamiliaCadenas.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbFamiliaCadenas.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbFamiliaCadenas.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaCadenas.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White
        Me.cmbFamiliaCadenas.Style.ReadOnlyEditorStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbFamiliaCadenas.Style.ReadOnlyEditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbFamiliaCadenas.Style.ReadOnlyEditorStyle.FocusedCuesColor = System.Drawing.Color.White
        Me.cmbFamiliaCadenas.Style.ReadOnlyEditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaCadenas.Style.TokenStyle.CloseButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbFamiliaCadenas.Style.TokenStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFamiliaCadenas.TabIndex = 258
        '
        'txtPrecioKiloCadena
        '
        Me.txtPrecioKiloCadena.BackColor = System.Drawing.Color.White
        Me.txtPrecioKiloCadena.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtPrecioKiloCadena.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtPrecioKiloCadena.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPrecioKiloCadena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioKiloCadena.CanApplyTheme = False
        Me.txtPrecioKiloCadena.CanOverrideStyle = True
        Me.txtPrecioKiloCadena.CornerRadius = 3
        Me.txtPrecioKiloCadena.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPrecioKiloCadena.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioKiloCadena.Location = New System.Drawing.Point(236, 267)
        Me.txtPrecioKiloCadena.Margin = New System.Windows.Forms.Padding(5)
        Me.txtPrecioKiloCadena.MaxLength = 15
        Me.txtPrecioKiloCadena.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtPrecioKiloCadena.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtPrecioKiloCadena.Name = "txtPrecioKiloCadena"
        Me.txtPrecioKiloCadena.Size = New System.Drawing.Size(64, 22)
        Me.txtPrecioKiloCadena.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtPrecioKiloCadena.TabIndex = 255
        Me.txtPrecioKiloCadena.Text = "0"
        Me.txtPrecioKiloCadena.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPrecioKiloCadena.ThemeName = "Metro"
        Me.txtPrecioKiloCadena.ThemesEnabled = False
        Me.txtPrecioKiloCadena.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtPrecioKiloCadena.ThemeStyle.CornerRadius = 3
        Me.txtPrecioKiloCadena.UseBorderColorOnFocus = True
        '
        'btnCrearFamiliaCadenas
        '
        Me.btnCrearFamiliaCadenas.AccessibleName = "Button"
        Me.btnCrearFamiliaCadenas.BackColor = System.Drawing.Color.White
        Me.btnCrearFamiliaCadenas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCrearFamiliaCadenas.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCrearFamiliaCadenas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCrearFamiliaCadenas.Location = New System.Drawing.Point(342, 46)
        Me.btnCrearFamiliaCadenas.Name = "btnCrearFamiliaCadenas"
        Me.btnCrearFamiliaCadenas.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnCrearFamiliaCadenas.Size = New System.Drawing.Size(108, 24)
        Me.btnCrearFamiliaCadenas.Style.BackColor = System.Drawing.Color.White
        Me.btnCrearFamiliaCadenas.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnCrearFamiliaCadenas.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCrearFamiliaCadenas.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCrearFamiliaCadenas.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCrearFamiliaCadenas.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnCrearFamiliaCadenas.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnCrearFamiliaCadenas.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnCrearFamiliaCadenas.TabIndex = 283
        Me.btnCrearFamiliaCadenas.Text = "Crear familia"
        Me.btnCrearFamiliaCadenas.UseVisualStyleBackColor = False
        '
        'txtGr
        '
        Me.txtGr.BackColor = System.Drawing.Color.White
        Me.txtGr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtGr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtGr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtGr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGr.CanApplyTheme = False
        Me.txtGr.CanOverrideStyle = True
        Me.txtGr.CornerRadius = 3
        Me.txtGr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtGr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGr.Location = New System.Drawing.Point(236, 240)
        Me.txtGr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtGr.MaxLength = 15
        Me.txtGr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtGr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtGr.Name = "txtGr"
        Me.txtGr.Size = New System.Drawing.Size(64, 22)
        Me.txtGr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtGr.TabIndex = 254
        Me.txtGr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGr.ThemeName = "Metro"
        Me.txtGr.ThemesEnabled = False
        Me.txtGr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtGr.ThemeStyle.CornerRadius = 3
        Me.txtGr.UseBorderColorOnFocus = True
        '
        'btnEliminarFamiliaCadena
        '
        Me.btnEliminarFamiliaCadena.AccessibleName = "Button"
        Me.btnEliminarFamiliaCadena.BackColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaCadena.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarFamiliaCadena.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarFamiliaCadena.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarFamiliaCadena.Location = New System.Drawing.Point(342, 77)
        Me.btnEliminarFamiliaCadena.Name = "btnEliminarFamiliaCadena"
        Me.btnEliminarFamiliaCadena.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEliminarFamiliaCadena.Size = New System.Drawing.Size(108, 24)
        Me.btnEliminarFamiliaCadena.Style.BackColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaCadena.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaCadena.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarFamiliaCadena.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarFamiliaCadena.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarFamiliaCadena.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaCadena.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEliminarFamiliaCadena.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEliminarFamiliaCadena.TabIndex = 284
        Me.btnEliminarFamiliaCadena.Text = "Eliminar familia"
        Me.btnEliminarFamiliaCadena.UseVisualStyleBackColor = False
        '
        'txtTt
        '
        Me.txtTt.BackColor = System.Drawing.Color.White
        Me.txtTt.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtTt.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtTt.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtTt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTt.CanApplyTheme = False
        Me.txtTt.CanOverrideStyle = True
        Me.txtTt.CornerRadius = 3
        Me.txtTt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTt.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTt.Location = New System.Drawing.Point(236, 213)
        Me.txtTt.Margin = New System.Windows.Forms.Padding(5)
        Me.txtTt.MaxLength = 15
        Me.txtTt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtTt.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtTt.Name = "txtTt"
        Me.txtTt.Size = New System.Drawing.Size(64, 22)
        Me.txtTt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtTt.TabIndex = 253
        Me.txtTt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTt.ThemeName = "Metro"
        Me.txtTt.ThemesEnabled = False
        Me.txtTt.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtTt.ThemeStyle.CornerRadius = 3
        Me.txtTt.UseBorderColorOnFocus = True
        '
        'txtD
        '
        Me.txtD.BackColor = System.Drawing.Color.White
        Me.txtD.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtD.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD.CanApplyTheme = False
        Me.txtD.CanOverrideStyle = True
        Me.txtD.CornerRadius = 3
        Me.txtD.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtD.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD.Location = New System.Drawing.Point(236, 105)
        Me.txtD.Margin = New System.Windows.Forms.Padding(5)
        Me.txtD.MaxLength = 15
        Me.txtD.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtD.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(64, 22)
        Me.txtD.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtD.TabIndex = 249
        Me.txtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtD.ThemeName = "Metro"
        Me.txtD.ThemesEnabled = False
        Me.txtD.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtD.ThemeStyle.CornerRadius = 3
        Me.txtD.UseBorderColorOnFocus = True
        '
        'txtTr
        '
        Me.txtTr.BackColor = System.Drawing.Color.White
        Me.txtTr.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtTr.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtTr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtTr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTr.CanApplyTheme = False
        Me.txtTr.CanOverrideStyle = True
        Me.txtTr.CornerRadius = 3
        Me.txtTr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTr.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTr.Location = New System.Drawing.Point(236, 186)
        Me.txtTr.Margin = New System.Windows.Forms.Padding(5)
        Me.txtTr.MaxLength = 15
        Me.txtTr.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtTr.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtTr.Name = "txtTr"
        Me.txtTr.Size = New System.Drawing.Size(64, 22)
        Me.txtTr.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtTr.TabIndex = 252
        Me.txtTr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTr.ThemeName = "Metro"
        Me.txtTr.ThemesEnabled = False
        Me.txtTr.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtTr.ThemeStyle.CornerRadius = 3
        Me.txtTr.UseBorderColorOnFocus = True
        '
        'txtLe
        '
        Me.txtLe.BackColor = System.Drawing.Color.White
        Me.txtLe.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtLe.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtLe.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLe.CanApplyTheme = False
        Me.txtLe.CanOverrideStyle = True
        Me.txtLe.CornerRadius = 3
        Me.txtLe.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtLe.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLe.Location = New System.Drawing.Point(236, 132)
        Me.txtLe.Margin = New System.Windows.Forms.Padding(5)
        Me.txtLe.MaxLength = 15
        Me.txtLe.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtLe.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtLe.Name = "txtLe"
        Me.txtLe.Size = New System.Drawing.Size(64, 22)
        Me.txtLe.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtLe.TabIndex = 250
        Me.txtLe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLe.ThemeName = "Metro"
        Me.txtLe.ThemesEnabled = False
        Me.txtLe.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtLe.ThemeStyle.CornerRadius = 3
        Me.txtLe.UseBorderColorOnFocus = True
        '
        'txtB
        '
        Me.txtB.BackColor = System.Drawing.Color.White
        Me.txtB.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtB.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtB.CanApplyTheme = False
        Me.txtB.CanOverrideStyle = True
        Me.txtB.CornerRadius = 3
        Me.txtB.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtB.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB.Location = New System.Drawing.Point(236, 159)
        Me.txtB.Margin = New System.Windows.Forms.Padding(5)
        Me.txtB.MaxLength = 15
        Me.txtB.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtB.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(64, 22)
        Me.txtB.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtB.TabIndex = 251
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtB.ThemeName = "Metro"
        Me.txtB.ThemesEnabled = False
        Me.txtB.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtB.ThemeStyle.CornerRadius = 3
        Me.txtB.UseBorderColorOnFocus = True
        '
        'gpnlCadenas
        '
        Me.gpnlCadenas.BackColor = System.Drawing.Color.Transparent
        Me.gpnlCadenas.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlCadenas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlCadenas.BorderGap = 5
        Me.gpnlCadenas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlCadenas.Controls.Add(Me.pboxCadena)
        Me.gpnlCadenas.Controls.Add(Me.gboxDefPesoMuerto)
        Me.gpnlCadenas.Controls.Add(Me.btnEliminarCadena)
        Me.gpnlCadenas.Controls.Add(Me.dgvModelosCadena)
        Me.gpnlCadenas.Controls.Add(Me.btnAnyadirCadena)
        Me.gpnlCadenas.CornerRadius = 0
        Me.gpnlCadenas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpnlCadenas.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlCadenas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlCadenas.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlCadenas.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlCadenas.Location = New System.Drawing.Point(0, 0)
        Me.gpnlCadenas.Name = "gpnlCadenas"
        Me.gpnlCadenas.Size = New System.Drawing.Size(953, 610)
        Me.gpnlCadenas.TabIndex = 304
        Me.gpnlCadenas.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlCadenas.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlCadenas.ThemeStyle.BorderThickness = 1
        Me.gpnlCadenas.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'pboxCadena
        '
        Me.pboxCadena.BackgroundImage = CType(resources.GetObject("pboxCadena.BackgroundImage"), System.Drawing.Image)
        Me.pboxCadena.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxCadena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pboxCadena.Location = New System.Drawing.Point(742, 23)
        Me.pboxCadena.Name = "pboxCadena"
        Me.pboxCadena.Size = New System.Drawing.Size(170, 203)
        Me.pboxCadena.TabIndex = 302
        Me.pboxCadena.TabStop = False
        '
        'gboxDefPesoMuerto
        '
        Me.gboxDefPesoMuerto.BackColor = System.Drawing.Color.Transparent
        Me.gboxDefPesoMuerto.Border = New System.Windows.Forms.Padding(12)
        Me.gboxDefPesoMuerto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDefPesoMuerto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxDefPesoMuerto.Controls.Add(Me.cmbTipoMaterial)
        Me.gboxDefPesoMuerto.Controls.Add(Me.Label28)
        Me.gboxDefPesoMuerto.CornerRadius = 5
        Me.gboxDefPesoMuerto.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxDefPesoMuerto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDefPesoMuerto.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxDefPesoMuerto.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDefPesoMuerto.Location = New System.Drawing.Point(411, 137)
        Me.gboxDefPesoMuerto.Name = "gboxDefPesoMuerto"
        Me.gboxDefPesoMuerto.Size = New System.Drawing.Size(310, 100)
        Me.gboxDefPesoMuerto.TabIndex = 217
        Me.gboxDefPesoMuerto.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDefPesoMuerto.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxDefPesoMuerto.ThemeStyle.BorderThickness = 3
        Me.gboxDefPesoMuerto.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        '
        'cmbTipoMaterial
        '
        Me.cmbTipoMaterial.AllowDropDownResize = False
        Me.cmbTipoMaterial.DropDownStyle = Syncfusion.WinForms.ListView.Enums.DropDownStyle.DropDownList
        Me.cmbTipoMaterial.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoMaterial.Location = New System.Drawing.Point(116, 46)
        Me.cmbTipoMaterial.Name = "cmbTipoMaterial"
        Me.cmbTipoMaterial.Size = New System.Drawing.Size(165, 22)
        Me.cmbTipoMaterial.Style.DropDownButtonStyle.PressedBackColor = System.Drawing.Color.White
        Me.cmbTipoMaterial.Style.DropDownStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmbTipoMaterial.Style.DropDownStyle.GripperForeColor = System.Drawing.Color.White
        Me.cmbTipoMaterial.Style.EditorStyle.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.cmbTipoMaterial.Style.EditorStyle.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoMaterial.Style.ReadOnlyEditorStyle.BackColor = System.Drawing.Color.White

    End Sub
End Class
