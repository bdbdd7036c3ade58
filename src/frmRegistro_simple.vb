Public Class frmRegistro_simple

    'True sólo cuando el servidor de licencias ha aceptado una clave en este diálogo
    Private mvarLicenciaAceptada As Boolean = False

    Private Sub frmRegistro_simple_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblTitulo.Text = mvarCadenasRecursos(14).Replace("...", "")
            DarFormato_BordeBotones(btnRegistrar)
        Catch ex As Exception
        End Try
    End Sub

    Private Async Sub btnRegistrar_Click(sender As Object, e As EventArgs) Handles btnRegistrar.Click
        btnRegistrar.Enabled = False
        Dim Mensaje As String = Await Registrar_Licencia(txtClave.Text.Trim)
        btnRegistrar.Enabled = True

        If mvarLicenciaAceptada Then
            Me.Close()
        Else
            MsgBox(Mensaje, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Valida la clave con el servidor de licencias. Si la acepta y la clave da un tipo de licencia,
    ''' la guarda donde la lee ComprobarSeguridad_Simplificada; si no, no guarda nada.
    ''' Devuelve el mensaje del servidor (o el del error).
    ''' </summary>
    Public Async Function Registrar_Licencia(ByVal Clave As String) As Task(Of String)
        Try
            Dim result As ValidateLicenseResponse = Await HeimdallValidator.ValidateLicenseAsync(Clave)
            If result Is Nothing Then Return mvarCadenasRecursos(348)

            If result.Valid AndAlso LicenciaActual_Valida_Simplificada(Clave) Then
                SaveSetting("SimCad", "Reg", "key", Clave)
                mvarLicenciaAceptada = True
            End If
            Return result.Message

        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmRegistro_simple_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' ComprobarSeguridad_Simplificada da la comprobación por buena tras este diálogo:
        ' sin una licencia aceptada aquí, el programa termina.
        If Not mvarLicenciaAceptada Then End
    End Sub

End Class
