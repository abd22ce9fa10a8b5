Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json.Linq

''' <summary>
''' Sends NERIS requests for frmNERIS_Exporter. The exporter sets the environment through _config
''' (Config.BaseUrlSetter) before each call.
''' </summary>
Public Class NerisApiClient
    Friend _config As New Config()
    Private ReadOnly _httpClient As New HttpClient()

    ''' <summary>
    ''' Gets an access token with the client-credentials grant from Config.BaseUrl.
    ''' </summary>
    Public Async Function GetAccessTokenAsync() As Task(Of String)
        Dim request As New HttpRequestMessage(HttpMethod.Post, _config.BaseUrl & "/token")
        Dim credentials As String = Convert.ToBase64String(Encoding.UTF8.GetBytes(_config.ClientId & ":" & _config.ClientSecret))
        request.Headers.Authorization = New AuthenticationHeaderValue("Basic", credentials)
        request.Content = New FormUrlEncodedContent(New Dictionary(Of String, String) From {
            {"grant_type", _config.GrantType}})

        Dim response As HttpResponseMessage = Await _httpClient.SendAsync(request)
        Dim responseText As String = Await response.Content.ReadAsStringAsync()
        response.EnsureSuccessStatusCode()

        Return JObject.Parse(responseText)("access_token").ToString
    End Function

    ''' <summary>
    ''' Sends the JSON in jsonFilePath as the body of a method request to path, then hands the
    ''' response text to the exporter (NERIS_Responce, ReadIncidentResponse). The text is also
    ''' kept as Response.json in the exporter's NERIS folder.
    ''' </summary>
    Public Async Function CallApiAsync(method As String, path As String, jsonFilePath As String, queryParams As Dictionary(Of String, String)) As Task(Of String)
        Try
            Dim accessToken As String = Await GetAccessTokenAsync()

            Dim url As String = _config.BaseUrl & path
            If queryParams IsNot Nothing AndAlso queryParams.Count > 0 Then
                url = url & "?" & String.Join("&", queryParams.Select(Function(p) Uri.EscapeDataString(p.Key) & "=" & Uri.EscapeDataString(p.Value)))
            End If

            Dim request As New HttpRequestMessage(New HttpMethod(method), url)
            request.Headers.Authorization = New AuthenticationHeaderValue("Bearer", accessToken)
            request.Headers.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
            If jsonFilePath IsNot Nothing Then
                request.Content = New StringContent(File.ReadAllText(jsonFilePath), Encoding.UTF8, "application/json")
            End If

            Dim response As HttpResponseMessage = Await _httpClient.SendAsync(request)
            Dim responseText As String = Await response.Content.ReadAsStringAsync()

            File.WriteAllText(frmNERIS_Exporter.NERISFilePath & "\Response.json", responseText)

            frmNERIS_Exporter.NERIS_Responce = responseText
            frmNERIS_Exporter.ReadIncidentResponse()

            Return responseText

        Catch ex As Exception
            frmNERIS_Exporter.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Calling NERIS API", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return String.Empty
        End Try
    End Function

End Class
