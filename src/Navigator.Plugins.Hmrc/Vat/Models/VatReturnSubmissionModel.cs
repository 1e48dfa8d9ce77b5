using Newtonsoft.Json;

namespace Navigator.Plugins.Hmrc.Vat.Models
{
    /// <summary>
    /// Full return body, used for submitting a return and for reading one back.
    /// </summary>
    public class VatReturnSubmissionModel : BaseVatReturnModel
    {
        /// <summary>
        /// Total value of this period's sales including: any supply of goods made from the UK to another EU member state, 
        /// excluding VAT
        /// </summary>
        [JsonProperty("totalValueSalesExVAT")]
        public int TotalValueSalesExVat { get; set; }

        /// <summary>
        /// Total value of purchases, exempts, imports and acquisitions, excluding VAT
        /// </summary>
        [JsonProperty("totalValuePurchasesExVAT")]
        public int TotalValuePurchasesExVat { get; set; }

        /// <summary>
        /// Total value of supplies: goods made from the UK to another EU member state, excluding vat
        /// </summary>
        [JsonProperty("totalValueGoodsSuppliedExVAT")]
        public int TotalValueGoodsSuppliedExVat { get; set; }

        /// <summary>
        /// Total acquisitions excluding vat.
        /// This includes the total value of acquisitions from other EU member states, 
        /// as shown in ES code ‘ACG2’ on Table 11 of the POAC, 
        /// excluding any VAT.
        /// </summary>
        [JsonProperty("totalAcquisitionsExVAT")]
        public int TotalAcquisitionsExVat { get; set; }

        /// <summary>
        /// Indicate whether the return is finalised
        /// </summary>
        [JsonProperty("finalised")]
        public bool Finalised { get; set; }
    }
}
