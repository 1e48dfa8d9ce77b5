/*
 * Declares two asynchronous operations, posting a customer and generating an account. Each returns
 * a GenericResult whose status, message and content carry the response.
 */
using Plugins.Master.Motorvise.Models;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading.Tasks;

namespace Plugins.Master.Motorvise.Services
{
    public interface IMotorviseService
    {
        Task<GenericResult> PostCustomerAsync(AddCustomerRequest customerRequest);

        Task<GenericResult> GenerateAccountAsync(CreateAccountRequest accountRequest);
    }
}
