Imports Microsoft.Identity.Client
Imports System.Diagnostics

''' <summary>
''' Handles authentication for the Window Forms DMMM420 app, writing from code-based 
''' samples doc at https://learn.microsoft.com/en-us/azure/active-directory/develop/
''' msal-net-initializing-client-applications 
''' Follows the code but wrote the _logCallback statement to avoid trace date duplication
''' as logging was enabled in the library by defaut even including logToConsole: True
''' You have to set as False
''' </summary>
''' <remarks></remarks>
Public Class SingleSignOn

    ''' <summary>
    ''' Constructor 
    ''' </summary>
    ''' <param name="clientId">clientId from Azure AD app registration.</param>
    ''' <param name="tenantIdOrAuthority">tenantId (for single-tenant) or full authority URL.
    ''' Default "organizations" is for multitenant, whether verified or not.</param>
    ''' <remarks>Based on the sample code in
    ''' https://learn.microsoft.com/en-us/entra/identity-platform/tutorial-v2-windows-desktop
    ''' </remarks>
    Sub New(Optional clientId As String = "e669ebf9-e7f7-4949-9b19-370568123693",
            Optional tenantIdOrAuthority As String = Nothing,
            Optional scopes As String() = Nothing)

        ' Whitespace-only ids are rejected too; the default id applies only when the argument is
        ' omitted, so passing Nothing throws.
        If String.IsNullOrWhiteSpace(clientId) Then
            Throw New ArgumentException("clientId is required.", NameOf(clientId))
        End If

        Dim authority As String = Nothing
        If Not String.IsNullOrWhiteSpace(tenantIdOrAuthority) Then
            authority = If(tenantIdOrAuthority.StartsWith("https://", StringComparison.OrdinalIgnoreCase),
                           tenantIdOrAuthority,
                           $"https://login.microsoftonline.com/{tenantIdOrAuthority}")
        End If

        ' Only Nothing falls back to User.Read; an empty array passed in is kept as is.
        _scopes = If(scopes, {"User.Read"})

        ' PublicClientApplicationBuilder Builders (order doesn't matter)  
        ' https://learn.microsoft.com/en-us/entra/msal/dotnet/initialization/initialize-public-client-application
        ' https://www.azadvertizer.net/azadmsaldotnetcli/initialize-public-client-application.html
        Dim pcab = PublicClientApplicationBuilder.Create(clientId).
            WithAuthority(If(authority, "https://login.microsoftonline.com/organizations"), True).
            WithRedirectUri("http://localhost:8400")

        Dim _logCallback As LogCallback = Sub(level As LogLevel, message As String, containsPii As Boolean)
                                              If Not containsPii Then
                                                  Trace.WriteLine($"MSAL {level}: {message}")
                                              End If
                                          End Sub

        _pca = pcab.WithLogging(_logCallback, LogLevel.Verbose, enablePiiLogging:=False, enableDefaultPlatformLogging:=True).Build()
    End Sub

    ' Distinguish interactive will not use the cached email
    Private ReadOnly _pca As IPublicClientApplication
    ''' <summary>
    ''' Interactive and silent calls share these scopes, so a silent request asks for the same
    ''' scopes the user consented to.
    ''' </summary>
    Private ReadOnly _scopes As String()


    ''' <summary>
    ''' Interactive sign-in to capture the AAD email. Returns the account username (email) or null.
    ''' Typically populating the startup wait form after having set the owner hWnd
    ''' </summary>
    Public Function TryGetEmail() As String
        ' Blocks until the silent attempt ends and never prompts; the inner awaits resume off the
        ' UI thread, so blocking that thread does not deadlock.
        Return TryGetEmailAsync().GetAwaiter().GetResult()
    End Function


    ''' <summary>
    ''' Interactive sign-in with the account picker. Returns the account username (email),
    ''' or null if the user cancelled.
    ''' </summary>
    Public Async Function SignInInteractiveAsync(ownerHwnd As IntPtr) As Task(Of String)
        ' Only a user cancellation returns Nothing; any other failure propagates to the caller.
        Try
            Dim result = Await _pca.AcquireTokenInteractive(_scopes).
                WithParentActivityOrWindow(ownerHwnd). ' Ensures the popup centers on the app
                WithPrompt(Prompt.SelectAccount). ' Shows account picker instead of auto-signing with only most recent account
                ExecuteAsync().ConfigureAwait(False)

            Return result.Account.Username
        Catch ex As MsalClientException When ex.ErrorCode = "authentication_canceled"
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Silent sign-in to obtain the AAD email if one of the known accounts has a valid token.
    ''' Avoig interactive user prompt on cert checks
    ''' Returns the account email (username) or null if no cached account succeeded.
    ''' </summary>
    Public Async Function TryGetEmailAsync() As Task(Of String)
        Dim accounts = Await _pca.GetAccountsAsync().ConfigureAwait(False)
        ' Only the first cached account is tried; any others are never attempted.
        Dim account = accounts.FirstOrDefault()
        If account Is Nothing Then
            Return Nothing ' We don't want inadvertently a dialog box asking for the Sign-in prompt pops on front of the splash screen.
        End If

        Try
            Dim result = Await _pca.AcquireTokenSilent(_scopes, account).
                ExecuteAsync().ConfigureAwait(False)
            Dim email = result.Account?.Username
            ' A blank username is returned as Nothing so callers test a single case.
            Return If(String.IsNullOrWhiteSpace(email), Nothing, email)
        Catch ex As MsalUiRequiredException
            ' Needs interaction; handled by SignInInteractiveAsync at call sites
            Return Nothing
        Catch
            ' Any other failure also yields Nothing, so callers cannot tell it from having no
            ' cached account.
            Return Nothing
        End Try
    End Function
End Class
