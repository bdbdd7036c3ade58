''' <summary>
''' Picks English from the language menu, then checks that menu captions and message texts switch
''' and that a second Principal also starts in English; the Finally writes back the Leng value read
''' first, so other tests keep their language.
''' </summary>
Public Class IdiomasTests

    <Fact>
    Public Sub Elegir_otro_idioma_cambia_menus_y_mensajes_y_queda_para_el_proximo_arranque()
        Dim Anterior = GetSetting_LM("SimCad", "Config", "Leng", "Español")
        Try
            Dim f = Principal()
            Dim Ingles = f.mnuIdiomas.DropDownItems.Cast(Of ToolStripMenuItem)().First(Function(x) x.Text = "English")
            Ingles.PerformClick()
            Assert.Equal("&File", f.mnuArchivo.Text)
            Assert.True(Ingles.Checked)
            Dim Mensaje = Dialogos.Responder(Sub() Llamar(f, "mnu_Informe_Imprimir_Click", f.mnuInforme, EventArgs.Empty)).Mensajes
            Assert.Equal({"You must run a simulation before generating reports."}, Mensaje)

            Assert.Equal("&File", Principal().mnuArchivo.Text)
        Finally
            SaveSetting_LM("SimCad", "Config", "Leng", Anterior)
        End Try
    End Sub

End Class
