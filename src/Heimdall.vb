' Checks a license token by posting it as JSON to a server whose URL comes from application
' settings. The server's JSON reply is parsed into a ValidateLicenseResponse, with the token
' wrapped in a ValidateLicenseRequest on the way out.
Imports Newtonsoft.Json
Imports System.Net.Http

Public Class ValidateLicenseRequest
    <JsonProperty("token")>
    Public Property Token As String
End Class

Public Class ValidateLicenseResponse
    <JsonProperty("valid")>
    Public Property Valid As Boolean

    <JsonProperty("message")>
    Public Property Message As String

    <JsonProperty("claims")>
    Public Property Claims As Dictionary(Of String, Object)
End Class

Public Class HeimdallValidator
    Private Shared ReadOnly Property VALIDATE_URL As String
        Get
            ' Read on each call, so a changed setting applies to the next request.
            Return My.Settings.UrlServidorLicencias
        End Get
    End Property

    Public Shared Async Function ValidateLicenseAsync(jwtToken As String) As Task(Of ValidateLicenseResponse)
        Using client As New HttpClient()
            ' The JsonProperty names make the body {"token": ...}.
            Dim jsonPayload = JsonConvert.SerializeObject(New ValidateLicenseRequest() With {.Token = jwtToken})
            Dim content = New StringContent(jsonPayload, Text.Encoding.UTF8, "application/json")

            Dim postResponse = Await client.PostAsync(VALIDATE_URL, content)
            ' The body is read whatever the status code, and fields missing from it keep their
            ' defaults, so Valid stays False.
            Dim responseBody = Await postResponse.Content.ReadAsStringAsync()
            Return JsonConvert.DeserializeObject(Of ValidateLicenseResponse)(responseBody)
        End Using
    End Function

End Class
