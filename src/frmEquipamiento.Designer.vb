<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquipamiento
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
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.pnlFondo = New System.Windows.Forms.Panel()
        Me.lstSecciones = New System.Windows.Forms.ListBox()
        Me.clbEquipamiento = New System.Windows.Forms.CheckedListBox()
        Me.btnEliminarSeccion = New Syncfusion.WinForms.Controls.SfButton()
        Me.btnEliminarEquip = New Syncfusion.WinForms.Controls.SfButton()
        Me.btnAnyadirEquip = New Syncfusion.WinForms.Controls.SfButton()
        Me.txtNombreEquip = New System.Windows.Forms.TextBox()
        Me.lblPeso = New System.Windows.Forms.Label()
        Me.txtPesoEquip = New System.Windows.Forms.TextBox()
        Me.lblLastre = New System.Windows.Forms.Label()
        Me.txtLastre = New System.Windows.Forms.TextBox()
        Me.btnAceptar = New Syncfusion.WinForms.Controls.SfButton()
        Me.pnlFondo.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblTitulo.Font = New System.Drawing.Font("Audiowide", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, -2)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(520, 30)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "EQUIPAMIENTO"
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
        Me.btnCerrar.Location = New System.Drawing.Point(487, 1)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(32, 27)
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'pnlFondo
        '
        Me.pnlFondo.BackColor = System.Drawing.Color.White
        Me.pnlFondo.Controls.Add(Me.lstSecciones)
        Me.pnlFondo.Controls.Add(Me.clbEquipamiento)
        Me.pnlFondo.Controls.Add(Me.btnEliminarSeccion)
        Me.pnlFondo.Controls.Add(Me.btnEliminarEquip)
        Me.pnlFondo.Controls.Add(Me.btnAnyadirEquip)
        Me.pnlFondo.Controls.Add(Me.txtNombreEquip)
        Me.pnlFondo.Controls.Add(Me.lblPeso)
        Me.pnlFondo.Controls.Add(Me.txtPesoEquip)
        Me.pnlFondo.Controls.Add(Me.lblLastre)
        Me.pnlFondo.Controls.Add(Me.txtLastre)
        Me.pnlFondo.Controls.Add(Me.btnAceptar)
        Me.pnlFondo.Location = New System.Drawing.Point(1, 29)
        Me.pnlFondo.Name = "pnlFondo"
        Me.pnlFondo.Size = New System.Drawing.Size(518, 392)
        Me.pnlFondo.TabIndex = 1
        '
        'lstSecciones
        '
        Me.lstSecciones.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.lstSecciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lstSecciones.Location = New System.Drawing.Point(12, 12)
        Me.lstSecciones.Name = "lstSecciones"
        Me.lstSecciones.Size = New System.Drawing.Size(170, 238)
        Me.lstSecciones.TabIndex = 0
        '
        'clbEquipamiento
        '
        Me.clbEquipamiento.CheckOnClick = True
        Me.clbEquipamiento.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.clbEquipamiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.clbEquipamiento.Location = New System.Drawing.Point(192, 12)
        Me.clbEquipamiento.Name = "clbEquipamiento"
        Me.clbEquipamiento.Size = New System.Drawing.Size(314, 238)
        Me.clbEquipamiento.TabIndex = 1
        '
        'btnEliminarSeccion
        '
        Me.btnEliminarSeccion.AccessibleName = "Button"
        Me.btnEliminarSeccion.BackColor = System.Drawing.Color.White
        Me.btnEliminarSeccion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarSeccion.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarSeccion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarSeccion.Location = New System.Drawing.Point(12, 260)
        Me.btnEliminarSeccion.Name = "btnEliminarSeccion"
        Me.btnEliminarSeccion.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEliminarSeccion.Size = New System.Drawing.Size(170, 32)
        Me.btnEliminarSeccion.Style.BackColor = System.Drawing.Color.White
        Me.btnEliminarSeccion.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEliminarSeccion.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarSeccion.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarSeccion.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarSeccion.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEliminarSeccion.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEliminarSeccion.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEliminarSeccion.TabIndex = 2
        Me.btnEliminarSeccion.Text = "Eliminar sección"
        Me.btnEliminarSeccion.UseVisualStyleBackColor = False
        '
        'btnEliminarEquip
        '
        Me.btnEliminarEquip.AccessibleName = "Button"
        Me.btnEliminarEquip.BackColor = System.Drawing.Color.White
        Me.btnEliminarEquip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarEquip.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarEquip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarEquip.Location = New System.Drawing.Point(192, 260)
        Me.btnEliminarEquip.Name = "btnEliminarEquip"
        Me.btnEliminarEquip.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnEliminarEquip.Size = New System.Drawing.Size(150, 32)
        Me.btnEliminarEquip.Style.BackColor = System.Drawing.Color.White
        Me.btnEliminarEquip.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnEliminarEquip.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarEquip.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarEquip.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarEquip.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnEliminarEquip.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnEliminarEquip.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnEliminarEquip.TabIndex = 3
        Me.btnEliminarEquip.Text = "Eliminar item"
        Me.btnEliminarEquip.UseVisualStyleBackColor = False
        '
        'btnAnyadirEquip
        '
        Me.btnAnyadirEquip.AccessibleName = "Button"
        Me.btnAnyadirEquip.BackColor = System.Drawing.Color.White
        Me.btnAnyadirEquip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnyadirEquip.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnAnyadirEquip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirEquip.Location = New System.Drawing.Point(356, 260)
        Me.btnAnyadirEquip.Name = "btnAnyadirEquip"
        Me.btnAnyadirEquip.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnAnyadirEquip.Size = New System.Drawing.Size(150, 32)
        Me.btnAnyadirEquip.Style.BackColor = System.Drawing.Color.White
        Me.btnAnyadirEquip.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnAnyadirEquip.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirEquip.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirEquip.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAnyadirEquip.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnAnyadirEquip.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAnyadirEquip.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnAnyadirEquip.TabIndex = 4
        Me.btnAnyadirEquip.Text = "Añadir item"
        Me.btnAnyadirEquip.UseVisualStyleBackColor = False
        '
        'txtNombreEquip
        '
        Me.txtNombreEquip.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.txtNombreEquip.Location = New System.Drawing.Point(192, 304)
        Me.txtNombreEquip.Name = "txtNombreEquip"
        Me.txtNombreEquip.Size = New System.Drawing.Size(190, 23)
        Me.txtNombreEquip.TabIndex = 5
        '
        'lblPeso
        '
        Me.lblPeso.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.lblPeso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblPeso.Location = New System.Drawing.Point(384, 307)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(54, 17)
        Me.lblPeso.TabIndex = 6
        Me.lblPeso.Text = "Peso :"
        Me.lblPeso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPesoEquip
        '
        Me.txtPesoEquip.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.txtPesoEquip.Location = New System.Drawing.Point(440, 304)
        Me.txtPesoEquip.Name = "txtPesoEquip"
        Me.txtPesoEquip.Size = New System.Drawing.Size(66, 23)
        Me.txtPesoEquip.TabIndex = 7
        '
        'lblLastre
        '
        Me.lblLastre.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.lblLastre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.lblLastre.Location = New System.Drawing.Point(12, 352)
        Me.lblLastre.Name = "lblLastre"
        Me.lblLastre.Size = New System.Drawing.Size(160, 17)
        Me.lblLastre.TabIndex = 8
        Me.lblLastre.Text = "Lastre adicional (kg) :"
        '
        'txtLastre
        '
        Me.txtLastre.Font = New System.Drawing.Font("Roboto", 9.75!)
        Me.txtLastre.Location = New System.Drawing.Point(176, 349)
        Me.txtLastre.Name = "txtLastre"
        Me.txtLastre.Size = New System.Drawing.Size(70, 23)
        Me.txtLastre.TabIndex = 9
        Me.txtLastre.Text = "0"
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleName = "Button"
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAceptar.Location = New System.Drawing.Point(356, 344)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.btnAceptar.Size = New System.Drawing.Size(150, 36)
        Me.btnAceptar.Style.BackColor = System.Drawing.Color.White
        Me.btnAceptar.Style.FocusedBackColor = System.Drawing.Color.White
        Me.btnAceptar.Style.FocusedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAceptar.Style.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAceptar.Style.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAceptar.Style.HoverForeColor = System.Drawing.Color.White
        Me.btnAceptar.Style.PressedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAceptar.Style.PressedForeColor = System.Drawing.Color.White
        Me.btnAceptar.TabIndex = 11
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = False
        '
        'frmEquipamiento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(520, 422)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.pnlFondo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEquipamiento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Equipamiento"
        Me.pnlFondo.ResumeLayout(False)
        Me.pnlFondo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitulo As Label
    Friend WithEvents btnCerrar As Button
    Friend WithEvents pnlFondo As Panel
    Friend WithEvents lstSecciones As ListBox
    Friend WithEvents clbEquipamiento As CheckedListBox
    Friend WithEvents btnEliminarSeccion As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnEliminarEquip As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents btnAnyadirEquip As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents txtNombreEquip As TextBox
    Friend WithEvents lblPeso As Label
    Friend WithEvents txtPesoEquip As TextBox
    Friend WithEvents lblLastre As Label
    Friend WithEvents txtLastre As TextBox
    Friend WithEvents btnAceptar As Syncfusion.WinForms.Controls.SfButton
End Class
