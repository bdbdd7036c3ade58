Imports System.Net
Imports System.Net.NetworkInformation

Module modUpdateApps

    ''' <summary>
    ''' Indica si el equipo tiene alguna conexión de red activa (sin contar la de bucle local).
    ''' </summary>
    Public Function HayConexionInternet() As Boolean
        Try
            Return NetworkInterface.GetIsNetworkAvailable()
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lee el changelog del servidor de actualizaciones: una línea por versión, la más reciente
    ''' primero, "versión[TAB]notas". Devuelve la versión nueva si es mayor que VersionActual,
    ''' "VERSION_ACTUALIZADA_OK" si no lo es y "ERROR_CHANGELOG" si no se puede leer.
    ''' Estable indica la lista revisada, que es la que mostrará frmDownload.
    ''' </summary>
    Public Function BuscarActualizaciones(ByVal UrlChangelog As String, ByVal VersionActual As String, ByVal Estable As Boolean) As String
        Try
            Dim VersionNueva As String = Leer_Changelog(UrlChangelog)(0).Split(vbTab)(0).Trim

            If New Version(VersionNueva) <= New Version(VersionActual) Then Return "VERSION_ACTUALIZADA_OK"

            frmDownload.mvarRevisionesBeta = Not Estable
            Return VersionNueva

        Catch ex As Exception
            Return "ERROR_CHANGELOG"
        End Try
    End Function

    ''' <summary>
    ''' Descarga el changelog y devuelve sus líneas no vacías.
    ''' </summary>
    Public Function Leer_Changelog(ByVal UrlChangelog As String) As String()
        Using Cliente As New WebClient With {.Encoding = Text.Encoding.UTF8}
            Return Cliente.DownloadString(UrlChangelog).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

End Module
