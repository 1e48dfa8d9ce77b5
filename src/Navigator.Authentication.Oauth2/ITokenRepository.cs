/*
 * Describes storage of access tokens keyed by a file id, with asynchronous create, read, delete
 * and update operations.
 */
using Navigator.Authentication.Oauth2.Models;
using System.Threading.Tasks;

namespace Navigator.Authentication.Oauth2
{
    public interface ITokenRepository
    {
        Task<string> CreateTokenAsync(string fileId, AccessToken token);
        Task<AccessToken> RetrieveTokenAsync(string fileId);
        Task<bool> DeleteTokenAsync(string fileId);
        Task<bool> UpdateTokenAsync(string fileId, AccessToken token);
    }
}
