/*
 * Json.NET shape for a payments response: a list of amounts, each with its received date as a
 * string.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace Navigator.Plugins.Hmrc.Vat.Models
{
    public class PaymentsResponseModel
    {
        [JsonProperty("payments")]
        public List<Payment> Payments { get; set; }
    }

    public class Payment
    {
        [JsonProperty("amount")]
        public decimal Amount { get; set; }

        [JsonProperty("received")]
        public string Received { get; set; }
    }
}
