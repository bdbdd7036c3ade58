''' <summary>
''' Checks what Principal leaves: Spanish menu texts, the equipment file's Luces section, an English
''' language item, the buoy panel disabled and the project tab selected.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Public Sub El_arranque_tras_la_licencia_carga_idioma_equipamiento_y_menu_de_idiomas()
        Dim f = Principal()
        Assert.Equal("Español", mvarIdiomaActual)
        Assert.Equal(mvarCadenasRecursos(1), f.mnuArchivo.Text)
        Assert.Equal("Luces", mvarEquipamiento(0).NombreSeccion)
        Assert.Contains("English", f.mnuIdiomas.DropDownItems.Cast(Of ToolStripItem)().Select(Function(x) x.Text))
        Assert.False(f.pnlBoya.Enabled)
        Assert.Same(f.tabProyecto, f.tabPrincipal.SelectedTab)
    End Sub

End Class
