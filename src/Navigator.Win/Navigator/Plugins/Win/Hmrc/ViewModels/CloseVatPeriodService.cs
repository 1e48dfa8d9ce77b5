/*
 * Closes the current VAT period by filling a record from CloseVatPeriodData and passing it to the
 * WIN.VAT.CLOSE.PERIOD server program. Fields 1 to 9 take the data's properties in declaration
 * order, and field 10 is always "1". The value CallProg returns is discarded, and the method
 * returns nothing.
 */
using DorleVo;

namespace Navigator.Plugins.Win.Hmrc.ViewModels
{
    public class CloseVatPeriodService
    {
        private readonly clsDmsData _dms = new clsDmsData();

        public void CloseCurrentPeriod(Models.CloseVatPeriodData closePeriodData)
        {
            _dms.CreateRecordOnly("CLOSE_PERIOD_DATA");
            _dms.set_data("CLOSE_PERIOD_DATA", 1, 0, 0, closePeriodData.BranchNo);
            _dms.set_data("CLOSE_PERIOD_DATA", 2, 0, 0, closePeriodData.StaffNo);
            _dms.set_data("CLOSE_PERIOD_DATA", 3, 0, 0, closePeriodData.PaymentAmount);
            _dms.set_data("CLOSE_PERIOD_DATA", 4, 0, 0, closePeriodData.PaymentReference);
            _dms.set_data("CLOSE_PERIOD_DATA", 5, 0, 0, closePeriodData.InputVat);
            _dms.set_data("CLOSE_PERIOD_DATA", 6, 0, 0, closePeriodData.OutputVat);
            _dms.set_data("CLOSE_PERIOD_DATA", 7, 0, 0, closePeriodData.VatQuarterEndDate);
            _dms.set_data("CLOSE_PERIOD_DATA", 8, 0, 0, closePeriodData.NextVatQuarterEndDate);
            _dms.set_data("CLOSE_PERIOD_DATA", 9, 0, 0, closePeriodData.HighestTransactionNumber);
            // Fixed flag in field 10, sent on every close with no way for the caller to change it.
            _dms.set_data("CLOSE_PERIOD_DATA", 10, 0, 0, "1");
            _dms.CreateRecordOnly("Result");
            _dms.CallProg("WIN.VAT.CLOSE.PERIOD", _dms.get_record("CLOSE_PERIOD_DATA"));
        }
    }
}
