' About dialog that fills its labels from the application's assembly info and from resource
' strings 300 to 303, and shows the saved auto-update setting. Dragging the title label moves the
' window through native calls. Toggling the checkbox saves the setting at once, and the downloads
' button opens the download dialog modally with beta revisions turned off.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Public NotInheritable Class frmAcercaDe
    <DllImport("user32.DLL", EntryPoint:="ReleaseCapture")>
    Private Shared Sub ReleaseCapture()
    End Sub
    <DllImport("user32.DLL", EntryPoint:="SendMessage")>
    Private Shared Sub SendMessage(ByVal hWnd As IntPtr,
                                        ByVal wMsg As Integer,
                                        ByVal wParam As Integer,
                                        ByVal lParam As Integer)
    End Sub

    Private Sub AcercaDe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim TituloApp As String

            ' Inicializar el título
            If My.Application.Info.Title <> "" Then
                TituloApp = My.Application.Info.Title
            Else
                TituloApp = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
            End If

            lblTitulo.Text = String.Format("Acerca de {0}", TituloApp)

            ' Inicializar el resto de los textos de las etiquetas del diálogo en la información de montaje de la aplicación
            LabelProductName.Text = TituloApp
            LabelVersion.Text = String.Format(CTE_VERSION & " Según norma 1066 IALA")
            LabelCopyright.Text = My.Application.Info.Copyright
            LabelCompanyName.Text = My.Application.Info.CompanyName
            TextBoxDescription.Text = mvarCadenasRecursos(300)

            'Literales
            lblTitulo.Text = mvarCadenasRecursos(301)
            ' When this assignment changes the value, CheckedChanged fires and saves the settings
            ' again.
            chkActualizacionAuto.Checked = My.Settings.ActualizacionAuto
            chkActualizacionAuto.Text = mvarCadenasRecursos(302)
            btnDownloads.Text = mvarCadenasRecursos(303)

            DarFormato_BordeBotones(btnDownloads)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblTitulo_MouseDown(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseDown
        ' Releasing capture and then sending WM_SYSCOMMAND with the move-by-caption code lets
        ' Windows drag the form as if by its title bar.
        ReleaseCapture()
        SendMessage(Me.Handle, &H112, &HF012, 0)
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' This ignores any error from calling Close on an already disposed form.
        On Error Resume Next
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub ChkActualizacionAuto_CheckedChanged(sender As Object, e As EventArgs) Handles chkActualizacionAuto.CheckedChanged

        Try
            My.Settings.ActualizacionAuto = chkActualizacionAuto.Checked
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnDownloads_Click(sender As Object, e As EventArgs) Handles btnDownloads.Click

        ' The flag is reset before each show so the dialog lists only non-beta revisions.
        frmDownload.mvarRevisionesBeta = False
        frmDownload.ShowDialog()

    End Sub
End Class
