/*
 * Grant type names; calling ToString on a member gives the exact value sent in grant_type.
 */
namespace Navigator.Authentication.Oauth2
{
    public enum RequestGrantType
    {
        authorization_code,
        refresh_token
    }
}
