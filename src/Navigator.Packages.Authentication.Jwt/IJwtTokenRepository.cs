/*
 * Contract for keeping tokens keyed by a file id: create returns a string, while delete and update
 * report a boolean.
 */
using Navigator.Packages.Authentication.Jwt.Models;
using System.Threading.Tasks;

namespace Navigator.Packages.Authentication.Jwt
{
    public interface IJwtTokenRepository
    {
        Task<string> CreateTokenAsync(string fileId, JwtToken token);

        Task<JwtToken> RetrieveTokenAsync(string fileId);

        Task<bool> DeleteTokenAsync(string fileId);

        Task<bool> UpdateTokenAsync(string fileId, JwtToken token);
    }
}
