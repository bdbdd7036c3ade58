' Part of the main form that fills normal-distribution arrays, keeps derived input boxes in step
' and draws the frequency-response chart. A keystroke in either velocity box converts the value
' into four units and stores them. A click on that box's unit link then copies one stored value
' back into the box, chosen by the link's position in UdsVelocidad. Both distribution routines
' read Vector_Frecuencia and call Distr_norm_n, so that array must be filled before either runs.
' The chart routine draws only the arrays and periods it is passed, not these fields.
Imports System.Windows.Forms.DataVisualization.Charting
Imports Syncfusion.Drawing
Imports Syncfusion.Windows.Forms.Tools
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the Vv value converted into four units (slots 0–3), filled on each keystroke and read
    ''' by index when the unit link is clicked; Nothing in a slot means no conversion is held.
    ''' </summary>
    Private mvarConvVelocidad_Vv(3) As String
    ''' <summary>
    ''' Same role as the Vv array, for the Vw box and its unit link.
    ''' </summary>
    Private mvarConvVelocidad_Vw(3) As String


    'Vectores de datos para las graficas
    Private Vector_AnguloDivergencia() As Decimal
    ''' <summary>
    ''' Scanned by Calcular_Angulo_Limite; an index into it is reused to read
    ''' Vector_AnguloDivergencia, so the two arrays are expected to line up.
    ''' </summary>
    Private Vector_ln() As Decimal
    ''' <summary>
    ''' Input x values for both distribution routines; their output arrays are resized to this
    ''' length.
    ''' </summary>
    Private Vector_Frecuencia() As Decimal
    Private Vector_AnguloEnFrecuencia() As Decimal
    ''' <summary>
    ''' Cumulative normal probability for each Vector_Frecuencia entry, stored as a percentage
    ''' rounded to 2 decimals.
    ''' </summary>
    Private Vector_DistribucionAcumulada() As Decimal
    ''' <summary>
    ''' Normal density for each Vector_Frecuencia entry, multiplied by 100 and rounded to 2
    ''' decimals.
    ''' </summary>
    Private Vector_Masa_de_Probabilidad() As Decimal

#Region "Principal"
#End Region

#Region "Propiedades"

#End Region

#Region "Procedimientos"


    ''' <summary>
    ''' If Vector_Frecuencia is Nothing, reading its Length throws and the handler shows a message.
    ''' Worked example: an entry equal to T_avg gives a cumulative value of about 0.5, which is
    ''' stored as 50.00.
    ''' </summary>
    Private Sub Calcular_DistribucionAcumulada(ByVal DesviacionEstandar As Decimal, ByVal T_avg As Decimal)

        Try


            ' ReDim without Preserve discards the previous results, so the output always matches
            ' the current input length.
            ReDim Vector_DistribucionAcumulada(Vector_Frecuencia.Length - 1)
            For I = 0 To Vector_Frecuencia.Length - 1
                Vector_DistribucionAcumulada(I) = Math.Round(Distr_norm_n(Vector_Frecuencia(I), T_avg, DesviacionEstandar, True) * 100, 2)

            Next I
        Catch ex As Exception
            MsgBox("Error:" & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' With DesviacionEstandar = 1, an entry equal to T_avg gets a density of 1/√(2π) ≈ 0.3989,
    ''' which is stored as 39.89. The stored value scales with 1/DesviacionEstandar, so it is not
    ''' bounded by 100.
    ''' </summary>
    Private Sub Calcular_Masa_de_probabilidad(ByVal DesviacionEstandar As Decimal, ByVal T_avg As Decimal)
        Try


            ReDim Vector_Masa_de_Probabilidad(Vector_Frecuencia.Length - 1)
            For I = 0 To Vector_Frecuencia.Length - 1
                Vector_Masa_de_Probabilidad(I) = Math.Round(Distr_norm_n(Vector_Frecuencia(I), T_avg, DesviacionEstandar, False) * 100, 2)

            Next I
        Catch ex As Exception
            MsgBox("Error:" & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the normal density when acum is False and the cumulative probability when it is
    ''' True. A non-positive deviation shows a message and returns Nothing, which is 0 for Decimal.
    ''' Called once per array element, so a bad deviation shows the message for every element.
    ''' </summary>
    Private Function Distr_norm_n(ByVal valor As Decimal, ByVal media As Decimal, ByVal Desv_estandar As Decimal, ByVal acum As Boolean) As Decimal
        Try
            If Desv_estandar <= 0 Then
                MsgBox("La desviación estandard debe ser positiva")
                Return Nothing
            End If

            ' Density branch: exp(-z²/2) / (√(2π)·σ) with z = (valor − media)/σ, computed in
            ' Double.
            If acum = False Then
                'DISTRIBUCION NORMALIZADA
                Distr_norm_n = Math.Exp((-1 / 2) * ((CType((valor - media) / (Desv_estandar), Double)) ^ 2)) / (Math.Sqrt(2 * Math.PI) * CType(Desv_estandar, Double))
                Exit Function
            Else

                ' Cumulative branch: approximates erf with a fifth-degree polynomial in t times
                ' exp(−x²), then maps the result to a probability.
                Dim p As Double                  ' Constants used in the algorithm
                Dim a1 As Double = 0.254829592
                Dim a2 As Double = -0.284496736
                Dim a3 As Double = 1.421413741
                Dim a4 As Double = -1.453152027
                Dim a5 As Double = 1.061405429
                p = 0.3275911
                Dim Resultado As Double = CType((valor - media) / (Desv_estandar), Double)
                ' Negating z makes the argument negative when valor is above the mean. That flips
                ' sign to −1, so Cumul = 0.5·(1 + y) ends up above one half.
                Resultado = -Resultado / Math.Sqrt(2)

                Dim sign As Int32 = 1
                If Resultado < 0 Then
                    sign = -1
                End If
                ' The polynomial only works for non-negative arguments; the sign is applied
                ' afterwards. Worked example: z = 1 gives an argument of 0.7071, so y ≈ 0.6827 and
                ' Cumul ≈ 0.8413.
                Resultado = Math.Abs(Resultado)

                ' A&S formula 7.1.26
                Dim t = 1.0 / (1.0 + p * Resultado)
                Dim y = 1.0 - ((((a5 * t + a4) * t + a3) * t + a2) * t + a1) * t * Math.Exp(-Resultado * Resultado)

                Dim Cumul As Double = 0.5 * (1.0 - sign * y)
                Distr_norm_n = CType(Cumul, Decimal)
            End If

        Catch ex As Exception
            MsgBox("Error:" & ex.Message, MsgBoxStyle.Critical, "Error")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns the angle at the last index before the first Vector_ln value that is at or below
    ''' Intensidad_Minima. Worked example: Vector_ln = {5, 3, 1} with a minimum of 2 returns angle
    ''' index 1. If the first value already qualifies, index 0 is used; if none do, the last index
    ''' is used. On error it returns 0.
    ''' </summary>
    Public Function Calcular_Angulo_Limite(ByVal Intensidad_Minima As Decimal) As Decimal
        Dim PasoAnterior As Integer
        Try
            For K = 0 To Vector_ln.Length - 1
                If Vector_ln(K) <= Intensidad_Minima Then
                    Exit For
                End If
                PasoAnterior = K
            Next

            Return Vector_AnguloDivergencia(PasoAnterior)
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Caract espectrales"

    ''' <summary>
    ''' KeyUp fires only on typing, so setting the box's Text in code does not refresh the stored
    ''' conversions. Each slot converts from the unit currently shown on the link into the unit
    ''' named by resource strings 391–394.
    ''' </summary>
    Private Sub txtVv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVv.KeyUp, txtVw.KeyUp
        Try

            If sender.name = txtVw.Name Then
                If IsNumeric(txtVw.Text) Then

                    mvarConvVelocidad_Vw(0) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vw.Text, mvarCadenasRecursos(391), CSng(CorrecionDecimal(txtVw.Text))), 2)
                    mvarConvVelocidad_Vw(1) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vw.Text, mvarCadenasRecursos(392), CSng(CorrecionDecimal(txtVw.Text))), 2)
                    mvarConvVelocidad_Vw(2) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vw.Text, mvarCadenasRecursos(393), CSng(CorrecionDecimal(txtVw.Text))), 2)
                    mvarConvVelocidad_Vw(3) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vw.Text, mvarCadenasRecursos(394), CSng(CorrecionDecimal(txtVw.Text))), 2)
                Else
                    ' A non-numeric entry resets all four slots to Nothing, so a later link click
                    ' leaves the box unchanged.
                    ReDim mvarConvVelocidad_Vw(3)
                End If

            ElseIf sender.name = txtVv.Name Then

                If IsNumeric(txtVv.Text) Then

                    mvarConvVelocidad_Vv(0) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vv.Text, mvarCadenasRecursos(391), CSng(CorrecionDecimal(txtVv.Text))), 2)
                    mvarConvVelocidad_Vv(1) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vv.Text, mvarCadenasRecursos(392), CSng(CorrecionDecimal(txtVv.Text))), 2)
                    mvarConvVelocidad_Vv(2) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vv.Text, mvarCadenasRecursos(393), CSng(CorrecionDecimal(txtVv.Text))), 2)
                    mvarConvVelocidad_Vv(3) = Math.Round(Cambio_Unidad_Velocidad(lnkUdVelocidad_Vv.Text, mvarCadenasRecursos(394), CSng(CorrecionDecimal(txtVv.Text))), 2)
                Else
                    ReDim mvarConvVelocidad_Vv(3)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Moves the link to the next unit in UdsVelocidad and wraps to the first after the last. Text
    ''' not in the list gives IndexOf = −1, which also lands on index 0. The new index must be 0–3
    ''' to address the four stored conversions.
    ''' </summary>
    Private Sub Cambiar_UnidadVelocidad(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkUdVelocidad_Vv.LinkClicked, lnkUdVelocidad_Vw.LinkClicked
        Try

            Dim mvarCadena_H2 As String = sender.text
            Dim mvarIndice As Integer = UdsVelocidad.IndexOf(sender.text)

            If mvarIndice + 1 <= UdsVelocidad.Count - 1 Then
                sender.Text = UdsVelocidad(mvarIndice + 1)
                mvarIndice = mvarIndice + 1
            Else
                sender.Text = UdsVelocidad(0)
                mvarIndice = 0
            End If
            If sender.name = lnkUdVelocidad_Vw.Name Then
                ' Shows the conversion captured at the last keystroke, so cycling through the
                ' units does not compound rounding.
                If Not IsNothing(mvarConvVelocidad_Vw(mvarIndice)) Then
                    txtVw.Text = mvarConvVelocidad_Vw(mvarIndice)
                End If

            ElseIf sender.name = lnkUdVelocidad_Vv.Name Then

                If Not IsNothing(mvarConvVelocidad_Vv(mvarIndice)) Then
                    txtVv.Text = mvarConvVelocidad_Vv(mvarIndice)
                End If
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The value is squared before it is multiplied, since ^ binds tighter than *. Worked example:
    ''' 10 gives 1.56 × 100 = 156.
    ''' </summary>
    Private Sub txtT_o_avg_TextChanged(sender As Object, e As EventArgs) Handles txtT_o_avg.TextChanged
        Try

            If IsNumeric(txtT_o_avg.Text) Then

                txtL_o_avg.Text = Math.Round(1.56 * CSng(CorrecionDecimal(txtT_o_avg.Text)) ^ 2, 2)

            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' This box and the doubled box update each other on KeyUp only. Setting Text in code does not
    ''' raise KeyUp, so they never loop. Worked example: 1.25 gives 2.5.
    ''' </summary>
    Private Sub txtH_s_corr_KeyUp(sender As Object, e As KeyEventArgs) Handles txtH_s_corr.KeyUp
        Try

            If IsNumeric(txtH_s_corr.Text) Then
                txt2xH_s_corr.Text = Math.Round(CSng(CorrecionDecimal(txtH_s_corr.Text) * 2), 2)
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txt2xH_s_corr_KeyUp(sender As Object, e As KeyEventArgs) Handles txt2xH_s_corr.KeyUp
        Try

            If IsNumeric(txt2xH_s_corr.Text) Then
                txtH_s_corr.Text = Math.Round(CSng(CorrecionDecimal(txt2xH_s_corr.Text) / 2), 2)
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a weight edit or a count change. Worked example: 12.5 × 4 gives 50. The limit check
    ''' runs even when the weight is not numeric.
    ''' </summary>
    Private Sub txtPesoContr_TextChanged(sender As Object, e As EventArgs) Handles txtPesoContr.TextChanged, nudNumContr.ValueChanged
        Try

            If IsNumeric(txtPesoContr.Text) Then
                txtContr.Text = Math.Round(CSng(CorrecionDecimal(txtPesoContr.Text)) * Convert.ToSingle(nudNumContr.Value), 2)
            End If
            Verificar_Limites_ContrapesoBoya()
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the warning label, then returns False without showing it if any of the three boxes is
    ''' not numeric. Both bounds are inclusive, so a total exactly equal to the minimum or maximum
    ''' passes.
    ''' </summary>
    Function Verificar_Limites_ContrapesoBoya() As Boolean
        Try
            Me.lblErrorContrapeso.Visible = False
            If Not IsNumeric(txtPcmn.Text) Or Not IsNumeric(txtPcmx.Text) Or Not IsNumeric(txtContr.Text) Then Exit Function
            Dim Pmn As Single = CorrecionDecimal(txtPcmn.Text)
            Dim Pmx As Single = CorrecionDecimal(txtPcmx.Text)
            Dim Frontal As Single = Math.Round(CSng(CorrecionDecimal(txtContr.Text)), 2)
            If Pmn > Frontal Or Frontal > Pmx Then
                lblErrorContrapeso.Visible = True
                Return False
            Else
                Me.lblErrorContrapeso.Visible = False
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

#Region "Graficar"

    ''' <summary>
    ''' VectorY1–VectorY3 must each have at least as many entries as VectorX, because they are
    ''' indexed in the same loop. Series4 holds two markers, one at each period.
    ''' </summary>
    Private Sub Graficar_RespuestaEnFrecuencia(ByVal VectorX() As Decimal, ByVal VectorY1() As Decimal, ByVal VectorY2() As Decimal, ByVal VectorY3() As Decimal, ByVal Periodo_Ola As Decimal, ByVal Periodo_Boya As Decimal)
        Try

            Me.ChartFRF.Visible = True
            Me.ChartFRF.Series("Series1").Points.Clear()
            Me.ChartFRF.Series("Series2").Points.Clear()
            Me.ChartFRF.Series("Series3").Points.Clear()
            Me.ChartFRF.Series("Series4").Points.Clear()

            '---------------------
            '----añadiendo puntos a las series
            '-------------
            Me.ChartFRF.ChartAreas.Item(0).AxisX2.CustomLabels.Clear()
            For K = 0 To VectorX.Length - 1
                Me.ChartFRF.Series("Series1").Points.AddXY(VectorX(K), VectorY1(K))
                Me.ChartFRF.Series("Series2").Points.AddXY(VectorX(K), VectorY2(K))
                Me.ChartFRF.Series("Series3").Points.AddXY(VectorX(K), VectorY3(K))
                Me.ChartFRF.Series("Series3").BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
                Me.ChartFRF.Series("Series3").BorderWidth = 3
                Me.ChartFRF.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Next K
            Me.ChartFRF.ChartAreas.Item(0).AxisY.Minimum = 0
            Me.ChartFRF.ChartAreas.Item(0).AxisY.Maximum = 90
            ' The secondary Y axis is set to 6/5 of the larger of the two maxima. Worked example:
            ' a maximum of 10 gives 12, and the period markers are drawn at 12/20 = 0.6.
            Dim TamañoEscala As Single = Math.Max(MaximoValor(VectorY2), MaximoValor(VectorY3)) / 5 * 6
            Me.ChartFRF.ChartAreas.Item(0).AxisY2.Maximum = TamañoEscala
            Me.ChartFRF.Series("Series4").Points.AddXY(Periodo_Ola, TamañoEscala / 20)
            Me.ChartFRF.Series("Series4").Points.AddXY(Periodo_Boya, TamañoEscala / 20)
            Me.ChartFRF.Series("Series4")("PixelPointWidth") = "5"
            Me.ChartFRF.Series("Series4").IsValueShownAsLabel = True
            Me.ChartFRF.Series("Series4").Points(0).Label = mvarCadenasRecursos(424) & "(s):" & Periodo_Ola & "s"
            Me.ChartFRF.Series("Series4").Points(1).Label = mvarCadenasRecursos(425) & "(s):" & Periodo_Boya & "s"
            Me.ChartFRF.Series("Series4").Points(0).LabelToolTip = mvarCadenasRecursos(424) & "(s):" & Periodo_Ola & "s"
            Me.ChartFRF.Series("Series4").Points(1).LabelToolTip = mvarCadenasRecursos(425) & "(s):" & Periodo_Boya & "s"

            ' The X range is widened to include both periods as well as the data.
            Me.ChartFRF.ChartAreas.Item(0).AxisX.Minimum = CDec(Math.Min(MinimoValor(VectorX), MinimoValor({Periodo_Ola, Periodo_Boya})))
            Me.ChartFRF.ChartAreas.Item(0).AxisX.Maximum = CDec(Math.Max(MaximoValor(VectorX), MaximoValor({Periodo_Ola, Periodo_Boya})))

#Region "Graduar AxisX y AxisX2 con escala solo en valores multiplos de 0.5"
            ' When a period sets the range edge, one unit of padding is added so the marker and
            ' its label are not drawn on the border.
            If Me.ChartFRF.ChartAreas.Item(0).AxisX.Minimum = Math.Min(Periodo_Ola, Periodo_Boya) Then
                Me.ChartFRF.ChartAreas.Item(0).AxisX.Minimum = Me.ChartFRF.ChartAreas.Item(0).AxisX.Minimum - 1
            End If
            If Me.ChartFRF.ChartAreas.Item(0).AxisX.Maximum = Math.Max(Periodo_Ola, Periodo_Boya) Then
                Me.ChartFRF.ChartAreas.Item(0).AxisX.Maximum = Me.ChartFRF.ChartAreas.Item(0).AxisX.Maximum + 1
            End If
            Dim DifDatos As Double = MaximoValor(VectorX) - MinimoValor(VectorX)
            Dim DifMinMax As Double = Math.Max(MaximoValor(VectorX), MaximoValor({Periodo_Ola, Periodo_Boya})) - Math.Min(MinimoValor(VectorX), MinimoValor({Periodo_Ola, Periodo_Boya}))
            ' Scales the number of index slots on the secondary X axis to the padded range. Worked
            ' example: 37 points spanning 2–20 on a 0–20 axis give ceil(20·37/18) = 42. If all
            ' VectorX values are equal, DifDatos is 0 and the Integer conversion throws, which the
            ' handler catches.
            Dim NumeroEtiquetas As Integer = Math.Ceiling((Me.ChartFRF.ChartAreas.Item(0).AxisX.Maximum - Me.ChartFRF.ChartAreas.Item(0).AxisX.Minimum) * VectorX.Length / DifDatos)
            Dim CentroBarra1 As Double = -0.5
            Dim CentroBarra2 As Double = 0.5
            Me.ChartFRF.ChartAreas.Item(0).AxisX2.Minimum = 0
            Me.ChartFRF.ChartAreas.Item(0).AxisX2.Maximum = NumeroEtiquetas - 1
            Me.ChartFRF.ChartAreas.Item(0).AxisX2.Interval = 1

            For J = 0 To VectorY1.Length - 1
                ' Each label spans ±0.5 around slot J on the secondary axis and shows VectorY1(J)
                ' rounded to one decimal.
                Dim CustomLabe As New DataVisualization.Charting.CustomLabel(CentroBarra1, CentroBarra2, Math.Round(VectorY1(J), 1), 0, DataVisualization.Charting.LabelMarkStyle.None)
                Me.ChartFRF.ChartAreas.Item(0).AxisX2.CustomLabels.Add(CustomLabe)
                CentroBarra1 = J + 1 - 0.5
                CentroBarra2 = J + 1 + 0.5
            Next J

            Me.ChartFRF.ChartAreas.Item(0).AxisX2.LabelStyle.Angle = -90
            Me.ChartFRF.ChartAreas.Item(0).AxisX2.LabelStyle.Format = "Top"
            Me.ChartFRF.ChartAreas.Item(0).AxisX2.LabelStyle.Format = "#.#"
            Me.ChartFRF.ChartAreas.Item(0).AxisX.LabelStyle.Angle = -90
            Me.ChartFRF.ChartAreas.Item(0).AxisX.Interval = 0.5
            Me.ChartFRF.ChartAreas.Item(0).AxisX.LabelStyle.Format = "#.#"
#End Region
            Me.ChartFRF.Visible = True
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

End Class
