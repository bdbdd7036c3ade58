''' <summary>
''' The equipment dialog (frmEquipamiento) and the data-folder dialog (frmRutasBibliotecas), each
''' driven through its own controls on a shown, non-modal instance.
''' </summary>
Public Class DialogosTests

    ''' <summary>
    ''' One section, Luces, with three tab-separated name and weight lines; the tests show the
    ''' Lastre line is not kept as an item, so the section ends up with two items.
    ''' </summary>
    Private Const EQUIPO As String = "[Luces]" & vbCrLf & "Linterna" & vbTab & "12.5" & vbCrLf & "Radar" & vbTab & "3" & vbCrLf & "Lastre" & vbTab & "0" & vbCrLf

    <Fact>
    Public Sub Equipamiento_DosMarcadosYElLastre_DanElPesoDeTxtEquip()
        Dim f = Principal()
        ' Fills mvarEquipamiento from the section text before the dialog is created; the
        ' assertions below read the same list.
        Procesar_Equipamiento_dFicheroEquipamiento(EQUIPO)

        Using d As New frmEquipamiento
            d.Show()
            d.clbEquipamiento.SetItemChecked(0, True)
            d.clbEquipamiento.SetItemChecked(1, True)
            d.txtLastre.Text = "2"
            d.btnAceptar.PerformClick()
        End Using

        ' 12.5 + 3 + 2 de lastre
        Assert.Equal(17.5D, CDec(CorrecionDecimal(f.txtEquip.Text)))
        ' LastreSuma holds the same 17.5 total as txtEquip, while LastreAdicional keeps only the
        ' typed 2.
        Assert.Equal(17.5D, mvarEquipamiento(0).LastreSuma)
        Assert.Equal(2D, mvarEquipamiento(0).LastreAdicional)
    End Sub

    <Fact>
    Public Sub Equipamiento_AlCancelar_NadaCambia()
        Dim f = Principal()
        Procesar_Equipamiento_dFicheroEquipamiento(EQUIPO)
        ' A known starting value, so an unchanged box shows the closed dialog wrote nothing back.
        f.txtEquip.Text = "0"

        Using d As New frmEquipamiento
            d.Show()
            d.clbEquipamiento.SetItemChecked(0, True)
            d.clbEquipamiento.SelectedIndex = 1
            d.btnEliminarEquip.PerformClick()
            d.btnEliminarSeccion.PerformClick()
            ' Closing discards the check, the removed item and the removed section together: the
            ' section and both unchecked items are still there afterwards.
            d.btnCerrar.PerformClick()
        End Using

        Assert.Equal("0", f.txtEquip.Text)
        Assert.Equal("Luces", mvarEquipamiento.Single().NombreSeccion)
        Assert.Equal({False, False}, mvarEquipamiento(0).Equipamiento.Select(Function(x) x.Selected))
    End Sub

    <Fact>
    Public Sub RutaDatos_SeUsaYaYLaLeeElArranque()
        Dim f = Principal()
        ' Principal deja el fichero de ajustes creado
        Dim AjustesAntes() As Byte = File.ReadAllBytes(Ajustes)
        Dim RutaAntes As String = f.mvarRutaDatos
        ' A fresh folder per run, laid out as data\eqp\equipamiento.eqp with one section and
        ' data\cfb\Nueva\Nueva.cbm as the only buoy family.
        Dim Carpeta As String = Path.Combine(Path.GetTempPath(), "simcad-ruta-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Carpeta, "data", "eqp"))
        Directory.CreateDirectory(Path.Combine(Carpeta, "data", "cfb", "Nueva"))
        File.WriteAllText(Path.Combine(Carpeta, "data", "eqp", "equipamiento.eqp"), "[Tope]" & vbCrLf & "Marca" & vbTab & "8" & vbCrLf)
        File.WriteAllText(Path.Combine(Carpeta, "data", "cfb", "Nueva", "Nueva.cbm"), "")

        Try
            Using d As New frmRutasBibliotecas
                d.Show()
                d.txtRuta.Text = Carpeta
                d.btnAceptar.PerformClick()
            End Using

            Assert.Equal(Carpeta, f.mvarRutaDatos)
            Assert.Equal({"Nueva"}, CType(f.cmbFamiliaBoya.DataSource, List(Of String)))
            Assert.Equal("Tope", mvarEquipamiento.Single().NombreSeccion)
            ' La misma lectura que hace el arranque
            Assert.Equal(Carpeta, GetSetting_LM("SimCad", "Config", "Data", My.Application.Info.DirectoryPath))
        Finally
            ' Restores the settings file bytes and the form's path, so later tests still use the
            ' previous data folder.
            File.WriteAllBytes(Ajustes, AjustesAntes)
            f.mvarRutaDatos = RutaAntes
        End Try
    End Sub

End Class
