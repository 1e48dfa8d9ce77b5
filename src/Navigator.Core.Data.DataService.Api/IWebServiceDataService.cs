/*
 * Declares a data service contract that adds a discovery lookup and a ping call to
 * ICoreDataService.
 */
using System.Threading.Tasks;
using Core.Services.DataService;
using Navigator.Core.Data.DataService.Api.Models;

namespace Navigator.Core.Data.DataService.Api
{
    public interface IWebServiceDataService : ICoreDataService
    {
        Task<DataServiceDiscovery> GetDiscoveryAsync();

        Task<string> PingAsync();
    }
}
