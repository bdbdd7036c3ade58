''' <summary>
''' Simulación dinámica y dinámica extendida (btnCalculo_Dinamica, btnCalculo_DE) tras una
''' simulación estática, sus avisos y el perfil de divergencia de la baliza.
''' </summary>
Public Class DinamicaTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so the constructor runs again and every test
    ''' starts from its own static simulation.
    ''' </summary>
    Private f As frmMain

    ' Proyecto, una boya y una cadena como las de los ficheros de familia, simulación estática y un
    ' perfil de divergencia data\pdd\Prueba.pdd escrito por la prueba.
    Public Sub New()
        ' Principal runs inside Responder so any dialogs shown at start-up are answered instead of
        ' waiting.
        Dialogos.Responder(Sub() f = Principal())
        ' Coeficientes por defecto, no los que haya guardados
        Llamar(f, "btnConfigXdefecto_Click", f.btnConfigXdefecto, EventArgs.Empty)
        Dim Perfil As String = "[Perfil Divergencia]" & vbCrLf
        ' Eleven distance and value pairs, turned into tab-separated lines; the profile chart test
        ' expects one point per pair.
        For Each Fila In {"0 120", "2 110", "4 95", "6 75", "8 55", "10 38", "12 25", "15 14", "20 6", "25 3", "30 1"}
            Perfil &= Fila.Replace(" ", vbTab) & vbCrLf
        Next
        Directory.CreateDirectory(Path.Combine(f.mvarRutaDatos, "data", "pdd"))
        File.WriteAllText(Path.Combine(f.mvarRutaDatos, "data", "pdd", "Prueba.pdd"), Perfil)
        f.txtUbicacion.Text = "Puerto"
        f.txtFecha.Text = "01/01/2024"
        f.txtCal.Text = "15"
        f.txtMarea.Text = "1"
        f.txtH_s_corr.Text = "1.5"
        f.txt2xH_s_corr.Text = "3"
        f.txtT_o_avg.Text = "6"
        f.txtVv.Text = "20"
        f.txtVw.Text = "1"
        f.dgvModelosBoya.Rows.Clear()
        ' A single buoy model; setting CurrentCell does not raise Click, so the handler is called
        ' directly to load the row into the panel.
        f.dgvModelosBoya.Rows.Add("Fam1", "B1", "2000", "3", "800", "2000", "100", "0", "25", "2", "20000", "30", "16", "0.5", "5", "40", "0.5", "1", "0.3", "0.2", "0.1", "0.3", "1", "", "0.4", "0.9", "800", "0.8")
        f.dgvModelosBoya.CurrentCell = f.dgvModelosBoya.Rows(0).Cells(1)
        Llamar(f, "dgvModelosBoya_Click", f.dgvModelosBoya, EventArgs.Empty)
        f.dgvModelosCadena.Rows.Clear()
        f.dgvModelosCadena.Rows.Add("Cad1", "22", "88", "79", "10.5", "3", "200", "400")
        f.dgvModelosCadena.CurrentCell = f.dgvModelosCadena.Rows(0).Cells(1)
        Llamar(f, "dgvModelosCadena_Click", f.dgvModelosCadena, EventArgs.Empty)
        ' Runs the static simulation once the buoy and chain are loaded; its messages are answered
        ' and ignored.
        Dialogos.Responder(Sub() Llamar(f, "btnSimular_Click", f.btnSimular, EventArgs.Empty))
        ' The beacon name matches the Prueba.pdd file written above; the SinPerfil test swaps it
        ' for a name with no file.
        f.cmbModBaliza_DE.DataSource = New List(Of String) From {"Prueba"}
        f.cmbModBaliza_DE.SelectedIndex = 0
        f.txtFactPotencia_DE.Text = "100"
        f.txtDistReq_DE.Text = "2"
    End Sub

    ''' <summary>
    ''' Both buttons go through btnCalculoDinamico_Click, told apart by the sender passed here;
    ''' returns the message texts shown during the call.
    ''' </summary>
    Private Function Calcular(Boton As Control) As List(Of String)
        Return Dialogos.Responder(Sub() Llamar(f, "btnCalculoDinamico_Click", Boton, EventArgs.Empty)).Mensajes
    End Function

    <Fact>
    Public Sub Dinamica_EscoraYPeriodosSiguenAlOleaje()
        Assert.Empty(Calcular(f.btnCalculo_Dinamica))
        Dim Escora As String = f.lblAnguloEscoraDinamica.Text
        ' The heel label is resource 400 followed by a number; the later run with a 9 s period
        ' must change it.
        Assert.Matches("^" & mvarCadenasRecursos(400) & "\d", Escora)
        Assert.Matches("\d", f.lblT_Boya.Text)

        f.txtT_o_avg.Text = "9"
        Calcular(f.btnCalculo_Dinamica)
        Assert.NotEqual(Escora, f.lblAnguloEscoraDinamica.Text)
        Assert.Equal(mvarCadenasRecursos(410) & "9 s.", f.lblT_ola.Text)
    End Sub

    <Fact>
    Public Sub DinamicaExtendida_DisponibilidadGraficasYPerfil()
        Assert.Empty(Calcular(f.btnCalculo_DE))
        Dim Disponibilidad As String = f.lblDisp_DE.Text
        Dim Intensidad As String = f.lblIntensidadRequerida_DE.Text
        Assert.Matches("\d", Disponibilidad)
        Assert.NotEmpty(f.ChartFRF.Series("Series1").Points)
        ' Ten points in the availability chart for this input.
        Assert.Equal(10, f.ChartDisp.Series("Series1").Points.Count)

        f.txtDistReq_DE.Text = "4"
        Calcular(f.btnCalculo_DE)
        Assert.NotEqual(Intensidad, f.lblIntensidadRequerida_DE.Text)
        Assert.NotEqual(Disponibilidad, f.lblDisp_DE.Text)

        ' btnPerfil abre frmPerfilDiv con los once puntos del perfil
        Assert.Empty(Dialogos.Responder(Sub() Llamar(f, "btnPerfil_Click", f.btnPerfil, EventArgs.Empty), DialogResult.OK).Mensajes)
        ' The chart is read from the default frmPerfilDiv instance, after OK has been given to the
        ' dialog.
        Assert.Equal(11, Global.simcad.My.MyProject.Forms.frmPerfilDiv.ChartPerfil.Series("Series1").Points.Count)
    End Sub

    <Fact>
    Public Sub Dinamica_AvisoDeResonancia()
        ' Periodo propio de esta boya: 2,84 s; margen de resonancia 0,5 s
        f.txtT_o_avg.Text = "3"
        ' 3 s lies 0.16 s from the buoy's own period, inside the 0.5 s margin, so warning 473 is
        ' shown and counted; at 6 s the gap is 3.16 s, giving message 474 and a count of zero.
        Calcular(f.btnCalculo_Dinamica)
        Assert.Contains(mvarCadenasRecursos(473), f.txtAvisosDinamica.Text)
        Assert.Equal(1, f.mvarNumAdvertenciasSimulacionDinamica)

        f.txtT_o_avg.Text = "6"
        Calcular(f.btnCalculo_Dinamica)
        Assert.Contains(mvarCadenasRecursos(474), f.txtAvisosDinamica.Text)
        Assert.Equal(0, f.mvarNumAdvertenciasSimulacionDinamica)
    End Sub

    <Fact>
    Public Sub DinamicaExtendida_AvisoDeOlaRompiente()
        ' With a 15 m depth the 3 m wave gives no breaking-wave warning 475.
        Calcular(f.btnCalculo_DE)
        Assert.DoesNotContain(mvarCadenasRecursos(475), f.txtAvisos_DE.Text)

        ' Ola de 3 m en 2 m de agua
        f.txtCal.Text = "2"
        Calcular(f.btnCalculo_DE)
        Assert.Contains(mvarCadenasRecursos(475), f.txtAvisos_DE.Text)
    End Sub

    <Fact>
    Public Sub DinamicaExtendida_SinPerfilAvisaYNoCalcula()
        f.cmbModBaliza_DE.DataSource = New List(Of String) From {"SinPerfil"}
        f.cmbModBaliza_DE.SelectedIndex = 0
        ' Without a profile file the only message is 471 and the availability label keeps its
        ' previous value.
        Dim Disponibilidad As String = f.lblDisp_DE.Text
        Assert.Equal({mvarCadenasRecursos(471)}, Calcular(f.btnCalculo_DE))
        Assert.Equal(Disponibilidad, f.lblDisp_DE.Text)
    End Sub

End Class
