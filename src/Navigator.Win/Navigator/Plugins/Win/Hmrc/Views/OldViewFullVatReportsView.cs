using System;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using DevExpress.Utils.MVVM;
using DevExpress.XtraEditors;
using DevExpress.XtraLayout;
using DevExpress.XtraTab;
using DorleVo;

namespace Navigator.Plugins.Win.Hmrc.Views
{
    public partial class OldViewFullVatReportsView : XtraUserControl
    {
        private readonly clsDmsData _dms;

        private System.ComponentModel.IContainer components;
        private LayoutControl layoutControl1;
        private NavTabControl xtraTabControlFullReports;
        private XtraTabPage xtraTabPageFullReport;
        private XtraTabPage xtraTabPageJournalsNotOnReport;
        private LayoutControlGroup layoutControlGroup1;
        private LayoutControlItem lciTabsContainer;
        private XtraTabPage xtraTabPageEcSalesReport;
        private XtraTabPage xtraTabPagePostDatedEntries;
        private XtraTabPage xtraTabPageBackdatedEntries;
        private LayoutControl layoutControl2;
        private LayoutControlGroup layoutControlGroup2;
        private LayoutControlGroup lcGroupParams;
        private LayoutControlGroup lcGroupOutput;
        private LayoutControlGroup layoutControlGroup4;
        private SimpleLabelItem lblOutput;
        private SimpleLabelItem lblEcOutputAq;
        private SimpleLabelItem lblOutputVat;
        private SimpleLabelItem lblTurnOver;
        internal DmsTextBox dmsTextBox2;
        internal DmsTextBox dmsTextBox1;
        private LayoutControlItem layoutControlItem1;
        private LayoutControlItem layoutControlItem3;
        private EmptySpaceItem emptySpaceItem4;
        internal DmsTextBox dmsTextBox3;
        private SimpleLabelItem lblOutputMarginVat;
        private LayoutControlItem layoutControlItem4;
        private SimpleLabelItem simpleLabelItem2;
        internal DmsTextBox dmsTextBox6;
        internal DmsTextBox dmsTextBox5;
        internal DmsTextBox dmsTextBox4;
        private LayoutControlItem layoutControlItem5;
        private LayoutControlItem layoutControlItem2;
        private LayoutControlItem layoutControlItem6;
        private EmptySpaceItem emptySpaceItem1;
        private EmptySpaceItem emptySpaceItem3;
        private DmsTextBox dmsTextBox7;
        private DmsTextBox dmsTextBox8;
        private DmsTextBox dmsTextBox12;
        private DmsTextBox dmsTextBox11;
        private SimpleLabelItem lblOutputVat1;
        private SimpleLabelItem lblTurnOver1;
        private LayoutControlItem layoutControlItem7;
        private LayoutControlItem layoutControlItem8;
        private SimpleLabelItem lblEcOutputAq1;
        private SimpleLabelItem lblOutput1;
        private EmptySpaceItem emptySpaceItem5;
        private SimpleLabelItem simpleLabelItem1;
        private LayoutControlItem layoutControlItem10;
        private LayoutControlItem layoutControlItem12;
        private EmptySpaceItem emptySpaceItem6;
        private EmptySpaceItem emptySpaceItem7;
        private EmptySpaceItem emptySpaceItem8;
        private EmptySpaceItem emptySpaceItem9;
        private DmsTextBox dmsTextBox9;
        private LayoutControlItem layoutControlItem9;
        private EmptySpaceItem emptySpaceItem10;
        private EmptySpaceItem emptySpaceItem11;
        private LayoutControlItem layoutControlItem11;
        private LayoutControl layoutControl3;
        private DmsTextBox dmsTextBox14;
        private DmsTextBox dmsTextBox13;
        private DmsTextBox dmsTextBox18;
        private DmsTextBox dmsTextBox16;
        private DmsTextBox dmsTextBox20;
        private DmsTextBox dmsTextBox10;
        private DmsTextBox dmsTextBox22;
        private DmsTextBox dmsTextBox19;
        private DmsTextBox dmsTextBox21;
        private DmsTextBox dmsTextBox17;
        private DmsTextBox dmsTextBox15;
        private DmsReport rptPostVat;
        private LayoutControlGroup layoutControlGroup3;
        private LayoutControlGroup Root1;
        private LayoutControlGroup layoutControlGroup6;
        private LayoutControlGroup layoutControlGroup7;
        private SimpleLabelItem simpleLabelItem3;
        private SimpleLabelItem simpleLabelItem4;
        private LayoutControlItem layoutControlItem13;
        private LayoutControlItem layoutControlItem14;
        private SimpleLabelItem simpleLabelItem5;
        private SimpleLabelItem simpleLabelItem6;
        private EmptySpaceItem emptySpaceItem2;
        private SimpleLabelItem simpleLabelItem7;
        private LayoutControlItem layoutControlItem15;
        private LayoutControlItem layoutControlItem16;
        private EmptySpaceItem emptySpaceItem12;
        private EmptySpaceItem emptySpaceItem13;
        private EmptySpaceItem emptySpaceItem14;
        private EmptySpaceItem emptySpaceItem15;
        private LayoutControlItem layoutControlItem17;
        private EmptySpaceItem emptySpaceItem16;
        private EmptySpaceItem emptySpaceItem17;
        private LayoutControlGroup layoutControlGroup8;
        private SimpleLabelItem simpleLabelItem8;
        private SimpleLabelItem simpleLabelItem9;
        private LayoutControlItem layoutControlItem18;
        private LayoutControlItem layoutControlItem19;
        private SimpleLabelItem simpleLabelItem10;
        private SimpleLabelItem simpleLabelItem11;
        private EmptySpaceItem emptySpaceItem18;
        private SimpleLabelItem simpleLabelItem12;
        private LayoutControlItem layoutControlItem20;
        private SimpleLabelItem simpleLabelItem13;
        private LayoutControlItem layoutControlItem21;
        private LayoutControlItem layoutControlItem22;
        private LayoutControlItem layoutControlItem23;
        private EmptySpaceItem emptySpaceItem19;
        private EmptySpaceItem emptySpaceItem20;
        private LayoutControlItem layoutControlItem24;
        private MVVMContext mvvmContext1;
        private DmsReport rptJournals;
        private DmsReport rptEcSales;
        private DmsReport rptBackdatedVat;
        internal DmsReport rptFull;

