/*
 * Json.NET shapes for a liabilities response: a list of liabilities, each with its tax period,
 * type, original and outstanding amounts and due date.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace Navigator.Plugins.Hmrc.Vat.Models
{
    public class LiabilitiesResponseModel
    {
        [JsonProperty("liabilities")]
        public List<Liability> Liabilities { get; set; }
    }

    public class Liability
    {
        [JsonProperty("taxPeriod")]
        public Taxperiod TaxPeriod { get; set; }
        [JsonProperty("type")]
        public string Type { get; set; }
        [JsonProperty("originalAmount")]
        public decimal OriginalAmount { get; set; }
        [JsonProperty("outstandingAmount")]
        public decimal OutstandingAmount { get; set; }
        /// <summary>
        /// Due and the period bounds stay strings, so callers parse any dates themselves.
        /// </summary>
        [JsonProperty("due")]
        public string Due { get; set; }
    }

    public class Taxperiod
    {
        [JsonProperty("from")]
        public string From { get; set; }
        [JsonProperty("to")]
        public string To { get; set; }
    }

}
