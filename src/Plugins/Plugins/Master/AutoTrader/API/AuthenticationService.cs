/*
 * Supplies the "autotrader" JWT access token for outgoing HTTP calls.
 * GetAuthenticationContextAsync returns the cached token from the repository, and only when none
 * is cached does it fetch one from JwtService and store it. It returns the token in a dictionary
 * under the key "AccessToken". EnsureAuthorisationPolicy builds a Polly policy that reacts to a
 * 403 response by fetching a new token, putting it into the Polly context under that same key and
 * saving it to the repository before the retry. Both methods use the one repository, so a token
 * refreshed by the policy is what the next context lookup returns.
 */
using System;
using System.Net;
using System.Net.Http;
using System.Threading.Tasks;
using Navigator.Packages.Authentication.Jwt;
using Polly;

namespace Plugins.Master.AutoTrader.API
{
    public class AuthenticationService
    {
        public AuthenticationService(IJwtTokenRepository tokenRepository, JwtService jwtService)
        {
            _tokenRepository = tokenRepository;
            _jwtService = jwtService;
        }

        public async Task<System.Collections.Generic.IDictionary<string, object>>
            GetAuthenticationContextAsync()
        {
            var token =
                await _tokenRepository.RetrieveTokenAsync("autotrader");
            if (token == null)
            {
                token = await _jwtService.GetTokenAsync("autotrader");
                await _tokenRepository.UpdateTokenAsync("autotrader", token);
            }

            // When neither the repository nor the service yields a token, the entry is still added
            // but holds null.
            return new System.Collections.Generic.Dictionary<string, object>
            {
                {"AccessToken", token?.AccessToken}
            };
        }

        public IAsyncPolicy<HttpResponseMessage>
            EnsureAuthorisationPolicy()
        {
            return Policy
                .HandleResult<HttpResponseMessage>(r => r.StatusCode == HttpStatusCode.Forbidden)
                .RetryAsync(1, async (ex, retryCount, context) =>
                {
                    var token = await _jwtService.GetTokenAsync("autotrader");
                    // A null token leaves the context as it was, so the retry goes out with the
                    // old token.
                    if (token != null)
                    {
                        context["AccessToken"] = token.AccessToken;
                        await _tokenRepository.UpdateTokenAsync("autotrader", token);
                    }
                });
        }

        private readonly JwtService _jwtService;
        private readonly IJwtTokenRepository _tokenRepository;
    }
}
