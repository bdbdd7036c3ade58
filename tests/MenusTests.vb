''' <summary>
''' Menús: proyecto nuevo, informe antes de simular y manual que no está.
''' </summary>
Public Class MenusTests

    <Fact>
    Public Sub Nuevo_proyecto_vacia_y_bloquea_los_paneles()
        Dim f = SimulacionTests.Preparar()
        ' Simulating first gives the new project results and panels to clear.
        Dialogos.Responder(Sub() Llamar(f, "btnSimular_Click", f.btnSimular, EventArgs.Empty))

        Llamar(f, "mnuNuevo_Click", f.mnuNuevo, EventArgs.Empty)

        For Each Caja In {f.txtUbicacion, f.txtCal, f.txtVv, f.txtMd, f.txtPt, f.txtWm, f.txtTr, f.txtLongitudCadena}
            Assert.Equal("", Caja.Text)
        Next
        Assert.Equal(0, f.dgvModelosBoya.RowCount)
        Assert.Equal(0, f.dgvModelosCadena.RowCount)
        ' All three panels end up disabled, while the date box is refilled rather than emptied.
        Assert.False(f.pnlBoya.Enabled Or f.pnlCadenas.Enabled Or f.pnlSimulacion.Enabled)
        Assert.NotEqual("", f.txtFecha.Text)
        Assert.Equal(mvarCadenasRecursos(9), f.lblTitulo.Text)
        Assert.Same(f.tabProyecto, f.tabPrincipal.SelectedTab)
    End Sub

    <Fact>
    Public Sub El_informe_antes_de_simular_pide_una_simulacion()
        Dim f = Principal()
        ' Without a prior simulation the report menu shows only message 151.
        Dim Mensajes = Dialogos.Responder(Sub() Llamar(f, "mnu_Informe_Imprimir_Click", f.mnuInforme, EventArgs.Empty)).Mensajes
        Assert.Equal({mvarCadenasRecursos(151)}, Mensajes)
    End Sub

    <Fact>
    Public Sub El_manual_que_no_esta_se_dice_con_su_ruta()
        Dim f = Principal()
        Dim Mensajes = Dialogos.Responder(Sub() Llamar(f, "mnuManual_Click", f.mnuManual, EventArgs.Empty)).Mensajes
        ' The single message is resource 590, a line break and the manual's path under the
        ' application's help folder.
        Assert.Equal(mvarCadenasRecursos(590) & vbCrLf & Path.Combine(My.Application.Info.DirectoryPath, "help", "MANUAL SIMCAD_ESP-2026_V1.pdf"), Mensajes.Single())
    End Sub

End Class
