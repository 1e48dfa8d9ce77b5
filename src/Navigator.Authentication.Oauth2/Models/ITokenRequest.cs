/*
 * Read-only view of the credential and grant fields of a token request.
 */
namespace Navigator.Authentication.Oauth2.Models
{
    public interface ITokenRequest
    {
        string ClientSecret { get; }

        string ClientId { get; }

        string GrantType { get; }
    }
}
