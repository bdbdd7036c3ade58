<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDownload
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlFondo = New System.Windows.Forms.Panel()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.txtNotas = New System.Windows.Forms.TextBox()
        Me.btnDescargar = New Syncfusion.WinForms.Controls.SfButton()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.pnlFondo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlFondo
        '
        Me.pnlFondo.BackColor = System.Drawing.Color.White
        Me.pnlFondo.Controls.Add(Me.lblVersion)
        Me.pnlFondo.Controls.Add(Me.txtNotas)
        Me.pnlFondo.Controls.Add(Me.btnDescargar)
        Me.pnlFondo.Controls.Add(Me.lblEstado)
        Me.pnlFondo.Location = New System.Drawing.Point(1, 29)
        Me.pnlFondo.Name = "pnlFondo"
        Me.pnlFondo.Size = New System.Drawing.Size(412, 250)
        Me.pnlFondo.TabIndex = 0
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblVersion.Location = New System.Drawing.Point(12, 12)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(60, 16)
        Me.lblVersion.TabIndex = 0
        Me.lblVersion.Text = "Version"
        '
        'txtNotas
        '
        Me.txtNotas.BackColor = System.Drawing.Color.White
        Me.txtNotas.Font = New System.Drawing.Font("Roboto", 9.0!)
        Me.txtNotas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.txtNotas.Location = New System.Drawing.Point(15, 35)
        Me.txtNotas.Multiline = True
        Me.txtNotas.Name = "txtNotas"
        Me.txtNotas.ReadOnly = True
        Me.txtNotas.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotas.Size = New System.Drawing.Size(382, 120)
        Me.txtNotas.TabIndex = 1
        Me.txtNotas.TabStop = False
        '
        'btnDescargar
        '
        Me.btnDescargar.AccessibleName = "Button"
        Me.btnDescargar.BackColor = System.Drawing.Color.White
        Me.btnDescargar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDescargar.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnDescargar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnDescargar.Location = New System.Drawing.Point(81, 166)
        Me.btnDescargar.Name = "btnDescargar"
        Me.btnDescargar.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnDescargar.Size = New System.Drawing.Size(250, 39)
        Me.btnDescargar.Style.BackColor = System.Drawing.Color.White
        Me.btnDescargar.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnDescargar.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnDescargar.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnDescargar.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDescargar.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnDescargar.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnDescargar.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnDescargar.TabIndex = 2
        Me.btnDescargar.Text = "Descargar"
        Me.btnDescargar.UseVisualStyleBackColor = False
        '
        'lblEstado
        '
        Me.lblEstado.Font = New System.Drawing.Font("Roboto", 9.0!)
        Me.lblEstado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblEstado.Location = New System.Drawing.Point(12, 214)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(388, 30)
        Me.lblEstado.TabIndex = 3
        Me.lblEstado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitulo
        '
        Me.lblTitulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblTitulo.Font = New System.Drawing.Font("Audiowide", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(-17, -2)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(430, 30)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "ACTUALIZAR"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.btnCerrar.BackgroundImage = My.Resources.Resources.pngCerrar25
        Me.btnCerrar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCerrar.FlatAppearance.BorderSize = 0
        Me.btnCerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.btnCerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnCerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCerrar.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCerrar.Location = New System.Drawing.Point(381, 1)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(32, 27)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'frmDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(414, 280)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.pnlFondo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDownload"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Download"
        Me.pnlFondo.ResumeLayout(False)
        Me.pnlFondo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlFondo As Panel
    Friend WithEvents lblVersion As Label
    Friend WithEvents txtNotas As TextBox
    Friend WithEvents btnDescargar As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents lblEstado As Label
    Friend WithEvents lblTitulo As Label
    Friend WithEvents btnCerrar As Button
End Class
