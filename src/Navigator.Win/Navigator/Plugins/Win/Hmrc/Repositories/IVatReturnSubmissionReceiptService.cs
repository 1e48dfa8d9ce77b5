/*
 * Contract for saving a submission receipt and fetching one back by a key string.
 */
using Navigator.Plugins.Win.Hmrc.Models;

namespace Navigator.Plugins.Win.Hmrc.Repositories
{
    public interface IVatReturnSubmissionReceiptService
    {
        bool SaveVatReturnSubmissionReceipt(VatReturnSubmissionReceiptModel reciept);
        VatReturnSubmissionReceiptModel GetVatReturnSubmissionReceipt(string periodKey);
    }
}
