/*
 * Contract for fetching a token by posting to a relative endpoint.
 */
using Navigator.Packages.Authentication.Jwt.Models;
using System.Threading.Tasks;

namespace Navigator.Packages.Authentication.Jwt
{
    public interface IJwtService
    {
        Task<JwtToken> GetTokenAsync(string tokenEndPoint);
    }
}
