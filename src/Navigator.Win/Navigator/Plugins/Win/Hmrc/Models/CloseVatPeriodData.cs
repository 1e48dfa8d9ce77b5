/*
 * Carries the inputs for closing a VAT period as plain strings; CloseVatPeriodService copies them,
 * in this property order, into fields 1 to 9 of its record.
 */
namespace Navigator.Plugins.Win.Hmrc.Models
{
    public class CloseVatPeriodData
    {
        public string BranchNo { get; set; }
        public string StaffNo { get; set; }
        public string PaymentAmount { get; set; }
        public string PaymentReference { get; set; }
        public string InputVat { get; set; }
        public string OutputVat { get; set; }
        public string VatQuarterEndDate { get; set; }
        public string NextVatQuarterEndDate { get; set; }
        public string HighestTransactionNumber { get; set; }
    }
}
