Imports System.Globalization
Imports System.Threading

Public Class VentanaTests

    <Fact>
    Public Sub Cada_boton_del_menu_lateral_muestra_su_panel_y_queda_marcado()
        Dim f = Principal()
        ' Click as the user gives it, through the button's event
        Llamar(f.btnConfiguracion, "OnClick", EventArgs.Empty)
        ' Configuracion is clicked first so that clicking Fondeo must also put the earlier button
        ' back to the blue colour while marking Fondeo white.
        Llamar(f.btnFondeo, "OnClick", EventArgs.Empty)
        Assert.Same(f.tabCadenas, f.tabPrincipal.SelectedTab)
        Assert.Equal(Color.White, f.btnFondeo.Style.ForeColor)
        Assert.Equal(ModComun.COLOR_AZUL_TELSAREX, f.btnConfiguracion.Style.ForeColor)
    End Sub

    <Theory>
    <InlineData("es-ES", "."c, ","c, "1.5", "1,5")>
    <InlineData("en-US", ","c, "."c, "1,5", "1.5")>
    Public Sub El_signo_decimal_equivocado_se_cambia_por_el_de_la_cultura(Cultura As String, Tecla As Char, Signo As Char, Texto As String, Corregido As String)
        ' The thread culture is saved and restored in Finally so that the culture set here never
        ' leaks into other tests.
        Dim Anterior = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo(Cultura)
        Try
            Dim f = Principal()
            Dim Pulsacion As New KeyPressEventArgs(Tecla)
            Llamar(f, "Controles_KeyPress", f.txtMarea, Pulsacion)
            ' The key press is rewritten in place: under es-ES a typed '.' must come back as ','.
            Assert.Equal(Signo, Pulsacion.KeyChar)
            ' Pasted text gets the same rule, for example "1.5" becomes "1,5" under es-ES.
            Assert.Equal(Corregido, CorrecionDecimal(Texto))
        Finally
            Thread.CurrentThread.CurrentCulture = Anterior
        End Try
    End Sub

End Class
