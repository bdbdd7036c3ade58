' Handles part of the main form's work: plotting availability against distance, opening the
' divergence-profile dialog for the chosen beacon model, fitting tabs and buttons to the licence
' level, and recolouring group borders per tab. It also recalculates the buoy's total weight,
' decides whether dynamic reports can be shown, toggles editing on the buoy tab, clamps an input
' field, and checks for updates. Much of it reads shared module state: mvarCadenasRecursos gives
' localised texts by index, TIPO_LICENCIA gives the licence level, and mvarRutaDatos gives the
' data root. Most handlers catch every exception, either showing it in a message box or ignoring
' it.
Imports SimcadControlesBase
Imports Syncfusion.SfBarCode
Imports simcad.clases
Imports System.ComponentModel
Imports System.IO
Imports Syncfusion.Windows.Forms.Tools
Imports Syncfusion.Windows.Forms


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Root folder for data files; btnPerfil_Click appends "\data\pdd\" and the model name to it to
    ''' find a profile file.
    ''' </summary>
    Public mvarRutaDatos As String
    'Ficheros de la familia de boyas y de cadenas elegida
    Public mvarRutaActualFamiliaBoyas As String
    Public mvarRutaActualFamiliaCadenas As String
    '-1 mientras no se haya realizado ninguna simulación
    Public mvarOpcionDeSimulacion As Integer = -1
    ''' <summary>
    ''' Warning counts, kept one for each kind of simulation.
    ''' </summary>
    Public mvarNumAdvertenciasSimulacion As Integer
    Public mvarNumAdvertenciasSimulacionDinamica As Integer
    Public mvarNumAdvertenciasSimulacionDinamicaExtendida As Integer
    'Signo decimal de la cultura actual y el que se sustituye por él al teclear
    Private mvarSimboloDecimalBueno As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    Private mvarSimboloDecimalMalo As String


#Region "Rutinas Generales Main"

#Region "Rutinas Generales No Programadas"
    ''' <summary>
    ''' VectorY must hold at least as many elements as VectorX; if it holds fewer, indexing throws
    ''' and the error goes to the message box.
    ''' </summary>
    Private Sub Graficar_DisponibilidadSegunDistancia(VectorX() As Decimal, VectorY() As Decimal)
        Try
            ChartDisp.Visible = True
            ChartDisp.Series("Series1").Points.Clear()
            ChartDisp.ChartAreas(0).AxisX.Title = mvarCadenasRecursos(448)
            ChartDisp.ChartAreas(0).AxisY.Title = "% " & mvarCadenasRecursos(439).Replace(":", "")
            ' Adds one chart point per X value, pairing each with the Y value at the same index.
            For x = 0 To VectorX.Length - 1
                ChartDisp.Series("Series1").Points.AddXY(VectorX(x), VectorY(x))
            Next
            ' The axis ranges are fixed and do not follow the data, so an X value outside 0.5 to 6
            ' lies off the visible axis.
            ChartDisp.ChartAreas(0).AxisY.Minimum = 0
            ChartDisp.ChartAreas(0).AxisY.Maximum = 101
            ChartDisp.ChartAreas(0).AxisX.Minimum = 0.5
            ChartDisp.ChartAreas(0).AxisX.Maximum = 6
            ChartDisp.ChartAreas(0).AxisX.LabelStyle.Angle = -90
            ChartDisp.ChartAreas(0).AxisX.Interval = 0.5
            ' The custom format "#.#" drops the leading zero, so 0.5 shows as ".5" and 1 shows as
            ' "1".
            ChartDisp.ChartAreas(0).AxisX.LabelStyle.Format = "#.#"
            ChartDisp.Series("Series1").IsValueShownAsLabel = True
            ChartDisp.Visible = True

        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnPerfil_Click(sender As Object, e As EventArgs) Handles btnPerfil.Click
        Try


            ' A beacon model must be chosen first, because its name is used as the file name of
            ' the profile.
            If cmbModBaliza_DE.Text = "" Then
                MsgBox(mvarCadenasRecursos(464), MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim AnguloDivergencia() As Decimal = Nothing
            Dim LnDivergencia() As Decimal = Nothing
            Dim Contenido As String

            ' The path is built as <mvarRutaDatos>\data\pdd\<model>.pdd, and empty content counts
            ' as "no profile".
            Contenido = Abrir_Leer_Fichero(mvarRutaDatos & "\data\pdd\" & cmbModBaliza_DE.Text & ".pdd", True)
            If Contenido = "" Then
                MsgBox(mvarCadenasRecursos(471), MsgBoxStyle.Information)
                Exit Sub
            End If


            Extraer_Perfil_Divergencia(Contenido, AnguloDivergencia, LnDivergencia)
            ' `Or` evaluates both checks. The message shows if parsing left either array unset.
            If IsNothing(AnguloDivergencia) Or IsNothing(LnDivergencia) Then
                MsgBox(mvarCadenasRecursos(471), MsgBoxStyle.Information)
            Else
                ' The arrays reach the dialog through its public fields, so they must be set
                ' before ShowDialog.
                frmPerfilDiv.mvarGraficar_PerfilDiv_Vector_AnguloDivergencia = AnguloDivergencia
                frmPerfilDiv.mvarGraficar_PerfilDiv_Vector_LnDivergencia = LnDivergencia

                frmPerfilDiv.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnDefinirEquip_Click(sender As Object, e As EventArgs) Handles btnDefinirEquip.Click
        Try

            frmEquipamiento.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Tabs_Visibles_Segun_Licencia()
        Try

            ' Level 0 hides both dynamic tabs, level 1 shows only the basic dynamic tab, and level
            ' 2 shows both. Any other value leaves the layout unchanged.
            If TIPO_LICENCIA = 0 Then
                Me.tabDinamica.TabVisible = False
                Me.tabDinamicaExtendida.TabVisible = False
                Me.btnDinamica.Visible = False
                Me.btnDinamicaExt.Visible = False
                ' The configuration button moves into the slot of the first hidden button, and the
                ' panel is resized to end 1 pixel below it, so the hidden buttons leave no gap.
                Me.btnConfiguracion.Top = Me.btnDinamica.Top
                Me.pnlFondoBotonesMain.Height = Me.btnConfiguracion.Top + Me.btnConfiguracion.Height + 1


            ElseIf TIPO_LICENCIA = 1 Then
                Me.tabDinamica.TabVisible = True
                Me.tabDinamicaExtendida.TabVisible = False
                Me.btnDinamica.Visible = True
                Me.btnDinamicaExt.Visible = False
                Me.btnConfiguracion.Top = Me.btnDinamicaExt.Top
                Me.pnlFondoBotonesMain.Height = Me.btnConfiguracion.Top + Me.btnConfiguracion.Height + 1

            ElseIf TIPO_LICENCIA = 2 Then
                Me.tabDinamica.TabVisible = True
                Me.tabDinamicaExtendida.TabVisible = True
                Me.btnDinamica.Visible = True
                Me.btnDinamicaExt.Visible = True
                Me.btnConfiguracion.Top = Me.btnDinamicaExt.Top + Me.btnDinamicaExt.Height + 1
                Me.pnlFondoBotonesMain.Height = Me.btnConfiguracion.Top + Me.btnConfiguracion.Height + 1

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Matches the tab by its Name, and an unknown name changes nothing. Only border colours
    ''' change, not Enabled: LightGray when disabled, COLOR_AZUL_TELSAREX otherwise.
    ''' </summary>
    Public Sub Habilitar_GroupBox_PorTabs(TabInName As String, Habilitar As Boolean)

        Try
            Dim ColorBordes As Color = ModComun.COLOR_AZUL_TELSAREX

            If Habilitar = False Then ColorBordes = Color.LightGray

            ' The name comparison is exact and case-sensitive.
            If TabInName = Me.tabProyecto.Name Then

                Me.gboxProyecto.InnerBorderColor = ColorBordes
                Me.gboxOleajeDinamicaAvanzada.InnerBorderColor = ColorBordes
                Me.gboxDatosOleaje.InnerBorderColor = ColorBordes

            ElseIf TabInName = Me.tabBoyas.Name Then

                Me.gpnlBoyas.InnerBorderColor = ColorBordes

                Me.gboxSuperficieviento.InnerBorderColor = ColorBordes

                Me.gbox6.InnerBorderColor = ColorBordes
                Me.gboxSuperficieCorriente.InnerBorderColor = ColorBordes

            ElseIf TabInName = Me.tabCadenas.Name Then

                Me.gpnlCadenas.InnerBorderColor = ColorBordes

                Me.gboxDefPesoMuerto.InnerBorderColor = ColorBordes

            ElseIf TabInName = Me.tabSimulacion.Name Then

                Me.gpnlSimulacion.InnerBorderColor = ColorBordes

                Me.gboxBoya.InnerBorderColor = ColorBordes
                Me.gbox10.InnerBorderColor = ColorBordes
                Me.gboxCadena.InnerBorderColor = ColorBordes


            ElseIf TabInName = Me.tabDinamica.Name Then

                Me.gpnlDinamica.InnerBorderColor = ColorBordes
                Me.gboxBoya_Dinamica.InnerBorderColor = ColorBordes
                Me.gbox15.InnerBorderColor = ColorBordes
                Me.gboxResultadosDinamica.InnerBorderColor = ColorBordes
                Me.gboxEstadisticaDinamica.InnerBorderColor = ColorBordes
                Me.gboxCentroRotacion_D.InnerBorderColor = ColorBordes


            ElseIf TabInName = Me.tabDinamicaExtendida.Name Then


                Me.gpnlDinExt.InnerBorderColor = ColorBordes
                Me.gboxResultados_DE.InnerBorderColor = ColorBordes
                Me.gboxBaliza_DE.InnerBorderColor = ColorBordes
                Me.gboxCentroRotacion_DE.InnerBorderColor = ColorBordes
                Me.gbox_DispDist_DE.InnerBorderColor = ColorBordes
                Me.gboxGraf02_DE.InnerBorderColor = ColorBordes
                Me.gboxGraf01_DE.InnerBorderColor = ColorBordes
                Me.gboxBoya_DE.InnerBorderColor = ColorBordes
                Me.gboxEstadistica_Dinamica.InnerBorderColor = ColorBordes


            ElseIf TabInName = Me.tabConfiguracion.Name Then

                Me.gpnlConfiguracion.InnerBorderColor = ColorBordes

                Me.gboxConstantes.InnerBorderColor = ColorBordes
                Me.gboxCoeficientesCalculo.InnerBorderColor = ColorBordes
                Me.gboxCoeficientesOpticos.InnerBorderColor = ColorBordes
                Me.gboxCoeficientesAire.InnerBorderColor = ColorBordes
                Me.gboxCoeficientesSeg1.InnerBorderColor = ColorBordes
                Me.gboxCoeficientesAgua.InnerBorderColor = ColorBordes
                Me.gboxParametrosGenerales.InnerBorderColor = ColorBordes

                Me.gboxParametrosGenerales.InnerBorderColor = ColorBordes


            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Calcular_Peso_Total_Boya_TextChanged(sender As Object, e As EventArgs) Handles txtEquip.TextChanged, txtContr.TextChanged, txtPt.TextChanged
        Try
            Dim PContr As Decimal = 0
            Dim PEquip As Decimal = 0

            Dim PTotal As Decimal = 0

            'actualizar peso total ( Pt +Contr + Equip
            If Not IsNumeric(txtPt.Text) Or Not IsNumeric(txtContr.Text) Or Not IsNumeric(txtEquip.Text) Then Exit Sub

            PContr = CorrecionDecimal(txtContr.Text)
            PEquip = CorrecionDecimal(txtEquip.Text)

            ' Total is Pt + Contr + Equip rounded to 2 decimals. Decimal rounding here is to even,
            ' so 12.345 + 1 + 0.5 = 13.845 becomes 13.84.
            PTotal = CorrecionDecimal(txtPt.Text) + PContr + PEquip
            PTotal = Math.Round(PTotal, 2)
            ' The Decimal is converted to text with the current culture's decimal separator.
            txtM_t.Text = PTotal

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the licence allows dynamic simulation and the tilt-angle label holds
    ''' at least one digit, meaning a result has been written there. If an exception is caught, the
    ''' function falls through and returns False.
    ''' </summary>
    Private Function Mostrar_Rpt_Simulacion_Dinamica() As Boolean
        Try

            If TIPO_LICENCIA = 0 Then Return False

            For x = 0 To 9
                ' The integer x is implicitly converted to its digit text, so this tests for the
                ' characters "0" to "9".
                If lblAnguloEscoraDinamica.Text.Contains(x) Then
                    Return True
                End If
            Next

            Return False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Function

    Private Function Mostrar_Rpt_Simulacion_Dinamica_Extendida() As Boolean
        Try

            ' Only licence level 2 includes extended dynamic simulation.
            If Not TIPO_LICENCIA = 2 Then Return False

            For x = 0 To 9
                If lblAngEscMedio_DE.Text.Contains(x) Then
                    Return True
                End If
            Next

            Return False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Function

    ''' <summary>
    ''' With True, the five buoy fields become editable on a white background, adding is enabled and
    ''' editing is disabled. With False it is the other way round, and WhiteSmoke marks the fields
    ''' as read-only.
    ''' </summary>
    Private Sub Habilitar_Controles_TabBoya(Valor As Boolean)
        Try

            Me.btnAnyadirBoya.Enabled = Valor
            Me.btnEditarBoya.Enabled = Not Valor

            Me.txtCmr.ReadOnly = Not Valor
            Me.txtCxr.ReadOnly = Not Valor
            Me.txtPcmn.ReadOnly = Not Valor
            Me.txtPcmx.ReadOnly = Not Valor
            Me.txtPesoContr.ReadOnly = Not Valor

            If Valor = True Then
                txtCmr.BackColor = Color.White
                txtCxr.BackColor = Color.White
                txtPcmn.BackColor = Color.White
                txtPcmx.BackColor = Color.White
                txtPesoContr.BackColor = Color.White
            Else
                txtCmr.BackColor = Color.WhiteSmoke
                txtCxr.BackColor = Color.WhiteSmoke
                txtPcmn.BackColor = Color.WhiteSmoke
                txtPcmx.BackColor = Color.WhiteSmoke
                txtPesoContr.BackColor = Color.WhiteSmoke
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnEditarBoya_Click(sender As Object, e As EventArgs) Handles btnEditarBoya.Click
        ' Unlocks the buoy fields for editing and disables this button until the tab is locked
        ' again.
        Habilitar_Controles_TabBoya(True)
    End Sub

    Private Sub mnuInforme_Click(sender As Object, e As EventArgs) Handles mnuInforme.Click

    End Sub

    Private Sub Thread_Generar_Enviar_Informe_24()

        ' When called from a worker thread, the work is marshalled to the form's UI thread. Invoke
        ' is synchronous, so the caller waits until it finishes.
        If Me.InvokeRequired Then
            Dim EntidadInvocar As New Delegate_Generar_Enviar_Informe_24h(AddressOf Generar_Enviar_Informe_24h)
            Me.Invoke(EntidadInvocar)
        Else
            Generar_Enviar_Informe_24h()
        End If
    End Sub

    Private Sub Generar_Enviar_Informe_24h()
        Try
            ' The timestamp goes down to the minute, so two calls in the same minute give the same
            ' file name.
            Dim INomFich As String = "Report " + Format(Now, "yyyyMMddHHmm") + ".pdf"
            Dim INomFich2 As String = My.Application.Info.DirectoryPath & "\Reports" & "\" & INomFich

            ' The Reports folder next to the executable is created on first use.
            If Not System.IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Reports") Then System.IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Reports")

        Catch ex As Exception
            MsgBox(vbCrLf & Now & " " & "Error al generar informe: " & ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub lnkVersionSw_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkVersionSw.LinkClicked
        frmAcercaDe.ShowDialog()
    End Sub

    Private Sub PboxSimulacion_Click(sender As Object, e As EventArgs) Handles pboxSimulacion.Click

    End Sub

    Private Sub txtFactPotencia_DE_LostFocus(sender As Object, e As EventArgs) Handles txtFactPotencia_DE.LostFocus
        Try
            ' CorrecionDecimal's result is written back to the field first, so the numeric test
            ' below checks the corrected text.
            txtFactPotencia_DE.Text = CorrecionDecimal(txtFactPotencia_DE.Text)

            If IsNumeric(txtFactPotencia_DE.Text) Then
                ' Only an upper bound is applied: 150 becomes 100, while negative or non-numeric
                ' text stays as entered.
                If CDec(txtFactPotencia_DE.Text) > 100 Then txtFactPotencia_DE.Text = 100
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#End Region

#Region "Actualizacion de Versiones / Aplicaciones"
    Public Sub Comprobar_Actualizaciones()
        Dim respuesta As String

        Try

            ' The update check is skipped entirely when automatic updating is turned off in the
            ' settings.
            If My.Settings.ActualizacionAuto = False Then
                Exit Sub
            End If

            ' The changelog is fetched from the "ESTABLE/" path under the configured update URL
            ' and compared with CTE_VERSION.
            respuesta = BuscarActualizaciones(My.Settings.UrlActualizaciones & "ESTABLE/" & "simcad.log", CTE_VERSION, True)

            ' Only these two answers mean "do nothing"; any other answer opens the download
            ' dialog. Exceptions are ignored, so a failed check stays silent.
            If respuesta = "VERSION_ACTUALIZADA_OK" Or respuesta = "ERROR_CHANGELOG" Then

            Else
                frmDownload.ShowDialog()
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region

    ''' <summary>
    ''' An Async Sub returns at its first incomplete Await, so the form can finish loading and
    ''' appear before initialisation completes.
    ''' </summary>
    Private Async Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await InicializarAplicacionAsync()
    End Sub

End Class
