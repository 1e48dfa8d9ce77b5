using DevExpress.Utils;
using DevExpress.Utils.MVVM;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraLayout;
using DevExpress.XtraTab;
using DorleVo;
using Navigator.Plugins.Win.Hmrc.ViewModels;
using System;
using System.ComponentModel;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using Navigator.Plugins.Hmrc.Vat.Models;
using Navigator.Core.Common;

namespace Navigator.Plugins.Win.Hmrc.Views
{
    public partial class ViewFullVatReportsView : DevExpress.XtraEditors.XtraUserControl
    {
        private readonly ViewFullVatReportsViewModel _viewModel;
        private readonly clsDmsData _dms;
        private IContainer components;
        private MVVMContext mvvmContext1;
        private LayoutControl layoutControl1;
        private GridView gridView1;
        private LayoutControlGroup layoutControlGroup1;
        private NavTabControl xtraTabControl1;
        private LayoutControlItem layoutControlItem1;
        private XtraTabPage tabPageBackDatedEntries;
        private LayoutControl layoutControl2;
        private LayoutControlGroup layoutControlGroup2;
        private XtraTabPage tabPagePostDatedEntries;
        private XtraTabPage tabPageEcSales;
        private XtraTabPage tabPageJournalsNotOnReport;
        private XtraTabPage tabPageFullReport;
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
        private DmsReport rptBackdatedEntries;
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
        private LayoutControl layoutControl3;
        private DmsTextBox dmsTextBox9;
        private DmsTextBox dmsTextBox7;
        private DmsTextBox dmsTextBox1;
        private DmsTextBox dmsTextBox4;
        private DmsTextBox dmsTextBox12;
        private DmsTextBox dmsTextBox8;
        private DmsTextBox dmsTextBox3;
        private DmsTextBox dmsTextBox6;
        private DmsTextBox dmsTextBox2;
        private DmsTextBox dmsTextBox11;
        private DmsTextBox dmsTextBox5;
        private DmsReport rptPostVat;
        private LayoutControlGroup layoutControlGroup3;
        private LayoutControlGroup layoutControlGroup5;
        private LayoutControlGroup layoutControlGroup9;
        private LayoutControlGroup layoutControlGroup10;
        private SimpleLabelItem simpleLabelItem1;
        private SimpleLabelItem simpleLabelItem2;
        private LayoutControlItem layoutControlItem2;
        private LayoutControlItem layoutControlItem3;
        private SimpleLabelItem simpleLabelItem14;
        private SimpleLabelItem simpleLabelItem15;
        private EmptySpaceItem emptySpaceItem1;
        private SimpleLabelItem simpleLabelItem16;
        private LayoutControlItem layoutControlItem4;
        private LayoutControlItem layoutControlItem5;
        private EmptySpaceItem emptySpaceItem3;
        private EmptySpaceItem emptySpaceItem4;
        private EmptySpaceItem emptySpaceItem5;
        private EmptySpaceItem emptySpaceItem6;
        private LayoutControlItem layoutControlItem6;
        private EmptySpaceItem emptySpaceItem7;
        private EmptySpaceItem emptySpaceItem8;
        private LayoutControlGroup layoutControlGroup11;
        private SimpleLabelItem simpleLabelItem17;
        private SimpleLabelItem simpleLabelItem18;
        private LayoutControlItem layoutControlItem7;
        private LayoutControlItem layoutControlItem8;
        private SimpleLabelItem simpleLabelItem19;
        private SimpleLabelItem simpleLabelItem20;
        private EmptySpaceItem emptySpaceItem9;
        private SimpleLabelItem simpleLabelItem21;
        private LayoutControlItem layoutControlItem9;
        private SimpleLabelItem simpleLabelItem22;
        private LayoutControlItem layoutControlItem10;
        private LayoutControlItem layoutControlItem11;
        private LayoutControlItem layoutControlItem12;
        private EmptySpaceItem emptySpaceItem10;
        private EmptySpaceItem emptySpaceItem11;
        private LayoutControlItem layoutControlItem25;
        private DmsReport rptEcSales;
        private DmsReport rptJournalsNotOnReport;
        private DmsReport rptFull;

