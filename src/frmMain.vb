' Stores the form's numeric configuration through SaveSetting_LM under "SimCad"/"Config" when the
' form closes, and reads the same keys back into the controls in Inicializar. Inicializar also
' loads the equipment file, builds the language menu from the lang folder, and disables every
' panel until a project is set up; mnuNuevo_Click repeats that reset. Side-menu buttons route
' through Mostrar_Panel and ActivateButton, which keep the selected tab and the highlighted button
' in step through the shared mvarBotonActivo field. Opening a .msm file and exporting a PDF both
' use the "proyectos" folder under mvarRutaDatos. That folder is created on demand. Report export
' is refused while mvarOpcionDeSimulacion is -1.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Newtonsoft.Json
Imports simcad.ModFunciones
Imports simcad.ModSeguridad

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Each value is saved only when ComprobarTextoNumero accepts it, and the value written is the
    ''' CorrecionDecimal form of the control's content. Otherwise a fixed default is written, so the
    ''' key always ends up with some value. Each key here has to match the key name read back in
    ''' Inicializar, or the value would not be restored on the next start.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'Guardamos los valores de configuración
        If ComprobarTextoNumero(txtDa.Text) Then SaveSetting_LM("SimCad", "Config", "Da", CorrecionDecimal(txtDa.Text)) Else SaveSetting_LM("SimCad", "Config", "Da", "2")


        ' The key is "Dw" although the control is txtP_as. Inicializar reads "Dw" back into
        ' txtP_as, so the key and the control must be renamed together.
        If ComprobarTextoNumero(txtP_as.Text) Then SaveSetting_LM("SimCad", "Config", "Dw", CorrecionDecimal(txtP_as.Text)) Else SaveSetting_LM("SimCad", "Config", "Dw", "1030")
        If ComprobarTextoNumero(txtDh.Text) Then SaveSetting_LM("SimCad", "Config", "Dh", CorrecionDecimal(txtDh.Text)) Else SaveSetting_LM("SimCad", "Config", "Dh", "2400")

        '--- Panel Simulacion

        'CVC velocidad corriente cresta(caida)
        If ComprobarTextoNumero(txtCvc.Text) Then SaveSetting_LM("SimCad", "Config", "Cvc", CorrecionDecimal(txtCvc.Text)) Else SaveSetting_LM("SimCad", "Config", "Cvc", CorrecionDecimal("0,8"))
        'CVP Velocidad periodo 1
        If ComprobarTextoNumero(txtCvp.Text) Then SaveSetting_LM("SimCad", "Config", "Cvp", CorrecionDecimal(txtCvp.Text)) Else SaveSetting_LM("SimCad", "Config", "Cvp", "1")
        'CVR velocidad corriente Residual
        If ComprobarTextoNumero(txtCvr.Text) Then SaveSetting_LM("SimCad", "Config", "Cvr", CorrecionDecimal(txtCvr.Text)) Else SaveSetting_LM("SimCad", "Config", "Cvr", CorrecionDecimal("0,4"))

        ' Cve has no label comment, but it follows the same pattern as the neighbouring keys. It
        ' is restored into txtCve by Inicializar.
        If ComprobarTextoNumero(txtCve.Text) Then SaveSetting_LM("SimCad", "Config", "Cve", CorrecionDecimal(txtCve.Text)) Else SaveSetting_LM("SimCad", "Config", "Cve", CorrecionDecimal("0,6"))
        'CAC ancho Capa Cte Criticas
        If ComprobarTextoNumero(txtCac.Text) Then SaveSetting_LM("SimCad", "Config", "Cac", CorrecionDecimal(txtCac.Text)) Else SaveSetting_LM("SimCad", "Config", "Cac", "1")
        If ComprobarTextoNumero(txtCap.Text) Then SaveSetting_LM("SimCad", "Config", "Cap", CorrecionDecimal(txtCap.Text)) Else SaveSetting_LM("SimCad", "Config", "Cap", CorrecionDecimal("1,2"))

        'CRC counter row color
        If ComprobarTextoNumero(nudCrc.Value) Then SaveSetting_LM("SimCad", "Config", "Crc", CorrecionDecimal(nudCrc.Value)) Else SaveSetting_LM("SimCad", "Config", "Crc", "5")
        ' Crf is restored into txtCrf by Inicializar with its own default.
        If ComprobarTextoNumero(txtCrf.Text) Then SaveSetting_LM("SimCad", "Config", "Crf", CorrecionDecimal(txtCrf.Text)) Else SaveSetting_LM("SimCad", "Config", "Crf", "100")


        '--- Panel Cadenas --------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        'CS Coeficiente Seguridad Cme, Cma, Cst
        If ComprobarTextoNumero(txtCS_Protegido.Text) Then SaveSetting_LM("SimCad", "Config", "CS_Protegido", CorrecionDecimal(txtCS_Protegido.Text)) Else SaveSetting_LM("SimCad", "Config", "CS_Protegido", CorrecionDecimal("2,5"))
        ' The three safety coefficients (protected, open sea, exposed) are stored under separate
        ' keys with defaults 2,5, 3,5 and 4,5.
        If ComprobarTextoNumero(txtCS_MarAbto.Text) Then SaveSetting_LM("SimCad", "Config", "CS_MarAbto", CorrecionDecimal(txtCS_MarAbto.Text)) Else SaveSetting_LM("SimCad", "Config", "CS_MarAbto", CorrecionDecimal("3,5"))
        If ComprobarTextoNumero(txtCS_Expuesto.Text) Then SaveSetting_LM("SimCad", "Config", "CS_Expuesto", CorrecionDecimal(txtCS_Expuesto.Text)) Else SaveSetting_LM("SimCad", "Config", "CS_Expuesto", CorrecionDecimal("4,5"))
        ' The friction factor default "45" goes through CorrecionDecimal like the user-entered
        ' values.
        If ComprobarTextoNumero(txtFF.Text) Then SaveSetting_LM("SimCad", "Config", "FF", CorrecionDecimal(txtFF.Text)) Else SaveSetting_LM("SimCad", "Config", "FF", CorrecionDecimal("45"))

        '--- Panel Dinamica --------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ComprobarTextoNumero(txtK_i_a.Text) Then SaveSetting_LM("SimCad", "Config", "Kia", CorrecionDecimal(txtK_i_a.Text)) Else SaveSetting_LM("SimCad", "Config", "Kia", CorrecionDecimal("1"))
        ' Dynamics keys start here; the key names (OpFs, OpUi, OpFif, OpVd, MRes, DTip) are
        ' shortened and must match Inicializar exactly.
        If ComprobarTextoNumero(txtFactorServicio.Text) Then SaveSetting_LM("SimCad", "Config", "OpFs", CorrecionDecimal(txtFactorServicio.Text)) Else SaveSetting_LM("SimCad", "Config", "OpFs", CorrecionDecimal("1"))
        If ComprobarTextoNumero(txtUmbralLuminancia.Text) Then SaveSetting_LM("SimCad", "Config", "OpUi", CorrecionDecimal(txtUmbralLuminancia.Text)) Else SaveSetting_LM("SimCad", "Config", "OpUi", CorrecionDecimal("0,0000002"))
        If ComprobarTextoNumero(txtFactorIluminanciaFondo.Text) Then SaveSetting_LM("SimCad", "Config", "OpFif", CorrecionDecimal(txtFactorIluminanciaFondo.Text)) Else SaveSetting_LM("SimCad", "Config", "OpFif", CorrecionDecimal("1"))
        ' The NumericUpDown's Decimal Value is passed straight into ComprobarTextoNumero and
        ' CorrecionDecimal rather than its Text.
        If ComprobarTextoNumero(nudVisibilidadDiseno.Value) Then SaveSetting_LM("SimCad", "Config", "OpVd", CorrecionDecimal(nudVisibilidadDiseno.Value)) Else SaveSetting_LM("SimCad", "Config", "OpVd", CorrecionDecimal("10"))
        If ComprobarTextoNumero(txtMargenResonancia.Text) Then SaveSetting_LM("SimCad", "Config", "MRes", CorrecionDecimal(txtMargenResonancia.Text)) Else SaveSetting_LM("SimCad", "Config", "MRes", "0.5")
        If ComprobarTextoNumero(txtDesviacionTipica.Text) Then SaveSetting_LM("SimCad", "Config", "DTip", CorrecionDecimal(txtDesviacionTipica.Text)) Else SaveSetting_LM("SimCad", "Config", "DTip", "1.5")


    End Sub
    ''' <summary>
    ''' F5 starts a simulation only while pnlSimulacion is enabled, so the shortcut has no effect
    ''' before a project has enabled that panel.
    ''' </summary>
    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any exception from the simulation is caught here and its message is shown.
        Try
            ' btnSimular_Click receives Nothing for both sender and event args here, so it must
            ' not depend on its arguments.
            If e.KeyValue = Keys.F5 And pnlSimulacion.Enabled = True Then
                btnSimular_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SIMCAD")
        End Try

    End Sub

    ''' <summary>
    ''' Restores saved settings into the controls, loads equipment, builds the language menu,
    ''' disables the panels and positions the overlay labels. All of this happens inside one Try. An
    ''' exception at any step shows Err.Description and skips every step after it.
    ''' </summary>
    Private Sub Inicializar()

        Try
            Dim i As Integer = 0
            'Recuperando todos los valores por defecto que han quedado guardados desde la última vez que se trabajó con la aplicación
            txtDa.Text = GetSetting_LM("SimCad", "Config", "Da", "2")
            ' txtP_as is filled from the "Dw" key, matching the key frmMain_FormClosing writes for
            ' it.
            txtP_as.Text = GetSetting_LM("SimCad", "Config", "Dw", "1030")
            txtDh.Text = GetSetting_LM("SimCad", "Config", "Dh", "2400")

            '--- Panel Simulacion

            'CVC velocidad corriente cresta(caida)
            txtCvc.Text = GetSetting_LM("SimCad", "Config", "Cvc", "0,3")
            'CVP Velocidad periodo 1
            txtCvp.Text = GetSetting_LM("SimCad", "Config", "Cvp", "1")
            'CVR velocidad corriente Residual
            txtCvr.Text = GetSetting_LM("SimCad", "Config", "Cvr", "1,5")
            txtCve.Text = GetSetting_LM("SimCad", "Config", "Cve", "0,6")
            'CAC ancho Capa Cte Criticas
            txtCac.Text = GetSetting_LM("SimCad", "Config", "Cac", "1")
            txtCap.Text = GetSetting_LM("SimCad", "Config", "Cap", "1,2")
            'CRC counter row color
            nudCrc.Value = GetSetting_LM("SimCad", "Config", "Crc", "10")
            txtCrf.Text = GetSetting_LM("SimCad", "Config", "Crf", "90")


            '--- Panel Cadenas --------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            'CS Coeficiente Seguridad Cme, Cma, Cst
            txtCS_Protegido.Text = GetSetting_LM("SimCad", "Config", "CS_Protegido", "2,5")
            txtCS_MarAbto.Text = GetSetting_LM("SimCad", "Config", "CS_MarAbto", "3,5")
            txtCS_Expuesto.Text = GetSetting_LM("SimCad", "Config", "CS_Expuesto", "4,5")

            Label139.Text = "Kg/m" & Chr(179)
            Label140.Text = "Kg/m" & Chr(179)
            Label2.Text = "Kg/m" & Chr(179)

            'Factor Friccion
            txtFF.Text = GetSetting_LM("SimCad", "Config", "FF", "45")

            '--- Panel Dinamica --------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            txtK_i_a.Text = GetSetting_LM("SimCad", "Config", "Kia", "1")
            txtFactorServicio.Text = GetSetting_LM("SimCad", "Config", "OpFs", "1")
            txtUmbralLuminancia.Text = GetSetting_LM("SimCad", "Config", "OpUi", "0,0000002")
            txtFactorIluminanciaFondo.Text = GetSetting_LM("SimCad", "Config", "OpFif", "1")
            ' A String setting is assigned to a NumericUpDown's Decimal Value. A stored value that
            ' cannot convert, or that lies outside the control's Minimum to Maximum range, throws.
            ' It then lands in the Catch below, skipping the rest of initialisation.
            nudVisibilidadDiseno.Value = GetSetting_LM("SimCad", "Config", "OpVd", "10")
            txtMargenResonancia.Text = GetSetting_LM("SimCad", "Config", "MRes", "0,5")
            txtDesviacionTipica.Text = GetSetting_LM("SimCad", "Config", "DTip", "1,5")

            ' o receives the whole equipment file text and L1 its lines split on vbNewLine.
            Dim o As String
            Dim L1 As String() 'Todas las LINEAS del fichero

            ' A Nothing result from ExtraerNombresArchivos is taken to mean equipamiento.eqp is
            ' absent. The user is told, the eqp folder is created if needed, and no equipment is
            ' processed.
            If ExtraerNombresArchivos(mvarRutaDatos & "\data\eqp\", "equipamiento.eqp", False) Is Nothing Then
                MsgBox(mvarCadenasRecursos(450), MsgBoxStyle.Information, "SIMCAD") 'Equipamiento.eqp no Ubicado"
                If Not Directory.Exists(mvarRutaDatos & "\data\eqp\") Then Directory.CreateDirectory(mvarRutaDatos & "\data\eqp\")
            Else
                o = Abrir_Leer_Fichero(mvarRutaDatos & "\data\eqp\equipamiento.eqp", True)
                L1 = Split(o, vbNewLine)
                If L1.Length = 0 Then
                    Me.Cursor = Cursors.Default
                Else
                    ' The whole file text, not the split lines, is handed to
                    ' Procesar_Equipamiento_dFicheroEquipamiento.
                    Procesar_Equipamiento_dFicheroEquipamiento(o)
                End If
            End If

            Dim X = Barra_Menu
            Dim D As ToolStripMenuItem = mnuIdiomas
            ' Saved language name, default "Español"; the menu item whose text equals it exactly
            ' is shown checked.
            Dim _themeName = GetSetting_LM("SimCad", "Config", "Leng", "Español")


            '=========================================================
            'IDIOMAS
            '=========================================================
            Dim _archivos As String() = Nothing

            ' Language files are looked up under the application folder, not under mvarRutaDatos
            ' like the data files.
            _archivos = ExtraerNombresArchivos(My.Application.Info.DirectoryPath & "\lang\", "*.lng", False)
            If Not IsNothing(_archivos) Then
                Dim _i As Integer = 0
                For _i = 0 To _archivos.Length - 1
                    Dim submenu As ToolStripMenuItem
                    ' The item text is the returned file name, and mnuIdiomas_Click later passes
                    ' that same text to Carga_Fichero_De_Lenguaje.
                    submenu = New ToolStripMenuItem(_archivos(_i), Nothing, AddressOf mnuIdiomas_Click)
                    submenu.ForeColor = Color.FromArgb(0, 74, 108)
                    If _archivos(_i) = _themeName Then submenu.CheckState = CheckState.Checked
                    mnuIdiomas.DropDownItems.Add(submenu)
                Next
            End If

            '=========================================================
            'CARGANDO LOS DATOS ALMACENADOS EN EL .INI O EN LAS OPCIONES DE USUARIO
            '=========================================================

            lblTitulo.Text = mvarCadenasRecursos(9) 'Nuevo Proyecto
            ' Every work panel starts disabled, and their tab group boxes are disabled below as
            ' well; mnuNuevo_Click applies the same pair of steps.
            pnlBoya.Enabled = False
            pnlCadenas.Enabled = False
            pnlSimulacion.Enabled = False
            pnlDinamica.Enabled = False
            pnlDinamicaExtendida.Enabled = False

            Habilitar_GroupBox_PorTabs(tabBoyas.Name, False)
            Habilitar_GroupBox_PorTabs(tabCadenas.Name, False)
            Habilitar_GroupBox_PorTabs(tabSimulacion.Name, False)
            Habilitar_GroupBox_PorTabs(tabDinamica.Name, False)
            Habilitar_GroupBox_PorTabs(tabDinamicaExtendida.Name, False)


            'Labels sobre la foto FIGURAS
            lblimgFV.Parent = pboxSimulacion
            ' Left and Top are relative to the parent, and changing Parent keeps their numbers.
            ' Subtracting the picture box's position moves each label back to the same spot, now
            ' drawn inside the picture box over the image. Example: a label at Left 300 over a
            ' picture box at Left 200 ends with Left 100 inside it.
            lblimgFV.Text = ""
            lblimgFV.Left = lblimgFV.Left - pboxSimulacion.Left
            lblimgFV.Top = lblimgFV.Top - pboxSimulacion.Top
            lblImgFC.Parent = pboxSimulacion
            lblImgFC.Text = ""
            lblImgFC.Left = lblImgFC.Left - pboxSimulacion.Left
            lblImgFC.Top = lblImgFC.Top - pboxSimulacion.Top
            lblimgFt.Parent = pboxSimulacion
            lblimgFt.Text = ""
            lblimgFt.Left = lblimgFt.Left - pboxSimulacion.Left
            lblimgFt.Top = lblimgFt.Top - pboxSimulacion.Top
            lblimgPesomuerto.Parent = pboxSimulacion
            lblimgPesomuerto.Text = ""
            lblimgPesomuerto.Left = lblimgPesomuerto.Left - pboxSimulacion.Left
            lblimgPesomuerto.Top = lblimgPesomuerto.Top - pboxSimulacion.Top
            lblimgRadioBorneo.Parent = pboxSimulacion
            lblimgRadioBorneo.Text = ""
            lblimgRadioBorneo.Top = lblimgRadioBorneo.Top - pboxSimulacion.Top
            lblimgRadioBorneo.Left = lblimgRadioBorneo.Left - pboxSimulacion.Left
            ' This label is moved before its Parent is set, which gives the same result because
            ' setting Parent does not change Left and Top.
            lblimgCaladoMinimo.Text = ""
            lblimgCaladoMinimo.Left = lblimgCaladoMinimo.Left - pboxSimulacion.Left
            lblimgCaladoMinimo.Top = lblimgCaladoMinimo.Top - pboxSimulacion.Top
            lblimgCaladoMinimo.Parent = pboxSimulacion

            cmbMoneda.SelectedIndex = 0
            ' Selects the second entry, so cmbConfiabilidadT must hold at least two items or this
            ' throws.
            cmbConfiabilidadT.SelectedIndex = 1
            cmbConfiabilidadH.SelectedIndex = 0

            'Labels sobre la foto DINAMICA
            lblT_ola.Parent = pboxSimulacionDinamica
            ' Unlike the figure labels above, these keep their Location values unchanged, so those
            ' values are used as coordinates inside pboxSimulacionDinamica.
            lblT_Boya.Parent = pboxSimulacionDinamica
            lblOlaH.Parent = pboxSimulacionDinamica
            lblOlaW.Parent = pboxSimulacionDinamica
            lblAng.Parent = pboxSimulacionDinamica

            lblT_ola.Text = ""
            lblT_Boya.Text = ""
            lblOlaH.Text = ""
            lblOlaW.Text = ""
            lblAng.Text = ""

            tabPrincipal.SelectedTab = tabProyecto
        Catch ex As Exception
            ' Err.Description carries the message of the exception caught here.
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Me.Close raises frmMain_FormClosing, so the configuration values are saved before
    ''' Application.Exit runs.
    ''' </summary>
    Private Sub mnuSalir_Click(sender As Object, e As EventArgs) Handles mnuSalir.Click
        Try
            ' The catch block disposes the form and calls Exit again, so the application still
            ' tries to exit if the first attempt throws.
            Me.Close()
            Application.Exit()
        Catch ex As Exception
            Me.Dispose()
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' Clears every panel through its Inicializar helper, drops the family and condition
    ''' selections, and disables the panels and tab group boxes as at startup. It then shows the
    ''' project tab with its button highlighted.
    ''' </summary>
    Private Sub mnuNuevo_Click(sender As Object, e As EventArgs) Handles mnuNuevo.Click

        InicializarPanelBoyas(False)
        InicializarPanelCadenas(False)
        InicializarPanelProyecto()
        InicializarPanelDinamica()
        InicializarPanelDinamicaExtendida()
        cmbFamiliaBoya.SelectedItem = Nothing
        cmbFamiliaCadenas.SelectedItem = Nothing
        cmbCondiciones.SelectedItem = Nothing
        pnlBoya.Enabled = False
        pnlCadenas.Enabled = False
        pnlSimulacion.Enabled = False
        pnlDinamica.Enabled = False
        pnlDinamicaExtendida.Enabled = False
        Habilitar_GroupBox_PorTabs(tabBoyas.Name, False)
        Habilitar_GroupBox_PorTabs(tabCadenas.Name, False)
        Habilitar_GroupBox_PorTabs(tabSimulacion.Name, False)
        Habilitar_GroupBox_PorTabs(tabDinamica.Name, False)
        Habilitar_GroupBox_PorTabs(tabDinamicaExtendida.Name, False)

        lblTitulo.Text = mvarCadenasRecursos(9) 'Nuevo Proyecto
        ' The date has to be set after InicializarPanelProyecto, which empties txtFecha; done
        ' earlier, it would be erased.
        txtFecha.Text = Format(Now, "General Date")
        txtLongitudCadena.Text = ""
        tabPrincipal.SelectedTab = tabProyecto
        ActivateButton(btnProyecto)
    End Sub

    ''' <summary>
    ''' Handles both the print and the report menu items. Both reach the same PDF export path.
    ''' </summary>
    Private Sub mnu_Informe_Imprimir_Click(sender As Object, e As EventArgs) Handles mnuImprimir.Click, mnuInforme.Click
        Try
            ' -1 in mvarOpcionDeSimulacion means no simulation has run yet, so no report can be
            ' made.
            If mvarOpcionDeSimulacion = -1 Then
                MsgBox(mvarCadenasRecursos(151), MsgBoxStyle.OkOnly) 'Debe realizar una simulación antes de generar informes.
            Else
                If sender.name.Equals("mnuImprimir") Then
                End If
                ' Both report builders run before the save dialog. Their Boolean results are
                ' passed, with the chosen file name, to GenerarPDF.
                Dim hayDinamica As Boolean = Mostrar_Rpt_Simulacion_Dinamica()
                Dim hayDinamicaExtendida As Boolean = Mostrar_Rpt_Simulacion_Dinamica_Extendida()
                Dim path As String

                sfdGuardarFichero.Filter = "Pdf (*.pdf)|*.pdf|Todos los archivos (*.*)|*.*"

                path = mvarRutaDatos
                ' The proyectos folder is created if missing so the dialog can open in it.
                If Not My.Computer.FileSystem.DirectoryExists(path & "\proyectos") Then
                    My.Computer.FileSystem.CreateDirectory(path & "\proyectos")
                End If
                path = mvarRutaDatos & "\proyectos"

                sfdGuardarFichero.InitialDirectory = path
                ' Cancelling the dialog skips GenerarPDF, so nothing is written.
                If sfdGuardarFichero.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Dim der As String = sfdGuardarFichero.FileName
                    GenerarPDF(hayDinamica, hayDinamicaExtendida, der)
                End If


            End If
        Catch ex As Exception
            ' Any failure, from the report builders or from GenerarPDF, is reported with the same
            ' generic message 158, and the exception's own text is not shown.
            MsgBox(mvarCadenasRecursos(158), MsgBoxStyle.Critical, "SIMCAD")
        End Try

    End Sub

    ''' <summary>
    ''' Empties the project fields, then runs txtVv_KeyUp once with each speed box as sender and
    ''' Nothing as event args. That handler must accept a Nothing argument.
    ''' </summary>
    Private Sub InicializarPanelProyecto()

        txtUbicacion.Text = ""
        txtFecha.Text = ""
        txtID.Text = ""
        txtLat.Text = ""
        txtLong.Text = ""
        txtMarea.Text = ""
        txtCal.Text = ""
        txt2xH_s_corr.Text = ""
        txtH_s_corr.Text = ""
        txtT_o_avg.Text = ""
        txtL_o_avg.Text = ""
        txtVv.Text = ""
        txtVw.Text = ""

        txtVv_KeyUp(txtVw, Nothing)
        txtVv_KeyUp(txtVv, Nothing)
    End Sub

    Private Sub mnuAbrirSimulacion_Click(sender As Object, e As EventArgs) Handles mnuAbrirSimulacion.Click
        Try

            ' When the current project already has all required data, the user must confirm
            ' (message 161) before it is replaced; answering No leaves everything as is.
            If ModFunciones.Estan_Todos_Los_DatosNecesarios(True) Then
                If MsgBox(ModFunciones.mvarCadenasRecursos(161),
                       MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If

            Dim path As String
            path = mvarRutaDatos
            ' The proyectos folder is created if missing so the open dialog can start in it.
            If Not My.Computer.FileSystem.DirectoryExists(path & "\proyectos") Then
                My.Computer.FileSystem.CreateDirectory(path & "\proyectos")
            End If
            path = mvarRutaDatos & "\proyectos"

            ofdAbrirFichero.InitialDirectory = path
            ofdAbrirFichero.Filter = mvarCadenasRecursos(162)
            Dim SimulacionFichero As String = ""
            If ofdAbrirFichero.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                SimulacionFichero = ofdAbrirFichero.FileName
                ' Only a path containing the text ".msm", in any case, gets past this check. The file
                ' is then read whole and passed to Procesar_Simulacion_dFichero.
                If SimulacionFichero.IndexOf(".msm", StringComparison.OrdinalIgnoreCase) < 0 Then
                    MsgBox(mvarCadenasRecursos(163), MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                Dim Datos As String
                ' The file is read whole and its text parsed by Procesar_Simulacion_dFichero,
                ' which fills the form from it.
                Datos = ModFunciones.Abrir_Leer_Fichero(SimulacionFichero, True)
                Procesar_Simulacion_dFichero(Datos)

            End If


        Catch ex As Exception
            MsgBox("Access Error", MsgBoxStyle.Exclamation)
            ' After any failure, mvarRutaDatos is reset to the application folder, so later data
            ' and proyectos paths are built from there.
            mvarRutaDatos = My.Application.Info.DirectoryPath
        End Try

    End Sub

#Region "Menú lateral y ventana"

    ''' <summary>
    ''' Native calls used by Mover_Ventana_MouseDown to let the user drag the borderless window.
    ''' </summary>
    <Runtime.InteropServices.DllImport("user32.DLL", EntryPoint:="ReleaseCapture")>
    Private Shared Sub ReleaseCapture()
    End Sub

    ''' <summary>
    ''' Declared as a Sub, so the value returned by SendMessage is discarded.
    ''' </summary>
    <Runtime.InteropServices.DllImport("user32.DLL", EntryPoint:="SendMessage")>
    Private Shared Sub SendMessage(ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
    End Sub

    'Botón del menú lateral marcado ahora
    Private mvarBotonActivo As Syncfusion.WinForms.Controls.SfButton

    ''' <summary>
    ''' Marks the chosen side-menu button and unmarks the one marked before.
    ''' </summary>
    Private Sub ActivateButton(ByVal Boton As Syncfusion.WinForms.Controls.SfButton)
        ' On the first call no button is marked yet, so only the new one is styled. Boton must not
        ' be Nothing, since it is styled unconditionally below.
        If mvarBotonActivo IsNot Nothing Then
            mvarBotonActivo.Style.BackColor = Color.White
            ' The focused colours are reset too, or a button that still has focus would keep the
            ' highlight colours.
            mvarBotonActivo.Style.FocusedBackColor = Color.White
            mvarBotonActivo.Style.ForeColor = ModComun.COLOR_AZUL_TELSAREX
            mvarBotonActivo.Style.FocusedForeColor = ModComun.COLOR_AZUL_TELSAREX
        End If
        mvarBotonActivo = Boton
        Boton.Style.BackColor = ModComun.COLOR_AZUL_TELSAREX
        Boton.Style.FocusedBackColor = ModComun.COLOR_AZUL_TELSAREX
        Boton.Style.ForeColor = Color.White
        Boton.Style.FocusedForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Sets all seven side buttons to the unselected colours. Unlike ActivateButton, it leaves the
    ''' focused colours and mvarBotonActivo unchanged.
    ''' </summary>
    Private Sub Formatear_Botones_Menu()
        For Each Boton In {btnProyecto, btnBoya, btnFondeo, btnSimulacion, btnDinamica, btnDinamicaExt, btnConfiguracion}
            Boton.Style.BackColor = Color.White
            Boton.Style.ForeColor = ModComun.COLOR_AZUL_TELSAREX
        Next
    End Sub

    ''' <summary>
    ''' The blue background panel stays behind the side buttons, showing as lines between them.
    ''' </summary>
    Private Sub Formatear_PanelFondo()
        pnlFondoBotonesMain.SendToBack()
    End Sub

    Private Sub Cargar_ToolTips()
        ' The ToolTip is created with components as its container. Its texts are read from
        ' mvarCadenasRecursos at call time, so a later language change does not update them unless
        ' this runs again.
        Dim Ayudas As New ToolTip(components)
        Ayudas.SetToolTip(btnProyecto, mvarCadenasRecursos(20))
        Ayudas.SetToolTip(btnBoya, mvarCadenasRecursos(21))
        Ayudas.SetToolTip(btnFondeo, mvarCadenasRecursos(22))
        Ayudas.SetToolTip(btnSimulacion, mvarCadenasRecursos(23))
        Ayudas.SetToolTip(btnConfiguracion, mvarCadenasRecursos(24))
        Ayudas.SetToolTip(btnDinamica, mvarCadenasRecursos(405))
        Ayudas.SetToolTip(btnDinamicaExt, mvarCadenasRecursos(406))
        Ayudas.SetToolTip(btnCerrar2, mvarCadenasRecursos(7))
    End Sub

    ''' <summary>
    ''' Every side-menu handler goes through here, so the visible tab and the highlighted button
    ''' always change together.
    ''' </summary>
    Private Sub Mostrar_Panel(ByVal Pestanya As TabPage, ByVal Boton As Syncfusion.WinForms.Controls.SfButton)
        tabPrincipal.SelectedTab = Pestanya
        ActivateButton(Boton)
    End Sub

    Friend Sub btnProyecto_Click(sender As Object, e As EventArgs) Handles btnProyecto.Click
        Mostrar_Panel(tabProyecto, btnProyecto)
    End Sub

    Friend Sub btnBoya_Click(sender As Object, e As EventArgs) Handles btnBoya.Click
        Mostrar_Panel(tabBoyas, btnBoya)
    End Sub

    Friend Sub btnFondeo_Click(sender As Object, e As EventArgs) Handles btnFondeo.Click
        Mostrar_Panel(tabCadenas, btnFondeo)
    End Sub

    Private Sub btnSimulacion_Click(sender As Object, e As EventArgs) Handles btnSimulacion.Click
        Mostrar_Panel(tabSimulacion, btnSimulacion)
    End Sub

    Friend Sub btnDinamica_Click(sender As Object, e As EventArgs) Handles btnDinamica.Click
        Mostrar_Panel(tabDinamica, btnDinamica)
    End Sub

    Friend Sub btnDinamicaExt_Click(sender As Object, e As EventArgs) Handles btnDinamicaExt.Click
        Mostrar_Panel(tabDinamicaExtendida, btnDinamicaExt)
    End Sub

    ''' <summary>
    ''' The Configuration menu item shares this handler, so it also highlights btnConfiguracion.
    ''' </summary>
    Private Sub btnConfiguracion_Click(sender As Object, e As EventArgs) Handles btnConfiguracion.Click, mnuConfiguracion.Click
        Mostrar_Panel(tabConfiguracion, btnConfiguracion)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click, btnCerrar2.Click
        ' Closing raises frmMain_FormClosing, which saves the configuration.
        Me.Close()
    End Sub

    Private Sub btnMinimizar_Click(sender As Object, e As EventArgs) Handles btnMinimizar.Click, btnMinimizar2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Mover_Ventana_MouseDown(sender As Object, e As MouseEventArgs) Handles lblMovimiento.MouseDown, lblTituloApp.MouseDown, pnlLogoApp.MouseDown, pnlTitulo.MouseDown
        ' WM_SYSCOMMAND with SC_MOVE plus HTCAPTION drags the borderless window as if by its title
        ' bar. Capture must be released first, or the control keeps the mouse.
        ReleaseCapture()
        SendMessage(Me.Handle, &H112, &HF012, 0)
    End Sub

    Private Sub mnuIdiomas_Click(sender As Object, e As EventArgs)
        ' sender.Text is the language file name given to the item when the menu was built in
        ' Inicializar.
        Carga_Fichero_De_Lenguaje(sender.Text)
        For Each Idioma As ToolStripMenuItem In mnuIdiomas.DropDownItems
            ' Only the clicked item stays checked, since each item is compared by reference with
            ' sender.
            Idioma.Checked = Idioma Is sender
        Next
        ' Replacing DataSource resets the selection, so the index is kept and restored. Example:
        ' index 2 is reselected on the rebuilt list, and -1 (nothing selected) stays -1.
        Dim Indice As Integer = cmbTipoMaterial.SelectedIndex
        ' Rebuilt so the three material names come from the newly loaded language strings; the
        ' density suffix is fixed text.
        cmbTipoMaterial.DataSource = New List(Of String) From {mvarCadenasRecursos(131) & " 3 Kg/m3", mvarCadenasRecursos(132) & " 7.3 Kg/m3", mvarCadenasRecursos(133) & " 7.8 Kg/m3"}
        cmbTipoMaterial.SelectedIndex = Indice
    End Sub

    Private Sub mnuRegistrarProducto_Click(sender As Object, e As EventArgs) Handles mnuRegistrarProducto.Click
        ' Opens the registration form modally on its default instance.
        frmRegistro_simple.ShowDialog()
    End Sub

    Private Sub mnuEliminarRegistro_Click(sender As Object, e As EventArgs) Handles mnuEliminarRegistro.Click
        ' On Yes, the key and ID values are overwritten with empty text. This uses VB's
        ' SaveSetting under section "Reg", not SaveSetting_LM used for the configuration values.
        If MsgBox(mvarCadenasRecursos(521) & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            SaveSetting("SimCad", "Reg", "key", "")
            SaveSetting("SimCad", "Reg", "ID", "")
        End If
    End Sub

    Private Sub mnuActualizar_Click(sender As Object, e As EventArgs) Handles mnuActualizar.Click
        ' The update check runs wholly in Comprobar_Actualizaciones.
        Comprobar_Actualizaciones()
    End Sub

#End Region

End Class
