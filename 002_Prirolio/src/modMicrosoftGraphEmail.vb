Imports DevExpress.XtraEditors
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO

Module modMicrosoftGraphEmail
    ' Microsoft Graph API Configuration
    ' You need to register your app at: https://portal.azure.com > Azure Active Directory > App Registrations
    ' Note: For redirect, use http://localhost (Azure requires http:// not https:// for localhost)
    Public MsGraphClientId As String = "YOUR_CLIENT_ID" ' Set your registered app client ID here
    Public MsGraphTenantId As String = "common" ' or your specific tenant ID
    ' The sign-in and Graph hosts; app.config's MicrosoftLoginBaseUrl and MicrosoftGraphBaseUrl point them at this machine.
    Public MsLoginBaseUrl As String = If(System.Configuration.ConfigurationManager.AppSettings("MicrosoftLoginBaseUrl"), "https://login.microsoftonline.com/")
    Public MsGraphBaseUrl As String = If(System.Configuration.ConfigurationManager.AppSettings("MicrosoftGraphBaseUrl"), "https://graph.microsoft.com/")
    ''' <summary>
    ''' The same value is sent in the authorize and token requests and used as the listener prefix.
    ''' It must match exactly in all three, and HttpListener requires the trailing "/".
    ''' </summary>
    Public MsGraphRedirectUri As String = "http://localhost/" ' Must use http:// (not https://) for localhost
    
    ' Store tokens
    Private MsGraphAccessToken As String = ""
    Private MsGraphRefreshToken As String = ""
    Private MsGraphTokenExpiry As DateTime = DateTime.MinValue

    ' Per-sign-in values for the authorization request
    Private MsGraphAuthState As String = ""
    Private MsGraphCodeVerifier As String = ""

    Private Function Base64UrlEncode(data As Byte()) As String
        ' Base64url without padding: 32 bytes give 44 base64 characters ending in one "=", so the
        ' result is 43 characters.
        Return Convert.ToBase64String(data).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
    End Function

    Private Function CreateRandomUrlToken() As String
        Dim bytes(31) As Byte
        System.Security.Cryptography.RandomNumberGenerator.Create().GetBytes(bytes)
        Return Base64UrlEncode(bytes)
    End Function

    ''' <summary>
    ''' Builds the OAuth authorization URL with proper encoding
    ''' </summary>
    Private Function BuildAuthorizationUrl(userEmail As String) As String
        Dim scopes = "https://graph.microsoft.com/Mail.Send offline_access"
        Dim authUrl = $"{MsLoginBaseUrl}{MsGraphTenantId}/oauth2/v2.0/authorize"

        ' Each sign-in gets a new state and verifier, which the callback and the token exchange
        ' read back. A second sign-in started before the first finishes overwrites them and makes
        ' the first one fail.
        MsGraphAuthState = CreateRandomUrlToken()
        MsGraphCodeVerifier = CreateRandomUrlToken()
        ' The challenge is the SHA-256 of the verifier text, matching "S256" below. The verifier
        ' is base64url, so reading it as ASCII loses nothing.
        Dim codeChallenge = Base64UrlEncode(System.Security.Cryptography.SHA256.Create().ComputeHash(Text.Encoding.ASCII.GetBytes(MsGraphCodeVerifier)))
        
        ' Build query parameters with proper encoding
        Dim parameters = New Dictionary(Of String, String) From {
            {"client_id", MsGraphClientId},
            {"response_type", "code"},
            {"redirect_uri", MsGraphRedirectUri},
            {"response_mode", "query"},
            {"scope", scopes},
            {"login_hint", userEmail},
            {"state", MsGraphAuthState},
            {"code_challenge", codeChallenge},
            {"code_challenge_method", "S256"}
        }

        ' Build query string with encoding
        Dim queryString = String.Join("&", parameters.Select(Function(kvp) $"{Uri.EscapeDataString(kvp.Key)}={Uri.EscapeDataString(kvp.Value)}"))
        
        Return $"{authUrl}?{queryString}"
    End Function

    ''' <summary>
    ''' Checks if we have a valid access token
    ''' </summary>
    Public Function IsAuthenticated() As Boolean
        ' A token counts only while it is non-empty and not yet expired. SignOut sets the expiry
        ' to MinValue, so this is False afterwards.
        Return Not String.IsNullOrEmpty(MsGraphAccessToken) AndAlso DateTime.Now < MsGraphTokenExpiry
    End Function

    ''' <summary>
    ''' Clears the stored tokens
    ''' </summary>
    Public Sub SignOut()
        MsGraphAccessToken = ""
        MsGraphRefreshToken = ""
        MsGraphTokenExpiry = DateTime.MinValue
    End Sub

    ''' <summary>
    ''' Exchanges authorization code for access token
    ''' </summary>
    Private Async Function ExchangeCodeForTokenAsync(authCode As String) As Task(Of Boolean)
        Try
            Using client = New Net.Http.HttpClient()
                Dim tokenUrl = $"{MsLoginBaseUrl}{MsGraphTenantId}/oauth2/v2.0/token"
                
                ' The scope and redirect_uri must be the same as in the authorization URL, and the
                ' verifier must be the one whose hash was sent as the challenge.
                Dim requestData = New Net.Http.FormUrlEncodedContent(New Dictionary(Of String, String) From {
                    {"client_id", MsGraphClientId},
                    {"scope", "https://graph.microsoft.com/Mail.Send offline_access"},
                    {"code", authCode},
                    {"redirect_uri", MsGraphRedirectUri},
                    {"grant_type", "authorization_code"},
                    {"code_verifier", MsGraphCodeVerifier}
                })
                
                Dim response = Await client.PostAsync(tokenUrl, requestData)
                Dim jsonResponse = Await response.Content.ReadAsStringAsync()
                
                If response.IsSuccessStatusCode Then
                    Dim tokenData As JObject = JObject.Parse(jsonResponse)
                    
                    MsGraphAccessToken = tokenData("access_token").ToString()
                    ' The response may have no refresh_token, and an empty string is stored then.
                    MsGraphRefreshToken = If(tokenData("refresh_token")?.ToString(), "")
                    Dim expiresIn = Integer.Parse(tokenData("expires_in").ToString())
                    ' expires_in is in seconds, so 3600 means one hour from now by the local
                    ' clock. A missing or non-numeric value throws and is reported below.
                    MsGraphTokenExpiry = DateTime.Now.AddSeconds(expiresIn)
                    
                    XtraMessageBox.Show("Authentication successful! You can now send emails.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return True
                Else
                    XtraMessageBox.Show("Failed to obtain access token: " & jsonResponse, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End Using
            
        Catch ex As Exception
            XtraMessageBox.Show("Error exchanging code for token: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends email using Microsoft Graph API
    ''' </summary>
    ''' <returns>True if successful, False otherwise</returns>
    Public Async Function SendEmailViaGraphAPI(emailSubject As String, emailBody As String, emailBodyIsHtml As Boolean) As Task(Of Boolean)
        ' Both the base64 form and the file bytes are held in memory, and base64 adds a third, so
        ' a 3 MB file becomes a 4 MB string inside the request body.
        Try
            ' Check if we have a valid token
            If String.IsNullOrEmpty(MsGraphAccessToken) OrElse DateTime.Now >= MsGraphTokenExpiry Then
                XtraMessageBox.Show("You need to authenticate first. Please sign in to Microsoft.", "Authentication Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
            
            ' Build recipient list
            Dim toRecipients = New List(Of Object)
            ' Each row adds one recipient from its "Email" column as written. An empty table sends
            ' an empty recipient list.
            For Each dr In dtEmailTo.Rows
                toRecipients.Add(New With {
                    .emailAddress = New With {
                        .address = dr.Item("Email").ToString
                    }
                })
            Next
            
            ' Build attachments list
            Dim attachments = New List(Of Dictionary(Of String, Object))
            For Each dr In dtEmailAttList.Rows
                Dim fileName = dr.Item("fileName").ToString
                Dim filePath = dr.Item("filePath").ToString
                Dim fullPath = Path.Combine(filePath, fileName)
                
                ' A row whose file does not exist adds no attachment, and the message is still
                ' sent.
                If File.Exists(fullPath) Then
                    Dim fileBytes = File.ReadAllBytes(fullPath)
                    Dim base64Content = Convert.ToBase64String(fileBytes)
                    
                    ' A dictionary is used because "@odata.type" cannot be the name of an
                    ' anonymous-type member, and Graph needs this key to read the entry as a file
                    ' attachment.
                    attachments.Add(New Dictionary(Of String, Object) From {
                        {"@odata.type", "#microsoft.graph.fileAttachment"},
                        {"name", fileName},
                        {"contentBytes", base64Content}
                    })
                End If
            Next
            
            ' Build email object
            Dim emailObject = New With {
                .message = New With {
                    .subject = emailSubject,
                    .body = New With {
                        .contentType = If(emailBodyIsHtml, "HTML", "Text"),
                        .content = emailBody
                    },
                    .toRecipients = toRecipients,
                    .attachments = attachments
                },
                .saveToSentItems = "true"
            }
            
            ' Send the email
            Using client As New Net.Http.HttpClient()
                client.DefaultRequestHeaders.Add("Authorization", $"Bearer {MsGraphAccessToken}")
                
                Dim jsonContent = JsonConvert.SerializeObject(emailObject)
                Dim content = New Net.Http.StringContent(jsonContent, Text.Encoding.UTF8, "application/json")
                
                Dim response = Await client.PostAsync(MsGraphBaseUrl & "v1.0/me/sendMail", content)
                
                If response.IsSuccessStatusCode Then
                    XtraMessageBox.Show("Email sent successfully!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The tables are cleared only after a successful send, so after a failure the
                    ' same recipients and attachments remain for another try.
                    ClearEmailDatatables()
                    Return True
                Else
                    Dim errorContent = Await response.Content.ReadAsStringAsync()
                    XtraMessageBox.Show("Failed to send email: " & errorContent, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End Using
            
        Catch ex As Exception
            XtraMessageBox.Show("Error sending email: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Direct authentication with the user's email
    ''' Opens in default browser - one click authentication
    ''' </summary>
    Public Async Function AuthenticateWithMicrosoft(userEmail As String) As Task(Of Boolean)
        Try
            ' First check if app is configured
            If String.IsNullOrEmpty(MsGraphClientId) Then
                XtraMessageBox.Show("Microsoft Graph API is not configured. Please set the Client ID in application settings." & vbCrLf & vbCrLf & _
                    "To configure:" & vbCrLf & _
                    "1. Register app at https://portal.azure.com" & vbCrLf & _
                    "2. Add 'Mail.Send' permission" & vbCrLf & _
                    "3. Set MsGraphClientId in code or config", "Configuration Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            Dim authUrl = BuildAuthorizationUrl(userEmail)

            ' Get authorization code via browser
            Dim authCode = Await GetAuthorizationCodeAsync(authUrl)

            ' Nothing is returned on cancel, on a state mismatch, on an error redirect, when no
            ' redirect comes within five minutes, or when an exception occurs while waiting.
            If String.IsNullOrEmpty(authCode) Then
                Return False ' User cancelled
            End If

            ' Exchange code for token
            Dim success = Await ExchangeCodeForTokenAsync(authCode)

            Return success

        Catch ex As Exception
            XtraMessageBox.Show("Authentication failed: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    
    ''' <summary>
    ''' Opens browser and waits for authorization code via local redirect
    ''' </summary>
    Private Async Function GetAuthorizationCodeAsync(authUrl As String) As Task(Of String)
        Dim authCode As String = Nothing
        Dim listener As HttpListener = Nothing
        
        Try
            ' Start listening for the callback
            listener = New HttpListener()
            listener.Prefixes.Add(MsGraphRedirectUri)
            ' The listener starts before the browser opens, so the redirect cannot arrive before
            ' anything is listening.
            listener.Start()
            
            ' Open browser for authentication
            WebsiteLink(authUrl)
            
            ' This box blocks until dismissed. A redirect arriving meanwhile is queued by the
            ' started listener and picked up by GetContextAsync.
            XtraMessageBox.Show("A browser window will open for Microsoft authentication." & vbCrLf & _
                "Please sign in and grant permissions.", "Sign In", MessageBoxButtons.OK, MessageBoxIcon.Information)
            
            ' Wait for callback. With no redirect within five minutes, the sign-in ends as cancelled.
            Dim contextTask = listener.GetContextAsync()
            If Await Task.WhenAny(contextTask, Task.Delay(TimeSpan.FromMinutes(5))) IsNot contextTask Then Return Nothing
            Dim context = Await contextTask
            Dim request = context.Request
            Dim response = context.Response
            
            ' Extract code from query string
            Dim queryString = request.Url.Query
            Dim queryParams = System.Web.HttpUtility.ParseQueryString(queryString)
            authCode = queryParams("code")
            Dim errorDesc = queryParams("error")
            Dim returnedState = queryParams("state")
            
            ' A code is kept only if the returned state matches this sign-in's state exactly. If
            ' no state was stored, the code is also rejected, so a redirect from another
            ' authorization request is refused.
            If Not String.IsNullOrEmpty(authCode) AndAlso (String.IsNullOrEmpty(MsGraphAuthState) OrElse Not String.Equals(returnedState, MsGraphAuthState, StringComparison.Ordinal)) Then
                authCode = Nothing
                errorDesc = "state mismatch"
            End If
            
            ' Send response to browser
            Dim responseString As String
            If Not String.IsNullOrEmpty(authCode) Then
                responseString = "<html><body><h1>Authentication Successful!</h1><p>You can close this window and return to the application.</p></body></html>"
            Else
                ' With no "error" parameter the encoded text is empty, and the page shows a bare
                ' "Error:".
                responseString = $"<html><body><h1>Authentication Failed</h1><p>Error: {WebUtility.HtmlEncode(errorDesc)}</p></body></html>"
            End If
            
            Dim buffer = Text.Encoding.UTF8.GetBytes(responseString)
            ' The length must be set before the body is written. Closing the stream then completes
            ' the response to the browser.
            response.ContentLength64 = buffer.Length
            response.ContentType = "text/html"
            Await response.OutputStream.WriteAsync(buffer, 0, buffer.Length)
            response.OutputStream.Close()
            
            Return authCode
            
        Catch ex As Exception
            XtraMessageBox.Show("Error during authentication: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        Finally
            ' Only one callback request is served. The finally block also runs after the Returns
            ' above, so the port is released as soon as that request is answered or the wait ends.
            ' If Start failed, there is nothing to stop.
            If listener IsNot Nothing AndAlso listener.IsListening Then
                listener.Stop()
                listener.Close()
            End If
        End Try
    End Function
End Module
