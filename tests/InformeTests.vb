''' <summary>
''' Runs a full static simulation, saves the report to informe.pdf in the data folder through the
''' save dialog answer, and reads the PDF back as text to find the location and the Tc result.
''' </summary>
Public Class InformeTests

    <Fact>
    Public Sub El_informe_tras_una_simulacion_lleva_el_proyecto_y_los_resultados()
        Dim f = SimulacionTests.Preparar()
        Dialogos.Responder(Sub() Llamar(f, "btnSimular_Click", f.btnSimular, EventArgs.Empty))
        Dim Informe = Path.Combine(f.mvarRutaDatos, "informe.pdf")

        ' El nombre se escribe en el diálogo de guardar; los mensajes se aceptan
        Dialogos.Responder(Sub() Llamar(f, "mnu_Informe_Imprimir_Click", f.mnuInforme, EventArgs.Empty), Informe)

        ' With "-" pdftotext writes to standard output, which is read here before waiting.
        Dim Lector = Process.Start(New ProcessStartInfo("pdftotext", """" & Informe & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Texto = Lector.StandardOutput.ReadToEnd()
        Lector.WaitForExit()
        Assert.Contains("Bocana", Texto)
        Assert.Contains(mvarCadenasRecursos(100) & "274 Kg.", Texto)
    End Sub

End Class
