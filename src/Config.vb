Public Class Config
    ' Environment URL and other settings
    Public Property BaseUrl As String
    Public Property ClientId As String
    Public Property ClientSecret As String
    Public Property GrantType As String

    ' Set the environment URL based on user selection
    Public Sub BaseUrlSetter(env As String)
        ' Only this exact text selects production; any other value, including Nothing, selects the
        ' test endpoint.
        If env = "Production Enviroment" Then
            BaseUrl = "https://api.neris.fsri.org/v1"
            ' Credentials are read when this runs, so later changes on frmMainMenu need another
            ' call.
            ClientId = frmMainMenu.neris_client_id
            ClientSecret = frmMainMenu.neris_secret
            GrantType = "client_credentials"
        Else
            BaseUrl = "https://api-test.neris.fsri.org/v1"
            ClientId = "YOUR_TEST_CLIENT_ID"
            ClientSecret = "YOUR_TEST_CLIENT_SECRET"
            GrantType = "client_credentials"
        End If
        ' The NerisApiBaseUrl setting, when it holds an address, is used in place of the one above.
        If My.Settings.NerisApiBaseUrl <> "" Then BaseUrl = My.Settings.NerisApiBaseUrl
    End Sub

End Class
