/*
 * Saves and fetches VAT return submission receipts by calling named server programs through one
 * clsDmsData instance that both methods share. Each method builds a named input record field by
 * field, passes it to CallProg, stores the result under another record name and then reads fields
 * back by position.
 */
using DorleVo;
using Navigator.Plugins.Win.Hmrc.Models;

namespace Navigator.Plugins.Win.Hmrc.Repositories
{
    public class VatReturnSubmissionReceiptService : IVatReturnSubmissionReceiptService
    {
        private readonly clsDmsData _dms;

        public VatReturnSubmissionReceiptService()
        {
            _dms = new clsDmsData();
        }

        public VatReturnSubmissionReceiptModel GetVatReturnSubmissionReceipt(string periodKey)
        {
            _dms.CreateRecordOnly("retrieveparams");
            _dms.CreateRecordOnly("receipt");

            // Field 1 holds the lookup key; ViewPreviousVatReturnViewModel passes the VRN and
            // period key joined by a dot.
            _dms.set_data("retrieveparams", 1, 0, 0, periodKey);

            _dms.set_record("receipt", _dms.CallProg("WIN.GET.HMRC.VATRETURN.SUBMISSION.RECEIPT", _dms.get_record("retrieveparams")));
            
            // Result fields 1 to 5 map to submitter, charge reference, form bundle indicator,
            // payment indicator and processed date; ReceiptId is left unset.
            var receipt = new VatReturnSubmissionReceiptModel()
            {
                SubmittedBy = _dms.get_data("receipt", 1, 0, 0),
                ChargeRefNumber = _dms.get_data("receipt", 2, 0, 0),
                FormBundleIndicator = _dms.get_data("receipt", 3, 0, 0),
                PaymentIndicator = _dms.get_data("receipt", 4, 0, 0),
                DateProcessed = _dms.get_dataDate("receipt", 5, 0, 0)
            };

            return receipt;
        }

        public bool SaveVatReturnSubmissionReceipt(VatReturnSubmissionReceiptModel receipt)
        {
            _dms.CreateRecordOnly("receiptforsave");
            _dms.CreateRecordOnly("saveresult");

            
            _dms.set_data("receiptforsave", 1, 0, 0, receipt.ReceiptId);
            _dms.set_data("receiptforsave", 2, 0, 0, receipt.SubmittedBy);
            _dms.set_data("receiptforsave", 3, 0, 0, receipt.ChargeRefNumber);
            _dms.set_data("receiptforsave", 4, 0, 0, receipt.FormBundleIndicator);
            _dms.set_data("receiptforsave", 5, 0, 0, receipt.PaymentIndicator);
            // The processing date is sent as dd/MM/yy text, meaning day, month and a two-digit
            // year.
            _dms.set_dataDate("receiptforsave", 6, 0, 0, receipt.ProcessingDate.ToString("dd/MM/yy"));

            _dms.set_record("saveresult", _dms.CallProg("WIN.SAVE.HMRC.VATRETURN.SUBMISSION.RECEIPT", _dms.get_record("receiptforsave")));

            // Only the exact text "1" in result field 1 counts as success; any other value,
            // including an empty one, gives false.
            if (_dms.get_data("saveresult", 1, 0, 0) == "1")
            {
                return true;
            }

            return false;
        }
    }
}
