Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.txtCvc.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCvc.Location = New System.Drawing.Point(166, 35)
        Me.txtCvc.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCvc.MaxLength = 15
        Me.txtCvc.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCvc.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCvc.Name = "txtCvc"
        Me.txtCvc.Size = New System.Drawing.Size(43, 22)
        Me.txtCvc.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCvc.TabIndex = 248
        Me.txtCvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCvc.ThemeName = "Metro"
        Me.txtCvc.ThemesEnabled = False
        Me.txtCvc.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCvc.ThemeStyle.CornerRadius = 3
        Me.txtCvc.UseBorderColorOnFocus = True
        Me.lblCoefSupCilindricaAire.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefSupCilindricaAire.Location = New System.Drawing.Point(24, 39)
        Me.lblCoefSupCilindricaAire.Name = "lblCoefSupCilindricaAire"
        Me.lblCoefSupCilindricaAire.Size = New System.Drawing.Size(132, 14)
        Me.lblCoefSupCilindricaAire.TabIndex = 3
        Me.lblCoefSupCilindricaAire.Text = "Sup. Cilíndrica :"
        Me.lblCoefSupCilindricaAire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoefSupPlanaAire.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefSupPlanaAire.Location = New System.Drawing.Point(27, 67)
        Me.lblCoefSupPlanaAire.Name = "lblCoefSupPlanaAire"
        Me.lblCoefSupPlanaAire.Size = New System.Drawing.Size(129, 14)
        Me.lblCoefSupPlanaAire.TabIndex = 4
        Me.lblCoefSupPlanaAire.Text = "Sup. Plana :"
        Me.lblCoefSupPlanaAire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoefSupReticuladaAire.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefSupReticuladaAire.Location = New System.Drawing.Point(24, 95)
        Me.lblCoefSupReticuladaAire.Name = "lblCoefSupReticuladaAire"
        Me.lblCoefSupReticuladaAire.Size = New System.Drawing.Size(132, 14)
        Me.lblCoefSupReticuladaAire.TabIndex = 5
        Me.lblCoefSupReticuladaAire.Text = "Sup. Reticulada :"
        Me.lblCoefSupReticuladaAire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoefSupEsfericaAire.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefSupEsfericaAire.Location = New System.Drawing.Point(27, 123)
        Me.lblCoefSupEsfericaAire.Name = "lblCoefSupEsfericaAire"
        Me.lblCoefSupEsfericaAire.Size = New System.Drawing.Size(129, 14)
        Me.lblCoefSupEsfericaAire.TabIndex = 6
        Me.lblCoefSupEsfericaAire.Text = "Sup. Esférica :"
        Me.lblCoefSupEsfericaAire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gboxCoeficientesSeg1.BackColor = System.Drawing.Color.Transparent
        Me.gboxCoeficientesSeg1.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCoeficientesSeg1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesSeg1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCoeficientesSeg1.Controls.Add(Me.txtCS_Expuesto)
        Me.gboxCoeficientesSeg1.Controls.Add(Me.txtCS_MarAbto)
        Me.gboxCoeficientesSeg1.Controls.Add(Me.txtCS_Protegido)
        Me.gboxCoeficientesSeg1.Controls.Add(Me.Label43)
        Me.gboxCoeficientesSeg1.Controls.Add(Me.Label44)
        Me.gboxCoeficientesSeg1.Controls.Add(Me.Label45)
        Me.gboxCoeficientesSeg1.CornerRadius = 5
        Me.gboxCoeficientesSeg1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCoeficientesSeg1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesSeg1.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCoeficientesSeg1.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesSeg1.Location = New System.Drawing.Point(9, 354)
        Me.gboxCoeficientesSeg1.Name = "gboxCoeficientesSeg1"
        Me.gboxCoeficientesSeg1.Size = New System.Drawing.Size(326, 135)
        Me.gboxCoeficientesSeg1.TabIndex = 229
        Me.gboxCoeficientesSeg1.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesSeg1.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesSeg1.ThemeStyle.BorderThickness = 3
        Me.gboxCoeficientesSeg1.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_Expuesto.BackColor = System.Drawing.Color.White
        Me.txtCS_Expuesto.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCS_Expuesto.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCS_Expuesto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_Expuesto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCS_Expuesto.CanApplyTheme = False
        Me.txtCS_Expuesto.CanOverrideStyle = True
        Me.txtCS_Expuesto.CornerRadius = 3
        Me.txtCS_Expuesto.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCS_Expuesto.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_Expuesto.Location = New System.Drawing.Point(172, 90)
        Me.txtCS_Expuesto.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCS_Expuesto.MaxLength = 15
        Me.txtCS_Expuesto.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_Expuesto.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCS_Expuesto.Name = "txtCS_Expuesto"
        Me.txtCS_Expuesto.Size = New System.Drawing.Size(43, 22)
        Me.txtCS_Expuesto.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCS_Expuesto.TabIndex = 250
        Me.txtCS_Expuesto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCS_Expuesto.ThemeName = "Metro"
        Me.txtCS_Expuesto.ThemesEnabled = False
        Me.txtCS_Expuesto.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCS_Expuesto.ThemeStyle.CornerRadius = 3
        Me.txtCS_Expuesto.UseBorderColorOnFocus = True
        Me.txtCS_MarAbto.BackColor = System.Drawing.Color.White
        Me.txtCS_MarAbto.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCS_MarAbto.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCS_MarAbto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_MarAbto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCS_MarAbto.CanApplyTheme = False
        Me.txtCS_MarAbto.CanOverrideStyle = True
        Me.txtCS_MarAbto.CornerRadius = 3
        Me.txtCS_MarAbto.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCS_MarAbto.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_MarAbto.Location = New System.Drawing.Point(172, 61)
        Me.txtCS_MarAbto.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCS_MarAbto.MaxLength = 15
        Me.txtCS_MarAbto.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_MarAbto.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCS_MarAbto.Name = "txtCS_MarAbto"
        Me.txtCS_MarAbto.Size = New System.Drawing.Size(43, 22)
        Me.txtCS_MarAbto.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCS_MarAbto.TabIndex = 249
        Me.txtCS_MarAbto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCS_MarAbto.ThemeName = "Metro"
        Me.txtCS_MarAbto.ThemesEnabled = False
        Me.txtCS_MarAbto.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCS_MarAbto.ThemeStyle.CornerRadius = 3
        Me.txtCS_MarAbto.UseBorderColorOnFocus = True
        Me.txtCS_Protegido.BackColor = System.Drawing.Color.White
        Me.txtCS_Protegido.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCS_Protegido.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCS_Protegido.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_Protegido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCS_Protegido.CanApplyTheme = False
        Me.txtCS_Protegido.CanOverrideStyle = True
        Me.txtCS_Protegido.CornerRadius = 3
        Me.txtCS_Protegido.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCS_Protegido.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_Protegido.Location = New System.Drawing.Point(172, 31)
        Me.txtCS_Protegido.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCS_Protegido.MaxLength = 15
        Me.txtCS_Protegido.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCS_Protegido.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCS_Protegido.Name = "txtCS_Protegido"
        Me.txtCS_Protegido.Size = New System.Drawing.Size(43, 22)
        Me.txtCS_Protegido.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCS_Protegido.TabIndex = 248
        Me.txtCS_Protegido.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCS_Protegido.ThemeName = "Metro"
        Me.txtCS_Protegido.ThemesEnabled = False
        Me.txtCS_Protegido.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCS_Protegido.ThemeStyle.CornerRadius = 3
        Me.txtCS_Protegido.UseBorderColorOnFocus = True
        Me.Label43.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(32, 35)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(136, 14)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Protegido :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(32, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(136, 14)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Mar abierto :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(32, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(136, 14)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "Expuesto :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gboxCoeficientesAgua.BackColor = System.Drawing.Color.Transparent
        Me.gboxCoeficientesAgua.Border = New System.Windows.Forms.Padding(12)
        Me.gboxCoeficientesAgua.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAgua.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxCoeficientesAgua.Controls.Add(Me.txtCap)
        Me.gboxCoeficientesAgua.Controls.Add(Me.txtCac)
        Me.gboxCoeficientesAgua.Controls.Add(Me.txtK_i_a)
        Me.gboxCoeficientesAgua.Controls.Add(Me.lblInerciaAgua)
        Me.gboxCoeficientesAgua.Controls.Add(Me.lblCoefSupcilindricaAgua)
        Me.gboxCoeficientesAgua.Controls.Add(Me.lblCoefSupPlanaAgua)
        Me.gboxCoeficientesAgua.CornerRadius = 5
        Me.gboxCoeficientesAgua.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCoeficientesAgua.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAgua.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxCoeficientesAgua.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAgua.Location = New System.Drawing.Point(9, 179)
        Me.gboxCoeficientesAgua.Name = "gboxCoeficientesAgua"
        Me.gboxCoeficientesAgua.Size = New System.Drawing.Size(326, 169)
        Me.gboxCoeficientesAgua.TabIndex = 228
        Me.gboxCoeficientesAgua.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAgua.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxCoeficientesAgua.ThemeStyle.BorderThickness = 3
        Me.gboxCoeficientesAgua.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCap.BackColor = System.Drawing.Color.White
        Me.txtCap.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCap.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCap.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCap.CanApplyTheme = False
        Me.txtCap.CanOverrideStyle = True
        Me.txtCap.CornerRadius = 3
        Me.txtCap.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCap.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCap.Location = New System.Drawing.Point(172, 124)
        Me.txtCap.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCap.MaxLength = 15
        Me.txtCap.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCap.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCap.Name = "txtCap"
        Me.txtCap.Size = New System.Drawing.Size(43, 22)
        Me.txtCap.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCap.TabIndex = 250
        Me.txtCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCap.ThemeName = "Metro"
        Me.txtCap.ThemesEnabled = False
        Me.txtCap.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCap.ThemeStyle.CornerRadius = 3
        Me.txtCap.UseBorderColorOnFocus = True
        Me.txtCac.BackColor = System.Drawing.Color.White
        Me.txtCac.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtCac.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtCac.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCac.CanApplyTheme = False
        Me.txtCac.CanOverrideStyle = True
        Me.txtCac.CornerRadius = 3
        Me.txtCac.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCac.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCac.Location = New System.Drawing.Point(172, 97)
        Me.txtCac.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCac.MaxLength = 15
        Me.txtCac.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtCac.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtCac.Name = "txtCac"
        Me.txtCac.Size = New System.Drawing.Size(43, 22)
        Me.txtCac.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtCac.TabIndex = 249
        Me.txtCac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCac.ThemeName = "Metro"
        Me.txtCac.ThemesEnabled = False
        Me.txtCac.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtCac.ThemeStyle.CornerRadius = 3
        Me.txtCac.UseBorderColorOnFocus = True
        Me.txtK_i_a.BackColor = System.Drawing.Color.White
        Me.txtK_i_a.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtK_i_a.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtK_i_a.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtK_i_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtK_i_a.CanApplyTheme = False
        Me.txtK_i_a.CanOverrideStyle = True
        Me.txtK_i_a.CornerRadius = 3
        Me.txtK_i_a.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtK_i_a.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK_i_a.Location = New System.Drawing.Point(172, 56)
        Me.txtK_i_a.Margin = New System.Windows.Forms.Padding(5)
        Me.txtK_i_a.MaxLength = 15
        Me.txtK_i_a.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtK_i_a.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtK_i_a.Name = "txtK_i_a"
        Me.txtK_i_a.Size = New System.Drawing.Size(43, 22)
        Me.txtK_i_a.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtK_i_a.TabIndex = 248
        Me.txtK_i_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtK_i_a.ThemeName = "Metro"
        Me.txtK_i_a.ThemesEnabled = False
        Me.txtK_i_a.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtK_i_a.ThemeStyle.CornerRadius = 3
        Me.txtK_i_a.UseBorderColorOnFocus = True
        Me.lblInerciaAgua.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInerciaAgua.Location = New System.Drawing.Point(21, 60)
        Me.lblInerciaAgua.Name = "lblInerciaAgua"
        Me.lblInerciaAgua.Size = New System.Drawing.Size(147, 14)
        Me.lblInerciaAgua.TabIndex = 4
        Me.lblInerciaAgua.Text = "INERCIA DEL AGUA :"
        Me.lblInerciaAgua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoefSupcilindricaAgua.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefSupcilindricaAgua.Location = New System.Drawing.Point(24, 101)
        Me.lblCoefSupcilindricaAgua.Name = "lblCoefSupcilindricaAgua"
        Me.lblCoefSupcilindricaAgua.Size = New System.Drawing.Size(143, 14)
        Me.lblCoefSupcilindricaAgua.TabIndex = 5
        Me.lblCoefSupcilindricaAgua.Text = "Sup. Cilíndrica :"
        Me.lblCoefSupcilindricaAgua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoefSupPlanaAgua.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefSupPlanaAgua.Location = New System.Drawing.Point(25, 128)
        Me.lblCoefSupPlanaAgua.Name = "lblCoefSupPlanaAgua"
        Me.lblCoefSupPlanaAgua.Size = New System.Drawing.Size(142, 14)
        Me.lblCoefSupPlanaAgua.TabIndex = 6
        Me.lblCoefSupPlanaAgua.Text = "Sup. plana :"
        Me.lblCoefSupPlanaAgua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gboxParametrosGenerales.BackColor = System.Drawing.Color.Transparent
        Me.gboxParametrosGenerales.Border = New System.Windows.Forms.Padding(12)
        Me.gboxParametrosGenerales.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxParametrosGenerales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gboxParametrosGenerales.Controls.Add(Me.txtDh)
        Me.gboxParametrosGenerales.Controls.Add(Me.txtP_as)
        Me.gboxParametrosGenerales.Controls.Add(Me.txtDa)
        Me.gboxParametrosGenerales.Controls.Add(Me.Label2)
        Me.gboxParametrosGenerales.Controls.Add(Me.lblDensidadAgua)
        Me.gboxParametrosGenerales.Controls.Add(Me.Label42)
        Me.gboxParametrosGenerales.Controls.Add(Me.Label140)
        Me.gboxParametrosGenerales.Controls.Add(Me.Label139)
        Me.gboxParametrosGenerales.Controls.Add(Me.lblDensidadAire)
        Me.gboxParametrosGenerales.CornerRadius = 5
        Me.gboxParametrosGenerales.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxParametrosGenerales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxParametrosGenerales.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gboxParametrosGenerales.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxParametrosGenerales.Location = New System.Drawing.Point(9, 10)
        Me.gboxParametrosGenerales.Name = "gboxParametrosGenerales"
        Me.gboxParametrosGenerales.Size = New System.Drawing.Size(326, 163)
        Me.gboxParametrosGenerales.TabIndex = 227
        Me.gboxParametrosGenerales.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxParametrosGenerales.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gboxParametrosGenerales.ThemeStyle.BorderThickness = 3
        Me.gboxParametrosGenerales.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDh.BackColor = System.Drawing.Color.White
        Me.txtDh.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDh.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDh.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDh.CanApplyTheme = False
        Me.txtDh.CanOverrideStyle = True
        Me.txtDh.CornerRadius = 3
        Me.txtDh.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDh.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDh.Location = New System.Drawing.Point(172, 105)
        Me.txtDh.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDh.MaxLength = 15
        Me.txtDh.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDh.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDh.Name = "txtDh"
        Me.txtDh.Size = New System.Drawing.Size(43, 22)
        Me.txtDh.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDh.TabIndex = 247
        Me.txtDh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDh.ThemeName = "Metro"
        Me.txtDh.ThemesEnabled = False
        Me.txtDh.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDh.ThemeStyle.CornerRadius = 3
        Me.txtDh.UseBorderColorOnFocus = True
        Me.txtP_as.BackColor = System.Drawing.Color.White
        Me.txtP_as.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtP_as.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtP_as.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtP_as.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtP_as.CanApplyTheme = False
        Me.txtP_as.CanOverrideStyle = True
        Me.txtP_as.CornerRadius = 3
        Me.txtP_as.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtP_as.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP_as.Location = New System.Drawing.Point(172, 75)
        Me.txtP_as.Margin = New System.Windows.Forms.Padding(5)
        Me.txtP_as.MaxLength = 15
        Me.txtP_as.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtP_as.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtP_as.Name = "txtP_as"
        Me.txtP_as.Size = New System.Drawing.Size(43, 22)
        Me.txtP_as.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtP_as.TabIndex = 246
        Me.txtP_as.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtP_as.ThemeName = "Metro"
        Me.txtP_as.ThemesEnabled = False
        Me.txtP_as.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtP_as.ThemeStyle.CornerRadius = 3
        Me.txtP_as.UseBorderColorOnFocus = True
        Me.txtDa.BackColor = System.Drawing.Color.White
        Me.txtDa.BeforeTouchSize = New System.Drawing.Size(389, 155)
        Me.txtDa.Border3DStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.txtDa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDa.CanApplyTheme = False
        Me.txtDa.CanOverrideStyle = True
        Me.txtDa.CornerRadius = 3
        Me.txtDa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDa.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDa.Location = New System.Drawing.Point(172, 45)
        Me.txtDa.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDa.MaxLength = 15
        Me.txtDa.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtDa.MinimumSize = New System.Drawing.Size(10, 6)
        Me.txtDa.Name = "txtDa"
        Me.txtDa.Size = New System.Drawing.Size(43, 22)
        Me.txtDa.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.txtDa.TabIndex = 245
        Me.txtDa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDa.ThemeName = "Metro"
        Me.txtDa.ThemesEnabled = False
        Me.txtDa.ThemeStyle.BorderColor = System.Drawing.Color.Red
        Me.txtDa.ThemeStyle.CornerRadius = 3
        Me.txtDa.UseBorderColorOnFocus = True
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(217, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 14)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Kg/m3"
        Me.lblDensidadAgua.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensidadAgua.Location = New System.Drawing.Point(21, 79)
        Me.lblDensidadAgua.Name = "lblDensidadAgua"
        Me.lblDensidadAgua.Size = New System.Drawing.Size(146, 14)
        Me.lblDensidadAgua.TabIndex = 8
        Me.lblDensidadAgua.Text = "Densidad del agua :"
        Me.lblDensidadAgua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(24, 109)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(143, 14)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "Densidad del hormigón :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(217, 80)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(45, 14)
        Me.Label140.TabIndex = 9
        Me.Label140.Text = "Kg/m3"
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(217, 49)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(45, 14)
        Me.Label139.TabIndex = 10
        Me.Label139.Text = "Kg/m3"
        Me.lblDensidadAire.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensidadAire.Location = New System.Drawing.Point(19, 48)
        Me.lblDensidadAire.Name = "lblDensidadAire"
        Me.lblDensidadAire.Size = New System.Drawing.Size(148, 14)
        Me.lblDensidadAire.TabIndex = 7
        Me.lblDensidadAire.Text = "Densidad del aire :"
        Me.lblDensidadAire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gpnlConfiguracion.BackColor = System.Drawing.Color.Transparent
        Me.gpnlConfiguracion.Border = New System.Windows.Forms.Padding(5)
        Me.gpnlConfiguracion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlConfiguracion.BorderGap = 5
        Me.gpnlConfiguracion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gpnlConfiguracion.Controls.Add(Me.lblAutoSize)
        Me.gpnlConfiguracion.Controls.Add(Me.btnXDefecto)
        Me.gpnlConfiguracion.CornerRadius = 0
        Me.gpnlConfiguracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpnlConfiguracion.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpnlConfiguracion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlConfiguracion.InnerBackgroundBrush = New Syncfusion.Drawing.BrushInfo(System.Drawing.SystemColors.Window)
        Me.gpnlConfiguracion.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlConfiguracion.Location = New System.Drawing.Point(0, 0)
        Me.gpnlConfiguracion.Name = "gpnlConfiguracion"
        Me.gpnlConfiguracion.Size = New System.Drawing.Size(953, 610)
        Me.gpnlConfiguracion.TabIndex = 289
        Me.gpnlConfiguracion.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlConfiguracion.ThemeStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.gpnlConfiguracion.ThemeStyle.BorderThickness = 1
        Me.gpnlConfiguracion.ThemeStyle.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblAutoSize.AutoSize = True
        Me.lblAutoSize.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutoSize.Location = New System.Drawing.Point(764, 217)
        Me.lblAutoSize.Name = "lblAutoSize"
        Me.lblAutoSize.Size = New System.Drawing.Size(67, 15)
        Me.lblAutoSize.TabIndex = 289
        Me.lblAutoSize.Text = "auto - size"
        Me.lblAutoSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAutoSize.Visible = False
        Me.btnXDefecto.AccessibleName = "Button"
        Me.btnXDefecto.BackColor = System.Drawing.Color.White
        Me.btnXDefecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnXDefecto.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnXDefecto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnXDefecto.Location = New System.Drawing.Point(799, 561)
        Me.btnXDefecto.Name = "btnXDefecto"
        Me.btnXDefecto.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnXDefecto.Size = New System.Drawing.Size(108, 27)
        Me.btnXDefecto.Style.BackColor = System.Drawing.Color.White
        Me.btnXDefecto.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnXDefecto.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnXDefecto.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnXDefecto.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnXDefecto.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnXDefecto.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnXDefecto.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnXDefecto.TabIndex = 288
        Me.btnXDefecto.Text = "Ejemplo"
        Me.btnXDefecto.UseVisualStyleBackColor = False
        Me.btnXDefecto.Visible = False
        Me.pboxLogo.BackgroundImage = CType(resources.GetObject("pboxLogo.BackgroundImage"), System.Drawing.Image)
        Me.pboxLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxLogo.Location = New System.Drawing.Point(798, 456)
        Me.pboxLogo.Name = "pboxLogo"
        Me.pboxLogo.Size = New System.Drawing.Size(73, 67)
        Me.pboxLogo.TabIndex = 223
        Me.pboxLogo.TabStop = False
        Me.pboxLogo.Visible = False
        Me.pboxRepososimulacion.BackgroundImage = My.Resources.Resources.resultado
        Me.pboxRepososimulacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxRepososimulacion.Location = New System.Drawing.Point(836, 557)
        Me.pboxRepososimulacion.Name = "pboxRepososimulacion"
        Me.pboxRepososimulacion.Size = New System.Drawing.Size(35, 44)
        Me.pboxRepososimulacion.TabIndex = 218
        Me.pboxRepososimulacion.TabStop = False
        Me.pboxRepososimulacion.Visible = False
        Me.pboxCaso3.BackgroundImage = My.Resources.Resources.Simulacion_Caso3
        Me.pboxCaso3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxCaso3.Location = New System.Drawing.Point(747, 557)
        Me.pboxCaso3.Name = "pboxCaso3"
        Me.pboxCaso3.Size = New System.Drawing.Size(37, 44)
        Me.pboxCaso3.TabIndex = 219
        Me.pboxCaso3.TabStop = False
        Me.pboxCaso3.Visible = False
        Me.pboxCaso2.BackgroundImage = CType(resources.GetObject("pboxCaso2.BackgroundImage"), System.Drawing.Image)
        Me.pboxCaso2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxCaso2.Location = New System.Drawing.Point(701, 557)
        Me.pboxCaso2.Name = "pboxCaso2"
        Me.pboxCaso2.Size = New System.Drawing.Size(40, 44)
        Me.pboxCaso2.TabIndex = 220
        Me.pboxCaso2.TabStop = False
        Me.pboxCaso2.Visible = False
        Me.pboxCaso4.BackgroundImage = My.Resources.Resources.Simulacion_Caso4
        Me.pboxCaso4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxCaso4.Location = New System.Drawing.Point(790, 557)
        Me.pboxCaso4.Name = "pboxCaso4"
        Me.pboxCaso4.Size = New System.Drawing.Size(40, 44)
        Me.pboxCaso4.TabIndex = 221
        Me.pboxCaso4.TabStop = False
        Me.pboxCaso4.Visible = False
        Me.pboxCaso1.BackgroundImage = My.Resources.Resources.Simulacion_Caso1
        Me.pboxCaso1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxCaso1.Location = New System.Drawing.Point(655, 557)
        Me.pboxCaso1.Name = "pboxCaso1"
        Me.pboxCaso1.Size = New System.Drawing.Size(40, 44)
        Me.pboxCaso1.TabIndex = 222
        Me.pboxCaso1.TabStop = False
        Me.pboxCaso1.Visible = False
        Me.picSimDin.Image = My.Resources.Resources.Simulacion_dinamica
        Me.picSimDin.Location = New System.Drawing.Point(609, 557)
        Me.picSimDin.Name = "picSimDin"
        Me.picSimDin.Size = New System.Drawing.Size(40, 44)
        Me.picSimDin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSimDin.TabIndex = 225
        Me.picSimDin.TabStop = False
        Me.mnuContextual.DropShadowEnabled = False
        Me.mnuContextual.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpcion1, Me.ToolStripSeparator1, Me.ToolStripMenuItem1})
        Me.mnuContextual.MetroColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.mnuContextual.Name = "mnuContextual"
        Me.mnuContextual.ShowImageMargin = False
        Me.mnuContextual.Size = New System.Drawing.Size(98, 81)
        Me.mnuContextual.Style = Syncfusion.Windows.Forms.Tools.ContextMenuStripEx.ContextMenuStyle.Office2016Black
        Me.mnuContextual.Text = "OPCIONES"
        Me.mnuContextual.ThemeName = "Office2016Black"
        Me.mnuContextual.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuOpcion1.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.mnuOpcion1.Name = "mnuOpcion1"
        Me.mnuOpcion1.Size = New System.Drawing.Size(97, 22)
        Me.mnuOpcion1.Text = "Opción 1"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(94, 6)
        Me.ToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem1.Text = "Opción 2"
        Me.ImageListFlags.ImageStream = CType(resources.GetObject("ImageListFlags.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFlags.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFlags.Images.SetKeyName(0, "flagEn.PNG")
        Me.ImageListFlags.Images.SetKeyName(1, "flagFr.PNG")
        Me.ImageListFlags.Images.SetKeyName(2, "flagSp.PNG")
        Me.ImageListButtons.ImageStream = CType(resources.GetObject("ImageListButtons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButtons.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButtons.Images.SetKeyName(0, "Mini01.png")
        Me.ImageListButtons.Images.SetKeyName(1, "Maxi01.png")
        Me.ImageListButtons.Images.SetKeyName(2, "Cerrar01.png")
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1161, 698)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlConfiguracion)
        Me.Controls.Add(Me.pnlAcciones)
        Me.Controls.Add(Me.pnlMenu)
        Me.Controls.Add(Me.pnlTitulo)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1163, 700)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlTitulo.PerformLayout()
        CType(Me.cmbIdiomas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlLogoApp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogoTELSAREXInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenu.ResumeLayout(False)
        Me.pnlMenu.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Barra_Menu.ResumeLayout(False)
        Me.Barra_Menu.PerformLayout()
        Me.pnlLogo.ResumeLayout(False)
        CType(Me.picLogoTelsarex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFondoBotonesMain.ResumeLayout(False)
        CType(Me.progBarMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlConfiguracion.ResumeLayout(False)
        Me.pnlContenedorFormularios.ResumeLayout(False)
        Me.pnlContenedorFormularios.PerformLayout()
        CType(Me.tabPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrincipal.ResumeLayout(False)
        Me.tabProyecto.ResumeLayout(False)
        CType(Me.gboxDatosOleaje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxDatosOleaje.ResumeLayout(False)
        Me.gboxDatosOleaje.PerformLayout()
        CType(Me.txt2xH_s_corr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH_s_corr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCondiciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboxProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxProyecto.ResumeLayout(False)
        Me.gboxProyecto.PerformLayout()
        CType(Me.txtCal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboxOleajeDinamicaAvanzada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxOleajeDinamicaAvanzada.ResumeLayout(False)
        Me.gboxOleajeDinamicaAvanzada.PerformLayout()
        CType(Me.txtL_o_avg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT_o_avg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpnlProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpnlProyecto.ResumeLayout(False)
        CType(Me.GradientPanelExt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanelExt1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxIntro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBoyas.ResumeLayout(False)
        Me.tabBoyas.PerformLayout()
        Me.pnlBoya.ResumeLayout(False)
        Me.pnlBoya.PerformLayout()
        CType(Me.pboxBoya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCmr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDcmn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPcmn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD_f, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCcad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFamiliaBoya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM_t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboxSuperficieCorriente, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
