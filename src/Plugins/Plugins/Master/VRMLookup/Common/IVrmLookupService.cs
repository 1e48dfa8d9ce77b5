/*
 * Asynchronously fetches VehicleDetails for a vrm from a server address that the caller supplies
 * on each call.
 */
using System.Threading.Tasks;
using Plugins.Master.VRMLookup.Common.Models;

namespace Plugins.Master.VRMLookup.Common
{
    public interface IVrmLookupService
    {
        Task<VehicleDetails> VrmLookupAsync(string serverAddress, string vrm);
    }
}
