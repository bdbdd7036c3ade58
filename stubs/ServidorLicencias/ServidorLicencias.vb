' STAND-IN for the outside servers simcad calls, listening only on 127.0.0.1, so the licence
' registration and the update check can be tried on this machine. Written from simcad's own calls
' (HeimdallValidator.ValidateLicenseAsync, BuscarActualizaciones, frmDownload, ObtenerFechaInternet),
' not from any vendor's server:
' - licence server: a POST to a path ending in "validate" ALWAYS refuses, answering
'   {"valid": false, "message": "..."}; no key ever passes;
' - update server: a GET serves the file under the folder given on the command line
'   (ESTABLE/simcad.log, ESTABLE/simcad_setup.exe, BETA/...), 404 when it is not there;
' - clock: every answer, HEAD included, carries a Date header.
' Use: mono ServidorLicencias.exe <puerto> <carpeta>

Imports System.IO
Imports System.Net
Imports System.Text

Module ServidorLicencias

    Sub Main(args As String())
        Dim Puerto As String = args(0)
        Dim Carpeta As String = Path.GetFullPath(args(1))

        Dim Servidor As New HttpListener
        Servidor.Prefixes.Add("http://127.0.0.1:" & Puerto & "/")
        Servidor.Start()
        Console.WriteLine("Servidor de pruebas en http://127.0.0.1:" & Puerto & "/ con los ficheros de " & Carpeta)

        Do
            Dim Contexto As HttpListenerContext = Servidor.GetContext()
            Dim Respuesta As HttpListenerResponse = Contexto.Response
            Try
                Dim Cuerpo As Byte() = {}
                Respuesta.Headers.Set("Date", DateTime.UtcNow.ToString("R"))

                If Contexto.Request.HttpMethod = "POST" AndAlso Contexto.Request.Url.AbsolutePath.EndsWith("validate") Then
                    Respuesta.ContentType = "application/json"
                    Cuerpo = Encoding.UTF8.GetBytes("{""valid"": false, ""message"": ""Licencia rechazada por el servidor de licencias de pruebas.""}")
                ElseIf Contexto.Request.HttpMethod = "GET" Then
                    Dim Fichero As String = Path.Combine(Carpeta, Uri.UnescapeDataString(Contexto.Request.Url.AbsolutePath.TrimStart("/"c)))
                    If File.Exists(Fichero) Then Cuerpo = File.ReadAllBytes(Fichero) Else Respuesta.StatusCode = 404
                End If

                Console.WriteLine(Contexto.Request.HttpMethod & " " & Contexto.Request.Url.AbsolutePath & " -> " & Respuesta.StatusCode)
                Respuesta.ContentLength64 = Cuerpo.Length
                Respuesta.OutputStream.Write(Cuerpo, 0, Cuerpo.Length)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            Finally
                Respuesta.Close()
            End Try
        Loop
    End Sub

End Module
