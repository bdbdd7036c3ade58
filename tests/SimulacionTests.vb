''' <summary>
''' Simulación estática (Simular y F5) con un proyecto, una boya y una cadena que el usuario da:
''' los resultados de las etiquetas frente a las fórmulas de Mod_Calculos hechas a mano, los avisos,
''' los datos que faltan, la longitud mínima y la automática.
''' </summary>
Public Class SimulacionTests

    ' Proyecto tecleado, configuración por defecto y la boya elegida en su tabla; con Cadena,
    ' también la cadena (que habilita la simulación). Datos de entrada de las cuentas:
    '   proyecto: Cal 10, Marea 2, 2Hs 3, viento 108 km/h, corriente 1 m/s, zona protegida;
    '   configuración: Da 2, Pas 1030, Cvc 0,3, Cvp 1, Cac 1, Cap 1,2, Crc 10, Crf 90, CS 2,5, Dh 2400, FF 45º;
    '   boya: Pt 500, volumen 1000, Pcmx 100, Pcmn 0, contrapesos 2·50, Ccad 500, Pam 1, Svc 1, Svp 1,
    '   Svr 0, Sve 0, Sac 0,1, Sap 0,5; cadena: Wm 10 kg/m, Tr 100 kN
    Friend Shared Function Preparar(Optional Cadena As Boolean = True) As frmMain
        Dim f = Principal()
        For Each Par In {(f.txtUbicacion, "Bocana"), (f.txtFecha, "01/03/2026"), (f.txtID, "B-1"), (f.txtLat, "42N"), (f.txtLong, "8W"),
                         (f.txtMarea, "2"), (f.txtCal, "10"), (f.txt2xH_s_corr, "3"), (f.txtT_o_avg, "8"), (f.txtVv, "108"), (f.txtVw, "1")}
            Par.Item1.Text = Par.Item2
        Next
        Llamar(f, "txt2xH_s_corr_KeyUp", f.txt2xH_s_corr, Nothing)
        Llamar(f, "txtVv_KeyUp", f.txtVv, Nothing)
        Llamar(f, "txtVv_KeyUp", f.txtVw, Nothing)
        f.txtPrecioKiloCadena.Text = "2"
        Llamar(f, "btnConfigXdefecto_Click", f.btnConfigXdefecto, EventArgs.Empty)

        ' Columnas de la tabla: familia, modelo, Df, Hf, Pt, Da, Pcmx, Pcmn, peso y número de
        ' contrapesos, Ccad, Dcmx, Dcmn, Pam, Cmr, Cxr, Svc, Svp, Svr, Sve, Smd, Sac, Sap, imagen
        Elegir(f, f.cmbFamiliaBoya, f.dgvModelosBoya, "dgvModelosBoya_Click", "cfb", "Boyas", ".cbm",
               "1.2", "2.6", "500", "1000", "100", "0", "50", "2", "500", "30", "10", "1", "5", "20", "1", "1", "0", "0", "0", "0.1", "0.5", "defaultB.jpg")
        ' Cadena: familia, D, Le, B, Wm, Gr, Tt, Tr
        If Cadena Then Elegir(f, f.cmbFamiliaCadenas, f.dgvModelosCadena, "dgvModelosCadena_Click", "cfc", "Grado3", ".cfc", "88", "75", "10", "3", "28000", "100")
        Return f
    End Function

    ' Una familia de un modelo guardada como la guarda el programa, elegida en su combo y su tabla
    Private Shared Sub Elegir(f As frmMain, Combo As Syncfusion.WinForms.ListView.SfComboBox, Tabla As DataGridView, Clic As String, Carpeta As String, Familia As String, Extension As String, ParamArray Campos() As String)
        Dim Ruta = Path.Combine(f.mvarRutaDatos, "data", Carpeta, Familia)
        Directory.CreateDirectory(Ruta)
        File.WriteAllText(Path.Combine(Ruta, Familia & Extension), Familia & vbTab & "22" & vbTab & String.Join(vbTab, Campos) & vbTab & vbCrLf)
        Using Imagen As New Bitmap(8, 8)
            Imagen.Save(Path.Combine(Ruta, Familia & ".jpg"))
        End Using
        Combo.DataSource = New List(Of String) From {Familia}
        Combo.SelectedIndex = 0
        Tabla.CurrentCell = Tabla.Item(0, 0)
        Llamar(f, Clic, Tabla, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub Simular_pone_en_las_etiquetas_los_resultados_de_las_formulas()
        Dim f = Preparar()

        Dialogos.Responder(Sub() Llamar(f, "btnSimular_Click", f.btnSimular, EventArgs.Empty))

        ' Viento: 108 km/h = 30 m/s; Fv = 0,5·Da·v²·(Svc·Cvc + Svp·Cvp + Svr·Cvr + Sve·Cve) / 9,81
        '   = 0,5·2·900·(1·0,3 + 1·1 + 0 + 0) / 9,81 = 119,27 -> 120 Kp
        ' Corriente: Fc = 0,5·Pas·v²·(Sac·Cac + Sap·Cap) / 9,81 = 0,5·1030·1·(0,1·1 + 0,5·1,2) / 9,81
        '   = 36,75 -> 37 Kp; Ft = 156,01 -> 157 Kp
        Assert.Equal("120 Kp", f.lblimgFV.Text)
        Assert.Equal("37 Kp", f.lblImgFC.Text)
        Assert.Equal("157 Kp", f.lblimgFt.Text)
        ' Calado mostrado: el medio, 10 m
        Assert.Equal("10 m.", f.lblimgCaladoMinimo.Text)
        ' Hmax = Cal + Marea + 2Hs/2 = 10 + 2 + 1,5 = 13,5; Wm' = 10·0,8717949 = 8,718 kg/m
        ' L = techo(Hmax·raíz(1 + 2·Ft/(Wm'·Hmax)) - Pam) = techo(13,5·raíz(3,6512) - 1) = techo(24,80) = 25 m
        Assert.Equal("25", f.txtLongitudCadena.Text)
        ' L/H = 25 / (13,5 - 1) = 2
        Assert.Equal(mvarCadenasRecursos(97) & "2", f.lblLH.Text)
        ' Tc = techo(Ft + Wm'·Hmax) = techo(156,01 + 117,69) = 274 kg; Rsc = 100·1000/9,81/274 = 37,2
        Assert.Equal(mvarCadenasRecursos(100) & "274 Kg.", f.lblTc.Text)
        Assert.Equal(mvarCadenasRecursos(229) & CStr(37.2), f.lblRsc.Text)
        ' Radio de borneo = raíz(L² - (Cal - Marea)²) = raíz(625 - 64) = 23,7 m
        Assert.Equal(CStr(23.7) & " m.", f.lblimgRadioBorneo.Text)
        ' Reserva = (Da·Pas/1000 - (L·Wm·(7810-Pas)/7810 + Pt - Pcmx + Contr)) / (Da·Pas/1000)·100
        '   = (1030 - (217,03 + 400 + 100)) / 1030·100 = 30,4 %
        Assert.Equal(mvarCadenasRecursos(232) & CStr(30.4) & " %", f.lblReservaFlotabilidad.Text)
        ' Muerto de hormigón = Fsm·Ft·Dh / ((Dh - Pas)·tan 45º) = 2,5·156,01·2400 / 1370 = 683 -> 1000 kg;
        ' metálico = 683·0,669 = 457 -> 500 kg (múltiplos de 500, en toneladas)
        Assert.Equal(mvarCadenasRecursos(233) & "1 Tn" & vbCrLf & mvarCadenasRecursos(234) & CStr(0.5) & " Tn", f.lblimgPesomuerto.Text)
        ' Peso de la cadena = 25·10 = 250 kg, a 2 €/kg = 500 €
        Assert.Equal(mvarCadenasRecursos(102) & "250 kg.", f.lblPesoTotalCadena.Text)
        Assert.Equal(mvarCadenasRecursos(247), f.txtAdvertencias.Text)
        Assert.Equal(2, f.mvarOpcionDeSimulacion)
    End Sub

    <Fact>
    Public Sub F5_simula_solo_con_la_simulacion_habilitada()
        Dim f = Preparar(False)
        Assert.Empty(Dialogos.Responder(Sub() Llamar(f, "frmMain_KeyDown", f, New KeyEventArgs(Keys.F5))).Mensajes)
        Assert.Equal("", f.lblimgFt.Text)

        Elegir(f, f.cmbFamiliaCadenas, f.dgvModelosCadena, "dgvModelosCadena_Click", "cfc", "Grado3", ".cfc", "88", "75", "10", "3", "28000", "100")
        Dialogos.Responder(Sub() Llamar(f, "frmMain_KeyDown", f, New KeyEventArgs(Keys.F5)))
        Assert.Equal("157 Kp", f.lblimgFt.Text)
    End Sub

    <Fact>
    Public Sub Cadena_corta_debil_y_boya_sin_reserva_dan_sus_avisos()
        Dim f = Preparar()
        ' Carga de rotura de 2 kN y boya de 2000 kg; longitud tecleada de 15 m
        f.txtTr.Text = "2"
        f.txtPt.Text = "2000"
        f.chkCalculoLongitudAutomatico.Checked = False
        f.txtLongitudCadena.Text = "15"

        ' 15 < 25 (mínima) y (15 + 1)/13,5 + 0,1 = 1,29 < raíz(3,6512) = 1,91: cadena corta
        ' Ft + Wm'·Hmax = 273,7 no es menor que 2·1000/9,81/10 = 20,4: carga de rotura
        ' Reserva = (1030 - (15·10·0,868 + 2000 - 100 + 100)) / 1030·100 = -106,8 %: nula o negativa
        ' 15 / 13,5 = 1,11 < 1,3: muy corta para el calado máximo
        For Each Aviso In {235, 236, 239, 241, 243}
            Assert.Contains(mvarCadenasRecursos(Aviso), f.txtAdvertencias.Text)
        Next
        Assert.Equal(4, f.mvarOpcionDeSimulacion)
    End Sub

    <Fact>
    Public Sub Sin_un_dato_la_simulacion_lleva_a_su_panel()
        Dim f = Preparar()
        f.txtWm.Text = ""

        Dim Mensajes = Dialogos.Responder(Sub() Llamar(f, "btnSimular_Click", f.btnSimular, EventArgs.Empty)).Mensajes

        Assert.Equal({mvarCadenasRecursos(280)}, Mensajes)
        Assert.Same(f.tabCadenas, f.tabPrincipal.SelectedTab)
        Assert.Equal("", f.lblimgFt.Text)
    End Sub

    <Fact>
    Public Sub La_longitud_minima_y_la_automatica_sustituyen_una_cadena_corta()
        Dim f = Preparar()
        f.chkCalculoLongitudAutomatico.Checked = False
        f.txtLongitudCadena.Text = "15"
        Assert.Contains(mvarCadenasRecursos(235), f.txtAdvertencias.Text)

        ' La mínima es la de la fórmula (25 m, como en la simulación completa) y se vuelve a simular
        Llamar(f, "btnCalcularCadenaMinima_Click", f.btnCalcularCadenaMinima, EventArgs.Empty)
        Assert.Equal("25", f.txtLongitudCadena.Text)
        Assert.Equal(mvarCadenasRecursos(247), f.txtAdvertencias.Text)

        ' Con la longitud automática la casilla deja de poder teclearse y la simulación la calcula
        f.txtLongitudCadena.Text = "15"
        f.chkCalculoLongitudAutomatico.Checked = True
        Assert.True(f.txtLongitudCadena.ReadOnly)
        Assert.False(f.btnCalcularCadenaMinima.Enabled)
        Assert.Equal("25", f.txtLongitudCadena.Text)
    End Sub

End Class
