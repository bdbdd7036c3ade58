Imports System.Net
Imports System.Text

''' <summary>
''' Registration refused by the licence server, and the update check, each against a small
''' HttpListener on 127.0.0.1 that the test starts and that answers the given paths (404 for others).
''' </summary>
Public Class LicenciaTests

    ''' <summary>
    ''' Starts a local HTTP server that answers each known path with its body and any other path
    ''' with 404 and an empty body; the caller disposes it.
    ''' </summary>
    Private Shared Function Servidor(Respuestas As Dictionary(Of String, String)) As HttpListener
        ' Binding port 0 lets the system pick a free loopback port; it is read and released so
        ' HttpListener can take it.
        Dim Libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Libre.Start()
        Dim Puerto As Integer = CType(Libre.LocalEndpoint, IPEndPoint).Port
        Libre.Stop()

        Dim Escucha As New HttpListener
        Escucha.Prefixes.Add("http://127.0.0.1:" & Puerto & "/")
        Escucha.Start()
        ' Serves requests in the background; GetContext blocks for each one, and once the listener
        ' is closed it throws, which the empty Catch turns into the end of the loop.
        Task.Run(Sub()
                     Try
                         Do
                             Dim Contexto = Escucha.GetContext()
                             Dim Cuerpo As String = Nothing
                             If Not Respuestas.TryGetValue(Contexto.Request.Url.AbsolutePath, Cuerpo) Then Contexto.Response.StatusCode = 404
                             Dim Bytes = Encoding.UTF8.GetBytes(If(Cuerpo, ""))
                             Contexto.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
                             Contexto.Response.Close()
                         Loop
                     Catch ex As Exception
                     End Try
                 End Sub)
        Return Escucha
    End Function

    <Fact>
    Public Sub Registro_Rechazado_Devuelve_El_Mensaje_Del_Servidor_Y_No_Guarda_La_Clave()
        Dim ClaveAntes As String = GetSetting("SimCad", "Reg", "key", "")
        Using Escucha = Servidor(New Dictionary(Of String, String) From {
                {"/validate", "{""valid"": false, ""message"": ""Licencia rechazada por el servidor""}"}})
            ' Points the licence check at this server's /validate path, which replies with valid
            ' false and a message.
            Global.simcad.My.MySettings.Default("UrlServidorLicencias") = Escucha.Prefixes.First() & "validate"

            Using Dialogo As New frmRegistro_simple
                Dim Tarea = Dialogo.Registrar_Licencia("eyJhbGciOiJub25lIn0.e30.sin-firma")
                ' Keeps the message loop turning while the task runs, so continuations posted back
                ' to this thread can finish; waiting on Result directly could stall them.
                Do Until Tarea.IsCompleted
                    Application.DoEvents()
                Loop
                Assert.Equal("Licencia rechazada por el servidor", Tarea.Result)
            End Using
        End Using
        ' A refused key leaves the stored registration key as it was.
        Assert.Equal(ClaveAntes, GetSetting("SimCad", "Reg", "key", ""))
    End Sub

    <Fact>
    Public Sub Actualizar_Con_Version_Nueva_Abre_frmDownload_Con_Sus_Notas()
        Dim f As frmMain = Principal()
        Using Escucha = Servidor(New Dictionary(Of String, String) From {
                {"/ESTABLE/simcad.log", "99.0.0" & vbTab & "Notas de la 99" & vbCrLf & CTE_VERSION & vbTab & "Actual" & vbCrLf}})
            Global.simcad.My.MySettings.Default("UrlActualizaciones") = Escucha.Prefixes.First()
            Global.simcad.My.MySettings.Default.ActualizacionAuto = True

            ' The menu click runs with OK as the dialog answer; the asserts then read the default
            ' frmDownload instance.
            Dialogos.Responder(Sub() f.mnuActualizar.PerformClick(), DialogResult.OK)

            Assert.Equal("Version  99.0.0", Global.simcad.My.MyProject.Forms.frmDownload.lblVersion.Text)
            Assert.Equal("Notas de la 99", Global.simcad.My.MyProject.Forms.frmDownload.txtNotas.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BuscarActualizaciones_Sin_Version_Nueva_O_Sin_Changelog()
        Using Escucha = Servidor(New Dictionary(Of String, String) From {
                {"/ESTABLE/simcad.log", CTE_VERSION & vbTab & "Actual" & vbCrLf & "0.9.0" & vbTab & "Anterior" & vbCrLf}})
            Dim Base As String = Escucha.Prefixes.First()
            ' The first line holds the current version, giving VERSION_ACTUALIZADA_OK; BETA has no
            ' entry, so its 404 gives ERROR_CHANGELOG.
            Assert.Equal("VERSION_ACTUALIZADA_OK", BuscarActualizaciones(Base & "ESTABLE/simcad.log", CTE_VERSION, True))
            Assert.Equal("ERROR_CHANGELOG", BuscarActualizaciones(Base & "BETA/simcad.log", CTE_VERSION, True))
        End Using
    End Sub

End Class
