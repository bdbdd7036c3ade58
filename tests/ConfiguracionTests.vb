''' <summary>
''' Configuración: los dos botones de valores por defecto y los coeficientes que se guardan al
''' cerrar y vuelven con Inicializar en el siguiente arranque.
''' </summary>
Public Class ConfiguracionTests

    <Fact>
    Public Sub El_boton_por_defecto_de_configuracion_repone_los_coeficientes()
        Dim f = Principal()
        For Each Caja In {f.txtDa, f.txtP_as, f.txtCvc, f.txtCap, f.txtCS_MarAbto, f.txtDh, f.txtFF, f.txtUmbralLuminancia, f.txtDesviacionTipica}
            Caja.Text = "7"
        Next
        f.nudCrc.Value = 3

        Llamar(f, "btnConfigXdefecto_Click", f.btnConfigXdefecto, EventArgs.Empty)

        Assert.Equal({"2", "1030", "0.3", "1.2", "3.5", "2400", "45", "0.0000002", "1.5"}.Select(Function(x) CorrecionDecimal(x)),
                     {f.txtDa, f.txtP_as, f.txtCvc, f.txtCap, f.txtCS_MarAbto, f.txtDh, f.txtFF, f.txtUmbralLuminancia, f.txtDesviacionTipica}.Select(Function(x) x.Text))
        Assert.Equal(10D, f.nudCrc.Value)
    End Sub

    <Fact>
    Public Sub El_boton_de_ejemplo_llena_el_proyecto_y_la_configuracion()
        Dim f = Principal()

        Llamar(f, "btnXDefecto_Click", f.btnXDefecto, EventArgs.Empty)

        Assert.Equal("Cliente XxX", f.txtUbicacion.Text)
        Assert.Equal("36", f.txtCal.Text)
        Assert.Equal("120", f.txtVv.Text)
        Assert.Equal("75", f.txtCrf.Text)
        Assert.Equal("2400", f.txtDh.Text)
        ' La velocidad del viento queda lista para cambiar de unidad: 120 km/h = 74,56 mi/h
        Llamar(f, "Cambiar_UnidadVelocidad", f.lnkUdVelocidad_Vv, Nothing)
        Assert.Equal(CStr(74.56), f.txtVv.Text)
    End Sub

    <Fact>
    Public Sub Un_coeficiente_guardado_al_cerrar_vuelve_en_el_siguiente_arranque()
        Dim f = Principal()
        Dim Antes = f.txtP_as.Text
        f.txtP_as.Text = "1027"
        ' El cierre llega por el evento de la ventana
        Llamar(f, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))

        Dim g = Principal()
        Dim Restaurado = g.txtP_as.Text
        ' Se deja guardado el valor de antes
        g.txtP_as.Text = Antes
        Llamar(g, "frmMain_FormClosing", g, New FormClosingEventArgs(CloseReason.UserClosing, False))

        Assert.Equal("1027", Restaurado)
    End Sub

End Class
