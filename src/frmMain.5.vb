Option Explicit On

Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class frmMain
    Inherits Form

#Region "Simulaciones"

#Region "Estáticas"


#End Region

#Region "Dinámicas"


#Region "Métodos Dinámicos Auxiliares"

#End Region

    Private Sub btnConfigXdefecto_Click(sender As Object, e As EventArgs) Handles btnConfigXdefecto.Click
        txtDa.Text = "2"
        txtP_as.Text = "1030"
        txtCvc.Text = CorrecionDecimal("0,3")
        txtCvp.Text = "1"
        txtCvr.Text = CorrecionDecimal("1,5")
        txtCve.Text = CorrecionDecimal("0,6")
        txtCac.Text = "1"
        txtCap.Text = CorrecionDecimal("1,2")
        ' The string "10" is converted implicitly to the control's Decimal value.
        nudCrc.Value = "10"
        txtCrf.Text = "90"
        txtCS_Protegido.Text = CorrecionDecimal("2,5")
        txtCS_MarAbto.Text = CorrecionDecimal("3,5")
        txtCS_Expuesto.Text = CorrecionDecimal("4,5")
        txtDh.Text = "2400"
        txtFF.Text = "45"
        txtK_i_a.Text = "1"
        txtFactorServicio.Text = "1"
        txtUmbralLuminancia.Text = CorrecionDecimal("0,0000002")
        txtFactorIluminanciaFondo.Text = "1"
        nudVisibilidadDiseno.Value = 10
        ' These assign Double values to Text, so the separator comes from the current culture
        ' rather than from CorrecionDecimal.
        txtMargenResonancia.Text = 0.5
        txtDesviacionTipica.Text = 1.5

    End Sub

    ''' <summary>
    ''' One handler serves both charts. A click enlarges a chart that sits in its small panel and
    ''' returns one that was enlarged. Errors are ignored silently.
    ''' </summary>
    Private Sub ChartFRF_Click(sender As Object, e As EventArgs) Handles ChartDisp.Click, ChartFRF.Click
        Try
            If sender.name = ChartFRF.Name Then
                If ChartFRF.Parent.Name = pnlGraf01_DE.Name Then
                    ' The chart is moved to pnlDinamicaExtendida, which is also docked to fill, so
                    ' the enlarged chart covers the whole area.
                    ChartFRF.Parent = pnlDinamicaExtendida
                    ChartFRF.Dock = DockStyle.Fill
                    pnlDinamicaExtendida.Dock = DockStyle.Fill
                    ChartFRF.BringToFront()
                Else
                    ' Dock is cleared before re-parenting, so the chart keeps its own size inside
                    ' the small panel.
                    ChartFRF.Dock = DockStyle.None
                    ChartFRF.Parent = pnlGraf01_DE
                    ChartFRF.BringToFront()
                End If
            Else
                If ChartDisp.Parent.Name = pnlGraf02_DE.Name Then
                    ChartDisp.Parent = pnlDinamicaExtendida
                    ChartDisp.Dock = DockStyle.Fill
                    pnlDinamicaExtendida.Dock = DockStyle.Fill
                    ChartDisp.BringToFront()
                Else
                    ChartDisp.Dock = DockStyle.None
                    ChartDisp.Parent = pnlGraf02_DE
                    ChartDisp.BringToFront()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' EstabaAmpliada reports whether the chart was already enlarged before this call. The call
    ''' always leaves it enlarged.
    ''' </summary>
    Public Sub AmpliarChart(ByVal chartIn As Chart, ByRef EstabaAmpliada As Boolean)
        Try
            If chartIn.Parent.Name = pnlDinamicaExtendida.Name Then
                EstabaAmpliada = True
            Else
                EstabaAmpliada = False
            End If
            chartIn.Parent = pnlDinamicaExtendida
            chartIn.Dock = DockStyle.Fill
            pnlDinamicaExtendida.Dock = DockStyle.Fill
            chartIn.BringToFront()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only ChartFRF goes back to pnlGraf01_DE. Any other chart is placed in pnlGraf02_DE.
    ''' </summary>
    Public Sub ReducirChart(ByVal chartIn As Chart)
        Try
            chartIn.Dock = DockStyle.None
            If chartIn.Name = ChartFRF.Name Then
                chartIn.Parent = pnlGraf01_DE
            Else
                chartIn.Parent = pnlGraf02_DE
            End If
            chartIn.BringToFront()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCalculoDinamico_Click(sender As Object, e As EventArgs) Handles btnCalculo_Dinamica.Click, btnCalculo_DE.Click
        Try

#Region "Obtener datos para la Simulación Dinámica"

            'Settings Globales: Corrección decimales
            Call Correccion_Decimal_Global()
            Dim EsCosulta As Boolean = False
            ' Vectors are cleared before the inputs are checked, so a run that exits early leaves
            ' no vectors from a previous run behind.
            Vector_AnguloDivergencia = Nothing
            Vector_LnDivergencia = Nothing
            Vector_ln = Nothing
            Vector_Frecuencia = Nothing
            Vector_AnguloEnFrecuencia = Nothing
            Vector_DistribucionAcumulada = Nothing
            Vector_Masa_de_Probabilidad = Nothing
            ' Puts both chart panels back inside their group boxes before new results are drawn.
            pnlGraf01_DE.Parent = gboxGraf01_DE
            pnlGraf02_DE.Parent = gboxGraf02_DE

            'variables comunes a dinámica y dinámica extendida
            Dim double_p_t As Decimal
            Dim double_d_f As Decimal
            Dim double_C_vac As Decimal
            Dim double_G_m As Decimal
            Dim double_I_b_G As Decimal
            Dim double_W_vac As Decimal
            Dim MetodoEmpirico As Boolean = False
            Dim MetodoLagrangiano As Boolean = False
            Dim Es_Dinamica As Boolean = False

            'variables no comunes
            Dim dou_longitud_static As Decimal
            Dim double_dev_est As Decimal        'Desviación típica de la oscilación
            Dim double_FactorPotencia As Decimal 'Para la dinámica extendida
            'variables para u
            Dim Decimal_TensionMaximaCadena As Decimal
            Dim Single_AlturaLarguero As Single = 0

            ' Both buttons share this handler. Es_Dinamica = True marks the extended run, whatever
            ' the name says.
            If sender.name = btnCalculo_DE.Name Then
                If Not Estan_Todos_Los_DatosNecesarios_Panel_Dinamica_Extendida(False) Then
                    Exit Sub
                End If
                Es_Dinamica = True

                'Distancia requerida por OMI
                dou_longitud_static = CSng(CorrecionDecimal(txtDistReq_DE.Text))

                'Factor potencia 
                double_FactorPotencia = CSng(CorrecionDecimal(txtFactPotencia_DE.Text))
                ' An empty beacon model ends the run with no message, after the other data has
                ' already been checked.
                If cmbModBaliza_DE.Text = "" Then
                    Exit Sub
                End If

                'Cargar vectores desviación y pdist
                If Not Cargar_Perfil_de_Divergencia(Convert.ToInt32(double_FactorPotencia)) Then
                    MsgBox(mvarCadenasRecursos(471))
                    Exit Sub
                End If

                If rbnMetodoEmpirico_DE.Checked Then
                    MetodoEmpirico = True
                Else
                    MetodoEmpirico = False
                End If

                If rbnMetodoG_DE.Checked Then
                    MetodoLagrangiano = True
                Else
                    MetodoLagrangiano = False
                End If
            Else
                'Comprobar que los datos iniciales necesarios han sido introducidos
                If Not Estan_Todos_Los_DatosNecesarios_Panel_Dinamica(False) Then
                    Exit Sub
                End If
                Es_Dinamica = False
                If rbnMetodoEmpirico_D.Checked Then
                    MetodoEmpirico = True
                Else
                    MetodoEmpirico = False
                End If

                If rbnMetodoG_D.Checked Then
                    MetodoLagrangiano = True
                Else
                    MetodoLagrangiano = False
                End If
            End If

            ' Exits above this point never change the cursor. From here on, both the normal path
            ' and the catch restore it.
            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()

            'Inicializar parámetros dinámicos
            double_p_t = CSng(CorrecionDecimal(txtPt.Text))
            ' The entered value is divided by 1000. For example, 25 becomes 0.025.
            double_d_f = CSng(CorrecionDecimal(txtD_f.Text)) / 1000
            double_C_vac = CSng(CorrecionDecimal(txtC_vac.Text))
            double_G_m = CSng(CorrecionDecimal(txtG_m.Text))
            double_I_b_G = CSng(CorrecionDecimal(txtI_b_G.Text))
            double_W_vac = CSng(CorrecionDecimal(txtW_vac.Text))

            'CalcularTensionMaximaCadena
            Decimal_TensionMaximaCadena = Tc_TensionMaximaCadena()

            'Punto alto del linterón respecto a la cadena
            Single_AlturaLarguero = CSng(txtLongitudCadena.Text) * CSng(txtWm.Text)

            'Desviación típica de la oscilación
            double_dev_est = CSng(CorrecionDecimal(txtDesviacionTipica.Text))

#End Region

            ' It stays Nothing unless the call fills it. If it does not, the indexing below throws
            ' and the catch reports it.
            Dim arrResultados As String() = Nothing

            'Simulación Dinámica
            SimulacionDinamica(CSng(CorrecionDecimal(txtCal.Text)), CSng(CorrecionDecimal(txt2xH_s_corr.Text)), CSng(CorrecionDecimal(txtH_s_corr.Text)), CSng(CorrecionDecimal(txtT_o_avg.Text)), CSng(CorrecionDecimal(txtL_o_avg.Text)),
                            double_dev_est, Single_AlturaLarguero, CSng(CorrecionDecimal(txtContr.Text)), CSng(CorrecionDecimal(txtEquip.Text)), CSng(CorrecionDecimal(txtP_as.Text)),
                            double_p_t, double_d_f, double_C_vac,
                            double_G_m, double_I_b_G, double_W_vac, dou_longitud_static,
                            CSng(CorrecionDecimal(nudVisibilidadDiseno.Value)), CSng(CorrecionDecimal(txtUmbralLuminancia.Text)), CSng(CorrecionDecimal(txtFactorServicio.Text)), CSng(CorrecionDecimal(txtFactorIluminanciaFondo.Text)),
                            double_FactorPotencia, CSng(CorrecionDecimal(txtK_i_a.Text)), Decimal_TensionMaximaCadena,
                            Es_Dinamica, MetodoEmpirico, MetodoLagrangiano, arrResultados, EsCosulta)

            ' The normal run fills six labels from indices 0 to 5. The extended run uses indices 0
            ' to 10.
            If Not Es_Dinamica Then
                pboxSimulacionDinamica.Image = picSimDin.Image
                lblT_ola.Text = arrResultados(0)
                lblT_Boya.Text = arrResultados(1)
                lblOlaH.Text = arrResultados(2)
                lblOlaW.Text = arrResultados(3)
                lblAng.Text = arrResultados(4)
                lblAnguloEscoraDinamica.Text = arrResultados(5)
            Else
                '  Mostrar valores
                lblAngEscMedio_DE.Text = arrResultados(0)
                lblIntensidadRequerida_DE.Text = arrResultados(1)
                lblAngEscLimite_DE.Text = arrResultados(2)
                lblDisp_DE.Text = arrResultados(3)
                lblT_o_min.Text = arrResultados(4) & " s."
                lblT_o_med.Text = arrResultados(5) & " s."
                lblT_o_max.Text = arrResultados(6) & " s."
                lblL_o_calc.Text = arrResultados(7) & " m."
                lblH_o_calc.Text = arrResultados(8) & " m."

                'Mostrar gráficas
                Graficar_RespuestaEnFrecuencia(Vector_Frecuencia, Vector_AnguloEnFrecuencia, Vector_DistribucionAcumulada, Vector_Masa_de_Probabilidad, arrResultados(9), arrResultados(10))

                'Gráfica 03: disponibilidad frente a  la distancia, se calcula para diferentes valores de la distancia
                Dim Vector_distReq() As Decimal = {1D, 1.5D, 2D, 2.5D, 3D, 3.5D, 4D, 4.5D, 5D, 5.5D}
                ' The upper bound is Length - 1, so there is exactly one slot per distance, ten in
                ' all.
                Dim Vector_Disponibilidad(Vector_distReq.Length - 1) As Decimal
                For cont As Integer = 0 To Vector_distReq.Length - 1
                    ' The loop re-runs the simulation as a query for ten distances, 1 to 5.5 in
                    ' steps of 0.5, and keeps each return value as that distance's availability.
                    ' After the loop, dou_longitud_static holds 5.5, not the entered distance.
                    dou_longitud_static = Vector_distReq(cont)
                    EsCosulta = True
                    Vector_Disponibilidad(cont) = SimulacionDinamica(CSng(CorrecionDecimal(txtCal.Text)), CSng(CorrecionDecimal(txt2xH_s_corr.Text)), CSng(CorrecionDecimal(txtH_s_corr.Text)), CSng(CorrecionDecimal(txtT_o_avg.Text)), CSng(CorrecionDecimal(txtL_o_avg.Text)),
                                   double_dev_est, Single_AlturaLarguero, CSng(CorrecionDecimal(txtContr.Text)), CSng(CorrecionDecimal(txtEquip.Text)), CSng(CorrecionDecimal(txtP_as.Text)),
                                   double_p_t, double_d_f, double_C_vac,
                                   double_G_m, double_I_b_G, double_W_vac, dou_longitud_static,
                                   CSng(CorrecionDecimal(nudVisibilidadDiseno.Value)), CSng(CorrecionDecimal(txtUmbralLuminancia.Text)), CSng(CorrecionDecimal(txtFactorServicio.Text)), CSng(CorrecionDecimal(txtFactorIluminanciaFondo.Text)),
                                   double_FactorPotencia, CSng(CorrecionDecimal(txtK_i_a.Text)), Decimal_TensionMaximaCadena,
                                   Es_Dinamica, MetodoEmpirico, MetodoLagrangiano, arrResultados, EsCosulta)

                Next

                Graficar_DisponibilidadSegunDistancia(Vector_distReq, Vector_Disponibilidad)
            End If

            'Mostrar avisos de la Simulación Dinámica (SD) y Simulación Dinámica Extendida (SDE)
            Mostrar_Avisos_Dinamica(arrResultados, Es_Dinamica)
            Me.Cursor = Cursors.Default
            Me.Refresh()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.Refresh()
            ' The cursor is restored before the message box, so it does not stay as a wait cursor
            ' while the message is shown.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Mostrar_Avisos_Dinamica(ByVal Resultados() As String, ByVal Es_SimulacionDinamica_Extendida As Boolean)
        Try
            'Avisos comunes SD y SDE
            Dim double_margen_resonacia As Decimal = CSng(CorrecionDecimal(txtMargenResonancia.Text))
            Dim dec_T_o_med As Decimal = 0
            Dim dec_L_o_calc As Decimal = 0
            Dim dec_H_o_calc As Decimal = 0
            Dim str_Avisos As String = ""

            'Dinámica normal
            If Not Es_SimulacionDinamica_Extendida Then
                ' The counter is reset on every run, so it counts only this run's warnings.
                mvarNumAdvertenciasSimulacionDinamica = 0
                ' Result strings are converted implicitly to Decimal. Text that does not parse
                ' throws, and the catch reports it.
                Dim T_o_avg_ingresado As Decimal = Resultados(6)
                dec_T_o_med = Resultados(7)

                ' The resonance warning fires when the entered mean period lies within the margin
                ' of the computed one. For example, with a margin of 0.5, an entered 6.0 and a
                ' computed 6.3 differ by 0.3, so it warns.
                If Math.Abs(T_o_avg_ingresado - dec_T_o_med) < double_margen_resonacia Then
                    str_Avisos = str_Avisos & mvarCadenasRecursos(473)
                    mvarNumAdvertenciasSimulacionDinamica = mvarNumAdvertenciasSimulacionDinamica + 1
                Else
                    str_Avisos = str_Avisos & mvarCadenasRecursos(474)
                End If
                ' Exactly one of the two resonance messages is always appended after the common
                ' header.
                txtAvisosDinamica.Text = mvarCadenasRecursos(246) & " " & str_Avisos

            Else
                'Dinámica extendida
                mvarNumAdvertenciasSimulacionDinamicaExtendida = 0
                ' The extended run reads the entered and computed periods at indices 9 and 10.
                ' These are the same two values passed to Graficar_RespuestaEnFrecuencia.
                Dim T_o_avg_ingresado As Decimal = Resultados(9)
                dec_T_o_med = Resultados(10)

                If Math.Abs(T_o_avg_ingresado - dec_T_o_med) < double_margen_resonacia Then
                    str_Avisos = str_Avisos & mvarCadenasRecursos(473)
                    mvarNumAdvertenciasSimulacionDinamicaExtendida = mvarNumAdvertenciasSimulacionDinamicaExtendida + 1
                Else
                    str_Avisos = str_Avisos & mvarCadenasRecursos(474)
                End If
                dec_L_o_calc = Resultados(11)
                dec_H_o_calc = Resultados(12)
                Dim Dec_Xpc As Decimal = Resultados(13)
                ' Any one of the three conditions adds a single steep-wave warning. A zero H makes
                ' the Decimal division throw, and the catch then shows a message box, so
                ' txtAvisos_DE is not updated.
                If (dec_L_o_calc / dec_H_o_calc) > 0.1412 Or
                        (dec_L_o_calc / dec_H_o_calc) > (0.1412 * Math.Tanh(6.2918 * Dec_Xpc / dec_H_o_calc)) Or
                        (dec_L_o_calc / Dec_Xpc) > 0.8261 Then
                    str_Avisos = str_Avisos & vbCrLf & mvarCadenasRecursos(475)
                    mvarNumAdvertenciasSimulacionDinamicaExtendida = mvarNumAdvertenciasSimulacionDinamicaExtendida + 1
                End If
                Dim double_Ecf_min As Decimal = Resultados(14)
                Dim double_Ecf_med As Decimal = Resultados(15)
                Dim double_Ecf_max As Decimal = Resultados(16)
                txtAvisos_DE.Text = mvarCadenasRecursos(246) & " " & str_Avisos

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the dynamic panel to its labels and default methods. Errors are ignored.
    ''' </summary>
    Public Sub InicializarPanelDinamica()
        Try
            pboxSimulacionDinamica.Image = pboxRepososimulacion.BackgroundImage
            lblModeloBoya_Dinamica.Text = mvarCadenasRecursos(96)
            lblLH_Dinamica.Text = mvarCadenasRecursos(97)
            lblReservaFlotabilidad_Dinamica.Text = mvarCadenasRecursos(98)

            lblAnguloEscoraDinamica.Text = mvarCadenasRecursos(400)


            rbnMetodoCorrelativo_D.Checked = True
            txtAvisosDinamica.Text = mvarCadenasRecursos(205)
            lblT_ola.Text = ""
            lblT_Boya.Text = ""
            lblOlaH.Text = ""
            lblOlaW.Text = ""
            lblAng.Text = ""
            rbnMetodoG_D.Checked = True
            rbnMetodoCorrelativo_D.Checked = True

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Hides both charts and clears the inputs and vectors, so nothing is charted until a new
    ''' extended run.
    ''' </summary>
    Public Sub InicializarPanelDinamicaExtendida()
        Try
            ChartFRF.Visible = False
            ChartDisp.Visible = False
            lblModeloBoya_DE.Text = mvarCadenasRecursos(96)
            lblLH_DE.Text = mvarCadenasRecursos(97)
            lblReservaFlotabilidad_DE.Text = mvarCadenasRecursos(98)
            lblAngEscMedio_DE.Text = mvarCadenasRecursos(413)
            lblPerfilDiv_DE.Text = mvarCadenasRecursos(416)
            lblPotencia_DE.Text = mvarCadenasRecursos(418)
            lblIntensidadRequerida_DE.Text = mvarCadenasRecursos(437)
            lblAngEscLimite_DE.Text = mvarCadenasRecursos(438)
            lblDisp_DE.Text = mvarCadenasRecursos(439)

            txtAvisos_DE.Text = mvarCadenasRecursos(205)
            txtFactPotencia_DE.Text = ""
            txtDistReq_DE.Text = ""
            lblT_o_min.Text = ""
            lblT_o_med.Text = ""
            lblT_o_max.Text = ""
            lblL_o_calc.Text = ""
            lblH_o_calc.Text = ""
            rbnMetodoG_DE.Checked = True
            rbnMetodoCorrelativo_DE.Checked = True
            cmbModBaliza_DE.Text = ""
            Vector_AnguloDivergencia = Nothing
            Vector_LnDivergencia = Nothing
            Vector_ln = Nothing
            Vector_Frecuencia = Nothing
            Vector_AnguloEnFrecuencia = Nothing
            Vector_DistribucionAcumulada = Nothing
            Vector_Masa_de_Probabilidad = Nothing

        Catch ex As Exception
        End Try
    End Sub

#End Region

#End Region

End Class
