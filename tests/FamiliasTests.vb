''' <summary>
''' Familias de boyas (.cbm) y de cadenas (.cfc): se crean con sus botones (el nombre en el cuadro
''' de entrada), reciben modelos desde el panel, se eligen en la tabla y se eliminan, confirmando
''' en sus cuadros de mensaje.
''' </summary>
Public Class FamiliasTests

    ' Una familia ya guardada en la carpeta de datos, y los combos llenos como al arrancar
    Private Sub Arrancar_Con_Familias(f As frmMain)
        Directory.CreateDirectory(Path.Combine(f.mvarRutaDatos, "data", "cfb", "Costeras"))
        File.WriteAllText(Path.Combine(f.mvarRutaDatos, "data", "cfb", "Costeras", "Costeras.cbm"), "")
        Directory.CreateDirectory(Path.Combine(f.mvarRutaDatos, "data", "cfc", "Grado2"))
        File.WriteAllText(Path.Combine(f.mvarRutaDatos, "data", "cfc", "Grado2", "Grado2.cfc"), "")
        Imagen(Path.Combine(f.mvarRutaDatos, "data", "cfc", "Grado2", "Grado2.jpg"))
        f.cmbFamiliaBoya.DataSource = ExtraerNombresArchivos(f.mvarRutaDatos, "*.cbm", True).ToList()
        f.cmbFamiliaBoya.SelectedIndex = -1
        f.cmbFamiliaCadenas.DataSource = ExtraerNombresArchivos(f.mvarRutaDatos, "*.cfc", True).ToList()
        f.cmbFamiliaCadenas.SelectedIndex = -1
    End Sub

    Private Function Imagen(Fichero As String) As String
        Using Mapa As New Bitmap(8, 8)
            Mapa.Save(Fichero, Imaging.ImageFormat.Jpeg)
        End Using
        Return Fichero
    End Function

    ' El usuario desbloquea el panel (Editar), teclea el modelo y pulsa Añadir; no elige imagen
    ' (Cancelar) y acepta el aviso de familia guardada. Devuelve los textos de los mensajes.
    Private Function Anyadir_Boya(f As frmMain, Modelo As String, Pt As String, Ccad As String, Respuestas() As Object) As List(Of String)
        Llamar(f, "btnEditarBoya_Click", f.btnEditarBoya, EventArgs.Empty)
        f.txtMd.Text = Modelo
        f.txtPt.Text = Pt
        f.txtCcad.Text = Ccad
        For Each Par In {(f.txtD_f, "1.2"), (f.txtHf, "2.6"), (f.txtDaa, "800"), (f.txtPcmx, "60"), (f.txtPcmn, "20"),
                         (f.txtDcmx, "30"), (f.txtDcmn, "10"), (f.txtPam, "1"), (f.txtCmr, "5"), (f.txtCxr, "20"), (f.txtSvc, "0.4"),
                         (f.txtSvp, "1.5"), (f.txtSvr, "0.2"), (f.txtSve, "0.1"), (f.txtSmd, "0.3"), (f.txtSac, "0.1"), (f.txtSap, "0.5"), (f.txtPesoContr, "15")}
            Par.Item1.Text = Par.Item2
        Next
        f.nudNumContr.Value = 2
        Return Dialogos.Responder(Sub() Llamar(f, "btnAnyadirBoya_Click", f.btnAnyadirBoya, EventArgs.Empty), Respuestas).Mensajes
    End Function

    ' El usuario teclea la cadena y pulsa Añadir; acepta el aviso de familia guardada
    Private Function Anyadir_Cadena(f As frmMain, D As String, Tr As String, Respuestas() As Object) As List(Of String)
        For Each Par In {(f.txtD, D), (f.txtLe, "88"), (f.txtB, "75"), (f.txtWm, "10.7"), (f.txtGr, "3"), (f.txtTt, "28000"), (f.txtTr, Tr)}
            Par.Item1.Text = Par.Item2
        Next
        Return Dialogos.Responder(Sub() Llamar(f, "btnAnyadirCadena_Click", f.btnAnyadirCadena, EventArgs.Empty), Respuestas).Mensajes
    End Function

    Private Sub Elegir_Fila(Tabla As DataGridView, Fila As Integer, f As frmMain, Manejador As String)
        Tabla.CurrentCell = Tabla.Item(0, Fila)
        Llamar(f, Manejador, Tabla, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub Una_familia_de_boyas_se_crea_recibe_modelos_y_se_elimina()
        Dim f = Principal()
        Arrancar_Con_Familias(f)

        Dialogos.Responder(Sub() Llamar(f, "btnCrearFamiliaBoyas_Click", f.btnCrearFamiliaBoyas, EventArgs.Empty), "Puerto")
        Dim Carpeta = Path.Combine(f.mvarRutaDatos, "data", "cfb", "Puerto")
        Assert.True(File.Exists(Path.Combine(Carpeta, "Puerto.cbm")))
        Assert.Equal("Puerto", f.cmbFamiliaBoya.SelectedItem)

        Anyadir_Boya(f, "BP-1", "320", "500", {DialogResult.Cancel})
        Anyadir_Boya(f, "BP-2", "410", "700", {DialogResult.Cancel})
        Assert.Equal(2, File.ReadAllLines(Path.Combine(Carpeta, "Puerto.cbm")).Length)

        ' Elegida otra familia y de nuevo ésta, sus modelos vuelven del fichero; el primero llena el panel
        f.cmbFamiliaBoya.SelectedItem = "Costeras"
        f.cmbFamiliaBoya.SelectedItem = "Puerto"
        Assert.Equal(2, f.dgvModelosBoya.RowCount)
        Elegir_Fila(f.dgvModelosBoya, 0, f, "dgvModelosBoya_Click")
        Assert.Equal("BP-1", f.txtMd.Text)
        Assert.Equal("320", f.txtPt.Text)
        Assert.Equal("500", f.txtCcad.Text)
        Assert.Equal("30", f.txtDcmx.Text)
        Assert.Equal(CorrecionDecimal("0.5"), f.txtSap.Text)
        Assert.Equal(2D, f.nudNumContr.Value)
        Assert.Equal("30", f.txtContr.Text)
        Assert.Equal(60D, f.nudPc.Value)
        Assert.True(f.pnlCadenas.Enabled)

        ' Eliminar el modelo elegido (Aceptar) deja el otro en el fichero
        Dialogos.Responder(Sub() Llamar(f, "btnEliminarBoya_Click", f.btnEliminarBoya, EventArgs.Empty), DialogResult.OK)
        Assert.Equal(1, f.dgvModelosBoya.RowCount)
        Assert.StartsWith("Puerto" & vbTab & "BP-2" & vbTab, File.ReadAllText(Path.Combine(Carpeta, "Puerto.cbm")))

        ' Eliminar la familia (Sí) borra su carpeta y la quita del combo
        Dialogos.Responder(Sub() Llamar(f, "btnEliminarFamiliaBoyas_Click", f.btnEliminarFamiliaBoyas, EventArgs.Empty), DialogResult.Yes)
        Assert.False(Directory.Exists(Carpeta))
        Assert.DoesNotContain("Puerto", CType(f.cmbFamiliaBoya.DataSource, List(Of String)))
    End Sub

    <Fact>
    Public Sub Un_modelo_de_boya_repetido_se_sustituye_en_su_fila_solo_si_se_confirma()
        Dim f = Principal()
        Arrancar_Con_Familias(f)
        f.cmbFamiliaBoya.SelectedItem = "Costeras"
        Anyadir_Boya(f, "BP-1", "320", "500", {DialogResult.Cancel})
        Anyadir_Boya(f, "BP-2", "410", "700", {DialogResult.Cancel})

        ' El mismo modelo con otro peso: pregunta si sustituir la fila 1; con No nada cambia
        Dim Mensajes = Anyadir_Boya(f, "BP-1", "350", "500", {DialogResult.No})
        Assert.Equal({mvarCadenasRecursos(177) & "1" & vbNewLine & mvarCadenasRecursos(178)}, Mensajes)
        Assert.Equal("320", f.dgvModelosBoya.Item("colPt", 0).Value)

        ' Con Sí, la fila 1 se sustituye y se guarda
        Anyadir_Boya(f, "BP-1", "350", "500", {DialogResult.Yes, DialogResult.Cancel})
        Assert.Equal(2, f.dgvModelosBoya.RowCount)
        Assert.Equal("350", f.dgvModelosBoya.Item("colPt", 0).Value)
        Assert.Equal("BP-2", f.dgvModelosBoya.Item("colMd", 1).Value)
        Dim Filas = File.ReadAllLines(Path.Combine(f.mvarRutaDatos, "data", "cfb", "Costeras", "Costeras.cbm"))
        Assert.Equal("350", Filas(0).Split(vbTab)(4))
    End Sub

    <Fact>
    Public Sub Una_familia_de_cadenas_se_crea_recibe_modelos_y_se_elimina()
        Dim f = Principal()
        Arrancar_Con_Familias(f)
        ' El nombre en el cuadro de entrada y la imagen de la familia en el diálogo de ficheros
        Dim Foto = Imagen(Path.Combine(f.mvarRutaDatos, "Grado3.jpg"))
        Assert.Empty(Dialogos.Responder(Sub() Llamar(f, "btnCrearFamiliaCadenas_Click", f.btnCrearFamiliaCadenas, EventArgs.Empty), "Grado3", Foto).Mensajes)
        Dim Carpeta = Path.Combine(f.mvarRutaDatos, "data", "cfc", "Grado3")
        Assert.True(File.Exists(Path.Combine(Carpeta, "Grado3.cfc")))
        Assert.True(File.Exists(Path.Combine(Carpeta, "Grado3.jpg")))
        Assert.Equal("Grado3", f.cmbFamiliaCadenas.SelectedItem)

        Anyadir_Cadena(f, "22", "40000", {})
        Anyadir_Cadena(f, "26", "52000", {})
        Assert.Equal(2, File.ReadAllLines(Path.Combine(Carpeta, "Grado3.cfc")).Length)

        ' La misma cadena otra vez: avisa de la fila que ya la tiene y, con No, no se añade
        Assert.Contains(mvarCadenasRecursos(195) & "1" & vbCrLf & mvarCadenasRecursos(196), Anyadir_Cadena(f, "22", "40000", {DialogResult.No}))
        Assert.Equal(2, f.dgvModelosCadena.RowCount)

        ' Sin diámetro: su mensaje, y la cadena no se añade
        Assert.Equal({mvarCadenasRecursos(286)}, Anyadir_Cadena(f, "", "40000", {}))
        Assert.Equal(2, f.dgvModelosCadena.RowCount)

        ' Vuelta a la familia: sus cadenas vienen del fichero y la primera llena el panel
        f.cmbFamiliaCadenas.SelectedItem = "Grado2"
        f.cmbFamiliaCadenas.SelectedItem = "Grado3"
        Elegir_Fila(f.dgvModelosCadena, 0, f, "dgvModelosCadena_Click")
        Assert.Equal("22", f.txtD.Text)
        Assert.Equal(CorrecionDecimal("10.7"), f.txtWm.Text)
        Assert.Equal("28000", f.txtTt.Text)
        Assert.Equal("40000", f.txtTr.Text)
        Assert.True(f.pnlSimulacion.Enabled)

        ' Eliminar la cadena elegida (Aceptar) y después la familia (Sí)
        Dialogos.Responder(Sub() Llamar(f, "btnEliminarCadena_Click", f.btnEliminarCadena, EventArgs.Empty), DialogResult.OK)
        Assert.StartsWith("Grado3" & vbTab & "26" & vbTab, File.ReadAllText(Path.Combine(Carpeta, "Grado3.cfc")))

        Dialogos.Responder(Sub() Llamar(f, "btnEliminarFamiliaCadena_Click", f.btnEliminarFamiliaCadena, EventArgs.Empty), DialogResult.Yes)
        Assert.False(File.Exists(Path.Combine(Carpeta, "Grado3.cfc")))
        Assert.DoesNotContain("Grado3", CType(f.cmbFamiliaCadenas.DataSource, List(Of String)))
    End Sub

    <Fact>
    Public Sub La_primera_familia_de_boyas_en_una_carpeta_sin_familias_se_lista_y_recibe_modelos()
        ' Sin ficheros .cbm el arranque deja el combo sin lista
        Dim f = Principal()
        Assert.Null(f.cmbFamiliaBoya.DataSource)

        Dialogos.Responder(Sub() Llamar(f, "btnCrearFamiliaBoyas_Click", f.btnCrearFamiliaBoyas, EventArgs.Empty), "Primera")
        Assert.Equal({"Primera"}, CType(f.cmbFamiliaBoya.DataSource, List(Of String)))
        Assert.Equal("Primera", f.cmbFamiliaBoya.SelectedItem)

        Anyadir_Boya(f, "BP-1", "320", "500", {DialogResult.Cancel})
        Assert.StartsWith("Primera" & vbTab & "BP-1" & vbTab, File.ReadAllText(Path.Combine(f.mvarRutaDatos, "data", "cfb", "Primera", "Primera.cbm")))
    End Sub

    <Fact>
    Public Sub Una_familia_de_cadenas_sin_imagen_elegida_se_lista_con_la_imagen_por_defecto()
        Dim f = Principal()
        Arrancar_Con_Familias(f)
        Imagen(Path.Combine(f.mvarRutaDatos, "data", "cfc", "default.jpg"))

        ' El nombre en el cuadro de entrada; el diálogo de la imagen se cancela
        Dim Mensajes = Dialogos.Responder(Sub() Llamar(f, "btnCrearFamiliaCadenas_Click", f.btnCrearFamiliaCadenas, EventArgs.Empty), "Grado4", DialogResult.Cancel).Mensajes
        Assert.Empty(Mensajes)
        Assert.True(File.Exists(Path.Combine(f.mvarRutaDatos, "data", "cfc", "Grado4", "default.jpg")))
        Assert.Contains("Grado4", CType(f.cmbFamiliaCadenas.DataSource, List(Of String)))
        Assert.NotNull(f.pboxCadena.BackgroundImage)

        ' Sin imagen con su nombre, y única familia en el combo, se elimina sin error (Sí)
        f.cmbFamiliaCadenas.DataSource = New List(Of String) From {"Grado4"}
        f.cmbFamiliaCadenas.SelectedIndex = 0
        Assert.DoesNotContain(mvarCadenasRecursos(194), Dialogos.Responder(Sub() Llamar(f, "btnEliminarFamiliaCadena_Click", f.btnEliminarFamiliaCadena, EventArgs.Empty), DialogResult.Yes).Mensajes)
        Assert.False(File.Exists(Path.Combine(f.mvarRutaDatos, "data", "cfc", "Grado4", "Grado4.cfc")))
    End Sub

End Class