        /// <summary>
        /// Builds the shared data object that every IDmsControl on this view is bound to in OnLoad.
        /// The view model comes from the MVVM context instead of being constructed here.
        /// </summary>
        public ViewFullVatReportsView()
        {
            InitializeComponent();
            _dms = new clsDmsData();
            _dms.CreateRecordOnly("Report");
            // ViewModelType must be set before GetViewModel, or the context has no type to create
            // the view model from.
            mvvmContext1.ViewModelType = typeof(ViewFullVatReportsViewModel);
            _viewModel = mvvmContext1.GetViewModel<ViewFullVatReportsViewModel>();
        }

#if false // repeat: ViewFullVatReportsView.ReportPopulation.cs builds the report population (DispatchViewAsync)
        /// <summary>
        /// Loads the selected return, fills the header from it, then fills each tab. If ReportId is
        /// empty or whitespace, no tab is loaded.
        /// </summary>
        private async Task PopulateReportsAsync()
        {
            var report = await _viewModel.GetReportAsync();
            SetViewWithViewModel(report);

            // Populate full report for Report details tab
            if (!string.IsNullOrWhiteSpace(report.ReportId))
            {
                // Each await must finish before the next call starts. Every Populate method
                // overwrites the one shared _dms.Table, so running them at the same time could
                // refresh one report against another report's table.
                await PopulateFullReportAsync(report.ReportId);
                await PopulateJournalsReportAsync(report.ReportId);
                await PopulatePostVatReportAsync(report.ReportId);
                await PopulateBackReportAsync(report.ReportId);

                await PopulateEcSalesReportAsync(report.ReportId);
            }
        }

        /// <summary>
        /// All five Populate methods follow the same order: load the table, set the report id
        /// parameter, then refresh. Keep that order so each refresh sees its own data and id.
        /// </summary>
        private async Task PopulateFullReportAsync(string reportId)
        {
            // This replaces the table left by whichever tab was loaded before, so _dms holds only
            // the latest report's data.
            _dms.Table = await _viewModel.LoadHmrcReportFullAsync(reportId);

            rptFull.SetReportParameter("ControlReport_ReportId", reportId);
            // The refresh runs on the UI thread, since it touches the report control, and it
            // finishes before the next tab is loaded.
            rptFull.RefreshData();
        }


        private async Task PopulateJournalsReportAsync(string reportId)
        {
            _dms.Table = await _viewModel.LoadHmrcReportJournalsAsync(reportId);

            rptJournalsNotOnReport.SetReportParameter("ControlReport_ReportId", reportId);
            rptJournalsNotOnReport.RefreshData();
        }


        private async Task PopulatePostVatReportAsync(string reportId)
        {
            _dms.Table = await _viewModel.LoadHmrcReportPostVatAsync(reportId);

            rptPostVat.SetReportParameter("ControlReport_ReportId", reportId);
            rptPostVat.RefreshData();
        }


        private async Task PopulateBackReportAsync(string reportId)
        {
            _dms.Table = await _viewModel.LoadHmrcReportBackAsync(reportId);

            rptBackdatedEntries.SetReportParameter("ControlReport_ReportId", reportId);
            rptBackdatedEntries.RefreshData();
        }


        private async Task PopulateEcSalesReportAsync(string reportId)
        {
            _dms.Table = await _viewModel.LoadHmrcReportEcSalesAsync(reportId);

            rptEcSales.SetReportParameter("ControlReport_ReportId", reportId);
            rptEcSales.RefreshData();
        }
#endif


        /// <summary>
        /// Points every IDmsControl in the control tree at the shared _dms. Only controls that
        /// exist when this runs get bound; controls added later are not.
        /// </summary>
        private void SetDmsDataControl()
        {
            // GetAllChildren is expected to walk nested layout controls and tab pages, so report
            // controls inside tabs are reached.
            var controls = this.GetAllChildren().OfType<IDmsControl>();
            foreach (var control in controls)
            {
                control.DmsDataControl = _dms;
            }
        }

        /// <summary>
        /// Loading starts here rather than in the constructor, so the child controls already exist
        /// when they are bound and filled.
        /// </summary>
        protected override async void OnLoad(EventArgs e)
        {
            base.OnLoad(e);

            // Skipped in the designer so no data is read while the form is being edited.
            if (!this.DesignMode)
            {
                // The binding must happen before the reports are populated, so each refresh reads
                // from _dms.
                SetDmsDataControl();
                await DispatchViewAsync();
            }
        }
        private void xtraTabControl1_Click(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Frees the components created by the designer before the base class disposes the control.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