        /// <summary>
        /// One clsDmsData instance is shared by every bound control and by all five report loads.
        /// The "Report" record is created here, before any report id filter is applied to it in
        /// Load.
        /// </summary>
        public OldViewFullVatReportsView()
        {
            _dms = new clsDmsData();
            _dms.CreateRecordOnly("Report");

            InitializeComponent();
        }

        /// <summary>
        /// Gives every IDmsControl returned by GetAllChildren the same data source. A control
        /// missing from that enumeration would not be bound to _dms.
        /// </summary>
        private void SetDmsDataControl()
        {
            foreach (var c in this.GetAllChildren().OfType<IDmsControl>())
                c.DmsDataControl = _dms;
        }


        /// <summary>
        /// The steps run strictly one after another because each one re-filters and commits the
        /// same "Report" record on the shared _dms. Running them concurrently would let one step's
        /// filter be replaced before another step's commit or field read. The full report goes
        /// first, so PARAM1 is read while its own filter is still in place.
        /// </summary>
        private async Task PopulateReportsAsync()
        {
            await PopulateFullReportAsync("full_vat_visibility");
            await PopulateJournalsReportAsync("journals_not_on_report");
            await PopulatePostVatReportAsync("post_dated_vat_1");
            await PopulateBackdatedVatReportAsync("backdated_entries_for_vat_rep");
            await PopulateEcSalesReport("ec_sales_visibility_report");
        }

#if false // repeat: OldViewFullVatReportsView.ReportPopulation.cs builds these five
        private async Task PopulateFullReportAsync(string reportId)
        {
            // PARAM1 must be read only after this commit, so that it comes from the record
            // selected by reportId and not from whatever record the previous filter left.
            _dms.SetRecordFilter("Report", $"REPORT_ID = '{reportId}'");
            await _dms.CommitRecord("Report");

            var quarter = await _dms.GetField("PARAM1", "Report");

            // Exactly one of dmsTextBox1/2/3 and one of dmsTextBox8/11/12 are shown for the
            // current quarter. For example, "2" shows dmsTextBox2 and dmsTextBox11 and hides the
            // other four. Any value other than "1", "2" or "3" matches no case, so the six boxes
            // keep their existing visibility.
            switch (quarter.ToString())
            {
                // Each case sets all six boxes, so no box from another quarter stays visible.
                case "1":
                    dmsTextBox1.Visible = true;
                    dmsTextBox2.Visible = false;
                    dmsTextBox3.Visible = false;
                    dmsTextBox8.Visible = true;
                    dmsTextBox11.Visible = false;
                    dmsTextBox12.Visible = false;
                    break;

                case "2":
                    dmsTextBox2.Visible = true;
                    dmsTextBox1.Visible = false;
                    dmsTextBox3.Visible = false;
                    dmsTextBox8.Visible = false;
                    dmsTextBox11.Visible = true;
                    dmsTextBox12.Visible = false;

                    break;

                case "3":
                    dmsTextBox2.Visible = false;
                    dmsTextBox1.Visible = false;
                    dmsTextBox3.Visible = true;
                    dmsTextBox8.Visible = false;
                    dmsTextBox11.Visible = false;
                    dmsTextBox12.Visible = true;
                    break;
            }
        }

        /// <summary>
        /// Filters the shared "Report" record to this report id and commits it. This method reads
        /// no fields and changes no visibility.
        /// </summary>
        private async Task PopulateJournalsReportAsync(string reportId)
        {
            _dms.SetRecordFilter("Report", $"REPORT_ID = '{reportId}'");
            await _dms.CommitRecord("Report");
        }

        private async Task PopulatePostVatReportAsync(string reportId)
        {
            _dms.SetRecordFilter("Report", $"REPORT_ID = '{reportId}'");
            await _dms.CommitRecord("Report");
        }

        private async Task PopulateBackdatedVatReportAsync(string reportId)
        {
            _dms.SetRecordFilter("Report", $"REPORT_ID = '{reportId}'");
            await _dms.CommitRecord("Report");
        }

        private async Task PopulateEcSalesReport(string reportId)
        {
            _dms.SetRecordFilter("Report", $"REPORT_ID = '{reportId}'");
            await _dms.CommitRecord("Report");
        }
#endif

        /// <summary>
        /// This is async void because it is an event handler. An exception thrown after the await
        /// is raised on the UI thread's synchronization context, not returned to a caller.
        /// </summary>
        private async void ViewFullVatReportsView_Load(object sender, EventArgs e)
        {
            // The designer also runs Load. This guard keeps it from binding controls and querying
            // report data at design time.
            if (!DesignMode)
            {
                // Binding must come before populating, so every control is attached to _dms before
                // the Report record is filtered and committed.
                SetDmsDataControl();

                await PopulateReportsAsync();
            }
        }

        private void xtraTabControlFullReports_Click(object sender, EventArgs e)
        {
        }

        private void rptBackdatedVat_Load(object sender, EventArgs e)
        {
        }

        protected override void Dispose(bool disposing)
        {
            // components holds only the designer-created components. It stays null when the
            // designer added none of them.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
