/*
 * Holds the VAT return amounts shared by return models such as VatReturnSubmissionModel. Json.NET
 * attributes map them to the API's camel-case names, and the class is abstract, so it is used only
 * through subclasses.
 */
using Newtonsoft.Json;

namespace Navigator.Plugins.Hmrc.Vat.Models
{
    public abstract class BaseVatReturnModel
    {
        /// <summary>
        /// A vat period key eg: #001
        /// </summary>
        [JsonProperty("periodKey")]
        public string PeriodKey { get; set; }

        /// <summary>
        /// Amounts are decimal, so pence values stay exact without binary rounding.
        /// </summary>
        [JsonProperty("vatDueSales")]
        public decimal VatDueSales { get; set; }

        [JsonProperty("vatDueAcquisitions")]
        public decimal VatDueAcquisitions { get; set; }

        [JsonProperty("totalVatDue")]
        public decimal TotalVatDue { get; set; }

        [JsonProperty("vatReclaimedCurrPeriod")]
        public decimal VatReclaimedCurrPeriod { get; set; }

        [JsonProperty("netVatDue")]
        public decimal NetVatDue { get; set; }
    }
}
