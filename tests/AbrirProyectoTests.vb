''' <summary>
''' Abrir un proyecto (.msm) por Archivo > Abrir: el fichero, en el formato que escribe
''' mnuGuardarSimulacion_Click, vuelve a los campos.
''' </summary>
Public Class AbrirProyectoTests

    ' Proyecto en el formato del guardado; el decimal se escribe con el separador en uso, como lo
    ' deja Abrir_Leer_Fichero
    Private Function Proyecto() As String
        ' The equipment line in [boya] names Linterna and Radar of the Luces section that
        ' Principal writes, and [cadena] names the third material text of cmbTipoMaterial; the
        ' assertions below rely on both matching.
        Dim Secciones = {
            "[project]", "Bocana Vigo", "15/03/2026 10:30", "B-07", "42º14'30 N", "008º43'10 W", "3", "18", "4", "7", "76.44", "60", "2", "1",
            mvarCadenasRecursos(394), mvarCadenasRecursos(392), "2", "[/project]", "",
            "[boya]", "Puerto", "BP-1200", "1.2", "2.6", "320", "0.8", "240", "60", "0.4", "26", "13", "60", "1", "4", "30", "0.9", "0.6", "1",
            "0.5", "0.3", "0.7", "0.5", "180", "BP-1200.jpg", "120", "15.5", "455.5", "3", "40", "0.82", "0.3", "55", "0.55",
            "15.5###0###Luces" & vbTab & "Linterna   (12.5 kg)" & vbTab & "12.5###Luces" & vbTab & "Radar   (3 kg)" & vbTab & "3###", "[/boya]", "",
            "[cadena]", "Grado3", "22", "88", "75", "10.7", "3", "40000", "28000", "Grado3.jpg", mvarCadenasRecursos(133) & " 7.8 Kg/m3", "[/cadena]", "",
            "[simulacion]", "60", "0", "[/simulacion]", "",
            "[configuracion]", "2", "1025", "0.4", "1.1", "1.4", "0.7", "1.1", "1.3", "8", "85", "2.6", "3.6", "4.6", "2350", "40", "12",
            "0.9", "1.1", "0.95", "0.0000003", "0.6", "2", "[/configuracion]", "",
            "[dinamica]", "True", "False", "True", "False", "[/dinamica]", "",
            "[dinamica_extendida]", "", "80", "True", "False", "99 %", "90 %", "True", "False", "5000", "[/dinamica_extendida]"}
        Return CorrecionDecimal(String.Join(vbNewLine, Secciones))
    End Function

    ' Dos familias de boyas y dos de cadenas en la carpeta de datos, como las guardan
    ' Guardar_FamiliaBoyas_EnFichero y Guardar_FamiliaCadenas_EnFichero (un tabulador tras cada
    ' celda), y en sus combos como al arrancar
    Private Sub Familias(f As frmMain)
        ' Each combo gets a second family besides the one the project names, so the asserted
        ' selection has to be found by name among several items.
        For Each Familia In {"Costeras", "Puerto"}
            Directory.CreateDirectory(Path.Combine(f.mvarRutaDatos, "data", "cfb", Familia))
            ' Each .cbm row has 28 cells: the family name, the model BP-1200 and 26 cells of "1".
            File.WriteAllText(Path.Combine(f.mvarRutaDatos, "data", "cfb", Familia, Familia & ".cbm"),
                              Familia & vbTab & "BP-1200" & vbTab & String.Join(vbTab, Enumerable.Repeat("1", 26)) & vbTab & vbCrLf)
        Next
        For Each Familia In {"Grado2", "Grado3"}
            Directory.CreateDirectory(Path.Combine(f.mvarRutaDatos, "data", "cfc", Familia))
            ' This row gives 28000 before 40000, the reverse of the project's [cadena] section;
            ' the test expects txtTr to be 40000 and txtTt to be 28000.
            File.WriteAllText(Path.Combine(f.mvarRutaDatos, "data", "cfc", Familia, Familia & ".cfc"),
                              Familia & vbTab & "22" & vbTab & "88" & vbTab & "75" & vbTab & "10.7" & vbTab & "3" & vbTab & "28000" & vbTab & "40000" & vbTab & vbCrLf)
        Next
        ' Must run before the open, so that "Puerto" and "Grado3" are already items the open can
        ' select.
        f.cmbFamiliaBoya.DataSource = ExtraerNombresArchivos(f.mvarRutaDatos, "*.cbm", True).ToList()
        f.cmbFamiliaCadenas.DataSource = ExtraerNombresArchivos(f.mvarRutaDatos, "*.cfc", True).ToList()
    End Sub

    ' Archivo > Abrir eligiendo el fichero en el diálogo (con su botón de aceptar, como el usuario)
    ' y aceptando los mensajes, cuyos textos devuelve
    Private Function Abrir(f As frmMain, Fichero As String) As List(Of String)
        ' No answers are given to Responder, so the file dialog is accepted with this preset name
        ' untyped and every message gets OK.
        f.ofdAbrirFichero.FileName = Fichero
        Return Dialogos.Responder(Sub() Llamar(f, "mnuAbrirSimulacion_Click", f.mnuAbrirSimulacion, EventArgs.Empty)).Mensajes
    End Function

    <Fact>
    Public Sub Un_proyecto_guardado_vuelve_a_los_campos()
        Dim f = Principal()
        Familias(f)
        Dim Fichero = Path.Combine(f.mvarRutaDatos, "vigo.msm")
        File.WriteAllText(Fichero, Proyecto())

        ' The returned messages are not checked here; only the fields are.
        Abrir(f, Fichero)

        Assert.Equal("Bocana Vigo", f.txtUbicacion.Text)
        Assert.Equal(1, f.cmbCondiciones.SelectedIndex)
        Assert.Equal(mvarCadenasRecursos(394), f.lnkUdVelocidad_Vw.Text)
        Assert.Equal("60", f.txtVv.Text)
        Assert.True(f.pnlBoya.Enabled)
        Assert.Equal("Puerto", f.cmbFamiliaBoya.SelectedItem)
        Assert.Equal("BP-1200", f.txtMd.Text)
        Assert.Equal(180D, f.nudPc.Value)
        Assert.Equal(3D, f.nudNumContr.Value)
        Assert.Equal("120", f.txtContr.Text)
        ' Index 1 of the Luces section is Radar (Linterna, Radar, Lastre in Principal's file),
        ' which the project lists, so its Selected flag comes back True.
        Assert.True(mvarEquipamiento(0).Equipamiento(1).Selected)
        Assert.Equal("Grado3", f.cmbFamiliaCadenas.SelectedItem)
        Assert.Equal("40000", f.txtTr.Text)
        Assert.Equal("28000", f.txtTt.Text)
        ' Index 2 is the third entry Principal puts in the list, the resource-133 text with " 7.8
        ' Kg/m3".
        Assert.Equal(2, f.cmbTipoMaterial.SelectedIndex)
        Assert.Equal("60", f.txtLongitudCadena.Text)
        Assert.False(f.chkCalculoLongitudAutomatico.Checked)
        Assert.Equal("2350", f.txtDh.Text)
        Assert.Equal("2", f.txtDesviacionTipica.Text)
        Assert.True(f.rbnMetodoAestimado_D.Checked)
        Assert.True(f.rbnMetodoEmpirico_D.Checked)
        ' "99 %" is an item of cmbConfiabilidadT's list from Principal, so the text matches an
        ' existing entry.
        Assert.Equal("99 %", f.cmbConfiabilidadT.Text)
        Assert.True(f.rbnMetodoAestimado_DE.Checked)
        Assert.Equal("5000", f.txtDistReq_DE.Text)
    End Sub

    <Fact>
    Public Sub Un_nombre_sin_msm_se_rechaza_con_su_mensaje()
        Dim f = Principal()
        ' A marker value: if the rejected file were read, it would be overwritten with "Bocana
        ' Vigo".
        f.txtUbicacion.Text = "Sin abrir"
        Dim Fichero = Path.Combine(f.mvarRutaDatos, "vigo.txt")
        File.WriteAllText(Fichero, Proyecto())

        Dim Mensajes = Abrir(f, Fichero)

        Assert.Contains(mvarCadenasRecursos(163), Mensajes)
        Assert.Equal("Sin abrir", f.txtUbicacion.Text)

        ' La extensión en mayúsculas sí se abre
        File.Move(Fichero, Path.Combine(f.mvarRutaDatos, "VIGO.MSM"))
        Abrir(f, Path.Combine(f.mvarRutaDatos, "VIGO.MSM"))
        Assert.Equal("Bocana Vigo", f.txtUbicacion.Text)
    End Sub

End Class
