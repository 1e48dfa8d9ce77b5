using Navigator.Packages.Authentication.Jwt;
using Navigator.Packages.Authentication.Jwt.Models;
using Polly;
using System;
using System.Collections.Generic;
using System.Net;
using System.Net.Http;
using System.Threading.Tasks;

namespace Plugins.Master
{
    /// <summary>
    /// This class handles the authentication required for Motorvise integration services.
    /// </summary>
    public class MotorviseAuthenticationService
    {
        private readonly IJwtTokenRepository _tokenRepository;
        private readonly MotorviseJwtService _jwtService;
        private readonly MotoriviseTokenRequest _tokenRequest;

        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="tokenRepository"></param>
        /// <param name="jwtService"></param>
        /// <param name="tokenRequest"></param>
        public MotorviseAuthenticationService(IJwtTokenRepository tokenRepository, MotorviseJwtService jwtService, MotoriviseTokenRequest tokenRequest)
        {
            _tokenRepository = tokenRepository;
            _jwtService = jwtService;
            _tokenRequest = tokenRequest;
        }

        /// <summary>
        /// Get the authentication context containing access token that will be used in authenticating the Motorvise services
        /// </summary>
        /// <returns>IDictionary</returns>
        public async Task<IDictionary<string, object>> GetAuthenticationContextAsync()
        {
            // The first call comes from the JWT service, not the repository; the policy below
            // writes the renewed token back.
            var token = await _jwtService.GetMotorviseTokenAsync("motorvise", _tokenRequest);
            return new Dictionary<string, object>
            {
                {"AccessToken", token?.AccessToken }
            };
        }

        /// <summary>
        /// Ensures that the client is reauthenticated when forbidden status code is recieved.
        /// </summary>
        /// <returns>IAsyncPolicy</returns>
        public IAsyncPolicy<HttpResponseMessage> EnsureAuthorisationPolicy()
        {
            // Only a 403 triggers renewal, and the request is retried at most once. A 401 or a
            // second 403 is returned to the caller as is.
            return Policy
            .HandleResult<HttpResponseMessage>(r => r.StatusCode == HttpStatusCode.Forbidden)
            .RetryAsync(1, onRetryAsync: async (ex, retryCount, context) =>
            {
                var token = await _jwtService.GetMotorviseTokenAsync("motorvise", _tokenRequest);
                if (token != null)
                {
                    // The retried delegate reads the token from this context, so writing here is
                    // what makes the retry carry the new token.
                    context["AccessToken"] = token.AccessToken;

                    // Update the token in the repository after renewing the token.
                    await _tokenRepository.UpdateTokenAsync("motorvise", token);
                }
            });
        }
    }
}
