/*
 * Defines the JSON body for creating a dealer account with Motorvise, in the same name/param
 * envelope as AddCustomerRequest. The key "name" appears at two levels: outside it carries the
 * function name, inside param the dealer name.
 */
using Newtonsoft.Json;

namespace Plugins.Master.Motorvise.Models
{
    public class CreateAccountRequest
    {
        [JsonProperty(PropertyName = "name")]
        public string FunctionName { get; set; }

        [JsonProperty(PropertyName = "param")]
        public CreateAccountParameters Parameters { get; set; }

    }

    public class CreateAccountParameters
    {
        [JsonProperty(PropertyName = "name")]
        public string DealerName { get; set; }

        [JsonProperty(PropertyName = "email")]
        public string DealerEmail { get; set; }

        [JsonProperty(PropertyName = "pass")]
        public string DealerPassword { get; set; }

        [JsonProperty(PropertyName = "activation")]
        public string ActivationKey { get; set; }
    }
}
