''' <summary>
''' Panel de proyecto: los campos que se derivan del oleaje y el cambio de unidad de las
''' velocidades. Los campos que atienden a KeyUp no lo reciben al poner su Text, así que se llama a
''' su manejador como hace el propio programa.
''' </summary>
Public Class ProyectoTests

    <Fact>
    Public Sub Las_alturas_de_ola_se_derivan_una_de_otra_y_el_periodo_da_la_longitud()
        Dim f = Principal()

        ' 2·Hs = 3,5 da Hs = 3,5 / 2 = 1,75
        f.txt2xH_s_corr.Text = "3.5"
        Llamar(f, "txt2xH_s_corr_KeyUp", f.txt2xH_s_corr, Nothing)
        Assert.Equal(CStr(1.75), f.txtH_s_corr.Text)

        ' Hs = 1,2 da 2·Hs = 2,4
        f.txtH_s_corr.Text = "1.2"
        Llamar(f, "txtH_s_corr_KeyUp", f.txtH_s_corr, Nothing)
        Assert.Equal(CStr(2.4), f.txt2xH_s_corr.Text)

        ' T = 8 s da L = 1,56·T² = 1,56·64 = 99,84 m
        f.txtT_o_avg.Text = "8"
        Assert.Equal(CStr(99.84), f.txtL_o_avg.Text)
    End Sub

    <Fact>
    Public Sub El_enlace_de_unidad_convierte_la_velocidad_tecleada()
        Dim f = Principal()
        Dim Clic = Sub() Llamar(f, "Cambiar_UnidadVelocidad", f.lnkUdVelocidad_Vv, Nothing)

        ' Sin velocidad tecleada, dos clics sólo llevan la unidad de km/h (la de partida) a nudos
        Clic()
        Clic()
        Assert.Equal(mvarCadenasRecursos(394), f.lnkUdVelocidad_Vv.Text)
        f.txtVv.Text = "10"
        Llamar(f, "txtVv_KeyUp", f.txtVv, Nothing)

        ' 10 nudos = 10·0,514444 = 5,14 m/s = 10·1,852 = 18,52 km/h = 10·1,15078 = 11,51 mi/h
        Clic()
        Assert.Equal(mvarCadenasRecursos(391), f.lnkUdVelocidad_Vv.Text)
        Assert.Equal(CStr(5.14), f.txtVv.Text)
        Clic()
        Assert.Equal(CStr(18.52), f.txtVv.Text)
        Clic()
        Assert.Equal(CStr(11.51), f.txtVv.Text)
    End Sub

End Class
