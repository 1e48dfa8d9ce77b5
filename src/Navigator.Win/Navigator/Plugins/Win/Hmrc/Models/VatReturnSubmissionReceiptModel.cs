/*
 * Receipt for a VAT return submission: the base class supplies the charge reference, the two
 * indicators and the processing date, and this adds three text fields.
 */
using Navigator.Plugins.Hmrc.Vat.Models;

namespace Navigator.Plugins.Win.Hmrc.Models
{
    public class VatReturnSubmissionReceiptModel: VatReturnSubmissionResultModel
    {
        public VatReturnSubmissionReceiptModel()
        { }

        public string ReceiptId { get; set; }
        public string SubmittedBy { get; set; }
        public string DateProcessed { get; set; }
    }
}
