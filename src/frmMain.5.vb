Option Explicit On

Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class frmMain
    Inherits Form

#Region "Simulaciones"

#Region "Estáticas"


#End Region

#Region "Dinámicas"


#Region "Métodos Dinámicos Auxiliares"

    ''' <summary>
    ''' Carga el perfil de divergencia de la baliza elegida (data\pdd\&lt;modelo&gt;.pdd bajo
    ''' mvarRutaDatos) en Vector_AnguloDivergencia y Vector_ln, con las intensidades escaladas por
    ''' el factor de potencia (%). Devuelve False si no hay perfil.
    ''' </summary>
    Private Function Cargar_Perfil_de_Divergencia(ByVal FactorPotencia As Integer) As Boolean
        Extraer_Perfil_Divergencia(Abrir_Leer_Fichero(mvarRutaDatos & "\data\pdd\" & cmbModBaliza_DE.Text & ".pdd", True), Vector_AnguloDivergencia, Vector_ln)
        If IsNothing(Vector_AnguloDivergencia) Or IsNothing(Vector_ln) Then Return False

        'Intensidad que da la baliza al FactorPotencia % de su potencia
        For K = 0 To Vector_ln.Length - 1
            Vector_ln(K) = Vector_ln(K) * FactorPotencia / 100
        Next
        Return True
    End Function

    ''' <summary>
    ''' Simulación dinámica (Es_Dinamica False) o dinámica extendida (Es_Dinamica True) de la boya en
    ''' el oleaje. Rellena arrResultados con lo que leen btnCalculoDinamico_Click y
    ''' Mostrar_Avisos_Dinamica. En la extendida rellena Vector_Frecuencia y
    ''' Vector_AnguloEnFrecuencia y devuelve la disponibilidad (%) a la distancia pedida; con
    ''' EsCosulta solo la devuelve. En la normal devuelve el ángulo de escora (º).
    ''' </summary>
    Private Function SimulacionDinamica(ByVal Calado As Single, ByVal H_max As Single, ByVal H_s As Single, ByVal T_o_avg As Single, ByVal L_o_avg As Single,
                                        ByVal DesviacionEstandar As Decimal, ByVal AlturaLarguero As Single, ByVal Contrapesos As Single, ByVal Equipamiento As Single, ByVal P_as As Single,
                                        ByVal P_t As Decimal, ByVal D_f As Decimal, ByVal C_vac As Decimal,
                                        ByVal G_m As Decimal, ByVal I_b_G As Decimal, ByVal W_vac As Decimal, ByVal DistanciaRequerida As Decimal,
                                        ByVal VisibilidadDiseno As Single, ByVal UmbralLuminancia As Single, ByVal FactorServicio As Single, ByVal FactorIluminanciaFondo As Single,
                                        ByVal FactorPotencia As Decimal, ByVal K_i_a As Single, ByVal TensionMaximaCadena As Decimal,
                                        ByVal Es_Dinamica As Boolean, ByVal MetodoEmpirico As Boolean, ByVal MetodoLagrangiano As Boolean, ByRef arrResultados As String(), ByVal EsCosulta As Boolean) As Decimal
        ' Calado: profundidad del agua (m). H_max: altura de ola de diseño, 2·Hs (m). H_s: altura
        ' significante (m). T_o_avg y L_o_avg: periodo medio (s) y longitud de ola en profundidades
        ' indefinidas (m) del panel de proyecto. AlturaLarguero: longitud de cadena × Wm, el peso de
        ' la cadena (kg). P_t, Contrapesos, Equipamiento: pesos (kg). P_as: densidad del agua
        ' (kg/m3). D_f: diámetro del flotador (m). C_vac, G_m, W_vac: centro de carena, centro de
        ' gravedad y línea de flotación sobre el origen de coordenadas (m). I_b_G: inercia de la boya
        ' respecto al cdg (kg·m2). DistanciaRequerida y VisibilidadDiseno en millas náuticas.
        ' FactorPotencia ya escaló Vector_ln en Cargar_Perfil_de_Divergencia.
        Const g As Double = 9.81

        'Masa de la boya equipada (kg) y volumen que desplaza: V = M / ρ
        Dim Masa As Double = P_t + Contrapesos + Equipamiento
        Dim Volumen As Double = Masa / P_as
        'Radio metacéntrico BM = I_flotación / V, con la flotación circular del flotador: I = π·D⁴/64
        Dim BM As Double = Math.PI * D_f ^ 4 / 64 / Volumen
        'Altura metacéntrica GM = KB + BM - KG
        Dim GM As Double = C_vac + BM - G_m
        'Inercia respecto al centro de rotación: en G la del cdg; con A estimado, en la flotación,
        'por Steiner I_A = I_G + M·(W_vac - G_m)². K_i_a suma la inercia del agua arrastrada.
        Dim Inercia As Double = I_b_G
        If Not MetodoLagrangiano Then Inercia = I_b_G + Masa * (W_vac - G_m) ^ 2
        Inercia = K_i_a * Inercia
        'Periodo propio de balance de la boya: T = 2π·√(I / (M·g·GM))
        Dim T_boya As Double = 2 * Math.PI * Math.Sqrt(Inercia / (Masa * g * GM))

        'Periodo de ola: empírico a partir de la altura significante (Goda: T = 3,3·Hs^0,63);
        'correlativo, el periodo medio introducido
        Dim T_ola As Double = T_o_avg
        If MetodoEmpirico Then T_ola = 3.3 * H_s ^ 0.63
        'Longitud en profundidades indefinidas L0 = C·T²: C = g/2π en el empírico; en el
        'correlativo la del par T_o_avg, L_o_avg introducido
        Dim C_L0 As Double = L_o_avg / T_o_avg ^ 2
        If MetodoEmpirico Then C_L0 = g / (2 * Math.PI)
        'Longitud de ola a la profundidad del calado, dispersión de Fenton y McKee:
        'L = L0·tanh((2π·d/L0)^(3/4))^(2/3)
        Dim LongitudOla = Function(T As Double) C_L0 * T ^ 2 * Math.Tanh((2 * Math.PI * Calado / (C_L0 * T ^ 2)) ^ 0.75) ^ (2 / 3)
        'Escora (º) ante una ola de periodo T: la pendiente máxima de la ola π·H/L amplificada
        'cerca de la resonancia por 1/|1 - (T_boya/T)²| (oscilador sin amortiguar), hasta 90º
        Dim Escora = Function(T As Double) Math.Min(90, Math.PI * H_max / LongitudOla(T) / Math.Abs(1 - (T_boya / T) ^ 2) * 180 / Math.PI)

        If Not Es_Dinamica Then
            ReDim arrResultados(7)
            arrResultados(0) = mvarCadenasRecursos(410) & Math.Round(T_ola, 2) & " s."
            arrResultados(1) = mvarCadenasRecursos(425) & Math.Round(T_boya, 2) & " s."
            arrResultados(2) = "H = " & Math.Round(H_max, 2) & " m."
            arrResultados(3) = "L = " & Math.Round(LongitudOla(T_ola), 2) & " m."
            arrResultados(4) = Math.Round(Escora(T_ola), 2) & " º"
            arrResultados(5) = mvarCadenasRecursos(400) & Math.Round(Escora(T_ola), 2) & " º"
            arrResultados(6) = Math.Round(T_o_avg, 2)
            arrResultados(7) = Math.Round(T_boya, 2)
            Return CDec(Math.Round(Escora(T_ola), 2))
        End If

        'Periodos barridos: la media ± 3 desviaciones típicas, en pasos de 0,5 s
        Dim T_min As Double = Math.Max(0.5, Math.Floor((T_ola - 3 * DesviacionEstandar) * 2) / 2)
        Dim T_max As Double = Math.Ceiling((T_ola + 3 * DesviacionEstandar) * 2) / 2
        ReDim Vector_Frecuencia(CInt((T_max - T_min) / 0.5))
        ReDim Vector_AnguloEnFrecuencia(Vector_Frecuencia.Length - 1)

        'Intensidad requerida por la ley de Allard: I = 3,43·10⁶·Et·D²·K^(-D), con D en millas,
        'Et = umbral de iluminancia × factor de servicio × factor de iluminación de fondo (lux) y
        'K = 0,05^(1/V) la transmisividad atmosférica por milla para la visibilidad V.
        Dim Intensidad As Double = 3430000.0 * UmbralLuminancia * FactorServicio * FactorIluminanciaFondo * DistanciaRequerida ^ 2 * (0.05 ^ (1 / VisibilidadDiseno)) ^ (-DistanciaRequerida)
        'Ángulo límite: el mayor ángulo del perfil en el que la baliza aún da esa intensidad
        Dim AnguloLimite As Decimal = Calcular_Angulo_Limite(Intensidad)
        'Disponibilidad (%): probabilidad de los periodos cuya escora no pasa del ángulo límite.
        'Cada periodo se lleva la probabilidad normal de su tramo de ±0,25 s (los extremos, hasta
        '±infinito).
        Dim Disponibilidad As Double = 0
        Dim AnguloMedio As Double = 0
        For I = 0 To Vector_Frecuencia.Length - 1
            Vector_Frecuencia(I) = T_min + 0.5 * I
            Vector_AnguloEnFrecuencia(I) = Math.Round(Escora(Vector_Frecuencia(I)), 2)
            Dim F_inf As Double = 0
            Dim F_sup As Double = 1
            If I > 0 Then F_inf = Distr_norm_n(Vector_Frecuencia(I) - 0.25D, T_ola, DesviacionEstandar, True)
            If I < Vector_Frecuencia.Length - 1 Then F_sup = Distr_norm_n(Vector_Frecuencia(I) + 0.25D, T_ola, DesviacionEstandar, True)
            Dim P As Double = F_sup - F_inf
            If Vector_AnguloEnFrecuencia(I) <= AnguloLimite Then Disponibilidad = Disponibilidad + P * 100
            'Escora media: la esperanza de la escora con esa distribución
            AnguloMedio = AnguloMedio + P * Vector_AnguloEnFrecuencia(I)
        Next I
        If EsCosulta Then Return CDec(Math.Round(Disponibilidad, 2))

        Calcular_DistribucionAcumulada(DesviacionEstandar, T_ola)
        Calcular_Masa_de_probabilidad(DesviacionEstandar, T_ola)

        'Esfuerzo en la cadena de fondeo (kp) para un periodo T: la tensión máxima estática más la
        'inercia de la boya y de la cadena que sube con la ola, (M + Wcadena)·(H/2)·(2π/T)² / g
        'Mínimo, medio y máximo: el esfuerzo crece al acortarse el periodo.
        Dim Ecf = Function(T As Double) TensionMaximaCadena + (Masa + AlturaLarguero) * H_max / 2 * (2 * Math.PI / T) ^ 2 / g

        ReDim arrResultados(16)
        arrResultados(0) = mvarCadenasRecursos(413) & Math.Round(AnguloMedio, 2) & " º"
        arrResultados(1) = mvarCadenasRecursos(437) & " " & Math.Round(Intensidad, 2) & " cd"
        arrResultados(2) = mvarCadenasRecursos(438) & " " & AnguloLimite & " º"
        arrResultados(3) = mvarCadenasRecursos(439) & Math.Round(Disponibilidad, 2) & " %"
        arrResultados(4) = Math.Round(T_min, 2)
        arrResultados(5) = Math.Round(T_ola, 2)
        arrResultados(6) = Math.Round(T_max, 2)
        arrResultados(7) = Math.Round(LongitudOla(T_max), 2)
        arrResultados(8) = Math.Round(H_max, 2)
        arrResultados(9) = Math.Round(T_o_avg, 2)
        arrResultados(10) = Math.Round(T_boya, 2)
        'Mostrar_Avisos_Dinamica divide (11) entre (12) y entre (13) para los límites de rotura
        'H/L y H/d: van la altura, la longitud de la ola media y la profundidad
        arrResultados(11) = Math.Round(H_max, 2)
        arrResultados(12) = Math.Round(LongitudOla(T_ola), 2)
        arrResultados(13) = Math.Round(Calado, 2)
        arrResultados(14) = Math.Round(Ecf(T_max), 2)
        arrResultados(15) = Math.Round(Ecf(T_ola), 2)
        arrResultados(16) = Math.Round(Ecf(T_min), 2)
        Return CDec(Math.Round(Disponibilidad, 2))
    End Function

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
            Single_AlturaLarguero = CSng(CorrecionDecimal(txtLongitudCadena.Text)) * CSng(CorrecionDecimal(txtWm.Text))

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
