/*
 * HTTP client for a REST API of customers and their integrations, all under the relative path
 * api/customers. Each method sends one request and wraps the outcome in an OperationResult. A 2xx
 * status gives Success true with the deserialized body in Data where there is one. Any other
 * status gives Success false and a message. GetCustomerIntegrationAsync is the one exception: it
 * treats 404 as success with no Data. Network errors and JSON parse errors are not caught, so they
 * propagate to the caller instead of becoming failed results. A single HttpClient, created in the
 * constructor, serves every request.
 */
using System.Linq;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading.Tasks;
using Navigator.Common;
using Newtonsoft.Json;
using Plugins.Master.Common.Tracking.Models;

namespace Plugins.Master.Common.Tracking
{
    public class TrackableApi
    {
        private readonly HttpClient _client;

        public TrackableApi(string baseAddress)
        {
            _client = new HttpClient() { BaseAddress = new System.Uri(baseAddress) };
            // Added once to the default headers, so every request below asks for JSON.
            _client.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/json"));
        }

        public async Task<OperationResult> GetCustomersAsync()
        {
            var result = new OperationResult();

            HttpResponseMessage response = await _client.GetAsync("api/customers");
            if (response.IsSuccessStatusCode)
            {
                // Data holds the whole list. A JSON body of "null" leaves Data null while Success
                // is true.
                var customers = JsonConvert.DeserializeObject<System.Collections.Generic.List<CustomerEntity>>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                result.Data = customers;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> GetCustomerAsync(string name)
        {
            var result = new OperationResult();

            // The name goes into the query string as given, with no encoding.
            HttpResponseMessage response = await _client.GetAsync("api/customers?name=" + name);
            if (response.IsSuccessStatusCode)
            {
                var customers = JsonConvert.DeserializeObject<System.Collections.Generic.List<CustomerEntity>>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                // Only the first match is kept. An empty list gives Data null with Success true,
                // so callers must check Data as well as Success.
                result.Data = customers.FirstOrDefault();
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> AddCustomerAsync(CustomerEntity customer)
        {
            var result = new OperationResult();

            // Serialized with the JsonProperty key names from CustomerEntity and sent as UTF-8
            // JSON.
            var content = new StringContent(JsonConvert.SerializeObject(customer), Encoding.UTF8, "application/json");
            HttpResponseMessage response = await _client.PostAsync("api/customers", content);
            if (response.IsSuccessStatusCode)
            {
                // Data is the customer deserialized from the response body, not the object passed
                // in.
                var addedCustomer = JsonConvert.DeserializeObject<CustomerEntity>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                result.Data = addedCustomer;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> UpdateCustomerAsync(string id, CustomerEntity customer)
        {
            var result = new OperationResult();

            var content = new StringContent(JsonConvert.SerializeObject(customer), Encoding.UTF8, "application/json");
            // The id selects the customer in the path, and the body carries the full replacement
            // record.
            HttpResponseMessage response = await _client.PutAsync("api/customers/" + id, content);
            if (response.IsSuccessStatusCode)
            {
                var updatedCustomer = JsonConvert.DeserializeObject<CustomerEntity>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                result.Data = updatedCustomer;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> DeleteCustomerAsync(string id)
        {
            var result = new OperationResult();
            
            HttpResponseMessage response = await _client.DeleteAsync("api/customers/" + id);
            if (response.IsSuccessStatusCode)
            {
                // The response body is not read. Success alone reports the outcome.
                result.Success = true;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> GetCustomerIntegrationsAsync(string id)
        {
            var result = new OperationResult();

            HttpResponseMessage response = await _client.GetAsync($"api/customers/{id}/integrations");
            if (response.IsSuccessStatusCode)
            {
                // Deserialized as a list of Integration, the same type as
                // CustomerEntity.Integrations.
                var integrations = JsonConvert.DeserializeObject<System.Collections.Generic.List<Integration>>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                result.Data = integrations;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> GetCustomerIntegrationAsync(string id, string integrationName)
        {
            var result = new OperationResult();

            HttpResponseMessage response = await _client.GetAsync($"api/customers/{id}/integrations/{integrationName}");
            if (response.IsSuccessStatusCode)
            {
                var integration = JsonConvert.DeserializeObject<Integration>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                result.Data = integration;
            }
            else if (response.StatusCode == System.Net.HttpStatusCode.NotFound)
            {
                result.Success = true;
                result.Message = $"Did not find integration `{integrationName}` - Will need adding.";
            }
            else
            {
                result.Success = false;
                // Unlike the other methods, this message includes the response's ReasonPhrase.
                result.Message = $"Did not get a successfull status code: {response.ReasonPhrase}";
            }

            return result;
        }

        public async Task<OperationResult> AddCustomerIntegrationAsync(string id, Integration integration)
        {
            var result = new OperationResult();

            var content = new StringContent(JsonConvert.SerializeObject(integration), Encoding.UTF8, "application/json");
            // Posted to the collection path. Data holds the integration as returned in the
            // response body.
            HttpResponseMessage response = await _client.PostAsync($"api/customers/{id}/integrations", content);
            if (response.IsSuccessStatusCode)
            {
                var addesIntegration = JsonConvert.DeserializeObject<Integration>(await response.Content.ReadAsStringAsync());

                result.Success = true;
                result.Data = addesIntegration;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> UpdateCustomerIntegrationAsync(string id, Integration integration)
        {
            var result = new OperationResult();

            var content = new StringContent(JsonConvert.SerializeObject(integration), Encoding.UTF8, "application/json");
            // PUT goes to the collection path with no integration name. The integration is given
            // only by the body, unlike the GET and DELETE calls that name it in the path.
            HttpResponseMessage response = await _client.PutAsync($"api/customers/{id}/integrations", content);
            if (response.IsSuccessStatusCode)
            {
                result.Success = true;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }

        public async Task<OperationResult> DeleteCustomerIntegrationAsync(string id, string integrationName)
        {
            var result = new OperationResult();

            // The integration name is the final path segment, matching
            // GetCustomerIntegrationAsync.
            HttpResponseMessage response = await _client.DeleteAsync($"api/customers/{id}/integrations/{integrationName}");
            if (response.IsSuccessStatusCode)
            {
                result.Success = true;
            }
            else
            {
                result.Success = false;
                result.Message = "Did not get a successfull status code!";
            }

            return result;
        }
    }
}
