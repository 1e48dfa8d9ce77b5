/*
 * Gets OAuth access tokens for a VAT registration number and keeps them in the token repository.
 * GetAuthenticationContextAsync builds a dictionary of access token, refresh token and scope.
 * EnsureAuthorisationPolicy returns a Polly policy that, on a 401 or 403, reads the refresh token
 * and scope from its execution context, refreshes, writes the new access token back to the context
 * and repository, and retries once. The policy should therefore run with the dictionary from
 * GetAuthenticationContextAsync as its context.
 */
using Navigator.Authentication.Oauth2;

using Polly;

using System.Net;
using System.Net.Http;
using System.Threading.Tasks;
using System.Collections.Generic;
using Navigator.Authentication.Oauth2.Models;

namespace Navigator.Plugins.Hmrc.Configuration
{
    public class AuthenticationService
    {
        private readonly ITokenRepository _tokenRepository;

        private readonly OauthService _oauthService;

        public AuthenticationService(ITokenRepository tokenRepository, HmrcConfig config)
        {
            _tokenRepository = tokenRepository;
            // The OAuth service is built from the same HmrcConfig rather than injected.
            _oauthService = new OauthService(config);
        }

        public async Task<AccessToken> RefreshAccessTokenAsync(string refreshToken, string scope)
        {
            return await _oauthService.RefreshAccessTokenAsync(refreshToken, scope);
        }

        public async Task<AccessToken> AuthenticateAsync(string requiredScope)
        {
            var token = await _oauthService.RequestAccessTokenAsync(requiredScope);

            return token;
        }

        /// <summary>
        /// vrn is captured by the retry callback, so the refreshed token is stored under the
        /// registration number this policy was made for.
        /// </summary>
        public IAsyncPolicy<HttpResponseMessage> EnsureAuthorisationPolicy(string vrn)
        {
            return Policy
                .HandleResult<HttpResponseMessage>(r => r.StatusCode == HttpStatusCode.Unauthorized)
                .OrResult(r => r.StatusCode == HttpStatusCode.Forbidden)
                .RetryAsync(1, async (ex, retryCount, context) =>
            {
                // A null value in the context becomes a null argument here rather than an
                // exception.
                var accessToken = await RefreshAccessTokenAsync(context["refresh_token"]?.ToString(), context["scope"]?.ToString()
                    );

                // On a null refresh result the context and repository stay unchanged, and the
                // single retry still runs with the old access token.
                if (accessToken != null)
                {
                    context["access_token"] = accessToken.Token;
                    await _tokenRepository.UpdateTokenAsync(vrn, accessToken);
                }
            });
        }

        public async Task<IDictionary<string, object>> GetAuthenticationContextAsync(string vrn)
        {
            var token = await _tokenRepository.RetrieveTokenAsync(vrn);

            // With no stored token, request one for both VAT read and write scopes and store it so
            // later calls reuse it.
            if (token == null)
            {
                token = await AuthenticateAsync("read:vat write:vat");
                await _tokenRepository.UpdateTokenAsync(vrn, token);
            }

            return new Dictionary<string, object>
            {
                ["access_token"] = token?.Token,
                //Refresh token might be missing for the test users
                ["refresh_token"] = token?.RefreshToken,
                ["scope"] = token?.Scope
            };
        }
    }
}
