/*
 * Row shape for a grid of VAT liabilities; DisplayName sets the captions, dates are kept as text
 * and the two amounts as decimal.
 */
using System.ComponentModel;

namespace Navigator.Plugins.Win.Hmrc.Models
{
    public class VatLiabilityDisplayModel
    {
        [DisplayName("Tax Period Start")]
        public string TaxPeriodStart { get; set; }

        [DisplayName("Tax Period End")]
        public string TaxPeriodEnd { get; set; }

        [DisplayName("Outstanding Amount")]
        public decimal OutstandingAmount { get; set; }

        [DisplayName("Original Amount")]
        public decimal OriginalAmount { get; set; }

        [DisplayName("Date Due")]
        public string DateDue { get; set; }
    }
}
