/*
 * Contract for running a named program with parameters through a request model and getting back
 * its result as a string.
 */
using System.Threading.Tasks;
using Core.Services.Models;

namespace Core.Services.CallProgService
{
    public interface IAsyncDatabaseService
    {
        Task<string> CallProgAsync(CallProgRequestModel requestModel);
    }
}
