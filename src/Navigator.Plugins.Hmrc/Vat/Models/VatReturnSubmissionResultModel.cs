using Newtonsoft.Json;
using System;

namespace Navigator.Plugins.Hmrc.Vat.Models
{
    /// <summary>
    /// Receipt returned after a return has been submitted.
    /// </summary>
    public class VatReturnSubmissionResultModel
    {
        /// <summary>
        /// Newtonsoft parses the returned timestamp into a DateTime.
        /// </summary>
        [JsonProperty("processingDate")]
        public DateTime ProcessingDate { get; set; }

        [JsonProperty("paymentIndicator")]
        public string PaymentIndicator { get; set; }

        /// <summary>
        /// 12 digit number for every return
        /// </summary>
        [JsonProperty("formBundleNumber")]
        public string FormBundleIndicator { get; set; }

        /// <summary>
        /// 10 character reference number. This should only be shown if the payment indicator is DIRECT_DEBIT,
        /// BANK_TRANSFER, or NBDD. For direct debit and bank transfer, this is sent to the bank for reference purposes.
        /// </summary>
        [JsonProperty("chargeRefNumber")]
        public string ChargeRefNumber { get; set; }
    }
}
