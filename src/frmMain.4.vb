' Manages chain models, numeric input and the simulation triggers on the main form. A chain model
' is built as one tab-joined string from the family combo and seven text boxes, compared with the
' existing grid rows, then inserted into or replaced in dgvModelosCadena. After each change, the
' whole family is written back to a ".cfc" file under mvarRutaActualFamiliaCadenas. Numeric boxes
' share one KeyDown filter and one KeyPress symbol swap, and the swap depends on Simbolo_Decimal
' having set mvarSimboloDecimalMalo. Leaving project fields enables or disables the later panels,
' and several handlers rerun Realizar_Simulacion so the outputs follow the inputs.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports FontAwesome.Sharp
Imports Newtonsoft.Json
Imports simcad.ModComun
Imports simcad.ModFunciones
Imports Syncfusion.Pdf
Imports Syncfusion.Pdf.Graphics
Imports Syncfusion.Pdf.Parsing
Imports Syncfusion.Windows.Forms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a chain row, or replaces an existing one after the user confirms.
    ''' Cadena_YaExisteEn_dgvModelosCadena returns 0 for a new chain, or a 1-based row number for a
    ''' match. For example, a return of 3 removes row index 2 and inserts the new row at index 2, so
    ''' the row keeps its place. After the grid changes, the family file is rewritten.
    ''' </summary>
    Private Sub btnAnyadirCadena_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnyadirCadena.Click
        Try
            Dim lCadena_Texto As String = ""

            ' Defaults to the row count, so a chain with no match is appended after the last row.
            Dim lPosicion As Integer = dgvModelosCadena.Rows.Count

            Dim Actualizar As Boolean = False

            ' Without a family there is no file name to save under, so nothing is built.
            If cmbFamiliaCadenas.SelectedItem = "" Then
                MsgBox(mvarCadenasRecursos(542))
                Exit Sub
            End If

            ' Validation must pass before any text box value goes into the row string.
            If Not Estan_Todos_Los_DatosNecesarios_Panel_Cadena(False) = True Then
                Exit Sub
            End If

            ' This field order fixes the grid column order: family, D, Le, B, Wm, Gr, Tt, Tr. Tt
            ' comes before Tr here. The delete handler reads column 1 as the D value. A value
            ' containing a tab would split into extra cells.
            lCadena_Texto = cmbFamiliaCadenas.SelectedItem _
                          & vbTab & txtD.Text _
                          & vbTab & txtLe.Text _
                          & vbTab & txtB.Text _
                          & vbTab & txtWm.Text _
                          & vbTab & txtGr.Text _
                          & vbTab & txtTt.Text _
                          & vbTab & txtTr.Text

            Dim lYaExiste As Integer = 0

            '                                                                                     También buscamos si existe la cadena con el mismo tipo de acero, 
            '                                                                                     no solo la Dimensión Nominal. Ahora ya pueden existir cadenas con
            '                                                                                     el mismo diametro, y distintos tipos de acero
            lYaExiste = Cadena_YaExisteEn_dgvModelosCadena(lCadena_Texto)


            ' A positive result is the 1-based number of the matching row; 0 means the chain is
            ' new.
            If lYaExiste > 0 Then
                ' Any answer other than Yes exits with the grid and the file unchanged.
                If MsgBox(mvarCadenasRecursos(195) & lYaExiste & vbCrLf & mvarCadenasRecursos(196), vbYesNo) = vbYes Then
                    Actualizar = True
                    lPosicion = lYaExiste - 1
                Else
                    Exit Sub
                End If
            End If

            If Actualizar Then
                ' The matching row is removed first, so inserting at the same index puts the
                ' replacement exactly where the old row was.
                dgvModelosCadena.Rows.RemoveAt(lPosicion)
            End If

            ' Each element of the array fills one column, in the order the string was built above.
            Dim Datos() As String = Split(lCadena_Texto, vbTab)

            ' Rows.Insert throws on a negative index, so the position is kept at 0 or above.
            If lPosicion < 0 Then lPosicion = 0

            dgvModelosCadena.Rows.Insert(lPosicion, Datos)

            ' Selects the new row's first cell, then calls the grid's click handler directly with
            ' no EventArgs, so the selection logic runs as if the user had clicked the row.
            dgvModelosCadena.CurrentCell = dgvModelosCadena(0, lPosicion)
            dgvModelosCadena_Click(dgvModelosCadena, Nothing)
            '---------------------------------------------------------------------------------------------------------
            Guardar_FamiliaCadenas_EnFichero(mvarRutaActualFamiliaCadenas & cmbFamiliaCadenas.SelectedItem & ".cfc")
            '---------------------------------------------------------------------------------------------------------

        Catch ex As Exception
            ' Err.Description carries the caught exception's message. A failure in the save call
            ' is only reported, and the grid change made before it stays in place.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected chain row after confirmation, resets the chain panel and rewrites the
    ''' family file so that it matches the grid.
    ''' </summary>
    Private Sub btnEliminarCadena_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminarCadena.Click
        Try
            Dim lTipoCadena_Texto As String = ""
            Dim lPosicion As Integer = -1

            ' With no rows, CurrentCell would be Nothing and the next line would throw.
            If dgvModelosCadena.Rows.Count = 0 Then
                Exit Sub
            End If

            lPosicion = dgvModelosCadena.CurrentCell.RowIndex

            ' Column 1 holds the D value, the second field joined in btnAnyadirCadena_Click; it
            ' names the chain in the prompt.
            lTipoCadena_Texto = dgvModelosCadena(1, lPosicion).Value

            ' Cancel leaves both the grid and the file untouched.
            If MsgBox(mvarCadenasRecursos(197) & lTipoCadena_Texto & "?", vbOKCancel, mvarCadenasRecursos(198)) = vbCancel Then
                Exit Sub
            End If

            dgvModelosCadena.Rows.RemoveAt(lPosicion)

            ' The panel is reset after the row is gone, so it does not keep showing the deleted
            ' chain.
            InicializarPanelCadenas(True)

            '-----------------------------------------------------------------------------------------------------------
            Guardar_FamiliaCadenas_EnFichero(mvarRutaActualFamiliaCadenas & cmbFamiliaCadenas.SelectedItem & ".cfc")
            '-----------------------------------------------------------------------------------------------------------

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies D into the simulation label as the user types; any exception is swallowed, so the
    ''' label simply keeps its last text.
    ''' </summary>
    Private Sub txtD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD.TextChanged
        Try
            lblDiametroCadenaSimulacion.Text = mvarCadenasRecursos(199) & txtD.Text & "mm."
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Puts the simulation outputs back to their placeholder texts, hides the result labels drawn
    ''' over the image, and restores the idle background image.
    ''' </summary>
    Public Sub InicializarPanelSimulacion()
        '-----------------------------------------------------------------------------------------------------------
        Me.pboxSimulacion.BackgroundImage = pboxRepososimulacion.BackgroundImage
        lblTc.Text = mvarCadenasRecursos(200)
        lblRsc.Text = mvarCadenasRecursos(201)
        ' The price label joins a fixed prefix with the currency text currently in cmbMoneda.
        lblPrecioTotalCadena.Text = "Precio total: " & cmbMoneda.Text
        lblPesoTotalCadena.Text = mvarCadenasRecursos(202)
        lblReservaFlotabilidad.Text = mvarCadenasRecursos(203)
        lblLH.Text = mvarCadenasRecursos(204)
        txtAdvertencias.Text = mvarCadenasRecursos(205)
        lblimgCaladoMinimo.Text = ""
        lblimgCaladoMinimo.Visible = False

        lblImgFC.Text = ""
        lblImgFC.Visible = False
        lblimgFt.Text = ""
        lblimgFt.Visible = False
        lblimgFV.Text = ""
        lblimgFV.Visible = False
        lblimgPesomuerto.Text = ""
        lblimgPesomuerto.Visible = False
        lblimgRadioBorneo.Text = ""
        lblimgRadioBorneo.Visible = False
        ' Reset together with the labels, so a later run starts with no option chosen from an
        ' earlier one.
        mvarOpcionDeSimulacion = -1
    End Sub

    ''' <summary>
    ''' Runs CorrecionDecimal over every numeric text box. Because of On Error Resume Next, a
    ''' failure on one box does not stop the others. A new numeric field needs to be added here and
    ''' to the Handles lists of both key handlers below.
    ''' </summary>
    Public Sub Correccion_Decimal_Global()
        ' Puntal por PUNTO y no coma
        On Error Resume Next

        ' DATOS Modificables por el usuario
        Me.txtMarea.Text = CorrecionDecimal(Me.txtMarea.Text)
        Me.txtCal.Text = CorrecionDecimal(Me.txtCal.Text)

        Me.txt2xH_s_corr.Text = CorrecionDecimal(Me.txt2xH_s_corr.Text)
        Me.txtH_s_corr.Text = CorrecionDecimal(Me.txtH_s_corr.Text)
        Me.txtT_o_avg.Text = CorrecionDecimal(Me.txtT_o_avg.Text)
        Me.txtL_o_avg.Text = CorrecionDecimal(Me.txtL_o_avg.Text)
        Me.txtVv.Text = CorrecionDecimal(Me.txtVv.Text)
        Me.txtVw.Text = CorrecionDecimal(Me.txtVw.Text)
        Me.txtCmr.Text = CorrecionDecimal(Me.txtCmr.Text)
        Me.txtCxr.Text = CorrecionDecimal(Me.txtCxr.Text)
        Me.txtPcmx.Text = CorrecionDecimal(Me.txtPcmx.Text)
        Me.txtPcmn.Text = CorrecionDecimal(Me.txtPcmn.Text)
        Me.txtDcmx.Text = CorrecionDecimal(Me.txtDcmx.Text)
        Me.txtDcmn.Text = CorrecionDecimal(Me.txtDcmn.Text)
        Me.txtCcad.Text = CorrecionDecimal(Me.txtCcad.Text)
        Me.txtDaa.Text = CorrecionDecimal(Me.txtDaa.Text)
        Me.txtD_f.Text = CorrecionDecimal(Me.txtD_f.Text)
        Me.txtHf.Text = CorrecionDecimal(Me.txtHf.Text)
        Me.txtPam.Text = CorrecionDecimal(Me.txtPam.Text)
        Me.txtSvc.Text = CorrecionDecimal(Me.txtSvc.Text)
        Me.txtSvp.Text = CorrecionDecimal(Me.txtSvp.Text)
        Me.txtSvr.Text = CorrecionDecimal(Me.txtSvr.Text)
        Me.txtSve.Text = CorrecionDecimal(Me.txtSve.Text)
        Me.txtSmd.Text = CorrecionDecimal(Me.txtSmd.Text)
        Me.txtSac.Text = CorrecionDecimal(Me.txtSac.Text)
        Me.txtSap.Text = CorrecionDecimal(Me.txtSap.Text)
        Me.txtPt.Text = CorrecionDecimal(Me.txtPt.Text)
        Me.txtM_t.Text = CorrecionDecimal(Me.txtM_t.Text)
        Me.txtContr.Text = CorrecionDecimal(Me.txtContr.Text)
        Me.txtEquip.Text = CorrecionDecimal(Me.txtEquip.Text)
        Me.txtPesoContr.Text = CorrecionDecimal(Me.txtPesoContr.Text)
        Me.txtC_vac.Text = CorrecionDecimal(Me.txtC_vac.Text)
        Me.txtI_b_G.Text = CorrecionDecimal(Me.txtI_b_G.Text)
        Me.txtG_m.Text = CorrecionDecimal(Me.txtG_m.Text)
        Me.txtW_vac.Text = CorrecionDecimal(Me.txtW_vac.Text)
        Me.txtWm.Text = CorrecionDecimal(Me.txtWm.Text)

        Me.txtD.Text = CorrecionDecimal(Me.txtD.Text)
        Me.txtLe.Text = CorrecionDecimal(Me.txtLe.Text)
        Me.txtB.Text = CorrecionDecimal(Me.txtB.Text)
        Me.txtGr.Text = CorrecionDecimal(Me.txtGr.Text)
        Me.txtTr.Text = CorrecionDecimal(Me.txtTr.Text)
        Me.txtTt.Text = CorrecionDecimal(Me.txtTt.Text)
        Me.txtPrecioKiloCadena.Text = CorrecionDecimal(Me.txtPrecioKiloCadena.Text)

        Me.txtFactPotencia_DE.Text = CorrecionDecimal(Me.txtFactPotencia_DE.Text)
        Me.txtDistReq_DE.Text = CorrecionDecimal(Me.txtDistReq_DE.Text)

        Me.txtDa.Text = CorrecionDecimal(Me.txtDa.Text)
        Me.txtP_as.Text = CorrecionDecimal(Me.txtP_as.Text)
        Me.txtDh.Text = CorrecionDecimal(Me.txtDh.Text)
        Me.txtK_i_a.Text = CorrecionDecimal(Me.txtK_i_a.Text)
        Me.txtCac.Text = CorrecionDecimal(Me.txtCac.Text)
        Me.txtCap.Text = CorrecionDecimal(Me.txtCap.Text)

        Me.txtCS_Protegido.Text = CorrecionDecimal(Me.txtCS_Protegido.Text)
        Me.txtCS_MarAbto.Text = CorrecionDecimal(Me.txtCS_MarAbto.Text)
        Me.txtCS_Expuesto.Text = CorrecionDecimal(Me.txtCS_Expuesto.Text)

        Me.txtCvc.Text = CorrecionDecimal(Me.txtCvc.Text)
        Me.txtCvp.Text = CorrecionDecimal(Me.txtCvp.Text)
        Me.txtCvr.Text = CorrecionDecimal(Me.txtCvr.Text)
        Me.txtCve.Text = CorrecionDecimal(Me.txtCve.Text)
        Me.txtFactorServicio.Text = CorrecionDecimal(Me.txtFactorServicio.Text)
        Me.txtUmbralLuminancia.Text = CorrecionDecimal(Me.txtUmbralLuminancia.Text)
        Me.txtFactorIluminanciaFondo.Text = CorrecionDecimal(Me.txtFactorIluminanciaFondo.Text)
        Me.txtCrf.Text = CorrecionDecimal(Me.txtCrf.Text)
        Me.txtDesviacionTipica.Text = CorrecionDecimal(Me.txtDesviacionTipica.Text)
        Me.txtFF.Text = CorrecionDecimal(Me.txtFF.Text)
        Me.txtMargenResonancia.Text = CorrecionDecimal(Me.txtMargenResonancia.Text)
    End Sub

    ''' <summary>
    ''' Filters keys in the shared numeric boxes. Only digits, comma, period, keypad decimal,
    ''' Backspace, Delete and Left/Right get through when no modifier is held. Home, End, Up and
    ''' Down are blocked as well.
    ''' </summary>
    Private Sub Controles_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                Handles txtCmr.KeyDown, txtCxr.KeyDown, txtPcmx.KeyDown, txtPcmn.KeyDown, txtDcmx.KeyDown,
                        txtDcmn.KeyDown, txtCcad.KeyDown, txtDaa.KeyDown, txtD_f.KeyDown, txtHf.KeyDown,
                        txtPam.KeyDown, txtSvc.KeyDown, txtSvp.KeyDown, txtSvr.KeyDown, txtSve.KeyDown,
                        txtSmd.KeyDown, txtSac.KeyDown, txtSap.KeyDown, txtPt.KeyDown, txtM_t.KeyDown, txtContr.KeyDown,
                        txtEquip.KeyDown, txtPesoContr.KeyDown, txtC_vac.KeyDown, txtI_b_G.KeyDown,
                        txtG_m.KeyDown, txtW_vac.KeyDown, txtWm.KeyDown, txtD.KeyDown, txtLe.KeyDown, txtB.KeyDown,
                        txtGr.KeyDown, txtTr.KeyDown, txtTt.KeyDown, txtPrecioKiloCadena.KeyDown, txtFactPotencia_DE.KeyDown, txtDistReq_DE.KeyDown,
                        txtDa.KeyDown, txtP_as.KeyDown, txtDh.KeyDown, txtK_i_a.KeyDown, txtCac.KeyDown, txtCap.KeyDown,
                        txtCS_Protegido.KeyDown, txtCS_MarAbto.KeyDown, txtCS_Expuesto.KeyDown,
                        txtCvc.KeyDown, txtCvp.KeyDown, txtCvr.KeyDown, txtCve.KeyDown, txtFactorServicio.KeyDown, txtUmbralLuminancia.KeyDown, txtFactorIluminanciaFondo.KeyDown,
                        txtCrf.KeyDown, txtDesviacionTipica.KeyDown, txtFF.KeyDown, txtMargenResonancia.KeyDown,
                        txtL_o_avg.KeyDown, txtT_o_avg.KeyDown, txtVv.KeyDown, txtVw.KeyDown, txtH_s_corr.KeyDown, txt2xH_s_corr.KeyDown, txtCal.KeyDown, txtMarea.KeyDown
        ' Any key pressed with Shift, Ctrl or Alt skips the filter entirely, so Ctrl+V pastes
        ' whatever text is on the clipboard.
        If e.Modifiers = 0 Then
            ' Top-row and numeric keypad digits pass. The minus key is not listed, so negative
            ' values cannot be typed into these fields.
            If Not e.KeyCode = Keys.Back And
               Not ((e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9) Or
                    e.KeyCode = Keys.Oemcomma Or
                    e.KeyCode = Keys.OemPeriod Or
                    e.KeyCode = Keys.Decimal Or
                    e.KeyCode = Keys.Left Or
                    e.KeyCode = Keys.Right Or
                    e.KeyCode = Keys.Delete) Then
                ' Suppressing the key press also stops the KeyPress event, so the character never
                ' reaches the box.
                e.SuppressKeyPress = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both comma and period get through KeyDown, and this swap turns either one into the decimal
    ''' symbol in mvarSimboloDecimalBueno. For example, with "," as the good symbol, pressing "."
    ''' types ",". It depends on Simbolo_Decimal having run first.
    ''' </summary>
    Private Sub Controles_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                Handles txtCmr.KeyPress, txtCxr.KeyPress, txtPcmx.KeyPress, txtPcmn.KeyPress, txtDcmx.KeyPress,
                        txtDcmn.KeyPress, txtCcad.KeyPress, txtDaa.KeyPress, txtD_f.KeyPress, txtHf.KeyPress,
                        txtPam.KeyPress, txtSvc.KeyPress, txtSvp.KeyPress, txtSvr.KeyPress, txtSve.KeyPress,
                        txtSmd.KeyPress, txtSac.KeyPress, txtSap.KeyPress, txtPt.KeyPress, txtM_t.KeyPress, txtContr.KeyPress,
                        txtEquip.KeyPress, txtPesoContr.KeyPress, txtC_vac.KeyPress, txtI_b_G.KeyPress,
                        txtG_m.KeyPress, txtW_vac.KeyPress, txtWm.KeyPress, txtD.KeyPress, txtLe.KeyPress, txtB.KeyPress,
                        txtGr.KeyPress, txtTr.KeyPress, txtTt.KeyPress, txtPrecioKiloCadena.KeyPress, txtFactPotencia_DE.KeyPress, txtDistReq_DE.KeyPress,
                        txtDa.KeyPress, txtP_as.KeyPress, txtDh.KeyPress, txtK_i_a.KeyPress, txtCac.KeyPress, txtCap.KeyPress,
                        txtCS_Protegido.KeyPress, txtCS_MarAbto.KeyPress, txtCS_Expuesto.KeyPress,
                        txtCvc.KeyPress, txtCvp.KeyPress, txtCvr.KeyPress, txtCve.KeyPress, txtFactorServicio.KeyPress, txtUmbralLuminancia.KeyPress, txtFactorIluminanciaFondo.KeyPress,
                        txtCrf.KeyPress, txtDesviacionTipica.KeyPress, txtFF.KeyPress, txtMargenResonancia.KeyPress,
                        txtL_o_avg.KeyPress, txtT_o_avg.KeyPress, txtVv.KeyPress, txtVw.KeyPress, txtH_s_corr.KeyPress, txt2xH_s_corr.KeyPress, txtCal.KeyPress, txtMarea.KeyPress
        If e.KeyChar = mvarSimboloDecimalMalo Then
            e.KeyChar = mvarSimboloDecimalBueno
        End If
    End Sub

    ''' <summary>
    ''' Sets the "bad" symbol to the opposite of the good one: "." gives ",", and any other good
    ''' symbol gives ".".
    ''' </summary>
    Private Sub Simbolo_Decimal()
        Try
            If mvarSimboloDecimalBueno = "." Then
                mvarSimboloDecimalMalo = ","
            Else
                mvarSimboloDecimalMalo = "."
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches to the simulation tab first so the results are visible. The button stays disabled
    ''' while the synchronous Realizar_Simulacion runs, which blocks a second click.
    ''' </summary>
    Private Sub btnSimular_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSimular.Click

        tabPrincipal.SelectedTab = tabSimulacion

        btnSimular.Enabled = False

        Realizar_Simulacion()

        btnSimular.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs when the user leaves any project or sea-state field. Complete data enables only the
    ''' buoy panel; later panels are enabled elsewhere. Missing data disables all five panels and
    ''' their group boxes, so later tabs cannot be used with incomplete input. txtH_s_corr also
    ''' triggers this check, but its text is not part of the condition.
    ''' </summary>
    Private Sub Activar_Pestanya_Boyas(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles txtUbicacion.Leave, txtFecha.Leave, txtID.Leave, txtLat.Leave, txtLong.Leave,
                        txtMarea.Leave, txtCal.Leave, txt2xH_s_corr.Leave, txtT_o_avg.Leave, txtL_o_avg.Leave,
                        txtVv.Leave, txtVw.Leave, txtH_s_corr.Leave

        If txtUbicacion.Text.Length > 0 And txtFecha.Text.Length > 0 And txtID.Text.Length > 0 And txtLat.Text.Length > 0 And txtLong.Text.Length > 0 And
           txtMarea.Text.Length > 0 And txtCal.Text.Length > 0 And txt2xH_s_corr.Text.Length > 0 And
           txtT_o_avg.Text.Length > 0 And txtL_o_avg.Text.Length > 0 And txtVv.Text.Length > 0 And txtVw.Text.Length > 0 Then

            Me.pnlBoya.Enabled = True
            Habilitar_GroupBox_PorTabs(Me.tabBoyas.Name, True)
        Else
            Me.pnlBoya.Enabled = False
            Me.pnlCadenas.Enabled = False
            Me.pnlSimulacion.Enabled = False
            Me.pnlDinamica.Enabled = False
            Me.pnlDinamicaExtendida.Enabled = False
            Habilitar_GroupBox_PorTabs(Me.tabBoyas.Name, False)
            Habilitar_GroupBox_PorTabs(Me.tabCadenas.Name, False)
            Habilitar_GroupBox_PorTabs(Me.tabSimulacion.Name, False)
            Habilitar_GroupBox_PorTabs(Me.tabDinamica.Name, False)
            Habilitar_GroupBox_PorTabs(Me.tabDinamicaExtendida.Name, False)
        End If
    End Sub

    ''' <summary>
    ''' In automatic mode, the length box becomes read-only and the manual minimum-length button is
    ''' disabled; manual mode reverses both. In either mode the simulation is rerun so the outputs
    ''' match the new mode.
    ''' </summary>
    Private Sub chkCalculoLongitudAutomatico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles chkCalculoLongitudAutomatico.CheckedChanged

        Try
            If Me.chkCalculoLongitudAutomatico.CheckState = CheckState.Checked Then
                Me.btnCalcularCadenaMinima.Enabled = False
                Me.txtLongitudCadena.ReadOnly = True
                ' Calculamos longitud mínima --> y pintamos de nuevo todo 
            Else
                Me.btnCalcularCadenaMinima.Enabled = True
                Me.txtLongitudCadena.ReadOnly = False
                ' Pintamos todo si la longitud de la cadena no está vacia
            End If
            Realizar_Simulacion()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Computes the free-fall chain length and writes it to txtLongitudCadena. That write fires
    ''' txtLongitudCadena_TextChanged, which reruns the simulation in manual mode.
    ''' </summary>
    Private Sub btnCalcularCadenaMinima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btnCalcularCadenaMinima.Click
        Try
            If Not Estan_Todos_Los_DatosNecesarios(False) Then Exit Sub
            Dim L_Cadena As Single = 0
            L_Cadena = L_longitudCadena(True) 'True indica que queremos la cadena de caida libre
            Me.txtLongitudCadena.Text = L_Cadena
            'si cambiamos la longitud de la cadena, lanza SimularCadena y ya genera otra vez el valor
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Handles two events: the length text changing and focus leaving the price box. Manual mode
    ''' reruns the full simulation. Automatic mode only recomputes weight and price, both rounded
    ''' up. For example, length 120 with Wm 8.28 gives 993.6, shown as 994 kg; at price 1.5 the
    ''' total is 1490.4, shown as 1491.
    ''' </summary>
    Private Sub txtLongitudCadena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles txtLongitudCadena.TextChanged, txtPrecioKiloCadena.Leave

        Try

            ' An empty length exits before conversion and leaves the labels as they were.
            If Me.txtLongitudCadena.Text.Trim() = "" Then
                Exit Sub
            End If

            If Me.chkCalculoLongitudAutomatico.CheckState = CheckState.Unchecked Then
                'Resetear o actualizar salidas graficas
                Realizar_Simulacion()
            Else
                ' The length and Wm texts are converted with the current culture; only the price
                ' text goes through CorrecionDecimal first.
                Dim lngPesoCadena As Single = CType(Me.txtLongitudCadena.Text, Single) * CType(Me.txtWm.Text, Single)
                Me.lblPesoTotalCadena.Text = mvarCadenasRecursos(206) & Math.Ceiling(lngPesoCadena) & " kg."
                Me.lblPrecioTotalCadena.Text = mvarCadenasRecursos(207) & Math.Ceiling(lngPesoCadena * CType(CorrecionDecimal(Me.txtPrecioKiloCadena.Text), Single)) & " " &
                                             cmbMoneda.Text
            End If
        Catch ex As Exception
            ' Any failed conversion puts both labels back to their placeholder texts instead of
            ' showing partial results.
            Me.lblPesoTotalCadena.Text = mvarCadenasRecursos(202)
            Me.lblPrecioTotalCadena.Text = mvarCadenasRecursos(207) & cmbMoneda.Text
        End Try
    End Sub

    ''' <summary>
    ''' Fills the project and sea-state fields with sample values, using comma decimals.
    ''' </summary>
    Private Sub btnXDefecto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnXDefecto.Click
        Me.txtUbicacion.Text = "Cliente XxX"
        Me.txtFecha.Text = Now
        Me.txtID.Text = "23"
        Me.txtLat.Text = "23º33'3456 N"
        Me.txtLong.Text = "008º12'2312 S"
        Me.txtMarea.Text = "1,5"
        Me.txtCal.Text = "36"
        Me.txt2xH_s_corr.Text = "3"
        Me.txtT_o_avg.Text = "5,6"
        Me.txtL_o_avg.Text = "4,4"

        ' Integer literals are converted to text implicitly when assigned.
        Me.txtDa.Text = 2
        Me.txtP_as.Text = 1030

        Me.txtVv.Text = "120"
        Me.txtVw.Text = "8,28"

        ' Calls the KeyUp handler directly, once for each box, so whatever it derives from these
        ' values runs without a keystroke; the event arguments are Nothing.
        txtVv_KeyUp(txtVw, Nothing)
        txtVv_KeyUp(txtVv, Nothing)

        Me.txtCvc.Text = "0,3"
        Me.txtCvp.Text = "1"
        Me.txtCvr.Text = "1,5"
        Me.txtCve.Text = "0,6"
        Me.txtCac.Text = "1"
        Me.txtCap.Text = "1,2"

        Me.txtCrf.Text = "75"
        Me.txtCS_Protegido.Text = "2,5"
        Me.txtCS_MarAbto.Text = "3,5"
        Me.txtCS_Expuesto.Text = "4,5"

        Me.txtDh.Text = "2400"


    End Sub

    ''' <summary>
    ''' Runs the tab setup after the form is first shown; any error is ignored so the form still
    ''' opens.
    ''' </summary>
    Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            FinalizarConfiguracionTabs()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows tabs according to the licence, then selects the simulation tab, the dynamics tab if it
    ''' is visible, and finally the project tab, which is the one left selected. It then activates
    ''' the buoy and project buttons and styles the background panel.
    ''' </summary>
    Private Sub FinalizarConfiguracionTabs()
        Try
            Call Tabs_Visibles_Segun_Licencia()
            Me.tabPrincipal.SelectedTab = Me.tabSimulacion
            If tabDinamica.Visible = True Then
                Me.tabPrincipal.SelectedTab = Me.tabDinamica
            End If
            Me.tabPrincipal.SelectedTab = Me.tabProyecto

            ActivateButton(btnBoya)
            ActivateButton(btnProyecto)
            gboxDatosOleaje.CornerRadius = 5
            Call Formatear_PanelFondo()
            pnlFondoBotonesMain.Visible = True
            ' The form is never taller than the primary screen's working area. For example, a
            ' height of 1100 with a working area of 1040 is set to 1040.
            If Me.Height > Screen.PrimaryScreen.WorkingArea.Height Then Me.Height = Screen.PrimaryScreen.WorkingArea.Height
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the library paths dialog modally on its default instance; this form waits until the
    ''' dialog closes.
    ''' </summary>
    Private Sub mnuRutaBibliotecas_Click(sender As Object, e As EventArgs) Handles mnuRutaBibliotecas.Click
        frmRutasBibliotecas.ShowDialog()

    End Sub


End Class
