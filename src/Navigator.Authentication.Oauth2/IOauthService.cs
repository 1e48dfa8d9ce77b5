/*
 * Declares two token operations: getting a new access token for a scope, and refreshing one.
 */
using System.Threading.Tasks;

using Navigator.Authentication.Oauth2.Models;

namespace Navigator.Authentication.Oauth2
{
    public interface IOauthService
    {
        Task<AccessToken> RequestAccessTokenAsync(string scope);
        Task<AccessToken> RefreshAccessTokenAsync(string refreshToken);
    }
}
