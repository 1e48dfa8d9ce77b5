/*
 * Runs the OAuth authorization code flow for a desktop app and refreshes tokens.
 * RequestAccessTokenAsync listens on the redirect URI and opens the browser at the authorization
 * URL. It then waits for one callback, checks its error, code and state, and posts the code to the
 * token endpoint. The refresh overloads post a refresh token instead; the two-argument one falls
 * back to the browser flow on a 400 answer. The listener and client are static, so all instances
 * share them.
 */
using System;
using System.IO;
using System.Net;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading;
using Navigator.Authentication.Oauth2.Logging;
using Navigator.Authentication.Oauth2.Models;
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2
{
    public class OauthService : IOauthService
    {
        private readonly OauthConfig _config;
        /// <summary>
        /// Shared by all instances; it is started for each authorization attempt and stopped once
        /// the browser page has been written.
        /// </summary>
        private static readonly HttpListener _listener = new HttpListener();
        /// <summary>
        /// One client is reused for every token post; each constructor call resets its default
        /// headers.
        /// </summary>
        private static readonly HttpClient _client = new HttpClient();
        /// <summary>
        /// DebugLogger's Log does nothing, so the error details this class logs are discarded.
        /// </summary>
        private readonly ILogger _logger = new DebugLogger();

        public OauthService(OauthConfig config)
        {
            _config = config;

            // Clearing first keeps the Accept header from gaining another value for each
            // constructed instance.
            _client.DefaultRequestHeaders.Clear();
            _client.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/json"));
        }

        /// <Summary>
        /// Requests an access token and returns it asynchronously.
        /// </Summary>
        /// <returns></returns>
        public async System.Threading.Tasks.Task<AccessToken> RequestAccessTokenAsync(string scope)
        {
            //Listen on the redirect URI
            var authCode = await GetAuthorisationCodeAsync(scope);
            var cancellationToken = new CancellationTokenSource();

            return await GetBearerTokenAsync(authCode, cancellationToken.Token);
        }

        /// <Summary>
        /// Get the authorization code from server response.
        /// </Summary>
        /// <returns></returns>
        private async System.Threading.Tasks.Task<string> GetAuthorisationCodeAsync(string scope)
        {
            _listener.Prefixes.Add(_config.RedirectUri);
            // The listener starts before the browser opens, so the redirect cannot arrive while
            // nothing is listening.
            _listener.Start();
            _logger.Log("Listening..");

            // The request object is kept because the state it generated is checked against the
            // callback below.
            var request = new AuthorisationCodeRequest(_config, scope);
            Browser.OpenBrowser(request.RequestQueryString());

            //Get Back the response
            HttpListenerContext context = await _listener.GetContextAsync();
            HttpListenerResponse response = context.Response;
            // The page is answered before validation, so the user sees the return message even
            // when the callback carries an error.
            SendResponse(response);

            // An error parameter from the server ends the flow before the code is looked at.
            if (context.Request.QueryString.Get("error") != null)
            {
                _logger.Log(String.Format("OAuth authorization error: {0}.", context.Request.QueryString.Get("error")));
                throw new InvalidOperationException("error retrieving code - check logs for details");
            }

            // Both code and state must be present; a callback missing either one is rejected.
            if (context.Request.QueryString.Get("code") == null
            || context.Request.QueryString.Get("state") == null)
            {
                _logger.Log("Malformed authorization response. " + context.Request.QueryString);
                throw new InvalidOperationException("error retrieving code - check logs for details");
            }

            // extract the code
            var incomingState = context.Request.QueryString.Get("state");
            var code = context.Request.QueryString.Get("code");

            // A state that differs from the one generated for this request means the callback does
            // not match it, so no code is returned.
            if (incomingState != request.RequestState)
            {
                _logger.Log(String.Format("Received request with invalid state ({0})", incomingState));
                throw new InvalidOperationException("error retrieving code - check logs for details");
            }

            _logger.Log("Authorization code received.");
            return code;
        }

        private void SendResponse(HttpListenerResponse response)
        {
            // The meta refresh sends the browser to another site ten seconds after this page is
            // shown.
            string responseString = string.Format("<html><head><meta http-equiv='refresh' content='10;url=https://google.com'></head><body>Please return to the app.</body></html>");
            byte[] buffer = Encoding.UTF8.GetBytes(responseString);
            response.ContentLength64 = buffer.Length;
            Stream responseOutput = response.OutputStream;
            // The write is not awaited and the method returns at once; the stream is closed and
            // the shared listener stopped only after the bytes are written, so the page is sent
            // before the listener stops.
            responseOutput.WriteAsync(buffer, 0, buffer.Length).ContinueWith((task) =>
            {
                responseOutput.Close();
                _listener.Stop();
                _logger.Log("HTTP server stopped.");
            });
        }

        /// <Summary>
        /// Retrieve the bearer token
        /// </Summary>
        /// <Param name="authCode"></Param>
        /// <Param name="cancellationToken"></Param>
        /// <returns></returns>
        public async System.Threading.Tasks.Task<AccessToken> GetBearerTokenAsync(string authCode,
            CancellationToken cancellationToken)
        {
            // Every field is Required.Always, so a null config value makes serialization throw
            // before anything is sent.
            var tokenRequest = new AccessTokenRequest()
            {
                ClientId = _config.ClientID,
                ClientSecret = _config.ClientSecret,
                GrantType = RequestGrantType.authorization_code.ToString(),
                Code = authCode,
                RedirectUri = _config.RedirectUri
            };

            var jsonString = await System.Threading.Tasks.Task.Run(() => JsonConvert.SerializeObject(tokenRequest));
            var httpContent = new StringContent(jsonString, Encoding.UTF8, "application/json");

            using (HttpResponseMessage response = await _client.PostAsync(_config.TokenEndPoint, httpContent, cancellationToken))
            using (Stream stream = await response.Content.ReadAsStreamAsync())
            {
                // On success the body is deserialized straight from the stream; any other status
                // reads the raw body and throws ApiException with the status and text.
                if (response.IsSuccessStatusCode)
                    return ApiExtensions.DeserializeJsonFromStream<AccessToken>(stream);

                string content = await ApiExtensions.StreamToStringAsync(stream);
                throw new ApiException(response.StatusCode, content);
            }
        }

        /// <Summary>
        /// Refreshes the access token using the token refresh mechanism.
        /// </Summary>
        /// <Param name="refreshToken"></Param>
        /// <returns></returns>
        public async System.Threading.Tasks.Task<AccessToken> RefreshAccessTokenAsync(string refreshToken)
        {
            var cancellationToken = new CancellationTokenSource();

            // The same post as the code exchange but with the refresh_token grant; any non-success
            // status throws ApiException, with no fallback.
            var tokenRequest = new RefreshAccessTokenRequest()
            {
                ClientId = _config.ClientID,
                ClientSecret = _config.ClientSecret,
                GrantType = RequestGrantType.refresh_token.ToString(),
                RefreshToken = refreshToken,
                RedirectUri = _config.RedirectUri
            };

            var jsonString = await System.Threading.Tasks.Task.Run(() => JsonConvert.SerializeObject(tokenRequest));

            var httpContent = new StringContent(jsonString, Encoding.UTF8, "application/json");

            using (HttpResponseMessage response = await _client.PostAsync(_config.TokenEndPoint, httpContent, cancellationToken.Token))
            using (Stream stream = await response.Content.ReadAsStreamAsync())
            {
                if (response.IsSuccessStatusCode)
                    return ApiExtensions.DeserializeJsonFromStream<AccessToken>(stream);

                string content = await ApiExtensions.StreamToStringAsync(stream);
                throw new ApiException(response.StatusCode, content);
            }
        }

        /// <Summary>
        /// Refreshes the access token and falls back to retrieving new access token using the scope on failure.
        /// </Summary>
        /// <Param name="refreshToken"></Param>
        /// <Param name="scope"></Param>
        /// <returns></returns>
        public async System.Threading.Tasks.Task<AccessToken> RefreshAccessTokenAsync(string refreshToken, string scope)
        {
            var cancellationToken = new CancellationTokenSource();

            var tokenRequest = new RefreshAccessTokenRequest()
            {
                ClientId = _config.ClientID,
                ClientSecret = _config.ClientSecret,
                GrantType = RequestGrantType.refresh_token.ToString(),
                RefreshToken = refreshToken,
                RedirectUri = _config.RedirectUri
            };

            var jsonString = await System.Threading.Tasks.Task.Run(() => JsonConvert.SerializeObject(tokenRequest));

            var httpContent = new StringContent(jsonString, Encoding.UTF8, "application/json");

            using (HttpResponseMessage response = await _client.PostAsync(_config.TokenEndPoint, httpContent, cancellationToken.Token))
            using (Stream stream = await response.Content.ReadAsStreamAsync())
            {
                if (response.IsSuccessStatusCode)
                    return ApiExtensions.DeserializeJsonFromStream<AccessToken>(stream);

                // Only a 400 answer starts the full browser authorization flow for the given scope
                // and returns its token instead; other failures still throw.
                if (response.StatusCode == HttpStatusCode.BadRequest)
                {
                    // This runs inside the using blocks, so the refresh response stays open while
                    // the user completes the browser step.
                    return await RequestAccessTokenAsync(scope);
                }

                string content = await ApiExtensions.StreamToStringAsync(stream);

                throw new ApiException(response.StatusCode, content);
            }
        }
    }
}
