/*
 * Fills five report controls for the current VAT return. DispatchViewAsync loads the return into
 * the "Report" record, reads its field 20 as the report id and awaits each populate method in
 * turn. Each populate method writes its parameters into the shared scratch record "tmp" and hands
 * that record to one report control's PopulateCallAsync. The calls must not overlap, since each
 * one rewrites "tmp".
 */
using System.Threading.Tasks;
using DevExpress.XtraEditors;

namespace Navigator.Plugins.Win.Hmrc.Views
{
    public partial class ViewFullVatReportsView : XtraUserControl
    {
        #region Report population

        private async Task PopulateFullReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            // Field 1 holds the PARAMETERS marker and field 2 the item key, so id 42 gives
            // FULL.VAT.REPORT.42 for the WIN.READ.ITEM call.
            _dms.set_data("tmp", 2, 0, 0, "FULL.VAT.REPORT." + reportId);

            await rptFull.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
        }

        private async Task PopulateBackReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "PRE.VAT.REPORT." + reportId);

            await rptBackdatedEntries.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);

            _dms.RefreshControls();
        }

        private async Task PopulateJournalsReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "JOURNALS.VAT.REPORT." + reportId);

            await rptJournalsNotOnReport.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
        }

        private async Task PopulatePostVatReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "POST.VAT.REPORT." + reportId);

            await rptPostVat.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
        }

        private async Task PopulateEcSalesReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            // Unlike the other reports, the EC sales call takes the bare id, unprefixed, in both
            // field 4 and field 10.
            _dms.set_data("tmp", 4, 0, 0, reportId);
            _dms.set_data("tmp", 10, 0, 0, reportId);

            await rptEcSales.PopulateCallAsync("WIN.VAT.EC.SALES.REPORT", _dms.get_record("tmp"), false);
        }

        #endregion

        private async Task DispatchViewAsync()
        {
            // Field 20 of this record supplies the report id for all five reports.
            _dms.set_record("Report", _viewModel.GetCurrentVatReturn());

            _dms.get_data("Report", 20, 0, 0);

            // The order matters, because each populate call rebuilds "tmp" before using it.
            await PopulateFullReportAsync(_dms.get_data("Report", 20, 0, 0));
            await PopulateBackReportAsync(_dms.get_data("Report", 20, 0, 0));
            await PopulatePostVatReportAsync(_dms.get_data("Report", 20, 0, 0));
            await PopulateJournalsReportAsync(_dms.get_data("Report", 20, 0, 0));
            await PopulateEcSalesReportAsync(_dms.get_data("Report", 20, 0, 0));
        }
    }
}
