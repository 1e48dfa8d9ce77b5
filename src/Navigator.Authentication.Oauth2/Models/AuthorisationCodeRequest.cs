/*
 * Builds the browser URL for the authorization step of the code flow. The constructor fixes a
 * fresh random state and the scope for this request. RequestQueryString merges the client id,
 * response type "code", the optional scope, that state and the redirect URI into any query already
 * on the configured endpoint.
 */
using System;
using System.Collections.Specialized;
using System.Web;

namespace Navigator.Authentication.Oauth2.Models
{
    public class AuthorisationCodeRequest
    {
        private readonly OauthConfig _config;
        public string AuthorisationEndPoint { get; private set; }
        public string RequestState { get; private set; }
        public string Scope { get; private set; }
        public AuthorisationCodeRequest(OauthConfig config, string scope)
        {
            _config = config;
            // 32 random bytes, base64url-encoded without padding, give a 43-character state; the
            // callback must echo it back exactly.
            RequestState = State.NewState(32);
            Scope = scope;
        }

        public string RequestQueryString()
        {
            var urlBuilder = new UriBuilder(_config.AuthorisationEndPoint);

            // we need to pass along the state, response type (get the code) and client-id
            NameValueCollection queryString = HttpUtility.ParseQueryString(urlBuilder.Query);
            queryString["client_id"] = _config.ClientID;
            queryString["response_type"] = "code";

            // A null or empty scope leaves the scope parameter out entirely.
            if (!Scope.IsNull())
            {
                queryString["scope"] = Scope;
            }
            queryString["state"] = RequestState;
            queryString["redirect_uri"] = _config.RedirectUri;
            urlBuilder.Query = queryString.ToString();
            return urlBuilder.ToString();
        }
    }
}
