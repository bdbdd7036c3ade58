' Computes a buoy mooring (chain length, chain tension, dead weight, swing radius and buoyancy
' reserve), reading every input from text boxes on frmMain and writing the results back to its
' labels. Wind and current drag are summed into a total horizontal force. That force feeds the
' chain length, the maximum tension and its safety ratio, and the recommended dead weights, while
' draft, tide and chain data give the depths, the L/H ratio and the buoyancy reserve.
' Realizar_Simulacion calls these in a fixed order, collects and counts warnings in a frmMain
' field, and picks the diagram that MostrarImagenSimulacion shows. Many functions catch their own
' exceptions and return 0 or False, some after a message box, so a bad entry can turn into a zero
' in later formulas.
Option Explicit On

Imports System.Math
Module Mod_Calculos

    ''' <summary>
    ''' Scales the per-metre weight read from txtWm in the chain length, tension, breaking-load and
    ''' capacity formulas; the submerged-weight and total-weight calculations use txtWm unscaled.
    ''' </summary>
    Public Const mvarFactorP As Single = 0.8717949F 'Factor experimental utilizado para calcular la "carga longitudinal" de la cadena sumergida. (Número sin unidades)
    ''' <summary>
    ''' Divides newtons to give kiloponds in both drag formulas and in the breaking-load check;
    ''' Rsc_RatioSeguridadCadena writes the same value as a literal.
    ''' </summary>
    Public Const mvarFactorN_a_Kp As Single = 9.81F 'factor de paso de Newton a kilopondios
    Public Const mvarDensidad_acero As Single = 7810.0F 'densidad del acero para barcos. (Kg/m3)
    ''' <summary>
    ''' Filled by Completar_Unidades_Velocidad with the four resource strings that
    ''' Cambio_Unidad_Velocidad also accepts as unit names.
    ''' </summary>
    Public UdsVelocidad As New List(Of String)

    ''' <summary>
    ''' Wind drag in kiloponds: half the air density times the squared speed in m/s times the sum of
    ''' section × coefficient over chain, buoy, Svr and Sve, divided by 9.81.
    ''' </summary>
    Public Function Fv_FuerzaViento() As Single
        Try
            Dim mvarDa As Single = CSng(frmMain.txtDa.Text) 'densidad del aire (Kg/m3)

            Dim mvarVv As Single = CSng(frmMain.txtVv.Text) 'velocidad del viento
            ' The unit text of the link label is converted to m/s; a label text that
            ' Cambio_Unidad_Velocidad does not recognise makes the speed, and so the wind force,
            ' 0.
            mvarVv = Convert.ToSingle(Cambio_Unidad_Velocidad(frmMain.lnkUdVelocidad_Vv.Text, "m/s", mvarVv))

            Dim mvarSvc As Single = CSng(frmMain.txtSvc.Text) 'sección vertical de la cadena sobre el agua (m2)
            Dim mvarCvc As Single = CSng(frmMain.txtCvc.Text) 'coeficiente sección vertical de la cadena sobre el agua (adimensional)
            Dim mvarSvp As Single = CSng(frmMain.txtSvp.Text) 'sección vertical de la boya sobre el agua (m2)
            ' The SMD section is added to the buoy area, so it is weighted by the buoy coefficient
            ' Cvp rather than a coefficient of its own.
            If (frmMain.chkSmd.CheckState = CheckState.Checked) Then 'Si está activa "inclucir SMD" hay que añadir la sección de la SMD a la sección de la boya
                Dim mvarSMD As Single = CSng(frmMain.txtSmd.Text) 'sección vertical del sistema de marcado de la boya
                mvarSvp += mvarSMD
            End If
            Dim mvarCvp As Single = CSng(frmMain.txtCvp.Text) 'coeficiente sección vertical de la boya sobre el agua (adimensional)
            Dim mvarSvr As Single = CSng(frmMain.txtSvr.Text) 'sección vertical de la cadena sobre el agua (m2)
            Dim mvarCvr As Single = CSng(frmMain.txtCvr.Text) 'coeficiente sección vertical de la cadena sobre el agua (adimensional)
            Dim mvarSve As Single = CSng(frmMain.txtSve.Text) 'sección vertical de la exclusa sobre el agua (m2)
            Dim mvarCve As Single = CSng(frmMain.txtCve.Text) 'coeficiente sección vertical de la exclusa sobre el agua (adimensional)

            ' Example: density 1.225, 10 m/s and a summed section × coefficient of 2 give 0.5 ·
            ' 1.225 · 100 · 2 = 122.5 N, about 12.49 Kp.
            Fv_FuerzaViento = CType(0.5 * mvarDa * (mvarVv * mvarVv) * (mvarSvc * mvarCvc + mvarSvp * mvarCvp + mvarSvr * mvarCvr + mvarSve * mvarCve), Single) / mvarFactorN_a_Kp

        Catch ex As Exception
            ' After the message the function falls through and returns 0, which Ft_FuerzaTotal
            ' then adds as a zero wind force.
            MsgBox(mvarCadenasRecursos(220), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End Try
    End Function
    ''' <summary>
    ''' Same drag formula as the wind force, applied to the submerged chain and buoy with sea-water
    ''' density and current speed; it returns 0 after a message on bad input.
    ''' </summary>
    Public Function Fc_FuerzaCorriente() As Single
        Try
            Dim mvarPas As Single = CSng(frmMain.txtP_as.Text) 'densidad del agua salada (Kg/m3)

            Dim mvarVw As Single = CSng(frmMain.txtVw.Text) 'velocidad de corriente
            mvarVw = Convert.ToSingle(Cambio_Unidad_Velocidad(frmMain.lnkUdVelocidad_Vw.Text, "m/s", mvarVw))

            Dim mvarSac As Single = CSng(frmMain.txtSac.Text) 'sección axial de la cadena sumergida (m2)
            Dim mvarCac As Single = CSng(frmMain.txtCac.Text) 'coeficiente sección axial de la cadena sumergida (adimensional)
            Dim mvarSap As Single = CSng(frmMain.txtSap.Text) 'sección axial de la boya sumergida (m2)
            Dim mvarCap As Single = CSng(frmMain.txtCap.Text) 'coeficiente sección axial de la boya sumergida (adimensional)

            ' Example: density 1025, 1 m/s and a summed section × coefficient of 0.5 give 0.5 ·
            ' 1025 · 1 · 0.5 = 256.25 N, about 26.12 Kp.
            Fc_FuerzaCorriente = CType(0.5 * mvarPas * (mvarVw * mvarVw) * (mvarSac * mvarCac + mvarSap * mvarCap), Single) / mvarFactorN_a_Kp

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(221), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End Try
    End Function
    ''' <summary>
    ''' Every call reads all force inputs from the form again and rewrites the three force labels on
    ''' the diagram. No error handling is needed here because both force functions catch their own
    ''' errors.
    ''' </summary>
    Public Function Ft_FuerzaTotal() As Single
        Dim mvarFt As Single = 0
        Dim mvarFv As Single = 0
        Dim mvarFc As Single = 0
        mvarFv = Fv_FuerzaViento()
        mvarFc = Fc_FuerzaCorriente()

        mvarFt = mvarFv + mvarFc
        ' Ceiling rounds only the displayed text; the returned total keeps its fraction, e.g.
        ' 12.49 + 26.12 = 38.61 shows as 13, 27 and 39 Kp.
        frmMain.lblimgFV.Text = Math.Ceiling(mvarFv) & " Kp"
        frmMain.lblImgFC.Text = Math.Ceiling(mvarFc) & " Kp"
        frmMain.lblimgFt.Text = Math.Ceiling(mvarFt) & " Kp"

        Ft_FuerzaTotal = mvarFt
    End Function
    ''' <summary>
    ''' Maximum depth used by the chain length, tension, breaking-load and L/H calculations; on a
    ''' parse error it shows a message and returns 0.
    ''' </summary>
    Public Function H_CaladoMaximo() As Single
        Try
            Dim mvarCal As Single = 0
            Dim mvarMarea As Single = 0
            Dim mvarH_S_Corr As Single = 0

            mvarCal = CSng(frmMain.txtCal.Text)
            mvarMarea = CSng(frmMain.txtMarea.Text)
            mvarH_S_Corr = CSng(frmMain.txt2xH_s_corr.Text)

            ' Example: txtCal 10, txtMarea 2 and txt2xH_s_corr 3 give 10 + 2 + 1.5 = 13.5 m.
            H_CaladoMaximo = CType(mvarCal + mvarMarea + 0.5 * mvarH_S_Corr, Single)

            Return H_CaladoMaximo

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(222), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Minimum depth as txtCal minus txtMarea, e.g. 10 − 2 = 8 m; it is the vertical leg of the
    ''' swing-radius triangle in Rr_RadioBorneoMaximo. Returns 0 after a message on bad input.
    ''' </summary>
    Public Function c_CaladoMinimo() As Single
        Try
            Dim mvarCal As Single = 0
            Dim mvarMarea As Single = 0
            mvarCal = CSng(frmMain.txtCal.Text)
            mvarMarea = CSng(frmMain.txtMarea.Text)

            c_CaladoMinimo = CType(mvarCal - mvarMarea, Single)

            Return c_CaladoMinimo

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(223), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Reads the chain length straight from the text box, so it must run after Realizar_Simulacion
    ''' has written the final length there. Errors are swallowed and give 0, which passes the L/H
    ''' checks in Realizar_Simulacion.
    ''' </summary>
    Public Function Ratio_L_H() As Single 'ratio entre longitud de la cadena y profundidad del fondo 
        Try
            Dim mvarLongitudCadena As Single = CSng(frmMain.txtLongitudCadena.Text) ' metros
            Dim mvarHmax As Single = H_CaladoMaximo()
            Dim mvarPam As Single = CSng(frmMain.txtPam.Text)
            ' Example: 17 m over 13.5 − 1 = 12.5 m gives a ratio of 1.36, shown as 1.4.
            Dim mvarResultado As Single = mvarLongitudCadena / (mvarHmax - mvarPam)

            ' The same rounded text goes to the main, dynamic and extended panels so the three
            ' agree.
            frmMain.lblLH.Text = mvarCadenasRecursos(97) & Math.Round(mvarResultado, 1)
            frmMain.lblLH_Dinamica.Text = mvarCadenasRecursos(97) & Math.Round(mvarResultado, 1)
            frmMain.lblLH_DE.Text = mvarCadenasRecursos(97) & Math.Round(mvarResultado, 1)

            Ratio_L_H = mvarResultado

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Required chain length L = Hmax · √(1 + 2·Ft/(Wm·Hmax)) − Pam, rounded up to whole metres.
    ''' Unless the call is forced, a numeric length typed by the user is returned unchanged while
    ''' automatic calculation is off.
    ''' </summary>
    Public Function L_longitudCadena(Optional ByVal forzarCalculo As Boolean = False) As Single
        Try
            Dim mvarWm As Single = 0
            Dim mvarHmax As Single = 0
            Dim mvarFt As Single = 0
            Dim mvarPam As Single = CSng(frmMain.txtPam.Text)
            'comprobar si altera el resultado el hecho de que haya hecho modificciones
            If Not (forzarCalculo) And frmMain.chkCalculoLongitudAutomatico.CheckState = CheckState.Unchecked And IsNumeric(frmMain.txtLongitudCadena.Text) And frmMain.txtLongitudCadena.Text.Length > 0 Then
                ' Realizar_Simulacion passes True, so it always gets the computed length to
                ' compare against the user's.
                Return CSng(frmMain.txtLongitudCadena.Text)
            End If
            mvarHmax = H_CaladoMaximo()
            mvarFt = Ft_FuerzaTotal()
            mvarWm = CSng(frmMain.txtWm.Text) * mvarFactorP


            ' Example: Hmax 13.5, Ft 38.6 and txtWm 10 (Wm 8.718) give 2·38.6/(8.718·13.5) =
            ' 0.656, √1.656 = 1.287 and 13.5·1.287 = 17.37; Pam 1 is subtracted before the
            ' ceiling, so 16.37 becomes 17 m.
            L_longitudCadena = CType(Math.Ceiling(CSng(mvarHmax * ((1 + 2 * mvarFt / (mvarWm * mvarHmax)) ^ 0.5)) - mvarPam), Single)

        Catch ex As Exception
            ' The function then returns 0; with automatic calculation on, Realizar_Simulacion
            ' writes that 0 into the length box.
            MsgBox(mvarCadenasRecursos(225), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End Try
    End Function
    ''' <summary>
    ''' Passes when the top tension (Ft plus the weight of chain hanging through the maximum depth)
    ''' is below the breaking load divided by the safety factor from nudCrc. The tension is the same
    ''' one Tc_TensionMaximaCadena computes, but not rounded.
    ''' </summary>
    Public Function Verificar_CargaRotura_Cadena() As Boolean
        Try
            Dim mvarWm As Single = 0
            Dim mvarHmax As Single = H_CaladoMaximo()
            Dim mvarRsm As Single = 5
            mvarRsm = Convert.ToSingle(frmMain.nudCrc.Value)
            mvarWm = CSng(frmMain.txtWm.Text) * mvarFactorP
            Dim mvarTr As Single = 0
            mvarTr = CSng(frmMain.txtTr.Text)
            ' txtTr is multiplied by 1000 and divided by 9.81 to get kiloponds, e.g. 100 becomes
            ' about 10194.
            mvarTr = mvarTr * 1000 / mvarFactorN_a_Kp
            ' Example: factor 5 allows 10194/5 ≈ 2039 Kp; 38.6 + 8.718·13.5 = 156.3 stays below
            ' it, so the check passes.
            If (Ft_FuerzaTotal() + mvarWm * mvarHmax) < (1 / mvarRsm) * mvarTr Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' Any parse error counts as a failed check.
            MsgBox(mvarCadenasRecursos(226), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Passes when txtCcad exceeds chain length × Wm divided by the txtCrf percentage taken as a
    ''' fraction. Example: 20 m, Wm 8.718 and Crf 2 give 174.36/0.02 = 8718, so txtCcad must be
    ''' above 8718.
    ''' </summary>
    Public Function Verificar_Capacidad_Cadena() As Boolean
        Dim mvarLongitudCadena As Single = 0
        Dim mvarFuerzaRotura As Single = 0
        Dim mvarWm As Single = 0
        Try

            mvarLongitudCadena = CSng(frmMain.txtLongitudCadena.Text)
            ' A non-numeric txtCrf raises an error, which jumps straight to the catch and fails
            ' the check without a message.
            If Not (ComprobarTextoNumero(frmMain.txtCrf.Text)) Then Err.Raise(100)
            mvarFuerzaRotura = CSng(frmMain.txtCrf.Text)
            mvarFuerzaRotura = mvarFuerzaRotura / 100
            mvarWm = CSng(frmMain.txtWm.Text) * mvarFactorP

            If CSng(frmMain.txtCcad.Text) > (mvarLongitudCadena * mvarWm / mvarFuerzaRotura) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Maximum chain tension, Ft plus Wm times the maximum depth, rounded up and shown on lblTc,
    ''' e.g. 156.3 becomes 157. Calling it also refreshes the force labels through Ft_FuerzaTotal.
    ''' On error it returns 0 without a message.
    ''' </summary>
    Public Function Tc_TensionMaximaCadena() As Single
        Try
            Dim mvarWm As Single = 0
            Dim mvarTc As Single = 0

            mvarWm = CSng(frmMain.txtWm.Text) * mvarFactorP
            mvarTc = Ft_FuerzaTotal() + mvarWm * H_CaladoMaximo()
            mvarTc = Math.Ceiling(mvarTc)
            frmMain.lblTc.Text = mvarCadenasRecursos(100) & CType(mvarTc, String) & " Kg."

            Return mvarTc

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Safety ratio: the breaking load in kiloponds over the rounded maximum tension, e.g.
    ''' 10194/157 ≈ 64.9, shown to one decimal on lblRsc.
    ''' </summary>
    Public Function Rsc_RatioSeguridadCadena() As Single
        Try
            Dim mvarTr As Single = 0
            ' A non-numeric txtTr shows a message and returns 0 before any tension is computed.
            If Not (ComprobarTextoNumero(frmMain.txtTr.Text)) Then
                MsgBox(mvarCadenasRecursos(230), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                Rsc_RatioSeguridadCadena = 0
                Exit Function
            End If
            mvarTr = CSng(frmMain.txtTr.Text)

            Rsc_RatioSeguridadCadena = CType(mvarTr * 1000 / 9.81 / Tc_TensionMaximaCadena(), Single)

            frmMain.lblRsc.Text = mvarCadenasRecursos(229) & CType(Math.Round(Rsc_RatioSeguridadCadena, 1), String)

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Swing radius as the horizontal leg of a right triangle whose hypotenuse is the chain length
    ''' and whose vertical leg is the minimum depth. Example: 20 m of chain over 8 m gives √(400 −
    ''' 64) ≈ 18.3 m on the label.
    ''' </summary>
    Public Function Rr_RadioBorneoMaximo() As Single
        Try
            Dim mvarL As Single = 0
            Dim mvarC As Single = 0
            Dim mvarR As Single = 0
            mvarL = CSng(frmMain.txtLongitudCadena.Text)
            mvarC = c_CaladoMinimo()

            ' A chain shorter than the minimum depth would put a negative number under the root,
            ' so the radius is shown and returned as 0.
            If mvarL < mvarC Then
                frmMain.lblimgRadioBorneo.Text = "0 m."
                Return CType(0, Single)
            End If

            mvarR = CType(Sqrt(Pow(mvarL, 2) - Pow(mvarC, 2)), Single)

            Rr_RadioBorneoMaximo = mvarR

            frmMain.lblimgRadioBorneo.Text = CType(Math.Round(mvarR, 1), String) & " m."

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Picks the safety factor for the selected sea condition. Index 0 reads txtCS_Protegido, index
    ''' 1 reads txtCS_MarAbto, and any other index reads txtCS_Expuesto, each through
    ''' CorrecionDecimal. If nothing usable is selected, it prompts the user, focuses the combo and
    ''' returns 1; it also returns 1 on any error.
    ''' </summary>
    Public Function Fsm_FactorSeguridadCondiciones() As Single
        Try
            If frmMain.cmbCondiciones.SelectedItem = "" Then
                MsgBox(mvarCadenasRecursos(227), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SIMCAD")
                frmMain.cmbCondiciones.Focus()
                Return CType(1, Single)
            ElseIf frmMain.cmbCondiciones.SelectedIndex = 0 Then
                Return CType(CorrecionDecimal(frmMain.txtCS_Protegido.Text), Single)
            ElseIf frmMain.cmbCondiciones.SelectedIndex = 1 Then
                Return CType(CorrecionDecimal(frmMain.txtCS_MarAbto.Text), Single)
            Else
                Return CType(CorrecionDecimal(frmMain.txtCS_Expuesto.Text), Single)
            End If


        Catch ex As Exception
            Return CType(1, Single)
        End Try

    End Function
    ''' <summary>
    ''' Recommended concrete dead weight: safety factor · Ft · Dh divided by (Dh − sea-water
    ''' density) and by the tangent of the txtFF angle, entered in degrees.
    ''' </summary>
    Public Function Pmh_PesoMuertoRecomendadoHormigon() As Single
        Try
            Dim mvarFp_corr As Single = 0
            Dim mvarFt As Single = 0
            Dim mvarDaa As Single = 0
            Dim mvarDh As Single = 0
            Dim mvarPas As Single = 0
            Dim mvarPb As Single = 0
            Dim mvarAngulo As Single = 0
            Dim mvarTanAngulo As Single = 0

            mvarFp_corr = Fsm_FactorSeguridadCondiciones()
            mvarFt = Ft_FuerzaTotal()
            mvarDaa = CSng(frmMain.txtDaa.Text)
            mvarDh = CSng(frmMain.txtDh.Text)
            mvarPas = CSng(frmMain.txtP_as.Text)
            ' Degrees to radians, e.g. 30° becomes 0.5236 rad with a tangent of 0.577.
            mvarAngulo = CSng(frmMain.txtFF.Text) * PI / 180
            mvarTanAngulo = CType(Math.Tan(mvarAngulo), Single)

            ' Example: factor 1.5, Ft 38.6, Dh 2400 and density 1025 at 30° give 1.5·38.6·2400 /
            ' (1375·0.577) ≈ 175. With a 0° angle the Single division gives infinity instead of
            ' throwing.
            Pmh_PesoMuertoRecomendadoHormigon = CType(mvarFp_corr * (mvarFt * mvarDh) / ((mvarDh - mvarPas) * mvarTanAngulo), Single)

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(228), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SIMCAD")

        End Try
    End Function
    ''' <summary>
    ''' Metallic dead weight is the concrete figure times 0.669, e.g. 175 becomes about 117; the
    ''' concrete calculation and its form reads run again on each call.
    ''' </summary>
    Public Function Pma_PesoMuertoRecomendadoMetalico() As Single
        Try
            Pma_PesoMuertoRecomendadoMetalico = CType(Pmh_PesoMuertoRecomendadoHormigon() * 0.669, Single)

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(231), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SIMCAD")
        End Try
    End Function
    ''' <summary>
    ''' Both rounded weights go up to the next multiple of 500, e.g. 175 → 500 and 117 → 500; errors
    ''' are swallowed and give 0.
    ''' </summary>
    Public Function Pmh_PesoMuertoRecomendado_Hormigon_Redondeado() As Single
        Try

            Pmh_PesoMuertoRecomendado_Hormigon_Redondeado = RedondearAMultiploSuperior(Pmh_PesoMuertoRecomendadoHormigon(), 500L)

        Catch ex As Exception
        End Try
    End Function
    Public Function Pma_PesoMuertoRecomendado_Metalico_Redondeado() As Single
        Try

            Pma_PesoMuertoRecomendado_Metalico_Redondeado = RedondearAMultiploSuperior(Pma_PesoMuertoRecomendadoMetalico(), 500L)

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Rounds Numero up to the next multiple of Multiplo. Example with 500: 1000.2 rounds to 1000,
    ''' 1000 \ 500 = 2, and 2 &lt; 2.0004, so the result is 1500; exactly 1000 stays 1000.
    ''' </summary>
    Public Function RedondearAMultiploSuperior(ByVal Numero As Single, Optional ByVal Multiplo As Long = 1) As Single
        Try
            ' Math.Round uses banker's rounding; the comparison below against the unrounded Numero
            ' corrects any case that rounded downward, e.g. 1250.5 → 1250 still ends at 1500.
            Dim mvarNumero As Long = CLng(Math.Round(Numero))
            ' Integer division truncates toward zero, so a negative input ends at the multiple
            ' just above it, e.g. −175 gives 0.
            mvarNumero = mvarNumero \ Multiplo

            If mvarNumero < Numero / Multiplo Then
                mvarNumero += 1
            End If
            Return mvarNumero * Multiplo

        Catch ex As Exception
            ' A Multiplo of zero, or a value outside the Long range such as infinity, returns the
            ' input unchanged.
            Return Numero
        End Try
    End Function
    ''' <summary>
    ''' Submerged chain weight: length · txtWm · (steel density − sea-water density) / steel
    ''' density, with the unscaled per-metre weight. Example: 20 m, 10 kg/m and 1025 give 200 ·
    ''' 6785/7810 ≈ 173.75. Returns 0 on error without a message.
    ''' </summary>
    Public Function Wtw_CalculoPesoCadenaSumergida() As Single
        'Pesos (en agua) de la longitud total de la cadena extendida (en kilogramos peso (Kp))
        '(WTW es el peso en el agua de la cadena sumergida)
        Try
            Dim mvarLongitudCadena As Single = 0
            Dim mvarWm As Single = 0
            Dim mvarPas As Single = 0
            mvarLongitudCadena = CSng(frmMain.txtLongitudCadena.Text)
            mvarWm = CSng(frmMain.txtWm.Text)
            mvarPas = CSng(frmMain.txtP_as.Text)
            Wtw_CalculoPesoCadenaSumergida = CType(mvarLongitudCadena * mvarWm * ((mvarDensidad_acero - mvarPas) / mvarDensidad_acero), Single)

        Catch ex As Exception
        End Try
    End Function
    Public Function Rf_CalculoReservaFlotabilidad() As Single
        'Método de cálculo:
        '(Volumen Boya/1000) * (P_as * 1000) - (peso cadena en el agua + (peso total de la obra muerta de la boya en el agua - empuje)/  (Volumen Boya/1000) * (P_as * 1000)
        Try
            Dim mvarDaa As Single = 0
            Dim mvarWtw As Single = 0
            Dim mvarContr As Integer = 0
            Dim mvarPas As Single = 0
            Dim mvarRf As Single = 0
            Dim mvarPt As Single = 0
            Dim mvarPcmx As Single = 0
            mvarDaa = CSng(frmMain.txtDaa.Text)
            mvarWtw = Wtw_CalculoPesoCadenaSumergida()
            ' CInt rounds txtContr to a whole number before it joins the load.
            mvarContr = CInt(frmMain.txtContr.Text)
            mvarPas = CSng(frmMain.txtP_as.Text)

            mvarRf = 0
            mvarPt = CSng(frmMain.txtPt.Text)
            mvarPcmx = CSng(frmMain.txtPcmx.Text)

            ' Example: 2000 · 1025/1000 = 2050; the load is 173.75 + (1200 − 300) + 100 = 1173.75;
            ' (2050 − 1173.75)/2050 · 100 ≈ 42.74 %.
            mvarRf = ((mvarDaa * mvarPas / 1000) - (mvarWtw + (mvarPt - mvarPcmx) + mvarContr)) / (mvarDaa * mvarPas / 1000) * 100

            frmMain.lblReservaFlotabilidad.Text = mvarCadenasRecursos(232) & CType(Math.Round(mvarRf, 1), String) & " %"
            frmMain.lblReservaFlotabilidad_Dinamica.Text = mvarCadenasRecursos(232) & CType(Math.Round(mvarRf, 1), String) & " %"
            frmMain.lblReservaFlotabilidad_DE.Text = mvarCadenasRecursos(232) & CType(Math.Round(mvarRf, 1), String) & " %"

            ' The labels show one decimal; the value returned for the warning checks keeps two.
            Rf_CalculoReservaFlotabilidad = CType(Math.Round(mvarRf, 2), Single)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Runs the full calculation and its checks, fills the result labels and the warning box,
    ''' enables the later panels by licence type, and returns True only when the chain length,
    ''' breaking-load and capacity checks all pass. The other checks (depth ratio below 1.3,
    ''' buoyancy reserve above 50 % or above txtCrf, and the txtCal and txtD ranges) only add
    ''' warnings and change the diagram.
    ''' </summary>
    Public Function Realizar_Simulacion() As Boolean
        Try
            ' Must run before the data check and every calculation below, since they all read form
            ' text.
            frmMain.Correccion_Decimal_Global()
            If Not Estan_Todos_Los_DatosNecesarios(False) Then Return False
            Dim mvarCorrecta_Verificacion_Longitud_Cadena As Boolean = False 'Para indicar si la longitud de la cadena es > que el calado max * Lmin/h
            Dim mvarCorrecta_Verificacion_CargaRotura As Boolean = False 'Para indicar si la carga de rotura de la cadena es mayor que la carga de trabajo por 5
            Dim mvarCorrecta_Verificacion_Capacidad_Cadena As Boolean = False 'Para indicar si la capacidad de la cadena es mayor que la Longitud de cadena * Peso de Cadena sumergida dividido Carga de rotura estática
            Dim mvarAdvertencias As String = ""

            frmMain.InicializarPanelSimulacion()
            ' -1 means no diagram has been chosen yet. Unless an exception occurs, at least one
            ' MostrarImagenSimulacion call follows, and the last call made decides the diagram.
            frmMain.mvarOpcionDeSimulacion = -1
            frmMain.mvarNumAdvertenciasSimulacion = 0

            frmMain.pnlSimulacion.Enabled = True
            frmMain.pnlBoya.Enabled = True
            frmMain.pnlCadenas.Enabled = True
            frmMain.Habilitar_GroupBox_PorTabs(frmMain.tabBoyas.Name, True)
            frmMain.Habilitar_GroupBox_PorTabs(frmMain.tabCadenas.Name, True)
            frmMain.Habilitar_GroupBox_PorTabs(frmMain.tabSimulacion.Name, True)

            '=========================
            'Primer Paso: Cálculo y Verificación de la longitud de la cadena
            '=========================
            Dim mvarCalculo_Longitud_Cadena As Single = 0
            mvarCalculo_Longitud_Cadena = L_longitudCadena(True)

            ' The computed length replaces the box content only when the box is not numeric or
            ' automatic calculation is on; otherwise the user's length is kept and checked below.
            If Not IsNumeric(frmMain.txtLongitudCadena.Text) Or frmMain.chkCalculoLongitudAutomatico.CheckState = CheckState.Checked Then
                frmMain.txtLongitudCadena.Text = CType(mvarCalculo_Longitud_Cadena, String)
            End If

            ' Rf_CalculoReservaFlotabilidad, Ratio_L_H, Rr_RadioBorneoMaximo and
            ' Verificar_Capacidad_Cadena also read the box directly, so the write above must come
            ' before them.
            Dim mvarLongitud_Cadena As Single = CSng(frmMain.txtLongitudCadena.Text)
            'Primer Paso: Verificar que La Longitud de Cadena es mayor que la Longitud mínima de Cadena
            Dim mvarPorcentaje_ReservaFlotabilidad As Single = 0
            mvarPorcentaje_ReservaFlotabilidad = Rf_CalculoReservaFlotabilidad()
            Dim mvarLH As Single = Ratio_L_H()

            '=========================
            'Segundo Paso: Verificar la tensión máxima en las cadenas
            '=========================
            Dim mvarTc As Single = Tc_TensionMaximaCadena()
            ' Tension, safety ratio and swing radius each update their own result label as well as
            ' returning a value.
            Dim mvarRsc As Single = Rsc_RatioSeguridadCadena() '<---Ratio de seguridad en la cadena. Relacionado con TC y tomado en KG.
            Dim mvarRr As Single = Rr_RadioBorneoMaximo()
            'Calcular Pesos de Cadena para Boya Metálica y para boya de Hormigón
            'v2.0. Se calcula el peso muerto recomendado con los K para hormigón, antes se hacía con 4/5 que se utilizaba en materiales Metálicos
            Dim mvarPeso_Muerto_Pelvanor As Single = Pmh_PesoMuertoRecomendado_Hormigon_Redondeado()
            ' The label shows both dead weights in tonnes, e.g. 500 kg as 0.5 Tn.
            Dim mvarPeso_Muerto_metalico As Single = Pma_PesoMuertoRecomendado_Metalico_Redondeado()
            frmMain.lblimgPesomuerto.Text = mvarCadenasRecursos(233) & CType(mvarPeso_Muerto_Pelvanor / 1000, String) & " Tn" & vbCrLf & mvarCadenasRecursos(234) & CType(mvarPeso_Muerto_metalico / 1000, String) & " Tn"

            'Cálculo del Peso total de la cadena
            Dim mvarPesoTotal_Cadena As Single = CSng(frmMain.txtLongitudCadena.Text) * CSng(frmMain.txtWm.Text) 'Peso total de las cadenas

            ' The total chain weight uses the unscaled txtWm, e.g. 20 m × 10 kg/m = 200 kg; its
            ' price is that weight times the price per kilo.
            frmMain.lblPesoTotalCadena.Text = mvarCadenasRecursos(102) & CType(Math.Ceiling(mvarPesoTotal_Cadena), String) & " kg."

            Dim mvarPrecioTotalCadena As Single = mvarPesoTotal_Cadena * CType(CorrecionDecimal(frmMain.txtPrecioKiloCadena.Text), Single)

            frmMain.lblPrecioTotalCadena.Text = mvarCadenasRecursos(103) & CType(Math.Ceiling(mvarPrecioTotalCadena), String) & " " & frmMain.cmbMoneda.Text

            frmMain.lblimgCaladoMinimo.Text = frmMain.txtCal.Text & " m."

            ' With automatic calculation on, or with a non-numeric box, both lengths are equal, so
            ' this fails only for a numeric length the user typed.
            If mvarLongitud_Cadena < mvarCalculo_Longitud_Cadena Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(235)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                mvarCorrecta_Verificacion_Longitud_Cadena = False
            Else
                mvarCorrecta_Verificacion_Longitud_Cadena = True
            End If
            ' For a manual length, (L + Pam)/Hmax plus 0.1 of slack must exceed √(1 +
            ' 2·Ft/(Wm·Hmax)): 18/13.5 + 0.1 = 1.433 beats 1.287, so the earlier example passes.
            If frmMain.chkCalculoLongitudAutomatico.CheckState = CheckState.Unchecked Then
                Dim mvarWm As Single = CSng(frmMain.txtWm.Text) * mvarFactorP

                Dim mvarHm As Single = H_CaladoMaximo()

                Dim mvarPam As Single = CSng(frmMain.txtPam.Text)

                Dim mvarLon_cadena_temp As Single = CSng((1 + 2 * Ft_FuerzaTotal() / (mvarWm * mvarHm)) ^ 0.5)

                If Not ((mvarLongitud_Cadena + mvarPam) / mvarHm + 0.1 > mvarLon_cadena_temp) Then
                    mvarAdvertencias += vbCrLf & mvarCadenasRecursos(236)
                    frmMain.mvarNumAdvertenciasSimulacion += 1
                    mvarCorrecta_Verificacion_Longitud_Cadena = False
                End If
            End If
            ' Ratios from 2.5 to 3, and ratios above 3, give different warnings but both fail the
            ' length check; a 0 from a failed Ratio_L_H passes.
            If mvarLH >= 2.5 And mvarLH <= 3 Then
                mvarCorrecta_Verificacion_Longitud_Cadena = False
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(237)
                frmMain.mvarNumAdvertenciasSimulacion += 1

            ElseIf mvarLH > 3 Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(238)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                mvarCorrecta_Verificacion_Longitud_Cadena = False
            End If
            ' Diagram 3 marks a failed length check; later calls may replace it.
            If mvarCorrecta_Verificacion_Longitud_Cadena = False Then
                MostrarImagenSimulacion(3)
            End If
            If Not Verificar_CargaRotura_Cadena() Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(239)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                mvarCorrecta_Verificacion_CargaRotura = False
                MostrarImagenSimulacion(3)
            Else
                mvarCorrecta_Verificacion_CargaRotura = True
            End If

            ' This ratio divides by Hmax without subtracting Pam, unlike Ratio_L_H; a value below
            ' 1.3 only warns and switches to diagram 1.
            If (mvarLongitud_Cadena / H_CaladoMaximo()) < 1.3 Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(243)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                MostrarImagenSimulacion(1) 'El caso a mostrar siempre es el 1
            End If

            If mvarPorcentaje_ReservaFlotabilidad > 50 Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(244)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                MostrarImagenSimulacion(1) 'El caso a mostrar siempre es el 1
            End If

            ' txtCal is checked against txtCmr and txtCxr, and txtD against txtDcmn and txtDcmx;
            ' only the lower txtCal bound changes the diagram.
            If CSng(frmMain.txtCal.Text) < CSng(frmMain.txtCmr.Text) Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(245)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                MostrarImagenSimulacion(1) 'El caso a mostrar siempre es el 1
            End If

            If CSng(frmMain.txtCal.Text) > CSng(frmMain.txtCxr.Text) Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(248)
                frmMain.mvarNumAdvertenciasSimulacion += 1
            End If

            If CSng(frmMain.txtD.Text) > CSng(frmMain.txtDcmx.Text) Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(249)
                frmMain.mvarNumAdvertenciasSimulacion += 1
            End If

            If CSng(frmMain.txtD.Text) < CSng(frmMain.txtDcmn.Text) Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(250)
                frmMain.mvarNumAdvertenciasSimulacion += 1
            End If

            ' A capacity failure shows diagram 4, which replaces any diagram 1 or 3 chosen above.
            If Not Verificar_Capacidad_Cadena() Then
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(240)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                mvarCorrecta_Verificacion_Capacidad_Cadena = False
                MostrarImagenSimulacion(4) 'Si la capacidad de la cadena no se sqtisface el caso a mostrar será el 4
            Else
                mvarCorrecta_Verificacion_Capacidad_Cadena = True
            End If

            ' A reserve of 0 or less also fails the capacity flag; a positive reserve above the
            ' txtCrf percentage only warns.
            If mvarPorcentaje_ReservaFlotabilidad <= 0 Then
                'Si la reserva de flotabilidad es negativa o 0
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(241)
                frmMain.mvarNumAdvertenciasSimulacion += 1
                MostrarImagenSimulacion(4)
                mvarCorrecta_Verificacion_Capacidad_Cadena = False


            ElseIf mvarPorcentaje_ReservaFlotabilidad > CSng(frmMain.txtCrf.Text) Then
                'Si la reserva de flotabilidad es positiva y mayor que el 2 % que se pone por defecto
                mvarAdvertencias += vbCrLf & mvarCadenasRecursos(242)
                frmMain.mvarNumAdvertenciasSimulacion += 1

            End If

            ' Diagram 2 is set last when all three flags hold, overriding any diagram 1 from the
            ' warning-only checks.
            If mvarCorrecta_Verificacion_Longitud_Cadena And mvarCorrecta_Verificacion_CargaRotura And mvarCorrecta_Verificacion_Capacidad_Cadena Then
                MostrarImagenSimulacion(2) 'Mostrar imagen simulacion 2
            End If
            frmMain.lblTitulo.Text = mvarCadenasRecursos(9)

            ' The box shows either the no-warning text or a header followed by each warning on its
            ' own line.
            If frmMain.mvarNumAdvertenciasSimulacion = 0 Then
                frmMain.txtAdvertencias.Text = mvarCadenasRecursos(247)
            Else
                frmMain.txtAdvertencias.Text = mvarCadenasRecursos(246) & mvarAdvertencias
            End If
            frmMain.txtAdvertencias.ForeColor = Color.Red

            frmMain.lblimgCaladoMinimo.Visible = True
            frmMain.lblImgFC.Visible = True
            frmMain.lblimgFt.Visible = True
            frmMain.lblimgFV.Visible = True
            frmMain.lblimgPesomuerto.Visible = True
            frmMain.lblimgRadioBorneo.Visible = True

            ' Non-Standard licences unlock the dynamic panel, and the Enginering licence also
            ' unlocks the extended one; both copy the buoy model, L/H and buoyancy labels from the
            ' simulation panel.
            If ModClaves.TIPO_LICENCIA <> eTipo_Licencia.Standard Then
                frmMain.pnlDinamica.Enabled = True
                frmMain.Habilitar_GroupBox_PorTabs(frmMain.tabDinamica.Name, True)
                frmMain.InicializarPanelDinamica()
                frmMain.lblModeloBoya_Dinamica.Text = frmMain.lblModeloBoyaSimuladion.Text
                frmMain.lblLH_Dinamica.Text = frmMain.lblLH.Text
                frmMain.lblReservaFlotabilidad_Dinamica.Text = frmMain.lblReservaFlotabilidad.Text

                If ModClaves.TIPO_LICENCIA = eTipo_Licencia.Enginering Then
                    frmMain.pnlDinamicaExtendida.Enabled = True
                    frmMain.Habilitar_GroupBox_PorTabs(frmMain.tabDinamicaExtendida.Name, True)
                    frmMain.InicializarPanelDinamicaExtendida()
                    frmMain.lblModeloBoya_DE.Text = frmMain.lblModeloBoyaSimuladion.Text
                    frmMain.lblLH_DE.Text = frmMain.lblLH.Text
                    frmMain.lblReservaFlotabilidad_DE.Text = frmMain.lblReservaFlotabilidad.Text

                End If

            End If

            frmMain.pboxSimulacion.Refresh()

            If (mvarCorrecta_Verificacion_Longitud_Cadena And mvarCorrecta_Verificacion_CargaRotura And mvarCorrecta_Verificacion_Capacidad_Cadena) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' An exception anywhere returns False without a message, and can leave labels partly
            ' updated.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sets the picture box image for Caso 1 to 4, moves the six overlay labels to positions laid
    ''' out on a 653 × 406 image and scaled to the current box size, and stores Caso in
    ''' frmMain.mvarOpcionDeSimulacion. Any other Caso changes nothing.
    ''' </summary>
    Public Sub MostrarImagenSimulacion(ByVal Caso As Short)
        Try
            Dim mvarWidthOriginal As Integer = 653
            Dim mvarHeightOriginal As Integer = 406
            Dim mvarWidth As Integer = frmMain.pboxSimulacion.Width
            Dim mvarHeight As Integer = frmMain.pboxSimulacion.Height

            Select Case Caso
                Case 1
                    frmMain.pboxSimulacion.Image = My.Resources.Simulacion_Caso1
                    ' Each coordinate is the reference position / reference size × current size,
                    ' e.g. Left 30 in a 1306-pixel-wide box becomes 60.
                    frmMain.lblimgCaladoMinimo.Top = CType(265 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgCaladoMinimo.Left = CType(30 / mvarWidthOriginal * mvarWidth, Integer)

                    frmMain.lblimgRadioBorneo.Left = CType(145 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgRadioBorneo.Top = CType(135 / mvarHeightOriginal * mvarHeight, Integer)

                    frmMain.lblimgFV.Top = CType(110 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFV.Left = CType(355 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgFt.Top = CType(147 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFt.Left = CType(430 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblImgFC.Top = CType(185 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblImgFC.Left = CType(355 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgPesomuerto.Top = CType(315 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgPesomuerto.Left = CType(84 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.mvarOpcionDeSimulacion = 1

                ' Compared with case 1, case 2 moves the force labels up and to the right and the
                ' swing-radius label to the right.
                Case 2
                    frmMain.pboxSimulacion.Image = My.Resources.Simulacion_Caso2
                    frmMain.lblimgCaladoMinimo.Top = CType(265 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgCaladoMinimo.Left = CType(30 / mvarWidthOriginal * mvarWidth, Integer)

                    frmMain.lblimgRadioBorneo.Left = CType(180 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgRadioBorneo.Top = CType(135 / mvarHeightOriginal * mvarHeight, Integer)

                    frmMain.lblimgFV.Top = CType(55 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFV.Left = CType(500 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgFt.Top = CType(92 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFt.Left = CType(565 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblImgFC.Top = CType(125 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblImgFC.Left = CType(500 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgPesomuerto.Top = CType(315 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgPesomuerto.Left = CType(84 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.mvarOpcionDeSimulacion = 2

                Case 3
                    frmMain.pboxSimulacion.Image = My.Resources.Simulacion_Caso3
                    frmMain.lblimgCaladoMinimo.Top = CType(265 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgCaladoMinimo.Left = CType(30 / mvarWidthOriginal * mvarWidth, Integer)

                    frmMain.lblimgRadioBorneo.Left = CType(180 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgRadioBorneo.Top = CType(232 / mvarHeightOriginal * mvarHeight, Integer)

                    frmMain.lblimgFV.Top = CType(110 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFV.Left = CType(330 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgFt.Top = CType(147 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFt.Left = CType(405 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblImgFC.Top = CType(185 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblImgFC.Left = CType(330 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgPesomuerto.Top = CType(315 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgPesomuerto.Left = CType(84 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.mvarOpcionDeSimulacion = 3

                ' Cases 3 and 4 use identical label positions and differ only in the image.
                Case 4
                    frmMain.pboxSimulacion.Image = My.Resources.Simulacion_Caso4
                    frmMain.lblimgCaladoMinimo.Top = CType(265 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgCaladoMinimo.Left = CType(30 / mvarWidthOriginal * mvarWidth, Integer)

                    frmMain.lblimgRadioBorneo.Left = CType(180 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgRadioBorneo.Top = CType(232 / mvarHeightOriginal * mvarHeight, Integer)

                    frmMain.lblimgFV.Top = CType(110 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFV.Left = CType(330 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgFt.Top = CType(147 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgFt.Left = CType(405 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblImgFC.Top = CType(185 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblImgFC.Left = CType(330 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.lblimgPesomuerto.Top = CType(315 / mvarHeightOriginal * mvarHeight, Integer)
                    frmMain.lblimgPesomuerto.Left = CType(84 / mvarWidthOriginal * mvarWidth, Integer)
                    frmMain.mvarOpcionDeSimulacion = 4

            End Select


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clearing first keeps repeated calls from duplicating entries.
    ''' </summary>
    Public Sub Completar_Unidades_Velocidad()
        Try
            UdsVelocidad.Clear()
            UdsVelocidad.Add(mvarCadenasRecursos(391)) 'AÑADO AL LISTADO DESPLEGABLE DE UNIDADES 'Metros por segundo'
            UdsVelocidad.Add(mvarCadenasRecursos(392)) 'AÑADO AL LISTADO DESPLEGABLE DE UNIDADES 'Km/h'
            UdsVelocidad.Add(mvarCadenasRecursos(393)) 'AÑADO AL LISTADO DESPLEGABLE DE UNIDADES 'Mi/h'
            UdsVelocidad.Add(mvarCadenasRecursos(394)) 'AÑADO AL LISTADO DESPLEGABLE DE UNIDADES 'Nudos'

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Converts a speed between m/s, km/h, mi/h and knots. Each unit is matched by fixed
    ''' abbreviations or by its resource string, compared exactly as written, and any unrecognised
    ''' unit gives 0. The result passes through Single, so it keeps about seven significant digits.
    ''' </summary>
    Public Function Cambio_Unidad_Velocidad(ByVal UdVelocidadIn As String, ByVal UdVelocidadOut As String, ByVal Velocidad As Decimal) As Decimal
        Try
            Dim mVelocidad = New Decimal

            'Se toma como refenrencia los metros por segundo para la conversión

            'Conversión a Metros por segundo.
            Select Case UdVelocidadOut
                Case "m/s", mvarCadenasRecursos(391)
                    Select Case UdVelocidadIn
                        'Entrada en Metros por segundo.
                        Case "m/s", mvarCadenasRecursos(391)
                            mVelocidad = Velocidad
                        Case "km/h", "kph", mvarCadenasRecursos(392) 'Entrada en Km/h
                            ' Example: 36 km/h · 1000 / 3600 = 10 m/s.
                            mVelocidad = (Velocidad * 1000) / (60 * 60)
                        Case "mi/h", "mph", mvarCadenasRecursos(393)
                            mVelocidad = Convert.ToDecimal((Velocidad * 1609.34) / (60 * 60))
                        Case "nudos", "kn", "kt", "n", mvarCadenasRecursos(394)
                            ' Example: 10 knots × 0.514444 = 5.14444 m/s.
                            mVelocidad = Convert.ToDecimal(Velocidad * 0.514444)
                        Case Else
                            mVelocidad = 0

                    End Select

                Case "km/h", "kph", mvarCadenasRecursos(392)
                    Select Case UdVelocidadIn
                        Case "m/s", mvarCadenasRecursos(391)
                            mVelocidad = ((Velocidad / 1000) * (60 * 60))
                        Case "km/h", "kph", mvarCadenasRecursos(392)
                            mVelocidad = Velocidad
                        Case "mi/h", "mph", mvarCadenasRecursos(393)
                            mVelocidad = Convert.ToDecimal(Velocidad * 1.60934)
                        Case "nudos", "kn", "kt", "n", mvarCadenasRecursos(394)
                            mVelocidad = Convert.ToDecimal(Velocidad * 1.852)
                        Case Else
                            mVelocidad = 0
                    End Select

                Case "mi/h", "mph", mvarCadenasRecursos(393)
                    Select Case UdVelocidadIn
                        Case "m/s", mvarCadenasRecursos(391)
                            mVelocidad = Convert.ToDecimal((Velocidad / 1609.34) * (60 * 60))
                        Case "km/h", "kph", mvarCadenasRecursos(392)
                            mVelocidad = Convert.ToDecimal(Velocidad / 1.60934)
                        Case "mi/h", "mph", mvarCadenasRecursos(393)
                            mVelocidad = Velocidad
                        Case "nudos", "kn", "kt", "n", mvarCadenasRecursos(394)
                            mVelocidad = Convert.ToDecimal(Velocidad * 1.15078)
                        Case Else
                            mVelocidad = 0
                    End Select

                Case "nudos", "kn", "kt", "n", mvarCadenasRecursos(394)
                    Select Case UdVelocidadIn
                        Case "m/s", mvarCadenasRecursos(391)
                            mVelocidad = Convert.ToDecimal(Velocidad / 0.514444)
                        Case "km/h", "kph", mvarCadenasRecursos(392)
                            mVelocidad = Convert.ToDecimal(Velocidad * 0.539957)
                        Case "mi/h", "mph", mvarCadenasRecursos(393)
                            mVelocidad = Convert.ToDecimal(Velocidad / 1.15078)
                        Case "nudos", "kn", "kt", "n", mvarCadenasRecursos(394)
                            mVelocidad = Velocidad
                        Case Else
                            mVelocidad = 0
                    End Select

                Case Else
                    mVelocidad = 0
            End Select

            Cambio_Unidad_Velocidad = Convert.ToSingle(mVelocidad)

        Catch ex As Exception
            ' An exception returns 0, the same result as an unknown unit.
            Return 0
        End Try
    End Function
End Module
