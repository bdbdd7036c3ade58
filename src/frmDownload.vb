Imports System.IO
Imports System.Net

Public Class frmDownload

    'True muestra la lista de revisiones beta en lugar de la estable
    Public mvarRevisionesBeta As Boolean = False

    ''' <summary>
    ''' Carpeta del servidor de actualizaciones con el changelog (simcad.log) y el instalador.
    ''' </summary>
    Private Function Url_Carpeta() As String
        ' My.Settings.UrlActualizaciones is joined here with no separator, so it must end in a
        ' slash. mvarRevisionesBeta is the flag that BuscarActualizaciones sets to Not Estable
        ' when it finds a newer version.
        Return My.Settings.UrlActualizaciones & If(mvarRevisionesBeta, "BETA/", "ESTABLE/")
    End Function

    Private Sub frmDownload_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblTitulo.Text = mvarCadenasRecursos(569).Replace("?", "").Replace("¿", "")
            DarFormato_BordeBotones(btnDescargar)
            lblEstado.Text = ""

            ' La primera línea del changelog es la versión más reciente: "versión[TAB]notas"
            Dim Campos As String() = Leer_Changelog(Url_Carpeta() & "simcad.log")(0).Split(vbTab)
            ' An empty changelog gives an empty array, so index 0 throws. The Catch then shows the
            ' message in txtNotas and disables the download. A first line without a tab leaves the
            ' notes empty.
            lblVersion.Text = "Version  " & Campos(0)
            txtNotas.Text = If(Campos.Length > 1, Campos(1), "")
            btnDescargar.Enabled = True
        Catch ex As Exception
            lblVersion.Text = ""
            txtNotas.Text = ex.Message
            btnDescargar.Enabled = False
        End Try
    End Sub

    Private Async Sub btnDescargar_Click(sender As Object, e As EventArgs) Handles btnDescargar.Click
        Try
            Using Carpeta As New FolderBrowserDialog
                ' Cancelling the folder picker leaves before the button is disabled, and the
                ' Finally still runs and enables it.
                If Carpeta.ShowDialog() <> DialogResult.OK Then Exit Sub

                Dim Destino As String = Path.Combine(Carpeta.SelectedPath, "simcad_setup.exe")
                ' The button stays disabled during the await, so a second click cannot start
                ' another download into the same file. Finally enables it again after success or
                ' error.
                btnDescargar.Enabled = False
                Using Cliente As New WebClient
                    Await Cliente.DownloadFileTaskAsync(Url_Carpeta() & "simcad_setup.exe", Destino)
                End Using
                lblEstado.Text = Destino
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            btnDescargar.Enabled = True
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
