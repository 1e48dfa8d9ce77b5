/*
 * Fills the view's five VAT report panels for one report id read from field 20 of the Report
 * record. Each helper rebuilds a scratch record named "tmp" in _dms, puts "PARAMETERS" in field 1
 * plus a key or id, and hands that record to one panel's PopulateCallAsync.
 * PopulateAllReportsAsync runs the helpers in a fixed sequence.
 */
using System.Threading.Tasks;
using DevExpress.XtraEditors;

namespace Navigator.Plugins.Win.Hmrc.Views
{
    public partial class OldViewFullVatReportsView : XtraUserControl
    {
        private async Task PopulateBackdatedVatReportAsync(string reportId)
        {
            // Field 2 gets the item key, so a report id of 42 reads "PRE.VAT.REPORT.42". After the
            // call, the data manager's controls are refreshed.
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "PRE.VAT.REPORT." + reportId);
            await rptBackdatedVat.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
            _dms.RefreshControls();
        }

        private async Task PopulateEcSalesReport(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            // The EC sales call takes the bare report id, not a prefixed key, written to both
            // field 4 and field 10.
            _dms.set_data("tmp", 4, 0, 0, reportId);
            _dms.set_data("tmp", 10, 0, 0, reportId);
            await rptEcSales.PopulateCallAsync("WIN.VAT.EC.SALES.REPORT", _dms.get_record("tmp"), false);
        }

        private async Task PopulateFullReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "FULL.VAT.REPORT." + reportId);
            await rptFull.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
            // Only this panel's grid is told to reload its data source after population.
            rptFull.GridControl1.RefreshDataSource();
        }

        private async Task PopulateJournalsReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "JOURNALS.VAT.REPORT." + reportId);
            await rptJournals.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
        }

        private async Task PopulatePostVatReportAsync(string reportId)
        {
            _dms.CreateRecordOnly("tmp");
            _dms.set_data("tmp", 1, 0, 0, "PARAMETERS");
            _dms.set_data("tmp", 2, 0, 0, "POST.VAT.REPORT." + reportId);
            await rptPostVat.PopulateCallAsync("WIN.READ.ITEM", _dms.get_record("tmp"), false);
        }

        private async Task PopulateAllReportsAsync()
        {
            string reportId = _dms.get_data("Report", 20, 0, 0);
            // Each await finishes before the next helper recreates the shared "tmp" record, so no
            // panel's call runs while another helper rewrites it.
            await PopulateFullReportAsync(reportId);
            await PopulateBackdatedVatReportAsync(reportId);
            await PopulatePostVatReportAsync(reportId);
            await PopulateJournalsReportAsync(reportId);
            await PopulateEcSalesReport(reportId);
        }
    }
}
